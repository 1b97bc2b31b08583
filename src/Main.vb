' Main window of the application: it starts the BASS audio layer, works out the license state
' through TurboActivate, loads and saves the user configuration, and opens the other windows. On
' load, audio is initialised and the app data folder is created if needed. The license is then
' checked and SetFull or SetTrial chosen, and the plugin folder is scanned to build the file
' filter. Settings are upgraded when the version changes, then READ_config fills the public fields
' and Volumes_par_defaut pushes them to the player panels. The license flags are changed only by
' SetTrial, setExpired and CheckIfActivated, plus the load step and SetFull. Closing asks for
' confirmation, then frees audio and writes the fields back through SAV_Config.
Imports Un4seen.Bass
Imports Microsoft.Win32
Imports System.threading.thread
Imports System.Globalization
Imports EmbeddedAssets

Public Class Main

    ''' <summary>
    ''' One audio wrapper is shared by the constructor (Enregistrement_Bass), the load (InitBass and
    ''' plugin loading) and the closing confirmation (Free), so those calls all act on the same
    ''' instance.
    ''' </summary>
    Dim audio As New Bass_Audio
    Public isActivated As Boolean
    ''' <summary>
    ''' The three state flags are reset together by SetTrial and setExpired; Main_Load shows the
    ''' player only when isActivated or isTrial is true.
    ''' </summary>
    Public isTrial As Boolean = False
    Public isExpired As Boolean = False
    ''' <summary>
    ''' When true, confirming the close calls Player.ReleaseGamePadDevice. SetTrial sets it true,
    ''' setExpired sets it false, and SetFull takes it from a license feature value.
    ''' </summary>
    Public isUSB As Boolean = False
    Dim log As New ErrorLogger

    'Var de config
    Public cartesonA As Integer = 1
    ''' <summary>
    ''' Sound card numbers per channel, for the pre-listen and for recording. They default to 1
    ''' until READ_config loads the stored values.
    ''' </summary>
    Public cartesonB As Integer = 1
    Public cartesonC As Integer = 1
    Public cartesonD As Integer = 1
    Public cartesonPre As Integer = 1
    Public cartesonRecord As Integer = 1
    ''' <summary>
    ''' Default kept only until READ_config replaces it with the stored value.
    ''' </summary>
    Public fade As Integer = 1500
    ''' <summary>
    ''' Channel defaults; READ_config overwrites each one only when the stored setting is non-empty,
    ''' and then trims it.
    ''' </summary>
    Public Voie_A As String = StringDecryptor.ReadString(11778)
    Public Voie_B As String = StringDecryptor.ReadString(11781)
    Public Voie_C As String = StringDecryptor.ReadString(11784)
    Public Voie_D As String = StringDecryptor.ReadString(11787)
    ''' <summary>
    ''' Per-channel volumes, default 1. Volumes_par_defaut copies vol_A to vol_D into the four
    ''' panels of each channel.
    ''' </summary>
    Public vol_A As Single = 1
    Public vol_B As Single = 1
    Public vol_C As Single = 1
    Public vol_D As Single = 1
    Public vol_Pre As Single = 1
    Public supprimerchargement As Integer = 0
    ''' <summary>
    ''' Compared with the stored version in Main_Load to decide whether settings must be upgraded;
    ''' the constructor also puts it in the window title.
    ''' </summary>
    Public freqqversion As String = My.Application.Info.Version.ToString()
    ''' <summary>
    ''' Starts as the user's Music folder. Verification_dossier_par_defaut falls back to that folder
    ''' when a stored path no longer exists.
    ''' </summary>
    Public dossierdefaut As String = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
    ''' <summary>
    ''' Main_Load creates this folder if it is missing; a deactivation request file can be written
    ''' into it when deactivation fails.
    ''' </summary>
    Public AppDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & StringDecryptor.ReadString(11790)
    ''' <summary>
    ''' Stays empty unless the stored logo path points to a file that exists.
    ''' </summary>
    Public logo_box_url As String = ""

    Public modefonctionnement As String = StringDecryptor.ReadString(11803)
    Public Language As String = StringDecryptor.ReadString(11814)

    ' Var Streaming
    Public ServerAddress As String = StringDecryptor.ReadString(11829)
    Public Password As String = StringDecryptor.ReadString(11834)
    ''' <summary>
    ''' The text returned by ReadString is converted implicitly to Integer when the form is
    ''' constructed.
    ''' </summary>
    Public ServerPort As Integer = StringDecryptor.ReadString(11851)
    Public Kbps As Integer = 3
    Public PublicFlag As Integer = 1
    Public StationName As String = StringDecryptor.ReadString(11860)
    Public Genre As String = StringDecryptor.ReadString(11895)
    Public Url As String = StringDecryptor.ReadString(11906)
    Public Icq As String = StringDecryptor.ReadString(11941)
    Public Irc As String = StringDecryptor.ReadString(11948)
    Public Aim As String = StringDecryptor.ReadString(11955)
    Public MountPoint As String = StringDecryptor.ReadString(11962)
    Public WMAPublish As Integer = 1

    Public Hash As Collections.Hashtable
    ''' <summary>
    ''' Set once in Main_Load from the supported extensions of the loaded plugins.
    ''' </summary>
    Public Filtres As String

    ''' <summary>
    ''' The UI culture is set before InitializeComponent so that localized form resources load in
    ''' the chosen language; a stored language that matches no case leaves the thread culture as it
    ''' is.
    ''' </summary>
    Public Sub New()
        Select Case My.Settings.Language
            Case StringDecryptor.ReadString(11983) : Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(StringDecryptor.ReadString(12000))
            Case StringDecryptor.ReadString(11814) : Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(StringDecryptor.ReadString(12005))
            Case StringDecryptor.ReadString(12010) : Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(StringDecryptor.ReadString(12021))
            Case StringDecryptor.ReadString(12026) : Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(StringDecryptor.ReadString(12039))
        End Select

        InitializeComponent()
        ' Audio registration happens in the constructor, before Main_Load calls InitBass.
        audio.Enregistrement_Bass(StringDecryptor.ReadString(12044), StringDecryptor.ReadString(12089))
        Me.Text = StringDecryptor.ReadString(12118) & freqqversion & StringDecryptor.ReadString(8245) & ml_string(288, StringDecryptor.ReadString(12131)) & StringDecryptor.ReadString(12140)
    End Sub

    ''' <summary>
    ''' Applies the loaded sound cards and volumes to the sixteen player panels. Each panel gets its
    ''' sound card first, then its volume field, then definirvolume applies that field. Example: i =
    ''' 6 falls in the second loop, so panel 6 gets cartesonB and vol_B.
    ''' </summary>
    Private Sub Volumes_par_defaut()
        Dim i As Integer
        For i = 1 To 4
            ' The player panels are looked up by prefix plus index 1 to 16, four per channel A to
            ' D. A missing control leaves panel as Nothing, and that panel is skipped.
            Dim panel As Cartouche = Player.Controls.Item(StringDecryptor.ReadString(427) & i)
            If panel Is Nothing Then Continue For
            panel.DéfinirCarteSon(cartesonA)
            panel.volume = vol_A
            panel.definirvolume()
        Next
        For i = 5 To 8
            Dim panel As Cartouche = Player.Controls.Item(StringDecryptor.ReadString(427) & i)
            If panel Is Nothing Then Continue For
            panel.DéfinirCarteSon(cartesonB)
            panel.volume = vol_B
            panel.definirvolume()

        Next
        For i = 9 To 12
            Dim panel As Cartouche = Player.Controls.Item(StringDecryptor.ReadString(427) & i)
            If panel Is Nothing Then Continue For
            panel.DéfinirCarteSon(cartesonC)
            panel.volume = vol_C
            panel.definirvolume()

        Next
        For i = 13 To 16
            Dim panel As Cartouche = Player.Controls.Item(StringDecryptor.ReadString(427) & i)
            If panel Is Nothing Then Continue For
            panel.DéfinirCarteSon(cartesonD)
            panel.volume = vol_D
            panel.definirvolume()

        Next
    End Sub

    ''' <summary>
    ''' Runs after READ_config, so it checks the stored folder. If that path is gone, the user is
    ''' told and the Music folder is used again.
    ''' </summary>
    Private Sub Verification_dossier_par_defaut()
        If Not IO.Directory.Exists(dossierdefaut) Then
            MsgBox(ml_string(205, StringDecryptor.ReadString(1568)) & StringDecryptor.ReadString(1070) & ml_string(206, StringDecryptor.ReadString(1665)) & dossierdefaut & StringDecryptor.ReadString(1070) & ml_string(207, StringDecryptor.ReadString(1704)))
            dossierdefaut = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        End If
    End Sub

    ''' <summary>
    ''' A failed InitBass only shows a message; Main_Load still goes on with the rest of startup.
    ''' </summary>
    Private Sub Audio_BassInit()
        Dim done As Boolean = audio.InitBass
        If done = False Then
            MsgBox(ml_string(266, StringDecryptor.ReadString(9346)))
        End If
    End Sub

    ''' <summary>
    ''' The order matters. The license state must be known before the player is shown, and the
    ''' settings upgrade must come before READ_config so that upgraded values are the ones read.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Audio_BassInit()

        ' see if our local appdata folder exists
        If Not IO.Directory.Exists(AppDataFolder) Then IO.Directory.CreateDirectory(AppDataFolder) ' did not exist, create it

        ' The version GUID must be set before any other TurboActivate call such as IsActivated.
        TurboActivate.VersionGUID = StringDecryptor.ReadString(9516)

        isActivated = TurboActivate.IsActivated()

        If isActivated = True Then
            SetFull()
        Else
            SetTrial()
        End If

        ' Plugins are loaded from a folder under the startup path; the loaded list is turned into
        ' the filter text kept in Filtres.
        Filtres = audio.Filtresetextentionssupportees(audio.ChargementRepertoirePlugin(Application.StartupPath & StringDecryptor.ReadString(952)))

        ' On the first run of a new version, Upgrade brings the previous version's settings
        ' forward. The current version is then stored, so this block runs only once per version.
        If freqqversion <> My.Settings.freqqversion Then

            My.Settings.Upgrade()
            My.Settings.freqqversion = freqqversion
            My.Settings.Save()
        End If

        READ_config()

        ' The stored folder is checked, and the panels take the stored volumes and sound cards.
        Verification_dossier_par_defaut()
        Volumes_par_defaut()

        timer_global.Start()
        ' An expired trial leaves both flags false, so the player window stays hidden and the main
        ' buttons stay disabled.
        If isActivated = True Or isTrial = True Then
            Player.Show()
        End If

    End Sub

    ''' <summary>
    ''' Full-license mode. isUSB is true only when the license feature value matches one expected
    ''' text; a different value or any exception from the feature lookup leaves it false. The main
    ''' buttons are enabled, the buy and extend items hidden, and checkIfGenuine runs.
    ''' </summary>
    Private Sub SetFull()
        Try

            Dim featureValue As String = TurboActivate.GetFeatureValue(StringDecryptor.ReadString(9583))

            Select Case featureValue
                Case StringDecryptor.ReadString(6719)
                    isUSB = True
                Case Else
                    isUSB = False
            End Select

        Catch ex As Exception
            isUSB = False
        End Try

        lbl_license.Text = ml_string(292, StringDecryptor.ReadString(9590))
        D_ActivateMenuItem.Text = ml_string(344, StringDecryptor.ReadString(9615))
        BuyMenuItem.Visible = False
        ExtendTrialMenuItem.Visible = False
        changeStateMainButtons(True)
        checkIfGenuine()
    End Sub

    ''' <summary>
    ''' Trial mode. The flags are set first, with isUSB true. The buttons are then enabled, and
    ''' setExpired disables them again when no days remain.
    ''' </summary>
    Private Sub SetTrial()
        isActivated = False
        isTrial = True
        isUSB = True

        Try
            ' Use Trial (first run only)
            TurboActivate.UseTrial()

            Dim daysRemaining = TurboActivate.TrialDaysRemaining()
            lbl_license.Text = ml_string(289, StringDecryptor.ReadString(9636)) & daysRemaining & StringDecryptor.ReadString(8245) & ml_string(290, StringDecryptor.ReadString(9687))
            D_ActivateMenuItem.Text = ml_string(346, StringDecryptor.ReadString(9700))
            ExtendTrialMenuItem.Visible = True
            BuyMenuItem.Visible = True

            changeStateMainButtons(True)

            ' Zero or negative days means the trial is over. Example: a TrialDaysRemaining of 0
            ' calls setExpired and then shows the expiry message.
            If daysRemaining <= 0 Then
                setExpired()
                MsgBox(ml_string(347, StringDecryptor.ReadString(9715)))
            End If

        Catch ex As Exception
            ' Any failure while starting or reading the trial is handled as an expired trial.
            setExpired()
            MsgBox(StringDecryptor.ReadString(9786))
        End Try

    End Sub

    ''' <summary>
    ''' Clears every license flag except isExpired and disables the main buttons, while keeping the
    ''' buy and extend items visible.
    ''' </summary>
    Private Sub setExpired()
        isActivated = False
        isTrial = False
        isExpired = True
        isUSB = False

        changeStateMainButtons(False)
        lbl_license.Text = ml_string(291, StringDecryptor.ReadString(9986))
        D_ActivateMenuItem.Text = ml_string(345, StringDecryptor.ReadString(9700))
        ExtendTrialMenuItem.Visible = True
        BuyMenuItem.Visible = True
    End Sub

    ''' <summary>
    ''' The same four buttons are switched together, so every license state enables or disables all
    ''' of them at once.
    ''' </summary>
    Private Sub changeStateMainButtons(ByVal Enabled As Boolean)
        btn_player.Enabled = Enabled
        chargeur_btn.Enabled = Enabled
        btn_streaming.Enabled = Enabled
        bouton_biblio.Enabled = Enabled
    End Sub

    ''' <summary>
    ''' Re-checks the license with TurboActivate only when at least 21 days have passed since the
    ''' stored date. The stored value is decrypted with the same seed used by SaveCurrentDate and
    ''' parsed as a date.
    ''' </summary>
    Private Sub checkIfGenuine()

        ' On the first check there is no stored date yet, so one is written from a fixed text
        ' before it is read back.
        If My.Settings.DateActivated = "" Then SaveCurrentDate(StringDecryptor.ReadString(10065))

        Dim tempExpDate As String = Decrypt(StringDecryptor.ReadString(10086), My.Settings.DateActivated)

        Dim ExpirationDate As Date = CDate(tempExpDate)

        Dim CurrentDate As Date = Now()

        Dim ts As TimeSpan = CurrentDate.Subtract(ExpirationDate)

        ' ts.Days keeps only whole days. Example: 20 days and 23 hours gives 20, so no check yet;
        ' 25 days gives 25 and the check runs.
        Dim Diff As Integer = ts.Days

        If Diff >= 21 Then

            log.WriteToErrorLog(StringDecryptor.ReadString(10113), "", StringDecryptor.ReadString(10146))
            Try
                ' A genuine result stores the current date, which restarts the 21-day wait. A
                ' failed result reverts the application to trial mode.
                If TurboActivate.IsGenuine(False) = False Then
                    MsgBox(ml_string(348, StringDecryptor.ReadString(10161)))
                    SetTrial()
                Else
                    SaveCurrentDate()
                End If
            Catch ex As Exception

                ' One specific exception message is ignored silently; any other exception message
                ' is shown to the user.
                If ex.Message <> StringDecryptor.ReadString(10220) Then
                    MsgBox(ex.Message)
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Yes frees the gamepad when isUSB is set, frees audio and saves settings before the form
    ''' closes. No cancels the close.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Select Case MessageBox.Show(ml_string(294, StringDecryptor.ReadString(10285)), StringDecryptor.ReadString(610), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes
                If isUSB = True Then Player.ReleaseGamePadDevice()
                audio.Free()
                SAV_Config()
                e.Cancel = False
            Case Windows.Forms.DialogResult.No
                e.Cancel = True
        End Select

    End Sub

    ''' <summary>
    ''' Writes the public fields back to My.Settings, mirroring READ_config, and saves once at the
    ''' end.
    ''' </summary>
    Private Sub SAV_Config()
        My.Settings.vol_A = vol_A
        My.Settings.vol_B = vol_B
        My.Settings.vol_C = vol_C
        My.Settings.vol_D = vol_D
        My.Settings.vol_Pre = vol_Pre
        My.Settings.cartesonA = cartesonA
        My.Settings.cartesonB = cartesonB
        My.Settings.cartesonC = cartesonC
        My.Settings.cartesonD = cartesonD
        My.Settings.CartesonPre = cartesonPre
        My.Settings.cartesonRecord = cartesonRecord
        My.Settings.fade = fade
        My.Settings.supprimerchargement = supprimerchargement
        My.Settings.dossierdefaut = dossierdefaut

        My.Settings.voie_a = Voie_A
        My.Settings.voie_b = Voie_B
        My.Settings.voie_c = Voie_C
        My.Settings.voie_d = Voie_D
        My.Settings.logo_box = logo_box_url

        My.Settings.ServerAddress = ServerAddress
        My.Settings.Password = Password
        My.Settings.ServerPort = ServerPort
        My.Settings.Kbps = Kbps
        My.Settings.PublicFlag = PublicFlag
        My.Settings.StationName = StationName
        My.Settings.Genre = Genre
        My.Settings.Url = Url
        My.Settings.Icq = Icq
        My.Settings.Aim = Aim
        My.Settings.MountPoint = MountPoint
        My.Settings.WMAPublish = WMAPublish

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Fills the public fields from My.Settings. Main_Load calls it after any settings upgrade and
    ''' before the folder check and the panel setup.
    ''' </summary>
    Private Sub READ_config()
        vol_A = My.Settings.vol_A
        vol_B = My.Settings.vol_B
        vol_C = My.Settings.vol_C
        vol_D = My.Settings.vol_D
        vol_Pre = My.Settings.vol_Pre
        cartesonA = My.Settings.cartesonA
        cartesonB = My.Settings.cartesonB
        cartesonC = My.Settings.cartesonC
        cartesonD = My.Settings.cartesonD
        cartesonPre = My.Settings.CartesonPre
        cartesonRecord = My.Settings.cartesonRecord
        fade = My.Settings.fade
        supprimerchargement = My.Settings.supprimerchargement
        ' An empty stored folder keeps the current default. Main_Load checks the folder
        ' afterwards.
        If My.Settings.dossierdefaut <> "" Then dossierdefaut = My.Settings.dossierdefaut
        modefonctionnement = My.Settings.modefonctionnement
        Language = My.Settings.Language

        ' An empty stored channel value keeps the default from the field declaration.
        If My.Settings.voie_a <> "" Then Voie_A = Trim(My.Settings.voie_a)
        If My.Settings.voie_b <> "" Then Voie_B = Trim(My.Settings.voie_b)
        If My.Settings.voie_c <> "" Then Voie_C = Trim(My.Settings.voie_c)
        If My.Settings.voie_d <> "" Then Voie_D = Trim(My.Settings.voie_d)

        Dim Temp_logo As String = Trim(My.Settings.logo_box)
        ' A stored logo path whose file no longer exists leaves logo_box_url unchanged.
        If System.IO.File.Exists(Temp_logo) Then logo_box_url = Temp_logo


        ServerAddress = My.Settings.ServerAddress
        ServerPort = My.Settings.ServerPort
        Password = My.Settings.Password
        Kbps = My.Settings.Kbps
        PublicFlag = My.Settings.PublicFlag
        StationName = My.Settings.StationName
        Genre = My.Settings.Genre
        Url = My.Settings.Url
        Icq = My.Settings.Icq
        Aim = My.Settings.Aim
        MountPoint = My.Settings.MountPoint
        WMAPublish = My.Settings.WMAPublish

    End Sub

#Region "Menu"

    ''' <summary>
    ''' Refreshes the clock label with the local time on each timer tick; the timer is started at
    ''' the end of Main_Load.
    ''' </summary>
    Private Sub timer_global_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_global.Tick
        lbl_heure.Text = My.Computer.Clock.LocalTime.ToString
    End Sub

    ''' <summary>
    ''' Shows the player window again and gives it focus.
    ''' </summary>
    Private Sub btn_player_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_player.Click
        Player.Visible = True
        Player.Focus()
    End Sub

    Private Sub bouton_biblio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bouton_biblio.Click
        Biblio.Show()
        Biblio.Focus()
    End Sub

    Private Sub btn_streaming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_streaming.Click
        Streaming.Show()
        Streaming.Focus()
    End Sub

    Private Sub chargeur_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chargeur_btn.Click
        Chargeur.Show()
        Chargeur.Focus()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Apropos.Show()
        Apropos.Focus()
    End Sub

    ''' <summary>
    ''' Focus is called before Show here, the reverse of the other menu handlers.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        Configuration.Focus()
        Configuration.Show()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When activated, tries to deactivate. If that fails with the specific message also ignored in
    ''' checkIfGenuine, a deactivation request file is written to AppDataFolder and its location is
    ''' shown. Whatever the outcome, SetTrial runs next. When not activated, an executable next to
    ''' the application is started, and its exit triggers a new activation check.
    ''' </summary>
    Private Sub D_ActivateMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles D_ActivateMenuItem.Click
        If isActivated = True Then
            Try
                log.WriteToErrorLog(StringDecryptor.ReadString(10340), "", StringDecryptor.ReadString(10146)) 'VersionHist 1.0
                TurboActivate.Deactivate(False)
            Catch ex As Exception
                If ex.Message = StringDecryptor.ReadString(10220) Then 'VersionHist 1.0

                    log.WriteToErrorLog(StringDecryptor.ReadString(10385), "", StringDecryptor.ReadString(10146)) 'VersionHist 1.0
                    TurboActivate.DeactivationRequestToFile(AppDataFolder & StringDecryptor.ReadString(10446), False) 'VersionHist 1.0

                    MsgBox(ml_string(408, StringDecryptor.ReadString(10495)) & StringDecryptor.ReadString(1070) & AppDataFolder & StringDecryptor.ReadString(10689) & ml_string(409, StringDecryptor.ReadString(10742))) 'VersionHist 1.0
                Else
                    MsgBox(ex.Message)
                End If
            End Try

            SetTrial()
            MsgBox(ml_string(407, StringDecryptor.ReadString(10952)))
        Else
            Dim p As New Process()
            p.StartInfo.FileName = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), StringDecryptor.ReadString(11015))
            p.EnableRaisingEvents = True
            AddHandler p.Exited, AddressOf p_Exited
            p.Start()
        End If
    End Sub

    ''' <summary>
    ''' The handler is removed so it runs once per started process. The check is marshalled back to
    ''' the UI thread because it updates form controls.
    ''' </summary>
    Private Sub p_Exited(ByVal sender As Object, ByVal e As EventArgs)
        ' this event will be raised on a different thread
        ' use Invoke or BeginInvoke when running in a different thread
        RemoveHandler DirectCast(sender, Process).Exited, AddressOf p_Exited
        Me.Invoke(New IsActivatedDelegate(AddressOf CheckIfActivated))
    End Sub

    Private Delegate Sub IsActivatedDelegate()
    ''' <summary>
    ''' Only a positive result changes anything. isActivated = 1 converts to True, and SetFull then
    ''' refreshes the flags and the UI.
    ''' </summary>
    Private Sub CheckIfActivated()
        Dim IsUserGenuineNow As Boolean = TurboActivate.IsActivated()
        If (IsUserGenuineNow) Then
            isActivated = 1
            SetFull()
        End If
    End Sub

    ''' <summary>
    ''' With no argument the current time is stored; otherwise the text is parsed with CDate. The
    ''' date text is encrypted with the same seed that checkIfGenuine uses to decrypt it.
    ''' </summary>
    Private Sub SaveCurrentDate(Optional ByVal SpecifiedDate As String = "")
        Dim CurrentDate As Date

        If SpecifiedDate = "" Then
            CurrentDate = Date.Now
        Else
            CurrentDate = CDate(SpecifiedDate)
        End If

        Dim Condemned_string As String = Encrypt(StringDecryptor.ReadString(10086), CurrentDate.ToString) 'Enter your Seed here (any words)
        My.Settings.DateActivated = Condemned_string
        My.Settings.Save()
    End Sub

    ' Core function to encrypt the plain text to cipher text
    Private Function Encrypt(ByRef pPassPhrase As String, _
                             ByVal pTextToEncrypt As String) As String
        ' The passphrase is cut to 16 characters before use. Text that is empty or only whitespace
        ' returns an empty string without encrypting.
        If (pPassPhrase.Length > 16) Then
            pPassPhrase = pPassPhrase.Substring(0, 16)
        End If

        If pTextToEncrypt.Trim.Length = 0 Then
            Encrypt = String.Empty
            Exit Function
        End If

        Dim data As New EncryptionClassLibrary.Encryption.Data(pPassPhrase)
        Dim s As New EncryptionClassLibrary.Encryption.Symmetric(EncryptionClassLibrary.Encryption.Symmetric.Provider.Rijndael, True)

        Dim e As EncryptionClassLibrary.Encryption.Data
        e = s.Encrypt(New EncryptionClassLibrary.Encryption.Data(pTextToEncrypt), data)

        Return e.ToHex
    End Function

    ' Core function to decrypt the cipher text to plain text
    Private Function Decrypt(ByRef pPassPhrase As String, _
                             ByVal pHexStream As String) As String

        ' Any failure while decoding the hex or decrypting returns Nothing instead of raising an
        ' exception.
        Try
            Dim p, c As EncryptionClassLibrary.Encryption.Data
            Dim s As New EncryptionClassLibrary.Encryption.Symmetric(EncryptionClassLibrary.Encryption.Symmetric.Provider.Rijndael, True)
            c = New EncryptionClassLibrary.Encryption.Data
            c.Hex = pHexStream
            p = s.Decrypt(c, New EncryptionClassLibrary.Encryption.Data(pPassPhrase))
            Return p.Text
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' A dialog result of 1 (OK) re-reads the remaining days. If that read fails the count stays 0,
    ''' so trial mode is entered again only when days remain. Example: 7 days left calls SetTrial,
    ''' which refreshes the label and enables the buttons.
    ''' </summary>
    Private Sub ExtendTrialMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendTrialMenuItem.Click
        Dim Extend_trial_license As New TrialExtension

        Select Case Extend_trial_license.ShowDialog(Me)

            Case 1

                Dim daysRemaining As Integer = 0

                Try
                    daysRemaining = TurboActivate.TrialDaysRemaining
                Catch ex As Exception
                End Try

                If daysRemaining > 0 Then
                    SetTrial()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' A failure to open the page shows a message followed by a fixed text.
    ''' </summary>
    Private Sub BuyMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyMenuItem.Click
        Try
            Dim Browse = Process.Start(StringDecryptor.ReadString(11050)) ' Va vers la page https de la boutique qui handle les TurboActivate ID & SwKey de la VO
        Catch ex As Exception
            MsgBox(ml_string(235, StringDecryptor.ReadString(4115)) & StringDecryptor.ReadString(11274))
        End Try
    End Sub

    ''' <summary>
    ''' Enters trial mode directly through SetTrial.
    ''' </summary>
    Private Sub TryMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetTrial()
    End Sub

    Private Sub HotKeysMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HotKeysMenuItem.Click
        Hotkeys.Show()
        Hotkeys.Focus()
    End Sub

    ''' <summary>
    ''' Public form of the buy action, with the same target and the same error message as
    ''' BuyMenuItem_Click.
    ''' </summary>
    Public Sub Gobuy()
        Try
            Dim Browse = Process.Start(StringDecryptor.ReadString(11050)) ' Va vers la page https de la boutique qui handle les TurboActivate ID & SwKey de la VO
        Catch ex As Exception
            MsgBox(ml_string(235, StringDecryptor.ReadString(4115)) & StringDecryptor.ReadString(11274))
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as Gobuy but opens a different target.
    ''' </summary>
    Public Sub GobuyFeature()
        Try
            Dim Browse = Process.Start(StringDecryptor.ReadString(11317))
        Catch ex As Exception
            MsgBox(ml_string(235, StringDecryptor.ReadString(4115)) & StringDecryptor.ReadString(11274))
        End Try
    End Sub

    ''' <summary>
    ''' If the update target cannot be opened, the message shows that target's text so the user can
    ''' open it by hand.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Try
            Process.Start(StringDecryptor.ReadString(11547))
        Catch ex As Exception
            MsgBox(ml_string(410, StringDecryptor.ReadString(11604)) & StringDecryptor.ReadString(11547))
        End Try
    End Sub



#End Region

End Class
