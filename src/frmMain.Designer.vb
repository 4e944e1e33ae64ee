<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtCheminImage As System.Windows.Forms.TextBox
    Friend WithEvents pctImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnEnregistrerTypeCreature As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanelTypeHeros As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtTypeCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergieVitale As System.Windows.Forms.TextBox
    Friend WithEvents txtRequisCourage As System.Windows.Forms.TextBox
    Friend WithEvents txtRequisIntelligence As System.Windows.Forms.TextBox
    Friend WithEvents txtRequisCharisme As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergieAstrale As System.Windows.Forms.TextBox
    Friend WithEvents txtKarma As System.Windows.Forms.TextBox
    Friend WithEvents txtRestrictionCourage As System.Windows.Forms.TextBox
    Friend WithEvents txtRestrictionIntelligence As System.Windows.Forms.TextBox
    Friend WithEvents txtRestrictionCharisme As System.Windows.Forms.TextBox
    Friend WithEvents lblEnergieVitale As System.Windows.Forms.Label
    Friend WithEvents lblRequisCourage As System.Windows.Forms.Label
    Friend WithEvents lblRequisIntelligence As System.Windows.Forms.Label
    Friend WithEvents lblRequisCharisme As System.Windows.Forms.Label
    Friend WithEvents lblEnergieAstrale As System.Windows.Forms.Label
    Friend WithEvents lblKarma As System.Windows.Forms.Label
    Friend WithEvents lblRestrictionCourage As System.Windows.Forms.Label
    Friend WithEvents lblRestrictionIntelligence As System.Windows.Forms.Label
    Friend WithEvents lblRestrictionCharisme As System.Windows.Forms.Label
    Friend WithEvents txtRequisAdresse As System.Windows.Forms.TextBox
    Friend WithEvents txtRequisForce As System.Windows.Forms.TextBox
    Friend WithEvents txtRestrictionAdresse As System.Windows.Forms.TextBox
    Friend WithEvents txtRestrictionForce As System.Windows.Forms.TextBox
    Friend WithEvents lblRequisAdresse As System.Windows.Forms.Label
    Friend WithEvents lblRequisForce As System.Windows.Forms.Label
    Friend WithEvents lblRestrictionAdresse As System.Windows.Forms.Label
    Friend WithEvents lblRestrictionForce As System.Windows.Forms.Label
    Friend WithEvents lblTypeCreature As System.Windows.Forms.Label
    Friend WithEvents DataTypeCreature As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContextAjouterTypeCreature As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextModifierTypeCreature As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextSupprimerTypeCreature As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mnuContextNaissanceCreature As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataCreature As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtNomCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtSexeCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtTypeCreatureCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergieVitaleCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergieAstraleCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtKarmaCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtFortuneCreature As System.Windows.Forms.TextBox
    Friend WithEvents lblNomCreature As System.Windows.Forms.Label
    Friend WithEvents lblSexeCreature As System.Windows.Forms.Label
    Friend WithEvents lblTypeCreatureCreature As System.Windows.Forms.Label
    Friend WithEvents lblEnergieVitaleCreature As System.Windows.Forms.Label
    Friend WithEvents lblEnergieAstraleCreature As System.Windows.Forms.Label
    Friend WithEvents lblKarmaCreature As System.Windows.Forms.Label
    Friend WithEvents lblFortuneCreature As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMinimumCourage As System.Windows.Forms.Label
    Friend WithEvents lblMinimumIntelligence As System.Windows.Forms.Label
    Friend WithEvents lblMinimumCharisme As System.Windows.Forms.Label
    Friend WithEvents lblMinimumAdresse As System.Windows.Forms.Label
    Friend WithEvents lblMinimumForce As System.Windows.Forms.Label
    Friend WithEvents lblMaximumCourage As System.Windows.Forms.Label
    Friend WithEvents lblMaximumIntelligence As System.Windows.Forms.Label
    Friend WithEvents lblMaximumCharisme As System.Windows.Forms.Label
    Friend WithEvents lblMaximumAdresse As System.Windows.Forms.Label
    Friend WithEvents lblMaximumForce As System.Windows.Forms.Label
    Friend WithEvents txtMinimumCourage As System.Windows.Forms.TextBox
    Friend WithEvents txtMinimumIntelligence As System.Windows.Forms.TextBox
    Friend WithEvents txtMinimumCharisme As System.Windows.Forms.TextBox
    Friend WithEvents txtMinimumAdresse As System.Windows.Forms.TextBox
    Friend WithEvents txtMinimumForce As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximumCourage As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximumIntelligence As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximumCharisme As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximumAdresse As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximumForce As System.Windows.Forms.TextBox
    Friend WithEvents btnCreerHeros As System.Windows.Forms.Button
    Friend WithEvents txtDescriptionCreature As System.Windows.Forms.TextBox
    Friend WithEvents pctBlasonCreature As System.Windows.Forms.PictureBox
    Friend WithEvents lblGrosNom As System.Windows.Forms.Label
    Friend WithEvents lblCourageCreature As System.Windows.Forms.Label
    Friend WithEvents lblNiveauCreature As System.Windows.Forms.Label
    Friend WithEvents lblCharismeCreature As System.Windows.Forms.Label
    Friend WithEvents lblAdresseCreature As System.Windows.Forms.Label
    Friend WithEvents lblForceCreature As System.Windows.Forms.Label
    Friend WithEvents lblAttaqueCreature As System.Windows.Forms.Label
    Friend WithEvents lblParadeCreature As System.Windows.Forms.Label
    Friend WithEvents lblIntelligenceCreature As System.Windows.Forms.Label
    Friend WithEvents txtCourageCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtIntelligenceCreature As System.Windows.Forms.TextBox
    Friend WithEvents lblPointsAventureCreature As System.Windows.Forms.Label
    Friend WithEvents lblPoidPortableCreature As System.Windows.Forms.Label
    Friend WithEvents lblEnduranceCreature As System.Windows.Forms.Label
    Friend WithEvents lblVitesseCreature As System.Windows.Forms.Label
    Friend WithEvents lblClasseMonstreCreature As System.Windows.Forms.Label
    Friend WithEvents txtCharismeCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtAdresseCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtForceCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtAttaqueCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtParadeCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtNiveauCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtPointsAventureCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtPoidsPortableCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtVitesseCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtEnduranceCreature As System.Windows.Forms.TextBox
    Friend WithEvents txtClasseMonstreCreature As System.Windows.Forms.TextBox
    Friend WithEvents btnParcourirCreature As System.Windows.Forms.Button
    Friend WithEvents txtCheminImageCreature As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuFichePerso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextSupprimerCreature As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnEnregistrerCreature As System.Windows.Forms.Button
    Friend WithEvents pctTitre As System.Windows.Forms.PictureBox
    Friend WithEvents chkOfficiel As System.Windows.Forms.CheckBox
    Friend WithEvents TabEXTypeCreature As Dotnetrix.Controls.TabControlEX
    Friend WithEvents TabPageEX1 As Dotnetrix.Controls.TabPageEX
    Friend WithEvents TabEXCreatures As Dotnetrix.Controls.TabPageEX
    Friend WithEvents TabEXCredits As Dotnetrix.Controls.TabPageEX
    Friend WithEvents btnParcourir As System.Windows.Forms.Button
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReduire As System.Windows.Forms.Button
    Friend WithEvents btnAfficherTousTypes As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
