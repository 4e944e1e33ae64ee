Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the type-of-creature form to the TypeCreature table. It connects, stops unless the
    ''' type Save button is enabled, escapes and fills in defaults in place, builds an INSERT or
    ''' UPDATE according to TypeAction, runs it, then reloads the type grid, locks the fields and
    ''' clears them. The escaping and defaults are written back into the text boxes, so the form
    ''' shows the altered values until the final clear.
    ''' </summary>
    Private Sub btnEnregistrerCreature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrerCreature.Click

        ' Connexion receives the connection string built in frmMain_Load and runs before the
        ' Save-button guard, so it is called even when nothing is saved.
        Connexion(Dalvara)

        ' Comme le bouton Enregistrer des types : nom, énergie vitale, minimums et maximums remplis
        If Not btnEnregistrerTypeCreature.Enabled Then Exit Sub

        'Pour la gestion de guillemets:
        txtTypeCreature.Text = Replace(txtTypeCreature.Text, AP, AP & AP)
        ' The type name, description and image path are later wrapped in AP directly rather than
        ' passed through ValeurNumerique, so any AP inside them is doubled first and the result is
        ' stored back in the boxes.
        txtDescription.Text = Replace(txtDescription.Text, AP, AP & AP)
        ' Assigning txtCheminImage raises its TextChanged handler, which reloads the preview
        ' picture from the escaped text.
        txtCheminImage.Text = Replace(txtCheminImage.Text, AP, AP & AP)

        ' Optional fields left blank get a default before the SQL is built (Trim strips spaces
        ' only): 0 for astral energy, karma and the five Requis values. Vital energy and the
        ' Minimum and Maximum fields get no default, since ActiverBoutonEnregistrerTypeCreature
        ' only enables Save once they are filled.
        If Trim(txtEnergieAstrale.Text) = "" Then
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
        ' Blank Restriction fields default to 20 instead of 0.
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
        ' A blank description is stored as a single space.
        If Trim(txtDescription.Text) = "" Then
            txtDescription.Text = " "
        End If

        Dim strRequete As String

        'Soit c'est un ajout qui va être fait ou une modification
        'qui va être faite, alors on tire profit des variables d'actions
        Select Case TypeAction
            ' Only "Ajout" and "Modification" build a statement. Any other TypeAction, such as
            ' "Consultation" set by a grid click, runs no SQL, yet the reload, lock and clear
            ' below still happen.
            Case "Ajout"

                ' The column list and the VALUES list are positional, with 27 columns and each
                ' value in the same place as its column, so a new column needs its value inserted
                ' at the matching position. Numeric fields go through ValeurNumerique, and
                ' ModificationAutoriseeCreature is written as -1 here and in the UPDATE.
                strRequete = " INSERT INTO  " & _
                        "TypeCreature (LibelleTypeCreature, RequisCourageCreature, " & _
                        "RequisIntelligenceCreature, RequisCharismeCreature, " & _
                        "RequisAdresseCreature, RequisForceCreature, " & _
                        "EnergieVitaleCreature, EnergieAstraleCreature, KarmaCreature, " & _
                        "RestrictionCourageCreature, RestrictionIntelligenceCreature, " & _
                        "RestrictionCharismeCreature, RestrictionAdresseCreature, " & _
                        "RestrictionForceCreature, MinimumCourageCreature, " & _
                        "MinimumIntelligenceCreature, MinimumCharismeCreature, " & _
                        "MinimumAdresseCreature, MinimumForceCreature, " & _
                        "MaximumCourageCreature, MaximumIntelligenceCreature, " & _
                        "MaximumCharismeCreature, MaximumAdresseCreature, " & _
                        "MaximumForceCreature, CheminImageCreature, DescriptionCreature, " & _
                        "ModificationAutoriseeCreature)  " & _
                        "VALUES (" & AP & txtTypeCreature.Text & AP & ", " & _
                        ValeurNumerique(txtRequisCourage.Text) & ", " & _
                        ValeurNumerique(txtRequisIntelligence.Text) & ", " & _
                        ValeurNumerique(txtRequisCharisme.Text) & ", " & _
                        ValeurNumerique(txtRequisAdresse.Text) & ", " & _
                        ValeurNumerique(txtRequisForce.Text) & ", " & _
                        ValeurNumerique(txtEnergieVitale.Text) & ", " & _
                        ValeurNumerique(txtEnergieAstrale.Text) & ", " & _
                        ValeurNumerique(txtKarma.Text) & ", " & _
                        ValeurNumerique(txtRestrictionCourage.Text) & ", " & _
                        ValeurNumerique(txtRestrictionIntelligence.Text) & ", " & _
                        ValeurNumerique(txtRestrictionCharisme.Text) & ", " & _
                        ValeurNumerique(txtRestrictionAdresse.Text) & ", " & _
                        ValeurNumerique(txtRestrictionForce.Text) & ", " & _
                        ValeurNumerique(txtMinimumCourage.Text) & ", " & _
                        ValeurNumerique(txtMinimumIntelligence.Text) & ", " & _
                        ValeurNumerique(txtMinimumCharisme.Text) & ", " & _
                        ValeurNumerique(txtMinimumAdresse.Text) & ", " & _
                        ValeurNumerique(txtMinimumForce.Text) & ", " & _
                        ValeurNumerique(txtMaximumCourage.Text) & ", " & _
                        ValeurNumerique(txtMaximumIntelligence.Text) & ", " & _
                        ValeurNumerique(txtMaximumCharisme.Text) & ", " & _
                        ValeurNumerique(txtMaximumAdresse.Text) & ", " & _
                        ValeurNumerique(txtMaximumForce.Text) & ", " & _
                        AP & txtCheminImage.Text & AP & ", " & _
                        AP & txtDescription.Text & AP & ", " & _
                        "-1)"

                ' AjouteModifLigne receives every INSERT, UPDATE and DELETE built in this file.
                AjouteModifLigne(strRequete)

            ' The UPDATE rewrites every column of the INSERT for the row whose key equals
            ' intIDTypeCreature. This handler never sets that field, so it must already hold the
            ' edited type's ID, and a value matching no row updates nothing.
            Case "Modification"
                strRequete = " UPDATE  " & _
                            "TypeCreature  " & _
                            "SET  " & _
                            "LibelleTypeCreature = " & AP & txtTypeCreature.Text & AP & ", " & _
                            "RequisCourageCreature = " & ValeurNumerique(txtRequisCourage.Text) & ", " & _
                            "RequisIntelligenceCreature = " & ValeurNumerique(txtRequisIntelligence.Text) & ", " & _
                            "RequisCharismeCreature = " & ValeurNumerique(txtRequisCharisme.Text) & ", " & _
                            "RequisAdresseCreature = " & ValeurNumerique(txtRequisAdresse.Text) & ", " & _
                            "RequisForceCreature = " & ValeurNumerique(txtRequisForce.Text) & ", " & _
                            "EnergieVitaleCreature = " & ValeurNumerique(txtEnergieVitale.Text) & ", " & _
                            "EnergieAstraleCreature = " & ValeurNumerique(txtEnergieAstrale.Text) & ", " & _
                            "KarmaCreature = " & ValeurNumerique(txtKarma.Text) & ", " & _
                            "RestrictionCourageCreature = " & ValeurNumerique(txtRestrictionCourage.Text) & ", " & _
                            "RestrictionIntelligenceCreature = " & ValeurNumerique(txtRestrictionIntelligence.Text) & ", " & _
                            "RestrictionCharismeCreature = " & ValeurNumerique(txtRestrictionCharisme.Text) & ", " & _
                            "RestrictionAdresseCreature = " & ValeurNumerique(txtRestrictionAdresse.Text) & ", " & _
                            "RestrictionForceCreature = " & ValeurNumerique(txtRestrictionForce.Text) & ", " & _
                            "MinimumCourageCreature = " & ValeurNumerique(txtMinimumCourage.Text) & ", " & _
                            "MinimumIntelligenceCreature = " & ValeurNumerique(txtMinimumIntelligence.Text) & ", " & _
                            "MinimumCharismeCreature = " & ValeurNumerique(txtMinimumCharisme.Text) & ", " & _
                            "MinimumAdresseCreature = " & ValeurNumerique(txtMinimumAdresse.Text) & ", " & _
                            "MinimumForceCreature = " & ValeurNumerique(txtMinimumForce.Text) & ", " & _
                            "MaximumCourageCreature = " & ValeurNumerique(txtMaximumCourage.Text) & ", " & _
                            "MaximumIntelligenceCreature = " & ValeurNumerique(txtMaximumIntelligence.Text) & ", " & _
                            "MaximumCharismeCreature = " & ValeurNumerique(txtMaximumCharisme.Text) & ", " & _
                            "MaximumAdresseCreature = " & ValeurNumerique(txtMaximumAdresse.Text) & ", " & _
                            "MaximumForceCreature = " & ValeurNumerique(txtMaximumForce.Text) & ", " & _
                            "CheminImageCreature = " & AP & txtCheminImage.Text & AP & ", " & _
                            "DescriptionCreature = " & AP & txtDescription.Text & AP & ", " & _
                            "ModificationAutoriseeCreature = -1  " & _
                            "WHERE  " & _
                            "IDTypeCreature = " & intIDTypeCreature

                AjouteModifLigne(strRequete)

        End Select

        ' Reloading the grid after the write shows the new or changed row.
        AfficherDataTypeCreature()

        ' Locking must come before clearing. Each cleared required field raises TextChanged, and
        ' ActiverBoutonEnregistrerTypeCreature only enables Save while txtTypeCreature is
        ' editable, so locked fields keep Save disabled through the clear.
        BloquerControlesTypeCreature()

        ' The fields then stay locked and empty until DebloquerControlesTypeCreature is called.
        EffacerControlesTypeCreature()

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the TypeCreature row keyed by intIDTypeCreature and
    ''' reloads the type grid. Answering No leaves the database and the grid untouched. The ID is
    ''' only read here, so the type must have been selected beforehand.
    ''' </summary>
    Private Sub SupprimerTypeCreature()

        'On prend une fonction inconnue de visualstudio pour afficher 
        'une boite de dialogue ou l'on dit à l'utilisateur de confirmer 
        'ou non la suppression d'un type de creature
        Dim titre As String
        Dim msg As String
        Dim boutons As MessageBoxButtons
        Dim reponse As DialogResult    'Ici les réponse seront soit 6 pour oui ou 7 pour non
        Dim req_Supp As String

        'On prépare le message à envoyer à l'utilisateur
        msg = "Etes-vous sur de vouloir supprimer ce type de créature ?"

        'On prépare le titre à envoyer à l'utilisateur
        titre = "Confirmation de suppression"

        'On prépare le bouton à envoyer à l'utilisateur
        boutons = MessageBoxButtons.YesNo

        ' Show blocks until the user answers, and only DialogResult.Yes leads to the delete below.
        reponse = Windows.Forms.MessageBox.Show(msg, titre, boutons, MessageBoxIcon.Question)

        'On demande à l'utilisateur de confirmer ou non l'effacement de l'enregistrement
        If reponse = DialogResult.Yes Then

            ' Jet accepts the DELETE * form. The statement removes every row whose IDTypeCreature
            ' equals the current value, and none if no row matches.
            req_Supp = "DELETE * FROM TypeCreature WHERE IDTypeCreature = " & intIDTypeCreature

            AjouteModifLigne(req_Supp)

            'On recharge la grille
            AfficherDataTypeCreature()
        End If

    End Sub

    ''' <summary>
    ''' Same confirmation flow as SupprimerTypeCreature, applied to the Creature table and reloading
    ''' the creature grid. intIDCreature is also written by the character-sheet menu, which takes it
    ''' from the grid's first cell or sets it to 0 when that cell is empty; an ID of 0 only deletes
    ''' a row whose ID is 0.
    ''' </summary>
    Private Sub SupprimerCreature()

        'On prend une fonction inconnue de visualstudio pour afficher 
        'une boite de dialogue ou l'on dit à l'utilisateur de confirmer 
        'ou non la suppression d'une creature
        Dim titre As String
        Dim msg As String
        Dim boutons As MessageBoxButtons
        Dim reponse As DialogResult    'Ici les réponse seront soit 6 pour oui ou 7 pour non
        Dim req_Supp As String

        'On prépare le message à envoyer à l'utilisateur
        msg = "Etes-vous sur de vouloir supprimer cette créature ?"

        'On prépare le titre à envoyer à l'utilisateur
        titre = "Confirmation de suppression"

        'On prépare le bouton à envoyer à l'utilisateur
        boutons = MessageBoxButtons.YesNo

        reponse = Windows.Forms.MessageBox.Show(msg, titre, boutons, MessageBoxIcon.Question)

        'On demande à l'utilisateur de confirmer ou non l'effacement de l'enregistrement
        If reponse = DialogResult.Yes Then

            req_Supp = "DELETE * FROM Creature WHERE IDCreature =" & intIDCreature

            AjouteModifLigne(req_Supp)

            'On recharge la grille
            AfficherDataCreature()
        End If

    End Sub

    ''' <summary>
    ''' Turns a text box value into an SQL literal. Text that parses as a number under the invariant
    ''' culture (leading sign, decimal point, exponent, surrounding spaces) comes back unquoted in
    ''' invariant form, so the decimal separator never depends on the user's locale. Anything else
    ''' comes back delimited by AP, with any inner AP doubled.
    ''' </summary>
    Private Function ValeurNumerique(ByVal texte As String) As String
        Dim valeur As Double
        ' For example, " 12 " gives 12, "-3" gives -3, "1.5" gives 1.5 and "1e3" gives 1000.
        ' "1,5", or a lone "-" that the key filters let through, fails to parse and comes back
        ' quoted.
        If Double.TryParse(texte, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, valeur) Then
            ' The "R" format keeps enough digits for the text to parse back to the same double.
            Return valeur.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return AP & Replace(texte, AP, AP & AP) & AP
    End Function

    ''' <summary>
    ''' Entering the tab reloads the type grid and locks the fields, so an edit left in progress is
    ''' shown read-only with its text kept, not cleared.
    ''' </summary>
    Private Sub TabEXTypeCreature_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabEXTypeCreature.Enter
        'Dans ce TabEX, on va garder l'habitude d'afficher à chaque changement
        'un niveau 

        AfficherDataTypeCreature()

        BloquerControlesTypeCreature()


    End Sub
    ''' <summary>
    ''' Entering the creatures tab reloads the creature grid and locks its fields.
    ''' </summary>
    Private Sub TabEXCreatures_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabEXCreatures.Enter

        AfficherDataCreature()

        BloquerControlesCreature()
        ' The header caption is reset each time the tab is entered.
        lblGrosNom.Text = "Nom - Type de créature - Niveau"

    End Sub
    ''' <summary>
    ''' Each entry into the credits tab reloads the help page from the Aide folder next to the
    ''' executable.
    ''' </summary>
    Private Sub TabEXCredits_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabEXCredits.Enter

        Dim strChemin As String = Application.StartupPath
        ' Application.StartupPath has no trailing separator, hence the leading backslash.
        strChemin = strChemin & "\Aide\aide.html"
        WebBrowser1.Navigate(strChemin)

    End Sub

    ''' <summary>
    ''' Puts the type form into display mode: every type field becomes read-only, browse and Save
    ''' are disabled, and the fields are tinted. Any Save enabled earlier is switched off here.
    ''' </summary>
    Private Sub BloquerControlesTypeCreature()
        'TextBox en bloc
        txtTypeCreature.ReadOnly = True
        txtEnergieVitale.ReadOnly = True
        txtEnergieAstrale.ReadOnly = True
        txtKarma.ReadOnly = True
        txtRequisCourage.ReadOnly = True
        txtRequisIntelligence.ReadOnly = True
        txtRequisCharisme.ReadOnly = True
        txtRequisAdresse.ReadOnly = True
        txtRequisForce.ReadOnly = True
        txtRestrictionCourage.ReadOnly = True
        txtRestrictionIntelligence.ReadOnly = True
        txtRestrictionCharisme.ReadOnly = True
        txtRestrictionAdresse.ReadOnly = True
        txtRestrictionForce.ReadOnly = True
        txtMinimumCourage.ReadOnly = True
        txtMinimumIntelligence.ReadOnly = True
        txtMinimumCharisme.ReadOnly = True
        txtMinimumAdresse.ReadOnly = True
        txtMinimumForce.ReadOnly = True
        txtMaximumCourage.ReadOnly = True
        txtMaximumIntelligence.ReadOnly = True
        txtMaximumCharisme.ReadOnly = True
        txtMaximumAdresse.ReadOnly = True
        txtMaximumForce.ReadOnly = True

        'Bouton parcourir
        btnParcourir.Enabled = False
        'Champ CheminImageCreature
        txtCheminImage.ReadOnly = True

        'Champ DescriptionCreature
        txtDescription.ReadOnly = True

        'Bouton d'enregistrement
        btnEnregistrerTypeCreature.Enabled = False
        ' This is the same opaque colour as the locked creature fields in
        ' BloquerControlesCreature, so both tabs look alike.
        Dim CouleurBloquee = Color.FromArgb(255, 238, 228, 218)


        'TextBox en bloc
        txtTypeCreature.BackColor = CouleurBloquee
        txtEnergieVitale.BackColor = CouleurBloquee
        txtEnergieAstrale.BackColor = CouleurBloquee
        txtKarma.BackColor = CouleurBloquee
        txtRequisCourage.BackColor = CouleurBloquee
        txtRequisIntelligence.BackColor = CouleurBloquee
        txtRequisCharisme.BackColor = CouleurBloquee
        txtRequisAdresse.BackColor = CouleurBloquee
        txtRequisForce.BackColor = CouleurBloquee
        txtRestrictionCourage.BackColor = CouleurBloquee
        txtRestrictionIntelligence.BackColor = CouleurBloquee
        txtRestrictionCharisme.BackColor = CouleurBloquee
        txtRestrictionAdresse.BackColor = CouleurBloquee
        txtRestrictionForce.BackColor = CouleurBloquee
        txtMinimumCourage.BackColor = CouleurBloquee
        txtMinimumIntelligence.BackColor = CouleurBloquee
        txtMinimumCharisme.BackColor = CouleurBloquee
        txtMinimumAdresse.BackColor = CouleurBloquee
        txtMinimumForce.BackColor = CouleurBloquee
        txtMaximumCourage.BackColor = CouleurBloquee
        txtMaximumIntelligence.BackColor = CouleurBloquee
        txtMaximumCharisme.BackColor = CouleurBloquee
        txtMaximumAdresse.BackColor = CouleurBloquee
        txtMaximumForce.BackColor = CouleurBloquee
        'Champ CheminImageCreature
        txtCheminImage.BackColor = CouleurBloquee
        ' The picture preview gets the same tint as the text boxes.
        pctImage.BackColor = CouleurBloquee

        'Champ DescriptionCreature
        txtDescription.BackColor = CouleurBloquee
    End Sub
    ''' <summary>
    ''' Reverses BloquerControlesTypeCreature for the fields, the browse button and the colours, but
    ''' leaves Save alone. Save becomes enabled only when ActiverBoutonEnregistrerTypeCreature next
    ''' runs, on a required field's TextChanged or after browsing, and finds every required field
    ''' filled.
    ''' </summary>
    Private Sub DebloquerControlesTypeCreature()
        'TextBox en débloqués
        txtTypeCreature.ReadOnly = False
        txtEnergieVitale.ReadOnly = False
        txtEnergieAstrale.ReadOnly = False
        txtKarma.ReadOnly = False
        txtRequisCourage.ReadOnly = False
        txtRequisIntelligence.ReadOnly = False
        txtRequisCharisme.ReadOnly = False
        txtRequisAdresse.ReadOnly = False
        txtRequisForce.ReadOnly = False
        txtRestrictionCourage.ReadOnly = False
        txtRestrictionIntelligence.ReadOnly = False
        txtRestrictionCharisme.ReadOnly = False
        txtRestrictionAdresse.ReadOnly = False
        txtRestrictionForce.ReadOnly = False
        txtMinimumCourage.ReadOnly = False
        txtMinimumIntelligence.ReadOnly = False
        txtMinimumCharisme.ReadOnly = False
        txtMinimumAdresse.ReadOnly = False
        txtMinimumForce.ReadOnly = False
        txtMaximumCourage.ReadOnly = False
        txtMaximumIntelligence.ReadOnly = False
        txtMaximumCharisme.ReadOnly = False
        txtMaximumAdresse.ReadOnly = False
        txtMaximumForce.ReadOnly = False

        'Bouton parcourir
        btnParcourir.Enabled = True
        'Champ CheminImageCreature
        txtCheminImage.ReadOnly = False

        'Champ DescriptionCreature
        txtDescription.ReadOnly = False

        ' Editable fields are opaque white.
        Dim CouleurDebloquee = Color.FromArgb(255, 255, 255, 255)


        'TextBox en débloqués
        txtTypeCreature.BackColor = CouleurDebloquee
        txtEnergieVitale.BackColor = CouleurDebloquee
        txtEnergieAstrale.BackColor = CouleurDebloquee
        txtKarma.BackColor = CouleurDebloquee
        txtRequisCourage.BackColor = CouleurDebloquee
        txtRequisIntelligence.BackColor = CouleurDebloquee
        txtRequisCharisme.BackColor = CouleurDebloquee
        txtRequisAdresse.BackColor = CouleurDebloquee
        txtRequisForce.BackColor = CouleurDebloquee
        txtRestrictionCourage.BackColor = CouleurDebloquee
        txtRestrictionIntelligence.BackColor = CouleurDebloquee
        txtRestrictionCharisme.BackColor = CouleurDebloquee
        txtRestrictionAdresse.BackColor = CouleurDebloquee
        txtRestrictionForce.BackColor = CouleurDebloquee
        txtMinimumCourage.BackColor = CouleurDebloquee
        txtMinimumIntelligence.BackColor = CouleurDebloquee
        txtMinimumCharisme.BackColor = CouleurDebloquee
        txtMinimumAdresse.BackColor = CouleurDebloquee
        txtMinimumForce.BackColor = CouleurDebloquee
        txtMaximumCourage.BackColor = CouleurDebloquee
        txtMaximumIntelligence.BackColor = CouleurDebloquee
        txtMaximumCharisme.BackColor = CouleurDebloquee
        txtMaximumAdresse.BackColor = CouleurDebloquee
        txtMaximumForce.BackColor = CouleurDebloquee
        'Champ CheminImageCreature
        txtCheminImage.BackColor = CouleurDebloquee
        pctImage.BackColor = CouleurDebloquee

        'Champ DescriptionCreature
        txtDescription.BackColor = CouleurDebloquee
    End Sub
    ''' <summary>
    ''' Empties every type field but leaves the read-only state and the colours unchanged. Each
    ''' cleared required field raises TextChanged and re-runs the Save check. txtCheminImage ends up
    ''' holding a single space through its own handler, and the preview picture is removed.
    ''' </summary>
    Private Sub EffacerControlesTypeCreature()

        'TextBox en bloc
        txtTypeCreature.Text = ""
        txtEnergieVitale.Text = ""
        txtEnergieAstrale.Text = ""
        txtKarma.Text = ""
        txtRequisCourage.Text = ""
        txtRequisIntelligence.Text = ""
        txtRequisCharisme.Text = ""
        txtRequisAdresse.Text = ""
        txtRequisForce.Text = ""
        txtRestrictionCourage.Text = ""
        txtRestrictionIntelligence.Text = ""
        txtRestrictionCharisme.Text = ""
        txtRestrictionAdresse.Text = ""
        txtRestrictionForce.Text = ""
        txtMinimumCourage.Text = ""
        txtMinimumIntelligence.Text = ""
        txtMinimumCharisme.Text = ""
        txtMinimumAdresse.Text = ""
        txtMinimumForce.Text = ""
        txtMaximumCourage.Text = ""
        txtMaximumIntelligence.Text = ""
        txtMaximumCharisme.Text = ""
        txtMaximumAdresse.Text = ""
        txtMaximumForce.Text = ""

        'Champ CheminImageCreature
        txtCheminImage.Text = ""
        'Champ DescriptionCreature
        txtDescription.Text = ""
    End Sub

End Class
