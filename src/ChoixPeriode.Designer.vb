<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixPeriode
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
        Me.TextaF = New System.Windows.Forms.TextBox()
        Me.TextbF = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextaF
        '
        Me.TextaF.Location = New System.Drawing.Point(12, 12)
        Me.TextaF.Name = "TextaF"
        Me.TextaF.Size = New System.Drawing.Size(100, 20)
        Me.TextaF.TabIndex = 0
        '
        'TextbF
        '
        Me.TextbF.Location = New System.Drawing.Point(12, 38)
        Me.TextbF.Name = "TextbF"
        Me.TextbF.Size = New System.Drawing.Size(100, 20)
        Me.TextbF.TabIndex = 1
        '
        'ChoixPeriode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(124, 70)
        Me.Controls.Add(Me.TextbF)
        Me.Controls.Add(Me.TextaF)
        Me.Name = "ChoixPeriode"
        Me.Text = "Choix de la période"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextaF As System.Windows.Forms.TextBox
    Friend WithEvents TextbF As System.Windows.Forms.TextBox
End Class
