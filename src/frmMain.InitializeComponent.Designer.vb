Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.chkOfficiel = New System.Windows.Forms.CheckBox
        Me.btnCreerHeros = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblMinimumCourage = New System.Windows.Forms.Label
        Me.lblMinimumIntelligence = New System.Windows.Forms.Label
        Me.lblMinimumCharisme = New System.Windows.Forms.Label
        Me.lblMinimumAdresse = New System.Windows.Forms.Label
        Me.lblMinimumForce = New System.Windows.Forms.Label
        Me.lblMaximumCourage = New System.Windows.Forms.Label
        Me.lblMaximumIntelligence = New System.Windows.Forms.Label
        Me.lblMaximumCharisme = New System.Windows.Forms.Label
        Me.lblMaximumAdresse = New System.Windows.Forms.Label
        Me.lblMaximumForce = New System.Windows.Forms.Label
        Me.txtMinimumCourage = New System.Windows.Forms.TextBox
        Me.txtMinimumIntelligence = New System.Windows.Forms.TextBox
        Me.txtMinimumCharisme = New System.Windows.Forms.TextBox
        Me.txtMinimumAdresse = New System.Windows.Forms.TextBox
        Me.txtMinimumForce = New System.Windows.Forms.TextBox
        Me.txtMaximumCourage = New System.Windows.Forms.TextBox
        Me.txtMaximumIntelligence = New System.Windows.Forms.TextBox
        Me.txtMaximumCharisme = New System.Windows.Forms.TextBox
        Me.txtMaximumAdresse = New System.Windows.Forms.TextBox
        Me.txtMaximumForce = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCheminImage = New System.Windows.Forms.TextBox
        Me.pctImage = New System.Windows.Forms.PictureBox
        Me.btnEnregistrerTypeCreature = New System.Windows.Forms.Button
        Me.TableLayoutPanelTypeHeros = New System.Windows.Forms.TableLayoutPanel
        Me.txtTypeCreature = New System.Windows.Forms.TextBox
        Me.txtEnergieVitale = New System.Windows.Forms.TextBox
        Me.txtRequisCourage = New System.Windows.Forms.TextBox
        Me.txtRequisIntelligence = New System.Windows.Forms.TextBox
        Me.txtRequisCharisme = New System.Windows.Forms.TextBox
        Me.txtEnergieAstrale = New System.Windows.Forms.TextBox
        Me.txtKarma = New System.Windows.Forms.TextBox
        Me.txtRestrictionCourage = New System.Windows.Forms.TextBox
        Me.txtRestrictionIntelligence = New System.Windows.Forms.TextBox
        Me.txtRestrictionCharisme = New System.Windows.Forms.TextBox
        Me.lblEnergieVitale = New System.Windows.Forms.Label
        Me.lblRequisCourage = New System.Windows.Forms.Label
        Me.lblRequisIntelligence = New System.Windows.Forms.Label
        Me.lblRequisCharisme = New System.Windows.Forms.Label
        Me.lblEnergieAstrale = New System.Windows.Forms.Label
        Me.lblKarma = New System.Windows.Forms.Label
        Me.lblRestrictionCourage = New System.Windows.Forms.Label
        Me.lblRestrictionIntelligence = New System.Windows.Forms.Label
        Me.lblRestrictionCharisme = New System.Windows.Forms.Label
        Me.txtRequisAdresse = New System.Windows.Forms.TextBox
        Me.txtRequisForce = New System.Windows.Forms.TextBox
        Me.txtRestrictionAdresse = New System.Windows.Forms.TextBox
        Me.txtRestrictionForce = New System.Windows.Forms.TextBox
        Me.lblRequisAdresse = New System.Windows.Forms.Label
        Me.lblRequisForce = New System.Windows.Forms.Label
        Me.lblRestrictionAdresse = New System.Windows.Forms.Label
        Me.lblRestrictionForce = New System.Windows.Forms.Label
        Me.lblTypeCreature = New System.Windows.Forms.Label
        Me.DataTypeCreature = New System.Windows.Forms.DataGridView
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuContextNaissanceCreature = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuContextAjouterTypeCreature = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextModifierTypeCreature = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContextSupprimerTypeCreature = New System.Windows.Forms.ToolStripMenuItem
        Me.TabEXTypeCreature = New Dotnetrix.Controls.TabControlEX
        Me.TabPageEX1 = New Dotnetrix.Controls.TabPageEX
        Me.btnAfficherTousTypes = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnParcourir = New System.Windows.Forms.Button
        Me.TabEXCreatures = New Dotnetrix.Controls.TabPageEX
        Me.btnEnregistrerCreature = New System.Windows.Forms.Button
        Me.DataCreature = New System.Windows.Forms.DataGridView
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuFichePerso = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuContextSupprimerCreature = New System.Windows.Forms.ToolStripMenuItem
        Me.btnParcourirCreature = New System.Windows.Forms.Button
        Me.pctBlasonCreature = New System.Windows.Forms.PictureBox
        Me.txtCheminImageCreature = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtNomCreature = New System.Windows.Forms.TextBox
        Me.txtSexeCreature = New System.Windows.Forms.TextBox
        Me.txtTypeCreatureCreature = New System.Windows.Forms.TextBox
        Me.txtEnergieVitaleCreature = New System.Windows.Forms.TextBox
        Me.txtEnergieAstraleCreature = New System.Windows.Forms.TextBox
        Me.txtKarmaCreature = New System.Windows.Forms.TextBox
        Me.txtFortuneCreature = New System.Windows.Forms.TextBox
        Me.lblNomCreature = New System.Windows.Forms.Label
        Me.lblSexeCreature = New System.Windows.Forms.Label
        Me.lblTypeCreatureCreature = New System.Windows.Forms.Label
        Me.lblEnergieVitaleCreature = New System.Windows.Forms.Label
        Me.lblEnergieAstraleCreature = New System.Windows.Forms.Label
        Me.lblKarmaCreature = New System.Windows.Forms.Label
        Me.lblFortuneCreature = New System.Windows.Forms.Label
        Me.lblCourageCreature = New System.Windows.Forms.Label
        Me.lblNiveauCreature = New System.Windows.Forms.Label
        Me.lblCharismeCreature = New System.Windows.Forms.Label
        Me.lblAdresseCreature = New System.Windows.Forms.Label
        Me.lblForceCreature = New System.Windows.Forms.Label
        Me.lblAttaqueCreature = New System.Windows.Forms.Label
        Me.lblParadeCreature = New System.Windows.Forms.Label
        Me.lblIntelligenceCreature = New System.Windows.Forms.Label
        Me.txtCourageCreature = New System.Windows.Forms.TextBox
        Me.txtIntelligenceCreature = New System.Windows.Forms.TextBox
        Me.lblPointsAventureCreature = New System.Windows.Forms.Label
        Me.lblPoidPortableCreature = New System.Windows.Forms.Label
        Me.lblEnduranceCreature = New System.Windows.Forms.Label
        Me.lblVitesseCreature = New System.Windows.Forms.Label
        Me.lblClasseMonstreCreature = New System.Windows.Forms.Label
        Me.txtCharismeCreature = New System.Windows.Forms.TextBox
        Me.txtAdresseCreature = New System.Windows.Forms.TextBox
        Me.txtForceCreature = New System.Windows.Forms.TextBox
        Me.txtAttaqueCreature = New System.Windows.Forms.TextBox
        Me.txtParadeCreature = New System.Windows.Forms.TextBox
        Me.txtNiveauCreature = New System.Windows.Forms.TextBox
        Me.txtPointsAventureCreature = New System.Windows.Forms.TextBox
        Me.txtPoidsPortableCreature = New System.Windows.Forms.TextBox
        Me.txtVitesseCreature = New System.Windows.Forms.TextBox
        Me.txtEnduranceCreature = New System.Windows.Forms.TextBox
        Me.txtClasseMonstreCreature = New System.Windows.Forms.TextBox
        Me.lblGrosNom = New System.Windows.Forms.Label
        Me.txtDescriptionCreature = New System.Windows.Forms.TextBox
        Me.TabEXCredits = New Dotnetrix.Controls.TabPageEX
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.pctTitre = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.btnReduire = New System.Windows.Forms.Button
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelTypeHeros.SuspendLayout()
        CType(Me.DataTypeCreature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabEXTypeCreature.SuspendLayout()
        Me.TabPageEX1.SuspendLayout()
        Me.TabEXCreatures.SuspendLayout()
        CType(Me.DataCreature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.pctBlasonCreature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabEXCredits.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTitre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Empty
        Me.ImageList1.Images.SetKeyName(0, "btn-type-creatures.png")
        Me.ImageList1.Images.SetKeyName(1, "btn-creatures.png")
        '
        'chkOfficiel
        '
        Me.chkOfficiel.AutoSize = True
        Me.chkOfficiel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkOfficiel.Location = New System.Drawing.Point(687, 216)
        Me.chkOfficiel.Name = "chkOfficiel"
        Me.chkOfficiel.Size = New System.Drawing.Size(104, 17)
        Me.chkOfficiel.TabIndex = 29
        Me.chkOfficiel.Text = "Créature officielle"
        Me.chkOfficiel.UseVisualStyleBackColor = True
        '
        'btnCreerHeros
        '
        Me.btnCreerHeros.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btnCreerHeros.BackgroundImage = CType(resources.GetObject("btnCreerHeros.BackgroundImage"), System.Drawing.Image)
        Me.btnCreerHeros.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCreerHeros.Location = New System.Drawing.Point(362, 216)
        Me.btnCreerHeros.Name = "btnCreerHeros"
        Me.btnCreerHeros.Size = New System.Drawing.Size(152, 22)
        Me.btnCreerHeros.TabIndex = 28
        Me.btnCreerHeros.Text = "Créer un héros de niveau 1"
        Me.btnCreerHeros.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblMinimumCourage, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMinimumIntelligence, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMinimumCharisme, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMinimumAdresse, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMinimumForce, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMaximumCourage, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMaximumIntelligence, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMaximumCharisme, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMaximumAdresse, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMaximumForce, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMinimumCourage, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMinimumIntelligence, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMinimumCharisme, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMinimumAdresse, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMinimumForce, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMaximumCourage, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMaximumIntelligence, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMaximumCharisme, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMaximumAdresse, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtMaximumForce, 3, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(362, 285)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(320, 125)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'lblMinimumCourage
        '
        Me.lblMinimumCourage.AutoSize = True
        Me.lblMinimumCourage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimumCourage.Location = New System.Drawing.Point(3, 6)
        Me.lblMinimumCourage.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMinimumCourage.Name = "lblMinimumCourage"
        Me.lblMinimumCourage.Size = New System.Drawing.Size(90, 13)
        Me.lblMinimumCourage.TabIndex = 0
        Me.lblMinimumCourage.Text = "Courage minimum"
        '
        'lblMinimumIntelligence
        '
        Me.lblMinimumIntelligence.AutoSize = True
        Me.lblMinimumIntelligence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimumIntelligence.Location = New System.Drawing.Point(3, 31)
        Me.lblMinimumIntelligence.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMinimumIntelligence.Name = "lblMinimumIntelligence"
        Me.lblMinimumIntelligence.Size = New System.Drawing.Size(104, 13)
        Me.lblMinimumIntelligence.TabIndex = 1
        Me.lblMinimumIntelligence.Text = "Intelligence minimum"
        '
        'lblMinimumCharisme
        '
        Me.lblMinimumCharisme.AutoSize = True
        Me.lblMinimumCharisme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimumCharisme.Location = New System.Drawing.Point(3, 56)
        Me.lblMinimumCharisme.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMinimumCharisme.Name = "lblMinimumCharisme"
        Me.lblMinimumCharisme.Size = New System.Drawing.Size(93, 13)
        Me.lblMinimumCharisme.TabIndex = 2
        Me.lblMinimumCharisme.Text = "Charisme minimum"
        '
        'lblMinimumAdresse
        '
        Me.lblMinimumAdresse.AutoSize = True
        Me.lblMinimumAdresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimumAdresse.Location = New System.Drawing.Point(3, 81)
        Me.lblMinimumAdresse.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMinimumAdresse.Name = "lblMinimumAdresse"
        Me.lblMinimumAdresse.Size = New System.Drawing.Size(88, 13)
        Me.lblMinimumAdresse.TabIndex = 3
        Me.lblMinimumAdresse.Text = "Adresse minimum"
        '
        'lblMinimumForce
        '
        Me.lblMinimumForce.AutoSize = True
        Me.lblMinimumForce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimumForce.Location = New System.Drawing.Point(3, 106)
        Me.lblMinimumForce.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMinimumForce.Name = "lblMinimumForce"
        Me.lblMinimumForce.Size = New System.Drawing.Size(77, 13)
        Me.lblMinimumForce.TabIndex = 4
        Me.lblMinimumForce.Text = "Force minimum"
        '
        'lblMaximumCourage
        '
        Me.lblMaximumCourage.AutoSize = True
        Me.lblMaximumCourage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumCourage.Location = New System.Drawing.Point(163, 6)
        Me.lblMaximumCourage.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMaximumCourage.Name = "lblMaximumCourage"
        Me.lblMaximumCourage.Size = New System.Drawing.Size(93, 13)
        Me.lblMaximumCourage.TabIndex = 5
        Me.lblMaximumCourage.Text = "Courage maximum"
        '
        'lblMaximumIntelligence
        '
        Me.lblMaximumIntelligence.AutoSize = True
        Me.lblMaximumIntelligence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumIntelligence.Location = New System.Drawing.Point(163, 31)
        Me.lblMaximumIntelligence.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMaximumIntelligence.Name = "lblMaximumIntelligence"
        Me.lblMaximumIntelligence.Size = New System.Drawing.Size(64, 16)
        Me.lblMaximumIntelligence.TabIndex = 6
        Me.lblMaximumIntelligence.Text = "Intelligence maximum"
        '
        'lblMaximumCharisme
        '
        Me.lblMaximumCharisme.AutoSize = True
        Me.lblMaximumCharisme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumCharisme.Location = New System.Drawing.Point(163, 56)
        Me.lblMaximumCharisme.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMaximumCharisme.Name = "lblMaximumCharisme"
        Me.lblMaximumCharisme.Size = New System.Drawing.Size(96, 13)
        Me.lblMaximumCharisme.TabIndex = 7
        Me.lblMaximumCharisme.Text = "Charisme maximum"
        '
        'lblMaximumAdresse
        '
        Me.lblMaximumAdresse.AutoSize = True
        Me.lblMaximumAdresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumAdresse.Location = New System.Drawing.Point(163, 81)
        Me.lblMaximumAdresse.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMaximumAdresse.Name = "lblMaximumAdresse"
        Me.lblMaximumAdresse.Size = New System.Drawing.Size(91, 13)
        Me.lblMaximumAdresse.TabIndex = 8
        Me.lblMaximumAdresse.Text = "Adresse maximum"
        '
        'lblMaximumForce
        '
        Me.lblMaximumForce.AutoSize = True
        Me.lblMaximumForce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumForce.Location = New System.Drawing.Point(163, 106)
        Me.lblMaximumForce.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblMaximumForce.Name = "lblMaximumForce"
        Me.lblMaximumForce.Size = New System.Drawing.Size(80, 13)
        Me.lblMaximumForce.TabIndex = 9
        Me.lblMaximumForce.Text = "Force maximum"
        '
        'txtMinimumCourage
        '
        Me.txtMinimumCourage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinimumCourage.Location = New System.Drawing.Point(113, 3)
        Me.txtMinimumCourage.Name = "txtMinimumCourage"
        Me.txtMinimumCourage.Size = New System.Drawing.Size(30, 20)
        Me.txtMinimumCourage.TabIndex = 14
        '
        'txtMinimumIntelligence
        '
        Me.txtMinimumIntelligence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinimumIntelligence.Location = New System.Drawing.Point(113, 28)
        Me.txtMinimumIntelligence.Name = "txtMinimumIntelligence"
        Me.txtMinimumIntelligence.Size = New System.Drawing.Size(30, 20)
        Me.txtMinimumIntelligence.TabIndex = 15
        '
        'txtMinimumCharisme
        '
        Me.txtMinimumCharisme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinimumCharisme.Location = New System.Drawing.Point(113, 53)
        Me.txtMinimumCharisme.Name = "txtMinimumCharisme"
        Me.txtMinimumCharisme.Size = New System.Drawing.Size(30, 20)
        Me.txtMinimumCharisme.TabIndex = 16
        '
        'txtMinimumAdresse
        '
        Me.txtMinimumAdresse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinimumAdresse.Location = New System.Drawing.Point(113, 78)
        Me.txtMinimumAdresse.Name = "txtMinimumAdresse"
        Me.txtMinimumAdresse.Size = New System.Drawing.Size(30, 20)
        Me.txtMinimumAdresse.TabIndex = 17
        '
        'txtMinimumForce
        '
        Me.txtMinimumForce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinimumForce.Location = New System.Drawing.Point(113, 103)
        Me.txtMinimumForce.Name = "txtMinimumForce"
        Me.txtMinimumForce.Size = New System.Drawing.Size(30, 20)
        Me.txtMinimumForce.TabIndex = 18
        '
        'txtMaximumCourage
        '
        Me.txtMaximumCourage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaximumCourage.Location = New System.Drawing.Point(273, 3)
        Me.txtMaximumCourage.Name = "txtMaximumCourage"
        Me.txtMaximumCourage.Size = New System.Drawing.Size(30, 20)
        Me.txtMaximumCourage.TabIndex = 19
        '
        'txtMaximumIntelligence
        '
        Me.txtMaximumIntelligence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaximumIntelligence.Location = New System.Drawing.Point(273, 28)
        Me.txtMaximumIntelligence.Name = "txtMaximumIntelligence"
        Me.txtMaximumIntelligence.Size = New System.Drawing.Size(30, 20)
        Me.txtMaximumIntelligence.TabIndex = 20
        '
        'txtMaximumCharisme
        '
        Me.txtMaximumCharisme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaximumCharisme.Location = New System.Drawing.Point(273, 53)
        Me.txtMaximumCharisme.Name = "txtMaximumCharisme"
        Me.txtMaximumCharisme.Size = New System.Drawing.Size(30, 20)
        Me.txtMaximumCharisme.TabIndex = 21
        '
        'txtMaximumAdresse
        '
        Me.txtMaximumAdresse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaximumAdresse.Location = New System.Drawing.Point(273, 78)
        Me.txtMaximumAdresse.Name = "txtMaximumAdresse"
        Me.txtMaximumAdresse.Size = New System.Drawing.Size(30, 20)
        Me.txtMaximumAdresse.TabIndex = 22
        '
        'txtMaximumForce
        '
        Me.txtMaximumForce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaximumForce.Location = New System.Drawing.Point(273, 103)
        Me.txtMaximumForce.Name = "txtMaximumForce"
        Me.txtMaximumForce.Size = New System.Drawing.Size(30, 20)
        Me.txtMaximumForce.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(357, 259)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(418, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Limites maximum et minimum des qualités du héros"
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(688, 285)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(245, 125)
        Me.txtDescription.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(359, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(343, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Notes de base d'une créature de niveau 1"
        '
        'txtCheminImage
        '
        Me.txtCheminImage.BackColor = System.Drawing.SystemColors.Window
        Me.txtCheminImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheminImage.Location = New System.Drawing.Point(782, 6)
        Me.txtCheminImage.Name = "txtCheminImage"
        Me.txtCheminImage.Size = New System.Drawing.Size(123, 20)
        Me.txtCheminImage.TabIndex = 25
        Me.txtCheminImage.Visible = False
        '
        'pctImage
        '
        Me.pctImage.BackColor = System.Drawing.Color.White
        Me.pctImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctImage.Location = New System.Drawing.Point(798, 30)
        Me.pctImage.Name = "pctImage"
        Me.pctImage.Size = New System.Drawing.Size(135, 180)
        Me.pctImage.TabIndex = 4
        Me.pctImage.TabStop = False
        '
        'btnEnregistrerTypeCreature
        '
        Me.btnEnregistrerTypeCreature.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.btnEnregistrerTypeCreature.BackgroundImage = CType(resources.GetObject("btnEnregistrerTypeCreature.BackgroundImage"), System.Drawing.Image)
        Me.btnEnregistrerTypeCreature.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEnregistrerTypeCreature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEnregistrerTypeCreature.Location = New System.Drawing.Point(798, 216)
        Me.btnEnregistrerTypeCreature.Name = "btnEnregistrerTypeCreature"
        Me.btnEnregistrerTypeCreature.Size = New System.Drawing.Size(135, 22)
        Me.btnEnregistrerTypeCreature.TabIndex = 27
        Me.btnEnregistrerTypeCreature.Text = "Enregistrer"
        Me.btnEnregistrerTypeCreature.UseVisualStyleBackColor = False
        '
        'TableLayoutPanelTypeHeros
        '
        Me.TableLayoutPanelTypeHeros.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.TableLayoutPanelTypeHeros.ColumnCount = 5
        Me.TableLayoutPanelTypeHeros.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanelTypeHeros.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanelTypeHeros.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanelTypeHeros.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanelTypeHeros.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtTypeCreature, 1, 0)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtEnergieVitale, 1, 1)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRequisCourage, 1, 2)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRequisIntelligence, 1, 3)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRequisCharisme, 1, 4)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtEnergieAstrale, 4, 0)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtKarma, 4, 1)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRestrictionCourage, 4, 2)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRestrictionIntelligence, 4, 3)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRestrictionCharisme, 4, 4)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblEnergieVitale, 0, 1)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRequisCourage, 0, 2)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRequisIntelligence, 0, 3)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRequisCharisme, 0, 4)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblEnergieAstrale, 3, 0)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblKarma, 3, 1)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRestrictionCourage, 3, 2)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRestrictionIntelligence, 3, 3)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRestrictionCharisme, 3, 4)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRequisAdresse, 1, 5)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRequisForce, 1, 6)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRestrictionAdresse, 4, 5)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.txtRestrictionForce, 4, 6)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRequisAdresse, 0, 5)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRequisForce, 0, 6)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRestrictionAdresse, 3, 5)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblRestrictionForce, 3, 6)
        Me.TableLayoutPanelTypeHeros.Controls.Add(Me.lblTypeCreature, 0, 0)
        Me.TableLayoutPanelTypeHeros.Location = New System.Drawing.Point(361, 31)
        Me.TableLayoutPanelTypeHeros.Name = "TableLayoutPanelTypeHeros"
        Me.TableLayoutPanelTypeHeros.RowCount = 7
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanelTypeHeros.Size = New System.Drawing.Size(430, 175)
        Me.TableLayoutPanelTypeHeros.TabIndex = 1
        '
        'txtTypeCreature
        '
        Me.txtTypeCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTypeCreature.Location = New System.Drawing.Point(123, 3)
        Me.txtTypeCreature.Name = "txtTypeCreature"
        Me.txtTypeCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtTypeCreature.TabIndex = 0
        '
        'txtEnergieVitale
        '
        Me.txtEnergieVitale.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnergieVitale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnergieVitale.Location = New System.Drawing.Point(123, 28)
        Me.txtEnergieVitale.Name = "txtEnergieVitale"
        Me.txtEnergieVitale.Size = New System.Drawing.Size(70, 20)
        Me.txtEnergieVitale.TabIndex = 1
        '
        'txtRequisCourage
        '
        Me.txtRequisCourage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRequisCourage.Location = New System.Drawing.Point(123, 53)
        Me.txtRequisCourage.Name = "txtRequisCourage"
        Me.txtRequisCourage.Size = New System.Drawing.Size(70, 20)
        Me.txtRequisCourage.TabIndex = 2
        '
        'txtRequisIntelligence
        '
        Me.txtRequisIntelligence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRequisIntelligence.Location = New System.Drawing.Point(123, 78)
        Me.txtRequisIntelligence.Name = "txtRequisIntelligence"
        Me.txtRequisIntelligence.Size = New System.Drawing.Size(70, 20)
        Me.txtRequisIntelligence.TabIndex = 3
        '
        'txtRequisCharisme
        '
        Me.txtRequisCharisme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRequisCharisme.Location = New System.Drawing.Point(123, 103)
        Me.txtRequisCharisme.Name = "txtRequisCharisme"
        Me.txtRequisCharisme.Size = New System.Drawing.Size(70, 20)
        Me.txtRequisCharisme.TabIndex = 4
        '
        'txtEnergieAstrale
        '
        Me.txtEnergieAstrale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnergieAstrale.Location = New System.Drawing.Point(353, 3)
        Me.txtEnergieAstrale.Name = "txtEnergieAstrale"
        Me.txtEnergieAstrale.Size = New System.Drawing.Size(70, 20)
        Me.txtEnergieAstrale.TabIndex = 7
        '
        'txtKarma
        '
        Me.txtKarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarma.Location = New System.Drawing.Point(353, 28)
        Me.txtKarma.Name = "txtKarma"
        Me.txtKarma.Size = New System.Drawing.Size(70, 20)
        Me.txtKarma.TabIndex = 8
        '
        'txtRestrictionCourage
        '
        Me.txtRestrictionCourage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRestrictionCourage.Location = New System.Drawing.Point(353, 53)
        Me.txtRestrictionCourage.Name = "txtRestrictionCourage"
        Me.txtRestrictionCourage.Size = New System.Drawing.Size(70, 20)
        Me.txtRestrictionCourage.TabIndex = 9
        '
        'txtRestrictionIntelligence
        '
        Me.txtRestrictionIntelligence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRestrictionIntelligence.Location = New System.Drawing.Point(353, 78)
        Me.txtRestrictionIntelligence.Name = "txtRestrictionIntelligence"
        Me.txtRestrictionIntelligence.Size = New System.Drawing.Size(70, 20)
        Me.txtRestrictionIntelligence.TabIndex = 10
        '
        'txtRestrictionCharisme
        '
        Me.txtRestrictionCharisme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRestrictionCharisme.Location = New System.Drawing.Point(353, 103)
        Me.txtRestrictionCharisme.Name = "txtRestrictionCharisme"
        Me.txtRestrictionCharisme.Size = New System.Drawing.Size(70, 20)
        Me.txtRestrictionCharisme.TabIndex = 11
        '
        'lblEnergieVitale
        '
        Me.lblEnergieVitale.AutoSize = True
        Me.lblEnergieVitale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergieVitale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnergieVitale.Location = New System.Drawing.Point(3, 31)
        Me.lblEnergieVitale.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblEnergieVitale.Name = "lblEnergieVitale"
        Me.lblEnergieVitale.Size = New System.Drawing.Size(72, 13)
        Me.lblEnergieVitale.TabIndex = 12
        Me.lblEnergieVitale.Text = "Energie Vitale"
        '
        'lblRequisCourage
        '
        Me.lblRequisCourage.AutoSize = True
        Me.lblRequisCourage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRequisCourage.Location = New System.Drawing.Point(3, 56)
        Me.lblRequisCourage.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRequisCourage.Name = "lblRequisCourage"
        Me.lblRequisCourage.Size = New System.Drawing.Size(84, 13)
        Me.lblRequisCourage.TabIndex = 13
        Me.lblRequisCourage.Text = "Courage (requis)"
        '
        'lblRequisIntelligence
        '
        Me.lblRequisIntelligence.AutoSize = True
        Me.lblRequisIntelligence.Location = New System.Drawing.Point(3, 81)
        Me.lblRequisIntelligence.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRequisIntelligence.Name = "lblRequisIntelligence"
        Me.lblRequisIntelligence.Size = New System.Drawing.Size(98, 13)
        Me.lblRequisIntelligence.TabIndex = 14
        Me.lblRequisIntelligence.Text = "Intelligence (requis)"
        '
        'lblRequisCharisme
        '
        Me.lblRequisCharisme.AutoSize = True
        Me.lblRequisCharisme.Location = New System.Drawing.Point(3, 106)
        Me.lblRequisCharisme.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRequisCharisme.Name = "lblRequisCharisme"
        Me.lblRequisCharisme.Size = New System.Drawing.Size(87, 13)
        Me.lblRequisCharisme.TabIndex = 15
        Me.lblRequisCharisme.Text = "Charisme (requis)"
        '
        'lblEnergieAstrale
        '
        Me.lblEnergieAstrale.AutoSize = True
        Me.lblEnergieAstrale.Location = New System.Drawing.Point(233, 6)
        Me.lblEnergieAstrale.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblEnergieAstrale.Name = "lblEnergieAstrale"
        Me.lblEnergieAstrale.Size = New System.Drawing.Size(78, 13)
        Me.lblEnergieAstrale.TabIndex = 16
        Me.lblEnergieAstrale.Text = "Energie Astrale"
        '
        'lblKarma
        '
        Me.lblKarma.AutoSize = True
        Me.lblKarma.Location = New System.Drawing.Point(233, 31)
        Me.lblKarma.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblKarma.Name = "lblKarma"
        Me.lblKarma.Size = New System.Drawing.Size(37, 13)
        Me.lblKarma.TabIndex = 17
        Me.lblKarma.Text = "Karma"
        '
        'lblRestrictionCourage
        '
        Me.lblRestrictionCourage.AutoSize = True
        Me.lblRestrictionCourage.Location = New System.Drawing.Point(233, 56)
        Me.lblRestrictionCourage.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRestrictionCourage.Name = "lblRestrictionCourage"
        Me.lblRestrictionCourage.Size = New System.Drawing.Size(101, 13)
        Me.lblRestrictionCourage.TabIndex = 18
        Me.lblRestrictionCourage.Text = "Courage (restriction)"
        '
        'lblRestrictionIntelligence
        '
        Me.lblRestrictionIntelligence.AutoSize = True
        Me.lblRestrictionIntelligence.Location = New System.Drawing.Point(232, 81)
        Me.lblRestrictionIntelligence.Margin = New System.Windows.Forms.Padding(2, 6, 3, 3)
        Me.lblRestrictionIntelligence.Name = "lblRestrictionIntelligence"
        Me.lblRestrictionIntelligence.Size = New System.Drawing.Size(115, 13)
        Me.lblRestrictionIntelligence.TabIndex = 19
        Me.lblRestrictionIntelligence.Text = "Intelligence (restriction)"
        '
        'lblRestrictionCharisme
        '
        Me.lblRestrictionCharisme.AutoSize = True
        Me.lblRestrictionCharisme.Location = New System.Drawing.Point(233, 106)
        Me.lblRestrictionCharisme.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRestrictionCharisme.Name = "lblRestrictionCharisme"
        Me.lblRestrictionCharisme.Size = New System.Drawing.Size(104, 13)
        Me.lblRestrictionCharisme.TabIndex = 20
        Me.lblRestrictionCharisme.Text = "Charisme (restriction)"
        '
        'txtRequisAdresse
        '
        Me.txtRequisAdresse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRequisAdresse.Location = New System.Drawing.Point(123, 128)
        Me.txtRequisAdresse.Name = "txtRequisAdresse"
        Me.txtRequisAdresse.Size = New System.Drawing.Size(70, 20)
        Me.txtRequisAdresse.TabIndex = 5
        '
        'txtRequisForce
        '
        Me.txtRequisForce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRequisForce.Location = New System.Drawing.Point(123, 153)
        Me.txtRequisForce.Name = "txtRequisForce"
        Me.txtRequisForce.Size = New System.Drawing.Size(70, 20)
        Me.txtRequisForce.TabIndex = 6
        '
        'txtRestrictionAdresse
        '
        Me.txtRestrictionAdresse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRestrictionAdresse.Location = New System.Drawing.Point(353, 128)
        Me.txtRestrictionAdresse.Name = "txtRestrictionAdresse"
        Me.txtRestrictionAdresse.Size = New System.Drawing.Size(70, 20)
        Me.txtRestrictionAdresse.TabIndex = 12
        '
        'txtRestrictionForce
        '
        Me.txtRestrictionForce.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRestrictionForce.Location = New System.Drawing.Point(353, 153)
        Me.txtRestrictionForce.Name = "txtRestrictionForce"
        Me.txtRestrictionForce.Size = New System.Drawing.Size(70, 20)
        Me.txtRestrictionForce.TabIndex = 13
        '
        'lblRequisAdresse
        '
        Me.lblRequisAdresse.AutoSize = True
        Me.lblRequisAdresse.Location = New System.Drawing.Point(3, 131)
        Me.lblRequisAdresse.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRequisAdresse.Name = "lblRequisAdresse"
        Me.lblRequisAdresse.Size = New System.Drawing.Size(82, 13)
        Me.lblRequisAdresse.TabIndex = 25
        Me.lblRequisAdresse.Text = "Adresse (requis)"
        '
        'lblRequisForce
        '
        Me.lblRequisForce.AutoSize = True
        Me.lblRequisForce.Location = New System.Drawing.Point(3, 156)
        Me.lblRequisForce.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRequisForce.Name = "lblRequisForce"
        Me.lblRequisForce.Size = New System.Drawing.Size(71, 13)
        Me.lblRequisForce.TabIndex = 26
        Me.lblRequisForce.Text = "Force (requis)"
        '
        'lblRestrictionAdresse
        '
        Me.lblRestrictionAdresse.AutoSize = True
        Me.lblRestrictionAdresse.Location = New System.Drawing.Point(233, 131)
        Me.lblRestrictionAdresse.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRestrictionAdresse.Name = "lblRestrictionAdresse"
        Me.lblRestrictionAdresse.Size = New System.Drawing.Size(99, 13)
        Me.lblRestrictionAdresse.TabIndex = 27
        Me.lblRestrictionAdresse.Text = "Adresse (restriction)"
        '
        'lblRestrictionForce
        '
        Me.lblRestrictionForce.AutoSize = True
        Me.lblRestrictionForce.Location = New System.Drawing.Point(233, 156)
        Me.lblRestrictionForce.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblRestrictionForce.Name = "lblRestrictionForce"
        Me.lblRestrictionForce.Size = New System.Drawing.Size(88, 13)
        Me.lblRestrictionForce.TabIndex = 28
        Me.lblRestrictionForce.Text = "Force (restriction)"
        '
        'lblTypeCreature
        '
        Me.lblTypeCreature.AutoSize = True
        Me.lblTypeCreature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeCreature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTypeCreature.Location = New System.Drawing.Point(3, 6)
        Me.lblTypeCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblTypeCreature.Name = "lblTypeCreature"
        Me.lblTypeCreature.Size = New System.Drawing.Size(73, 13)
        Me.lblTypeCreature.TabIndex = 11
        Me.lblTypeCreature.Text = "Type créature"
        '
        'DataTypeCreature
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.DataTypeCreature.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataTypeCreature.BackgroundColor = System.Drawing.Color.White
        Me.DataTypeCreature.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataTypeCreature.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataTypeCreature.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTypeCreature.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataTypeCreature.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataTypeCreature.EnableHeadersVisualStyles = False
        Me.DataTypeCreature.GridColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.DataTypeCreature.Location = New System.Drawing.Point(5, 10)
        Me.DataTypeCreature.Name = "DataTypeCreature"
        Me.DataTypeCreature.ReadOnly = True
        Me.DataTypeCreature.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataTypeCreature.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataTypeCreature.RowHeadersVisible = False
        Me.DataTypeCreature.RowHeadersWidth = 25
        Me.DataTypeCreature.Size = New System.Drawing.Size(350, 400)
        Me.DataTypeCreature.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContextNaissanceCreature, Me.ToolStripSeparator1, Me.mnuContextAjouterTypeCreature, Me.mnuContextModifierTypeCreature, Me.mnuContextSupprimerTypeCreature})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 98)
        '
        'mnuContextNaissanceCreature
        '
        Me.mnuContextNaissanceCreature.Name = "mnuContextNaissanceCreature"
        Me.mnuContextNaissanceCreature.Size = New System.Drawing.Size(177, 22)
        Me.mnuContextNaissanceCreature.Text = "Naissance créature"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'mnuContextAjouterTypeCreature
        '
        Me.mnuContextAjouterTypeCreature.Name = "mnuContextAjouterTypeCreature"
        Me.mnuContextAjouterTypeCreature.Size = New System.Drawing.Size(177, 22)
        Me.mnuContextAjouterTypeCreature.Text = "Ajouter"
        '
        'mnuContextModifierTypeCreature
        '
        Me.mnuContextModifierTypeCreature.Name = "mnuContextModifierTypeCreature"
        Me.mnuContextModifierTypeCreature.Size = New System.Drawing.Size(177, 22)
        Me.mnuContextModifierTypeCreature.Text = "Modifier"
        '
        'mnuContextSupprimerTypeCreature
        '
        Me.mnuContextSupprimerTypeCreature.Name = "mnuContextSupprimerTypeCreature"
        Me.mnuContextSupprimerTypeCreature.Size = New System.Drawing.Size(177, 22)
        Me.mnuContextSupprimerTypeCreature.Text = "Supprimer"
        '
        'TabEXTypeCreature
        '
        Me.TabEXTypeCreature.Appearance = Dotnetrix.Controls.TabAppearanceEX.Bevel
        Me.TabEXTypeCreature.AutoLoadTabPages = True
        Me.TabEXTypeCreature.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.TabEXTypeCreature.Controls.Add(Me.TabPageEX1)
        Me.TabEXTypeCreature.Controls.Add(Me.TabEXCreatures)
        Me.TabEXTypeCreature.Controls.Add(Me.TabEXCredits)
        Me.TabEXTypeCreature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabEXTypeCreature.Location = New System.Drawing.Point(10, 109)
        Me.TabEXTypeCreature.Name = "TabEXTypeCreature"
        Me.TabEXTypeCreature.SelectedIndex = 0
        Me.TabEXTypeCreature.Size = New System.Drawing.Size(945, 446)
        Me.TabEXTypeCreature.TabIndex = 29
        Me.TabEXTypeCreature.UseVisualStyles = False
        '
        'TabPageEX1
        '
        Me.TabPageEX1.Controls.Add(Me.btnAfficherTousTypes)
        Me.TabPageEX1.Controls.Add(Me.btnEnregistrerTypeCreature)
        Me.TabPageEX1.Controls.Add(Me.Label2)
        Me.TabPageEX1.Controls.Add(Me.btnParcourir)
        Me.TabPageEX1.Controls.Add(Me.chkOfficiel)
        Me.TabPageEX1.Controls.Add(Me.DataTypeCreature)
        Me.TabPageEX1.Controls.Add(Me.btnCreerHeros)
        Me.TabPageEX1.Controls.Add(Me.TableLayoutPanelTypeHeros)
        Me.TabPageEX1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPageEX1.Controls.Add(Me.Label9)
        Me.TabPageEX1.Controls.Add(Me.pctImage)
        Me.TabPageEX1.Controls.Add(Me.txtDescription)
        Me.TabPageEX1.Controls.Add(Me.txtCheminImage)
        Me.TabPageEX1.Controls.Add(Me.Label1)
        Me.TabPageEX1.Location = New System.Drawing.Point(4, 25)
        Me.TabPageEX1.Name = "TabPageEX1"
        Me.TabPageEX1.Size = New System.Drawing.Size(937, 417)
        Me.TabPageEX1.TabIndex = 0
        Me.TabPageEX1.Text = "Types de créatures"
        '
        'btnAfficherTousTypes
        '
        Me.btnAfficherTousTypes.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btnAfficherTousTypes.BackgroundImage = CType(resources.GetObject("btnAfficherTousTypes.BackgroundImage"), System.Drawing.Image)
        Me.btnAfficherTousTypes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAfficherTousTypes.Location = New System.Drawing.Point(525, 216)
        Me.btnAfficherTousTypes.Name = "btnAfficherTousTypes"
        Me.btnAfficherTousTypes.Size = New System.Drawing.Size(152, 22)
        Me.btnAfficherTousTypes.TabIndex = 32
        Me.btnAfficherTousTypes.Text = "Afficher tous les types"
        Me.btnAfficherTousTypes.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(846, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Portrait"
        '
        'btnParcourir
        '
        Me.btnParcourir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnParcourir.FlatAppearance.BorderSize = 0
        Me.btnParcourir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnParcourir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnParcourir.Image = CType(resources.GetObject("btnParcourir.Image"), System.Drawing.Image)
        Me.btnParcourir.Location = New System.Drawing.Point(913, 195)
        Me.btnParcourir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnParcourir.Name = "btnParcourir"
        Me.btnParcourir.Size = New System.Drawing.Size(20, 15)
        Me.btnParcourir.TabIndex = 30
        Me.btnParcourir.UseVisualStyleBackColor = False
        '
        'TabEXCreatures
        '
        Me.TabEXCreatures.Controls.Add(Me.btnEnregistrerCreature)
        Me.TabEXCreatures.Controls.Add(Me.DataCreature)
        Me.TabEXCreatures.Controls.Add(Me.btnParcourirCreature)
        Me.TabEXCreatures.Controls.Add(Me.pctBlasonCreature)
        Me.TabEXCreatures.Controls.Add(Me.txtCheminImageCreature)
        Me.TabEXCreatures.Controls.Add(Me.TableLayoutPanel1)
        Me.TabEXCreatures.Controls.Add(Me.lblGrosNom)
        Me.TabEXCreatures.Controls.Add(Me.txtDescriptionCreature)
        Me.TabEXCreatures.Location = New System.Drawing.Point(4, 25)
        Me.TabEXCreatures.Name = "TabEXCreatures"
        Me.TabEXCreatures.Size = New System.Drawing.Size(937, 417)
        Me.TabEXCreatures.TabIndex = 1
        Me.TabEXCreatures.Text = "Créatures"
        '
        'btnEnregistrerCreature
        '
        Me.btnEnregistrerCreature.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.btnEnregistrerCreature.BackgroundImage = CType(resources.GetObject("btnEnregistrerCreature.BackgroundImage"), System.Drawing.Image)
        Me.btnEnregistrerCreature.FlatAppearance.BorderSize = 0
        Me.btnEnregistrerCreature.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEnregistrerCreature.Location = New System.Drawing.Point(796, 10)
        Me.btnEnregistrerCreature.Name = "btnEnregistrerCreature"
        Me.btnEnregistrerCreature.Size = New System.Drawing.Size(135, 22)
        Me.btnEnregistrerCreature.TabIndex = 28
        Me.btnEnregistrerCreature.Text = "Enregistrer"
        Me.btnEnregistrerCreature.UseVisualStyleBackColor = False
        Me.btnEnregistrerCreature.Visible = False
        '
        'DataCreature
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.DataCreature.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataCreature.BackgroundColor = System.Drawing.Color.White
        Me.DataCreature.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCreature.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataCreature.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataCreature.ContextMenuStrip = Me.ContextMenuStrip2
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataCreature.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataCreature.EnableHeadersVisualStyles = False
        Me.DataCreature.GridColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.DataCreature.Location = New System.Drawing.Point(5, 10)
        Me.DataCreature.Name = "DataCreature"
        Me.DataCreature.ReadOnly = True
        Me.DataCreature.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(132, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCreature.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataCreature.RowHeadersVisible = False
        Me.DataCreature.RowHeadersWidth = 25
        Me.DataCreature.Size = New System.Drawing.Size(350, 400)
        Me.DataCreature.TabIndex = 0
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFichePerso, Me.ToolStripSeparator2, Me.mnuContextSupprimerCreature})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(186, 54)
        '
        'mnuFichePerso
        '
        Me.mnuFichePerso.Name = "mnuFichePerso"
        Me.mnuFichePerso.Size = New System.Drawing.Size(185, 22)
        Me.mnuFichePerso.Text = "Fiche de personnage"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(182, 6)
        '
        'mnuContextSupprimerCreature
        '
        Me.mnuContextSupprimerCreature.Name = "mnuContextSupprimerCreature"
        Me.mnuContextSupprimerCreature.Size = New System.Drawing.Size(185, 22)
        Me.mnuContextSupprimerCreature.Text = "Supprimer"
        '
        'btnParcourirCreature
        '
        Me.btnParcourirCreature.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnParcourirCreature.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnParcourirCreature.Image = CType(resources.GetObject("btnParcourirCreature.Image"), System.Drawing.Image)
        Me.btnParcourirCreature.Location = New System.Drawing.Point(911, 397)
        Me.btnParcourirCreature.Name = "btnParcourirCreature"
        Me.btnParcourirCreature.Size = New System.Drawing.Size(20, 15)
        Me.btnParcourirCreature.TabIndex = 26
        Me.btnParcourirCreature.UseVisualStyleBackColor = True
        Me.btnParcourirCreature.Visible = False
        '
        'pctBlasonCreature
        '
        Me.pctBlasonCreature.BackColor = System.Drawing.Color.White
        Me.pctBlasonCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctBlasonCreature.Location = New System.Drawing.Point(796, 232)
        Me.pctBlasonCreature.Name = "pctBlasonCreature"
        Me.pctBlasonCreature.Size = New System.Drawing.Size(135, 180)
        Me.pctBlasonCreature.TabIndex = 3
        Me.pctBlasonCreature.TabStop = False
        Me.pctBlasonCreature.Visible = False
        '
        'txtCheminImageCreature
        '
        Me.txtCheminImageCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheminImageCreature.Location = New System.Drawing.Point(567, 25)
        Me.txtCheminImageCreature.Name = "txtCheminImageCreature"
        Me.txtCheminImageCreature.Size = New System.Drawing.Size(167, 20)
        Me.txtCheminImageCreature.TabIndex = 27
        Me.txtCheminImageCreature.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtNomCreature, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSexeCreature, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTypeCreatureCreature, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEnergieVitaleCreature, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEnergieAstraleCreature, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtKarmaCreature, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFortuneCreature, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNomCreature, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSexeCreature, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTypeCreatureCreature, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEnergieVitaleCreature, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEnergieAstraleCreature, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKarmaCreature, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFortuneCreature, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCourageCreature, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNiveauCreature, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCharismeCreature, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAdresseCreature, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblForceCreature, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAttaqueCreature, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblParadeCreature, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIntelligenceCreature, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCourageCreature, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIntelligenceCreature, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPointsAventureCreature, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPoidPortableCreature, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEnduranceCreature, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVitesseCreature, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblClasseMonstreCreature, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCharismeCreature, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAdresseCreature, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtForceCreature, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAttaqueCreature, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtParadeCreature, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNiveauCreature, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPointsAventureCreature, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPoidsPortableCreature, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtVitesseCreature, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEnduranceCreature, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtClasseMonstreCreature, 5, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(361, 32)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(570, 175)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'txtNomCreature
        '
        Me.txtNomCreature.AcceptsReturn = True
        Me.txtNomCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNomCreature.Location = New System.Drawing.Point(113, 3)
        Me.txtNomCreature.Name = "txtNomCreature"
        Me.txtNomCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtNomCreature.TabIndex = 0
        '
        'txtSexeCreature
        '
        Me.txtSexeCreature.AcceptsReturn = True
        Me.txtSexeCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSexeCreature.Location = New System.Drawing.Point(113, 28)
        Me.txtSexeCreature.Name = "txtSexeCreature"
        Me.txtSexeCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtSexeCreature.TabIndex = 1
        '
        'txtTypeCreatureCreature
        '
        Me.txtTypeCreatureCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTypeCreatureCreature.Location = New System.Drawing.Point(113, 53)
        Me.txtTypeCreatureCreature.Name = "txtTypeCreatureCreature"
        Me.txtTypeCreatureCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtTypeCreatureCreature.TabIndex = 2
        '
        'txtEnergieVitaleCreature
        '
        Me.txtEnergieVitaleCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnergieVitaleCreature.Location = New System.Drawing.Point(113, 78)
        Me.txtEnergieVitaleCreature.Name = "txtEnergieVitaleCreature"
        Me.txtEnergieVitaleCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtEnergieVitaleCreature.TabIndex = 3
        '
        'txtEnergieAstraleCreature
        '
        Me.txtEnergieAstraleCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnergieAstraleCreature.Location = New System.Drawing.Point(113, 103)
        Me.txtEnergieAstraleCreature.Name = "txtEnergieAstraleCreature"
        Me.txtEnergieAstraleCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtEnergieAstraleCreature.TabIndex = 4
        '
        'txtKarmaCreature
        '
        Me.txtKarmaCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKarmaCreature.Location = New System.Drawing.Point(113, 128)
        Me.txtKarmaCreature.Name = "txtKarmaCreature"
        Me.txtKarmaCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtKarmaCreature.TabIndex = 5
        '
        'txtFortuneCreature
        '
        Me.txtFortuneCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFortuneCreature.Location = New System.Drawing.Point(113, 153)
        Me.txtFortuneCreature.Name = "txtFortuneCreature"
        Me.txtFortuneCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtFortuneCreature.TabIndex = 6
        '
        'lblNomCreature
        '
        Me.lblNomCreature.AutoSize = True
        Me.lblNomCreature.Location = New System.Drawing.Point(3, 6)
        Me.lblNomCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblNomCreature.Name = "lblNomCreature"
        Me.lblNomCreature.Size = New System.Drawing.Size(29, 13)
        Me.lblNomCreature.TabIndex = 7
        Me.lblNomCreature.Text = "Nom"
        '
        'lblSexeCreature
        '
        Me.lblSexeCreature.AutoSize = True
        Me.lblSexeCreature.Location = New System.Drawing.Point(3, 31)
        Me.lblSexeCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblSexeCreature.Name = "lblSexeCreature"
        Me.lblSexeCreature.Size = New System.Drawing.Size(31, 13)
        Me.lblSexeCreature.TabIndex = 8
        Me.lblSexeCreature.Text = "Sexe"
        '
        'lblTypeCreatureCreature
        '
        Me.lblTypeCreatureCreature.AutoSize = True
        Me.lblTypeCreatureCreature.Location = New System.Drawing.Point(3, 56)
        Me.lblTypeCreatureCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblTypeCreatureCreature.Name = "lblTypeCreatureCreature"
        Me.lblTypeCreatureCreature.Size = New System.Drawing.Size(88, 13)
        Me.lblTypeCreatureCreature.TabIndex = 9
        Me.lblTypeCreatureCreature.Text = "Type de créature"
        '
        'lblEnergieVitaleCreature
        '
        Me.lblEnergieVitaleCreature.AutoSize = True
        Me.lblEnergieVitaleCreature.Location = New System.Drawing.Point(3, 81)
        Me.lblEnergieVitaleCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblEnergieVitaleCreature.Name = "lblEnergieVitaleCreature"
        Me.lblEnergieVitaleCreature.Size = New System.Drawing.Size(71, 13)
        Me.lblEnergieVitaleCreature.TabIndex = 10
        Me.lblEnergieVitaleCreature.Text = "Energie vitale"
        '
        'lblEnergieAstraleCreature
        '
        Me.lblEnergieAstraleCreature.AutoSize = True
        Me.lblEnergieAstraleCreature.Location = New System.Drawing.Point(3, 106)
        Me.lblEnergieAstraleCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblEnergieAstraleCreature.Name = "lblEnergieAstraleCreature"
        Me.lblEnergieAstraleCreature.Size = New System.Drawing.Size(77, 13)
        Me.lblEnergieAstraleCreature.TabIndex = 11
        Me.lblEnergieAstraleCreature.Text = "Energie astrale"
        '
        'lblKarmaCreature
        '
        Me.lblKarmaCreature.AutoSize = True
        Me.lblKarmaCreature.Location = New System.Drawing.Point(3, 131)
        Me.lblKarmaCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblKarmaCreature.Name = "lblKarmaCreature"
        Me.lblKarmaCreature.Size = New System.Drawing.Size(37, 13)
        Me.lblKarmaCreature.TabIndex = 12
        Me.lblKarmaCreature.Text = "Karma"
        '
        'lblFortuneCreature
        '
        Me.lblFortuneCreature.AutoSize = True
        Me.lblFortuneCreature.Location = New System.Drawing.Point(3, 156)
        Me.lblFortuneCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblFortuneCreature.Name = "lblFortuneCreature"
        Me.lblFortuneCreature.Size = New System.Drawing.Size(43, 13)
        Me.lblFortuneCreature.TabIndex = 13
        Me.lblFortuneCreature.Text = "Fortune"
        '
        'lblCourageCreature
        '
        Me.lblCourageCreature.AutoSize = True
        Me.lblCourageCreature.Location = New System.Drawing.Point(193, 6)
        Me.lblCourageCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblCourageCreature.Name = "lblCourageCreature"
        Me.lblCourageCreature.Size = New System.Drawing.Size(47, 13)
        Me.lblCourageCreature.TabIndex = 14
        Me.lblCourageCreature.Text = "Courage"
        '
        'lblNiveauCreature
        '
        Me.lblNiveauCreature.AutoSize = True
        Me.lblNiveauCreature.Location = New System.Drawing.Point(383, 6)
        Me.lblNiveauCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblNiveauCreature.Name = "lblNiveauCreature"
        Me.lblNiveauCreature.Size = New System.Drawing.Size(41, 13)
        Me.lblNiveauCreature.TabIndex = 15
        Me.lblNiveauCreature.Text = "Niveau"
        '
        'lblCharismeCreature
        '
        Me.lblCharismeCreature.AutoSize = True
        Me.lblCharismeCreature.Location = New System.Drawing.Point(193, 56)
        Me.lblCharismeCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblCharismeCreature.Name = "lblCharismeCreature"
        Me.lblCharismeCreature.Size = New System.Drawing.Size(50, 13)
        Me.lblCharismeCreature.TabIndex = 17
        Me.lblCharismeCreature.Text = "Charisme"
        '
        'lblAdresseCreature
        '
        Me.lblAdresseCreature.AutoSize = True
        Me.lblAdresseCreature.Location = New System.Drawing.Point(193, 81)
        Me.lblAdresseCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblAdresseCreature.Name = "lblAdresseCreature"
        Me.lblAdresseCreature.Size = New System.Drawing.Size(45, 13)
        Me.lblAdresseCreature.TabIndex = 18
        Me.lblAdresseCreature.Text = "Adresse"
        '
        'lblForceCreature
        '
        Me.lblForceCreature.AutoSize = True
        Me.lblForceCreature.Location = New System.Drawing.Point(193, 106)
        Me.lblForceCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblForceCreature.Name = "lblForceCreature"
        Me.lblForceCreature.Size = New System.Drawing.Size(34, 13)
        Me.lblForceCreature.TabIndex = 19
        Me.lblForceCreature.Text = "Force"
        '
        'lblAttaqueCreature
        '
        Me.lblAttaqueCreature.AutoSize = True
        Me.lblAttaqueCreature.Location = New System.Drawing.Point(193, 131)
        Me.lblAttaqueCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblAttaqueCreature.Name = "lblAttaqueCreature"
        Me.lblAttaqueCreature.Size = New System.Drawing.Size(44, 13)
        Me.lblAttaqueCreature.TabIndex = 20
        Me.lblAttaqueCreature.Text = "Attaque"
        '
        'lblParadeCreature
        '
        Me.lblParadeCreature.AutoSize = True
        Me.lblParadeCreature.Location = New System.Drawing.Point(193, 156)
        Me.lblParadeCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblParadeCreature.Name = "lblParadeCreature"
        Me.lblParadeCreature.Size = New System.Drawing.Size(41, 13)
        Me.lblParadeCreature.TabIndex = 21
        Me.lblParadeCreature.Text = "Parade"
        '
        'lblIntelligenceCreature
        '
        Me.lblIntelligenceCreature.AutoSize = True
        Me.lblIntelligenceCreature.Location = New System.Drawing.Point(193, 31)
        Me.lblIntelligenceCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblIntelligenceCreature.Name = "lblIntelligenceCreature"
        Me.lblIntelligenceCreature.Size = New System.Drawing.Size(61, 13)
        Me.lblIntelligenceCreature.TabIndex = 16
        Me.lblIntelligenceCreature.Text = "Intelligence"
        '
        'txtCourageCreature
        '
        Me.txtCourageCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCourageCreature.Location = New System.Drawing.Point(303, 3)
        Me.txtCourageCreature.Name = "txtCourageCreature"
        Me.txtCourageCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtCourageCreature.TabIndex = 22
        '
        'txtIntelligenceCreature
        '
        Me.txtIntelligenceCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntelligenceCreature.Location = New System.Drawing.Point(303, 28)
        Me.txtIntelligenceCreature.Name = "txtIntelligenceCreature"
        Me.txtIntelligenceCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtIntelligenceCreature.TabIndex = 23
        '
        'lblPointsAventureCreature
        '
        Me.lblPointsAventureCreature.AutoSize = True
        Me.lblPointsAventureCreature.Location = New System.Drawing.Point(383, 31)
        Me.lblPointsAventureCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblPointsAventureCreature.Name = "lblPointsAventureCreature"
        Me.lblPointsAventureCreature.Size = New System.Drawing.Size(89, 13)
        Me.lblPointsAventureCreature.TabIndex = 24
        Me.lblPointsAventureCreature.Text = "Points d'aventure"
        '
        'lblPoidPortableCreature
        '
        Me.lblPoidPortableCreature.AutoSize = True
        Me.lblPoidPortableCreature.Location = New System.Drawing.Point(383, 56)
        Me.lblPoidPortableCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblPoidPortableCreature.Name = "lblPoidPortableCreature"
        Me.lblPoidPortableCreature.Size = New System.Drawing.Size(74, 13)
        Me.lblPoidPortableCreature.TabIndex = 25
        Me.lblPoidPortableCreature.Text = "Poids portable"
        '
        'lblEnduranceCreature
        '
        Me.lblEnduranceCreature.AutoSize = True
        Me.lblEnduranceCreature.Location = New System.Drawing.Point(383, 106)
        Me.lblEnduranceCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblEnduranceCreature.Name = "lblEnduranceCreature"
        Me.lblEnduranceCreature.Size = New System.Drawing.Size(59, 13)
        Me.lblEnduranceCreature.TabIndex = 27
        Me.lblEnduranceCreature.Text = "Endurance"
        '
        'lblVitesseCreature
        '
        Me.lblVitesseCreature.AutoSize = True
        Me.lblVitesseCreature.Location = New System.Drawing.Point(383, 81)
        Me.lblVitesseCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblVitesseCreature.Name = "lblVitesseCreature"
        Me.lblVitesseCreature.Size = New System.Drawing.Size(41, 13)
        Me.lblVitesseCreature.TabIndex = 26
        Me.lblVitesseCreature.Text = "Vitesse"
        '
        'lblClasseMonstreCreature
        '
        Me.lblClasseMonstreCreature.AutoSize = True
        Me.lblClasseMonstreCreature.Location = New System.Drawing.Point(383, 131)
        Me.lblClasseMonstreCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblClasseMonstreCreature.Name = "lblClasseMonstreCreature"
        Me.lblClasseMonstreCreature.Size = New System.Drawing.Size(93, 13)
        Me.lblClasseMonstreCreature.TabIndex = 28
        Me.lblClasseMonstreCreature.Text = "Classe de monstre"
        '
        'txtCharismeCreature
        '
        Me.txtCharismeCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCharismeCreature.Location = New System.Drawing.Point(303, 53)
        Me.txtCharismeCreature.Name = "txtCharismeCreature"
        Me.txtCharismeCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtCharismeCreature.TabIndex = 30
        '
        'txtAdresseCreature
        '
        Me.txtAdresseCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdresseCreature.Location = New System.Drawing.Point(303, 78)
        Me.txtAdresseCreature.Name = "txtAdresseCreature"
        Me.txtAdresseCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtAdresseCreature.TabIndex = 31
        '
        'txtForceCreature
        '
        Me.txtForceCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForceCreature.Location = New System.Drawing.Point(303, 103)
        Me.txtForceCreature.Name = "txtForceCreature"
        Me.txtForceCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtForceCreature.TabIndex = 32
        '
        'txtAttaqueCreature
        '
        Me.txtAttaqueCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAttaqueCreature.Location = New System.Drawing.Point(303, 128)
        Me.txtAttaqueCreature.Name = "txtAttaqueCreature"
        Me.txtAttaqueCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtAttaqueCreature.TabIndex = 33
        '
        'txtParadeCreature
        '
        Me.txtParadeCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParadeCreature.Location = New System.Drawing.Point(303, 153)
        Me.txtParadeCreature.Name = "txtParadeCreature"
        Me.txtParadeCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtParadeCreature.TabIndex = 34
        '
        'txtNiveauCreature
        '
        Me.txtNiveauCreature.AcceptsReturn = True
        Me.txtNiveauCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNiveauCreature.Location = New System.Drawing.Point(493, 3)
        Me.txtNiveauCreature.Name = "txtNiveauCreature"
        Me.txtNiveauCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtNiveauCreature.TabIndex = 35
        '
        'txtPointsAventureCreature
        '
        Me.txtPointsAventureCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPointsAventureCreature.Location = New System.Drawing.Point(493, 28)
        Me.txtPointsAventureCreature.Name = "txtPointsAventureCreature"
        Me.txtPointsAventureCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtPointsAventureCreature.TabIndex = 36
        '
        'txtPoidsPortableCreature
        '
        Me.txtPoidsPortableCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPoidsPortableCreature.Location = New System.Drawing.Point(493, 53)
        Me.txtPoidsPortableCreature.Name = "txtPoidsPortableCreature"
        Me.txtPoidsPortableCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtPoidsPortableCreature.TabIndex = 37
        '
        'txtVitesseCreature
        '
        Me.txtVitesseCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVitesseCreature.Location = New System.Drawing.Point(493, 78)
        Me.txtVitesseCreature.Name = "txtVitesseCreature"
        Me.txtVitesseCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtVitesseCreature.TabIndex = 38
        '
        'txtEnduranceCreature
        '
        Me.txtEnduranceCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnduranceCreature.Location = New System.Drawing.Point(493, 103)
        Me.txtEnduranceCreature.Name = "txtEnduranceCreature"
        Me.txtEnduranceCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtEnduranceCreature.TabIndex = 39
        '
        'txtClasseMonstreCreature
        '
        Me.txtClasseMonstreCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClasseMonstreCreature.Location = New System.Drawing.Point(493, 128)
        Me.txtClasseMonstreCreature.Name = "txtClasseMonstreCreature"
        Me.txtClasseMonstreCreature.Size = New System.Drawing.Size(70, 20)
        Me.txtClasseMonstreCreature.TabIndex = 40
        '
        'lblGrosNom
        '
        Me.lblGrosNom.AutoSize = True
        Me.lblGrosNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrosNom.Location = New System.Drawing.Point(359, 8)
        Me.lblGrosNom.Name = "lblGrosNom"
        Me.lblGrosNom.Size = New System.Drawing.Size(63, 20)
        Me.lblGrosNom.TabIndex = 4
        Me.lblGrosNom.Text = "Label2"
        '
        'txtDescriptionCreature
        '
        Me.txtDescriptionCreature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescriptionCreature.Location = New System.Drawing.Point(361, 232)
        Me.txtDescriptionCreature.Multiline = True
        Me.txtDescriptionCreature.Name = "txtDescriptionCreature"
        Me.txtDescriptionCreature.Size = New System.Drawing.Size(429, 178)
        Me.txtDescriptionCreature.TabIndex = 2
        Me.txtDescriptionCreature.Visible = False
        '
        'TabEXCredits
        '
        Me.TabEXCredits.Controls.Add(Me.WebBrowser1)
        Me.TabEXCredits.Controls.Add(Me.PictureBox1)
        Me.TabEXCredits.Location = New System.Drawing.Point(4, 25)
        Me.TabEXCredits.Name = "TabEXCredits"
        Me.TabEXCredits.Size = New System.Drawing.Size(937, 417)
        Me.TabEXCredits.TabIndex = 2
        Me.TabEXCredits.Text = "?"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(343, 8)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(591, 400)
        Me.WebBrowser1.TabIndex = 5
        Me.WebBrowser1.Url = New System.Uri("http://Aide/aide.html", System.UriKind.Absolute)
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(334, 400)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'pctTitre
        '
        Me.pctTitre.BackColor = System.Drawing.Color.Transparent
        Me.pctTitre.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pctTitre.Location = New System.Drawing.Point(0, 0)
        Me.pctTitre.Name = "pctTitre"
        Me.pctTitre.Size = New System.Drawing.Size(965, 108)
        Me.pctTitre.TabIndex = 3
        Me.pctTitre.TabStop = False
        '
        'btnFermer
        '
        Me.btnFermer.BackColor = System.Drawing.Color.Transparent
        Me.btnFermer.BackgroundImage = CType(resources.GetObject("btnFermer.BackgroundImage"), System.Drawing.Image)
        Me.btnFermer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFermer.FlatAppearance.BorderSize = 0
        Me.btnFermer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFermer.Location = New System.Drawing.Point(933, 1)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(31, 21)
        Me.btnFermer.TabIndex = 30
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'btnReduire
        '
        Me.btnReduire.BackColor = System.Drawing.Color.Transparent
        Me.btnReduire.BackgroundImage = CType(resources.GetObject("btnReduire.BackgroundImage"), System.Drawing.Image)
        Me.btnReduire.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReduire.FlatAppearance.BorderSize = 0
        Me.btnReduire.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReduire.Location = New System.Drawing.Point(912, 1)
        Me.btnReduire.Name = "btnReduire"
        Me.btnReduire.Size = New System.Drawing.Size(21, 21)
        Me.btnReduire.TabIndex = 31
        Me.btnReduire.UseVisualStyleBackColor = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(965, 565)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.TabEXTypeCreature)
        Me.Controls.Add(Me.btnReduire)
        Me.Controls.Add(Me.pctTitre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalvaRa"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelTypeHeros.ResumeLayout(False)
        Me.TableLayoutPanelTypeHeros.PerformLayout()
        CType(Me.DataTypeCreature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabEXTypeCreature.ResumeLayout(False)
        Me.TabPageEX1.ResumeLayout(False)
        Me.TabPageEX1.PerformLayout()
        Me.TabEXCreatures.ResumeLayout(False)
        Me.TabEXCreatures.PerformLayout()
        CType(Me.DataCreature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.pctBlasonCreature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabEXCredits.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTitre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
