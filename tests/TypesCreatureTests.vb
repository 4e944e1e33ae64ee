Imports System.Reflection
Imports DalvaRa

''' <summary>
''' Covers the creature-type tab: listing at start-up, hiding types a draw cannot satisfy, and
''' viewing, adding, editing, deleting and picking a portrait through the grid's context menu and
''' save button. DemarrageTests builds its database inside each test. TypesCreatureTests seeds
''' Humain with Requis Courage 9 and Restriction Intelligence 12 before opening the window. Dispose
''' closes every open form, so each test starts from a new window.
''' </summary>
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

        ' Before any draw, the types are listed but the birth menu stays disabled.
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

        ' The two impossible types are dropped and the rest keep their insertion order. After the
        ' draw, the birth menu is enabled.
        Assert.Equal({"Libre", "Bornes larges"}, Noms(fenetre.DataTypeCreature))
        Assert.True(fenetre.mnuContextNaissanceCreature.Enabled)
    End Sub

End Class

Public Class TypesCreatureTests
    Implements IDisposable

    Private ReadOnly fenetre As frmMain

    Public Sub New()
        NouvelleBase()
        AjouterType("Humain", {9, 0, 0, 0, 0}, {20, 12, 20, 20, 20})
        fenetre = OuvrirFenetre()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FermerFenetres()
    End Sub

    <Fact>
    Public Sub ConsulterRemplitLesChampsEnLectureSeule()
        ' Zeros stored for a type read back as empty fields, while the seeded 9 and 12 appear.
        ' Consulting leaves the fields read-only and save disabled.
        CliquerLigne(fenetre.DataTypeCreature, 0)

        Assert.Equal("Humain", fenetre.txtTypeCreature.Text)
        Assert.Equal("9", fenetre.txtRequisCourage.Text)
        Assert.Equal("", fenetre.txtRequisIntelligence.Text)
        Assert.Equal("12", fenetre.txtRestrictionIntelligence.Text)
        Assert.Equal("", fenetre.txtRestrictionCourage.Text)
        Assert.Equal("", fenetre.txtEnergieAstrale.Text)
        Assert.True(fenetre.txtTypeCreature.ReadOnly)
        Assert.False(fenetre.btnEnregistrerTypeCreature.Enabled)
    End Sub

    <Fact>
    Public Sub AjouterEnregistreLeTypeEtLeListe()
        fenetre.mnuContextAjouterTypeCreature.PerformClick()
        Assert.False(fenetre.txtTypeCreature.ReadOnly)
        RemplirType(fenetre, "Orque")
        ' The shared connection opens again after a Deconnexion.
        Connexion(Dalvara)
        Deconnexion(Dalvara)

        ' Saving must still succeed after that disconnect, and the grid refreshes itself with
        ' Orque appended after Humain.
        fenetre.btnEnregistrerTypeCreature.PerformClick()

        Assert.Equal({"Humain", "Orque"}, Noms(fenetre.DataTypeCreature))
    End Sub

    <Fact>
    Public Sub EnregistrerResteInactifTantQuUnChampRequisEstVide()
        fenetre.mnuContextAjouterTypeCreature.PerformClick()
        RemplirType(fenetre, "Orque")
        ' Whitespace counts as empty for enabling save, and so does an empty name.
        fenetre.txtMaximumForce.Text = "  "
        Assert.False(fenetre.btnEnregistrerTypeCreature.Enabled)
        fenetre.txtMaximumForce.Text = "13"
        Assert.True(fenetre.btnEnregistrerTypeCreature.Enabled)
        fenetre.txtTypeCreature.Text = ""
        Assert.False(fenetre.btnEnregistrerTypeCreature.Enabled)
    End Sub

    <Fact>
    Public Sub UnTypeEnregistreSansRequisNiRestrictionLesRelitVides()
        fenetre.mnuContextAjouterTypeCreature.PerformClick()
        RemplirType(fenetre, "Orque")
        fenetre.btnEnregistrerTypeCreature.PerformClick()

        CliquerLigne(fenetre.DataTypeCreature, 1)

        Assert.Equal("Orque", fenetre.txtTypeCreature.Text)
        ' RemplirType never fills Requis, Restriction or Karma, so they come back empty from row
        ' 1.
        For Each champ As TextBox In {fenetre.txtRequisCourage, fenetre.txtRequisForce, fenetre.txtRestrictionCourage, fenetre.txtRestrictionForce, fenetre.txtKarma}
            Assert.Equal("", champ.Text)
        Next
    End Sub

    <Fact>
    Public Sub UnMinimumNonNumeriqueEstRefuse()
        fenetre.mnuContextAjouterTypeCreature.PerformClick()
        RemplirType(fenetre, "Orque")
        fenetre.txtMinimumCourage.Text = "-"

        ' Message answers the box with OK and returns its text. Showing all types afterwards
        ' confirms Orque was not stored.
        Dim texte As String = Message(DialogResult.OK, Sub() fenetre.btnEnregistrerTypeCreature.PerformClick())

        Assert.Equal("Veuillez saisir des valeurs numériques.", texte)
        fenetre.btnAfficherTousTypes.PerformClick()
        Assert.Equal({"Humain"}, Noms(fenetre.DataTypeCreature))
    End Sub

    <Fact>
    Public Sub ModifierMetAJourLeType()
        CliquerLigne(fenetre.DataTypeCreature, 0)
        fenetre.mnuContextModifierTypeCreature.PerformClick()
        Assert.False(fenetre.txtTypeCreature.ReadOnly)
        fenetre.txtTypeCreature.Text = "Nain"
        fenetre.txtEnergieVitale.Text = "40"

        fenetre.btnEnregistrerTypeCreature.PerformClick()
        ' Clicking the row again reloads the detail fields from the stored row, which shows the
        ' energy 40 was saved.
        CliquerLigne(fenetre.DataTypeCreature, 0)

        Assert.Equal({"Nain"}, Noms(fenetre.DataTypeCreature))
        Assert.Equal("40", fenetre.txtEnergieVitale.Text)
    End Sub

    <Fact>
    Public Sub SupprimerDemandeEtNeSupprimeQueSurOui()
        CliquerLigne(fenetre.DataTypeCreature, 0)

        ' No must leave the type in place. Yes removes it and empties the grid without a further
        ' refresh.
        Dim question As String = Message(DialogResult.No, Sub() fenetre.mnuContextSupprimerTypeCreature.PerformClick())
        Assert.Equal("Etes-vous sur de vouloir supprimer ce type de créature ?", question)
        fenetre.btnAfficherTousTypes.PerformClick()
        Assert.Equal({"Humain"}, Noms(fenetre.DataTypeCreature))

        Message(DialogResult.Yes, Sub() fenetre.mnuContextSupprimerTypeCreature.PerformClick())
        Assert.Empty(Noms(fenetre.DataTypeCreature))
    End Sub

    <Fact>
    Public Sub SansTypeSelectionneLesMenusLeDemandent()
        fenetre.btnCreerHeros.PerformClick()

        For Each menu As ToolStripMenuItem In {fenetre.mnuContextModifierTypeCreature, fenetre.mnuContextSupprimerTypeCreature, fenetre.mnuContextNaissanceCreature}
            ' With no type selected after the draw, each of the three menus shows the same prompt
            ' instead of acting.
            Assert.Equal("Veuillez sélectionner un type de créature.", Message(DialogResult.OK, Sub() menu.PerformClick()))
        Next
    End Sub

    <Fact>
    Public Sub AfficherTousLesTypesApresUnTirage()
        ' Requis Courage 14 is beyond any draw of 8 to 13. The draw hides this type and Afficher
        ' tous brings it back.
        AjouterType("Requis trop haut", {14, 0, 0, 0, 0}, SansRestriction)
        fenetre.btnCreerHeros.PerformClick()
        Assert.DoesNotContain("Requis trop haut", Noms(fenetre.DataTypeCreature))

        fenetre.btnAfficherTousTypes.PerformClick()

        Assert.Equal({"Humain", "Requis trop haut"}, Noms(fenetre.DataTypeCreature))
    End Sub

    <Fact>
    Public Sub LePortraitChoisiSAfficheEtSEnregistreAvecLeType()
        Dim portrait As String = IO.Path.Combine(IO.Path.GetTempPath(), "portrait-dalvara.png")
        Using image As New Drawing.Bitmap(8, 8)
            image.Save(portrait, Drawing.Imaging.ImageFormat.Png)
        End Using
        fenetre.mnuContextAjouterTypeCreature.PerformClick()
        RemplirType(fenetre, "Orque")

        RepondreDialogue(Sub(dialogue)
                             ' The modal form found holds its FileDialog in the owner field. The
                             ' test fills that dialog's file-name box and clicks its open button
                             ' as a user would.
                             Dim boite As Object = dialogue.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogue)
                             CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite), ComboBox).Text = portrait
                             CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite), Button).PerformClick()
                         End Sub, Sub() fenetre.btnParcourir.PerformClick())
        Assert.Equal(portrait, fenetre.txtCheminImage.Text)
        Assert.NotNull(fenetre.pctImage.BackgroundImage)
        ' Cancelling the dialog keeps the chosen picture.
        RepondreDialogue(Sub(dialogue) dialogue.Close(), Sub() fenetre.btnParcourir.PerformClick())
        Assert.Equal(portrait, fenetre.txtCheminImage.Text)
        fenetre.btnEnregistrerTypeCreature.PerformClick()

        ' Re-reading row 1 checks that the path was stored with the type and that the picture
        ' loads again from it.
        CliquerLigne(fenetre.DataTypeCreature, 1)

        Assert.Equal(portrait, fenetre.txtCheminImage.Text)
        Assert.NotNull(fenetre.pctImage.BackgroundImage)
    End Sub

End Class
