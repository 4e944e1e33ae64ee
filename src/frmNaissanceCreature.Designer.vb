<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNaissanceCreature
    Inherits System.Windows.Forms.Form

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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNaissanceCreature))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblSexe = New System.Windows.Forms.Label
        Me.lblLibelleCreature = New System.Windows.Forms.Label
        Me.lstSexe = New System.Windows.Forms.ComboBox
        Me.txtNiveau = New System.Windows.Forms.TextBox
        Me.txtNom = New System.Windows.Forms.TextBox
        Me.lblNom = New System.Windows.Forms.Label
        Me.lblNiveau = New System.Windows.Forms.Label
        Me.lblTypeCreature = New System.Windows.Forms.Label
        Me.btnNaissance = New System.Windows.Forms.Button
        Me.btnFermer = New System.Windows.Forms.Button
        Me.btnReduire = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblSexe, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLibelleCreature, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lstSexe, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNiveau, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNom, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNom, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNiveau, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTypeCreature, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 43)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(300, 100)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'lblSexe
        '
        Me.lblSexe.AutoSize = True
        Me.lblSexe.Location = New System.Drawing.Point(3, 81)
        Me.lblSexe.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblSexe.Name = "lblSexe"
        Me.lblSexe.Size = New System.Drawing.Size(81, 13)
        Me.lblSexe.TabIndex = 6
        Me.lblSexe.Text = "Vous êtes un(e)"
        '
        'lblLibelleCreature
        '
        Me.lblLibelleCreature.AutoSize = True
        Me.lblLibelleCreature.Location = New System.Drawing.Point(3, 6)
        Me.lblLibelleCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblLibelleCreature.Name = "lblLibelleCreature"
        Me.lblLibelleCreature.Size = New System.Drawing.Size(69, 13)
        Me.lblLibelleCreature.TabIndex = 3
        Me.lblLibelleCreature.Text = "Vous êtes un"
        '
        'lstSexe
        '
        Me.lstSexe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSexe.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lstSexe.FormattingEnabled = True
        Me.lstSexe.Location = New System.Drawing.Point(153, 78)
        Me.lstSexe.Name = "lstSexe"
        Me.lstSexe.Size = New System.Drawing.Size(140, 21)
        Me.lstSexe.TabIndex = 0
        '
        'txtNiveau
        '
        Me.txtNiveau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNiveau.Location = New System.Drawing.Point(153, 28)
        Me.txtNiveau.Name = "txtNiveau"
        Me.txtNiveau.Size = New System.Drawing.Size(50, 20)
        Me.txtNiveau.TabIndex = 1
        '
        'txtNom
        '
        Me.txtNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNom.Location = New System.Drawing.Point(153, 53)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(140, 20)
        Me.txtNom.TabIndex = 2
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(3, 56)
        Me.lblNom.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(72, 13)
        Me.lblNom.TabIndex = 7
        Me.lblNom.Text = "Votre nom est"
        '
        'lblNiveau
        '
        Me.lblNiveau.AutoSize = True
        Me.lblNiveau.Location = New System.Drawing.Point(3, 31)
        Me.lblNiveau.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblNiveau.Name = "lblNiveau"
        Me.lblNiveau.Size = New System.Drawing.Size(67, 13)
        Me.lblNiveau.TabIndex = 8
        Me.lblNiveau.Text = "Votre niveau"
        '
        'lblTypeCreature
        '
        Me.lblTypeCreature.AutoSize = True
        Me.lblTypeCreature.Location = New System.Drawing.Point(153, 6)
        Me.lblTypeCreature.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.lblTypeCreature.Name = "lblTypeCreature"
        Me.lblTypeCreature.Size = New System.Drawing.Size(39, 13)
        Me.lblTypeCreature.TabIndex = 9
        Me.lblTypeCreature.Text = "Label4"
        '
        'btnNaissance
        '
        Me.btnNaissance.BackgroundImage = CType(resources.GetObject("btnNaissance.BackgroundImage"), System.Drawing.Image)
        Me.btnNaissance.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNaissance.Location = New System.Drawing.Point(95, 149)
        Me.btnNaissance.Name = "btnNaissance"
        Me.btnNaissance.Size = New System.Drawing.Size(135, 22)
        Me.btnNaissance.TabIndex = 6
        Me.btnNaissance.Text = "Donner naissance"
        Me.btnNaissance.UseVisualStyleBackColor = True
        '
        'btnFermer
        '
        Me.btnFermer.BackColor = System.Drawing.Color.Transparent
        Me.btnFermer.BackgroundImage = CType(resources.GetObject("btnFermer.BackgroundImage"), System.Drawing.Image)
        Me.btnFermer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFermer.FlatAppearance.BorderSize = 0
        Me.btnFermer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFermer.Location = New System.Drawing.Point(293, 1)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(31, 21)
        Me.btnFermer.TabIndex = 31
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'btnReduire
        '
        Me.btnReduire.BackColor = System.Drawing.Color.Transparent
        Me.btnReduire.BackgroundImage = CType(resources.GetObject("btnReduire.BackgroundImage"), System.Drawing.Image)
        Me.btnReduire.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReduire.FlatAppearance.BorderSize = 0
        Me.btnReduire.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReduire.Location = New System.Drawing.Point(272, 1)
        Me.btnReduire.Name = "btnReduire"
        Me.btnReduire.Size = New System.Drawing.Size(21, 21)
        Me.btnReduire.TabIndex = 32
        Me.btnReduire.UseVisualStyleBackColor = False
        '
        'frmNaissanceCreature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(325, 180)
        Me.Controls.Add(Me.btnReduire)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnNaissance)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "frmNaissanceCreature"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmNaissanceCreature"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblLibelleCreature As System.Windows.Forms.Label
    Friend WithEvents lstSexe As System.Windows.Forms.ComboBox
    Friend WithEvents txtNiveau As System.Windows.Forms.TextBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents lblSexe As System.Windows.Forms.Label
    Friend WithEvents lblNom As System.Windows.Forms.Label
    Friend WithEvents lblNiveau As System.Windows.Forms.Label
    Friend WithEvents lblTypeCreature As System.Windows.Forms.Label
    Friend WithEvents btnNaissance As System.Windows.Forms.Button
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents btnReduire As System.Windows.Forms.Button
End Class
