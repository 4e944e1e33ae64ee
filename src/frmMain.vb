Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' _______________________  Consulter type créature  ________________________
    Private Sub AfficherTypeCreature()
        'Affiche toutes les informations sur le type créature
        Dim objDataTypeCreature As DataRow
        Dim objDataSet As New DataSet
        Dim intNoCellule As Integer 'stocke le no de cellule

        ' CurrentCellAddress.Y is the row index of the grid's current cell, and column 0 holds the
        ' Id because every list query selects IDTypeCreature first; this relies on a current cell
        ' existing, which is the case when it is called from the CellClick handler after a click.
        intNoCellule = DataTypeCreature.CurrentCellAddress.Y 'Renvoie un objet Point, ligne 1 à 12 ds argument TypeCreature.Rows()
        Dim objCellule As System.Windows.Forms.DataGridViewCell = DataTypeCreature(0, intNoCellule) 'conserve le no de colonne et de ligne de la case qui est cliquée pour connaitre l'Id du type créature

        ' RemplirDatagrid turns off the new-row line, so a DBNull Id here means the row carries no
        ' Id at all; the Else branch then resets the selection.
        If Not (objCellule.Value Is DBNull.Value) Then 'S'il n'y a pas le vide total
            'Ecrémage datagrid type créature
            intIDTypeCreature = Convert.ToInt32(objCellule.Value)
            'Requete sql
            Dim strRequetteSql As String = "SELECT * FROM TypeCreature WHERE IDTypeCreature = " & intIDTypeCreature
            ' The adapter runs on the shared Dalvara connection; Fill opens it if it is closed and
            ' closes it again afterwards.
            Dim objOleDbDataAdapter As New OleDb.OleDbDataAdapter(strRequetteSql, Dalvara)
            objOleDbDataAdapter.Fill(objDataSet, "TypeCreature")
            ' Rows(0) expects the query to return the row whose Id was just read from the grid;
            ' with no row this index throws.
            objDataTypeCreature = objDataSet.Tables("TypeCreature").Rows(0) 'cet objet ligne de table contient les données

            'Remplissage des champs txt
            txtTypeCreature.Text = objDataTypeCreature("LibelleTypeCreature")
            ' Vital energy is shown as stored, even when 0, because the save routine does not
            ' default it and requires it to be numeric.
            txtEnergieVitale.Text = objDataTypeCreature("EnergieVitaleCreature")
            ' A zero is shown as an empty box; the save routine turns an empty box back into 0, so
            ' an unchanged field round-trips, e.g. Karma 0 → "" → 0.
            txtEnergieAstrale.Text = IIf(objDataTypeCreature("EnergieAstraleCreature") = 0, "", objDataTypeCreature("EnergieAstraleCreature"))
            txtKarma.Text = IIf(objDataTypeCreature("KarmaCreature") = 0, "", objDataTypeCreature("KarmaCreature"))

            ' Requirements use the same rule: a blank box means 0, the value the save routine
            ' writes back for blanks.
            txtRequisCourage.Text = IIf(objDataTypeCreature("RequisCourageCreature") = 0, "", objDataTypeCreature("RequisCourageCreature"))
            txtRequisIntelligence.Text = IIf(objDataTypeCreature("RequisIntelligenceCreature") = 0, "", objDataTypeCreature("RequisIntelligenceCreature"))
            txtRequisCharisme.Text = IIf(objDataTypeCreature("RequisCharismeCreature") = 0, "", objDataTypeCreature("RequisCharismeCreature"))
            txtRequisAdresse.Text = IIf(objDataTypeCreature("RequisAdresseCreature") = 0, "", objDataTypeCreature("RequisAdresseCreature"))
            txtRequisForce.Text = IIf(objDataTypeCreature("RequisForceCreature") = 0, "", objDataTypeCreature("RequisForceCreature"))

            ' For restrictions the blank value is 20, not 0: a stored 20 is shown empty and an
            ' empty box is saved as 20, matching the defaults in btnEnregistrerTypeCreature_Click.
            txtRestrictionCourage.Text = IIf(objDataTypeCreature("RestrictionCourageCreature") = 20, "", objDataTypeCreature("RestrictionCourageCreature"))
            txtRestrictionIntelligence.Text = IIf(objDataTypeCreature("RestrictionIntelligenceCreature") = 20, "", objDataTypeCreature("RestrictionIntelligenceCreature"))
            txtRestrictionCharisme.Text = IIf(objDataTypeCreature("RestrictionCharismeCreature") = 20, "", objDataTypeCreature("RestrictionCharismeCreature"))
            txtRestrictionAdresse.Text = IIf(objDataTypeCreature("RestrictionAdresseCreature") = 20, "", objDataTypeCreature("RestrictionAdresseCreature"))
            txtRestrictionForce.Text = IIf(objDataTypeCreature("RestrictionForceCreature") = 20, "", objDataTypeCreature("RestrictionForceCreature"))

            ' Minimum and maximum notes are never blanked, since the save routine checks them as
            ' numbers without supplying defaults.
            txtMinimumCourage.Text = objDataTypeCreature("MinimumCourageCreature")
            txtMinimumIntelligence.Text = objDataTypeCreature("MinimumIntelligenceCreature")
            txtMinimumCharisme.Text = objDataTypeCreature("MinimumCharismeCreature")
            txtMinimumAdresse.Text = objDataTypeCreature("MinimumAdresseCreature")
            txtMinimumForce.Text = objDataTypeCreature("MinimumForceCreature")

            txtMaximumCourage.Text = objDataTypeCreature("MaximumCourageCreature")
            txtMaximumIntelligence.Text = objDataTypeCreature("MaximumIntelligenceCreature")
            txtMaximumCharisme.Text = objDataTypeCreature("MaximumCharismeCreature")
            txtMaximumAdresse.Text = objDataTypeCreature("MaximumAdresseCreature")
            txtMaximumForce.Text = objDataTypeCreature("MaximumForceCreature")

            ' The Officiel column value is converted to Boolean for the check box.
            chkOfficiel.Checked = objDataTypeCreature("Officiel")
            ' Optional text columns may be DBNull; these lines test for DBNull and show an empty
            ' string instead.
            txtCheminImage.Text = IIf(objDataTypeCreature("CheminImageCreature") Is DBNull.Value, "", objDataTypeCreature("CheminImageCreature"))
            txtDescription.Text = IIf(objDataTypeCreature("DescriptionCreature") Is DBNull.Value, "", objDataTypeCreature("DescriptionCreature"))

            ' TypeAction is read here, so callers must set it before calling; "Consultation" locks
            ' the controls, "Modification" unlocks them, and any other value leaves their state
            ' unchanged.
            Select Case TypeAction
                Case "Consultation"
                    BloquerControlesTypeCreature()
                Case "Modification"
                    DebloquerControlesTypeCreature()
            End Select

            ' These assignments only drop the local references; the data set goes out of scope at
            ' End Sub.
            objOleDbDataAdapter = Nothing
            objDataTypeCreature = Nothing

        Else
            ' An Id of 0 is what the Modifier, Supprimer and Naissance menu handlers test for, so
            ' they show their "select a type" message instead of acting.
            intIDTypeCreature = 0
        End If

    End Sub

    ' _______________________  Consulter créature  ________________________
    Private Sub AfficherCreature()
        'Affiche toutes les informations sur la créature
        Dim objDataCreature As DataRow
        Dim objDataSet As New DataSet
        Dim intNoCellule As Integer 'stocke le no de cellule

        ' Same pattern as the type grid: row of the current cell, column 0 for the Id selected by
        ' AfficherDataCreature.
        intNoCellule = DataCreature.CurrentCellAddress.Y
        Dim objCellule As System.Windows.Forms.DataGridViewCell = DataCreature(0, intNoCellule) 'conserve le no de colonne et de ligne de la case qui est cliquée pour connaitre l'Id de la créature

        ' A DBNull Id resets intIDCreature to 0 in the Else branch, which blocks the creature menu
        ' handlers.
        If Not (objCellule.Value Is DBNull.Value) Then 'S'il n'y a pas le vide total
            intIDCreature = Convert.ToInt32(objCellule.Value)
            'Requete sql
            Dim strRequetteSql As String = "SELECT * FROM Creature INNER JOIN TypeCreature ON Creature.IDTypeCreature = TypeCreature.IDTypeCreature  WHERE  IDCreature = " & intIDCreature
            ' The INNER JOIN only returns a row when the creature's IDTypeCreature exists in
            ' TypeCreature, and Rows(0) below depends on that row being present.
            Dim objOleDbDataAdapter As New OleDb.OleDbDataAdapter(strRequetteSql, Dalvara)
            objOleDbDataAdapter.Fill(objDataSet, "Creature")
            objDataCreature = objDataSet.Tables("Creature").Rows(0) 'cet objet ligne de table contient les données

            'Remplissage des champs txt
            lblGrosNom.Text = objDataCreature("Nom") & " - " & objDataCreature("LibelleTypeCreature") & " - Niveau " & objDataCreature("Niveau")
            ' Name, sex and type label are always filled in; the type label comes from the joined
            ' TypeCreature row.
            txtNomCreature.Text = objDataCreature("Nom")
            txtSexeCreature.Text = objDataCreature("Sexe")
            txtTypeCreatureCreature.Text = objDataCreature("LibelleTypeCreature")
            ' Unlike the type form, vital energy is also blanked here when it is 0.
            txtEnergieVitaleCreature.Text = IIf(objDataCreature("EnergieVitaleCreature") = 0, "", objDataCreature("EnergieVitaleCreature"))
            txtEnergieAstraleCreature.Text = IIf(objDataCreature("EnergieAstraleCreature") = 0, "", objDataCreature("EnergieAstraleCreature"))
            txtKarmaCreature.Text = IIf(objDataCreature("KarmaCreature") = 0, "", objDataCreature("KarmaCreature"))
            txtFortuneCreature.Text = IIf(objDataCreature("Fortune") = 0, "", objDataCreature("Fortune"))

            ' Characteristics and combat values use the same zero-as-blank display.
            txtCourageCreature.Text = IIf(objDataCreature("Courage") = 0, "", objDataCreature("Courage"))
            txtIntelligenceCreature.Text = IIf(objDataCreature("Intelligence") = 0, "", objDataCreature("Intelligence"))
            txtCharismeCreature.Text = IIf(objDataCreature("Charisme") = 0, "", objDataCreature("Charisme"))
            txtAdresseCreature.Text = IIf(objDataCreature("Adresse") = 0, "", objDataCreature("Adresse"))
            txtForceCreature.Text = IIf(objDataCreature("Force") = 0, "", objDataCreature("Force"))
            txtAttaqueCreature.Text = IIf(objDataCreature("Attaque") = 0, "", objDataCreature("Attaque"))
            txtParadeCreature.Text = IIf(objDataCreature("Parade") = 0, "", objDataCreature("Parade"))

            ' Level, adventure points, weight, speed, endurance and class are shown as stored,
            ' including zeros.
            txtNiveauCreature.Text = objDataCreature("Niveau")
            txtPointsAventureCreature.Text = objDataCreature("PointsAventure")
            txtPoidsPortableCreature.Text = objDataCreature("PoidsPortable")
            txtVitesseCreature.Text = objDataCreature("Vitesse")
            txtEnduranceCreature.Text = objDataCreature("Endurance")
            txtClasseMonstreCreature.Text = objDataCreature("ClasseMonstre")

            ' PortraitBlason and Description may be DBNull and are shown as empty text.
            txtCheminImageCreature.Text = IIf(objDataCreature("PortraitBlason") Is DBNull.Value, "", objDataCreature("PortraitBlason"))
            txtDescriptionCreature.Text = IIf(objDataCreature("Description") Is DBNull.Value, "", objDataCreature("Description"))

            ' As for types, the caller's TypeAction decides whether the creature controls end up
            ' locked or unlocked.
            Select Case TypeAction
                Case "Consultation"
                    BloquerControlesCreature()
                Case "Modification"
                    DebloquerControlesCreature()
            End Select

            objOleDbDataAdapter = Nothing
            objDataCreature = Nothing

        Else
            ' Resets the selection so Supprimer refuses to act without a valid creature.
            intIDCreature = 0
        End If

    End Sub

    ' _______________________  Lister types créature et créatures  ________________________
    Private Sub AfficherDataTypeCreature()
        'Affiche tous les types créature dans le datagrid, l'Id en colonne 0
        Dim objOleDbDataAdapter As New OleDb.OleDbDataAdapter("SELECT IDTypeCreature, LibelleTypeCreature FROM TypeCreature", Dalvara)
        ' The Id comes first in the SELECT so that column 0 of the grid is the Id read by
        ' AfficherTypeCreature.
        RemplirDatagrid(DataTypeCreature, objOleDbDataAdapter)
    End Sub

    ''' <summary>
    ''' Lists only the types whose bounds contain each of the five current notes; BETWEEN is
    ''' inclusive, so with Courage 12 a type with RequisCourage 11 and RestrictionCourage 20 passes,
    ''' one with RequisCourage 13 does not.
    ''' </summary>
    Private Sub AfficherDataTypeCreatureNiv1()
        'Affiche les types créature que le héros tiré peut prendre : chaque note entre Requis et Restriction
        Dim objOleDbDataAdapter As New OleDb.OleDbDataAdapter("SELECT IDTypeCreature, LibelleTypeCreature FROM TypeCreature" & _
            " WHERE ? BETWEEN RequisCourageCreature AND RestrictionCourageCreature" & _
            " AND ? BETWEEN RequisIntelligenceCreature AND RestrictionIntelligenceCreature" & _
            " AND ? BETWEEN RequisCharismeCreature AND RestrictionCharismeCreature" & _
            " AND ? BETWEEN RequisAdresseCreature AND RestrictionAdresseCreature" & _
            " AND ? BETWEEN RequisForceCreature AND RestrictionForceCreature", Dalvara)
        ' OleDb parameters are positional, so the values must be added in the same order as the ?
        ' markers: courage, intelligence, charisma, adresse, force.
        For Each intNote As Integer In New Integer() {intCourage, intIntelligence, intCharisme, intAdresse, intForce}
            objOleDbDataAdapter.SelectCommand.Parameters.AddWithValue("?", intNote)
        Next
        ' Fills the same DataTypeCreature grid as the full list, so this filtered list replaces
        ' whatever was shown before.
        RemplirDatagrid(DataTypeCreature, objOleDbDataAdapter)
    End Sub

    Private Sub AfficherDataCreature()
        'Affiche toutes les créatures dans le datagrid, l'Id en colonne 0
        Dim objOleDbDataAdapter As New OleDb.OleDbDataAdapter("SELECT IDCreature, Nom FROM Creature", Dalvara)
        ' As for types, the Id is selected first so it lands in column 0 for AfficherCreature.
        RemplirDatagrid(DataCreature, objOleDbDataAdapter)
    End Sub

    Private Sub RemplirDatagrid(ByVal objDatagrid As DataGridView, ByVal objOleDbDataAdapter As OleDb.OleDbDataAdapter)
        ' A new DataSet is built on every call and its "Liste" table becomes the grid's
        ' DataSource, replacing the previous binding instead of merging into it.
        Dim objDataSet As New DataSet
        objOleDbDataAdapter.Fill(objDataSet, "Liste")
        'Liste en lecture seule : pas de ligne vide d'ajout, que Mono laisse cliquer sans Id
        objDatagrid.AllowUserToAddRows = False
        objDatagrid.DataSource = objDataSet.Tables("Liste")
    End Sub

    ''' <summary>
    ''' The row is taken from the grid's current cell inside AfficherTypeCreature, not from
    ''' e.RowIndex; setting TypeAction first makes that routine lock the controls.
    ''' </summary>
    Private Sub DataTypeCreature_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTypeCreature.CellClick
        TypeAction = "Consultation"
        AfficherTypeCreature()
    End Sub

    ' Clique sur menu contextuel Ajouter type créature
    Private Sub mnuContextAjouterTypeCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextAjouterTypeCreature.Click
        ' Adding starts from empty, unlocked controls; intIDTypeCreature keeps its old value, but
        ' the INSERT branch of the save routine does not use it.
        TypeAction = "Ajout"
        EffacerControlesTypeCreature()
        DebloquerControlesTypeCreature()
    End Sub

    ' Clique sur menu contextuel Modifier type créature
    Private Sub mnuContextModifierTypeCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextModifierTypeCreature.Click
        ' TypeAction must be set before AfficherTypeCreature, whose Select Case reads it to unlock
        ' the controls.
        TypeAction = "Modification"
        ' intIDTypeCreature is above 0 only after a grid row with a real Id has been displayed.
        If intIDTypeCreature > 0 Then
            AfficherTypeCreature()
            ActiverBoutonEnregistrerTypeCreature()
        Else
            MsgBox("Veuillez sélectionner un type de créature.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ' Clique sur menu contextuel Supprimer type créature
    Private Sub mnuContextSupprimerTypeCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextSupprimerTypeCreature.Click
        ' Deletion acts on the type last displayed, as recorded in intIDTypeCreature.
        If intIDTypeCreature > 0 Then
            SupprimerTypeCreature()
        Else
            MsgBox("Veuillez sélectionner un type de créature.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ' Clique sur menu contextuel Naissance créature
    Private Sub mnuContextNaissanceCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextNaissanceCreature.Click
        ' Opens the birth form only once a type is selected; the selected type is held in
        ' intIDTypeCreature.
        If intIDTypeCreature > 0 Then
            frmNaissanceCreature.Show()
        Else
            MsgBox("Veuillez sélectionner un type de créature.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ' _____________________________ Créature  _______________________________
    ' Clique sur menu contextuel Modifier créature
    Private Sub mnuContextModifierCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' As for types, Modification is set first so AfficherCreature unlocks the creature
        ' controls.
        TypeAction = "Modification"
        If intIDCreature > 0 Then
            AfficherCreature()
        Else
            MsgBox("Veuillez sélectionner une créature.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ' Clique sur menu contextuel Supprimer créature
    Private Sub mnuContextSupprimerCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextSupprimerCreature.Click
        ' Deletion acts on the creature last displayed, as recorded in intIDCreature.
        If intIDCreature > 0 Then
            SupprimerCreature()
        Else
            MsgBox("Veuillez sélectionner une créature.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ' _____________________________________________________________________  Type créature  _________________________________________________________________________
    Private Sub btnEnregistrerTypeCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrerTypeCreature.Click

        'Affectation des variables
        Dim strRequetteSql As String
        Connexion(Dalvara) 'Procédure dans incFonctionsAdo

        ' Optional fields left blank are given their defaults before the numeric check, so blanks
        ' pass it; the zeros mirror the blanking done in AfficherTypeCreature.
        If Trim(txtEnergieAstrale.Text) = "" Then
            ' The integer is converted to the text "0" on assignment.
            txtEnergieAstrale.Text = 0
        End If
        If Trim(txtKarma.Text) = "" Then
            txtKarma.Text = 0
        End If
        If Trim(txtRequisCourage.Text) = "" Then
            txtRequisCourage.Text = 0
        End If
        If Trim(txtRequisIntelligence.Text) = "" Then
            txtRequisIntelligence.Text = 0
        End If
        If Trim(txtRequisCharisme.Text) = "" Then
            txtRequisCharisme.Text = 0
        End If
        If Trim(txtRequisAdresse.Text) = "" Then
            txtRequisAdresse.Text = 0
        End If
        If Trim(txtRequisForce.Text) = "" Then
            txtRequisForce.Text = 0
        End If

        ' Blank restrictions get 20, the same value AfficherTypeCreature hides, so the range
        ' filter in AfficherDataTypeCreatureNiv1 accepts any note from the requirement up to 20.
        If Trim(txtRestrictionCourage.Text) = "" Then
            txtRestrictionCourage.Text = 20
        End If
        If Trim(txtRestrictionIntelligence.Text) = "" Then
            txtRestrictionIntelligence.Text = 20
        End If
        If Trim(txtRestrictionCharisme.Text) = "" Then
            txtRestrictionCharisme.Text = 20
        End If
        If Trim(txtRestrictionAdresse.Text) = "" Then
            txtRestrictionAdresse.Text = 20
        End If
        If Trim(txtRestrictionForce.Text) = "" Then
            txtRestrictionForce.Text = 20
        End If

        ' An empty description is stored as a single space.
        If Trim(txtDescription.Text) = "" Then
            txtDescription.Text = " "
        End If

        'Contrôle des champs numériques avant leur insertion dans la requête
        For Each objTexte As TextBox In New TextBox() {txtEnergieVitale, txtEnergieAstrale, txtKarma, _
                txtRequisCourage, txtRequisIntelligence, txtRequisCharisme, txtRequisAdresse, txtRequisForce, _
                txtRestrictionCourage, txtRestrictionIntelligence, txtRestrictionCharisme, txtRestrictionAdresse, txtRestrictionForce, _
                txtMinimumCourage, txtMinimumIntelligence, txtMinimumCharisme, txtMinimumAdresse, txtMinimumForce, _
                txtMaximumCourage, txtMaximumIntelligence, txtMaximumCharisme, txtMaximumAdresse, txtMaximumForce}
            ' Vital energy, minimums and maximums get no default, so leaving one blank stops the
            ' save here; the defaults already written into the other boxes stay visible.
            If Not IsNumeric(objTexte.Text) Then
                MsgBox("Veuillez saisir des valeurs numériques.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next

        'Remplacement du guillemet par deux guillemets pour permettre l'enregistrement dans la BD
        txtTypeCreature.Text = Replace(txtTypeCreature.Text, """", """""")
        txtDescription.Text = Replace(txtDescription.Text, """", """""")
        txtCheminImage.Text = Replace(txtCheminImage.Text, """", """""")

        ' With TypeAction "Consultation" neither case matches, so nothing is written, but the grid
        ' is still refreshed and the controls are cleared.
        Select Case TypeAction

            ' The check box is concatenated as its Boolean text, and ModificationAutoriseeCreature
            ' is always written as -1, as in the UPDATE branch.
            Case "Ajout"
                'Insertion ligne
                strRequetteSql = " INSERT INTO  TypeCreature (LibelleTypeCreature, Officiel, RequisCourageCreature, RequisIntelligenceCreature," & _
                " RequisCharismeCreature, RequisAdresseCreature, RequisForceCreature, EnergieVitaleCreature, EnergieAstraleCreature, KarmaCreature," & _
                " RestrictionCourageCreature, RestrictionIntelligenceCreature, RestrictionCharismeCreature, RestrictionAdresseCreature, RestrictionForceCreature," & _
                " MinimumCourageCreature, MinimumIntelligenceCreature, MinimumCharismeCreature, MinimumAdresseCreature, MinimumForceCreature," & _
                " MaximumCourageCreature, MaximumIntelligenceCreature, MaximumCharismeCreature, MaximumAdresseCreature, MaximumForceCreature," & _
                " CheminImageCreature, DescriptionCreature, ModificationAutoriseeCreature) " & _
                " VALUES (""" & txtTypeCreature.Text & """, " & chkOfficiel.Checked & ", " & txtRequisCourage.Text & ", " & txtRequisIntelligence.Text & "," & _
                " " & txtRequisCharisme.Text & ", " & txtRequisAdresse.Text & ", " & txtRequisForce.Text & ", " & txtEnergieVitale.Text & ", " & txtEnergieAstrale.Text & ", " & txtKarma.Text & "," & _
                " " & txtRestrictionCourage.Text & ", " & txtRestrictionIntelligence.Text & ", " & txtRestrictionCharisme.Text & ", " & txtRestrictionAdresse.Text & ", " & txtRestrictionForce.Text & "," & _
                " " & txtMinimumCourage.Text & ", " & txtMinimumIntelligence.Text & ", " & txtMinimumCharisme.Text & ", " & txtMinimumAdresse.Text & ", " & txtMinimumForce.Text & "," & _
                " " & txtMaximumCourage.Text & ", " & txtMaximumIntelligence.Text & ", " & txtMaximumCharisme.Text & ", " & txtMaximumAdresse.Text & ", " & txtMaximumForce.Text & "," & _
                " """ & txtCheminImage.Text & """, """ & txtDescription.Text & """, -1)"

                AjouteModifLigne(strRequetteSql)

            ' The UPDATE targets intIDTypeCreature, which was set when the type was displayed by
            ' the Modifier menu handler.
            Case "Modification"

                'Update
                strRequetteSql = " UPDATE  TypeCreature  SET  LibelleTypeCreature = """ & txtTypeCreature.Text & """, Officiel = " & chkOfficiel.Checked & ", RequisCourageCreature = " & txtRequisCourage.Text & "," & _
                " RequisIntelligenceCreature = " & txtRequisIntelligence.Text & ", RequisCharismeCreature = " & txtRequisCharisme.Text & ", RequisAdresseCreature = " & txtRequisAdresse.Text & "," & _
                " RequisForceCreature = " & txtRequisForce.Text & ", EnergieVitaleCreature = " & txtEnergieVitale.Text & ", EnergieAstraleCreature = " & txtEnergieAstrale.Text & ", KarmaCreature = " & txtKarma.Text & "," & _
                " RestrictionCourageCreature = " & txtRestrictionCourage.Text & ", RestrictionIntelligenceCreature = " & txtRestrictionIntelligence.Text & ", RestrictionCharismeCreature = " & txtRestrictionCharisme.Text & "," & _
                " RestrictionAdresseCreature = " & txtRestrictionAdresse.Text & ", RestrictionForceCreature = " & txtRestrictionForce.Text & "," & _
                " MinimumCourageCreature = " & txtMinimumCourage.Text & ", MinimumIntelligenceCreature = " & txtMinimumIntelligence.Text & ", MinimumCharismeCreature = " & txtMinimumCharisme.Text & "," & _
                " MinimumAdresseCreature = " & txtMinimumAdresse.Text & ", MinimumForceCreature = " & txtMinimumForce.Text & "," & _
                " MaximumCourageCreature = " & txtMaximumCourage.Text & ", MaximumIntelligenceCreature = " & txtMaximumIntelligence.Text & ", MaximumCharismeCreature = " & txtMaximumCharisme.Text & "," & _
                " MaximumAdresseCreature = " & txtMaximumAdresse.Text & ", MaximumForceCreature = " & txtMaximumForce.Text & "," & _
                " CheminImageCreature = """ & txtCheminImage.Text & """, DescriptionCreature = """ & txtDescription.Text & _
                """, ModificationAutoriseeCreature = -1  WHERE  IDTypeCreature = " & intIDTypeCreature

                AjouteModifLigne(strRequetteSql)

        End Select

        ' Reloads the full list, which also replaces a list filtered by
        ' AfficherDataTypeCreatureNiv1.
        AfficherDataTypeCreature() 'Actualisation du datagrid avec les nouvelles infos
        ' Locks the controls and then empties them, leaving the form in its neutral state after
        ' saving.
        BloquerControlesTypeCreature()
        EffacerControlesTypeCreature()
    End Sub
End Class
