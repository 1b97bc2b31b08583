' Stand-in for Un4seen.Bass (Bass.Net and its native library), which no registry serves here. It
' plays on a clock instead of a sound card: a stream's format and length are read with TagLibSharp,
' its position moves on with the time that passes, and volume slides and position syncs run on the
' stand-in's own thread.
Imports System.IO
Imports System.Threading

Namespace Un4seen.Bass
    Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
    End Enum

    Public Enum BASSActive
        BASS_ACTIVE_STOPPED = 0
        BASS_ACTIVE_PLAYING = 1
        BASS_ACTIVE_PAUSED = 3
    End Enum

    Public Enum BASSAttribute
        BASS_ATTRIB_VOL = 2
    End Enum

    <Flags()> Public Enum BASSFlag
        BASS_DEFAULT = 0
        BASS_SAMPLE_LOOP = 4
    End Enum

    Public Enum BASSSync
        BASS_SYNC_POS = 0
    End Enum

    Public Delegate Sub SYNCPROC(ByVal handle As Integer, ByVal channel As Integer, ByVal data As Integer, ByVal user As IntPtr)

    Public Class BASS_DEVICEINFO
        Public name As String = ""
        Public driver As String = ""
    End Class

    Public Class BassNet
        ''' <summary>
        ''' Registration does nothing in this stub; in Bass.Net it registers the licence that keeps
        ''' the library from showing its splash screen.
        ''' </summary>
        Public Shared Sub Registration(ByVal email As String, ByVal code As String)
        End Sub
    End Class

    Public Class Bass
        Private Const BASS_OK = 0, BASS_ERROR_FILEOPEN = 2, BASS_ERROR_HANDLE = 5, BASS_ERROR_DEVICE = 23, BASS_ERROR_FILEFORM = 41
        ''' <summary>
        ''' This stub always reports these two devices; BASS lists the system's real output devices
        ''' after device 0, which is always No sound.
        ''' </summary>
        Private Shared ReadOnly Peripheriques As String() = {"No sound", "Default"}

        Private Class Synchro
            Public Position As Long
            Public Proc As SYNCPROC
            Public User As IntPtr
            Public Handle As Integer
        End Class

        Private Class Flux
            Public Fichier As String
            Public OctetsParSeconde As Integer
            Public Longueur As Long
            Public Position As Double
            Public Etat As BASSActive
            Public Drapeaux As BASSFlag
            Public Volume As Single = 1
            Public Glisse As Boolean, GlisseDepart As Single, GlisseCible As Single, GlisseDebut As Long, GlisseDuree As Long
            Public Synchros As New List(Of Synchro)
        End Class

        Private Shared ReadOnly Verrou As New Object
        Private Shared ReadOnly Flux_ As New Dictionary(Of Integer, Flux)
        Private Shared ReadOnly Horloge As Stopwatch = Stopwatch.StartNew()
        Private Shared Erreur As Integer
        Private Shared Prochain As Integer = &H10000
        Private Shared Precedent As Long

        Shared Sub New()
            Dim t As New Thread(AddressOf Tourner) With {.IsBackground = True, .Name = "Bass"}
            t.Start()
        End Sub

        ' The clock: every 10 ms each playing stream moves on by the time that passed.
        Private Shared Sub Tourner()
            Do
                Thread.Sleep(10)
                Dim aAppeler As New List(Of Synchro)
                SyncLock Verrou
                    Dim maintenant = Horloge.ElapsedMilliseconds
                    Dim ecoule = maintenant - Precedent
                    Precedent = maintenant
                    For Each f In Flux_.Values
                        Avancer(f, ecoule, maintenant, aAppeler)
                    Next
                End SyncLock
                For Each s In aAppeler
                    ' This stub passes 0 as the channel, whereas BASS passes the handle of the
                    ' channel that the sync was set on.
                    s.Proc(s.Handle, 0, 0, s.User)
                Next
            Loop
        End Sub

        Private Shared Sub Avancer(ByVal f As Flux, ByVal ecoule As Long, ByVal maintenant As Long, ByVal aAppeler As List(Of Synchro))
            If f.Glisse Then
                Dim part = Math.Min(1.0, (maintenant - f.GlisseDebut) / Math.Max(1, f.GlisseDuree))
                f.Volume = CSng(f.GlisseDepart + (Math.Max(0, f.GlisseCible) - f.GlisseDepart) * part)
                If part >= 1 Then
                    f.Glisse = False
                    ' A slide to a negative volume stops the channel when it ends.
                    If f.GlisseCible < 0 Then f.Etat = BASSActive.BASS_ACTIVE_STOPPED
                End If
            End If
            If f.Etat <> BASSActive.BASS_ACTIVE_PLAYING Then Exit Sub
            Dim avant = f.Position
            Dim apres = avant + ecoule * f.OctetsParSeconde / 1000.0
            Dim boucle = False
            If apres >= f.Longueur Then
                If (f.Drapeaux And BASSFlag.BASS_SAMPLE_LOOP) <> 0 AndAlso f.Longueur > 0 Then
                    apres = apres Mod f.Longueur
                    boucle = True
                Else
                    apres = f.Longueur
                    f.Etat = BASSActive.BASS_ACTIVE_STOPPED
                End If
            End If
            f.Position = apres
            For Each s In f.Synchros
                If If(boucle, avant < s.Position OrElse s.Position <= apres, avant < s.Position AndAlso s.Position <= apres) Then aAppeler.Add(s)
            Next
        End Sub

        Private Shared Function Trouver(ByVal handle As Integer) As Flux
            Dim f As Flux = Nothing
            Erreur = If(Flux_.TryGetValue(handle, f), BASS_OK, BASS_ERROR_HANDLE)
            Return f
        End Function

        Public Shared Function BASS_Init(ByVal device As Integer, ByVal freq As Integer, ByVal flags As BASSInit, ByVal win As IntPtr) As Boolean
            ' This stub ignores freq, flags and win, and succeeds again for a device already
            ' initialised, where BASS returns false with BASS_ERROR_ALREADY.
            Erreur = If(device >= 0 AndAlso device < Peripheriques.Length, BASS_OK, BASS_ERROR_DEVICE)
            Return Erreur = BASS_OK
        End Function

        Public Shared Function BASS_GetDeviceCount() As Integer
            Return Peripheriques.Length
        End Function

        Public Shared Function BASS_GetDeviceInfo(ByVal device As Integer, ByVal info As BASS_DEVICEINFO) As Boolean
            If device < 0 OrElse device >= Peripheriques.Length Then Return False
            info.name = Peripheriques(device)
            info.driver = If(device = 0, "", "clock")
            Return True
        End Function

        Public Shared Function BASS_ErrorGetCode() As Integer
            Return Erreur
        End Function

        Public Shared Function BASS_SetDevice(ByVal device As Integer) As Boolean
            ' This stub accepts any listed device; BASS fails with BASS_ERROR_INIT unless that
            ' device was initialised first.
            Return BASS_Init(device, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
        End Function

        Public Shared Function BASS_Free() As Boolean
            SyncLock Verrou
                Flux_.Clear()
            End SyncLock
            Return True
        End Function

        ' No plugin can be loaded on a clock: there is no native library to take it.
        Public Shared Function BASS_PluginLoad(ByVal plugin As String) As Integer
            Erreur = BASS_ERROR_FILEFORM
            Return 0
        End Function

        ' Every plugin of a folder would load through BASS_PluginLoad, which takes none: the set is empty.
        Public Shared Function BASS_PluginLoadDirectory(ByVal dossier As String) As Dictionary(Of Integer, String)
            Return New Dictionary(Of Integer, String)
        End Function

        Public Shared Function BASS_StreamCreateFile(ByVal fichier As String, ByVal offset As Long, ByVal length As Long, ByVal flags As BASSFlag) As Integer
            Dim f As New Flux With {.Fichier = fichier, .Drapeaux = flags}
            Try
                Using t = TagLib.File.Create(fichier)
                    Dim p = t.Properties
                    If p Is Nothing OrElse p.AudioSampleRate <= 0 Then Throw New InvalidDataException()
                    ' Streams decode to 16-bit samples, so the byte rate follows the rate and channels.
                    f.OctetsParSeconde = p.AudioSampleRate * Math.Max(1, p.AudioChannels) * 2
                    f.Longueur = CLng(p.Duration.TotalSeconds * f.OctetsParSeconde)
                End Using
            Catch ex As Exception
                Erreur = If(File.Exists(fichier), BASS_ERROR_FILEFORM, BASS_ERROR_FILEOPEN)
                Return 0
            End Try
            SyncLock Verrou
                Prochain += 1
                Flux_.Add(Prochain, f)
                Erreur = BASS_OK
                Return Prochain
            End SyncLock
        End Function

        Public Shared Function BASS_StreamFree(ByVal handle As Integer) As Boolean
            SyncLock Verrou
                Return Flux_.Remove(handle)
            End SyncLock
        End Function

        ' Runs an action on a stream under the lock; a handle that is no stream gives the default.
        Private Shared Function Sur(Of T)(ByVal handle As Integer, ByVal defaut As T, ByVal action As Func(Of Flux, T)) As T
            SyncLock Verrou
                Dim f = Trouver(handle)
                Return If(f Is Nothing, defaut, action(f))
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelPlay(ByVal handle As Integer, ByVal restart As Boolean) As Boolean
            Return Sur(handle, False, Function(f)
                                          If restart OrElse f.Position >= f.Longueur Then f.Position = 0
                                          f.Etat = BASSActive.BASS_ACTIVE_PLAYING
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelPause(ByVal handle As Integer) As Boolean
            Return Sur(handle, False, Function(f)
                                          If f.Etat <> BASSActive.BASS_ACTIVE_PLAYING Then Return False
                                          f.Etat = BASSActive.BASS_ACTIVE_PAUSED
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelStop(ByVal handle As Integer) As Boolean
            Return Sur(handle, False, Function(f)
                                          f.Etat = BASSActive.BASS_ACTIVE_STOPPED
                                          f.Glisse = False
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelIsActive(ByVal handle As Integer) As BASSActive
            Return Sur(handle, BASSActive.BASS_ACTIVE_STOPPED, Function(f) f.Etat)
        End Function

        Public Shared Function BASS_ChannelIsSliding(ByVal handle As Integer, ByVal attrib As BASSAttribute) As Boolean
            ' This stub ignores the attribute and reports any slide, while BASS reports only a
            ' slide of the attribute asked for.
            Return Sur(handle, False, Function(f) f.Glisse)
        End Function

        Public Shared Function BASS_ChannelSlideAttribute(ByVal handle As Integer, ByVal attrib As BASSAttribute, ByVal value As Single, ByVal time As Integer) As Boolean
            Return Sur(handle, False, Function(f)
                                          f.GlisseDepart = f.Volume
                                          f.GlisseCible = value
                                          f.GlisseDebut = Horloge.ElapsedMilliseconds
                                          f.GlisseDuree = time
                                          f.Glisse = True
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelSetAttribute(ByVal handle As Integer, ByVal attrib As BASSAttribute, ByVal value As Single) As Boolean
            Return Sur(handle, False, Function(f)
                                          f.Glisse = False
                                          f.Volume = value
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelGetLength(ByVal handle As Integer) As Long
            Return Sur(handle, -1L, Function(f) f.Longueur)
        End Function

        Public Shared Function BASS_ChannelGetPosition(ByVal handle As Integer) As Long
            Return Sur(handle, -1L, Function(f) CLng(Math.Floor(f.Position)))
        End Function

        Public Shared Function BASS_ChannelSetPosition(ByVal handle As Integer, ByVal seconds As Double) As Boolean
            Return Sur(handle, False, Function(f)
                                          f.Position = Math.Max(0, Math.Min(f.Longueur, seconds * f.OctetsParSeconde))
                                          Return True
                                      End Function)
        End Function

        Public Shared Function BASS_ChannelBytes2Seconds(ByVal handle As Integer, ByVal pos As Long) As Double
            Return Sur(handle, -1.0, Function(f) If(f.OctetsParSeconde = 0, -1, pos / f.OctetsParSeconde))
        End Function

        Public Shared Function BASS_ChannelSeconds2Bytes(ByVal handle As Integer, ByVal pos As Double) As Long
            Return Sur(handle, -1L, Function(f) CLng(pos * f.OctetsParSeconde))
        End Function

        Public Shared Function BASS_ChannelFlags(ByVal handle As Integer, ByVal flags As BASSFlag, ByVal mask As BASSFlag) As BASSFlag
            Return Sur(handle, CType(-1, BASSFlag), Function(f)
                                                         f.Drapeaux = (f.Drapeaux And Not mask) Or (flags And mask)
                                                         Return f.Drapeaux
                                                     End Function)
        End Function

        Public Shared Function BASS_ChannelSetSync(ByVal handle As Integer, ByVal type As BASSSync, ByVal param As Long, ByVal proc As SYNCPROC, ByVal user As IntPtr) As Integer
            ' This stub ignores the sync type, so every sync set here fires when playback passes
            ' param.
            Return Sur(handle, 0, Function(f)
                                      Prochain += 1
                                      f.Synchros.Add(New Synchro With {.Position = param, .Proc = proc, .User = user, .Handle = Prochain})
                                      Return Prochain
                                  End Function)
        End Function

        Friend Shared Function Lire(ByVal handle As Integer) As String
            Return Sur(handle, Nothing, Function(f) f.Fichier)
        End Function
    End Class

    Public Class Utils
        ' The formats that the stand-in reads without a plugin.
        Private Shared ReadOnly Integres As String() = {"mp3", "mp2", "mp1", "ogg", "wav", "aif", "aiff", "mod", "mtm", "s3m", "xm", "it", "mo3"}

        Public Shared Function FixTimespan(ByVal seconds As Double, ByVal format As String) As String
            Dim t = TimeSpan.FromSeconds(seconds)
            Dim texte = ""
            For i = 0 To format.Length - 2 Step 2
                Select Case format.Substring(i, 2)
                    Case "HH" : texte &= t.Hours.ToString("00") & ":"
                    Case "MM" : texte &= If(format.Contains("HH"), t.Minutes, Math.Floor(t.TotalMinutes)).ToString("00") & ":"
                    Case "SS" : texte &= t.Seconds.ToString("00") & "."
                    Case "FF" : texte &= (t.Milliseconds \ 10).ToString("00") & "."
                End Select
            Next
            Return texte.TrimEnd(":"c, "."c)
        End Function

        Public Shared Function BASSAddOnIsFileSupported(ByVal plugins As Dictionary(Of Integer, String), ByVal fichier As String) As Boolean
            ' This stub ignores the plugins argument and checks only its own list; Bass.Net also
            ' accepts the extensions that the loaded plugins report.
            Return Array.IndexOf(Integres, Path.GetExtension(fichier).TrimStart("."c).ToLowerInvariant()) >= 0
        End Function

        Public Shared Function BASSAddOnGetSupportedFileFilter(ByVal plugins As Dictionary(Of Integer, String), ByVal nomIntegres As String, ByVal tous As Boolean) As String
            Dim extensions = String.Join(";", Array.ConvertAll(Integres, Function(e) "*." & e))
            Dim filtre = nomIntegres & " (" & extensions & ")|" & extensions
            If tous Then filtre &= "|Tous les fichiers (*.*)|*.*"
            Return filtre
        End Function
    End Class
End Namespace

Namespace Un4seen.Bass.AddOn.Tags
    Public Class TAG_INFO
        Public artist As String = ""
        Public title As String = ""
        Public comment As String = ""
        Public album As String = ""
        Public year As String = ""
    End Class

    Public Class BassTags
        ' Reads the tags of the file that a stream plays.
        Public Shared Function BASS_TAG_GetFromFile(ByVal handle As Integer, ByVal info As TAG_INFO) As Boolean
            Dim fichier = Bass.Lire(handle)
            If fichier Is Nothing Then Return False
            Using t = TagLib.File.Create(fichier)
                info.artist = If(If(t.Tag.FirstPerformer, t.Tag.FirstAlbumArtist), "")
                info.title = If(t.Tag.Title, "")
                info.comment = If(t.Tag.Comment, "")
                info.album = If(t.Tag.Album, "")
                info.year = If(t.Tag.Year = 0, "", t.Tag.Year.ToString())
            End Using
            Return True
        End Function
    End Class
End Namespace
