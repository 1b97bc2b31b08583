' Implements one cart of a cart player as a Windows Forms control. chargement loads a file into a
' BASS stream through the Bass_Audio wrapper, fills the artist and title labels from tags or from
' the file name, and starts the display timer. play, Stopper and the buttons drive that stream,
' and timer_Tick repaints the countdown, progress bar and label colours from the stream state.
' With auto-chaining on, SyncFin fires one fade length before the end and only raises enchainenow.
' The next tick then plays the following cart of the same row of four on Player and fades this
' one.
Imports Un4seen.Bass

Public Class Cartouche

    'declaration des variables
    Dim audio As New Bass_Audio
    Dim fichier As New Ecriture_fichier
    ''' <summary>
    ''' Handle returned by audio.Charger in chargement; every other method acts on it.
    ''' </summary>
    Public stream As Integer
    ''' <summary>
    ''' Loop state kept as 0 or 1 by mettreenboucle so the button image and the stream loop flag
    ''' stay in step.
    ''' </summary>
    Dim boucle As Integer
    ''' <summary>
    ''' 1 means the next cart starts when this one ends or is stopped; toggled by btn_fleche and
    ''' reset by liberer_cartouche.
    ''' </summary>
    Dim enchainementauto As Integer = 0
    ''' <summary>
    ''' Parsed from the control name in Cartouche_Load; enchainer uses it to find the next cart.
    ''' </summary>
    Dim cartnum As Integer
    ''' <summary>
    ''' Remembered so timer_Tick can put the gold highlight back after it paints an idle cart white.
    ''' </summary>
    Dim selection As Boolean = False
    ''' <summary>
    ''' Applied to the stream by definirvolume at the start of every play call.
    ''' </summary>
    Dim vol As Single = 1
    Dim url As String = ""
    ''' <summary>
    ''' Intro length in seconds; 0 turns off the intro countdown in timer_Tick.
    ''' </summary>
    Dim intro As Double = 0
    ''' <summary>
    ''' Start position in seconds, used for loading, restarting and the idle remaining time.
    ''' </summary>
    Dim cuein As Double = 0

    ''' <summary>
    ''' Held in a field so the delegate is not garbage collected while BASS can still call it.
    ''' </summary>
    Private _mySyncFin As SYNCPROC

    ''' <summary>
    ''' Raised by SyncFin and cleared by timer_Tick after chaining.
    ''' </summary>
    Dim enchainenow As Integer = 0

    'fonction callbak interne


    Private Sub SyncFin(ByVal handle As Integer, ByVal channel As Integer, ByVal data As Integer, ByVal user As IntPtr)
        ' Stopper chains before it fades, so the Enfade check keeps a fade that passes the sync
        ' point from starting the next cart a second time.
        If (enchainementauto = 1 And Not audio.Enfade(stream)) Then
            ' timer_Tick reads this flag, calls enchainer and fades this cart out on the UI thread,
            ' where Player and Main are the forms on screen.
            enchainenow = 1
        End If
    End Sub

    'fonction de chargement qui retourne un code vrai ou faux
    Public Function chargement(ByVal fichier As String) As Boolean
        _mySyncFin = New SYNCPROC(AddressOf SyncFin)
        Dim artiste As String = ""
        Dim IsCharge As Boolean
        Dim commentaires As String
        Dim titre As String = ""
        commentaires = ""
        Dim album As String = ""
        Dim annee As String = ""
        Try
            'charge l'extrait 


            stream = audio.Charger(fichier)
            ' The Double overload positions in seconds, so a loaded cart is already parked at its
            ' cue-in point.
            Bass.BASS_ChannelSetPosition(stream, cuein_var)
            ' Sync point is the length in seconds minus Main.fade in milliseconds: a 180 s track
            ' with a 2000 ms fade fires at 178 s, converted to bytes.
            Bass.BASS_ChannelSetSync(stream, BASSSync.BASS_SYNC_POS, Bass.BASS_ChannelSeconds2Bytes(stream, audio.CalculLongeur(stream, True) - Main.fade / 1000), _mySyncFin, IntPtr.Zero)

            'lecture des tags de l'extrait
            audio.TagsAudio(fichier, artiste, titre, commentaires, album, annee)
            ' Tags are used only when both artist and title are present; otherwise the file name
            ' supplies them.
            If (artiste <> "") And (titre <> "") Then
                lbl_artiste.Text = artiste
                Lbl_titre.Text = titre
                lbl_artiste.Text = lbl_artiste.Text.ToUpper
            Else
                If InStr(1, fichier, "-", CompareMethod.Binary) <> 0 Then

                    artiste = System.IO.Path.GetFileNameWithoutExtension(fichier)
                    Dim separateur() As Char = New Char(0) {}
                    Dim longueur_titre As Integer
                    Dim titre_fichier As String
                    Dim artiste_fichier As String
                    separateur(0) = "-"c

                    Try
                        ' For "Artist - Song" the last '-' is at 7, so the title takes 13 - 8 = 5
                        ' characters, " Song", and the artist part is "Artist "; Trim then cleans
                        ' both.
                        longueur_titre = artiste.Length - (artiste.LastIndexOf(separateur) + 1)
                        artiste_fichier = artiste.Substring(0, artiste.LastIndexOf(separateur))
                        titre_fichier = artiste.Substring(artiste.LastIndexOf(separateur) + 1, longueur_titre)
                    Catch
                        artiste_fichier = System.IO.Path.GetFileNameWithoutExtension(fichier)
                        titre_fichier = ""
                    End Try
                    titre_fichier = Trim(titre_fichier)
                    artiste_fichier = Trim(artiste_fichier)
                    lbl_artiste.Text = artiste_fichier
                    Lbl_titre.Text = titre_fichier
                    lbl_artiste.Text = lbl_artiste.Text.ToUpper
                Else
                    lbl_artiste.Text = System.IO.Path.GetFileNameWithoutExtension(fichier)
                    Lbl_titre.Text = ""
                    lbl_artiste.Text = lbl_artiste.Text.ToUpper
                End If

            End If
            ' The timer is what shows the new file, so it starts only once loading succeeded.
            timer.Start()
            IsCharge = True
        Catch ex As Exception
            IsCharge = False
        End Try

        Return IsCharge
    End Function


    'fonction qui lance et ajoute si demandé la piste dans la sortie audio

    ''' <summary>
    ''' Play the current audio extract
    ''' </summary>
    ''' <remarks></remarks>
    ''' 
    Public Sub play()
        ' An expired state makes play do nothing, with no message.
        If Main.isExpired Then Exit Sub
        definirvolume()
        ' A paused stream resumes where it was; any other state passes True and the cue-in point
        ' to audio.Play.
        If audio.Enpause(stream) Then
            audio.Play(stream, False, 0)

        Else
            audio.Play(stream, True, cuein_var)

        End If

        Try
            ' Logging happens only when a caller has set url_var; chargement does not set it.
            If url <> "" Then
                ' Opened in append mode so each play adds one line to the track log.
                Dim sw As New System.IO.StreamWriter(Main.AppDataFolder & "_Tracklog.txt", True, System.Text.Encoding.Default)
                sw.WriteLine(lbl_artiste.Text & " - " & Lbl_titre.Text & My.Computer.Clock.LocalTime.ToString)
                sw.Close()

            End If

        Catch ex As Exception

        End Try
        ' Kept in its own Try so a track-log failure does not prevent writing the current title
        ' file.
        Try
            If url <> "" Then
                fichier.EcrireFichierTexte("_Titre.txt", lbl_artiste.Text & " - " & Lbl_titre.Text)
            End If
        Catch ex As Exception

        End Try


    End Sub

    'propriété qui permet de connaitre le volume actuel de la piste.

    Property volume() As Single
        Get
            Return vol
        End Get
        Set(ByVal value As Single)
            vol = value
        End Set
    End Property
    Property url_var() As String
        Get
            Return url
        End Get
        Set(ByVal value As String)
            url = value
        End Set
    End Property
    Property intro_var() As Double
        Get
            Return intro
        End Get
        Set(ByVal value As Double)
            intro = value
        End Set
    End Property
    Property cuein_var() As Double
        Get
            Return cuein
        End Get
        Set(ByVal value As Double)
            cuein = value
        End Set
    End Property

  

    'Sub qui permet de définir le volume de la piste via la variable vol

    Sub definirvolume()
        audio.Volume(stream, volume)
    End Sub

    'Sub qui permet de stopper un extrait avec effet fade de la durée désirée.

    'Sub pour stopper 
    Sub Stopper(Optional ByVal fade As Boolean = True)
        ' A stopped or already fading cart is left alone, so repeated stop clicks do not chain
        ' again.
        If Not audio.EnStop(stream) And Not audio.Enfade(stream) Then
            ' The next cart starts before this one fades, giving an overlap of Main.fade.
            If enchainementauto = 1 Then
                enchainer()
            End If
            ' The fade flag reaches StopperouFade inverted: False when fading, True for an
            ' immediate stop.
            If fade Then
                audio.StopperouFade(stream, Main.fade, False)
            Else

                audio.StopperouFade(stream, Main.fade, True)
            End If

        End If

    End Sub

    'sub qui permet d'inverser la selection du cartouche

    Sub selectionner()
        lbl_artiste.BackColor = Color.Gold
        Lbl_titre.BackColor = Color.Gold
        selection = True
    End Sub

    Sub deselectionner()
        lbl_artiste.BackColor = SystemColors.Control
        Lbl_titre.BackColor = SystemColors.Control
        selection = False
    End Sub

    'fonction qui retoune vrai si en lecture et faux sinon

    Function enlecture() As Boolean
        If audio.Enlecture(stream) Then
            Return True
        Else
            Return False
        End If
    End Function

    'sub qui permet de définir la carte de sortie audio via la variable carteson
    Public Sub DéfinirCarteSon(ByVal carteson As Integer)
        audio.DéfinirCarteSon(carteson)
    End Sub

    'sub qui permet la libération de l'extrait en mémoire et le réinitialise tt a zero
    Private Sub liberer_cartouche()
        ' Frees the channel and resets loop, chain, intro, cue-in and url; the timer keeps ticking
        ' on the freed handle.
        audio.LibérerChannel(stream)
        Lbl_titre.Text = ""
        lbl_artiste.Text = ""
        audio.Mettreenboucle(stream, False)
        btn_loop.BackgroundImage = My.Resources.forme_loop_off
        boucle = 0
        btn_fleche.BackgroundImage = My.Resources.bouton_fleche_off
        enchainementauto = 0
        intro = 0
        cuein = 0
        intro_var = 0
        url_var = ""

    End Sub

    'sub pour enchainer automatiquement

    Private Sub enchainer()

        Dim myControl As Cartouche = Nothing
        ' Default is the next number, so cart 2 chains to Cartouche3.
        myControl = Player.Controls("Cartouche" & CStr(cartnum + 1))
        ' The last cart of each row of four wraps to the row's first, giving 1-2-3-4-1, 5-6-7-8-5
        ' and so on.
        Select Case cartnum
            Case 4
                myControl = Player.Controls("Cartouche1")
        End Select
        Select Case cartnum
            Case 8
                myControl = Player.Controls("Cartouche5")
        End Select
        Select Case cartnum
            Case 12
                myControl = Player.Controls("Cartouche9")
        End Select
        If cartnum = 16 Then
            myControl = Player.Controls("Cartouche13")
        End If

        myControl.play()
    End Sub


    'timer pour actualiser l'affichage

    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick
        Dim timepassed As Long
        Dim totaltime As Long
        ' Both values are in bytes, so the progress bar works in bytes too.
        totaltime = Bass.BASS_ChannelGetLength(stream)

        timepassed = Bass.BASS_ChannelGetPosition(stream)


        ' Chaining is done here on the UI thread, not in the BASS callback, because it touches
        ' other controls.
        If enchainenow = 1 Then

            enchainer()
            audio.StopperouFade(stream, Main.fade, False)
            enchainenow = 0
        End If
        If audio.Enlecture(stream) Or audio.Enpause(stream) Then
            Chrono.Text = audio.TempsFormate(audio.CalculRestant(stream))
            lbl_artiste.BackColor = Color.Green
            Lbl_titre.BackColor = Color.Green
            ProgressBar.Max = totaltime
            ProgressBar.Valeur = timepassed
            Select Case intro
                Case 0

                Case Else
                    ' With a 15 s intro and 6 s elapsed the label shows 9 s; once elapsed passes
                    ' the intro it shows "INTRO".
                    If intro - audio.CalculEcoule(stream) > 0 Then
                        lbl_intro.Text = audio.TempsFormate(intro - audio.CalculEcoule(stream))
                    Else
                        lbl_intro.Text = "INTRO"
                    End If
            End Select


        Else
            ' While idle the countdown shows the playable length from the cue-in point.
            Chrono.Text = audio.TempsFormate(audio.CalculLongeur(stream) - cuein_var)
            lbl_artiste.BackColor = Color.White
            Lbl_titre.BackColor = Color.White
            ProgressBar.Valeur = 0
            lbl_intro.Text = audio.TempsFormate(intro)
            ' The white repaint above would otherwise wipe out the selection highlight.
            If selection Then
                selectionner()


            End If

        End If
        Dim fillcoeff As Double
        ' At 9.5 MB of 10 MB the ratio is 95, so the bar turns red during the last tenth.
        fillcoeff = timepassed / totaltime * 100
        Select Case fillcoeff

            Case Is >= 90
                ProgressBar.FillColor = Color.Red
            Case Else
                ProgressBar.FillColor = Color.Gold
        End Select

        ' Checked last so the fade colour overrides the green of the playing state.
        If audio.Enfade(stream) Then
            lbl_artiste.BackColor = Color.Firebrick
            Lbl_titre.BackColor = Color.Firebrick
        End If

    End Sub

    Private Sub btn_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_start.Click

        play()

    End Sub

    Private Sub btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stop.Click
        Stopper()

    End Sub

    Private Sub Cartouche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.Name = "Cartouche" Then
            ' "Cartouche7" gives 7; the control name must be "Cartouche" followed by digits or
            ' CInt throws.
            cartnum = CInt(Me.Name.Replace("Cartouche", Nothing))
            lbl_numero.Text = cartnum.ToString
        End If

    End Sub

    Private Sub btn_start_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_start.MouseUp
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                ' Right-click on the start button pauses; a left click plays through
                ' btn_start_Click.
                audio.MettreEnPause(stream)

            Case Windows.Forms.MouseButtons.Middle

            Case Windows.Forms.MouseButtons.Left

            Case Windows.Forms.MouseButtons.None

            Case Windows.Forms.MouseButtons.XButton1

            Case Windows.Forms.MouseButtons.XButton2

        End Select
    End Sub

    Sub mettreenboucle()
        ' Toggles between 0 and 1 and keeps the stream loop flag and button image in step.
        Select Case boucle
            Case 0
                audio.Mettreenboucle(stream, True)
                btn_loop.BackgroundImage = My.Resources.forme_loop
                boucle = 1
            Case Else
                audio.Mettreenboucle(stream, False)
                btn_loop.BackgroundImage = My.Resources.forme_loop_off
                boucle = 0
        End Select
    End Sub

    Private Sub btn_loop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_loop.Click
        mettreenboucle()
    End Sub

    Private Sub btn_fleche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_fleche.Click


        ' Toggles auto-chaining, read by SyncFin, Stopper and timer_Tick.
        Select Case enchainementauto
            Case 0
                btn_fleche.BackgroundImage = My.Resources.bouton_fleche
                enchainementauto = 1
            Case Else
           
                btn_fleche.BackgroundImage = My.Resources.bouton_fleche_off

                enchainementauto = 0
        End Select


    End Sub

   
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click

        ' A playing cart is cleared only after a Yes in the confirmation box.
        If enlecture() = True Then
            Dim result As DialogResult
            Dim myMessage As String = ml_string(211, "Une piste semble etre en cours de lecture, Etes-vous sur de Vouloir la Supprimer ?")
            result = MessageBox.Show(myMessage, "Attention", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Select Case result
                Case DialogResult.Yes
                    liberer_cartouche()
                Case DialogResult.No
                    Exit Sub
            End Select
        Else
            liberer_cartouche()
        End If

    End Sub

 
    Private Sub lbl_artiste_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_artiste.MouseClick
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                ' Right-click shows the file details only when a url has been set.
                If url <> "" Then
                    Infos.afficher(url)
                End If

            Case Windows.Forms.MouseButtons.Middle

            Case Windows.Forms.MouseButtons.Left

            Case Windows.Forms.MouseButtons.None

            Case Windows.Forms.MouseButtons.XButton1

            Case Windows.Forms.MouseButtons.XButton2

        End Select

    End Sub


    Private Sub ProgressBar_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBar.MouseClick
        'positionne l'extrait via la souris

        Dim Longueur As Double

        Longueur = audio.CalculLongeur(stream, False)

        Dim pos As Double
        ' Clicking 50 px into a 200 px bar gives a quarter of the length; the False form of
        ' CalculLongeur is treated as bytes and converted to seconds.
        pos = e.X / ProgressBar.Width * Longueur
        audio.Positionne(stream, Bass.BASS_ChannelBytes2Seconds(stream, CLng(pos)))
        
    End Sub
End Class
