''' <summary>
''' Tests the help window. The value of General.SelectAide when the window loads picks which help it
''' opens. Choice 4 shows the formulas text, and every other choice shows a picture. The toolbar
''' then switches between helps, and Retour closes the window. Every test works on the shared
''' default instance from My.MyProject.Forms. Dispose clears that instance, so each new test object
''' gets a freshly built window.
''' </summary>
Public Class AideruissellementTests
    Implements IDisposable

    ''' <summary>
    ''' Reading the My.Forms property creates the default instance if none exists yet.
    ''' </summary>
    Private ReadOnly Aide As Aideruissellement = My.MyProject.Forms.Aideruissellement

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms property disposes the current instance, so the next
        ' access builds a new window.
        My.MyProject.Forms.Aideruissellement = Nothing
    End Sub

    <Theory>
    <InlineData(1, "Coefficient de Ruissellement")>
    <InlineData(2, "Méthode de calcul Rationnelle")>
    <InlineData(3, "Méthode de calcul Superficielle")>
    <InlineData(4, "Méthodes de Calcul des Temps de concentration")>
    Public Sub Load_ShowsTheChosenHelp(Choix As Integer, Titre As String)
        ' SelectAide must be set before Show, because the choice is read while the window loads.
        General.SelectAide = Choix
        Aide.Show()
        Assert.Equal(Titre, Aide.LblTitreRuiss.Text)
        ' Only choice 4 swaps the picture for the rich-text formulas; choices 1 to 3 keep the
        ' picture.
        Assert.Equal(Choix = 4, Aide.RichTextFormules.Visible)
        Assert.Equal(Choix <> 4, Aide.PictureRuiss.Visible)
        If Choix = 4 Then Assert.Contains("Temps de concentration", Aide.RichTextFormules.Text)
    End Sub

    <Fact>
    Public Sub Toolbar_SwitchesTheHelpAndRetourCloses()
        General.SelectAide = 4
        Aide.Show()
        ' Kept so the last check can prove the formulas come back unchanged after switching
        ' through the other helps.
        Dim Formules = Aide.RichTextFormules.Text
        Dim Attendus = {
            (Aide.ToolStripRuissellement, "Coefficient de Ruissellement"),
            (Aide.ToolStripFrance, "Carte de FRANCE"),
            (Aide.ToolStripMethSuperf, "Méthode de calcul Superficielle"),
            (Aide.ToolStripRationnelle, "Méthode de calcul Rationnelle")}
        For Each Attendu In Attendus
            ' Going back to the formulas first means each button below must also hide the text and
            ' show the picture again.
            Aide.ToolStripFormule.PerformClick()
            Attendu.Item1.PerformClick()
            Assert.Equal(Attendu.Item2, Aide.LblTitreRuiss.Text)
            Assert.True(Aide.PictureRuiss.Visible)
            Assert.False(Aide.RichTextFormules.Visible)
        Next
        Aide.ToolStripFormule.PerformClick()
        Assert.True(Aide.RichTextFormules.Visible)
        Assert.Equal(Formules, Aide.RichTextFormules.Text)
        ' The window is shown modelessly, so closing it disposes it, which IsDisposed then
        ' confirms.
        Aide.ToolStripRetour.PerformClick()
        Assert.True(Aide.IsDisposed)
    End Sub

End Class
