Imports System.Drawing.Drawing2D
''' <summary>
''' A hand-drawn Panel. Every setter, every resize and every increment redraws at once through
''' CreateGraphics, and OnPaint redraws on invalidation.
''' </summary>
Public Class ProgressBar
#Region " Enuméreteurs "
    Public Enum EMode
        Normal
        Dégradé
    End Enum
    Public Enum EDisposition
        Horizontal
        Vertical
    End Enum
#End Region
#Region " Variables locales "
    Private mFillColor As Color = Color.Aquamarine
    Private mDégradé As LinearGradientMode
    Private mCouleurDépart As Color = Color.Red
    Private mCouleurFin As Color = Color.Yellow
    Private mMax As Integer = 100
    Private mMin As Integer
    Private mPas As Integer = 5
    Private mValeur As Integer
    Private mMode As EMode
    Private mDisposition As EDisposition
    Private mVoirPourcentage As Boolean = True
#End Region
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#Region " Propriétés "
    ' Référence à FillStyle
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la couleur de remplissage")> _
    Public Property FillColor() As Color
        Get
            Return mFillColor
        End Get
        Set(ByVal Value As Color)
            mFillColor = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la direction du dégradé")> _
   Public Property Dégradé() As LinearGradientMode
        Get
            Return mDégradé
        End Get
        Set(ByVal Value As LinearGradientMode)
            mDégradé = Value
            Dessine(CreateGraphics)
        End Set
    End Property

    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la couleur de départ du dégradé")> _
    Public Property CouleurDépart() As Color
        Get
            Return mCouleurDépart
        End Get
        Set(ByVal Value As Color)
            mCouleurDépart = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la couleur de fin du dégradé")> _
    Public Property CouleurFin() As Color
        Get
            Return mCouleurFin
        End Get
        Set(ByVal Value As Color)
            mCouleurFin = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Comportement"), System.ComponentModel.Description("Cette propriété détermine la valeur maximale")> _
    Public Property Max() As Integer
        Get
            Return mMax
        End Get
        Set(ByVal Value As Integer)
            ' Max is pushed above Min when set to it or below it, e.g. Min 50 with Max set to 20
            ' gives Max 51.
            mMax = Value
            ' Si la valeur minimale est supérieure ou égale
            ' à la valeur maximale définir max = min + 1
            If mMin >= mMax Then
                mMax = mMin + 1
            End If
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Comportement"), System.ComponentModel.Description("Cette propriété détermine la valeur minimale")> _
    Public Property Min() As Integer
        Get
            Return mMin
        End Get
        Set(ByVal Value As Integer)
            ' Min set to Max or above becomes Max - 1, e.g. Max 100 with Min set to 150 gives 99.
            mMin = Value
            ' Si la valeur minimale est supérieure ou égale
            ' à la valeur maximale définir min = max - 1
            If mMin >= mMax Then
                mMin = mMax - 1
            End If

            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Comportement"), System.ComponentModel.Description("Cette propriété détermine le pas d'incrémentation")> _
    Public Property Pas() As Integer
        Get
            Return mPas
        End Get
        Set(ByVal Value As Integer)
            ' Pas is capped at the range width: with 0..100, a Pas of 250 becomes 100. It is not
            ' capped again when Min or Max change later.
            mPas = Value
            ' Si le pas est supérieure
            ' à la valeur maximale définir le pas à max - min
            If mPas > mMax - mMin Then
                mPas = mMax - mMin
            End If
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Comportement"), System.ComponentModel.Description("Cette propriété détermine la valeur actuelle")> _
   Public Property Valeur() As Integer
        Get
            Return mValeur
        End Get
        Set(ByVal Value As Integer)
            ' Valeur is stored as given; only Incrémente and Décrémente clamp it to Min..Max.
            ' Below Min no fill is drawn.
            mValeur = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine le mode d'apparence")> _
   Public Property Mode() As EMode
        Get
            Return mMode
        End Get
        Set(ByVal Value As EMode)
            mMode = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la disposition")> _
