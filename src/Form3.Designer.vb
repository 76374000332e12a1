<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    '??? Attention : la procédure suivante est requise par le Concepteur Windows Form
    '??? Elle peut être modifiée à l'aide du Concepteur Windows Form.
    '??? Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelLienAlternatif = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCB = New System.Windows.Forms.RadioButton
        Me.RadioButtonPaypal = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCourrier = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonUSB = New System.Windows.Forms.RadioButton
        Me.RadioButtonTL = New System.Windows.Forms.RadioButton
        Me.RadioButtonCD = New System.Windows.Forms.RadioButton
        Me.LabelTotalTTC = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 300
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(86, 69)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(188, 48)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Image1.TabIndex = 6
        Me.Image1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Image1, "Achat sécurisé par Carte Bancaire ou par compte Paypal")
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(104, 67)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(61, 58)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Bon de commande par courrier")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(553, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(91, 20)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "vie privée"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(293, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(59, 53)
        Me.PictureBox2.TabIndex = 46
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Débloquer la version complète")
        '
        'LabelLienAlternatif
        '
        Me.LabelLienAlternatif.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLienAlternatif.BackColor = System.Drawing.Color.Transparent
        Me.LabelLienAlternatif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelLienAlternatif.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLienAlternatif.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelLienAlternatif.Location = New System.Drawing.Point(13, 126)
        Me.LabelLienAlternatif.Name = "LabelLienAlternatif"
        Me.LabelLienAlternatif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelLienAlternatif.Size = New System.Drawing.Size(281, 17)
        Me.LabelLienAlternatif.TabIndex = 16
        Me.LabelLienAlternatif.Text = "Cliquez ici si la page ne s'ouvre pas"
        Me.LabelLienAlternatif.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelLienAlternatif.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(4, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(76, 17)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "cgv"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButtonCB)
        Me.GroupBox1.Controls.Add(Me.LabelLienAlternatif)
        Me.GroupBox1.Controls.Add(Me.RadioButtonPaypal)
        Me.GroupBox1.Controls.Add(Me.Image1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox1.Location = New System.Drawing.Point(19, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(348, 161)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2-Mode de paiement"
        '
        'RadioButtonCB
        '
        Me.RadioButtonCB.AutoSize = True
        Me.RadioButtonCB.Checked = True
        Me.RadioButtonCB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonCB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.RadioButtonCB.Location = New System.Drawing.Point(43, 33)
        Me.RadioButtonCB.Name = "RadioButtonCB"
        Me.RadioButtonCB.Size = New System.Drawing.Size(147, 18)
        Me.RadioButtonCB.TabIndex = 33
        Me.RadioButtonCB.TabStop = True
        Me.RadioButtonCB.Text = "Par carte bancaire"
        Me.RadioButtonCB.UseVisualStyleBackColor = True
        '
        'RadioButtonPaypal
        '
        Me.RadioButtonPaypal.AutoSize = True
        Me.RadioButtonPaypal.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonPaypal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.RadioButtonPaypal.Location = New System.Drawing.Point(229, 31)
        Me.RadioButtonPaypal.Name = "RadioButtonPaypal"
        Me.RadioButtonPaypal.Size = New System.Drawing.Size(92, 18)
        Me.RadioButtonPaypal.TabIndex = 34
        Me.RadioButtonPaypal.TabStop = True
        Me.RadioButtonPaypal.Text = "Par Paypal"
        Me.RadioButtonPaypal.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioButtonCourrier)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(373, 163)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(293, 160)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'RadioButtonCourrier
        '
        Me.RadioButtonCourrier.AutoSize = True
        Me.RadioButtonCourrier.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonCourrier.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonCourrier.Location = New System.Drawing.Point(21, 32)
        Me.RadioButtonCourrier.Name = "RadioButtonCourrier"
        Me.RadioButtonCourrier.Size = New System.Drawing.Size(233, 18)
        Me.RadioButtonCourrier.TabIndex = 35
        Me.RadioButtonCourrier.Text = "par courrier (chèque, virement...)"
        Me.RadioButtonCourrier.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButtonUSB)
        Me.GroupBox2.Controls.Add(Me.RadioButtonTL)
        Me.GroupBox2.Controls.Add(Me.RadioButtonCD)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Firebrick
        Me.GroupBox2.Location = New System.Drawing.Point(19, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(647, 104)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1-Mode de réception"
        '
        'RadioButtonUSB
        '
        Me.RadioButtonUSB.AccessibleDescription = "titre"
        Me.RadioButtonUSB.AccessibleName = "titre"
        Me.RadioButtonUSB.AutoSize = True
        Me.RadioButtonUSB.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonUSB.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonUSB.Location = New System.Drawing.Point(217, 73)
        Me.RadioButtonUSB.Name = "RadioButtonUSB"
        Me.RadioButtonUSB.Size = New System.Drawing.Size(143, 18)
        Me.RadioButtonUSB.TabIndex = 10
        Me.RadioButtonUSB.Text = "Sur clé USB (+ 6 €)"
        Me.RadioButtonUSB.UseVisualStyleBackColor = True
        '
        'RadioButtonTL
        '
        Me.RadioButtonTL.AccessibleDescription = "titre"
        Me.RadioButtonTL.AccessibleName = "titre"
        Me.RadioButtonTL.AutoSize = True
        Me.RadioButtonTL.Checked = True
        Me.RadioButtonTL.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonTL.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonTL.Location = New System.Drawing.Point(217, 21)
        Me.RadioButtonTL.Name = "RadioButtonTL"
        Me.RadioButtonTL.Size = New System.Drawing.Size(323, 18)
        Me.RadioButtonTL.TabIndex = 8
        Me.RadioButtonTL.TabStop = True
        Me.RadioButtonTL.Text = "Code d'activation par mail (pas de supplément)"
        Me.RadioButtonTL.UseVisualStyleBackColor = True
        '
        'RadioButtonCD
        '
        Me.RadioButtonCD.AccessibleDescription = "Commande CD"
        Me.RadioButtonCD.AccessibleName = "Commande CD"
        Me.RadioButtonCD.AutoSize = True
        Me.RadioButtonCD.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.RadioButtonCD.ForeColor = System.Drawing.Color.Black
        Me.RadioButtonCD.Location = New System.Drawing.Point(217, 47)
        Me.RadioButtonCD.Name = "RadioButtonCD"
        Me.RadioButtonCD.Size = New System.Drawing.Size(147, 18)
        Me.RadioButtonCD.TabIndex = 9
        Me.RadioButtonCD.Text = "Sur CD ROM (+ 6 €)"
        Me.RadioButtonCD.UseVisualStyleBackColor = True
        '
        'LabelTotalTTC
        '
        Me.LabelTotalTTC.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalTTC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalTTC.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalTTC.ForeColor = System.Drawing.Color.Green
        Me.LabelTotalTTC.Location = New System.Drawing.Point(236, 131)
        Me.LabelTotalTTC.Name = "LabelTotalTTC"
        Me.LabelTotalTTC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalTTC.Size = New System.Drawing.Size(163, 21)
        Me.LabelTotalTTC.TabIndex = 56
        Me.LabelTotalTTC.Text = "Total TTC  : 19,90 €"
        Me.LabelTotalTTC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 338)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(647, 75)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(160, 419)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(328, 21)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Licence définitive, pas d'abonnement"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(19, 450)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(647, 68)
        Me.Panel1.TabIndex = 59
        '
        'Form3
        '
        Me.AccessibleDescription = "Commander la verion complète"
        Me.AccessibleName = "Commander la verion complète"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(681, 530)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelTotalTTC)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(65, 202)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pour acquérir la version complète..."
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents LabelLienAlternatif As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonCB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPaypal As System.Windows.Forms.RadioButton
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonUSB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCD As System.Windows.Forms.RadioButton
    Public WithEvents LabelTotalTTC As System.Windows.Forms.Label
    Friend WithEvents RadioButtonCourrier As System.Windows.Forms.RadioButton
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
#End Region 
End Class
