' Writes timestamped, level-tagged lines to a daily log file and rotates it. Write opens the
' stream on first use, then calls SetLogfile. SetLogfile purges files created before today, and on
' a new day or past 20,000,000 bytes it archives the file and reopens it. The message is then
' written if its level passes the threshold. _Stream, _Name, _Date and _Path are shared by these
' steps, and failures surface as message boxes or as log lines.
Imports System.Collections.ObjectModel
Imports System.IO

Public Class cLog
    Private _LogEnabled As Boolean = True
    Private _Path As String = ""
    Private _Name As String = ""
    Private _Stream As StreamWriter

    ''' <summary>
    ''' Day the open file belongs to; SetLogfile compares it with today to rotate at midnight.
    ''' </summary>
    Private _Date As String = Format$(Now(), "yyyy/MM/dd")

    Private _Level As LEVEL

    ''' <summary>
    ''' "DEFAULT" means a Logfiles folder beside the application; any other path gets a trailing
    ''' backslash. A failure only shows a message box, so the object is still created.
    ''' </summary>
    Public Sub New(Optional LogEnabled As Boolean = True, Optional LogPath As String = "DEFAULT", Optional Level As LEVEL = LEVEL._NORMAL)
        _LogEnabled = LogEnabled
        _Level = Level
        Try
            If LogPath = "DEFAULT" Then
                _Path = My.Application.Info.DirectoryPath & "\Logfiles\"
            Else
                _Path = LogPath & "\"
            End If
            If Not Directory.Exists(_Path) Then
                Directory.CreateDirectory(_Path)
            End If
        Catch ex As Exception
            MsgBox("cLog class / function New(): " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: a lower value is more severe. With threshold _NORMAL (2), _ERROR (0) to
    ''' _NORMAL are written, while _EVENT (3) and _DEBUG (4) are dropped.
    ''' </summary>
    Public Enum LEVEL As Integer
        _ERROR
        _WARNING
        _NORMAL
        _EVENT
        _DEBUG
    End Enum

    ''' <summary>
    ''' sMessage is ByRef, so the caller's variable also receives the tag prefix, even when the line
    ''' is filtered out.
    ''' </summary>
    Public Sub Write(ByRef sMessage As String, Optional ByRef LogLevel As LEVEL = LEVEL._NORMAL)
        If _LogEnabled Then
            If (_Stream Is Nothing) Then Call InitializeStream()
            Call SetLogfile()
            Select Case LogLevel
                Case LEVEL._NORMAL : sMessage = "[NORMAL] " & vbTab & sMessage
                Case LEVEL._ERROR : sMessage = "[ERROR] " & vbTab & sMessage
                Case LEVEL._EVENT : sMessage = "[EVENT] " & vbTab & sMessage
                Case LEVEL._WARNING : sMessage = "[WARNING] " & vbTab & sMessage
                Case LEVEL._DEBUG : sMessage = "[DEBUG] " & vbTab & sMessage
            End Select
            If CInt(LogLevel) <= CInt(_Level) AndAlso Not (_Stream Is Nothing) Then
                _Stream.WriteLine("[" & Format$(Now(), "yyyy/MM/dd-HH:mm:ss") & "] " & sMessage)
            End If
        End If
    End Sub

    ' suppression des fichiers de log plus vieux que n jours
    Public Sub DeleteOld(Optional nbDays As Integer = 0)
        Dim fileInf As FileInfo
        Try
            Dim fic As ReadOnlyCollection(Of String)
            fic = My.Computer.FileSystem.GetFiles(_Path, FileIO.SearchOption.SearchTopLevelOnly)
            For Each f As String In fic
                fileInf = New FileInfo(f)
                ' Fixed-width yyyyMMdd strings compare in date order. With the default of 0 days,
                ' any file created before today is deleted; SetLogfile calls it that way on every
                ' write.
                If fileInf.CreationTime.ToString("yyyyMMdd") < Format$(Date.Now.AddDays(-nbDays), "yyyyMMdd") Then
                    fileInf.Delete()
                End If
            Next
        Catch ex As Exception
            If Not (_Stream Is Nothing) Then _Stream.WriteLine("[" & Format$(Now(), "yyyy/MM/dd-HH:mm:ss") & "] [ERROR] " & vbTab & "Log file can't be deleted: " & ex.Message.ToString)
        End Try
    End Sub

    Public Sub Enable()
        _LogEnabled = True
    End Sub

    Public Sub Disable()
        _LogEnabled = False
    End Sub

    Public Sub SetLevel(ByRef Level As LEVEL)
        _Level = Level
        ' Written at _NORMAL, so the change is recorded only when the new level is _NORMAL or
        ' higher.
        Write("Log level has been changed due to user settings: " & GetLevel)
    End Sub

    Public Function GetLevel() As String
        Return _Level.ToString()
    End Function

    Public Function GetName() As String
        Return _Name
    End Function

    Public Function GetPath() As String
        Return _Path
    End Function

    Public Function GetSize() As Integer
        Dim _File As New FileInfo(_Path & _Name)
        Return _File.Length
    End Function

#Region "Private Functions/Subs"
    Private Sub InitializeStream()
        Dim sVersion As String = ""
        Try
            ' The name is yyyyMMdd_AssemblyName.log. Append mode makes a restart on the same day
            ' continue the same file, and a second log of the same day (another instance) shares it.
            _Name = Format(Now(), "yyyyMMdd") & "_" & My.Application.Info.AssemblyName & ".log"
            _Stream = New StreamWriter(New FileStream(_Path & _Name, FileMode.Append, FileAccess.Write, FileShare.ReadWrite), System.Text.Encoding.Default)
            _Stream.AutoFlush = True
            sVersion = "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
            ' _Stream is already set here, so this Write skips InitializeStream and the version
            ' header lands in the new file.
            Write(My.Application.Info.AssemblyName & " " & sVersion)
        Catch ex As Exception
            MsgBox("cLog class / function InitializeStream(): " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub SetLogfile()
        Dim sOldLog As String
        Call DeleteOld()
        Try
            ' Or evaluates both sides, so GetSize runs even when the date has changed.
            If (_Date <> Format$(Now(), "yyyy/MM/dd")) Or GetSize() > 20000000 Then
                _Date = Format$(Now(), "yyyy/MM/dd")
                If Not (_Stream Is Nothing) Then
                    _Stream.Close()
                    _Stream = Nothing
                    ' An empty file is deleted. Otherwise it is renamed by removing ".log" and
                    ' adding "-hhmmss.log", where hh is a 12-hour value.
                    If GetSize() <> 0 Then
                        sOldLog = Mid(_Name, 1, Len(_Name) - 4) & "-" & Format(Now(), "hhmmss") & ".log"
                        My.Computer.FileSystem.MoveFile(_Path & _Name, _Path & sOldLog)
                    Else
                        My.Computer.FileSystem.DeleteFile(_Path & _Name)
                    End If
                    ' Reopens today's file name after it was moved or deleted.
                    Call InitializeStream()
                End If
            End If
        Catch ex As Exception
            MsgBox("cLog class / function SetLogfile(): " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region
End Class
