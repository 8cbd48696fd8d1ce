<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bienvenue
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
        Me.Activation = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.nouveautes = New System.Windows.Forms.Button()
        Me.Label_connexionerreur = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.explications = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button_activation = New System.Windows.Forms.Button()
        Me.PictureBox_activation = New System.Windows.Forms.PictureBox()
        Me.message_activation = New System.Windows.Forms.Label()
        Me.final_verification = New System.Windows.Forms.PictureBox()
        Me.Label_activationOK = New System.Windows.Forms.Label()
        Me.Label_licenceOK_explications = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.licence_final = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.si_inscription_totalcare = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Nom = New System.Windows.Forms.Label()
        Me.TextBox_nom = New System.Windows.Forms.TextBox()
        Me.Prénom = New System.Windows.Forms.Label()
        Me.TextBox_prenom = New System.Windows.Forms.TextBox()
        Me.mail = New System.Windows.Forms.Label()
        Me.TextBox_mail = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_version_windows = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_Vousetnous = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_vousnous_plus = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.oui_check = New System.Windows.Forms.RadioButton()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.non_check = New System.Windows.Forms.RadioButton()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox_son = New System.Windows.Forms.PictureBox()
        Me.Informations_image = New System.Windows.Forms.PictureBox()
        Me.Button_ignorer = New System.Windows.Forms.Button()
        Me.precedent_button = New System.Windows.Forms.Button()
        Me.Suivant_Button = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox_activation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.final_verification, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si_inscription_totalcare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_son, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informations_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Activation
        '
        Me.Activation.Interval = 1000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, -22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 424)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.PictureBox24)
        Me.TabPage1.Controls.Add(Me.nouveautes)
        Me.TabPage1.Controls.Add(Me.Label_connexionerreur)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(592, 398)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bienvenue"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(592, 50)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(12, 62)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox10.TabIndex = 1
        Me.PictureBox10.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(60, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(510, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Bienvenue dans ZENRETIX Surveillance météorologique"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(60, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 110)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cet outil va vous aider étape par étape à paramétrer votre application ZENRETIX Surveillance météorologique." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La durée du paramétrage est inférieure à 5 minutes et ne vous sera plus redemandé." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avant de continuer, veuillez préparer votre clé de licence." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour commencer le paramétrage, cliquez sur Suivant."
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(60, 218)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.TabIndex = 4
        Me.PictureBox24.TabStop = False
        '
        'nouveautes
        '
        Me.nouveautes.Location = New System.Drawing.Point(90, 216)
        Me.nouveautes.Name = "nouveautes"
        Me.nouveautes.Size = New System.Drawing.Size(200, 26)
        Me.nouveautes.TabIndex = 5
        Me.nouveautes.Text = "Découvrir les nouveautés..."
        Me.nouveautes.UseVisualStyleBackColor = True
        '
        'Label_connexionerreur
        '
        Me.Label_connexionerreur.ForeColor = System.Drawing.Color.Red
        Me.Label_connexionerreur.Location = New System.Drawing.Point(60, 260)
        Me.Label_connexionerreur.Name = "Label_connexionerreur"
        Me.Label_connexionerreur.Size = New System.Drawing.Size(510, 40)
        Me.Label_connexionerreur.TabIndex = 6
        Me.Label_connexionerreur.Text = "Aucune connexion à Internet n'a pu être établie. L'activation de votre clé produit et l'inscription à ZENRETIX Total Care nécessitent une connexion à Internet."
        Me.Label_connexionerreur.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.explications)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Button_activation)
        Me.TabPage2.Controls.Add(Me.PictureBox_activation)
        Me.TabPage2.Controls.Add(Me.message_activation)
        Me.TabPage2.Controls.Add(Me.final_verification)
        Me.TabPage2.Controls.Add(Me.Label_activationOK)
        Me.TabPage2.Controls.Add(Me.Label_licenceOK_explications)
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.licence_final)
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(592, 398)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Licence"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(592, 50)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(12, 62)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox11.TabIndex = 1
        Me.PictureBox11.TabStop = False
        '
        'explications
        '
        Me.explications.Location = New System.Drawing.Point(60, 62)
        Me.explications.Name = "explications"
        Me.explications.Size = New System.Drawing.Size(510, 70)
        Me.explications.TabIndex = 2
        Me.explications.Text = "Afin de pouvoir utiliser ZENRETIX Surveillance météorologique, vous devez activer votre clé produit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saisissez les 25 caractères de votre clé produit dans les cinq cases ci-dessous, puis cliquez sur Activation. Une connexion à Internet est nécessaire."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(60, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(510, 55)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Clé produit"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 22)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(85, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(113, 22)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(85, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(211, 22)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(85, 20)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(309, 22)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(85, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(407, 22)
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(85, 20)
        Me.TextBox5.TabIndex = 4
        '
        'Button_activation
        '
        Me.Button_activation.Location = New System.Drawing.Point(60, 205)
        Me.Button_activation.Name = "Button_activation"
        Me.Button_activation.Size = New System.Drawing.Size(110, 26)
        Me.Button_activation.TabIndex = 4
        Me.Button_activation.Text = "Activation"
        Me.Button_activation.UseVisualStyleBackColor = True
        '
        'PictureBox_activation
        '
        Me.PictureBox_activation.Image = Global.RalviLio.My.Resources.Resources.Animation_Recherche
        Me.PictureBox_activation.Location = New System.Drawing.Point(60, 206)
        Me.PictureBox_activation.Name = "PictureBox_activation"
        Me.PictureBox_activation.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_activation.TabIndex = 5
        Me.PictureBox_activation.TabStop = False
        Me.PictureBox_activation.Visible = False
        '
        'message_activation
        '
        Me.message_activation.Location = New System.Drawing.Point(90, 211)
        Me.message_activation.Name = "message_activation"
        Me.message_activation.Size = New System.Drawing.Size(400, 17)
        Me.message_activation.TabIndex = 6
        Me.message_activation.Text = "Activation de votre clé produit en cours, veuillez patienter..."
        Me.message_activation.Visible = False
        '
        'final_verification
        '
        Me.final_verification.Image = Global.RalviLio.My.Resources.Resources.verification
        Me.final_verification.Location = New System.Drawing.Point(60, 145)
        Me.final_verification.Name = "final_verification"
        Me.final_verification.Size = New System.Drawing.Size(34, 34)
        Me.final_verification.TabIndex = 7
        Me.final_verification.TabStop = False
        Me.final_verification.Visible = False
        '
        'Label_activationOK
        '
        Me.Label_activationOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_activationOK.Location = New System.Drawing.Point(100, 145)
        Me.Label_activationOK.Name = "Label_activationOK"
        Me.Label_activationOK.Size = New System.Drawing.Size(470, 20)
        Me.Label_activationOK.TabIndex = 8
        Me.Label_activationOK.Text = "Activation réussie!"
        Me.Label_activationOK.Visible = False
        '
        'Label_licenceOK_explications
        '
        Me.Label_licenceOK_explications.Location = New System.Drawing.Point(100, 168)
        Me.Label_licenceOK_explications.Name = "Label_licenceOK_explications"
        Me.Label_licenceOK_explications.Size = New System.Drawing.Size(470, 60)
        Me.Label_licenceOK_explications.TabIndex = 9
        Me.Label_licenceOK_explications.Text = "Votre clé produit a été activée avec succès. Nous vous en remercions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour continuer, cliquez sur Suivant."
        Me.Label_licenceOK_explications.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(60, 250)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.Text = "Vous n'avez pas de clé produit? Procurez-vous en une sur www.editeur-meteo.example/licence"
        '
        'licence_final
        '
        Me.licence_final.Location = New System.Drawing.Point(60, 300)
        Me.licence_final.Name = "licence_final"
        Me.licence_final.Size = New System.Drawing.Size(150, 20)
        Me.licence_final.TabIndex = 11
        Me.licence_final.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(220, 300)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(150, 40)
        Me.RichTextBox1.TabIndex = 12
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.si_inscription_totalcare)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(592, 398)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ZENRETIX Total Care"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(592, 50)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(12, 58)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox12.TabIndex = 1
        Me.PictureBox12.TabStop = False
        '
        'si_inscription_totalcare
        '
        Me.si_inscription_totalcare.Image = Global.RalviLio.My.Resources.Resources.effectuée
        Me.si_inscription_totalcare.Location = New System.Drawing.Point(12, 96)
        Me.si_inscription_totalcare.Name = "si_inscription_totalcare"
        Me.si_inscription_totalcare.Size = New System.Drawing.Size(34, 34)
        Me.si_inscription_totalcare.TabIndex = 2
        Me.si_inscription_totalcare.TabStop = False
        Me.si_inscription_totalcare.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(52, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(530, 70)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "L'inscription au programme ZENRETIX Total Care nous permet d'offrir une assistance personnalisée et plus efficace. D'autre part, l'inscription à ZENRETIX Total Care vous permettra de nous envoyer des rapports de bug, des avis de temps dangereux et bien plus..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       L'inscription ne prendra pas plus d'une minute, merci de remplir les champs ci-dessous."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.Nom)
        Me.GroupBox2.Controls.Add(Me.TextBox_nom)
        Me.GroupBox2.Controls.Add(Me.Prénom)
        Me.GroupBox2.Controls.Add(Me.TextBox_prenom)
        Me.GroupBox2.Controls.Add(Me.mail)
        Me.GroupBox2.Controls.Add(Me.TextBox_mail)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ComboBox_version_windows)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(285, 130)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Vos coordonnées"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Nom
        '
        Me.Nom.Location = New System.Drawing.Point(46, 22)
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(70, 17)
        Me.Nom.TabIndex = 1
        Me.Nom.Text = "Nom :"
        '
        'TextBox_nom
        '
        Me.TextBox_nom.Location = New System.Drawing.Point(120, 19)
        Me.TextBox_nom.Name = "TextBox_nom"
        Me.TextBox_nom.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_nom.TabIndex = 2
        '
        'Prénom
        '
        Me.Prénom.Location = New System.Drawing.Point(46, 48)
        Me.Prénom.Name = "Prénom"
        Me.Prénom.Size = New System.Drawing.Size(70, 17)
        Me.Prénom.TabIndex = 3
        Me.Prénom.Text = "Prénom :"
        '
        'TextBox_prenom
        '
        Me.TextBox_prenom.Location = New System.Drawing.Point(120, 45)
        Me.TextBox_prenom.Name = "TextBox_prenom"
        Me.TextBox_prenom.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_prenom.TabIndex = 4
        '
        'mail
        '
        Me.mail.Location = New System.Drawing.Point(46, 74)
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(70, 17)
        Me.mail.TabIndex = 5
        Me.mail.Text = "E-mail :"
        '
        'TextBox_mail
        '
        Me.TextBox_mail.Location = New System.Drawing.Point(120, 71)
        Me.TextBox_mail.Name = "TextBox_mail"
        Me.TextBox_mail.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_mail.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(46, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Windows :"
        '
        'ComboBox_version_windows
        '
        Me.ComboBox_version_windows.FormattingEnabled = True
        Me.ComboBox_version_windows.Items.AddRange(New Object() {"Windows XP", "Windows Vista", "Windows 7", "Autre"})
        Me.ComboBox_version_windows.Location = New System.Drawing.Point(120, 97)
        Me.ComboBox_version_windows.Name = "ComboBox_version_windows"
        Me.ComboBox_version_windows.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox_version_windows.TabIndex = 8
        Me.ComboBox_version_windows.Text = "Choisir dans la liste..."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox9)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.RadioButton3)
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox5.Location = New System.Drawing.Point(300, 130)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(285, 75)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Optique d'utilisation"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(46, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Vous utilisez l'application de façon :"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(46, 44)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Professionelle"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(150, 44)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Privée"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(212, 44)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "Scolaire"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(200, 16)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(80, 20)
        Me.MaskedTextBox2.TabIndex = 5
        Me.MaskedTextBox2.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox7)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(300, 210)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Autorisation e-mailing"
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(6, 14)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(46, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 17)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Recevoir nos informations :"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(180, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Oui"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(230, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "Non"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(200, 0)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(80, 20)
        Me.MaskedTextBox1.TabIndex = 4
        Me.MaskedTextBox1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox6)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Vousetnous)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TextBox_vousnous_plus)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 265)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(577, 75)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Vous et nous"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(46, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Vous avez connu Nordwind Logiciels par :"
        '
        'ComboBox_Vousetnous
        '
        Me.ComboBox_Vousetnous.FormattingEnabled = True
        Me.ComboBox_Vousetnous.Items.AddRange(New Object() {"Internet", "Un magazine", "Un ami", "Autre"})
        Me.ComboBox_Vousetnous.Location = New System.Drawing.Point(250, 19)
        Me.ComboBox_Vousetnous.Name = "ComboBox_Vousetnous"
        Me.ComboBox_Vousetnous.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox_Vousetnous.TabIndex = 2
        Me.ComboBox_Vousetnous.Text = "Choisir dans la liste..."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(46, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Plus précisément :"
        '
        'TextBox_vousnous_plus
        '
        Me.TextBox_vousnous_plus.Location = New System.Drawing.Point(250, 45)
        Me.TextBox_vousnous_plus.Name = "TextBox_vousnous_plus"
        Me.TextBox_vousnous_plus.Size = New System.Drawing.Size(315, 20)
        Me.TextBox_vousnous_plus.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Controls.Add(Me.PictureBox13)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.PictureBox15)
        Me.TabPage4.Controls.Add(Me.oui_check)
        Me.TabPage4.Controls.Add(Me.PictureBox16)
        Me.TabPage4.Controls.Add(Me.non_check)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(592, 398)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Paramètres"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(592, 50)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(12, 62)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox13.TabIndex = 1
        Me.PictureBox13.TabStop = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(60, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(510, 60)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Souhaitez-vous conserver les paramètres utilisateur de votre précédente version de ZENRETIX Surveillance météorologique?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si vous choisissez Non, les paramètres par défaut seront appliqués."
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(60, 132)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox15.TabIndex = 3
        Me.PictureBox15.TabStop = False
        '
        'oui_check
        '
        Me.oui_check.Checked = True
        Me.oui_check.Location = New System.Drawing.Point(86, 130)
        Me.oui_check.Name = "oui_check"
        Me.oui_check.Size = New System.Drawing.Size(480, 24)
        Me.oui_check.TabIndex = 4
        Me.oui_check.TabStop = True
        Me.oui_check.Text = "Oui (Conserver les paramètres de la précédente version)"
        Me.oui_check.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(60, 164)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.TabIndex = 5
        Me.PictureBox16.TabStop = False
        '
        'non_check
        '
        Me.non_check.Location = New System.Drawing.Point(86, 162)
        Me.non_check.Name = "non_check"
        Me.non_check.Size = New System.Drawing.Size(480, 36)
        Me.non_check.TabIndex = 6
        Me.non_check.Text = "Non (Appliquer les paramètres par défaut)"
        Me.non_check.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox5)
        Me.TabPage5.Controls.Add(Me.PictureBox14)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(592, 398)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Fin"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(592, 50)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.RalviLio.My.Resources.Resources.felicitations
        Me.PictureBox14.Location = New System.Drawing.Point(12, 62)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox14.TabIndex = 1
        Me.PictureBox14.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(60, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(510, 24)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Paramétrage terminé!"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(60, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(510, 60)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Félicitations! Le paramétrage de ZENRETIX Surveillance météorologique est terminé." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour lancer ZENRETIX Surveillance météorologique, cliquez sur Fermer."
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(9, 418)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 17)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Progression :"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(85, 415)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(120, 20)
        Me.ProgressBar1.TabIndex = 2
        '
        'PictureBox_son
        '
        Me.PictureBox_son.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_son.Image = Global.RalviLio.My.Resources.Resources.son_OK
        Me.PictureBox_son.Location = New System.Drawing.Point(215, 413)
        Me.PictureBox_son.Name = "PictureBox_son"
        Me.PictureBox_son.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_son.TabIndex = 3
        Me.PictureBox_son.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_son, "Activer ou désactiver la musique de l'assistant")
        '
        'Informations_image
        '
        Me.Informations_image.Location = New System.Drawing.Point(245, 413)
        Me.Informations_image.Name = "Informations_image"
        Me.Informations_image.Size = New System.Drawing.Size(24, 24)
        Me.Informations_image.TabIndex = 4
        Me.Informations_image.TabStop = False
        '
        'Button_ignorer
        '
        Me.Button_ignorer.Location = New System.Drawing.Point(278, 412)
        Me.Button_ignorer.Name = "Button_ignorer"
        Me.Button_ignorer.Size = New System.Drawing.Size(150, 26)
        Me.Button_ignorer.TabIndex = 5
        Me.Button_ignorer.Text = "Ignorer l'inscription"
        Me.Button_ignorer.UseVisualStyleBackColor = True
        Me.Button_ignorer.Visible = False
        '
        'precedent_button
        '
        Me.precedent_button.Location = New System.Drawing.Point(433, 412)
        Me.precedent_button.Name = "precedent_button"
        Me.precedent_button.Size = New System.Drawing.Size(80, 26)
        Me.precedent_button.TabIndex = 6
        Me.precedent_button.Text = "< Précédent"
        Me.precedent_button.UseVisualStyleBackColor = True
        Me.precedent_button.Visible = False
        '
        'Suivant_Button
        '
        Me.Suivant_Button.Location = New System.Drawing.Point(518, 412)
        Me.Suivant_Button.Name = "Suivant_Button"
        Me.Suivant_Button.Size = New System.Drawing.Size(75, 26)
        Me.Suivant_Button.TabIndex = 7
        Me.Suivant_Button.Text = "Suivant >"
        Me.Suivant_Button.UseVisualStyleBackColor = True
        '
        'Bienvenue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 445)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox_son)
        Me.Controls.Add(Me.Informations_image)
        Me.Controls.Add(Me.Button_ignorer)
        Me.Controls.Add(Me.precedent_button)
        Me.Controls.Add(Me.Suivant_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Bienvenue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Assistant de paramétrage de ZENRETIX Surveillance météorologique"
        CType(Me.Informations_image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_son, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.si_inscription_totalcare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.final_verification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_activation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Suivant_Button As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents precedent_button As Button
    Friend WithEvents Button_ignorer As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents explications As Label
    Friend WithEvents Button_activation As Button
    Friend WithEvents licence_final As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Activation As Timer
    Friend WithEvents Label_licenceOK_explications As Label
    Friend WithEvents Label_activationOK As Label
    Friend WithEvents final_verification As PictureBox
    Friend WithEvents message_activation As Label
    Friend WithEvents PictureBox_activation As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox_vousnous_plus As TextBox
    Friend WithEvents ComboBox_Vousetnous As ComboBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents MaskedTextBox1 As MaskedTextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents TextBox_prenom As TextBox
    Friend WithEvents TextBox_mail As TextBox
    Friend WithEvents mail As Label
    Friend WithEvents TextBox_nom As TextBox
    Friend WithEvents Prénom As Label
    Friend WithEvents Nom As Label
    Friend WithEvents MaskedTextBox2 As MaskedTextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents ComboBox_version_windows As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label

End Class
