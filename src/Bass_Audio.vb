' Wraps the BASS audio library behind small methods that take and return the integer stream
' handles BASS uses. A handle comes from Charger, is played, paused, faded, moved or looped
' through the other methods, and is released with LibérerChannel. The library is started with
' Initialisation or InitBass and shut down with Free. Time helpers turn byte positions into
' seconds, and the plugin helpers load add-on decoders from a folder to test files and build a
' file-type filter.
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Tags
Imports System.IO

Public Class Bass_Audio
    Public Sub New()
    End Sub
#Region "Initilisation & param"
    Public Sub Initialisation(Optional Soundcard As Integer = 1, Optional Frequency As Integer = 44100)
        Bass.BASS_Init(Soundcard, Frequency, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
    End Sub
    ''' <summary>
    ''' Initialises every device BASS reports at 44100 Hz and stops at the first failure, showing
    ''' that device and the BASS error code; returns True when all succeed or when there are no
    ''' devices.
    ''' </summary>
    Public Function InitBass() As Boolean
        Dim info As BASS_DEVICEINFO = New BASS_DEVICEINFO()
        Dim success As Boolean = True
        For i = 0 To Bass.BASS_GetDeviceCount() - 1
            Bass.BASS_GetDeviceInfo(i, info)
            success = Bass.BASS_Init(i, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)

            If Not success Then
                MsgBox("Erreur d'initialisation de la carte son : " & vbCrLf & "" & info.name & ", " & info.driver & "." & vbCrLf & "code : " & Bass.BASS_ErrorGetCode(), MsgBoxStyle.OkOnly)
                Return False
            End If
        Next


        Return success
    End Function
    Public Sub ChargementPlugin(ByVal plugin As String)
        Bass.BASS_PluginLoad(plugin)
    End Sub
    Public Sub Enregistrement_Bass(ByVal name As String, ByVal code As String)
        BassNet.Registration(name, code)
    End Sub
    ''' <summary>
    ''' offset and length are in bytes, and a length of 0 reads to the end of the file; BASS returns
    ''' 0 when the stream can't be created.
    ''' </summary>
    Public Function Charger(ByVal Fichier As String, Optional offset As Long = 0, Optional length As Long = 0) As Integer
        Return Bass.BASS_StreamCreateFile(Fichier, offset, length, BASSFlag.BASS_DEFAULT)
    End Function
#End Region
#Region "Pause/lecture"
    Public Function Enpause(ByVal channel As Integer) As Boolean
        If Bass.BASS_ChannelIsActive(channel) = BASSActive.BASS_ACTIVE_PAUSED Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function Enlecture(ByVal channel As Integer) As Boolean
        Select Case Bass.BASS_ChannelIsActive(channel)

            Case BASSActive.BASS_ACTIVE_PLAYING
                Return True
            Case Else
                Return False
        End Select
    End Function
    Public Function EnStop(ByVal channel As Integer) As Boolean
        If Bass.BASS_ChannelIsActive(channel) = BASSActive.BASS_ACTIVE_STOPPED Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' A running fade is replaced by a 1 ms slide back to full volume, so a fade-out started by
    ''' StopperouFade can't silence or stop the replayed channel.
    ''' </summary>
    Public Sub Play(ByVal Channel As Integer, Optional Reprendredudebut As Boolean = True, Optional PositionStart As Double = 0)
        If Bass.BASS_ChannelIsSliding(Channel, BASSAttribute.BASS_ATTRIB_VOL) Then
            Bass.BASS_ChannelSlideAttribute(Channel, BASSAttribute.BASS_ATTRIB_VOL, 1, 1)
        End If
        ' A paused channel resumes where it was and ignores both options. Otherwise,
        ' Reprendredudebut True with PositionStart 12.5 seeks to 12.5 seconds and plays from
        ' there; with PositionStart 0 it restarts from the beginning, and with False it continues
        ' from the current position.
        Select Case Bass.BASS_ChannelIsActive(Channel) ' Channel

            Case BASSActive.BASS_ACTIVE_PAUSED
                Bass.BASS_ChannelPlay(Channel, False)
            Case Else
                If Reprendredudebut = True And PositionStart <> 0 Then
                    Bass.BASS_ChannelSetPosition(Channel, PositionStart)
                    Bass.BASS_ChannelPlay(Channel, False)
                Else
                    Bass.BASS_ChannelPlay(Channel, Reprendredudebut)
                End If
        End Select
    End Sub
    Public Sub MettreEnPause(ByVal Channel As Integer)
        Bass.BASS_ChannelPause(Channel)
    End Sub
    ''' <summary>
    ''' A target volume of -2 tells BASS to stop the channel when the slide ends, after duree
    ''' milliseconds.
    ''' </summary>
    Public Sub StopperouFade(ByVal Channel As Integer, ByVal duree As Integer, Optional directStop As Boolean = False)
        If directStop Then
            Bass.BASS_ChannelStop(Channel)
        Else
            Bass.BASS_ChannelSlideAttribute(Channel, BASSAttribute.BASS_ATTRIB_VOL, -2, duree)
        End If
    End Sub

#End Region
#Region "Calcul"
    Public Function TempsFormate(ByVal temps As Double, Optional Format As String = "MMSSFF") As String
        Return Utils.FixTimespan(temps, Format)
    End Function
    Public Sub LibérerChannel(ByVal Channel As Integer)
        Bass.BASS_StreamFree(Channel)
    End Sub
#End Region
    Public Sub Volume(ByVal channel As Integer, ByVal volume As Single)
        Bass.BASS_ChannelSetAttribute(channel, BASSAttribute.BASS_ATTRIB_VOL, volume)
    End Sub
    Public Sub DéfinirCarteSon(ByVal carte As Integer)
        Bass.BASS_SetDevice(carte)
    End Sub

    ''' <summary>
    ''' Returns seconds, or bytes when enseconde is False; a length BASS can't report (-1) becomes
    ''' 0, as does a failed seconds conversion.
    ''' </summary>
    Public Function CalculLongeur(ByVal channel As Integer, Optional enseconde As Boolean = True) As Double
        Dim len As Long = Bass.BASS_ChannelGetLength(channel)

        If len = -1 Then
            len = 0
        End If

        Dim time As Double

        If enseconde Then
            time = Bass.BASS_ChannelBytes2Seconds(channel, len)
            If time = -1 Then
                time = 0
            End If
        Else
            time = len
        End If

        Return time
    End Function
    ''' <summary>
    ''' Byte position is converted using the channel's format; for example, 176400 bytes of 44100 Hz
    ''' 16-bit stereo is 1 second.
    ''' </summary>
    Public Function CalculEcoule(ByVal channel As Integer, Optional enseconde As Boolean = True) As Double

        Dim ByteSecondes As Long = Bass.BASS_ChannelGetPosition(channel)
        Dim TempsEcoule As Double
        If enseconde Then
            TempsEcoule = Bass.BASS_ChannelBytes2Seconds(channel, ByteSecondes)
        Else
            TempsEcoule = ByteSecondes
        End If


        Return TempsEcoule
    End Function
    ''' <summary>
    ''' Length minus position, both in seconds; for example, a 180 s track at 45 s gives 135.
    ''' </summary>
    Public Function CalculRestant(ByVal channel As Integer) As Double

        Dim len As Long = Bass.BASS_ChannelGetLength(channel) ' length
        Dim pos As Long = Bass.BASS_ChannelGetPosition(channel) ' position
        Dim time2, time As Double
        time = Bass.BASS_ChannelBytes2Seconds(channel, len)
        time2 = Bass.BASS_ChannelBytes2Seconds(channel, pos)


        Return time - time2
    End Function
    Public Function Enfade(ByVal channel As Integer) As Boolean
        If Bass.BASS_ChannelIsSliding(channel, BASSAttribute.BASS_ATTRIB_VOL) Then Return True

        Return False
    End Function
#Region "Autres"
    Public Sub Positionne(ByVal channel As Integer, ByVal position As Double)
        Bass.BASS_ChannelSetPosition(channel, position)
    End Sub
    ''' <summary>
    ''' Opens a temporary stream only to read its tags, then frees it; when no tags are read, every
    ''' output becomes an empty string.
    ''' </summary>
    Public Sub TagsAudio(ByVal fichier As String, ByRef artiste As String, ByRef titre As String, ByRef commentaires As String, ByRef album As String, ByRef annee As String)
        Dim iFile As Integer = Me.Charger(fichier)
        Dim info As TAG_INFO = New TAG_INFO()

        If (BassTags.BASS_TAG_GetFromFile(iFile, info)) Then
            artiste = info.artist
            titre = info.title
            commentaires = info.comment
            album = info.album
            annee = info.year
        Else
            artiste = ""
            titre = ""
            commentaires = ""
            album = ""
            annee = ""
        End If
        Me.LibérerChannel(iFile)
    End Sub
    ''' <summary>
    ''' The mask -1 covers all flags, so the channel's changeable flags become exactly loop only, or
    ''' none.
    ''' </summary>
    Public Sub Mettreenboucle(ByVal channel As Integer, ByVal valeur As Boolean)
        If valeur Then
            Bass.BASS_ChannelFlags(channel, BASSFlag.BASS_SAMPLE_LOOP, CType(-1, BASSFlag))
        Else
            Bass.BASS_ChannelFlags(channel, 0, CType(-1, BASSFlag))
        End If

    End Sub
#End Region
    Public Sub Free()
        Bass.BASS_Free()

    End Sub
    ''' <summary>
    ''' Each call loads every plugin in the lib folder under the program's start folder and passes
    ''' that plugin map with the file to Utils.
    ''' </summary>
    Public Function ExtensionSupporteeoupas(ByVal File As String) As Boolean
        Return Utils.BASSAddOnIsFileSupported(Me.ChargementRepertoirePlugin(Application.StartupPath & "\lib"), File)
    End Function
    Public Function ChargementRepertoirePlugin(ByVal repertoire As String) As Dictionary(Of Integer, String)

        Return Bass.BASS_PluginLoadDirectory(repertoire)


    End Function
    Public Function Filtresetextentionssupportees(ByVal plugins As Dictionary(Of Integer, String)) As String
        Return Utils.BASSAddOnGetSupportedFileFilter(plugins, "MP3, OGG, WAV, AIFF, MOD, MTM, S3M, XM, IT, MO3", True)
    End Function
End Class
