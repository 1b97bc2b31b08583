Imports SlimDX.DirectInput

''' <summary>
''' The sixteen carts in four channels, with the channels' names and the station's logo. It also
''' reads the game pad chosen in StartsUsb.
''' </summary>
Public Class Player

    Public LastGamePadButtonPressed As String = ""
    Dim manette As Joystick

    Private Sub Player_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        voie_a.Text = Main.Voie_A
        voie_b.Text = Main.Voie_B
        voie_c.Text = Main.Voie_C
        voie_d.Text = Main.Voie_D
        If Main.logo_box_url <> "" Then logo_box.ImageLocation = Main.logo_box_url
        If Main.isUSB = True Then AttachGamePadDevice()
    End Sub

    ''' <summary>
    ''' Loads a file into a cart, for the loader and the library. An empty file or a cart that
    ''' doesn't exist does nothing; a file that the cart refuses gets a message.
    ''' </summary>
    Public Sub ChargerCartouche(ByVal fichier As String, ByVal numero As Object)
        Dim cartouche As Cartouche = Controls("Cartouche" & CStr(numero))
        If fichier = "" Or cartouche Is Nothing Then Exit Sub
        cartouche.url_var = fichier
        If Not cartouche.chargement(fichier) Then
            MsgBox("Impossible de charger ce fichier :" & vbCrLf & fichier, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Opens the attached game pad whose GUID is in My.Settings.GamepadGui and polls it.
    ''' </summary>
    Public Sub AttachGamePadDevice()
        ReleaseGamePadDevice()
        Dim directinput As New DirectInput
        For Each di As DeviceInstance In directinput.GetDevices(DeviceClass.All, DeviceEnumerationFlags.AttachedOnly)
            If di.InstanceGuid = My.Settings.GamepadGui Then
                manette = New Joystick(directinput, di.InstanceGuid)
                manette.Acquire()
                timer_manette.Start()
            End If
        Next
    End Sub

    Public Sub ReleaseGamePadDevice()
        timer_manette.Stop()
        If manette IsNot Nothing Then
            manette.Unacquire()
            manette.Dispose()
            manette = Nothing
        End If
    End Sub

    Private Sub timer_manette_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_manette.Tick
        manette.Poll()
        Dim boutons() As Boolean = manette.GetCurrentState().GetButtons()
        For i = 0 To boutons.Length - 1
            If boutons(i) Then LastGamePadButtonPressed = i.ToString
        Next
    End Sub
End Class
