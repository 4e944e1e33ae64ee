' Drives the creature screens of the main form. It locks and unlocks the creature fields and
' filters keystrokes in the numeric creature-type boxes. It also enables the creature-type save
' button once the required boxes are filled, previews an image from a typed path, and rolls random
' starting scores for a new hero. Every TextChanged handler in the required set funnels into
' ActiverBoutonEnregistrerTypeCreature, which recomputes the button state from scratch each time.
' btnCreerHeros_Click resets the shared creation variables and calls TirerNotesAleatoires, which
' writes the rolled scores into those variables, before it calls AfficherDataTypeCreatureNiv1.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Creature"
#Region "Methodes"
#Region "Onglet Naissance"

#Region "Rendre inactif"

    ''' <summary>
    ''' Puts the creature tab into view-only mode: every stat box, the image path and the
    ''' description become read-only, and the browse and save buttons are disabled. Colours are
    ''' changed only here; DebloquerControlesCreature toggles ReadOnly and Enabled but sets no
    ''' BackColor.
    ''' </summary>
    Private Sub BloquerControlesCreature()

        txtNomCreature.ReadOnly = True
        txtSexeCreature.ReadOnly = True
        txtTypeCreatureCreature.ReadOnly = True
        txtEnergieVitaleCreature.ReadOnly = True
        txtEnergieAstraleCreature.ReadOnly = True
        txtKarmaCreature.ReadOnly = True
        txtFortuneCreature.ReadOnly = True
        txtCourageCreature.ReadOnly = True
        txtIntelligenceCreature.ReadOnly = True
        txtCharismeCreature.ReadOnly = True
        txtAdresseCreature.ReadOnly = True
        txtForceCreature.ReadOnly = True
        txtAttaqueCreature.ReadOnly = True
        txtParadeCreature.ReadOnly = True
        txtNiveauCreature.ReadOnly = True
        txtPointsAventureCreature.ReadOnly = True
        txtPoidsPortableCreature.ReadOnly = True
        txtVitesseCreature.ReadOnly = True
        txtEnduranceCreature.ReadOnly = True
        txtClasseMonstreCreature.ReadOnly = True

        btnParcourirCreature.Enabled = False
        txtCheminImageCreature.ReadOnly = True

        txtDescriptionCreature.ReadOnly = True

        ' Save is disabled alongside the read-only switch, so a locked creature cannot be written
        ' back from this tab.
        btnEnregistrerCreature.Enabled = False

        ' A single opaque colour is shared by all the locked fields so they look alike.
        Dim CouleurBloquee = System.Drawing.Color.FromArgb(255, 238, 228, 218)

        txtNomCreature.BackColor = CouleurBloquee
        txtSexeCreature.BackColor = CouleurBloquee
        txtTypeCreatureCreature.BackColor = CouleurBloquee
        txtEnergieVitaleCreature.BackColor = CouleurBloquee
        txtEnergieAstraleCreature.BackColor = CouleurBloquee
        txtKarmaCreature.BackColor = CouleurBloquee
        txtFortuneCreature.BackColor = CouleurBloquee
        txtCourageCreature.BackColor = CouleurBloquee
        txtIntelligenceCreature.BackColor = CouleurBloquee
        txtCharismeCreature.BackColor = CouleurBloquee
        txtAdresseCreature.BackColor = CouleurBloquee
        txtForceCreature.BackColor = CouleurBloquee
        txtAttaqueCreature.BackColor = CouleurBloquee
        txtParadeCreature.BackColor = CouleurBloquee
        txtNiveauCreature.BackColor = CouleurBloquee
        txtPointsAventureCreature.BackColor = CouleurBloquee
        txtPoidsPortableCreature.BackColor = CouleurBloquee
        txtVitesseCreature.BackColor = CouleurBloquee
        txtEnduranceCreature.BackColor = CouleurBloquee
        txtClasseMonstreCreature.BackColor = CouleurBloquee

        ' The image path and description boxes are tinted as well, so the whole editable area
        ' shares the locked look, not just the numeric stats.
        txtCheminImageCreature.BackColor = CouleurBloquee
        txtDescriptionCreature.BackColor = CouleurBloquee


    End Sub

