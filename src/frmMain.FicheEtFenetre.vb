' Builds an HTML character sheet and handles the main window's own behaviour. On load the form
' builds the Jet OLE DB connection string in Dalvara, which the sheet menu later uses to query the
' creature selected in DataCreature. That creature's fields replace placeholders in an HTML
' template, and the result is written to a new file in the Fiches folder and opened. The title
' picture works as a drag handle, with DepartX and DepartY shared between the mouse-down and
' mouse-move handlers. Closing this form ends the whole application.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub mnuFichePerso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFichePerso.Click
        Dim drCreature As DataRow
        Dim dsCreature As New DataSet
        ' The current cell's row picks the creature, and column 0 of that row holds its ID.
        Dim intLigne As Integer = DataCreature.CurrentCellAddress.Y
        Dim dgvCellule As DataGridViewCell = DataCreature.Item(0, intLigne)
        Dim odaCreature As OleDbDataAdapter
        Dim strRequeteTypeCreature, cheminImageTitrePerso, strNomCreature, strSexeCreature, strTypeCreature As String
        Dim strEnergieVitale, strEnergieAstrale, strKarma, strFortune, strCourage, strIntelligence As String
        Dim strCharisme, strAdresse, strForce, strAttaque, strParade, strNiveau, strPointsAventure As String
        Dim strPoidsPortable, strVitesse, strEndurance, strPortrait As String

        ' A row without an ID resets intIDCreature to 0 and produces no sheet.
        If dgvCellule.Value Is DBNull.Value = False Then
            intIDCreature = Convert.ToInt32(dgvCellule.Value)

            strRequeteTypeCreature = "SELECT * FROM Creature INNER JOIN TypeCreature ON Creature.IDTypeCreature = TypeCreature.IDTypeCreature " & _
                                     " WHERE  IDCreature = " & intIDCreature
            odaCreature = New OleDbDataAdapter(strRequeteTypeCreature, Dalvara)
            odaCreature.Fill(dsCreature, "Creature")

            ' Only the first row of the join is read, so one creature gives one sheet.
            drCreature = dsCreature.Tables("Creature").Rows(0)

            ' The title image is given as a file URL under the startup folder, so the generated
            ' page finds it wherever the page itself is saved.
            cheminImageTitrePerso = "file:///" & Application.StartupPath() & "/titre-fiche-perso.png"
            strNomCreature = drCreature.Item("Nom")
            strSexeCreature = drCreature.Item("Sexe")
            strTypeCreature = drCreature.Item("LibelleTypeCreature")
            ' A stat equal to its default is written as an empty string, so the sheet shows a
            ' blank box. For example, an EnergieVitaleCreature of 0 gives "" and a value of 25
            ' gives "25".
            strEnergieVitale = IIf(drCreature.Item("EnergieVitaleCreature") = 0, "", drCreature.Item("EnergieVitaleCreature"))
            strEnergieAstrale = IIf(drCreature.Item("EnergieAstraleCreature") = 0, "", drCreature.Item("EnergieAstraleCreature"))
            strKarma = IIf(drCreature.Item("KarmaCreature") = 0, "", drCreature.Item("KarmaCreature"))
            strFortune = IIf(drCreature.Item("Fortune") = 0, "", drCreature.Item("Fortune"))
            strCourage = IIf(drCreature.Item("Courage") = 0, "", drCreature.Item("Courage"))
            strIntelligence = IIf(drCreature.Item("Intelligence") = 0, "", drCreature.Item("Intelligence"))
            ' These five stats treat 20, not 0, as the value to blank out: a Charisme of 20 gives
            ' "" and a Charisme of 13 gives "13".
            strCharisme = IIf(drCreature.Item("Charisme") = 20, "", drCreature.Item("Charisme"))
            strAdresse = IIf(drCreature.Item("Adresse") = 20, "", drCreature.Item("Adresse"))
            strForce = IIf(drCreature.Item("Force") = 20, "", drCreature.Item("Force"))
            strAttaque = IIf(drCreature.Item("Attaque") = 20, "", drCreature.Item("Attaque"))
            strParade = IIf(drCreature.Item("Parade") = 20, "", drCreature.Item("Parade"))
            strNiveau = drCreature.Item("Niveau")
            strPointsAventure = drCreature.Item("PointsAventure")
            strPoidsPortable = drCreature.Item("PoidsPortable")
            strVitesse = IIf(drCreature.Item("Vitesse") = 0, "", drCreature.Item("Vitesse"))
            strEndurance = drCreature.Item("Endurance")
            ' A missing portrait leaves the image source empty; otherwise the stored path is
            ' prefixed to make a file URL.
            strPortrait = IIf(drCreature.Item("PortraitBlason") Is DBNull.Value, "", "file:///" & drCreature.Item("PortraitBlason"))

            odaCreature = Nothing
            drCreature = Nothing

            ' The template is read fresh on every call, so each sheet starts from the unfilled
            ' placeholders.
            Dim contenuFichier As String = LireFichier(Application.StartupPath & "\Fiches\fiche-perso-modele.html", 0)

            contenuFichier = Replace(contenuFichier, "STR_CHEMIN_TITRE", cheminImageTitrePerso)
            contenuFichier = Replace(contenuFichier, "STR_NOM", strNomCreature)
            contenuFichier = Replace(contenuFichier, "STR_SEXE", strSexeCreature)
            contenuFichier = Replace(contenuFichier, "STR_TYPE", strTypeCreature)
            contenuFichier = Replace(contenuFichier, "STR_COURAGE", strCourage)
            contenuFichier = Replace(contenuFichier, "STR_INTELLIGENCE", strIntelligence)
            contenuFichier = Replace(contenuFichier, "STR_CHARISME", strCharisme)
            contenuFichier = Replace(contenuFichier, "STR_ADRESSE", strAdresse)
            contenuFichier = Replace(contenuFichier, "STR_FORCE", strForce)
            contenuFichier = Replace(contenuFichier, "STR_VITESSE", strVitesse)
            contenuFichier = Replace(contenuFichier, "STR_ENDURANCE", strEndurance)

            contenuFichier = Replace(contenuFichier, "STR_NIVEAU", strNiveau)
            contenuFichier = Replace(contenuFichier, "STR_ENERGIE_VITALE", strEnergieVitale)
            contenuFichier = Replace(contenuFichier, "STR_CHEMIN_PORTRAIT", strPortrait)

            ' The template has one slot for astral energy and karma. When astral energy is blank
            ' because it is 0, the karma value fills the slot instead. If karma is also 0, the
            ' slot stays empty.
            If strEnergieAstrale = "" Then
                contenuFichier = Replace(contenuFichier, "STR_ENERGIE_ASTRALE", strKarma)
            Else
                contenuFichier = Replace(contenuFichier, "STR_ENERGIE_ASTRALE", strEnergieAstrale)
            End If


            contenuFichier = Replace(contenuFichier, "STR_FORTUNE", strFortune)
            contenuFichier = Replace(contenuFichier, "STR_ATTAQUE", strAttaque)
            contenuFichier = Replace(contenuFichier, "STR_PARADE", strParade)
            contenuFichier = Replace(contenuFichier, "STR_POIDS_PORTABLE", strPoidsPortable)
            ' Now is turned into text with the current culture's date format.
            contenuFichier = Replace(contenuFichier, "STR_DATE", Now)
            ' The carried weight gets nine non-breaking spaces, which leave an empty but visible
            ' space on the sheet.
            contenuFichier = Replace(contenuFichier, "STR_POIDS_PORTE", "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;")

            ' The output name comes from the creature's name, so two creatures with the same name
            ' share one sheet file.
            Dim cheminFichier As String = Application.StartupPath & "\Fiches\fiche-personnage-" & strNomCreature & ".html"

            CreerFichier(cheminFichier, 1, contenuFichier)
            ' Starting the HTML path opens it with the program the system links to .html files.
            Process.Start(cheminFichier)
        Else
            intIDCreature = 0
        End If
    End Sub

    Private Sub btnFermer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    'Cette méthode est appelée au chargement de l'écran principal de l'application
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The database is expected in a Database folder under the startup path. The connection
        ' string built here is used by every OleDbDataAdapter that is given Dalvara.
        NomBase = Application.StartupPath & "\Database\DalvaRa.mdb"
        Driver = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        Dalvara = Driver & NomBase
        ' La naissance n'est possible qu'après le tirage d'un héros (btnCreerHeros_Click)
        mnuContextNaissanceCreature.Enabled = False
    End Sub

    'Cette méthode est appelée lors de la fermeture de l'écran principal de l'application
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing the main window ends the whole application, other open forms included.
        ' Mono's Application.Exit raises Closing again on this form: the handler runs once.
        RemoveHandler Me.Closing, AddressOf frmMain_Closing
        ' Without the RemoveHandler above, the Closing event raised again by Application.Exit
        ' would re-enter this handler.
        Application.Exit()
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''Cette fonction gère le déplacement de la fenêtre principale
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub pctTitre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctTitre.MouseDown
        ' The press point is stored relative to pctTitre and becomes the anchor for the move
        ' handler. The window turns semi-transparent while it is being dragged.
        DepartX = e.X
        DepartY = e.Y
        Me.Opacity = 0.75
    End Sub


    Private Sub pctTitre_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctTitre.MouseLeave

    End Sub

    Private Sub pctTitre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctTitre.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The window moves by how far the pointer has moved from the anchor. For example,
            ' pressing at (10,5) and moving to (14,8) adds 4 to Left and 3 to Top. Because the
            ' window follows the pointer, the next event is again measured from the same anchor.
            Me.Left += e.X - DepartX
            Me.Top += e.Y - DepartY
        End If
    End Sub

    Private Sub pctTitre_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctTitre.MouseUp
        ' Releasing the button restores full opacity, which ends the drag effect started on
        ' mouse-down.
        Me.Opacity = 1
    End Sub

    '-------------------------------------------------------
    'Cette méthode permet de sélectionner un fichier image

    Private Sub btnParcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParcourir.Click

        Dim s As Stream
        Dim maBrowse As OpenFileDialog
        maBrowse = New OpenFileDialog()
        ' FilterIndex is 1-based, so 2 preselects the *.jpg entry of the filter string.
        maBrowse.InitialDirectory = "c:\"
        maBrowse.Filter = "Fichiers images (*.bmp)|*.bmp|(*.jpg)|*.jpg|(*.gif)|*.gif|(*.png)|*.png|Tous les fichiers (*.*)|*.*"
        maBrowse.FilterIndex = 2
        maBrowse.RestoreDirectory = True

        If maBrowse.ShowDialog() = DialogResult.OK Then
            ' The file is opened and closed at once, before its name is used.
            s = maBrowse.OpenFile()
            If Not (s Is Nothing) Then
                s.Close()
            End If

            ' Affichage dans la textbox
            Me.txtCheminImage.Text = maBrowse.FileName
            FichierExist(maBrowse.FileName, False)
        End If

        'On appelle cette procédure afin de déterminer si le bouton modifier doit être Activé
        ActiverBoutonEnregistrerTypeCreature()
    End Sub

    Private Sub btnReduire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReduire.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnAfficherTousTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfficherTousTypes.Click
        AfficherDataTypeCreature()
        BloquerControlesTypeCreature()
    End Sub

End Class
