Imports System.IO
Imports DalvaRa

''' <summary>
''' Drives the main window's creatures tab against fresh data: the constructor, which xUnit runs
''' anew for each test, builds a new base holding an Elfe type, a Mage type and two creatures, then
''' opens the window on the creatures tab, and Dispose closes the windows again. The tests check the
''' listed names, the fields filled by clicking a row, the confirmation before a deletion, the HTML
''' character sheet written under the Fiches folder, and the file helpers reading back an empty file
''' and two writes.
''' </summary>
Public Class CreaturesTests
    Implements IDisposable

    Private ReadOnly fenetre As frmMain

    Public Sub New()
        NouvelleBase()
        AjouterType("Elfe", Libre, SansRestriction, EnergieAstrale:=0, Karma:=7)
        AjouterType("Mage", Libre, SansRestriction, EnergieAstrale:=25, Karma:=7)
        AjouterCreature("Lina", 1)
        AjouterCreature("Merlin", 2)
        fenetre = OuvrirFenetre()
        Onglet(fenetre, fenetre.TabEXCreatures)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FermerFenetres()
    End Sub

    <Fact>
    Public Sub LOngletListeLesCreatures()
        Assert.Equal({"Lina", "Merlin"}, Noms(fenetre.DataCreature))
    End Sub

    <Fact>
    Public Sub ConsulterRemplitLesChampsEtLeGrandNom()
        ' Row index 1 is Merlin, the second creature added, listed after Lina.
        CliquerLigne(fenetre.DataCreature, 1)

        Assert.Equal("Merlin - Mage - Niveau 1", fenetre.lblGrosNom.Text)
        Assert.Equal("Merlin", fenetre.txtNomCreature.Text)
        Assert.Equal("13", fenetre.txtForceCreature.Text)
        Assert.True(fenetre.txtNomCreature.ReadOnly)
    End Sub

    <Fact>
    Public Sub SupprimerDemandeEtNeSupprimeQueSurOui()
        ' With no row chosen, the menu item must only warn; the dialog is answered with OK and its
        ' text compared.
        Assert.Equal("Veuillez sélectionner une créature.", Message(DialogResult.OK, Sub() fenetre.mnuContextSupprimerCreature.PerformClick()))
        CliquerLigne(fenetre.DataCreature, 0)

        Assert.Equal("Etes-vous sur de vouloir supprimer cette créature ?", Message(DialogResult.No, Sub() fenetre.mnuContextSupprimerCreature.PerformClick()))
        ' Leaving the tab and coming back before reading the names means the check sees the list
        ' as shown on a fresh visit, not only the grid as it stood before the prompt.
        Onglet(fenetre, fenetre.TabPageEX1)
        Onglet(fenetre, fenetre.TabEXCreatures)
        Assert.Equal({"Lina", "Merlin"}, Noms(fenetre.DataCreature))

        Message(DialogResult.Yes, Sub() fenetre.mnuContextSupprimerCreature.PerformClick())
        Assert.Equal({"Merlin"}, Noms(fenetre.DataCreature))
    End Sub

    ' Writes the sheet of the creature on the given row and returns it.
    Private Function Fiche(ByVal ligne As Integer, ByVal Nom As String) As String
        Dim chemin As String = Path.Combine(Application.StartupPath, "Fiches", "fiche-personnage-" & Nom & ".html")
        ' Removing an earlier sheet first means the read below can only succeed if this click
        ' wrote the file; File.Delete does nothing when the file is absent.
        File.Delete(chemin)
        CliquerLigne(fenetre.DataCreature, ligne)
        fenetre.mnuFichePerso.PerformClick()
        Return File.ReadAllText(chemin)
    End Function

    <Fact>
    Public Sub LaFicheDePersonnagePorteLesValeursDeLaCreature()
        Dim texte As String = Fiche(1, "Merlin")

        Assert.DoesNotContain("STR_", texte)
        For Each valeur As String In {"<td>Merlin</td>", "<td>Femme</td>", "<td>Mage</td>", "<td>9</td>", "<td>10</td>", "<td>11</td>", "<td>12</td>", "<td>13</td>", "<td>1300</td>", "<td>43</td>", "<td>90</td>", "<td>25</td>"}
            Assert.Contains(valeur, texte)
        Next
    End Sub

    <Fact>
    Public Sub LaFicheMontreLeKarmaSansEnergieAstraleEtUneVitesseNulleEnBlanc()
        Dim texte As String = Fiche(0, "Lina")

        ' Lina's Elfe type has astral energy 0 and karma 7, so the shared cell must show 7, and
        ' her speed cell must be empty rather than hold a number.
        Assert.Contains("<th>Énergie astrale / Karma</th><td>7</td>", texte)
        Assert.Contains("<th>Vitesse</th><td></td>", texte)
    End Sub

    ' The sheet is read and written through these helpers: each stream is closed, and an empty file
    ' reads as "".
    <Fact>
    Public Sub LesFichiersSeRelisentVidesOuApresUnAjout()
        Dim chemin As String = Path.Combine(Path.GetTempPath(), "fichier-dalvara.txt")
        File.Delete(chemin)
        FichierExist(chemin, True)
        Assert.Equal("", CStr(LireFichier(chemin, 0)))
        Assert.Equal("", CStr(LireFichier(chemin, 1)))

        ' Two calls with mode 2 must leave both lines, each ended by CRLF as TextStream.WriteLine
        ' writes it, so the second call adds to the file instead of replacing it.
        CreerFichier(chemin, 2, "un")
        CreerFichier(chemin, 2, "deux")

        Assert.Equal("un" & vbCrLf & "deux" & vbCrLf, CStr(LireFichier(chemin, 0)))
    End Sub

End Class
