' Appends one error record with title, message, stack trace and time to errlog.txt in an errorlog
' folder under Main's data folder, creating the folder when missing; any failure is silently
' ignored.
Imports System.IO
<CLSCompliant(True)> _
Public Class ErrorLogger
    Public Sub WriteToErrorLog(ByVal msg As String, ByVal stkTrace As String, ByVal title As String)


        Try
            Dim fsErrorFile As FileStream
            Dim swErrorFile As StreamWriter

            If Not (IO.Directory.Exists(Main.AppDataFolder & "\errorlog")) Then
                Directory.CreateDirectory(Main.AppDataFolder & "\errorlog")
            End If

            ' Opening with OpenOrCreate and closing at once only ensures the file exists before
            ' the append.
            fsErrorFile = New System.IO.FileStream(Main.AppDataFolder & "\errorlog\errlog.txt", IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)

            'Start writing the errorlog
            swErrorFile = New System.IO.StreamWriter(fsErrorFile)
            swErrorFile.Close()
            fsErrorFile.Close()


            fsErrorFile = New System.IO.FileStream(Main.AppDataFolder & "\errorlog\errlog.txt", IO.FileMode.Append, IO.FileAccess.Write)
            swErrorFile = New System.IO.StreamWriter(fsErrorFile)

            ' Write directly to the end of file
            swErrorFile.Write("Title: " & title & Chr(13))
            ' Fields are separated by a bare carriage return, and the closing line of equals signs
            ' has no line break after it, so the next record's title starts on that same line.
            swErrorFile.Write("Message: " & msg & Chr(13))
            swErrorFile.Write("StackTrace: " & stkTrace & Chr(13))
            swErrorFile.Write("Date/Time: " & DateTime.Now.ToString() & Chr(13))
            swErrorFile.Write("========================================")

            swErrorFile.Close()
            fsErrorFile.Close()


        Catch ex As Exception

        End Try
    End Sub
End Class
