' Appends one record per call to Errors\errlog.txt under the startup folder, creating the folder
' and file first. Each record holds a title, message, stack trace, local time and a separator
' line.
Imports System.IO


<CLSCompliant(True)> Public Class ErrorLogger

    Public Sub WriteToErrorLog(ByVal msg As String, ByVal stkTrace As String, ByVal title As String)
        If IO.Directory.Exists(Application.StartupPath & "\Errors\") = False Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\Errors\")
        End If
        ' Opening with OpenOrCreate and closing straight away only makes sure the file exists;
        ' nothing is written in this pass.
        Dim fs As FileStream = New FileStream(Application.StartupPath & "\Errors\" & "errlog.txt", FileMode.OpenOrCreate, FileAccess.ReadWrite)
        Dim s As StreamWriter = New StreamWriter(fs)
        s.Close()
        fs.Close()

        'Log the exception
        Dim fs1 As FileStream = New FileStream(Application.StartupPath & "\Errors\" & "errlog.txt", FileMode.Append, FileAccess.Write)
        Dim m_streamWriter As StreamWriter = New StreamWriter(fs1)
        ' Each field ends in vbCrLf, so one record is five lines, the last being the row of equals
        ' signs.
        m_streamWriter.Write("Title: " + title + vbCrLf)
        m_streamWriter.Write("Message: " + msg + vbCrLf)
        m_streamWriter.Write("StackTrace: " + stkTrace + vbCrLf)
        m_streamWriter.Write("Date/Time: " + DateTime.Now.ToString + vbCrLf)
        m_streamWriter.Write("===========================================================================================" + vbCrLf)
        m_streamWriter.Close()
        fs1.Close()
    End Sub

End Class
