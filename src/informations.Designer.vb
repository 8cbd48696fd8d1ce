<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class informations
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
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.key = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.initialisation2 = New System.Windows.Forms.PictureBox()
        Me.résultat_restauration = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.initialisation3 = New System.Windows.Forms.PictureBox()
        Me.résultat_suppression = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.initialisation4 = New System.Windows.Forms.PictureBox()
        Me.résultat_restor = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Restauration_paramètres = New System.Windows.Forms.Timer(Me.components)
        Me.ZENRETIX_FilesCleaner_timer = New System.Windows.Forms.Timer(Me.components)
        Me.ZENRETIX_FilesRestor_timer = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.key, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.initialisation2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.initialisation3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.initialisation4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(680, 161)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.key)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(672, 135)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Licence du produit"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'key
        '
        Me.key.Cursor = System.Windows.Forms.Cursors.Hand
        Me.key.Image = Global.RalviLio.My.Resources.Resources.theme_licence
        Me.key.Location = New System.Drawing.Point(16, 16)
        Me.key.Name = "key"
        Me.key.Size = New System.Drawing.Size(64, 64)
        Me.key.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.key.TabIndex = 0
        Me.key.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.initialisation2)
        Me.TabPage2.Controls.Add(Me.résultat_restauration)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(672, 135)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Paramètres d'origine"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(260, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Restaurer les paramètres d'origine"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'initialisation2
        '
        Me.initialisation2.Image = Global.RalviLio.My.Resources.Resources.verification
        Me.initialisation2.Location = New System.Drawing.Point(16, 52)
        Me.initialisation2.Name = "initialisation2"
        Me.initialisation2.Size = New System.Drawing.Size(16, 16)
        Me.initialisation2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.initialisation2.TabIndex = 1
        Me.initialisation2.TabStop = False
        Me.initialisation2.Visible = False
        '
        'résultat_restauration
        '
        Me.résultat_restauration.AutoSize = True
        Me.résultat_restauration.Location = New System.Drawing.Point(38, 54)
        Me.résultat_restauration.Name = "résultat_restauration"
        Me.résultat_restauration.Size = New System.Drawing.Size(136, 13)
        Me.résultat_restauration.TabIndex = 2
        Me.résultat_restauration.Text = "Restauration en cours..."
        Me.résultat_restauration.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.initialisation3)
        Me.TabPage3.Controls.Add(Me.résultat_suppression)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(672, 135)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ZENRETIX FilesCleaner"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(260, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Exécuter ZENRETIX FilesCleaner"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'initialisation3
        '
        Me.initialisation3.Image = Global.RalviLio.My.Resources.Resources.verification
        Me.initialisation3.Location = New System.Drawing.Point(16, 52)
        Me.initialisation3.Name = "initialisation3"
        Me.initialisation3.Size = New System.Drawing.Size(16, 16)
        Me.initialisation3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.initialisation3.TabIndex = 1
        Me.initialisation3.TabStop = False
        Me.initialisation3.Visible = False
        '
        'résultat_suppression
        '
        Me.résultat_suppression.AutoSize = True
        Me.résultat_suppression.Location = New System.Drawing.Point(38, 54)
        Me.résultat_suppression.Name = "résultat_suppression"
        Me.résultat_suppression.Size = New System.Drawing.Size(136, 13)
        Me.résultat_suppression.TabIndex = 2
        Me.résultat_suppression.Text = "Nettoyage en cours..."
        Me.résultat_suppression.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.initialisation4)
        Me.TabPage4.Controls.Add(Me.résultat_restor)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(672, 135)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ZENRETIX FilesRestore"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(260, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Exécuter ZENRETIX FilesRestore"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'initialisation4
        '
        Me.initialisation4.Image = Global.RalviLio.My.Resources.Resources.verification
        Me.initialisation4.Location = New System.Drawing.Point(16, 52)
        Me.initialisation4.Name = "initialisation4"
        Me.initialisation4.Size = New System.Drawing.Size(16, 16)
        Me.initialisation4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.initialisation4.TabIndex = 1
        Me.initialisation4.TabStop = False
        Me.initialisation4.Visible = False
        '
        'résultat_restor
        '
        Me.résultat_restor.AutoSize = True
        Me.résultat_restor.Location = New System.Drawing.Point(38, 54)
        Me.résultat_restor.Name = "résultat_restor"
        Me.résultat_restor.Size = New System.Drawing.Size(136, 13)
        Me.résultat_restor.TabIndex = 2
        Me.résultat_restor.Text = "Restauration en cours..."
        Me.résultat_restor.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(672, 135)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Support"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(16, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(260, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Reporter un bug"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(672, 135)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Copyrights"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Copyright © Atelier Météo"
        '
        'informations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(680, 161)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "informations"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informations complémentaires"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.key, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.initialisation2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.initialisation3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.initialisation4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents key As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
