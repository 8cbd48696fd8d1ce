<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculs_orageux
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_secondes = New System.Windows.Forms.TextBox()
        Me.Button_calculer = New System.Windows.Forms.Button()
        Me.Label_résultat = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(460, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Comptez les secondes entre l'éclair et le tonnerre : ZENRETIX StormCalc calcule la distance de l'orage (le son parcourt environ 340 mètres par seconde)."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Secondes :"
        '
        'TextBox_secondes
        '
        Me.TextBox_secondes.Location = New System.Drawing.Point(80, 52)
        Me.TextBox_secondes.Name = "TextBox_secondes"
        Me.TextBox_secondes.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_secondes.TabIndex = 2
        '
        'Button_calculer
        '
        Me.Button_calculer.Location = New System.Drawing.Point(190, 50)
        Me.Button_calculer.Name = "Button_calculer"
        Me.Button_calculer.Size = New System.Drawing.Size(75, 23)
        Me.Button_calculer.TabIndex = 3
        Me.Button_calculer.Text = "Calculer"
        Me.Button_calculer.UseVisualStyleBackColor = True
        '
        'Label_résultat
        '
        Me.Label_résultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_résultat.Location = New System.Drawing.Point(12, 90)
        Me.Label_résultat.Name = "Label_résultat"
        Me.Label_résultat.Size = New System.Drawing.Size(460, 40)
        Me.Label_résultat.TabIndex = 4
        '
        'calculs_orageux
        '
        Me.AcceptButton = Me.Button_calculer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 140)
        Me.Controls.Add(Me.Label_résultat)
        Me.Controls.Add(Me.Button_calculer)
        Me.Controls.Add(Me.TextBox_secondes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "calculs_orageux"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX StormCalc"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_secondes As System.Windows.Forms.TextBox
    Friend WithEvents Button_calculer As System.Windows.Forms.Button
    Friend WithEvents Label_résultat As System.Windows.Forms.Label
End Class