Public Property Disposition() As EDisposition
        Get
            Return mDisposition
        End Get
        Set(ByVal Value As EDisposition)
            mDisposition = Value
            Dessine(CreateGraphics)
        End Set
    End Property
    <System.ComponentModel.Category("Apparence"), System.ComponentModel.Description("Cette propriété détermine la vision du pourcentage")> _
   Public Property VoirPourcentage() As Boolean
        Get
            Return mVoirPourcentage
        End Get
        Set(ByVal Value As Boolean)
            mVoirPourcentage = Value
            Dessine(CreateGraphics)
        End Set
    End Property
#End Region
#Region " Dessin de la progress bar "
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dessine(e.Graphics)
    End Sub
    Private Sub Dessine(ByVal gr As Graphics)
        ' Calcule le pourcentage correspondant à la valeur
        Dim rect As New RectangleF
        gr.Clear(BackColor) ' efface le rectangle de fond
        Dim Pourcentage As Double
        ' Fait correspondre la valeur au pourcentage
        Pourcentage = (mValeur - mMin) / (mMax - mMin)
        Select Case mDisposition
            Case EDisposition.Horizontal
                rect.Width = Width * Pourcentage
                rect.Height = Height
            Case Else
                ' The vertical fill grows upward from the bottom, e.g. Height 100 at 0.25 gives Y
                ' 75 and a height of 25.
                rect.Y = Height - (Height * Pourcentage)
                rect.Width = Width
                rect.Height = Height * Pourcentage
        End Select
        ' Empty sizes are skipped because LinearGradientBrush cannot be built from a zero-width or
        ' zero-height rectangle.
        If rect.Width > 0 AndAlso rect.Height > 0 Then
            Select Case mMode
                Case EMode.Normal
                    Using pinceau As New SolidBrush(mFillColor)
                        gr.FillRectangle(pinceau, rect)
                    End Using
                Case Else ' Dégradé 
                    ' Remplissage
                    Using pinceau As New LinearGradientBrush(rect, mCouleurDépart, mCouleurFin, mDégradé)
                        gr.FillRectangle(pinceau, rect)
                    End Using
            End Select
        End If
        If VoirPourcentage = True Then
            ' dessine le pourcentage
            rect.Width = Width
            rect.Height = Height
            ' initialisation du format du texte
            Dim SF As New StringFormat()
            SF.Alignment = StringAlignment.Center
            ' récupère le pourcentage et attribut la valeur à ps
            ' arrondi ps, y ajoute le signe pourcentage
            Dim ps As String = CInt(Pourcentage * 100) & "%"
            ' définit la taille adéquate
            Dim size As SizeF = gr.MeasureString(ps, Font)
            ' centre le lieu de dessin 
            rect.Y = Height / 2 - size.Height / 2 - 1
            ' dessine le pourcentage
            Using pinceau As New SolidBrush(ForeColor)
                gr.DrawString(ps, Font, pinceau, rect, SF)
            End Using
            SF.Dispose()
        End If
    End Sub
#End Region
#Region " Incrémente de Pas "
    ''' <summary>
    ''' Steps up by Pas and stops at Max, e.g. with 0..100 and Pas 5, a value of 98 goes to 100.
    ''' </summary>
    Public Sub Incrémente()
        mValeur += mPas
        ' avec pas ajouté à la valeur, si celle-ci est supérieure
        ' à la valeur maximale définir valeur = max
        If mValeur > mMax Then
            mValeur = mMax
        End If
        Dessine(CreateGraphics)
    End Sub
#End Region
#Region " Décrémente de Pas "
    ''' <summary>
    ''' Steps down by Pas and stops at Min, e.g. with 0..100 and Pas 5, a value of 3 goes to 0.
    ''' </summary>
    Public Sub Décrémente()
        mValeur -= mPas
        'avec pas retiré à la valeur, si celle-ci est inférieure
        'à la valeur minimale définir valeur = min
        If mValeur < mMin Then
            mValeur = mMin
        End If
        Dessine(CreateGraphics)
    End Sub
#End Region

    ''' <summary>
    ''' Redraw on resize so the fill and the text follow the new size.
    ''' </summary>
    Private Sub ProgressBar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dessine(CreateGraphics)
    End Sub
End Class
