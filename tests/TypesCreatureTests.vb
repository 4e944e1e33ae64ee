Imports DalvaRa

Public Class DemarrageTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        FermerFenetres()
    End Sub

    <Fact>
    Public Sub LaFenetreListeLesTypesDeLaBase()
        NouvelleBase()
        AjouterType("Humain", Libre, SansRestriction)
        AjouterType("Elfe", Libre, SansRestriction)

        Dim fenetre As frmMain = OuvrirFenetre()

        Assert.Equal(3, fenetre.TabEXTypeCreature.TabPages.Count)
        Assert.Equal({"Humain", "Elfe"}, Noms(fenetre.DataTypeCreature))
        Assert.False(fenetre.mnuContextNaissanceCreature.Enabled)
    End Sub

    ' A draw gives 8 to 13 in each attribute: a Requis of 14 or a Restriction of 7 can't hold.
    <Fact>
    Public Sub LeTirageGardeLesTypesDontLesBornesTiennent()
        NouvelleBase()
        AjouterType("Libre", Libre, SansRestriction)
        AjouterType("Bornes larges", {8, 8, 8, 8, 8}, {13, 13, 13, 13, 13})
        AjouterType("Requis trop haut", {0, 0, 0, 0, 14}, SansRestriction)
        AjouterType("Restriction trop basse", Libre, {20, 7, 20, 20, 20})
        Dim fenetre As frmMain = OuvrirFenetre()

        fenetre.btnCreerHeros.PerformClick()

        Assert.Equal({"Libre", "Bornes larges"}, Noms(fenetre.DataTypeCreature))
        Assert.True(fenetre.mnuContextNaissanceCreature.Enabled)
    End Sub

End Class
