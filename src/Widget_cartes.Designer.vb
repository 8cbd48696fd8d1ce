<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Widget_cartes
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
        Me.Carte = New System.Windows.Forms.PictureBox()
        CType(Me.Carte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Carte
        '
        Me.Carte.BackColor = System.Drawing.Color.White
        Me.Carte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Carte.Location = New System.Drawing.Point(0, 0)
        Me.Carte.Name = "Carte"
        Me.Carte.Size = New System.Drawing.Size(321, 321)
        Me.Carte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Carte.TabIndex = 0
        Me.Carte.TabStop = False
        '
        'Widget_cartes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 321)
        Me.Controls.Add(Me.Carte)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Widget_cartes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carte de vigilance"
        Me.TopMost = True
        CType(Me.Carte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Carte As System.Windows.Forms.PictureBox
End Class
