''' <summary>
''' Creates a creature of type intIDTypeCreature. The type's energies and karma are loaded at Load,
''' then the new row is inserted on click.
''' </summary>
Public Class frmNaissanceCreature

    Private Sub frmNaissanceCreature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' At level 1 the level box is filled with 1 and locked, so VerifierNonVide already sees it
        ' as filled.
        If NiveauCreature = 1 Then
            Me.txtNiveau.Text = 1
            Me.txtNiveau.ReadOnly = True
            Me.txtNiveau.BackColor = Color.FromArgb(255, 238, 228, 218)
        End If

        ' Remplissage de la liste des sexes
        Me.lstSexe.Items.Add("Femme")
        Me.lstSexe.Items.Add("Homme")
        ' The button stays disabled until VerifierNonVide finds the name, sex and level all
        ' non-blank.
        Me.btnNaissance.Enabled = False

        ' Remplissage du type de créature
        SelectionTypeCreature()

    End Sub

    'Bouton Donner naissance disponible ssi tous les champs remplis
    Private Sub VerifierNonVide()

        ' Trim retourne une chaine de caractere dont les espace en debut et fin de chaine sont supprimes
        If Trim(txtNom.Text) <> "" And Trim(lstSexe.Text) <> "" And Trim(txtNiveau.Text) <> "" Then
            Me.btnNaissance.Enabled = True
        Else
            Me.btnNaissance.Enabled = False
        End If

    End Sub

    Public Sub SelectionTypeCreature()

        Dim objDS As New DataSet
        Dim daTC As OleDb.OleDbDataAdapter

        ' If no TypeCreature row has this ID, Rows(0) below throws.
        Dim strSQL As String = "SELECT * FROM TypeCreature WHERE IDTypeCreature = " & intIDTypeCreature
        daTC = New OleDb.OleDbDataAdapter(strSQL, Dalvara)
        daTC.Fill(objDS, "TypeCreature")
        Dim dr As DataRow = objDS.Tables("TypeCreature").Rows(0)
        Me.lblTypeCreature.Text = dr.Item("LibelleTypeCreature")
        ' These shared values are used by the INSERT in btnNaissance_Click, so this must run
        ' before the click.
        intEnergieVitale = dr.Item("EnergieVitaleCreature")
        intEnergieAstrale = dr.Item("EnergieAstraleCreature")
        intKarma = dr.Item("KarmaCreature")

        'Nettoyage memoire
        daTC = Nothing
        dr = Nothing

    End Sub

    Private Sub btnNaissance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaissance.Click

        'Insertion nouveau heros dans la table Creature
        incFonctionsAdo.Connexion(Dalvara)

        ' Only Nom, Sexe and Niveau are ? parameters; the other values are joined into the text.
        ' + binds tighter than &, so Endurance is a sum: 20 vital energy + 12 force gives 32.
        Dim rq As String = " INSERT INTO  Creature (Nom, Sexe, " & _
        "IDTypeCreature, Courage, Intelligence, Charisme, Adresse, Force, EnergieVitale, EnergieAstrale, Karma, PointsAventure, Fortune, Attaque, Parade, " & _
        "PoidsPortable, Niveau, PortraitBlason, Vitesse, Endurance, ClasseMonstre, Description) " & _
        " VALUES (?, ?, " & _
        intIDTypeCreature & ", " & intCourage & ", " & intIntelligence & ", " & intCharisme & ", " & _
        intAdresse & ", " & intForce & ", " & intEnergieVitale & ", " & intEnergieAstrale & ", " & intKarma & _
        ", 0, " & intFortune & ", " & intAttaque & ", " & intParade & ", " & _
        intPoidsPortable & ", ?, """", 0, " & intEnergieVitale + intForce & ", 0, "" "")"

        ' OleDb binds by position, so the name, the sex and the level must come in the order of the
        ' three ?.
        AjouteModifLigne(rq, txtNom.Text, lstSexe.Text, txtNiveau.Text)

        frmMain.TabEXTypeCreature.Select()
        Me.Close()

    End Sub

    Private Sub txtNiveau_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNiveau.KeyPress

        ' Only characters IsNumeric accepts and backspace get through.
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = ControlChars.Back Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub txtNiveau_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNiveau.TextChanged
        Call VerifierNonVide()
    End Sub

    Private Sub txtNom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged
        Call VerifierNonVide()
    End Sub

    ''' <summary>
    ''' Both handlers of the list re-check, so either event is enough to update the button.
    ''' </summary>
    Private Sub lstSexe_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSexe.SelectedValueChanged
        Call VerifierNonVide()
    End Sub

    Private Sub lstSexe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSexe.TextChanged
        Call VerifierNonVide()
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub btnReduire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReduire.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
