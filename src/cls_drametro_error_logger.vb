' Writes error reports either to a shared text file or to the Windows event log. The constructor
' stores the file path, and WriteErrorToFile reads it back through GetFileName. WriteErrorToFile
' picks the target by comparing the current domain from get_domain with drametro_domain_name. A
' file entry holds a timestamp, the Windows user name, the message and the stack trace. If the
' file write throws, the entry goes to the event log instead, and a failure there is dropped
' silently.
Imports System.IO

Public Class cls_drametro_error_logger
    Private fName As String

    Public Sub New(ByVal fileName As String)
        fName = fileName
    End Sub

    Public Function GetFileName() As String

        Return fName

    End Function

    Public Sub WriteErrorToFile(ByVal message As String, ByVal stackTrace As String)
        ' The shared file is written only on the domain named by drametro_domain_name. Elsewhere
        ' errors go to the event log.
        If get_domain.Equals(drametro_domain_name) Then
            Try
                Dim fileName As String = GetFileName()
                Dim mode As FileMode
                ' CreateNew is used when the file is missing and Append otherwise, so earlier
                ' entries are kept.
                If Not File.Exists(fileName) Then
                    mode = FileMode.CreateNew
                Else
                    mode = FileMode.Append
                End If

                Using file_stream As Stream = File.Open(fileName, mode, FileAccess.Write)

                    Dim stream_writer As StreamWriter = New StreamWriter(file_stream)

                    stream_writer.WriteLine(System.DateTime.Now.ToLongDateString() + " - " + System.DateTime.Now.ToLongTimeString())
                    stream_writer.WriteLine("User: " + get_user_name)
                    stream_writer.WriteLine("Message: " + message)
                    stream_writer.WriteLine("Stack Trace: " + stackTrace)
                    ' Writing a line feed through WriteLine leaves blank lines between entries.
                    stream_writer.WriteLine(ControlChars.Lf)
                    stream_writer.Close()
                End Using
            Catch ex As Exception
                Try
                    ' The fallback entry holds only the message and the stack trace, without the
                    ' timestamp and user.
                    System.Diagnostics.EventLog.WriteEntry(event_viewer_source_name, message + vbLf & vbCr & stackTrace, EventLogEntryType.Error)
                Catch
                End Try
            End Try
        Else
            Try
                System.Diagnostics.EventLog.WriteEntry(event_viewer_source_name, message + vbLf & vbCr & stackTrace, EventLogEntryType.Error)
            Catch
            End Try
        End If
    End Sub

End Class
