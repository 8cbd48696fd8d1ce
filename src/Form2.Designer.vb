<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Chargement_application = New System.Windows.Forms.Timer(Me.components)
        Me.Lancement_infos = New System.Windows.Forms.Timer(Me.components)
        Me.Lancement_musique = New System.Windows.Forms.Timer(Me.components)
        Me.Chargement_paramètres_utilisateur = New System.Windows.Forms.Timer(Me.components)
        Me.Text2 = New System.Windows.Forms.Label()
        Me.image2 = New System.Windows.Forms.PictureBox()
        Me.image3 = New System.Windows.Forms.PictureBox()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.image1 = New System.Windows.Forms.PictureBox()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text_startboost = New System.Windows.Forms.Label()
        Me.Logo_startboost = New System.Windows.Forms.PictureBox()
        Me.fermeture_directe = New System.Windows.Forms.PictureBox()
        Me.TEMPORAIRE = New System.Windows.Forms.MaskedTextBox()
        Me.infos_test = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker_installation = New System.ComponentModel.BackgroundWorker()
        CType(Me.image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo_startboost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fermeture_directe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lancement_infos
        '
        Me.Lancement_infos.Enabled = True
        '
        'Text2
        '
        Me.Text2.AutoSize = True
        Me.Text2.BackColor = System.Drawing.Color.Transparent
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Text2.Location = New System.Drawing.Point(295, 294)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(195, 13)
        Me.Text2.TabIndex = 72
        Me.Text2.Text = "Chargement des paramétres utilisateur..."
        Me.Text2.UseWaitCursor = True
        '
        'image2
        '
        Me.image2.BackColor = System.Drawing.Color.Transparent
        Me.image2.Image = CType(resources.GetObject("image2.Image"), System.Drawing.Image)
        Me.image2.Location = New System.Drawing.Point(268, 293)
        Me.image2.Name = "image2"
        Me.image2.Size = New System.Drawing.Size(30, 15)
        Me.image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image2.TabIndex = 73
        Me.image2.TabStop = False
        Me.image2.UseWaitCursor = True
        Me.image2.Visible = False
        '
        'image3
        '
        Me.image3.BackColor = System.Drawing.Color.Transparent
        Me.image3.Image = CType(resources.GetObject("image3.Image"), System.Drawing.Image)
        Me.image3.Location = New System.Drawing.Point(268, 314)
        Me.image3.Name = "image3"
        Me.image3.Size = New System.Drawing.Size(30, 15)
        Me.image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image3.TabIndex = 74
        Me.image3.TabStop = False
        Me.image3.UseWaitCursor = True
        '
        'Text3
        '
        Me.Text3.AutoSize = True
        Me.Text3.BackColor = System.Drawing.Color.Transparent
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Text3.Location = New System.Drawing.Point(295, 315)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(146, 13)
        Me.Text3.TabIndex = 75
        Me.Text3.Text = "Chargement de l'application..."
        Me.Text3.UseWaitCursor = True
        '
        'image1
        '
        Me.image1.BackColor = System.Drawing.Color.Transparent
        Me.image1.Image = CType(resources.GetObject("image1.Image"), System.Drawing.Image)
        Me.image1.Location = New System.Drawing.Point(268, 272)
        Me.image1.Name = "image1"
        Me.image1.Size = New System.Drawing.Size(30, 15)
        Me.image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image1.TabIndex = 76
        Me.image1.TabStop = False
        Me.image1.UseWaitCursor = True
        '
        'Text1
        '
        Me.Text1.AutoSize = True
        Me.Text1.BackColor = System.Drawing.Color.Transparent
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Text1.Location = New System.Drawing.Point(295, 273)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(186, 13)
        Me.Text1.TabIndex = 77
        Me.Text1.Text = "Initialisation des services et modules..."
        Me.Text1.UseWaitCursor = True
        '
        'Text_startboost
        '
        Me.Text_startboost.AutoSize = True
        Me.Text_startboost.BackColor = System.Drawing.Color.Transparent
        Me.Text_startboost.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_startboost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Text_startboost.Location = New System.Drawing.Point(277, 100)
        Me.Text_startboost.Name = "Text_startboost"
        Me.Text_startboost.Size = New System.Drawing.Size(215, 14)
        Me.Text_startboost.TabIndex = 78
        Me.Text_startboost.Text = "Démarrage optimisé par ZENRETIX StartBoost™"
        Me.Text_startboost.UseWaitCursor = True
        Me.Text_startboost.Visible = False
        '
        'Logo_startboost
        '
        Me.Logo_startboost.BackColor = System.Drawing.Color.Transparent
        Me.Logo_startboost.Image = CType(resources.GetObject("Logo_startboost.Image"), System.Drawing.Image)
        Me.Logo_startboost.Location = New System.Drawing.Point(261, 99)
        Me.Logo_startboost.Name = "Logo_startboost"
        Me.Logo_startboost.Size = New System.Drawing.Size(17, 17)
        Me.Logo_startboost.TabIndex = 79
        Me.Logo_startboost.TabStop = False
        Me.Logo_startboost.UseWaitCursor = True
        Me.Logo_startboost.Visible = False
        '
        'fermeture_directe
        '
        Me.fermeture_directe.AccessibleDescription = "Permet de fermer l'application"
        Me.fermeture_directe.AccessibleName = "Fermeture"
        Me.fermeture_directe.BackColor = System.Drawing.Color.Transparent
        Me.fermeture_directe.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.fermeture_directe.Image = CType(resources.GetObject("fermeture_directe.Image"), System.Drawing.Image)
        Me.fermeture_directe.Location = New System.Drawing.Point(509, 4)
        Me.fermeture_directe.Name = "fermeture_directe"
        Me.fermeture_directe.Size = New System.Drawing.Size(13, 19)
        Me.fermeture_directe.TabIndex = 80
        Me.fermeture_directe.TabStop = False
        Me.fermeture_directe.UseWaitCursor = True
        '
        'TEMPORAIRE
        '
        Me.TEMPORAIRE.Location = New System.Drawing.Point(12, 3)
        Me.TEMPORAIRE.Name = "TEMPORAIRE"
        Me.TEMPORAIRE.Size = New System.Drawing.Size(100, 20)
        Me.TEMPORAIRE.TabIndex = 81
        Me.TEMPORAIRE.UseWaitCursor = True
        Me.TEMPORAIRE.Visible = False
        '
        'infos_test
        '
        Me.infos_test.BackColor = System.Drawing.Color.Transparent
        Me.infos_test.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infos_test.ForeColor = System.Drawing.Color.Maroon
        Me.infos_test.Location = New System.Drawing.Point(247, 170)
        Me.infos_test.Name = "infos_test"
        Me.infos_test.Size = New System.Drawing.Size(275, 99)
        Me.infos_test.TabIndex = 82
        Me.infos_test.Text = resources.GetString("infos_test.Text")
        Me.infos_test.UseWaitCursor = True
        Me.infos_test.Visible = False
        '
        'BackgroundWorker1
        '
        '
        'BackgroundWorker_installation
        '
        '
        'Form2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(540, 372)
        Me.ControlBox = False
        Me.Controls.Add(Me.infos_test)
        Me.Controls.Add(Me.TEMPORAIRE)
        Me.Controls.Add(Me.fermeture_directe)
        Me.Controls.Add(Me.Logo_startboost)
        Me.Controls.Add(Me.Text_startboost)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.image1)
        Me.Controls.Add(Me.image3)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.image2)
        Me.Controls.Add(Me.Text2)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chargement de l'application en cours..."
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UseWaitCursor = True
        CType(Me.image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo_startboost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fermeture_directe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chargement_application As System.Windows.Forms.Timer
    Friend WithEvents Lancement_infos As System.Windows.Forms.Timer
    Friend WithEvents Lancement_musique As System.Windows.Forms.Timer
    Friend WithEvents Chargement_paramètres_utilisateur As System.Windows.Forms.Timer
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents image2 As System.Windows.Forms.PictureBox
    Friend WithEvents image3 As System.Windows.Forms.PictureBox
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents image1 As System.Windows.Forms.PictureBox
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text_startboost As System.Windows.Forms.Label
    Friend WithEvents Logo_startboost As System.Windows.Forms.PictureBox
    Friend WithEvents fermeture_directe As System.Windows.Forms.PictureBox
    Friend WithEvents TEMPORAIRE As System.Windows.Forms.MaskedTextBox
    Friend WithEvents infos_test As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker_installation As System.ComponentModel.BackgroundWorker
End Class
