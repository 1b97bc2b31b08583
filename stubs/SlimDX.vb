' Stand-in for SlimDX.DirectInput (DirectX game pads, Windows only). It reads Linux's joystick
' devices: each js* file of /dev/input, or of the folder that SLIMDX_INPUT_DIR names, is a device
' sending the kernel's 8-byte js_event records.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

Namespace SlimDX.DirectInput
    Public Enum DeviceClass
        All = 0
    End Enum

    Public Enum DeviceEnumerationFlags
        AttachedOnly = 1
    End Enum

    Public Class DeviceInstance
        Public Property InstanceName As String
        Public Property InstanceGuid As Guid
        Friend Chemin As String
    End Class

    Public Class DirectInput
        Public Function GetDevices(ByVal classe As DeviceClass, ByVal options As DeviceEnumerationFlags) As IList(Of DeviceInstance)
            Dim liste As New List(Of DeviceInstance)
            Dim dossier = If(Environment.GetEnvironmentVariable("SLIMDX_INPUT_DIR"), "/dev/input")
            If Not Directory.Exists(dossier) Then Return liste
            For Each chemin In Directory.GetFiles(dossier, "js*")
                Dim nom = Path.GetFileName(chemin)
                Dim fichierNom = "/sys/class/input/" & nom & "/device/name"
                If File.Exists(fichierNom) Then nom = File.ReadAllText(fichierNom).Trim()
                ' The same device path always gives the same GUID.
                Dim guid As New Guid(MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(chemin)))
                liste.Add(New DeviceInstance With {.InstanceName = nom, .InstanceGuid = guid, .Chemin = chemin})
            Next
            Return liste
        End Function
    End Class

    Public Class JoystickState
        Friend Boutons As Boolean() = New Boolean(127) {}

        Public Function GetButtons() As Boolean()
            Return CType(Boutons.Clone(), Boolean())
        End Function
    End Class

    Public Class Joystick
        Implements IDisposable
        Private ReadOnly chemin As String
        Private ReadOnly etat As New JoystickState
        Private flux As FileStream
        Private lecteur As Thread

        Public Sub New(ByVal directInput As DirectInput, ByVal guid As Guid)
            For Each d In directInput.GetDevices(DeviceClass.All, DeviceEnumerationFlags.AttachedOnly)
                If d.InstanceGuid = guid Then chemin = d.Chemin
            Next
            If chemin Is Nothing Then Throw New IOException("Périphérique introuvable")
        End Sub

        ' Opens the device and reads its events on a thread of its own.
        Public Sub Acquire()
            If lecteur IsNot Nothing Then Exit Sub
            lecteur = New Thread(AddressOf Lire) With {.IsBackground = True}
            lecteur.Start()
        End Sub

        Private Sub Lire()
            Try
                flux = New FileStream(chemin, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim evenement(7) As Byte
                Do While flux.Read(evenement, 0, 8) = 8
                    ' Bytes 4-5 hold the value, byte 6 the type (1: button, 0x80: initial state), byte 7 the number.
                    If (evenement(6) And &H7F) = 1 Then
                        SyncLock etat
                            etat.Boutons(evenement(7)) = BitConverter.ToInt16(evenement, 4) <> 0
                        End SyncLock
                    End If
                Loop
            Catch ex As Exception
            End Try
        End Sub

        ' The reader thread may be inside Read on the device, or may have let it go already: the
        ' device is released all the same, once, and without an error.
        Public Sub Unacquire()
            Dim ouvert = Interlocked.Exchange(flux, Nothing)
            lecteur = Nothing
            Try
                If ouvert IsNot Nothing Then ouvert.Dispose()
            Catch ex As Exception
            End Try
        End Sub

        Public Sub Poll()
        End Sub

        Public Function GetCurrentState() As JoystickState
            Dim copie As New JoystickState
            SyncLock etat
                copie.Boutons = etat.GetButtons()
            End SyncLock
            Return copie
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Unacquire()
        End Sub
    End Class
End Namespace
