<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vidéo_introductive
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
        Me.Fermer_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Fermer_Button
        '
        Me.Fermer_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Fermer_Button.Location = New System.Drawing.Point(397, 265)
        Me.Fermer_Button.Name = "Fermer_Button"
        Me.Fermer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Fermer_Button.TabIndex = 0
        Me.Fermer_Button.Text = "Fermer"
        Me.Fermer_Button.UseVisualStyleBackColor = True
        '
        'Vidéo_introductive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(484, 300)
        Me.Controls.Add(Me.Fermer_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vidéo_introductive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vidéo introductive"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Fermer_Button As System.Windows.Forms.Button
End Class
