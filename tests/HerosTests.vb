Imports DalvaRa

''' <summary>
''' Checks hero generation: the random draw of attributes and the values derived from them, then the
''' birth dialog that stores a creature of the chosen type. The constructor seeds Humain with no
''' requirements, no restrictions and Karma 4, so it stays listed after any draw. Tests read the
''' draw from the program's shared int variables and compare them with the creature grid and detail
''' fields.
''' </summary>
Public Class HerosTests
    Implements IDisposable

    Private ReadOnly fenetre As frmMain

    Public Sub New()
        NouvelleBase()
        AjouterType("Humain", Libre, SansRestriction, EnergieAstrale:=0, Karma:=4)
        fenetre = OuvrirFenetre()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FermerFenetres()
    End Sub

    <Fact>
    Public Sub LesTiragesSuiventLesRegles()
        ' vus collects every note and fortune seen across 500 draws. The final asserts can then
        ' check that both ends of each range actually occur, not only that values stay inside.
        Dim vus As New HashSet(Of String)
        For tirage As Integer = 1 To 500
            fenetre.TirerNotesAleatoires(0)
            For Each note As Integer In {intCourage, intIntelligence, intCharisme, intAdresse, intForce}
                Assert.InRange(note, 8, 13)
                vus.Add("note " & note)
            Next
            ' Per draw, carrying weight is Force × 100 and fortune is a multiple of 10 from 70 to
            ' 130. Attack is 9 for Adresse 8, 11 for Adresse 13 and 10 otherwise, and parade is
            ' always 8.
            Assert.Equal(intForce * 100, intPoidsPortable)
            Assert.InRange(intFortune, 70, 130)
            Assert.Equal(0, intFortune Mod 10)
            vus.Add("fortune " & intFortune)
            Assert.Equal(If(intAdresse = 8, 9, If(intAdresse = 13, 11, 10)), intAttaque)
            Assert.Equal(8, intParade)
        Next
        Assert.Contains("note 8", vus)
        Assert.Contains("note 13", vus)
        Assert.Contains("fortune 70", vus)
        Assert.Contains("fortune 130", vus)
    End Sub

    ' Draws a hero, then right-click > Naissance créature on the first type listed.
    Private Function OuvrirNaissance() As frmNaissanceCreature
        ' The draw comes first so the grid holds the filtered types. Clicking row 0 makes Humain
        ' the selected type, which the birth menu requires.
        fenetre.btnCreerHeros.PerformClick()
        CliquerLigne(fenetre.DataTypeCreature, 0)
        fenetre.mnuContextNaissanceCreature.PerformClick()
        Return Global.DalvaRa.My.MyProject.Forms.frmNaissanceCreature
    End Function

    <Fact>
    Public Sub NaissanceCreeLaCreatureDuTypeChoisi()
        Dim naissance As frmNaissanceCreature = OuvrirNaissance()
        Assert.True(naissance.Visible)
        Assert.Equal("Humain", naissance.lblTypeCreature.Text)
        Assert.Equal("1", naissance.txtNiveau.Text)
        Assert.True(naissance.txtNiveau.ReadOnly)
        Assert.Equal({"Femme", "Homme"}, naissance.lstSexe.Items.Cast(Of String))

        naissance.txtNom.Text = "Bilbo"
        naissance.lstSexe.SelectedIndex = 1
        naissance.btnNaissance.PerformClick()

        Assert.False(naissance.Visible)
        Onglet(fenetre, fenetre.TabEXCreatures)
        Assert.Equal({"Bilbo"}, Noms(fenetre.DataCreature))
        CliquerLigne(fenetre.DataCreature, 0)
        ' Energie astrale 0 reads back as an empty field while Karma 4 shows. Endurance is
        ' expected as 30 plus Force, for example 41 for Force 11.
        Assert.Equal({"Bilbo", "Homme", "Humain", "30", "", "4", "1"},
                     {fenetre.txtNomCreature, fenetre.txtSexeCreature, fenetre.txtTypeCreatureCreature, fenetre.txtEnergieVitaleCreature, fenetre.txtEnergieAstraleCreature, fenetre.txtKarmaCreature, fenetre.txtNiveauCreature}.Select(Function(t) t.Text))
        Assert.Equal({intCourage, intIntelligence, intCharisme, intAdresse, intForce, intFortune, intAttaque, intParade, intPoidsPortable, 30 + intForce},
                     {fenetre.txtCourageCreature, fenetre.txtIntelligenceCreature, fenetre.txtCharismeCreature, fenetre.txtAdresseCreature, fenetre.txtForceCreature,
                      fenetre.txtFortuneCreature, fenetre.txtAttaqueCreature, fenetre.txtParadeCreature, fenetre.txtPoidsPortableCreature, fenetre.txtEnduranceCreature}.Select(Function(t) CInt(t.Text)))
    End Sub

    <Fact>
    Public Sub DonnerNaissanceResteInactifSansNom()
        Dim naissance As frmNaissanceCreature = OuvrirNaissance()

        naissance.lstSexe.SelectedIndex = 0
        naissance.txtNom.Text = "  "
        Assert.False(naissance.btnNaissance.Enabled)
        naissance.txtNom.Text = "Bilbo"
        Assert.True(naissance.btnNaissance.Enabled)
    End Sub

End Class
