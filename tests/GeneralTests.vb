''' <summary>
''' Checks helpers of the shared General module. These are rounding up to the next step of 5,
''' picking the maximum or minimum of two or three values, and RhF for a half flow. It also checks
''' Monta, which copies one period's coefficients into boxes on the MenuHydro and ChoixPeriode
''' default forms.
''' </summary>
Public Class GeneralTests

    <Fact>
    Public Sub RhF_GivesTheFillDepthOfAHalfFlow()
        ' Compared to 4 decimal places: RhF(0.5) gives 0.5.
        Assert.Equal(0.5, CDbl(General.RhF(0.5)), 4)
    End Sub

    <Fact>
    Public Sub Arrondi_And_Arrondmm_RoundToTheStepAbove()
        ' Both helpers round up to the next multiple of 5, so 212 becomes 215 and 208 becomes 210.
        Assert.Equal(215, CInt(General.Arrondi(212)))
        Assert.Equal(210, CInt(General.Arrondi(208)))
        Assert.Equal(215, CInt(General.Arrondmm(212)))
        Assert.Equal(210, CInt(General.Arrondmm(208)))
    End Sub

    <Fact>
    Public Sub Fnmax_And_Fnmin_PickTheExtremes()
        Assert.Equal(7, General.Fnmax3(1, 7, 3))
        Assert.Equal(7, General.Fnmax2(2, 7))
        Assert.Equal(2, General.Fnmin2(2, 7))
        Assert.Equal(2, General.Fnmin3(4, 3, 2))
    End Sub

    <Fact>
    Public Sub Monta_ReadsTheChosenPeriodIntoTheMontanaBoxes()
        General.NbTotPeriode(2) = 2
        ' Each row is a label followed by seven semicolon-separated numbers, and the periods sit
        ' at indices 0 to 2 of row 2.
        General.Aff1(2, 0) = "10 ans;5.9;0.59;1.2;0.3;0.7;0.8;1"
        General.Aff1(2, 1) = "20 ans;6.7;0.55;1.4;0.31;0.72;0.79;1"
        General.Aff1(2, 2) = "50 ans;7.5;0.5;1.6;0.32;0.74;0.78;1"
        Try
            ' Picks the "20 ans" entry at index 1 and skips its label field.
            General.Monta(2, 1)
            Dim Menu = My.MyProject.Forms.MenuHydro
            ' The MenuHydro boxes hold the numbers with a leading space and no leading zero, so
            ' 0.55 reads " .55". ChoixPeriode shows plain "0.55".
            Assert.Equal({" 6.7", " .55", " 1.4", " .31", " .72", " .79"},
                         {Menu.TextAMontana.Text, Menu.TextBMontana.Text, Menu.TxtMontaK.Text, Menu.TxtMontaU.Text, Menu.TxtMontaV.Text, Menu.TxtMontaW.Text})
            Assert.Equal("6.7", My.MyProject.Forms.ChoixPeriode.TextaF.Text)
            Assert.Equal("0.55", My.MyProject.Forms.ChoixPeriode.TextbF.Text)
        Finally
            My.MyProject.Forms.MenuHydro = Nothing
            My.MyProject.Forms.ChoixPeriode = Nothing
        End Try
    End Sub

End Class