#End Region

#Region "Rendre actif"

    ''' <summary>
    ''' Mirrors BloquerControlesCreature field for field: the same text boxes become editable and
    ''' the browse button is enabled again.
    ''' </summary>
    Private Sub DebloquerControlesCreature()
        txtNomCreature.ReadOnly = False
        txtSexeCreature.ReadOnly = False
        txtTypeCreatureCreature.ReadOnly = False
        txtEnergieVitaleCreature.ReadOnly = False
        txtEnergieAstraleCreature.ReadOnly = False
        txtKarmaCreature.ReadOnly = False
        txtFortuneCreature.ReadOnly = False
        txtCourageCreature.ReadOnly = False
        txtIntelligenceCreature.ReadOnly = False
        txtCharismeCreature.ReadOnly = False
        txtAdresseCreature.ReadOnly = False
        txtForceCreature.ReadOnly = False
        txtAttaqueCreature.ReadOnly = False
        txtParadeCreature.ReadOnly = False
        txtNiveauCreature.ReadOnly = False
        txtPointsAventureCreature.ReadOnly = False
        txtPoidsPortableCreature.ReadOnly = False
        txtVitesseCreature.ReadOnly = False
        txtEnduranceCreature.ReadOnly = False
        txtClasseMonstreCreature.ReadOnly = False

        btnParcourirCreature.Enabled = True
        txtCheminImageCreature.ReadOnly = False

        txtDescriptionCreature.ReadOnly = False


        ' Save is set to disabled here too, so unlocking the fields alone never makes the creature
        ' savable; something else has to enable this button.
        btnEnregistrerCreature.Enabled = False


    End Sub

#End Region

#Region "Effacer les controles"
    Private Sub EffacerControlesCreatures()


    End Sub

#End Region
#End Region


#Region "Onglet Type de Creature"

#Region "Contraintes de type de saisie"


    ''' <summary>
    ''' Lets through digit characters and backspace only, and marks every other key as
    ''' handled so it never reaches the box. Only typed keys pass through this filter.
    ''' </summary>
    Private Sub txtEnergieVitale_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnergieVitale.KeyPress
        ' IsNumeric on the typed character accepts only a digit, so for example "a" or "-" fails
        ' the test and, not being backspace, gets Handled = True and is dropped. Because And
        ' evaluates both sides, both tests always run, which costs nothing here.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digits-plus-backspace test as txtEnergieVitale_KeyPress; a minus sign is refused, so
    ''' astral energy cannot be typed as negative.
    ''' </summary>
    Private Sub txtEnergieAstrale_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnergieAstrale.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Karma also uses the digits-only form, so a typed value can only be zero or positive.
    ''' </summary>
    Private Sub txtKarma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKarma.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Each Requis box uses the digits-only test, so typed requirements cannot start with a minus
    ''' sign.
    ''' </summary>
    Private Sub txtRequisCourage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRequisCourage.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRequisIntelligence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRequisIntelligence.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRequisAdresse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRequisAdresse.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtRequisCharisme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRequisCharisme.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRequisForce_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRequisForce.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the digits-only fields, but it also lets the minus sign through so
    ''' negative values can be typed. The Restriction, Minimum and Maximum fields use this form; the
    ''' Requis and energy fields do not.
    ''' </summary>
    Private Sub txtRestrictionCourage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRestrictionCourage.KeyPress
        ' Each key is judged on its own, so the minus sign is accepted at any position; typing 1,
        ' -, 2 leaves the text "1-2", which later code has to cope with when it reads the value.
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRestrictionIntelligence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRestrictionIntelligence.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRestrictionCharisme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRestrictionCharisme.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRestrictionAdresse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRestrictionAdresse.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRestrictionForce_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRestrictionForce.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The Minimum boxes are among the fields ActiverBoutonEnregistrerTypeCreature requires, and
    ''' they accept negative input through the minus sign.
    ''' </summary>
    Private Sub txtMinimumCourage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumCourage.KeyPress

        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMinimumIntelligence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumIntelligence.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtMinimumCharisme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumCharisme.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub


    Private Sub txtMinimumAdresse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumAdresse.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMinimumForce_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMinimumForce.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' The Maximum boxes use the same signed filter as the Minimum boxes, so both bounds of a range
    ''' can be typed as negative.
    ''' </summary>
    Private Sub txtMaximumCourage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMaximumCourage.KeyPress

        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMaximumIntelligence_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMaximumIntelligence.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMaximumCharisme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMaximumCharisme.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMaximumAdresse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMaximumAdresse.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtMaximumForce_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMaximumForce.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = ControlChars.Back And Not e.KeyChar = "-"c Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Initialiser caracteristiques"

