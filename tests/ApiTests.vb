Imports System.Net
Imports System.Net.Sockets

Public Class ApiTests

    ''' <summary>
    ''' Routes the API call through a proxy listening on loopback, so the raw HTTP request the call
    ''' makes can be read here and answered locally.
    ''' </summary>
    <Fact>
    Sub L_appel_porte_l_enregistrement_a_la_page_de_telemetrie()
        Executer(Sub()
                     Demarrer()
                     ' Port 0 lets the system pick a free port, and the proxy address is built
                     ' from the port actually bound.
                     Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
                     ecoute.Start()
                     ' The default proxy is shared by the whole process, so it is saved here and
                     ' put back in the Finally; otherwise later web requests would go to a stopped
                     ' listener.
                     Dim ancien = WebRequest.DefaultWebProxy
                     WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(ecoute.LocalEndpoint, IPEndPoint).Port)
                     Try
                         Dim api As New Pelrivio.API
                         api.Appel("lecture", "cartouche 3")
                         ' AcceptTcpClient blocks until a client connects, so the call is only
                         ' made once the listener has a pending connection.
                         Attendre(5000, Function() ecoute.Pending())
                         Using client = ecoute.AcceptTcpClient(), flux = client.GetStream(), lecteur As New StreamReader(flux)
                             Dim requete = lecteur.ReadLine()
                             Dim longueur = 0
                             Dim ligne = lecteur.ReadLine()
                             ' Headers end at the first empty line, and only Content-Length is
                             ' kept; with no such header longueur stays 0, corps(-1) is an empty
                             ' array and nothing is read.
                             Do While ligne <> ""
                                 If ligne.StartsWith("Content-Length:") Then longueur = CInt(ligne.Substring(15))
                                 ligne = lecteur.ReadLine()
                             Loop
                             Dim corps(longueur - 1) As Char
                             lecteur.ReadBlock(corps, 0, longueur)
                             ' A minimal 200 reply with an empty body lets the client side of the
                             ' call complete.
                             Dim reponse = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 0" & vbCrLf & vbCrLf)
                             flux.Write(reponse, 0, reponse.Length)
                             Assert.EndsWith("/api/api2.php HTTP/1.1", requete)
                             Dim champs = New String(corps)
                             ' Spaces in the values arrive form-encoded as "+", so "cartouche 3"
                             ' is expected as "cartouche+3".
                             Assert.StartsWith("command=addlogging&", champs)
                             Assert.Contains("&freqqstatus=Trial+ended&action=lecture&value=cartouche+3", champs)
                         End Using
                     Finally
                         WebRequest.DefaultWebProxy = ancien
                         ecoute.Stop()
                     End Try
                 End Sub)
    End Sub
End Class
