Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread of its own, since the program's default forms belong to the
''' thread that made them, and answers the message boxes that the program shows.
''' </summary>
Module Ui
    Private ReadOnly travaux As New BlockingCollection(Of Action)
    Private fil As Thread
    Private WithEvents repondeur As Windows.Forms.Timer
    Public Reponse As DialogResult = DialogResult.OK
    Public ReadOnly Messages As New List(Of String)

    Sub Executer(ByVal action As Action)
        SyncLock travaux
            If fil Is Nothing Then
                fil = New Thread(Sub()
                                     For Each a In travaux.GetConsumingEnumerable()
                                         a()
                                     Next
                                 End Sub) With {.IsBackground = True}
                fil.SetApartmentState(ApartmentState.STA)
                fil.Start()
            End If
        End SyncLock
        Dim erreur As ExceptionDispatchInfo = Nothing
        Using fini As New ManualResetEventSlim
            travaux.Add(Sub()
                            Try
                                If repondeur Is Nothing Then repondeur = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                Messages.Clear()
                                Reponse = DialogResult.OK
                                action()
                            Catch ex As Exception
                                erreur = ExceptionDispatchInfo.Capture(ex)
                            Finally
                                fini.Set()
                            End Try
                        End Sub)
            fini.Wait()
        End Using
        If erreur IsNot Nothing Then erreur.Throw()
    End Sub

    ' Answers each open message box with Reponse, keeping its text.
    Private Sub repondeur_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles repondeur.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Reponse
            End If
        Next
    End Sub

    ''' <summary>Lets the forms' timers and events run for a while, or until the condition holds.</summary>
    Sub Attendre(ByVal ms As Integer, Optional ByVal condition As Func(Of Boolean) = Nothing)
        Dim fin = DateTime.Now.AddMilliseconds(ms)
        Do While DateTime.Now < fin AndAlso (condition Is Nothing OrElse Not condition())
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Starts the program's main window, as the program does, once. The messages of its
    ''' start are not counted.</summary>
    Sub Demarrer()
        If Not Pelrivio.My.MyProject.Forms.Main.Visible Then
            Pelrivio.My.MyProject.Forms.Main.Show()
            Attendre(300)
            Messages.Clear()
        End If
    End Sub

    ''' <summary>Calls a control's protected event raiser, as a user's click or key does.</summary>
    Sub Declencher(ByVal controle As Control, ByVal methode As String, ByVal args As EventArgs)
        controle.GetType().GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(controle, {args})
    End Sub

    Function Trouver(ByVal parent As Control, ByVal nom As String) As Control
        Return parent.Controls.Find(nom, True)(0)
    End Function

    ''' <summary>Writes a short 16-bit mono WAV file, with artist and title tags when given.</summary>
    Function EcrireWav(ByVal chemin As String, ByVal secondes As Double, Optional ByVal artiste As String = Nothing, Optional ByVal titre As String = Nothing) As String
        Dim donnees = CInt(8000 * secondes) * 2
        Dim info As New MemoryStream
        If artiste IsNot Nothing Then
            Using w As New BinaryWriter(info, Text.Encoding.ASCII, True)
                w.Write("INFO".ToCharArray())
                For Each champ In {("IART", artiste), ("INAM", titre)}
                    Dim octets = Text.Encoding.ASCII.GetBytes(champ.Item2 & vbNullChar)
                    w.Write(champ.Item1.ToCharArray()) : w.Write(octets.Length) : w.Write(octets)
                    If octets.Length Mod 2 = 1 Then w.Write(CByte(0))
                Next
            End Using
        End If
        Using w As New BinaryWriter(File.Create(chemin))
            w.Write("RIFF".ToCharArray()) : w.Write(CInt(36 + donnees + If(info.Length > 0, 8 + info.Length, 0)))
            w.Write("WAVEfmt ".ToCharArray()) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1))
            w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            If info.Length > 0 Then w.Write("LIST".ToCharArray()) : w.Write(CInt(info.Length)) : w.Write(info.ToArray())
            w.Write("data".ToCharArray()) : w.Write(donnees) : w.Write(New Byte(donnees - 1) {})
        End Using
        Return chemin
    End Function

    Function Dossier() As String
        Dim d = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(d)
        Return d
    End Function
End Module

Module Programme
    ''' <summary>The program's default forms, as its own code reaches them.</summary>
    ReadOnly Property Formes As Pelrivio.My.MyProject.MyForms
        Get
            Return Pelrivio.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Reglages As Pelrivio.My.MySettings
        Get
            Return Pelrivio.My.Settings
        End Get
    End Property
End Module