#End Region

#Region "Verifier champs saisis"
    ''' <summary>
    ''' Enables save only when the type name, vital energy and all five Minimum and five Maximum
    ''' boxes hold something other than spaces, and the type name box is editable. The Restriction,
    ''' Requis, astral energy and karma boxes are not checked. For example, with every required box
    ''' filled but txtMaximumForce holding "  ", Trim gives "" and the button is disabled.
    ''' </summary>
    Private Sub ActiverBoutonEnregistrerTypeCreature()

        ' The ReadOnly test ties saving to edit mode: when txtTypeCreature is locked, a completely
        ' filled form still leaves the button disabled.
        If Trim(txtTypeCreature.Text) <> "" And Trim(txtEnergieVitale.Text) <> "" And txtTypeCreature.ReadOnly = False And Trim(txtMinimumCourage.Text) <> "" And Trim(txtMinimumIntelligence.Text) <> "" And Trim(txtMinimumCharisme.Text) <> "" And Trim(txtMinimumAdresse.Text) <> "" And Trim(txtMinimumForce.Text) <> "" And Trim(txtMaximumCourage.Text) <> "" And Trim(txtMaximumIntelligence.Text) <> "" And Trim(txtMaximumCharisme.Text) <> "" And Trim(txtMaximumAdresse.Text) <> "" And Trim(txtMaximumForce.Text) <> "" Then
            btnEnregistrerTypeCreature.Enabled = True

        Else
            btnEnregistrerTypeCreature.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every required box gets a TextChanged handler that only re-runs the check, so the button
    ''' follows each edit, including text set from code.
    ''' </summary>
    Private Sub txtTypeCreature_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTypeCreature.TextChanged
        ActiverBoutonEnregistrerTypeCreature()


    End Sub

    Private Sub txtEnergieVitale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnergieVitale.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub


    Private Sub txtMinimumCourage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinimumCourage.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMinimumIntelligence_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinimumIntelligence.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMinimumCharisme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinimumCharisme.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMinimumAdresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinimumAdresse.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMinimumForce_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinimumForce.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMaximumCourage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaximumCourage.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMaximumIntelligence_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaximumIntelligence.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub

    Private Sub txtMaximumCharisme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaximumCharisme.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub


    Private Sub txtMaximumAdresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaximumAdresse.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    Private Sub txtMaximumForce_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaximumForce.TextChanged
        ActiverBoutonEnregistrerTypeCreature()
    End Sub
    ''' <summary>
    ''' Previews the image named by the path box and recovers from a bad path by clearing it.
    ''' Image.FromFile keeps the file open while the returned image is alive, which is why the old
    ''' preview is disposed before it is replaced.
    ''' </summary>
    Private Sub txtCheminImage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheminImage.TextChanged
        ' Writing " " re-enters this handler. In that nested call Trim(" ") is "", so the Else
        ' branch clears the picture, and the outer call then does the same. The box is left
        ' holding a single space rather than empty text.
        If txtCheminImage.Text = "" Then
            txtCheminImage.Text = " "
        End If
        If Trim(txtCheminImage.Text) <> "" Then
            Try
                Dim imgApercu As Image = Image.FromFile(txtCheminImage.Text)
                ' The previous background image is disposed before the new one is assigned,
                ' releasing the file and memory it held.
                If Not pctImage.BackgroundImage Is Nothing Then pctImage.BackgroundImage.Dispose()
                pctImage.BackgroundImage = imgApercu

            Catch ex As Exception
                ' On a failed load, clearing the text re-enters the handler: "" becomes " ", the
                ' picture is set to Nothing, and the user sees the path wiped out.
                txtCheminImage.Text = ""
            End Try


        Else
            pctImage.BackgroundImage = Nothing

        End If

    End Sub
#End Region
#Region "Caractéristiques Creature"


#End Region

#End Region

    '--------------------------------------Tirages de caracteristiques-------------------------------------------------------------
    Public Function TirageAleatoire(ByVal a, ByVal b)
        ' Returns a uniform whole number from a to b inclusive: Rnd is in [0,1), scaling by (b - a
        ' + 1) and flooring with Int gives 0 to b - a, then a is added. With a = 8 and b = 13, Rnd
        ' = 0.99 gives Int(5.94) + 8 = 13, and Rnd = 0 gives 8.
        TirageAleatoire = Int(Rnd() * ((b - a) + 1)) + a
    End Function

    Public Sub TirerNotesAleatoires(ByVal IDTypeCreature)
        ' Randomize reseeds Rnd from the system timer on every call, so each hero creation draws a
        ' fresh sequence.
        Randomize()

        ' Each of the five base scores is drawn independently from 8 to 13 inclusive.
        intCourage = TirageAleatoire(8, 13)
        intIntelligence = TirageAleatoire(8, 13)
        intCharisme = TirageAleatoire(8, 13)
        intAdresse = TirageAleatoire(8, 13)
        intForce = TirageAleatoire(8, 13)
        ' Carrying capacity follows from Force and must be computed after the Force roll; a Force
        ' of 11 gives 1100.
        intPoidsPortable = intForce * 100
        ' Fortune is drawn from 1 to 7, shifted to 7 to 13, then multiplied by 10 on the next
        ' line, giving 70 to 130 in steps of 10; a draw of 3 becomes 9, then 90.
        intFortune = TirageAleatoire(1, 7) + 6
        intFortune = intFortune * 10

        ' Attack depends on Adresse only at the extremes: 8 gives 9, 13 gives 11, and 9 to 12 give
        ' 10. Parade is 8 in every branch.
        If intAdresse = 8 Then
            intAttaque = 9
            intParade = 8
        ElseIf intAdresse = 13 Then
            intAttaque = 11
            intParade = 8
        Else
            intAttaque = 10
            intParade = 8

        End If

    End Sub


    Private Sub btnCreerHeros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreerHeros.Click
        ' Creating a hero starts from type id 0, level 1 and creation mode 0, and the id is set
        ' before it is passed to TirerNotesAleatoires.
        intIDTypeCreature = 0
        NiveauCreature = 1
        ModeCreation = 0
        mnuContextNaissanceCreature.Enabled = True
        ' The scores are rolled before AfficherDataTypeCreatureNiv1 runs, so that call finds the
        ' rolled values already stored in the shared variables.
        TirerNotesAleatoires(intIDTypeCreature)
        AfficherDataTypeCreatureNiv1()



    End Sub


    ''' <summary>
    ''' CellClick also fires for header cells, so clicking a column header reaches this handler too.
    ''' </summary>
    Private Sub DataCreature_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataCreature.CellClick

        ' TypeAction is assigned before AfficherCreature runs, so anything reading it during that
        ' call sees "Consultation".
        TypeAction = "Consultation"
        AfficherCreature()

    End Sub

#End Region
#End Region
End Class
