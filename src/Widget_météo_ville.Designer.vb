<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Widget_météo_ville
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
        Me.Icone = New System.Windows.Forms.PictureBox()
        Me.ville = New System.Windows.Forms.Label()
        Me.conditions = New System.Windows.Forms.Label()
        Me.température = New System.Windows.Forms.Label()
        CType(Me.Icone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Icone
        '
        Me.Icone.BackColor = System.Drawing.Color.Transparent
        Me.Icone.Location = New System.Drawing.Point(8, 8)
        Me.Icone.Name = "Icone"
        Me.Icone.Size = New System.Drawing.Size(64, 64)
        Me.Icone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icone.TabIndex = 0
        Me.Icone.TabStop = False
        '
        'ville
        '
        Me.ville.AutoSize = True
        Me.ville.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ville.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ville.Location = New System.Drawing.Point(80, 8)
        Me.ville.Name = "ville"
        Me.ville.Size = New System.Drawing.Size(40, 16)
        Me.ville.TabIndex = 1
        Me.ville.Text = "Ville"
        '
        'conditions
        '
        Me.conditions.AutoSize = True
        Me.conditions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.conditions.Location = New System.Drawing.Point(81, 30)
        Me.conditions.Name = "conditions"
        Me.conditions.Size = New System.Drawing.Size(65, 13)
        Me.conditions.TabIndex = 2
        Me.conditions.Text = "Indisponible"
        '
        'température
        '
        Me.température.AutoSize = True
        Me.température.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.température.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.température.Location = New System.Drawing.Point(80, 48)
        Me.température.Name = "température"
        Me.température.Size = New System.Drawing.Size(37, 24)
        Me.température.TabIndex = 3
        Me.température.Text = "ND"
        '
        'Widget_météo_ville
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(230, 80)
        Me.Controls.Add(Me.température)
        Me.Controls.Add(Me.conditions)
        Me.Controls.Add(Me.ville)
        Me.Controls.Add(Me.Icone)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Widget_météo_ville"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Météo de votre ville"
        Me.TopMost = True
        CType(Me.Icone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Icone As System.Windows.Forms.PictureBox
    Friend WithEvents ville As System.Windows.Forms.Label
    Friend WithEvents conditions As System.Windows.Forms.Label
    Friend WithEvents température As System.Windows.Forms.Label
End Class
