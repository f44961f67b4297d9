' Sizes open channels and pipes under uniform flow, and opens help windows and text panels that
' explain the methods. The trapezoidal ditch and the rectangular gutter both pass through
' Ecoulement. Manque checks the required boxes first and stops at the first one that is empty or
' zero. Affiche then writes the returned values into text boxes by position. A separate handler
' finds a full-pipe diameter from a catchment flow. Ecoulement and that handler both write to the
' same untyped class fields (K, Section, Rh, Vitesse and others), so each calculation overwrites
' the values left by the previous one.
Imports WindowsApplication1.MenuHydro
Imports System.text
Imports System.Windows.Forms.DataVisualization.Charting


<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MenuHydro
    Inherits System.Windows.Forms.Form

    Dim memoryImage As Bitmap
    Dim myReader
    ''' <summary>
    ''' These fields have no As clause, so they are Object and arithmetic on them is late-bound.
    ''' Ecoulement and BtDiamBassin_Click both overwrite them, and no handler reads a value left
    ''' behind by another.
    ''' </summary>
    Dim Pente, Rh, K, Vitesse, Diametre, Taux, Debit
    Dim CB, t, sinT, TsinT As Object
    Dim Rh1, Section, Section1, Gama As Object
    Dim Kas0 As Integer
    Dim pnlImages As List(Of Bitmap)
    Dim count As Integer
    Dim x1, y1, x2, y2 As Integer

    ''' <summary>
    ''' Win32 BitBlt copies a rectangle of pixels from the source device context to the destination
    ''' one, and dwRop selects the raster operation.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" _
    (ByVal hdcDest As IntPtr, ByVal nXDest As Int32, ByVal nYDest As Int32,
    ByVal nWidth As Int32, ByVal nHeight As Int32, ByVal hdcSrc As IntPtr,
    ByVal nXSrc As Int32, ByVal nYSrc As Int32, ByVal dwRop As Int32) As Long

    Private components As System.ComponentModel.IContainer

    Friend WithEvents BTResultat As System.Windows.Forms.Button
    Friend WithEvents RadioSuperF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioRation As System.Windows.Forms.RadioButton
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolMfin As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolMsaisie As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolMfichier As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolMinfo As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolCalcul As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolInfos As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolInfo As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPageDebit As System.Windows.Forms.TabPage
    Friend WithEvents TabGene As System.Windows.Forms.TabControl
    Friend WithEvents TabPageCollecteur As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CombUnit1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBMontana As System.Windows.Forms.TextBox
    Friend WithEvents TextAMontana As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxMethode As System.Windows.Forms.GroupBox
    Friend WithEvents RadioReservoir As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboRuisselement As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextSurface As System.Windows.Forms.TextBox
    Friend WithEvents BtResultat0 As System.Windows.Forms.Button

    Friend WithEvents ComboCollect As System.Windows.Forms.ComboBox
    Friend WithEvents BoutChoixPeriode As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupDebit As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextPvisco1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioCOLEBROOK As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBazin As System.Windows.Forms.RadioButton
    Friend WithEvents RadioManning As System.Windows.Forms.RadioButton
    Friend WithEvents TextManning As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextTaux As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextPente As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextDiamint As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDeB As System.Windows.Forms.GroupBox
    Friend WithEvents TextVitesse As System.Windows.Forms.TextBox
    Friend WithEvents TextDébit As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelCoef1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BtFin As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictTuyau As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonDefaut As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxDiam As System.Windows.Forms.GroupBox
    Friend WithEvents TextDiamRetenu As System.Windows.Forms.TextBox
    Friend WithEvents TextDiamIntMini As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextDebRetenu As System.Windows.Forms.TextBox
    Friend WithEvents TextVitesse2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictRecalculDiam As System.Windows.Forms.PictureBox
    Friend WithEvents GroupDiamDon1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAngle2 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelCoef2 As System.Windows.Forms.Label
    Friend WithEvents TextManning2 As System.Windows.Forms.TextBox
    Friend WithEvents TextTaux2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextPente2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextDébit2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PanelDebit As System.Windows.Forms.Panel
    Friend WithEvents PanelDiamtre As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxRenouv1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBazinC1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelPente As System.Windows.Forms.Panel
    Friend WithEvents GroupPente As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBazinC3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAngle3 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictAidePente As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LabelCoef3 As System.Windows.Forms.Label
    Friend WithEvents TextManning3 As System.Windows.Forms.TextBox
    Friend WithEvents TextTaux1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextDebitpente As System.Windows.Forms.TextBox
    Friend WithEvents TextDiamPente As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextResultVitesse As System.Windows.Forms.TextBox
    Friend WithEvents TextresultPente As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ToolStripAide As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBazinC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRenouv3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextColeC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextColeC2 As System.Windows.Forms.TextBox
    Friend WithEvents TextColeC3 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureEfface2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PanelAffTxt As System.Windows.Forms.Panel
    Friend WithEvents Txt_1 As System.Windows.Forms.RichTextBox
    Friend WithEvents BtRetourTxT As System.Windows.Forms.Button
    Friend WithEvents PictAideRugo1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictAideRugo3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictAideRugo2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureAngleResult As System.Windows.Forms.PictureBox
    Friend WithEvents TextAngResult As System.Windows.Forms.TextBox
    Friend WithEvents BtImprim As System.Windows.Forms.Button
    Friend WithEvents PrintPrevisuDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Btprevisuelle As System.Windows.Forms.Button
    Friend WithEvents Pd As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LblPeriode As System.Windows.Forms.Label
    Friend WithEvents LblRegion As System.Windows.Forms.Label
    Friend WithEvents BtBassinRuisC As System.Windows.Forms.Button
    Friend WithEvents TextTc As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxResult As System.Windows.Forms.GroupBox
    Friend WithEvents LbIntensitePluie As System.Windows.Forms.Label
    Friend WithEvents TextDebitCalcBassin As System.Windows.Forms.TextBox
    Friend WithEvents TextIntensite As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxTc As System.Windows.Forms.GroupBox
    Friend WithEvents LblTC As System.Windows.Forms.Label
    Friend WithEvents PanelIntensite As System.Windows.Forms.Panel
    Friend WithEvents PanelSuperficiel As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPenteSuperF As System.Windows.Forms.TextBox
    Friend WithEvents PanelAllongement As System.Windows.Forms.Panel
    Friend WithEvents TextCoeffm As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextAllongement As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PanelDebitFuite As System.Windows.Forms.Panel
    Friend WithEvents TextDebitFuite As System.Windows.Forms.TextBox
    Friend WithEvents PanelSurfRetenue As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextSurfReservoir As System.Windows.Forms.TextBox
    Friend WithEvents PanelSurfBassin As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents LabelDebFuite As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextHauteur As System.Windows.Forms.TextBox
    Friend WithEvents TextTempsTo As System.Windows.Forms.TextBox
    Friend WithEvents TextVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents BtCourbes As System.Windows.Forms.Button
    Friend WithEvents BtEffacRetenu As System.Windows.Forms.Button
    Friend WithEvents BtImpCourbes As System.Windows.Forms.Button
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ButtonMontana As System.Windows.Forms.Button
    Friend WithEvents BtAideRuiss As System.Windows.Forms.Button

    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtRayCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtPermCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PicAideCaniveau As System.Windows.Forms.PictureBox
    Friend WithEvents TxtVitesseCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtSectCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtDebitCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents BtExempleCaniveau As System.Windows.Forms.Button
    Friend WithEvents PanelCoefMontana As System.Windows.Forms.Panel
    Friend WithEvents TxtMontaK As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TxtMontaW As System.Windows.Forms.TextBox
    Friend WithEvents TxtMontaV As System.Windows.Forms.TextBox
    Friend WithEvents TxtMontaU As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents BtDefautMontana As System.Windows.Forms.Button
    Friend WithEvents LblAttention As System.Windows.Forms.Label
    Friend WithEvents PictAideDebFuite As System.Windows.Forms.PictureBox
    Friend WithEvents LblAideDebFuite As System.Windows.Forms.Label
    Friend WithEvents LblAideRugosite1 As System.Windows.Forms.Label
    Friend WithEvents LblAideRugosite3 As System.Windows.Forms.Label
    Friend WithEvents LblAideRugosite2 As System.Windows.Forms.Label
    Friend WithEvents BtStopBassin As System.Windows.Forms.Button
    Friend WithEvents ToolStripAide2 As System.Windows.Forms.ToolStripLabel
