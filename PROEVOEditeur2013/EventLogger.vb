Imports System.Diagnostics

<CLSCompliant(True)> Public Class EventLogger

    Function WriteToEventLog(ByVal entry As String, Optional ByVal appName As String = "CompanyName", Optional ByVal eventType As EventLogEntryType = EventLogEntryType.Information, Optional ByVal logName As String = "ProductName") As Boolean

        Dim objEventLog As New EventLog()
        Try
            'Register the App as an Event Source
            If Not EventLog.SourceExists(appName) Then

                ' Creating a source usually needs administrator rights. Any failure, here or in
                ' WriteEntry, returns False instead of throwing.
                EventLog.CreateEventSource(appName, logName)
            End If

            ' WriteEntry needs Source set first.
            objEventLog.Source = appName

            'WriteEntry is overloaded; this is one
            'of the more commonly used signatures
            objEventLog.WriteEntry(entry, eventType)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
