''' <summary>
''' Help window that shows either a picture or an RTF formula document in the same area. It switches
''' between them by toggling the visibility of PictureRuiss and RichTextFormules and resizing the
''' form; the load handler picks the first view from General.SelectAide, and the toolstrip buttons
''' change it afterwards.
''' </summary>
Public Class Aideruissellement
    Private Sub Aideruissellement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any value other than 1 to 4 matches no case, so the form keeps its designer layout.
        Select Case General.SelectAide
            Case 1
                NormalAff()

            Case 2
                ' Cases 2 and 3 do not set PictureRuiss.Visible, so the picture shows only if the
                ' designer leaves it visible; the toolstrip handlers call NormalAff to make it
                ' visible again after AffMethRTF hid it.
                Me.Height = 500
                Me.Width = 600
                RichTextFormules.Visible = False
                LblTitreRuiss.Text = "Méthode de calcul Rationnelle"
                PictureRuiss.Image = My.Resources.Methode_Rationnelle
            Case 3
                Me.Height = 500
                Me.Width = 600
                RichTextFormules.Visible = False
                LblTitreRuiss.Text = "Méthode de calcul Superficielle"
                PictureRuiss.Image = My.Resources.MethodeSuperficielle
            Case 4
                AffMethRTF()

        End Select
    End Sub
    ''' <summary>
    ''' Returns to the picture view at 600 by 500; callers set the title and image afterwards.
    ''' </summary>
    Public Sub NormalAff()
        Me.Height = 500
        Me.Width = 600
        RichTextFormules.Visible = False
        PictureRuiss.Visible = True
    End Sub

    Private Sub ToolStripRetour_Click(sender As Object, e As EventArgs) Handles ToolStripRetour.Click
        LblTitreRuiss.Text = "Coefficient de Ruissellement"
        Me.Close()
    End Sub

    Private Sub ToolStripFrance_Click(sender As Object, e As EventArgs) Handles ToolStripFrance.Click
        NormalAff()
        LblTitreRuiss.Text = "Carte de FRANCE"
        PictureRuiss.Image = My.Resources.Carte_France
    End Sub

    Private Sub ToolStripRuissellement_Click(sender As Object, e As EventArgs) Handles ToolStripRuissellement.Click
        NormalAff()
        LblTitreRuiss.Text = "Coefficient de Ruissellement"
        PictureRuiss.Image = My.Resources.Ruisselement
    End Sub

    Private Sub ToolStripFormule_Click(sender As Object, e As EventArgs) Handles ToolStripFormule.Click
        AffMethRTF()
    End Sub

    Public Sub AffMethRTF()
        PictureRuiss.Visible = False
        RichTextFormules.Visible = True
        ' The text box is moved to just under the title because it sits in the same place as the
        ' picture.
        RichTextFormules.Location = (New System.Drawing.Point(5, 40))
        LblTitreRuiss.Text = "Méthodes de Calcul des Temps de concentration"
        Me.Width = 850
        Me.Height = 600

        RichTextFormules.Rtf = My.Resources.FormTpsConc
        ' Find selects the first case-sensitive match of "Text", so the font and colour below
        ' apply only to that match; if nothing matches, they apply to the current selection.
        RichTextFormules.Find("Text", RichTextBoxFinds.MatchCase)

        RichTextFormules.SelectionFont = New Font("Verdana", 12, FontStyle.Bold)
        RichTextFormules.SelectionColor = System.Drawing.Color.Red
        ' The box is 830 wide inside the 850-wide form, set after the form is widened.
        RichTextFormules.Size = New Drawing.Size(830, 500)
    End Sub

    Private Sub ToolStripRationnelle_Click(sender As Object, e As EventArgs) Handles ToolStripRationnelle.Click
        NormalAff()
        LblTitreRuiss.Text = "Méthode de calcul Rationnelle"
        PictureRuiss.Image = My.Resources.Methode_Rationnelle


    End Sub

    Private Sub ToolStripMethSuperf_Click(sender As Object, e As EventArgs) Handles ToolStripMethSuperf.Click
        NormalAff()
        LblTitreRuiss.Text = "Méthode de calcul Superficielle"
        PictureRuiss.Image = My.Resources.MethodeSuperficielle

    End Sub
End Class
