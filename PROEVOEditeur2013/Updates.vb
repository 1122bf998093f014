Imports System.Net

''' <summary>
''' Tells that the server holds a newer version than the running one (New_Version and
''' Current_Version, set by the update check) and shows the server's changelog.
''' </summary>
Public Class Updates

    Private Sub Updates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Your version : " & Current_Version
        Label3.Text = "New version : " & New_Version

        ' The changelog is a help only: when it cannot be read the box says so and the failure is
        ' logged.
        Try
            TextBox_Changelog.Text = New WebClient().DownloadString(Serveur_URL & Changelog_File_Server)
        Catch ex As Exception
            TextBox_Changelog.Text = "The changelog could not be read."
            MyLog.Write(ex.Message, cLog.LEVEL._WARNING)
        End Try
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Close()
    End Sub

End Class
