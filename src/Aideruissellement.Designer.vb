<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aideruissellement
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aideruissellement))
        Me.PictureRuiss = New System.Windows.Forms.PictureBox()
        Me.LblTitreRuiss = New System.Windows.Forms.Label()
        Me.ToolMenu = New System.Windows.Forms.ToolStrip()
        Me.ToolStripRuissellement = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripFrance = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripMethSuperf = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripRationnelle = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripFormule = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripRetour = New System.Windows.Forms.ToolStripLabel()
        Me.RichTextFormules = New System.Windows.Forms.RichTextBox()
        CType(Me.PictureRuiss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureRuiss
        '
        Me.PictureRuiss.Image = CType(resources.GetObject("PictureRuiss.Image"), System.Drawing.Image)
        Me.PictureRuiss.Location = New System.Drawing.Point(0, 44)
        Me.PictureRuiss.Name = "PictureRuiss"
        Me.PictureRuiss.Size = New System.Drawing.Size(588, 370)
        Me.PictureRuiss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureRuiss.TabIndex = 13
        Me.PictureRuiss.TabStop = False
        '
        'LblTitreRuiss
        '
        Me.LblTitreRuiss.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitreRuiss.ForeColor = System.Drawing.Color.DarkRed
        Me.LblTitreRuiss.Location = New System.Drawing.Point(0, 9)
        Me.LblTitreRuiss.Name = "LblTitreRuiss"
        Me.LblTitreRuiss.Size = New System.Drawing.Size(584, 32)
        Me.LblTitreRuiss.TabIndex = 14
        Me.LblTitreRuiss.Text = "Coefficient de Ruissellement"
        Me.LblTitreRuiss.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolMenu
        '
        Me.ToolMenu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripRuissellement, Me.ToolStripFrance, Me.ToolStripMethSuperf, Me.ToolStripRationnelle, Me.ToolStripFormule, Me.ToolStripRetour})
        Me.ToolMenu.Location = New System.Drawing.Point(0, 436)
        Me.ToolMenu.Name = "ToolMenu"
        Me.ToolMenu.Size = New System.Drawing.Size(584, 25)
        Me.ToolMenu.TabIndex = 16
        Me.ToolMenu.Text = "ToolStrip1"
        '
        'ToolStripRuissellement
        '
        Me.ToolStripRuissellement.Image = CType(resources.GetObject("ToolStripRuissellement.Image"), System.Drawing.Image)
        Me.ToolStripRuissellement.Name = "ToolStripRuissellement"
        Me.ToolStripRuissellement.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripRuissellement.Text = "Coef Ruiss"
        '
        'ToolStripFrance
        '
        Me.ToolStripFrance.Image = CType(resources.GetObject("ToolStripFrance.Image"), System.Drawing.Image)
        Me.ToolStripFrance.Name = "ToolStripFrance"
        Me.ToolStripFrance.Size = New System.Drawing.Size(89, 22)
        Me.ToolStripFrance.Text = "Carte France"
        '
        'ToolStripMethSuperf
        '
        Me.ToolStripMethSuperf.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripMethSuperf.Image = My.Resources.Resources.doub_fleche
        Me.ToolStripMethSuperf.Name = "ToolStripMethSuperf"
        Me.ToolStripMethSuperf.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMethSuperf.Text = "Méth. Superficielle"
        '
        'ToolStripRationnelle
        '
        Me.ToolStripRationnelle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripRationnelle.Image = CType(resources.GetObject("ToolStripRationnelle.Image"), System.Drawing.Image)
        Me.ToolStripRationnelle.Name = "ToolStripRationnelle"
        Me.ToolStripRationnelle.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripRationnelle.Text = "Méth. Rationnelle"
        '
        'ToolStripFormule
        '
        Me.ToolStripFormule.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripFormule.Image = CType(resources.GetObject("ToolStripFormule.Image"), System.Drawing.Image)
        Me.ToolStripFormule.Name = "ToolStripFormule"
        Me.ToolStripFormule.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripFormule.Text = "Formules"
        '
        'ToolStripRetour
        '
        Me.ToolStripRetour.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ToolStripRetour.BackColor = System.Drawing.Color.Red
        Me.ToolStripRetour.Image = CType(resources.GetObject("ToolStripRetour.Image"), System.Drawing.Image)
        Me.ToolStripRetour.Name = "ToolStripRetour"
        Me.ToolStripRetour.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripRetour.Text = "Retour"
        '
        'RichTextFormules
        '
        Me.RichTextFormules.Location = New System.Drawing.Point(520, 421)
        Me.RichTextFormules.Name = "RichTextFormules"
        Me.RichTextFormules.Size = New System.Drawing.Size(100, 96)
        Me.RichTextFormules.TabIndex = 17
        Me.RichTextFormules.Text = ""
        Me.RichTextFormules.Visible = False
        '
        'Aideruissellement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 461)
        Me.Controls.Add(Me.RichTextFormules)
        Me.Controls.Add(Me.ToolMenu)
        Me.Controls.Add(Me.LblTitreRuiss)
        Me.Controls.Add(Me.PictureRuiss)
        Me.Name = "Aideruissellement"
        Me.Text = "Aide Ruissellement"
        CType(Me.PictureRuiss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolMenu.ResumeLayout(False)
        Me.ToolMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureRuiss As System.Windows.Forms.PictureBox
    Friend WithEvents LblTitreRuiss As System.Windows.Forms.Label
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripRuissellement As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFrance As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripRetour As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFormule As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripRationnelle As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RichTextFormules As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripMethSuperf As System.Windows.Forms.ToolStripLabel
End Class
