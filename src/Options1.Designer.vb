Partial Class Options1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Vous pouvez la modifier à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextCouleurFond = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextCouleurTexte = New System.Windows.Forms.TextBox()
        Me.BtRevers = New System.Windows.Forms.Button()
        Me.ComboGrille = New System.Windows.Forms.ComboBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Veri = New System.Windows.Forms.CheckBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me._Option4_6 = New System.Windows.Forms.RadioButton()
        Me._Option4_5 = New System.Windows.Forms.RadioButton()
        Me._Option4_4 = New System.Windows.Forms.RadioButton()
        Me._Option4_3 = New System.Windows.Forms.RadioButton()
        Me._Option4_2 = New System.Windows.Forms.RadioButton()
        Me._Option4_1 = New System.Windows.Forms.RadioButton()
        Me._Option4_0 = New System.Windows.Forms.RadioButton()
        Me.Duree = New System.Windows.Forms.TextBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me._Option2_1 = New System.Windows.Forms.RadioButton()
        Me._Option2_0 = New System.Windows.Forms.RadioButton()
        Me._NomJoueur_1 = New System.Windows.Forms.TextBox()
        Me._NomJoueur_2 = New System.Windows.Forms.TextBox()
        Me._Option1_2 = New System.Windows.Forms.RadioButton()
        Me._Option1_1 = New System.Windows.Forms.RadioButton()
        Me._Option1_0 = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NomJoueur = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Option4 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TrackBarNiveau = New System.Windows.Forms.TrackBar()
        Me.CBJeuContreOrdi = New System.Windows.Forms.CheckBox()
        Me.Lbniv5 = New System.Windows.Forms.Label()
        Me.Lbniv4 = New System.Windows.Forms.Label()
        Me.Lbniv2 = New System.Windows.Forms.Label()
        Me.Lbniv3 = New System.Windows.Forms.Label()
        Me.CheckBoxSons = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Lbniv1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBoxRef = New System.Windows.Forms.PictureBox()
        Me.LigneFineH12 = New System.Windows.Forms.Label()
        Me.LigneFineH14 = New System.Windows.Forms.Label()
        Me.LigneFineH13 = New System.Windows.Forms.Label()
        Me.LigneFineH11 = New System.Windows.Forms.Label()
        Me.LigneFineH10 = New System.Windows.Forms.Label()
        Me.LigneFineH9 = New System.Windows.Forms.Label()
        Me.LigneFineH8 = New System.Windows.Forms.Label()
        Me.LigneFineH7 = New System.Windows.Forms.Label()
        Me.LigneFineH6 = New System.Windows.Forms.Label()
        Me.LigneFineH5 = New System.Windows.Forms.Label()
        Me.LigneFineH4 = New System.Windows.Forms.Label()
        Me.LigneFineH3 = New System.Windows.Forms.Label()
        Me.LigneFineH2 = New System.Windows.Forms.Label()
        Me.LigneFineH1 = New System.Windows.Forms.Label()
        Me.LigneFine14 = New System.Windows.Forms.Label()
        Me.LigneFine13 = New System.Windows.Forms.Label()
        Me.LigneFine12 = New System.Windows.Forms.Label()
        Me.LigneFine11 = New System.Windows.Forms.Label()
        Me.LigneFine10 = New System.Windows.Forms.Label()
        Me.LigneFine9 = New System.Windows.Forms.Label()
        Me.LigneFine8 = New System.Windows.Forms.Label()
        Me.LigneFine7 = New System.Windows.Forms.Label()
        Me.LigneFine6 = New System.Windows.Forms.Label()
        Me.LigneFine5 = New System.Windows.Forms.Label()
        Me.LigneFine4 = New System.Windows.Forms.Label()
        Me.LigneFine3 = New System.Windows.Forms.Label()
        Me.LigneFine2 = New System.Windows.Forms.Label()
        Me.LigneFine1 = New System.Windows.Forms.Label()
        Me.LigneEpaisse4 = New System.Windows.Forms.Label()
        Me.LigneEpaisse1 = New System.Windows.Forms.Label()
        Me.LigneEpaisse3 = New System.Windows.Forms.Label()
        Me.LigneEpaisse2 = New System.Windows.Forms.Label()
        Me.Grille = New System.Windows.Forms.PictureBox()
        Me.Classique = New System.Windows.Forms.PictureBox()
        Me.Carrefour = New System.Windows.Forms.PictureBox()
        Me.PlateauDefaut = New System.Windows.Forms.PictureBox()
        Me.Picturefond_blanc = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckDicoSimp = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckCouleurTexte = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFondPerso = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ImageM_1 = New System.Windows.Forms.PictureBox()
        Me._Image1_1 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonJetonsModernes = New System.Windows.Forms.RadioButton()
        Me.RadioButtonJetonsClassiques = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioFondg2 = New System.Windows.Forms.RadioButton()
        Me.RadioFondg1 = New System.Windows.Forms.RadioButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Frame4.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.NomJoueur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarNiveau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBoxRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Classique, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carrefour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateauDefaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picturefond_blanc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ImageM_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(350, 396)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(149, 32)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Aide"
        Me.ToolTip1.SetToolTip(Me.Button3, "Aide")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextCouleurFond
        '
        Me.TextCouleurFond.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextCouleurFond.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextCouleurFond.Location = New System.Drawing.Point(260, 43)
        Me.TextCouleurFond.Multiline = True
        Me.TextCouleurFond.Name = "TextCouleurFond"
        Me.TextCouleurFond.ReadOnly = True
        Me.TextCouleurFond.Size = New System.Drawing.Size(75, 70)
        Me.TextCouleurFond.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.TextCouleurFond, "Cliquez ici pour personnaliser la couleur de fond")
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(251, 36)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(93, 84)
        Me.TextBox1.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Cliquez ici pour personnaliser la couleur de fond")
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(386, 36)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(93, 84)
        Me.TextBox2.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Cliquez ici pour personnaliser la couleur de fond")
        '
        'TextCouleurTexte
        '
        Me.TextCouleurTexte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextCouleurTexte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextCouleurTexte.Location = New System.Drawing.Point(395, 44)
        Me.TextCouleurTexte.Multiline = True
        Me.TextCouleurTexte.Name = "TextCouleurTexte"
        Me.TextCouleurTexte.ReadOnly = True
        Me.TextCouleurTexte.Size = New System.Drawing.Size(75, 69)
        Me.TextCouleurTexte.TabIndex = 128
        Me.ToolTip1.SetToolTip(Me.TextCouleurTexte, "Cliquez ici pour personnaliser la couleur de texte")
        '
        'BtRevers
        '
        Me.BtRevers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtRevers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRevers.ForeColor = System.Drawing.Color.Black
        Me.BtRevers.Location = New System.Drawing.Point(160, 22)
        Me.BtRevers.Name = "BtRevers"
        Me.BtRevers.Size = New System.Drawing.Size(42, 24)
        Me.BtRevers.TabIndex = 40
        Me.BtRevers.Text = "..."
        Me.ToolTip1.SetToolTip(Me.BtRevers, "Choisir une image de fond (ecran>1024x768)")
        Me.BtRevers.UseVisualStyleBackColor = True
        '
        'ComboGrille
        '
        Me.ComboGrille.BackColor = System.Drawing.SystemColors.Window
        Me.ComboGrille.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboGrille.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboGrille.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboGrille.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboGrille.IntegralHeight = False
        Me.ComboGrille.Items.AddRange(New Object() {"Grille par défaut", "Etoile", "Carrefour", "Excentrique", "Losange", "Quadruples", "Megaprime", "Périphérie", "Parcimonie", "Couronne", "Sans prime"})
        Me.ComboGrille.Location = New System.Drawing.Point(175, 12)
        Me.ComboGrille.Name = "ComboGrille"
        Me.ComboGrille.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboGrille.Size = New System.Drawing.Size(159, 26)
        Me.ComboGrille.TabIndex = 40
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.White
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(14, 57)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(33, 23)
        Me.Text2.TabIndex = 18
        Me.Text2.Text = "2"
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(14, 25)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(33, 23)
        Me.Text1.TabIndex = 17
        Me.Text1.Text = "2"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.Transparent
        Me.Check2.Checked = True
        Me.Check2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check2.ForeColor = System.Drawing.Color.Black
        Me.Check2.Location = New System.Drawing.Point(19, 16)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(197, 49)
        Me.Check2.TabIndex = 10
        Me.Check2.Text = "Masquer les lettres de l'adversaire"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Veri
        '
        Me.Veri.BackColor = System.Drawing.Color.Transparent
        Me.Veri.Checked = True
        Me.Veri.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Veri.Cursor = System.Windows.Forms.Cursors.Default
        Me.Veri.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Veri.ForeColor = System.Drawing.Color.Black
        Me.Veri.Location = New System.Drawing.Point(16, 27)
        Me.Veri.Name = "Veri"
        Me.Veri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Veri.Size = New System.Drawing.Size(205, 25)
        Me.Veri.TabIndex = 16
        Me.Veri.Text = "Vérifier la validité des mots"
        Me.Veri.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.Transparent
        Me.Frame4.Controls.Add(Me._Option4_6)
        Me.Frame4.Controls.Add(Me._Option4_5)
        Me.Frame4.Controls.Add(Me._Option4_4)
        Me.Frame4.Controls.Add(Me._Option4_3)
        Me.Frame4.Controls.Add(Me._Option4_2)
        Me.Frame4.Controls.Add(Me._Option4_1)
        Me.Frame4.Controls.Add(Me._Option4_0)
        Me.Frame4.ForeColor = System.Drawing.Color.DarkViolet
        Me.Frame4.Location = New System.Drawing.Point(21, 6)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(185, 218)
        Me.Frame4.TabIndex = 30
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Couleur de fond"
        '
        '_Option4_6
        '
        Me._Option4_6.BackColor = System.Drawing.Color.Transparent
        Me._Option4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_6.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_6, CType(6, Short))
        Me._Option4_6.Location = New System.Drawing.Point(32, 185)
        Me._Option4_6.Name = "_Option4_6"
        Me._Option4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_6.Size = New System.Drawing.Size(105, 23)
        Me._Option4_6.TabIndex = 39
        Me._Option4_6.TabStop = True
        Me._Option4_6.Text = "Vert foncé"
        Me._Option4_6.UseVisualStyleBackColor = False
        '
        '_Option4_5
        '
        Me._Option4_5.BackColor = System.Drawing.Color.Transparent
        Me._Option4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_5.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_5, CType(5, Short))
        Me._Option4_5.Location = New System.Drawing.Point(32, 158)
        Me._Option4_5.Name = "_Option4_5"
        Me._Option4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_5.Size = New System.Drawing.Size(105, 23)
        Me._Option4_5.TabIndex = 39
        Me._Option4_5.TabStop = True
        Me._Option4_5.Text = "Taupe"
        Me._Option4_5.UseVisualStyleBackColor = False
        '
        '_Option4_4
        '
        Me._Option4_4.BackColor = System.Drawing.Color.Transparent
        Me._Option4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_4.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_4, CType(4, Short))
        Me._Option4_4.Location = New System.Drawing.Point(32, 130)
        Me._Option4_4.Name = "_Option4_4"
        Me._Option4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_4.Size = New System.Drawing.Size(105, 26)
        Me._Option4_4.TabIndex = 15
        Me._Option4_4.TabStop = True
        Me._Option4_4.Text = "Mauve"
        Me._Option4_4.UseVisualStyleBackColor = False
        '
        '_Option4_3
        '
        Me._Option4_3.BackColor = System.Drawing.Color.Transparent
        Me._Option4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_3.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_3, CType(3, Short))
        Me._Option4_3.Location = New System.Drawing.Point(32, 104)
        Me._Option4_3.Name = "_Option4_3"
        Me._Option4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_3.Size = New System.Drawing.Size(105, 24)
        Me._Option4_3.TabIndex = 14
        Me._Option4_3.TabStop = True
        Me._Option4_3.Text = "Saumon"
        Me._Option4_3.UseVisualStyleBackColor = False
        '
        '_Option4_2
        '
        Me._Option4_2.BackColor = System.Drawing.Color.Transparent
        Me._Option4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_2.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_2, CType(2, Short))
        Me._Option4_2.Location = New System.Drawing.Point(32, 78)
        Me._Option4_2.Name = "_Option4_2"
        Me._Option4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_2.Size = New System.Drawing.Size(97, 24)
        Me._Option4_2.TabIndex = 13
        Me._Option4_2.TabStop = True
        Me._Option4_2.Text = "Turquoise"
        Me._Option4_2.UseVisualStyleBackColor = False
        '
        '_Option4_1
        '
        Me._Option4_1.BackColor = System.Drawing.Color.Transparent
        Me._Option4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_1.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_1, CType(1, Short))
        Me._Option4_1.Location = New System.Drawing.Point(32, 50)
        Me._Option4_1.Name = "_Option4_1"
        Me._Option4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_1.Size = New System.Drawing.Size(89, 29)
        Me._Option4_1.TabIndex = 12
        Me._Option4_1.TabStop = True
        Me._Option4_1.Text = "Vert"
        Me._Option4_1.UseVisualStyleBackColor = False
        '
        '_Option4_0
        '
        Me._Option4_0.BackColor = System.Drawing.Color.Transparent
        Me._Option4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option4_0.ForeColor = System.Drawing.Color.Black
        Me.Option4.SetIndex(Me._Option4_0, CType(0, Short))
        Me._Option4_0.Location = New System.Drawing.Point(32, 22)
        Me._Option4_0.Name = "_Option4_0"
        Me._Option4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_0.Size = New System.Drawing.Size(89, 34)
        Me._Option4_0.TabIndex = 11
        Me._Option4_0.TabStop = True
        Me._Option4_0.Text = "Beige"
        Me._Option4_0.UseVisualStyleBackColor = False
        '
        'Duree
        '
        Me.Duree.AcceptsReturn = True
        Me.Duree.BackColor = System.Drawing.Color.White
        Me.Duree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Duree.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Duree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Duree.Location = New System.Drawing.Point(309, 175)
        Me.Duree.MaxLength = 4
        Me.Duree.Name = "Duree"
        Me.Duree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Duree.Size = New System.Drawing.Size(33, 23)
        Me.Duree.TabIndex = 20
        Me.Duree.Text = "600"
        Me.Duree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.Transparent
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.ForeColor = System.Drawing.Color.Black
        Me.Check1.Location = New System.Drawing.Point(310, 142)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(129, 23)
        Me.Check1.TabIndex = 19
        Me.Check1.Text = "Temps limité"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me._Option2_1)
        Me.Frame1.Controls.Add(Me._Option2_0)
        Me.Frame1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Frame1.Location = New System.Drawing.Point(289, 15)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(202, 85)
        Me.Frame1.TabIndex = 28
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Tirage des lettres"
        '
        '_Option2_1
        '
        Me._Option2_1.BackColor = System.Drawing.Color.Transparent
        Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_1.ForeColor = System.Drawing.Color.Black
        Me.Option2.SetIndex(Me._Option2_1, CType(1, Short))
        Me._Option2_1.Location = New System.Drawing.Point(40, 48)
        Me._Option2_1.Name = "_Option2_1"
        Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_1.Size = New System.Drawing.Size(105, 27)
        Me._Option2_1.TabIndex = 9
        Me._Option2_1.TabStop = True
        Me._Option2_1.Text = "Manuel"
        Me._Option2_1.UseVisualStyleBackColor = False
        '
        '_Option2_0
        '
        Me._Option2_0.BackColor = System.Drawing.Color.Transparent
        Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option2_0.ForeColor = System.Drawing.Color.Black
        Me.Option2.SetIndex(Me._Option2_0, CType(0, Short))
        Me._Option2_0.Location = New System.Drawing.Point(40, 24)
        Me._Option2_0.Name = "_Option2_0"
        Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_0.Size = New System.Drawing.Size(137, 25)
        Me._Option2_0.TabIndex = 8
        Me._Option2_0.TabStop = True
        Me._Option2_0.Text = "Automatique"
        Me._Option2_0.UseVisualStyleBackColor = False
        '
        '_NomJoueur_1
        '
        Me._NomJoueur_1.AcceptsReturn = True
        Me._NomJoueur_1.BackColor = System.Drawing.Color.White
        Me._NomJoueur_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NomJoueur_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NomJoueur.SetIndex(Me._NomJoueur_1, CType(1, Short))
        Me._NomJoueur_1.Location = New System.Drawing.Point(89, 257)
        Me._NomJoueur_1.MaxLength = 9
        Me._NomJoueur_1.Name = "_NomJoueur_1"
        Me._NomJoueur_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NomJoueur_1.Size = New System.Drawing.Size(140, 26)
        Me._NomJoueur_1.TabIndex = 3
        Me._NomJoueur_1.Text = "Joueur-1"
        Me._NomJoueur_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_NomJoueur_2
        '
        Me._NomJoueur_2.AcceptsReturn = True
        Me._NomJoueur_2.BackColor = System.Drawing.SystemColors.Window
        Me._NomJoueur_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NomJoueur_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NomJoueur.SetIndex(Me._NomJoueur_2, CType(2, Short))
        Me._NomJoueur_2.Location = New System.Drawing.Point(89, 300)
        Me._NomJoueur_2.MaxLength = 9
        Me._NomJoueur_2.Name = "_NomJoueur_2"
        Me._NomJoueur_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NomJoueur_2.Size = New System.Drawing.Size(140, 26)
        Me._NomJoueur_2.TabIndex = 4
        Me._NomJoueur_2.Text = "Joueur-2"
        Me._NomJoueur_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Option1_2
        '
        Me._Option1_2.BackColor = System.Drawing.Color.Transparent
        Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_2.ForeColor = System.Drawing.Color.Black
        Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
        Me._Option1_2.Location = New System.Drawing.Point(17, 59)
        Me._Option1_2.Name = "_Option1_2"
        Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_2.Size = New System.Drawing.Size(121, 28)
        Me._Option1_2.TabIndex = 1
        Me._Option1_2.TabStop = True
        Me._Option1_2.Text = "Tirage commun"
        Me._Option1_2.UseVisualStyleBackColor = False
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.Color.Transparent
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.Color.Black
        Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
        Me._Option1_1.Location = New System.Drawing.Point(16, 24)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(185, 30)
        Me._Option1_1.TabIndex = 0
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Partie normale"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.Color.Transparent
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.Color.Black
        Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
        Me._Option1_0.Location = New System.Drawing.Point(16, 93)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(158, 32)
        Me._Option1_0.TabIndex = 2
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Entraînement solo"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.DarkViolet
        Me.Frame3.Location = New System.Drawing.Point(289, 119)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(201, 97)
        Me.Frame3.TabIndex = 29
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Chrono"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(55, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(132, 21)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Secondes/coup"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Transparent
        Me.Frame5.Controls.Add(Me.Veri)
        Me.Frame5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(25, 233)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(233, 69)
        Me.Frame5.TabIndex = 33
        Me.Frame5.TabStop = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.Transparent
        Me.Frame6.Controls.Add(Me.Label7)
        Me.Frame6.Controls.Add(Me.Label6)
        Me.Frame6.Controls.Add(Me.Text1)
        Me.Frame6.Controls.Add(Me.Text2)
        Me.Frame6.ForeColor = System.Drawing.Color.DarkViolet
        Me.Frame6.Location = New System.Drawing.Point(25, 119)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(233, 97)
        Me.Frame6.TabIndex = 34
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Répartition voyelles et consonnes"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(53, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(168, 17)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Consonnes au minimum"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(53, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(168, 17)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Voyelles au minimum"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Transparent
        Me.Frame2.Controls.Add(Me._Option1_0)
        Me.Frame2.Controls.Add(Me._Option1_2)
        Me.Frame2.Controls.Add(Me._Option1_1)
        Me.Frame2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.DarkViolet
        Me.Frame2.Location = New System.Drawing.Point(16, 14)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(226, 134)
        Me.Frame2.TabIndex = 26
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Type de partie"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(88, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(81, 20)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Grille"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(15, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(223, 96)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "A tout moment les 2 joueurs sont confrontés au même tirage."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label2.Location = New System.Drawing.Point(6, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(75, 20)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Joueur 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label1.Location = New System.Drawing.Point(8, 262)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Joueur 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(6, 396)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 32)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(138, 396)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 32)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Annuler"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(342, 309)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(149, 32)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Valeurs par défaut"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TrackBarNiveau
        '
        Me.TrackBarNiveau.LargeChange = 1
        Me.TrackBarNiveau.Location = New System.Drawing.Point(277, 91)
        Me.TrackBarNiveau.Maximum = 5
        Me.TrackBarNiveau.Minimum = 1
        Me.TrackBarNiveau.Name = "TrackBarNiveau"
        Me.TrackBarNiveau.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarNiveau.Size = New System.Drawing.Size(45, 190)
        Me.TrackBarNiveau.TabIndex = 47
        Me.TrackBarNiveau.Value = 3
        '
        'CBJeuContreOrdi
        '
        Me.CBJeuContreOrdi.AutoSize = True
        Me.CBJeuContreOrdi.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBJeuContreOrdi.ForeColor = System.Drawing.Color.DarkRed
        Me.CBJeuContreOrdi.Location = New System.Drawing.Point(17, 37)
        Me.CBJeuContreOrdi.Name = "CBJeuContreOrdi"
        Me.CBJeuContreOrdi.Size = New System.Drawing.Size(178, 23)
        Me.CBJeuContreOrdi.TabIndex = 49
        Me.CBJeuContreOrdi.Text = "Jeu contre l'ordinateur"
        Me.CBJeuContreOrdi.UseVisualStyleBackColor = True
        '
        'Lbniv5
        '
        Me.Lbniv5.BackColor = System.Drawing.Color.Transparent
        Me.Lbniv5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbniv5.ForeColor = System.Drawing.Color.Black
        Me.Lbniv5.Location = New System.Drawing.Point(317, 97)
        Me.Lbniv5.Name = "Lbniv5"
        Me.Lbniv5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbniv5.Size = New System.Drawing.Size(170, 23)
        Me.Lbniv5.TabIndex = 50
        Me.Lbniv5.Text = "Champion (score maximal)"
        '
        'Lbniv4
        '
        Me.Lbniv4.BackColor = System.Drawing.Color.Transparent
        Me.Lbniv4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbniv4.ForeColor = System.Drawing.Color.Black
        Me.Lbniv4.Location = New System.Drawing.Point(317, 138)
        Me.Lbniv4.Name = "Lbniv4"
        Me.Lbniv4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbniv4.Size = New System.Drawing.Size(162, 23)
        Me.Lbniv4.TabIndex = 51
        Me.Lbniv4.Text = "Joueur chevronné"
        '
        'Lbniv2
        '
        Me.Lbniv2.BackColor = System.Drawing.Color.Transparent
        Me.Lbniv2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbniv2.ForeColor = System.Drawing.Color.Black
        Me.Lbniv2.Location = New System.Drawing.Point(317, 218)
        Me.Lbniv2.Name = "Lbniv2"
        Me.Lbniv2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbniv2.Size = New System.Drawing.Size(162, 23)
        Me.Lbniv2.TabIndex = 52
        Me.Lbniv2.Text = "Joueur moyen"
        '
        'Lbniv3
        '
        Me.Lbniv3.BackColor = System.Drawing.Color.Transparent
        Me.Lbniv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbniv3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbniv3.ForeColor = System.Drawing.Color.DarkViolet
        Me.Lbniv3.Location = New System.Drawing.Point(317, 178)
        Me.Lbniv3.Name = "Lbniv3"
        Me.Lbniv3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbniv3.Size = New System.Drawing.Size(162, 23)
        Me.Lbniv3.TabIndex = 53
        Me.Lbniv3.Text = "Joueur assez bon"
        '
        'CheckBoxSons
        '
        Me.CheckBoxSons.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSons.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxSons.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSons.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSons.Location = New System.Drawing.Point(16, 22)
        Me.CheckBoxSons.Name = "CheckBoxSons"
        Me.CheckBoxSons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxSons.Size = New System.Drawing.Size(222, 27)
        Me.CheckBoxSons.TabIndex = 55
        Me.CheckBoxSons.Text = "Activer les effets sonores"
        Me.CheckBoxSons.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CheckBoxSons)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(235, 179)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(269, 57)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(532, 383)
        Me.TabControl1.TabIndex = 57
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Lbniv5)
        Me.TabPage1.Controls.Add(Me.Lbniv4)
        Me.TabPage1.Controls.Add(Me.Lbniv3)
        Me.TabPage1.Controls.Add(Me.Lbniv2)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me._NomJoueur_1)
        Me.TabPage1.Controls.Add(Me.Frame2)
        Me.TabPage1.Controls.Add(Me._NomJoueur_2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TrackBarNiveau)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(524, 352)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Général"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Lbniv1)
        Me.GroupBox2.Controls.Add(Me.CBJeuContreOrdi)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox2.Location = New System.Drawing.Point(260, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(246, 286)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Niveau de jeu"
        '
        'Lbniv1
        '
        Me.Lbniv1.BackColor = System.Drawing.Color.Transparent
        Me.Lbniv1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbniv1.ForeColor = System.Drawing.Color.Black
        Me.Lbniv1.Location = New System.Drawing.Point(59, 243)
        Me.Lbniv1.Name = "Lbniv1"
        Me.Lbniv1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbniv1.Size = New System.Drawing.Size(159, 23)
        Me.Lbniv1.TabIndex = 54
        Me.Lbniv1.Text = "Joueur débutant"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.PictureBoxRef)
        Me.TabPage2.Controls.Add(Me.LigneFineH12)
        Me.TabPage2.Controls.Add(Me.LigneFineH14)
        Me.TabPage2.Controls.Add(Me.LigneFineH13)
        Me.TabPage2.Controls.Add(Me.LigneFineH11)
        Me.TabPage2.Controls.Add(Me.LigneFineH10)
        Me.TabPage2.Controls.Add(Me.LigneFineH9)
        Me.TabPage2.Controls.Add(Me.LigneFineH8)
        Me.TabPage2.Controls.Add(Me.LigneFineH7)
        Me.TabPage2.Controls.Add(Me.LigneFineH6)
        Me.TabPage2.Controls.Add(Me.LigneFineH5)
        Me.TabPage2.Controls.Add(Me.LigneFineH4)
        Me.TabPage2.Controls.Add(Me.LigneFineH3)
        Me.TabPage2.Controls.Add(Me.LigneFineH2)
        Me.TabPage2.Controls.Add(Me.LigneFineH1)
        Me.TabPage2.Controls.Add(Me.LigneFine14)
        Me.TabPage2.Controls.Add(Me.LigneFine13)
        Me.TabPage2.Controls.Add(Me.LigneFine12)
        Me.TabPage2.Controls.Add(Me.LigneFine11)
        Me.TabPage2.Controls.Add(Me.LigneFine10)
        Me.TabPage2.Controls.Add(Me.LigneFine9)
        Me.TabPage2.Controls.Add(Me.LigneFine8)
        Me.TabPage2.Controls.Add(Me.LigneFine7)
        Me.TabPage2.Controls.Add(Me.LigneFine6)
        Me.TabPage2.Controls.Add(Me.LigneFine5)
        Me.TabPage2.Controls.Add(Me.LigneFine4)
        Me.TabPage2.Controls.Add(Me.LigneFine3)
        Me.TabPage2.Controls.Add(Me.LigneFine2)
        Me.TabPage2.Controls.Add(Me.LigneFine1)
        Me.TabPage2.Controls.Add(Me.LigneEpaisse4)
        Me.TabPage2.Controls.Add(Me.LigneEpaisse1)
        Me.TabPage2.Controls.Add(Me.LigneEpaisse3)
        Me.TabPage2.Controls.Add(Me.LigneEpaisse2)
        Me.TabPage2.Controls.Add(Me.Grille)
        Me.TabPage2.Controls.Add(Me.Classique)
        Me.TabPage2.Controls.Add(Me.Carrefour)
        Me.TabPage2.Controls.Add(Me.PlateauDefaut)
        Me.TabPage2.Controls.Add(Me.ComboGrille)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Picturefond_blanc)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(524, 352)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Grille"
        '
        'PictureBoxRef
        '
        Me.PictureBoxRef.BackColor = System.Drawing.Color.Silver
        Me.PictureBoxRef.Location = New System.Drawing.Point(108, 44)
        Me.PictureBoxRef.Name = "PictureBoxRef"
        Me.PictureBoxRef.Size = New System.Drawing.Size(300, 300)
        Me.PictureBoxRef.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxRef.TabIndex = 408
        Me.PictureBoxRef.TabStop = False
        Me.PictureBoxRef.Visible = False
        '
        'LigneFineH12
        '
        Me.LigneFineH12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH12.Location = New System.Drawing.Point(206, 272)
        Me.LigneFineH12.Name = "LigneFineH12"
        Me.LigneFineH12.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH12.TabIndex = 407
        '
        'LigneFineH14
        '
        Me.LigneFineH14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH14.Location = New System.Drawing.Point(198, 264)
        Me.LigneFineH14.Name = "LigneFineH14"
        Me.LigneFineH14.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH14.TabIndex = 406
        '
        'LigneFineH13
        '
        Me.LigneFineH13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH13.Location = New System.Drawing.Point(190, 256)
        Me.LigneFineH13.Name = "LigneFineH13"
        Me.LigneFineH13.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH13.TabIndex = 405
        '
        'LigneFineH11
        '
        Me.LigneFineH11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH11.Location = New System.Drawing.Point(182, 248)
        Me.LigneFineH11.Name = "LigneFineH11"
        Me.LigneFineH11.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH11.TabIndex = 404
        '
        'LigneFineH10
        '
        Me.LigneFineH10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH10.Location = New System.Drawing.Point(174, 240)
        Me.LigneFineH10.Name = "LigneFineH10"
        Me.LigneFineH10.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH10.TabIndex = 403
        '
        'LigneFineH9
        '
        Me.LigneFineH9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH9.Location = New System.Drawing.Point(166, 232)
        Me.LigneFineH9.Name = "LigneFineH9"
        Me.LigneFineH9.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH9.TabIndex = 402
        '
        'LigneFineH8
        '
        Me.LigneFineH8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH8.Location = New System.Drawing.Point(158, 224)
        Me.LigneFineH8.Name = "LigneFineH8"
        Me.LigneFineH8.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH8.TabIndex = 401
        '
        'LigneFineH7
        '
        Me.LigneFineH7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH7.Location = New System.Drawing.Point(150, 216)
        Me.LigneFineH7.Name = "LigneFineH7"
        Me.LigneFineH7.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH7.TabIndex = 400
        '
        'LigneFineH6
        '
        Me.LigneFineH6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH6.Location = New System.Drawing.Point(142, 208)
        Me.LigneFineH6.Name = "LigneFineH6"
        Me.LigneFineH6.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH6.TabIndex = 399
        '
        'LigneFineH5
        '
        Me.LigneFineH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH5.Location = New System.Drawing.Point(134, 200)
        Me.LigneFineH5.Name = "LigneFineH5"
        Me.LigneFineH5.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH5.TabIndex = 398
        '
        'LigneFineH4
        '
        Me.LigneFineH4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH4.Location = New System.Drawing.Point(126, 192)
        Me.LigneFineH4.Name = "LigneFineH4"
        Me.LigneFineH4.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH4.TabIndex = 397
        '
        'LigneFineH3
        '
        Me.LigneFineH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH3.Location = New System.Drawing.Point(118, 184)
        Me.LigneFineH3.Name = "LigneFineH3"
        Me.LigneFineH3.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH3.TabIndex = 396
        '
        'LigneFineH2
        '
        Me.LigneFineH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH2.Location = New System.Drawing.Point(110, 176)
        Me.LigneFineH2.Name = "LigneFineH2"
        Me.LigneFineH2.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH2.TabIndex = 395
        '
        'LigneFineH1
        '
        Me.LigneFineH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFineH1.Location = New System.Drawing.Point(110, 165)
        Me.LigneFineH1.Name = "LigneFineH1"
        Me.LigneFineH1.Size = New System.Drawing.Size(302, 1)
        Me.LigneFineH1.TabIndex = 394
        '
        'LigneFine14
        '
        Me.LigneFine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine14.Location = New System.Drawing.Point(515, 80)
        Me.LigneFine14.Name = "LigneFine14"
        Me.LigneFine14.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine14.TabIndex = 393
        '
        'LigneFine13
        '
        Me.LigneFine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine13.Location = New System.Drawing.Point(527, 113)
        Me.LigneFine13.Name = "LigneFine13"
        Me.LigneFine13.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine13.TabIndex = 392
        '
        'LigneFine12
        '
        Me.LigneFine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine12.Location = New System.Drawing.Point(519, 105)
        Me.LigneFine12.Name = "LigneFine12"
        Me.LigneFine12.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine12.TabIndex = 391
        '
        'LigneFine11
        '
        Me.LigneFine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine11.Location = New System.Drawing.Point(511, 97)
        Me.LigneFine11.Name = "LigneFine11"
        Me.LigneFine11.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine11.TabIndex = 390
        '
        'LigneFine10
        '
        Me.LigneFine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine10.Location = New System.Drawing.Point(503, 89)
        Me.LigneFine10.Name = "LigneFine10"
        Me.LigneFine10.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine10.TabIndex = 389
        '
        'LigneFine9
        '
        Me.LigneFine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine9.Location = New System.Drawing.Point(495, 81)
        Me.LigneFine9.Name = "LigneFine9"
        Me.LigneFine9.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine9.TabIndex = 388
        '
        'LigneFine8
        '
        Me.LigneFine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine8.Location = New System.Drawing.Point(487, 73)
        Me.LigneFine8.Name = "LigneFine8"
        Me.LigneFine8.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine8.TabIndex = 387
        '
        'LigneFine7
        '
        Me.LigneFine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine7.Location = New System.Drawing.Point(479, 65)
        Me.LigneFine7.Name = "LigneFine7"
        Me.LigneFine7.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine7.TabIndex = 386
        '
        'LigneFine6
        '
        Me.LigneFine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine6.Location = New System.Drawing.Point(471, 57)
        Me.LigneFine6.Name = "LigneFine6"
        Me.LigneFine6.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine6.TabIndex = 385
        '
        'LigneFine5
        '
        Me.LigneFine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine5.Location = New System.Drawing.Point(463, 49)
        Me.LigneFine5.Name = "LigneFine5"
        Me.LigneFine5.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine5.TabIndex = 384
        '
        'LigneFine4
        '
        Me.LigneFine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine4.Location = New System.Drawing.Point(455, 41)
        Me.LigneFine4.Name = "LigneFine4"
        Me.LigneFine4.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine4.TabIndex = 383
        '
        'LigneFine3
        '
        Me.LigneFine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine3.Location = New System.Drawing.Point(447, 33)
        Me.LigneFine3.Name = "LigneFine3"
        Me.LigneFine3.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine3.TabIndex = 382
        '
        'LigneFine2
        '
        Me.LigneFine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine2.Location = New System.Drawing.Point(439, 25)
        Me.LigneFine2.Name = "LigneFine2"
        Me.LigneFine2.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine2.TabIndex = 381
        '
        'LigneFine1
        '
        Me.LigneFine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneFine1.Location = New System.Drawing.Point(432, 51)
        Me.LigneFine1.Name = "LigneFine1"
        Me.LigneFine1.Size = New System.Drawing.Size(1, 302)
        Me.LigneFine1.TabIndex = 380
        '
        'LigneEpaisse4
        '
        Me.LigneEpaisse4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneEpaisse4.Location = New System.Drawing.Point(416, 48)
        Me.LigneEpaisse4.Name = "LigneEpaisse4"
        Me.LigneEpaisse4.Size = New System.Drawing.Size(2, 302)
        Me.LigneEpaisse4.TabIndex = 377
        '
        'LigneEpaisse1
        '
        Me.LigneEpaisse1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneEpaisse1.Location = New System.Drawing.Point(109, 41)
        Me.LigneEpaisse1.Name = "LigneEpaisse1"
        Me.LigneEpaisse1.Size = New System.Drawing.Size(302, 2)
        Me.LigneEpaisse1.TabIndex = 376
        '
        'LigneEpaisse3
        '
        Me.LigneEpaisse3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneEpaisse3.Location = New System.Drawing.Point(424, 48)
        Me.LigneEpaisse3.Name = "LigneEpaisse3"
        Me.LigneEpaisse3.Size = New System.Drawing.Size(2, 302)
        Me.LigneEpaisse3.TabIndex = 375
        '
        'LigneEpaisse2
        '
        Me.LigneEpaisse2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LigneEpaisse2.Location = New System.Drawing.Point(108, 47)
        Me.LigneEpaisse2.Name = "LigneEpaisse2"
        Me.LigneEpaisse2.Size = New System.Drawing.Size(302, 2)
        Me.LigneEpaisse2.TabIndex = 373
        '
        'Grille
        '
        Me.Grille.Image = CType(resources.GetObject("Grille.Image"), System.Drawing.Image)
        Me.Grille.Location = New System.Drawing.Point(-352, 48)
        Me.Grille.Name = "Grille"
        Me.Grille.Size = New System.Drawing.Size(298, 298)
        Me.Grille.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Grille.TabIndex = 54
        Me.Grille.TabStop = False
        '
        'Classique
        '
        Me.Classique.Image = CType(resources.GetObject("Classique.Image"), System.Drawing.Image)
        Me.Classique.Location = New System.Drawing.Point(-321, 58)
        Me.Classique.Name = "Classique"
        Me.Classique.Size = New System.Drawing.Size(298, 298)
        Me.Classique.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Classique.TabIndex = 44
        Me.Classique.TabStop = False
        Me.Classique.Visible = False
        '
        'Carrefour
        '
        Me.Carrefour.Image = CType(resources.GetObject("Carrefour.Image"), System.Drawing.Image)
        Me.Carrefour.Location = New System.Drawing.Point(-331, 51)
        Me.Carrefour.Name = "Carrefour"
        Me.Carrefour.Size = New System.Drawing.Size(298, 298)
        Me.Carrefour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Carrefour.TabIndex = 43
        Me.Carrefour.TabStop = False
        Me.Carrefour.Visible = False
        '
        'PlateauDefaut
        '
        Me.PlateauDefaut.Image = CType(resources.GetObject("PlateauDefaut.Image"), System.Drawing.Image)
        Me.PlateauDefaut.Location = New System.Drawing.Point(-352, 64)
        Me.PlateauDefaut.Name = "PlateauDefaut"
        Me.PlateauDefaut.Size = New System.Drawing.Size(298, 298)
        Me.PlateauDefaut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlateauDefaut.TabIndex = 42
        Me.PlateauDefaut.TabStop = False
        Me.PlateauDefaut.Visible = False
        '
        'Picturefond_blanc
        '
        Me.Picturefond_blanc.BackColor = System.Drawing.Color.White
        Me.Picturefond_blanc.Location = New System.Drawing.Point(108, 44)
        Me.Picturefond_blanc.Name = "Picturefond_blanc"
        Me.Picturefond_blanc.Size = New System.Drawing.Size(300, 300)
        Me.Picturefond_blanc.TabIndex = 56
        Me.Picturefond_blanc.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Check1)
        Me.TabPage3.Controls.Add(Me.Duree)
        Me.TabPage3.Controls.Add(Me.Frame5)
        Me.TabPage3.Controls.Add(Me.Frame3)
        Me.TabPage3.Controls.Add(Me.Frame6)
        Me.TabPage3.Controls.Add(Me.Frame1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(524, 352)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Jeu"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.CheckDicoSimp)
        Me.GroupBox4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(25, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(233, 85)
        Me.GroupBox4.TabIndex = 48
        Me.GroupBox4.TabStop = False
        '
        'CheckDicoSimp
        '
        Me.CheckDicoSimp.BackColor = System.Drawing.Color.Transparent
        Me.CheckDicoSimp.Checked = True
        Me.CheckDicoSimp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDicoSimp.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDicoSimp.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDicoSimp.ForeColor = System.Drawing.Color.Blue
        Me.CheckDicoSimp.Location = New System.Drawing.Point(14, 16)
        Me.CheckDicoSimp.Name = "CheckDicoSimp"
        Me.CheckDicoSimp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDicoSimp.Size = New System.Drawing.Size(205, 63)
        Me.CheckDicoSimp.TabIndex = 16
        Me.CheckDicoSimp.Text = "Interdire à Ordi de jouer des mots peu usités (sauf niveau champion)"
        Me.CheckDicoSimp.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Check2)
        Me.GroupBox3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(289, 233)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(202, 69)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(342, 314)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(149, 32)
        Me.Button5.TabIndex = 46
        Me.Button5.Text = "Valeurs par défaut"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.TextCouleurTexte)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.CheckCouleurTexte)
        Me.TabPage4.Controls.Add(Me.CheckBoxFondPerso)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.TextCouleurFond)
        Me.TabPage4.Controls.Add(Me.Frame4)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(524, 352)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Aspect /Sons"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.BtRevers)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(235, 121)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(269, 59)
        Me.GroupBox7.TabIndex = 130
        Me.GroupBox7.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 18)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Image de fond"
        '
        'CheckCouleurTexte
        '
        Me.CheckCouleurTexte.AutoSize = True
        Me.CheckCouleurTexte.ForeColor = System.Drawing.Color.DarkViolet
        Me.CheckCouleurTexte.Location = New System.Drawing.Point(388, 6)
        Me.CheckCouleurTexte.Name = "CheckCouleurTexte"
        Me.CheckCouleurTexte.Size = New System.Drawing.Size(108, 22)
        Me.CheckCouleurTexte.TabIndex = 126
        Me.CheckCouleurTexte.Text = "couleur texte"
        Me.CheckCouleurTexte.UseVisualStyleBackColor = True
        '
        'CheckBoxFondPerso
        '
        Me.CheckBoxFondPerso.AutoSize = True
        Me.CheckBoxFondPerso.ForeColor = System.Drawing.Color.DarkViolet
        Me.CheckBoxFondPerso.Location = New System.Drawing.Point(235, 6)
        Me.CheckBoxFondPerso.Name = "CheckBoxFondPerso"
        Me.CheckBoxFondPerso.Size = New System.Drawing.Size(136, 22)
        Me.CheckBoxFondPerso.TabIndex = 125
        Me.CheckBoxFondPerso.Text = "Fond personnalisé"
        Me.CheckBoxFondPerso.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.ImageM_1)
        Me.GroupBox6.Controls.Add(Me._Image1_1)
        Me.GroupBox6.Controls.Add(Me.RadioButtonJetonsModernes)
        Me.GroupBox6.Controls.Add(Me.RadioButtonJetonsClassiques)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox6.Location = New System.Drawing.Point(235, 242)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(269, 96)
        Me.GroupBox6.TabIndex = 60
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Style jetons"
        '
        'ImageM_1
        '
        Me.ImageM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_1.Image = CType(resources.GetObject("ImageM_1.Image"), System.Drawing.Image)
        Me.ImageM_1.Location = New System.Drawing.Point(162, 30)
        Me.ImageM_1.Name = "ImageM_1"
        Me.ImageM_1.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageM_1.TabIndex = 440
        Me.ImageM_1.TabStop = False
        Me.ImageM_1.Tag = "A"
        '
        '_Image1_1
        '
        Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.Location = New System.Drawing.Point(161, 30)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(43, 42)
        Me._Image1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_1.TabIndex = 225
        Me._Image1_1.TabStop = False
        Me._Image1_1.Tag = "A"
        '
        'RadioButtonJetonsModernes
        '
        Me.RadioButtonJetonsModernes.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonJetonsModernes.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonJetonsModernes.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonJetonsModernes.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonJetonsModernes.Location = New System.Drawing.Point(32, 51)
        Me.RadioButtonJetonsModernes.Name = "RadioButtonJetonsModernes"
        Me.RadioButtonJetonsModernes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonJetonsModernes.Size = New System.Drawing.Size(89, 29)
        Me.RadioButtonJetonsModernes.TabIndex = 12
        Me.RadioButtonJetonsModernes.TabStop = True
        Me.RadioButtonJetonsModernes.Text = "Moderne"
        Me.RadioButtonJetonsModernes.UseVisualStyleBackColor = False
        '
        'RadioButtonJetonsClassiques
        '
        Me.RadioButtonJetonsClassiques.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonJetonsClassiques.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonJetonsClassiques.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonJetonsClassiques.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonJetonsClassiques.Location = New System.Drawing.Point(32, 22)
        Me.RadioButtonJetonsClassiques.Name = "RadioButtonJetonsClassiques"
        Me.RadioButtonJetonsClassiques.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonJetonsClassiques.Size = New System.Drawing.Size(89, 34)
        Me.RadioButtonJetonsClassiques.TabIndex = 11
        Me.RadioButtonJetonsClassiques.TabStop = True
        Me.RadioButtonJetonsClassiques.Text = "Classique"
        Me.RadioButtonJetonsClassiques.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.RadioFondg2)
        Me.GroupBox5.Controls.Add(Me.RadioFondg1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkViolet
        Me.GroupBox5.Location = New System.Drawing.Point(21, 242)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(185, 93)
        Me.GroupBox5.TabIndex = 59
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fond de la grille"
        '
        'RadioFondg2
        '
        Me.RadioFondg2.BackColor = System.Drawing.Color.Transparent
        Me.RadioFondg2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioFondg2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioFondg2.ForeColor = System.Drawing.Color.Black
        Me.RadioFondg2.Location = New System.Drawing.Point(23, 48)
        Me.RadioFondg2.Name = "RadioFondg2"
        Me.RadioFondg2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioFondg2.Size = New System.Drawing.Size(89, 29)
        Me.RadioFondg2.TabIndex = 12
        Me.RadioFondg2.TabStop = True
        Me.RadioFondg2.Text = "Gris"
        Me.RadioFondg2.UseVisualStyleBackColor = False
        '
        'RadioFondg1
        '
        Me.RadioFondg1.BackColor = System.Drawing.Color.Transparent
        Me.RadioFondg1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioFondg1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioFondg1.ForeColor = System.Drawing.Color.Black
        Me.RadioFondg1.Location = New System.Drawing.Point(23, 18)
        Me.RadioFondg1.Name = "RadioFondg1"
        Me.RadioFondg1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioFondg1.Size = New System.Drawing.Size(89, 34)
        Me.RadioFondg1.TabIndex = 11
        Me.RadioFondg1.TabStop = True
        Me.RadioFondg1.Text = "Blanc"
        Me.RadioFondg1.UseVisualStyleBackColor = False
        '
        'Options1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(544, 436)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(206, 186)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Parametres du jeu"
        Me.Frame4.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        CType(Me.NomJoueur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarNiveau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBoxRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Classique, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carrefour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlateauDefaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picturefond_blanc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.ImageM_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
