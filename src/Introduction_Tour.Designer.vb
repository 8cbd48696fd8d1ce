<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Introduction_Tour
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
        Me.titre = New System.Windows.Forms.Label()
        Me.presentation = New System.Windows.Forms.Label()
        Me.Fermer_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'titre
        '
        Me.titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titre.Location = New System.Drawing.Point(12, 12)
        Me.titre.Name = "titre"
        Me.titre.Size = New System.Drawing.Size(460, 20)
        Me.titre.TabIndex = 0
        Me.titre.Text = "Découvrez ZENRETIX Surveillance météorologique"
        '
        'presentation
        '
        Me.presentation.Location = New System.Drawing.Point(12, 42)
        Me.presentation.Name = "presentation"
        Me.presentation.Size = New System.Drawing.Size(460, 110)
        Me.presentation.TabIndex = 1
        Me.presentation.Text = "La fenêtre principale réunit la météo de votre ville, les cartes météorologiques, les alertes et les rapports météo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Les options de l'application vous permettent de modifier à tout moment les paramètres choisis dans l'assistant de paramétrage."
        '
        'Fermer_Button
        '
        Me.Fermer_Button.Location = New System.Drawing.Point(397, 165)
        Me.Fermer_Button.Name = "Fermer_Button"
        Me.Fermer_Button.Size = New System.Drawing.Size(75, 23)
        Me.Fermer_Button.TabIndex = 2
        Me.Fermer_Button.Text = "Fermer"
        Me.Fermer_Button.UseVisualStyleBackColor = True
        '
        'Introduction_Tour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 200)
        Me.Controls.Add(Me.Fermer_Button)
        Me.Controls.Add(Me.presentation)
        Me.Controls.Add(Me.titre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Introduction_Tour"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduction Tour"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titre As System.Windows.Forms.Label
    Friend WithEvents presentation As System.Windows.Forms.Label
    Friend WithEvents Fermer_Button As System.Windows.Forms.Button
End Class
