<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licence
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
        Me.explications = New System.Windows.Forms.Label()
        Me.Lien_licence = New System.Windows.Forms.LinkLabel()
        Me.Label_clé = New System.Windows.Forms.Label()
        Me.clé_produit = New System.Windows.Forms.TextBox()
        Me.Button_activation = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'explications
        '
        Me.explications.Location = New System.Drawing.Point(12, 12)
        Me.explications.Size = New System.Drawing.Size(460, 100)
        Me.explications.TabIndex = 0
        Me.explications.Name = "explications"
        Me.explications.Text = "Saisissez votre clé produit puis cliquez sur Activer afin d'activer ZENRETIX Surveillance météorologique." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
        '
        'Lien_licence
        '
        Me.Lien_licence.AutoSize = True
        Me.Lien_licence.Location = New System.Drawing.Point(12, 115)
        Me.Lien_licence.Name = "Lien_licence"
        Me.Lien_licence.Size = New System.Drawing.Size(137, 13)
        Me.Lien_licence.TabIndex = 1
        Me.Lien_licence.TabStop = True
        Me.Lien_licence.Text = "www.meteo.example/licence"
        '
        'Label_clé
        '
        Me.Label_clé.AutoSize = True
        Me.Label_clé.Location = New System.Drawing.Point(12, 146)
        Me.Label_clé.Name = "Label_clé"
        Me.Label_clé.Size = New System.Drawing.Size(68, 13)
        Me.Label_clé.TabIndex = 2
        Me.Label_clé.Text = "Clé produit :"
        '
        'clé_produit
        '
        Me.clé_produit.Location = New System.Drawing.Point(86, 143)
        Me.clé_produit.Name = "clé_produit"
        Me.clé_produit.Size = New System.Drawing.Size(280, 20)
        Me.clé_produit.TabIndex = 3
        '
        'Button_activation
        '
        Me.Button_activation.Location = New System.Drawing.Point(372, 141)
        Me.Button_activation.Name = "Button_activation"
        Me.Button_activation.Size = New System.Drawing.Size(100, 23)
        Me.Button_activation.TabIndex = 4
        Me.Button_activation.Text = "Activer"
        '
        'Licence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 176)
        Me.Controls.Add(Me.Button_activation)
        Me.Controls.Add(Me.clé_produit)
        Me.Controls.Add(Me.Label_clé)
        Me.Controls.Add(Me.Lien_licence)
        Me.Controls.Add(Me.explications)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Licence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licence produit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents explications As System.Windows.Forms.Label
    Friend WithEvents Lien_licence As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_clé As System.Windows.Forms.Label
    Friend WithEvents clé_produit As System.Windows.Forms.TextBox
    Friend WithEvents Button_activation As System.Windows.Forms.Button
End Class
