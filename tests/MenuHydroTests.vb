' Mono's Windows Forms hangs when windows are made on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test. Its constructor shows the default MenuHydro, and
''' Dispose clears both the menu and any help window the test opened.
''' </summary>
Public Class MenuHydroTests
    Implements IDisposable

    Private ReadOnly Menu As MenuHydro = My.MyProject.Forms.MenuHydro

    Public Sub New()
        ' Show raises Load, so the form's startup code has run before any test touches a control.
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        My.MyProject.Forms.MenuHydro = Nothing
        My.MyProject.Forms.Aideruissellement = Nothing
    End Sub

    <Fact>
    Public Sub Opens_WithTheVersionInItsCaptionAndFourTabs()
        Assert.Equal("Menu Hydro Ver.13 (2020)", Menu.Text)
        Assert.Equal({"Débit", "Collecteur", "Fossé", "Caniveau"}, Menu.TabGene.TabPages.Cast(Of TabPage).Select(Function(Page) Page.Text))
    End Sub

    ''' <summary>
    ''' A picture box has no PerformClick, so its Click is raised the way a mouse click ends.
    ''' </summary>
    Private Shared Sub Clique(Image As PictureBox)
        ' OnClick is protected on Control, so reflection invokes it on the picture box with empty
        ' event args, and its Click handlers run.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Image, {EventArgs.Empty})
    End Sub

    Private Shared Function Textes(ParamArray Champs() As TextBox) As String()
        ' Keeps the boxes' order, so the result lines up with the expected array.
        Return Champs.Select(Function(Champ) Champ.Text).ToArray()
    End Function

    <Fact>
    Public Sub Fosse_DefautThenCalcul_GivesTheWorkedResults()
        Menu.TabGene.SelectedTab = Menu.TabFosse
        ' Defaut fills the ditch inputs with default values. Result then computes from them,
        ' giving the fixed figures at three decimals.
        Menu.BtDefautFosse.PerformClick()
        Menu.BtResultFosse.PerformClick()
        Assert.Equal({"31.626", "0.625", "2.303", "0.271", "0.937", "0.586"},
                     Textes(Menu.TxtStriKmoyen, Menu.TxtSecHydro, Menu.TxtPermMouil, Menu.TxtRayHydro, Menu.TxtVitesseFosse, Menu.TxtDebitFosse))
    End Sub

    <Fact>
    Public Sub Fosse_MeanCoefficientAlone_WritesOnlyK()
        Menu.TabGene.SelectedTab = Menu.TabFosse
        Menu.BtDefautFosse.PerformClick()
        ' The calculation picture computes only the mean Strickler coefficient, so it gives the
        ' same 31.626 as the full calculation.
        Clique(Menu.PictFossCalc)
        Assert.Equal("31.626", Menu.TxtStriKmoyen.Text)
        ' An empty flow box shows that the section, velocity and flow steps were not run.
        Assert.Equal("", Menu.TxtDebitFosse.Text)
    End Sub

    <Fact>
    Public Sub Caniveau_DefautThenCalcul_GivesTheWorkedResults()
        Menu.TabGene.SelectedTab = Menu.TabCaniveau
        Menu.BtDefautCaniveau.PerformClick()
        Menu.BtResultCaniveau.PerformClick()
        Assert.Equal({"73.883", "0.060", "0.700", "0.086", "1.436", "0.086"},
                     Textes(Menu.TxtKmoyenCaniveau, Menu.TxtSectCaniveau, Menu.TxtPermCaniveau, Menu.TxtRayCaniveau, Menu.TxtVitesseCaniveau, Menu.TxtDebitCaniveau))
    End Sub

    <Fact>
    Public Sub Fosse_Example_OpensTheHelpOnTheDitch()
        Menu.TabGene.SelectedTab = Menu.TabFosse
        ' On the ditch tab, the help picture opens the help window on the trapezoidal ditch
        ' example, shown as a picture.
        Clique(Menu.PictFossAide)
        Dim Aide = My.MyProject.Forms.Aideruissellement
        Assert.True(Aide.Visible)
        Assert.Equal("Exemple de fossé trapézoïdal", Aide.LblTitreRuiss.Text)
        Assert.True(Aide.PictureRuiss.Visible)
    End Sub

    <Fact>
    Public Sub DiamBassin_SizesTheCollectorAndShowsItsTab()
        ' The inputs are a flow of 0.5, a slope of 0.005 and a Manning coefficient of 70.
        Menu.TextDebitCalcBassin.Text = "0.5"
        Menu.TextPente2.Text = "0.005"
        Menu.TextManning2.Text = "70"
        Menu.BtDiamBassin.PerformClick()
        ' The 655.4 minimum is rounded up to the next multiple of 5, giving a 660 collector. That
        ' size carries 0.509, which is above the 0.5 asked, and the box showing 0.5 echoes the
        ' input flow.
        Assert.Equal({"655.4", "660", "0.509", "1.489", "80.3", "0.5"},
                     Textes(Menu.TextDiamIntMini, Menu.TextDiamRetenu, Menu.TextDebRetenu, Menu.TextVitesse2, Menu.TextTaux2, Menu.TextDébit2))
        ' Same compares references, so the collector tab page itself must be the one now selected.
        Assert.Same(Menu.TabPageCollecteur, Menu.TabGene.SelectedTab)
    End Sub

    <Fact>
    Public Sub AideBassin_ShowsTheCheckedMethodEvenWhenTheHelpIsOpen()
        Menu.BtAideBassin.PerformClick()
        Assert.Equal("Méthode de calcul Rationnelle", My.MyProject.Forms.Aideruissellement.LblTitreRuiss.Text)
        Menu.RadioSuperF.Checked = True
        ' The help window is still open here, so its title must follow the newly checked
        ' superficial method.
        Menu.BtAideBassin.PerformClick()
        Assert.Equal("Méthode de calcul Superficielle", My.MyProject.Forms.Aideruissellement.LblTitreRuiss.Text)
    End Sub

    <Fact>
    Public Sub PictInfos_ShowsTheConcentrationTimeFormulas()
        ' The info picture opens help choice 4, the concentration-time formulas in the rich-text
        ' box.
        Clique(Menu.PictInfos)
        Dim Aide = My.MyProject.Forms.Aideruissellement
        Assert.Equal("Méthodes de Calcul des Temps de concentration", Aide.LblTitreRuiss.Text)
        Assert.True(Aide.RichTextFormules.Visible)
    End Sub

    <Fact>
    Public Sub Exemple2_OpensTheHelpOnTheSuperficialExample()
        Menu.BtExemple2.PerformClick()
        Assert.Equal("Exemple de la méthode superficielle", My.MyProject.Forms.Aideruissellement.LblTitreRuiss.Text)
    End Sub

    <Fact>
    Public Sub AideBassinRetenu_ShowsItsTextUntilRetour()
        Menu.BtAideBassinRetenu.PerformClick()
        Assert.True(Menu.PanelAffTxt.Visible)
        Assert.Contains("Méthode retenue pour le bassin", Menu.Txt_1.Text)
        ' Retour hides the text panel again.
        Menu.BtRetourTxT.PerformClick()
        Assert.False(Menu.PanelAffTxt.Visible)
    End Sub

    <Fact>
    Public Sub Stop_ClosesTheMainWindow()
        Menu.TabGene.SelectedTab = Menu.TabCaniveau
        ' The ditch tab's Stop button closes MenuHydro, which disposes the main window.
        Menu.BtStopCaniveau.PerformClick()
        Assert.True(Menu.IsDisposed)
    End Sub

End Class