#Region "Declaration variables"

#End Region

    ''' <summary>
    ''' The window caption is built at load time from the shared version string, the same text the
    ''' About box shows.
    ''' </summary>
    Private Sub MenuHydro_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Menu Hydro " & General.version
    End Sub

    ''' <summary>
    ''' Écoulement uniforme, par Manning-Strickler, dans une section trapézoïdale de largeur au fond
    ''' b, de hauteur d'eau h et de fruits de berges m1 et m2 (nuls pour un caniveau rectangulaire).
    ''' Le coefficient moyen combine ceux du fond et des berges sur le périmètre mouillé. Rend K
    ''' moyen, la section, le périmètre mouillé, le rayon hydraulique, la vitesse et le débit.
    ''' </summary>
    Private Function Ecoulement(b, h, m1, m2, I, Kfond, Kberges) As Double()
        ' Wetted length of the two banks: each bank slope m adds h·√(1+m²). Example: h = 0.5 and
        ' m1 = m2 = 1.5 give 0.5 × (1.803 + 1.803) = 1.803.
        Dim Pberges = h * (Math.Sqrt(1 + m1 ^ 2) + Math.Sqrt(1 + m2 ^ 2))
        ' The free surface is not counted, so the wetted perimeter is the bottom plus both banks.
        ' Example: 0.5 + 1.803 = 2.303.
        Dim Perimetre = b + Pberges
        ' Each Strickler value is weighted by its share of the perimeter through K^-1.5, then the
        ' total is raised back to the 2/3 power. Example: 2.303 / (0.5/40^1.5 + 1.803/30^1.5) ≈
        ' 177.9, and 177.9^(2/3) ≈ 31.6. Kfond or Kberges at zero would divide by zero, which is
        ' why the callers reject zero first.
        K = (Perimetre / (b / Kfond ^ 1.5 + Pberges / Kberges ^ 1.5)) ^ (2 / 3)
        ' Trapezoid area is h·(b + (m1+m2)·h/2). Example: 0.5 × (0.5 + 3 × 0.5/2) = 0.625. With m1
        ' = m2 = 0 this reduces to the rectangle b·h.
        Section = h * (b + (m1 + m2) * h / 2)
        ' Example: 0.625 / 2.303 ≈ 0.271. A zero perimeter, meaning both b and h are zero, would
        ' divide by zero.
        Rh = Section / Perimetre
        ' Manning-Strickler: V = K·Rh^(2/3)·√I. Example: 31.6 × 0.271^(2/3) × √0.005 ≈ 31.6 ×
        ' 0.419 × 0.0707 ≈ 0.937.
        Vitesse = K * Rh ^ (2 / 3) * Math.Sqrt(I)
        ' The order here is fixed, and callers rely on it because Affiche maps entries to text
        ' boxes by index. The last entry is the flow Q = V·S, for example 0.937 × 0.625 ≈ 0.586.
        Return {K, Section, Perimetre, Rh, Vitesse, Vitesse * Section}
    End Function

    ''' <summary>
    ''' Vrai, après un message qui le nomme, quand l'un des champs est vide ou nul.
    ''' </summary>
    Private Function Manque(Champs As TextBox(), Noms As String()) As Boolean
        ' Boxes are checked in order, and only the first missing one is reported. Noms must have
        ' at least as many entries as Champs.
        For i As Integer = 0 To Champs.Length - 1
            ' Val returns 0 for empty text, for text that does not start with a number, and for a
            ' decimal comma such as "0,5", because Val stops at the comma. All of these count as
            ' missing. Negative numbers pass.
            If Val(Champs(i).Text) = 0 Then
                MsgBox("Donnée manquante : " & Noms(i))
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Writes Resultats(i) into the i-th box with three decimals. Passing fewer boxes shows only
    ''' the leading values; Resultats must have at least as many entries as there are boxes.
    ''' </summary>
    Private Sub Affiche(Resultats As Double(), ParamArray Champs() As TextBox)
        For i As Integer = 0 To Champs.Length - 1
            Champs(i).Text = Format(Resultats(i), "0.000")
        Next
    End Sub

    ''' <summary>
    ''' Bottom width and bank slopes are not checked, because zero is a valid value for them: zero
    ''' width gives a V shape and zero slope gives vertical banks. Returns Nothing when a required
    ''' box is missing, so callers must test for Nothing before displaying.
    ''' </summary>
    Private Function CalculFosse() As Double()
        If Manque({TxtHtFosse, TxtPenteFosse, TxtStricKfond1, TxtStricKberge1}, {"hauteur d'eau", "pente", "Strickler du fond", "Strickler des berges"}) Then Return Nothing
        Return Ecoulement(Val(TxtLargFond.Text), Val(TxtHtFosse.Text), Val(TxtFruitBerg1.Text), Val(TxtFruitBerg2.Text), Val(TxtPenteFosse.Text), Val(TxtStricKfond1.Text), Val(TxtStricKberge1.Text))
    End Function

    ''' <summary>
    ''' With these defaults Ecoulement gives roughly K ≈ 31.6, S = 0.625, P ≈ 2.303, Rh ≈ 0.271, V ≈
    ''' 0.937 and Q ≈ 0.586.
    ''' </summary>
    Private Sub BtDefautFosse_Click(sender As Object, e As EventArgs) Handles BtDefautFosse.Click
        TxtLargFond.Text = "0.50" : TxtHtFosse.Text = "0.50"
        TxtFruitBerg1.Text = "1.5" : TxtFruitBerg2.Text = "1.5"
        TxtPenteFosse.Text = "0.005"
        TxtStricKfond1.Text = "40" : TxtStricKberge1.Text = "30"
    End Sub

    ''' <summary>
    ''' Runs the full calculation but displays only the first returned value, the combined Strickler
    ''' coefficient.
    ''' </summary>
    Private Sub PictFossCalc_Click(sender As Object, e As EventArgs) Handles PictFossCalc.Click
        Dim Resultats = CalculFosse()
        If Resultats IsNot Nothing Then Affiche(Resultats, TxtStriKmoyen)
    End Sub

    ''' <summary>
    ''' The six boxes follow the return order of Ecoulement: K, section, wetted perimeter, hydraulic
    ''' radius, velocity, flow.
    ''' </summary>
    Private Sub BtResultFosse_Click(sender As Object, e As EventArgs) Handles BtResultFosse.Click
        Dim Resultats = CalculFosse()
        If Resultats IsNot Nothing Then Affiche(Resultats, TxtStriKmoyen, TxtSecHydro, TxtPermMouil, TxtRayHydro, TxtVitesseFosse, TxtDebitFosse)
    End Sub

    ''' <summary>
    ''' With these defaults the rectangular case gives P = 0.7, S = 0.06, Rh ≈ 0.086, K ≈ 73.9, V ≈
    ''' 1.44 and Q ≈ 0.086.
    ''' </summary>
    Private Sub BtDefautCaniveau_Click(sender As Object, e As EventArgs) Handles BtDefautCaniveau.Click
        TxtLargCaniveau.Text = "0.30" : TxtHautCaniveau.Text = "0.20"
        TxtPenteCaniveau.Text = "0.01"
        TxtKradierCaniveau.Text = "80" : TxtKbajoyerCaniveau.Text = "70"
    End Sub

    Private Sub BtResultCaniveau_Click(sender As Object, e As EventArgs) Handles BtResultCaniveau.Click
        If Manque({TxtHautCaniveau, TxtPenteCaniveau, TxtKradierCaniveau, TxtKbajoyerCaniveau}, {"hauteur d'eau", "pente", "Strickler du radier", "Strickler des bajoyers"}) Then Exit Sub
        ' Both bank slopes are passed as 0, so the section is a rectangle and both side walls use
        ' the second Strickler value.
        Affiche(Ecoulement(Val(TxtLargCaniveau.Text), Val(TxtHautCaniveau.Text), 0, 0, Val(TxtPenteCaniveau.Text), Val(TxtKradierCaniveau.Text), Val(TxtKbajoyerCaniveau.Text)),
                TxtKmoyenCaniveau, TxtSectCaniveau, TxtPermCaniveau, TxtRayCaniveau, TxtVitesseCaniveau, TxtDebitCaniveau)
    End Sub

    ''' <summary>
    ''' Ouvre la fenêtre d'aide sur le choix donné ; une fenêtre déjà ouverte est d'abord fermée,
    ''' pour que son Load montre le nouveau contenu.
    ''' </summary>
    Private Sub OuvreAide(Choix As Integer)
        ' A closed default form instance is recreated on the next access, so Show triggers a fresh
        ' Load. That Load sees the SelectAide value set just before. The choices used from this
        ' form are 0, 2, 3 and 4.
        Aideruissellement.Close()
        General.SelectAide = Choix
        Aideruissellement.Show()
    End Sub

    ''' <summary>
    ''' Ouvre la fenêtre d'aide sur un exemple : SelectAide hors de 1 à 4 garde sa présentation.
    ''' </summary>
    Private Sub AfficheExemple(Titre As String, Illustration As Image)
        ' The title and picture are set after OuvreAide. Setting them earlier would be lost,
        ' because the Close inside OuvreAide discards the old window. Setting them afterwards also
        ' overrides whatever Load placed in those controls.
        OuvreAide(0)
        Aideruissellement.LblTitreRuiss.Text = Titre
        Aideruissellement.PictureRuiss.Image = Illustration
    End Sub

    Private Sub PictFossAide_Click(sender As Object, e As EventArgs) Handles PictFossAide.Click
        AfficheExemple("Exemple de fossé trapézoïdal", My.Resources.ExempleFosseT)
    End Sub

    ''' <summary>
    ''' Sizes a circular pipe flowing full from the catchment flow, slope and Strickler coefficient,
    ''' then switches to the collector tab to show the result.
    ''' </summary>
    Private Sub BtDiamBassin_Click(sender As Object, e As EventArgs) Handles BtDiamBassin.Click
        If Manque({TextDebitCalcBassin, TextPente2, TextManning2}, {"débit", "pente", "coefficient de Strickler"}) Then Exit Sub
        Debit = Val(TextDebitCalcBassin.Text) : Pente = Val(TextPente2.Text) : K = Val(TextManning2.Text)
        ' Full-pipe flow is Q = K·(D/4)^(2/3)·√I·πD²/4, and solving for D gives
        ' (4^(5/3)·Q/(π·K·√I))^(3/8). The × 1000 converts the result to the display scale used
        ' below. Example: Q = 0.1, K = 70, I = 0.01 give (10.08 × 0.1 / 21.99)^(3/8) ≈ 0.315,
        ' shown as 314.7.
        Diametre = (4 ^ (5 / 3) * Debit / (Math.PI * K * Math.Sqrt(Pente))) ^ (3 / 8) * 1000
        TextDiamIntMini.Text = Format(Diametre, "0.0")
        ' The exact minimum is displayed first. The value kept for the rest of the calculation is
        ' the one General.Arrondi returns.
        Diametre = General.Arrondi(Diametre)
        TextDiamRetenu.Text = Format(Diametre, "0")
        ' Section and velocity are recomputed from the kept diameter, not from the exact minimum.
        ' The / 1000 undoes the scaling applied above.
        Section = Math.PI * (Diametre / 1000) ^ 2 / 4
        ' Diametre/4000 is the kept diameter divided by 1000 and then by 4, which is the hydraulic
        ' radius of a full circular pipe.
        Vitesse = K * (Diametre / 4000) ^ (2 / 3) * Math.Sqrt(Pente)
        TextDebRetenu.Text = Format(Vitesse * Section, "0.000")
        TextVitesse2.Text = Format(Vitesse, "0.000")
        ' Debit/(Vitesse·Section) is the required flow over the capacity of the kept pipe. It is
        ' passed through General.RhF, and the result is multiplied by 100 before display.
        Taux = General.RhF(Debit / (Vitesse * Section)) * 100
        TextTaux2.Text = Format(Taux, "0.0")
        ' The input flow is copied as typed, not reformatted, so the collector tab shows exactly
        ' what the user entered.
        TextDébit2.Text = TextDebitCalcBassin.Text
        TabGene.SelectedTab = TabPageCollecteur
    End Sub

    Private Sub BtAideBassin_Click(sender As Object, e As EventArgs) Handles BtAideBassin.Click
        ' The help page depends on the selected method. If neither of these two options is
        ' checked, nothing opens.
        If RadioRation.Checked Then OuvreAide(2)
        If RadioSuperF.Checked Then OuvreAide(3)
    End Sub

    Private Sub PictInfos_Click(sender As Object, e As EventArgs) Handles PictInfos.Click
        OuvreAide(4)
    End Sub

    Private Sub BtExemple1_Click(sender As Object, e As EventArgs) Handles BtExemple1.Click
        AfficheExemple("Exemple de la méthode rationnelle", My.Resources.ExempleBassinRation)
    End Sub

    Private Sub BtExemple2_Click(sender As Object, e As EventArgs) Handles BtExemple2.Click
        AfficheExemple("Exemple de la méthode superficielle", My.Resources.ExempleBassinSuperF)
    End Sub

    ''' <summary>
    ''' The RichTextBox.Rtf setter needs valid RTF and throws ArgumentException otherwise. The panel
    ''' stays over the form until BtRetourTxT hides it again.
    ''' </summary>
    Private Sub AfficheTexte(Rtf As String)
        Txt_1.Rtf = Rtf
        PanelAffTxt.Visible = True
    End Sub

    Private Sub BtAideBassinRetenu_Click(sender As Object, e As EventArgs) Handles BtAideBassinRetenu.Click
        AfficheTexte(My.Resources.Methode_Retenue_Bassin)
    End Sub

    Private Sub ToolCours_Click(sender As Object, e As EventArgs) Handles ToolCours.Click
        AfficheTexte(My.Resources.Cours_Hydraulique_MC_2020)
    End Sub

    ''' <summary>
    ''' Only hides the panel, so the loaded text stays in Txt_1 until the next AfficheTexte call
    ''' replaces it.
    ''' </summary>
    Private Sub BtRetourTxT_Click(sender As Object, e As EventArgs) Handles BtRetourTxT.Click
        PanelAffTxt.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the same version string that the Load handler puts in the caption.
    ''' </summary>
    Private Sub ToolStripApropos_Click(sender As Object, e As EventArgs) Handles ToolStripApropos.Click
        MsgBox("Menu Hydro " & General.version, MsgBoxStyle.Information, "A propos")
    End Sub

    ''' <summary>
    ''' This handler serves the stop buttons of both the ditch and the gutter sections, and both
    ''' close the whole form.
    ''' </summary>
    Private Sub BTstopFoss_Click(sender As Object, e As EventArgs) Handles BTstopFoss.Click, BtStopCaniveau.Click
        Me.Close()
    End Sub

End Class
