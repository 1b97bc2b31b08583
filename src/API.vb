' Builds a usage-log record from the current user name, the app version, the time, a licence state
' read from Main, and a caller's action and value, then posts it as form data on a background
' thread. Appel fills a fresh API instance's data field before starting that instance's PerfomCall
' on a new thread, so each call carries its own data and the caller doesn't wait for the network.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Net.Mail
Public Class API
    Public data As String
    Public Sub Appel(action As String, Optional value As String = "")
        Dim Loginname As String = My.User.Name
        Dim Version As String = Main.freqqversion
        Dim Maintenant As String
        Maintenant = Date.Now.ToString()
        Dim freqqstatus As String
        ' The flags are checked in this order, so Activated wins over On Trial, and Unknown covers
        ' the case where none is set.
        If Main.isActivated = True Then
            freqqstatus = "Activated"
        ElseIf Main.isTrial = True Then
            freqqstatus = "On Trial"
        ElseIf Main.isExpired = True Then
            freqqstatus = "Trial ended"
        Else
            freqqstatus = "Unknown"
        End If
        Dim apicall As New API()
        Dim apicallthread As New System.Threading.Thread(AddressOf apicall.PerfomCall)
        ' Each field is URL-encoded, so the form data is plain ASCII and its length in bytes is
        ' data.Length.
        apicall.data = "command=addlogging&user=" & WebUtility.UrlEncode(Loginname) & "&freqqversion=" & WebUtility.UrlEncode(Version) & "&timestamp=" & WebUtility.UrlEncode(Maintenant) & "&freqqstatus=" & WebUtility.UrlEncode(freqqstatus) & "&action=" & WebUtility.UrlEncode(action) & "&value=" & WebUtility.UrlEncode(value)
        apicallthread.Start()
    End Sub
    Public Sub PerfomCall()

        Try
            Dim request As WebRequest
            request =
                WebRequest.Create("http://www.telemetry.example/api/api2.php")

            request.Method = "POST"

            request.ContentLength = data.Length
            request.ContentType = "application/x-www-form-urlencoded"

            Dim writer As StreamWriter = New StreamWriter(request.GetRequestStream())
            writer.Write(data)
            writer.Close()

            Dim response As WebResponse = request.GetResponse()


            Dim responseStream As Stream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(responseStream, Encoding.ASCII)
            reader.ReadToEnd()
            response.Close()
        Catch ex As Exception
            System.Windows.Forms.Application.DoEvents()
        End Try
    End Sub
End Class
