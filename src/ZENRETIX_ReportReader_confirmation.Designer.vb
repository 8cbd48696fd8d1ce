<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZENRETIX_ReportReader_confirmation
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
        Me.question = New System.Windows.Forms.Label()
        Me.Enregistrer_Button = New System.Windows.Forms.Button()
        Me.Ne_pas_enregistrer_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'question
        '
        Me.question.Location = New System.Drawing.Point(12, 12)
        Me.question.Size = New System.Drawing.Size(411, 70)
        Me.question.TabIndex = 3
        Me.question.Name = "question"
        '
        'Enregistrer_Button
        '
        Me.Enregistrer_Button.Location = New System.Drawing.Point(186, 95)
        Me.Enregistrer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Enregistrer_Button.TabIndex = 0
        Me.Enregistrer_Button.Text = "Enregistrer"
        Me.Enregistrer_Button.Name = "Enregistrer_Button"
        '
        'Ne_pas_enregistrer_Button
        '
        Me.Ne_pas_enregistrer_Button.Location = New System.Drawing.Point(267, 95)
        Me.Ne_pas_enregistrer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Ne_pas_enregistrer_Button.TabIndex = 1
        Me.Ne_pas_enregistrer_Button.Text = "Ne pas enregistrer"
        Me.Ne_pas_enregistrer_Button.Name = "Ne_pas_enregistrer_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(348, 95)
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Annuler"
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'ZENRETIX_ReportReader_confirmation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 130)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Ne_pas_enregistrer_Button)
        Me.Controls.Add(Me.Enregistrer_Button)
        Me.Controls.Add(Me.question)
        Me.AcceptButton = Me.Enregistrer_Button
        Me.CancelButton = Me.Cancel_Button
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Name = "ZENRETIX_ReportReader_confirmation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enregistrer les modifications ?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents question As System.Windows.Forms.Label
    Friend WithEvents Enregistrer_Button As System.Windows.Forms.Button
    Friend WithEvents Ne_pas_enregistrer_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
