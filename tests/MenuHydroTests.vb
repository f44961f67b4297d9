' Mono's Windows Forms hangs when windows are made on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MenuHydroTests
    Implements IDisposable

    Private ReadOnly Menu As MenuHydro = My.MyProject.Forms.MenuHydro

    Public Sub New()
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

End Class
