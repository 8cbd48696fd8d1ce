<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aide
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
        Me.choix_problème = New System.Windows.Forms.ComboBox()
        Me.illustration_problème = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'choix_problème
        '
        Me.choix_problème.FormattingEnabled = True
        Me.choix_problème.Items.AddRange(New Object() {"Problèmes d'affichage", "Problèmes d'utilisation", "Problèmes avec ZENRETIX Maps", "Problèmes avec ZENRETIX ReportReader", "Problèmes avec ZENRETIX SmartNavigator", "Problèmes avec ZENRETIX Total Care", "Problèmes avec ZENRETIX Update"})
        Me.choix_problème.Location = New System.Drawing.Point(12, 12)
        Me.choix_problème.Size = New System.Drawing.Size(460, 21)
        Me.choix_problème.TabIndex = 0
        Me.choix_problème.Text = "Choisissez votre problème..."
        Me.choix_problème.Name = "choix_problème"
        '
        'illustration_problème
        '
        Me.illustration_problème.Location = New System.Drawing.Point(12, 45)
        Me.illustration_problème.Size = New System.Drawing.Size(460, 263)
        Me.illustration_problème.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.illustration_problème.TabStop = False
        Me.illustration_problème.Name = "illustration_problème"
        '
        'Aide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 320)
        Me.Controls.Add(Me.illustration_problème)
        Me.Controls.Add(Me.choix_problème)
        Me.Name = "Aide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aide et support"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents choix_problème As System.Windows.Forms.ComboBox
    Friend WithEvents illustration_problème As System.Windows.Forms.PictureBox
End Class
