Partial Class Form2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._Image19_6 = New System.Windows.Forms.PictureBox
		Me._Image19_5 = New System.Windows.Forms.PictureBox
		Me._Image19_4 = New System.Windows.Forms.PictureBox
		Me._Image19_3 = New System.Windows.Forms.PictureBox
		Me._Image19_2 = New System.Windows.Forms.PictureBox
		Me._Image19_1 = New System.Windows.Forms.PictureBox
		Me._Image12_3 = New System.Windows.Forms.PictureBox
		Me._Image12_2 = New System.Windows.Forms.PictureBox
		Me._Image12_1 = New System.Windows.Forms.PictureBox
		Me._Image9_8 = New System.Windows.Forms.PictureBox
		Me._Image9_7 = New System.Windows.Forms.PictureBox
		Me._Image9_6 = New System.Windows.Forms.PictureBox
		Me._Image9_5 = New System.Windows.Forms.PictureBox
		Me._Image9_4 = New System.Windows.Forms.PictureBox
		Me._Image9_3 = New System.Windows.Forms.PictureBox
		Me._Image9_2 = New System.Windows.Forms.PictureBox
		Me._Image9_1 = New System.Windows.Forms.PictureBox
		Me._Image5_13 = New System.Windows.Forms.PictureBox
		Me._Image5_12 = New System.Windows.Forms.PictureBox
		Me._Image5_11 = New System.Windows.Forms.PictureBox
		Me._Image5_10 = New System.Windows.Forms.PictureBox
		Me._Image5_9 = New System.Windows.Forms.PictureBox
		Me._Image5_8 = New System.Windows.Forms.PictureBox
		Me._Image5_7 = New System.Windows.Forms.PictureBox
		Me._Image5_6 = New System.Windows.Forms.PictureBox
		Me._Image5_5 = New System.Windows.Forms.PictureBox
		Me._Image5_4 = New System.Windows.Forms.PictureBox
		Me._Image5_3 = New System.Windows.Forms.PictureBox
		Me._Image5_2 = New System.Windows.Forms.PictureBox
		Me._Image5_1 = New System.Windows.Forms.PictureBox
		Me._Image27_1 = New System.Windows.Forms.PictureBox
		Me._Image27_0 = New System.Windows.Forms.PictureBox
		Me._Image26_0 = New System.Windows.Forms.PictureBox
		Me._Image25_0 = New System.Windows.Forms.PictureBox
		Me._Image24_0 = New System.Windows.Forms.PictureBox
		Me._Image23_0 = New System.Windows.Forms.PictureBox
		Me._Image22_0 = New System.Windows.Forms.PictureBox
		Me._Image21_4 = New System.Windows.Forms.PictureBox
		Me._Image21_3 = New System.Windows.Forms.PictureBox
		Me._Image21_2 = New System.Windows.Forms.PictureBox
		Me._Image21_1 = New System.Windows.Forms.PictureBox
		Me._Image21_0 = New System.Windows.Forms.PictureBox
		Me._Image20_5 = New System.Windows.Forms.PictureBox
		Me._Image20_4 = New System.Windows.Forms.PictureBox
		Me._Image20_3 = New System.Windows.Forms.PictureBox
		Me._Image20_2 = New System.Windows.Forms.PictureBox
		Me._Image20_1 = New System.Windows.Forms.PictureBox
		Me._Image20_0 = New System.Windows.Forms.PictureBox
		Me._Image19_0 = New System.Windows.Forms.PictureBox
		Me._Image18_5 = New System.Windows.Forms.PictureBox
		Me._Image18_4 = New System.Windows.Forms.PictureBox
		Me._Image18_3 = New System.Windows.Forms.PictureBox
		Me._Image18_2 = New System.Windows.Forms.PictureBox
		Me._Image18_1 = New System.Windows.Forms.PictureBox
		Me._Image18_0 = New System.Windows.Forms.PictureBox
		Me._Image17_0 = New System.Windows.Forms.PictureBox
		Me._Image16_1 = New System.Windows.Forms.PictureBox
		Me._Image16_0 = New System.Windows.Forms.PictureBox
		Me._Image15_4 = New System.Windows.Forms.PictureBox
		Me._Image15_3 = New System.Windows.Forms.PictureBox
		Me._Image15_2 = New System.Windows.Forms.PictureBox
		Me._Image15_1 = New System.Windows.Forms.PictureBox
		Me._Image15_0 = New System.Windows.Forms.PictureBox
		Me._Image14_5 = New System.Windows.Forms.PictureBox
		Me._Image14_4 = New System.Windows.Forms.PictureBox
		Me._Image14_3 = New System.Windows.Forms.PictureBox
		Me._Image14_2 = New System.Windows.Forms.PictureBox
		Me._Image14_1 = New System.Windows.Forms.PictureBox
		Me._Image14_0 = New System.Windows.Forms.PictureBox
		Me._Image13_1 = New System.Windows.Forms.PictureBox
		Me._Image13_0 = New System.Windows.Forms.PictureBox
		Me._Image12_0 = New System.Windows.Forms.PictureBox
		Me._Image11_0 = New System.Windows.Forms.PictureBox
		Me._Image10_0 = New System.Windows.Forms.PictureBox
		Me._Image9_0 = New System.Windows.Forms.PictureBox
		Me._Image8_0 = New System.Windows.Forms.PictureBox
		Me._Image7_0 = New System.Windows.Forms.PictureBox
		Me._Image6_0 = New System.Windows.Forms.PictureBox
		Me._Image5_0 = New System.Windows.Forms.PictureBox
		Me._Image4_2 = New System.Windows.Forms.PictureBox
		Me._Image4_1 = New System.Windows.Forms.PictureBox
		Me._Image4_0 = New System.Windows.Forms.PictureBox
		Me._Image3_1 = New System.Windows.Forms.PictureBox
		Me._Image3_0 = New System.Windows.Forms.PictureBox
		Me._Image2_0 = New System.Windows.Forms.PictureBox
		Me._Image1_7 = New System.Windows.Forms.PictureBox
		Me._Image1_6 = New System.Windows.Forms.PictureBox
		Me._Image1_5 = New System.Windows.Forms.PictureBox
		Me._Image1_4 = New System.Windows.Forms.PictureBox
		Me._Image1_3 = New System.Windows.Forms.PictureBox
		Me._Image1_2 = New System.Windows.Forms.PictureBox
		Me._Image1_0 = New System.Windows.Forms.PictureBox
		Me._Image1_1 = New System.Windows.Forms.PictureBox
		Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image10 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image11 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image12 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image13 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image14 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image15 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image16 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image17 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image18 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image19 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image20 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image21 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image22 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image23 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image24 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image25 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image26 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image27 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image3 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image4 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image5 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image6 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image7 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image8 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image9 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me._Image22_1 = New System.Windows.Forms.PictureBox
		Me._Image21_5 = New System.Windows.Forms.PictureBox
		Me._Image15_5 = New System.Windows.Forms.PictureBox
		Me._Image13_2 = New System.Windows.Forms.PictureBox
		Me._Image12_4 = New System.Windows.Forms.PictureBox
		Me._Image8_1 = New System.Windows.Forms.PictureBox
		Me._Image7_1 = New System.Windows.Forms.PictureBox
		Me._Image6_1 = New System.Windows.Forms.PictureBox
		Me._Image5_14 = New System.Windows.Forms.PictureBox
		Me._Image2_1 = New System.Windows.Forms.PictureBox
		Me._Image1_8 = New System.Windows.Forms.PictureBox
		CType(Me._Image19_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image12_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image12_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image12_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image27_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image27_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image26_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image25_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image24_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image23_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image22_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image20_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image19_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image18_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image17_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image16_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image16_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image14_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image13_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image13_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image12_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image11_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image10_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image9_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image8_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image7_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image6_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image4_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image4_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image3_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image22_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image21_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image15_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image13_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image12_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image8_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image7_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image5_14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Image1_8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(85, 432)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(381, 37)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Fermer"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_Image19_6
		'
		Me._Image19_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_6.Image = CType(resources.GetObject("_Image19_6.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_6, CType(6, Short))
		Me._Image19_6.Location = New System.Drawing.Point(209, 338)
		Me._Image19_6.Name = "_Image19_6"
		Me._Image19_6.Size = New System.Drawing.Size(42, 43)
		Me._Image19_6.TabIndex = 1
		Me._Image19_6.TabStop = False
		Me._Image19_6.Tag = "S"
		'
		'_Image19_5
		'
		Me._Image19_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_5.Image = CType(resources.GetObject("_Image19_5.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_5, CType(5, Short))
		Me._Image19_5.Location = New System.Drawing.Point(166, 338)
		Me._Image19_5.Name = "_Image19_5"
		Me._Image19_5.Size = New System.Drawing.Size(42, 43)
		Me._Image19_5.TabIndex = 1
		Me._Image19_5.TabStop = False
		Me._Image19_5.Tag = "S"
		'
		'_Image19_4
		'
		Me._Image19_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_4.Image = CType(resources.GetObject("_Image19_4.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_4, CType(4, Short))
		Me._Image19_4.Location = New System.Drawing.Point(123, 338)
		Me._Image19_4.Name = "_Image19_4"
		Me._Image19_4.Size = New System.Drawing.Size(42, 43)
		Me._Image19_4.TabIndex = 2
		Me._Image19_4.TabStop = False
		Me._Image19_4.Tag = "S"
		'
		'_Image19_3
		'
		Me._Image19_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_3.Image = CType(resources.GetObject("_Image19_3.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_3, CType(3, Short))
		Me._Image19_3.Location = New System.Drawing.Point(80, 338)
		Me._Image19_3.Name = "_Image19_3"
		Me._Image19_3.Size = New System.Drawing.Size(42, 43)
		Me._Image19_3.TabIndex = 3
		Me._Image19_3.TabStop = False
		Me._Image19_3.Tag = "S"
		'
		'_Image19_2
		'
		Me._Image19_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_2.Image = CType(resources.GetObject("_Image19_2.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_2, CType(2, Short))
		Me._Image19_2.Location = New System.Drawing.Point(37, 338)
		Me._Image19_2.Name = "_Image19_2"
		Me._Image19_2.Size = New System.Drawing.Size(42, 43)
		Me._Image19_2.TabIndex = 4
		Me._Image19_2.TabStop = False
		Me._Image19_2.Tag = "S"
		'
		'_Image19_1
		'
		Me._Image19_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_1.Image = CType(resources.GetObject("_Image19_1.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_1, CType(1, Short))
		Me._Image19_1.Location = New System.Drawing.Point(424, 294)
		Me._Image19_1.Name = "_Image19_1"
		Me._Image19_1.Size = New System.Drawing.Size(42, 43)
		Me._Image19_1.TabIndex = 5
		Me._Image19_1.TabStop = False
		Me._Image19_1.Tag = "S"
		'
		'_Image12_3
		'
		Me._Image12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image12_3.Image = CType(resources.GetObject("_Image12_3.Image"), System.Drawing.Image)
		Me.Image12.SetIndex(Me._Image12_3, CType(3, Short))
		Me._Image12_3.Location = New System.Drawing.Point(252, 206)
		Me._Image12_3.Name = "_Image12_3"
		Me._Image12_3.Size = New System.Drawing.Size(42, 43)
		Me._Image12_3.TabIndex = 7
		Me._Image12_3.TabStop = False
		Me._Image12_3.Tag = "L"
		'
		'_Image12_2
		'
		Me._Image12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image12_2.Image = CType(resources.GetObject("_Image12_2.Image"), System.Drawing.Image)
		Me.Image12.SetIndex(Me._Image12_2, CType(2, Short))
		Me._Image12_2.Location = New System.Drawing.Point(209, 206)
		Me._Image12_2.Name = "_Image12_2"
		Me._Image12_2.Size = New System.Drawing.Size(42, 43)
		Me._Image12_2.TabIndex = 8
		Me._Image12_2.TabStop = False
		Me._Image12_2.Tag = "L"
		'
		'_Image12_1
		'
		Me._Image12_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image12_1.Image = CType(resources.GetObject("_Image12_1.Image"), System.Drawing.Image)
		Me.Image12.SetIndex(Me._Image12_1, CType(1, Short))
		Me._Image12_1.Location = New System.Drawing.Point(166, 206)
		Me._Image12_1.Name = "_Image12_1"
		Me._Image12_1.Size = New System.Drawing.Size(42, 43)
		Me._Image12_1.TabIndex = 9
		Me._Image12_1.TabStop = False
		Me._Image12_1.Tag = "L"
		'
		'_Image9_8
		'
		Me._Image9_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_8.Image = CType(resources.GetObject("_Image9_8.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_8, CType(8, Short))
		Me._Image9_8.Location = New System.Drawing.Point(424, 162)
		Me._Image9_8.Name = "_Image9_8"
		Me._Image9_8.Size = New System.Drawing.Size(42, 43)
		Me._Image9_8.TabIndex = 11
		Me._Image9_8.TabStop = False
		Me._Image9_8.Tag = "I"
		'
		'_Image9_7
		'
		Me._Image9_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_7.Image = CType(resources.GetObject("_Image9_7.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_7, CType(7, Short))
		Me._Image9_7.Location = New System.Drawing.Point(381, 162)
		Me._Image9_7.Name = "_Image9_7"
		Me._Image9_7.Size = New System.Drawing.Size(42, 43)
		Me._Image9_7.TabIndex = 10
		Me._Image9_7.TabStop = False
		Me._Image9_7.Tag = "I"
		'
		'_Image9_6
		'
		Me._Image9_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_6.Image = CType(resources.GetObject("_Image9_6.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_6, CType(6, Short))
		Me._Image9_6.Location = New System.Drawing.Point(338, 162)
		Me._Image9_6.Name = "_Image9_6"
		Me._Image9_6.Size = New System.Drawing.Size(42, 43)
		Me._Image9_6.TabIndex = 11
		Me._Image9_6.TabStop = False
		Me._Image9_6.Tag = "I"
		'
		'_Image9_5
		'
		Me._Image9_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_5.Image = CType(resources.GetObject("_Image9_5.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_5, CType(5, Short))
		Me._Image9_5.Location = New System.Drawing.Point(295, 162)
		Me._Image9_5.Name = "_Image9_5"
		Me._Image9_5.Size = New System.Drawing.Size(42, 43)
		Me._Image9_5.TabIndex = 12
		Me._Image9_5.TabStop = False
		Me._Image9_5.Tag = "I"
		'
		'_Image9_4
		'
		Me._Image9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_4.Image = CType(resources.GetObject("_Image9_4.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_4, CType(4, Short))
		Me._Image9_4.Location = New System.Drawing.Point(252, 162)
		Me._Image9_4.Name = "_Image9_4"
		Me._Image9_4.Size = New System.Drawing.Size(42, 43)
		Me._Image9_4.TabIndex = 13
		Me._Image9_4.TabStop = False
		Me._Image9_4.Tag = "I"
		'
		'_Image9_3
		'
		Me._Image9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_3.Image = CType(resources.GetObject("_Image9_3.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_3, CType(3, Short))
		Me._Image9_3.Location = New System.Drawing.Point(209, 162)
		Me._Image9_3.Name = "_Image9_3"
		Me._Image9_3.Size = New System.Drawing.Size(42, 43)
		Me._Image9_3.TabIndex = 14
		Me._Image9_3.TabStop = False
		Me._Image9_3.Tag = "I"
		'
		'_Image9_2
		'
		Me._Image9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_2.Image = CType(resources.GetObject("_Image9_2.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_2, CType(2, Short))
		Me._Image9_2.Location = New System.Drawing.Point(166, 162)
		Me._Image9_2.Name = "_Image9_2"
		Me._Image9_2.Size = New System.Drawing.Size(42, 43)
		Me._Image9_2.TabIndex = 15
		Me._Image9_2.TabStop = False
		Me._Image9_2.Tag = "I"
		'
		'_Image9_1
		'
		Me._Image9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_1.Image = CType(resources.GetObject("_Image9_1.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_1, CType(1, Short))
		Me._Image9_1.Location = New System.Drawing.Point(123, 162)
		Me._Image9_1.Name = "_Image9_1"
		Me._Image9_1.Size = New System.Drawing.Size(42, 43)
		Me._Image9_1.TabIndex = 16
		Me._Image9_1.TabStop = False
		Me._Image9_1.Tag = "I"
		'
		'_Image5_13
		'
		Me._Image5_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_13.Image = CType(resources.GetObject("_Image5_13.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_13, CType(13, Short))
		Me._Image5_13.Location = New System.Drawing.Point(338, 118)
		Me._Image5_13.Name = "_Image5_13"
		Me._Image5_13.Size = New System.Drawing.Size(42, 43)
		Me._Image5_13.TabIndex = 18
		Me._Image5_13.TabStop = False
		Me._Image5_13.Tag = "E"
		'
		'_Image5_12
		'
		Me._Image5_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_12.Image = CType(resources.GetObject("_Image5_12.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_12, CType(12, Short))
		Me._Image5_12.Location = New System.Drawing.Point(295, 118)
		Me._Image5_12.Name = "_Image5_12"
		Me._Image5_12.Size = New System.Drawing.Size(42, 43)
		Me._Image5_12.TabIndex = 19
		Me._Image5_12.TabStop = False
		Me._Image5_12.Tag = "E"
		'
		'_Image5_11
		'
		Me._Image5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_11.Image = CType(resources.GetObject("_Image5_11.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_11, CType(11, Short))
		Me._Image5_11.Location = New System.Drawing.Point(252, 118)
		Me._Image5_11.Name = "_Image5_11"
		Me._Image5_11.Size = New System.Drawing.Size(42, 43)
		Me._Image5_11.TabIndex = 20
		Me._Image5_11.TabStop = False
		Me._Image5_11.Tag = "E"
		'
		'_Image5_10
		'
		Me._Image5_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_10.Image = CType(resources.GetObject("_Image5_10.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_10, CType(10, Short))
		Me._Image5_10.Location = New System.Drawing.Point(209, 118)
		Me._Image5_10.Name = "_Image5_10"
		Me._Image5_10.Size = New System.Drawing.Size(42, 43)
		Me._Image5_10.TabIndex = 21
		Me._Image5_10.TabStop = False
		Me._Image5_10.Tag = "E"
		'
		'_Image5_9
		'
		Me._Image5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_9.Image = CType(resources.GetObject("_Image5_9.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_9, CType(9, Short))
		Me._Image5_9.Location = New System.Drawing.Point(166, 118)
		Me._Image5_9.Name = "_Image5_9"
		Me._Image5_9.Size = New System.Drawing.Size(42, 43)
		Me._Image5_9.TabIndex = 22
		Me._Image5_9.TabStop = False
		Me._Image5_9.Tag = "E"
		'
		'_Image5_8
		'
		Me._Image5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_8.Image = CType(resources.GetObject("_Image5_8.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_8, CType(8, Short))
		Me._Image5_8.Location = New System.Drawing.Point(123, 118)
		Me._Image5_8.Name = "_Image5_8"
		Me._Image5_8.Size = New System.Drawing.Size(42, 43)
		Me._Image5_8.TabIndex = 23
		Me._Image5_8.TabStop = False
		Me._Image5_8.Tag = "E"
		'
		'_Image5_7
		'
		Me._Image5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_7.Image = CType(resources.GetObject("_Image5_7.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_7, CType(7, Short))
		Me._Image5_7.Location = New System.Drawing.Point(80, 118)
		Me._Image5_7.Name = "_Image5_7"
		Me._Image5_7.Size = New System.Drawing.Size(42, 43)
		Me._Image5_7.TabIndex = 24
		Me._Image5_7.TabStop = False
		Me._Image5_7.Tag = "E"
		'
		'_Image5_6
		'
		Me._Image5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_6.Image = CType(resources.GetObject("_Image5_6.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_6, CType(6, Short))
		Me._Image5_6.Location = New System.Drawing.Point(37, 118)
		Me._Image5_6.Name = "_Image5_6"
		Me._Image5_6.Size = New System.Drawing.Size(42, 43)
		Me._Image5_6.TabIndex = 25
		Me._Image5_6.TabStop = False
		Me._Image5_6.Tag = "E"
		'
		'_Image5_5
		'
		Me._Image5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_5.Image = CType(resources.GetObject("_Image5_5.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_5, CType(5, Short))
		Me._Image5_5.Location = New System.Drawing.Point(424, 74)
		Me._Image5_5.Name = "_Image5_5"
		Me._Image5_5.Size = New System.Drawing.Size(42, 43)
		Me._Image5_5.TabIndex = 26
		Me._Image5_5.TabStop = False
		Me._Image5_5.Tag = "E"
		'
		'_Image5_4
		'
		Me._Image5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_4.Image = CType(resources.GetObject("_Image5_4.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_4, CType(4, Short))
		Me._Image5_4.Location = New System.Drawing.Point(381, 74)
		Me._Image5_4.Name = "_Image5_4"
		Me._Image5_4.Size = New System.Drawing.Size(42, 43)
		Me._Image5_4.TabIndex = 27
		Me._Image5_4.TabStop = False
		Me._Image5_4.Tag = "E"
		'
		'_Image5_3
		'
		Me._Image5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_3.Image = CType(resources.GetObject("_Image5_3.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_3, CType(3, Short))
		Me._Image5_3.Location = New System.Drawing.Point(338, 74)
		Me._Image5_3.Name = "_Image5_3"
		Me._Image5_3.Size = New System.Drawing.Size(42, 43)
		Me._Image5_3.TabIndex = 28
		Me._Image5_3.TabStop = False
		Me._Image5_3.Tag = "E"
		'
		'_Image5_2
		'
		Me._Image5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_2.Image = CType(resources.GetObject("_Image5_2.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_2, CType(2, Short))
		Me._Image5_2.Location = New System.Drawing.Point(295, 74)
		Me._Image5_2.Name = "_Image5_2"
		Me._Image5_2.Size = New System.Drawing.Size(42, 43)
		Me._Image5_2.TabIndex = 29
		Me._Image5_2.TabStop = False
		Me._Image5_2.Tag = "E"
		'
		'_Image5_1
		'
		Me._Image5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_1.Image = CType(resources.GetObject("_Image5_1.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_1, CType(1, Short))
		Me._Image5_1.Location = New System.Drawing.Point(252, 74)
		Me._Image5_1.Name = "_Image5_1"
		Me._Image5_1.Size = New System.Drawing.Size(42, 43)
		Me._Image5_1.TabIndex = 30
		Me._Image5_1.TabStop = False
		Me._Image5_1.Tag = "E"
		'
		'_Image27_1
		'
		Me._Image27_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image27_1.Image = CType(resources.GetObject("_Image27_1.Image"), System.Drawing.Image)
		Me.Image27.SetIndex(Me._Image27_1, CType(1, Short))
		Me._Image27_1.Location = New System.Drawing.Point(127, 538)
		Me._Image27_1.Name = "_Image27_1"
		Me._Image27_1.Size = New System.Drawing.Size(31, 32)
		Me._Image27_1.TabIndex = 31
		Me._Image27_1.TabStop = False
		Me._Image27_1.Tag = "?"
		Me._Image27_1.Visible = False
		'
		'_Image27_0
		'
		Me._Image27_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image27_0.Image = CType(resources.GetObject("_Image27_0.Image"), System.Drawing.Image)
		Me.Image27.SetIndex(Me._Image27_0, CType(0, Short))
		Me._Image27_0.Location = New System.Drawing.Point(90, 538)
		Me._Image27_0.Name = "_Image27_0"
		Me._Image27_0.Size = New System.Drawing.Size(31, 32)
		Me._Image27_0.TabIndex = 32
		Me._Image27_0.TabStop = False
		Me._Image27_0.Tag = "?"
		Me._Image27_0.Visible = False
		'
		'_Image26_0
		'
		Me._Image26_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image26_0.Image = CType(resources.GetObject("_Image26_0.Image"), System.Drawing.Image)
		Me.Image26.SetIndex(Me._Image26_0, CType(0, Short))
		Me._Image26_0.Location = New System.Drawing.Point(37, 426)
		Me._Image26_0.Name = "_Image26_0"
		Me._Image26_0.Size = New System.Drawing.Size(42, 43)
		Me._Image26_0.TabIndex = 33
		Me._Image26_0.TabStop = False
		Me._Image26_0.Tag = "Z"
		'
		'_Image25_0
		'
		Me._Image25_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image25_0.Image = CType(resources.GetObject("_Image25_0.Image"), System.Drawing.Image)
		Me.Image25.SetIndex(Me._Image25_0, CType(0, Short))
		Me._Image25_0.Location = New System.Drawing.Point(424, 382)
		Me._Image25_0.Name = "_Image25_0"
		Me._Image25_0.Size = New System.Drawing.Size(42, 43)
		Me._Image25_0.TabIndex = 34
		Me._Image25_0.TabStop = False
		Me._Image25_0.Tag = "Y"
		'
		'_Image24_0
		'
		Me._Image24_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image24_0.Image = CType(resources.GetObject("_Image24_0.Image"), System.Drawing.Image)
		Me.Image24.SetIndex(Me._Image24_0, CType(0, Short))
		Me._Image24_0.Location = New System.Drawing.Point(381, 382)
		Me._Image24_0.Name = "_Image24_0"
		Me._Image24_0.Size = New System.Drawing.Size(42, 43)
		Me._Image24_0.TabIndex = 35
		Me._Image24_0.TabStop = False
		Me._Image24_0.Tag = "X"
		'
		'_Image23_0
		'
		Me._Image23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image23_0.Image = CType(resources.GetObject("_Image23_0.Image"), System.Drawing.Image)
		Me.Image23.SetIndex(Me._Image23_0, CType(0, Short))
		Me._Image23_0.Location = New System.Drawing.Point(338, 382)
		Me._Image23_0.Name = "_Image23_0"
		Me._Image23_0.Size = New System.Drawing.Size(42, 43)
		Me._Image23_0.TabIndex = 36
		Me._Image23_0.TabStop = False
		Me._Image23_0.Tag = "W"
		'
		'_Image22_0
		'
		Me._Image22_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image22_0.Image = CType(resources.GetObject("_Image22_0.Image"), System.Drawing.Image)
		Me.Image22.SetIndex(Me._Image22_0, CType(0, Short))
		Me._Image22_0.Location = New System.Drawing.Point(295, 382)
		Me._Image22_0.Name = "_Image22_0"
		Me._Image22_0.Size = New System.Drawing.Size(42, 43)
		Me._Image22_0.TabIndex = 38
		Me._Image22_0.TabStop = False
		Me._Image22_0.Tag = "V"
		'
		'_Image21_4
		'
		Me._Image21_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_4.Image = CType(resources.GetObject("_Image21_4.Image"), System.Drawing.Image)
		Me.Image21.SetIndex(Me._Image21_4, CType(4, Short))
		Me._Image21_4.Location = New System.Drawing.Point(252, 382)
		Me._Image21_4.Name = "_Image21_4"
		Me._Image21_4.Size = New System.Drawing.Size(42, 43)
		Me._Image21_4.TabIndex = 40
		Me._Image21_4.TabStop = False
		Me._Image21_4.Tag = "U"
		'
		'_Image21_3
		'
		Me._Image21_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_3.Image = CType(resources.GetObject("_Image21_3.Image"), System.Drawing.Image)
		Me.Image21.SetIndex(Me._Image21_3, CType(3, Short))
		Me._Image21_3.Location = New System.Drawing.Point(209, 382)
		Me._Image21_3.Name = "_Image21_3"
		Me._Image21_3.Size = New System.Drawing.Size(42, 43)
		Me._Image21_3.TabIndex = 41
		Me._Image21_3.TabStop = False
		Me._Image21_3.Tag = "U"
		'
		'_Image21_2
		'
		Me._Image21_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_2.Image = CType(resources.GetObject("_Image21_2.Image"), System.Drawing.Image)
		Me.Image21.SetIndex(Me._Image21_2, CType(2, Short))
		Me._Image21_2.Location = New System.Drawing.Point(166, 382)
		Me._Image21_2.Name = "_Image21_2"
		Me._Image21_2.Size = New System.Drawing.Size(42, 43)
		Me._Image21_2.TabIndex = 42
		Me._Image21_2.TabStop = False
		Me._Image21_2.Tag = "U"
		'
		'_Image21_1
		'
		Me._Image21_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_1.Image = CType(resources.GetObject("_Image21_1.Image"), System.Drawing.Image)
		Me.Image21.SetIndex(Me._Image21_1, CType(1, Short))
		Me._Image21_1.Location = New System.Drawing.Point(123, 382)
		Me._Image21_1.Name = "_Image21_1"
		Me._Image21_1.Size = New System.Drawing.Size(42, 43)
		Me._Image21_1.TabIndex = 43
		Me._Image21_1.TabStop = False
		Me._Image21_1.Tag = "U"
		'
		'_Image21_0
		'
		Me._Image21_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_0.Image = CType(resources.GetObject("_Image21_0.Image"), System.Drawing.Image)
		Me.Image21.SetIndex(Me._Image21_0, CType(0, Short))
		Me._Image21_0.Location = New System.Drawing.Point(80, 382)
		Me._Image21_0.Name = "_Image21_0"
		Me._Image21_0.Size = New System.Drawing.Size(42, 43)
		Me._Image21_0.TabIndex = 44
		Me._Image21_0.TabStop = False
		Me._Image21_0.Tag = "U"
		'
		'_Image20_5
		'
		Me._Image20_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_5.Image = CType(resources.GetObject("_Image20_5.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_5, CType(5, Short))
		Me._Image20_5.Location = New System.Drawing.Point(37, 382)
		Me._Image20_5.Name = "_Image20_5"
		Me._Image20_5.Size = New System.Drawing.Size(42, 43)
		Me._Image20_5.TabIndex = 45
		Me._Image20_5.TabStop = False
		Me._Image20_5.Tag = "T"
		'
		'_Image20_4
		'
		Me._Image20_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_4.Image = CType(resources.GetObject("_Image20_4.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_4, CType(4, Short))
		Me._Image20_4.Location = New System.Drawing.Point(424, 338)
		Me._Image20_4.Name = "_Image20_4"
		Me._Image20_4.Size = New System.Drawing.Size(42, 43)
		Me._Image20_4.TabIndex = 46
		Me._Image20_4.TabStop = False
		Me._Image20_4.Tag = "T"
		'
		'_Image20_3
		'
		Me._Image20_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_3.Image = CType(resources.GetObject("_Image20_3.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_3, CType(3, Short))
		Me._Image20_3.Location = New System.Drawing.Point(381, 338)
		Me._Image20_3.Name = "_Image20_3"
		Me._Image20_3.Size = New System.Drawing.Size(42, 43)
		Me._Image20_3.TabIndex = 47
		Me._Image20_3.TabStop = False
		Me._Image20_3.Tag = "T"
		'
		'_Image20_2
		'
		Me._Image20_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_2.Image = CType(resources.GetObject("_Image20_2.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_2, CType(2, Short))
		Me._Image20_2.Location = New System.Drawing.Point(338, 338)
		Me._Image20_2.Name = "_Image20_2"
		Me._Image20_2.Size = New System.Drawing.Size(42, 43)
		Me._Image20_2.TabIndex = 48
		Me._Image20_2.TabStop = False
		Me._Image20_2.Tag = "T"
		'
		'_Image20_1
		'
		Me._Image20_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_1.Image = CType(resources.GetObject("_Image20_1.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_1, CType(1, Short))
		Me._Image20_1.Location = New System.Drawing.Point(295, 338)
		Me._Image20_1.Name = "_Image20_1"
		Me._Image20_1.Size = New System.Drawing.Size(42, 43)
		Me._Image20_1.TabIndex = 49
		Me._Image20_1.TabStop = False
		Me._Image20_1.Tag = "T"
		'
		'_Image20_0
		'
		Me._Image20_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image20_0.Image = CType(resources.GetObject("_Image20_0.Image"), System.Drawing.Image)
		Me.Image20.SetIndex(Me._Image20_0, CType(0, Short))
		Me._Image20_0.Location = New System.Drawing.Point(252, 338)
		Me._Image20_0.Name = "_Image20_0"
		Me._Image20_0.Size = New System.Drawing.Size(42, 43)
		Me._Image20_0.TabIndex = 50
		Me._Image20_0.TabStop = False
		Me._Image20_0.Tag = "T"
		'
		'_Image19_0
		'
		Me._Image19_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image19_0.Image = CType(resources.GetObject("_Image19_0.Image"), System.Drawing.Image)
		Me.Image19.SetIndex(Me._Image19_0, CType(0, Short))
		Me._Image19_0.Location = New System.Drawing.Point(381, 294)
		Me._Image19_0.Name = "_Image19_0"
		Me._Image19_0.Size = New System.Drawing.Size(42, 43)
		Me._Image19_0.TabIndex = 51
		Me._Image19_0.TabStop = False
		Me._Image19_0.Tag = "S"
		'
		'_Image18_5
		'
		Me._Image18_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_5.Image = CType(resources.GetObject("_Image18_5.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_5, CType(5, Short))
		Me._Image18_5.Location = New System.Drawing.Point(338, 294)
		Me._Image18_5.Name = "_Image18_5"
		Me._Image18_5.Size = New System.Drawing.Size(42, 43)
		Me._Image18_5.TabIndex = 52
		Me._Image18_5.TabStop = False
		Me._Image18_5.Tag = "R"
		'
		'_Image18_4
		'
		Me._Image18_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_4.Image = CType(resources.GetObject("_Image18_4.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_4, CType(4, Short))
		Me._Image18_4.Location = New System.Drawing.Point(295, 294)
		Me._Image18_4.Name = "_Image18_4"
		Me._Image18_4.Size = New System.Drawing.Size(42, 43)
		Me._Image18_4.TabIndex = 53
		Me._Image18_4.TabStop = False
		Me._Image18_4.Tag = "R"
		'
		'_Image18_3
		'
		Me._Image18_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_3.Image = CType(resources.GetObject("_Image18_3.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_3, CType(3, Short))
		Me._Image18_3.Location = New System.Drawing.Point(252, 294)
		Me._Image18_3.Name = "_Image18_3"
		Me._Image18_3.Size = New System.Drawing.Size(42, 43)
		Me._Image18_3.TabIndex = 54
		Me._Image18_3.TabStop = False
		Me._Image18_3.Tag = "R"
		'
		'_Image18_2
		'
		Me._Image18_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_2.Image = CType(resources.GetObject("_Image18_2.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_2, CType(2, Short))
		Me._Image18_2.Location = New System.Drawing.Point(209, 294)
		Me._Image18_2.Name = "_Image18_2"
		Me._Image18_2.Size = New System.Drawing.Size(42, 43)
		Me._Image18_2.TabIndex = 55
		Me._Image18_2.TabStop = False
		Me._Image18_2.Tag = "R"
		'
		'_Image18_1
		'
		Me._Image18_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_1.Image = CType(resources.GetObject("_Image18_1.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_1, CType(1, Short))
		Me._Image18_1.Location = New System.Drawing.Point(166, 294)
		Me._Image18_1.Name = "_Image18_1"
		Me._Image18_1.Size = New System.Drawing.Size(42, 43)
		Me._Image18_1.TabIndex = 56
		Me._Image18_1.TabStop = False
		Me._Image18_1.Tag = "R"
		'
		'_Image18_0
		'
		Me._Image18_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image18_0.Image = CType(resources.GetObject("_Image18_0.Image"), System.Drawing.Image)
		Me.Image18.SetIndex(Me._Image18_0, CType(0, Short))
		Me._Image18_0.Location = New System.Drawing.Point(123, 294)
		Me._Image18_0.Name = "_Image18_0"
		Me._Image18_0.Size = New System.Drawing.Size(42, 43)
		Me._Image18_0.TabIndex = 57
		Me._Image18_0.TabStop = False
		Me._Image18_0.Tag = "R"
		'
		'_Image17_0
		'
		Me._Image17_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image17_0.Image = CType(resources.GetObject("_Image17_0.Image"), System.Drawing.Image)
		Me.Image17.SetIndex(Me._Image17_0, CType(0, Short))
		Me._Image17_0.Location = New System.Drawing.Point(80, 294)
		Me._Image17_0.Name = "_Image17_0"
		Me._Image17_0.Size = New System.Drawing.Size(42, 43)
		Me._Image17_0.TabIndex = 58
		Me._Image17_0.TabStop = False
		Me._Image17_0.Tag = "Q"
		'
		'_Image16_1
		'
		Me._Image16_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image16_1.Image = CType(resources.GetObject("_Image16_1.Image"), System.Drawing.Image)
		Me.Image16.SetIndex(Me._Image16_1, CType(1, Short))
		Me._Image16_1.Location = New System.Drawing.Point(37, 294)
		Me._Image16_1.Name = "_Image16_1"
		Me._Image16_1.Size = New System.Drawing.Size(42, 43)
		Me._Image16_1.TabIndex = 59
		Me._Image16_1.TabStop = False
		Me._Image16_1.Tag = "P"
		'
		'_Image16_0
		'
		Me._Image16_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image16_0.Image = CType(resources.GetObject("_Image16_0.Image"), System.Drawing.Image)
		Me.Image16.SetIndex(Me._Image16_0, CType(0, Short))
		Me._Image16_0.Location = New System.Drawing.Point(424, 250)
		Me._Image16_0.Name = "_Image16_0"
		Me._Image16_0.Size = New System.Drawing.Size(42, 43)
		Me._Image16_0.TabIndex = 60
		Me._Image16_0.TabStop = False
		Me._Image16_0.Tag = "P"
		'
		'_Image15_4
		'
		Me._Image15_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_4.Image = CType(resources.GetObject("_Image15_4.Image"), System.Drawing.Image)
		Me.Image15.SetIndex(Me._Image15_4, CType(4, Short))
		Me._Image15_4.Location = New System.Drawing.Point(381, 250)
		Me._Image15_4.Name = "_Image15_4"
		Me._Image15_4.Size = New System.Drawing.Size(42, 43)
		Me._Image15_4.TabIndex = 62
		Me._Image15_4.TabStop = False
		Me._Image15_4.Tag = "O"
		'
		'_Image15_3
		'
		Me._Image15_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_3.Image = CType(resources.GetObject("_Image15_3.Image"), System.Drawing.Image)
		Me.Image15.SetIndex(Me._Image15_3, CType(3, Short))
		Me._Image15_3.Location = New System.Drawing.Point(338, 250)
		Me._Image15_3.Name = "_Image15_3"
		Me._Image15_3.Size = New System.Drawing.Size(42, 43)
		Me._Image15_3.TabIndex = 63
		Me._Image15_3.TabStop = False
		Me._Image15_3.Tag = "O"
		'
		'_Image15_2
		'
		Me._Image15_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_2.Image = CType(resources.GetObject("_Image15_2.Image"), System.Drawing.Image)
		Me.Image15.SetIndex(Me._Image15_2, CType(2, Short))
		Me._Image15_2.Location = New System.Drawing.Point(295, 250)
		Me._Image15_2.Name = "_Image15_2"
		Me._Image15_2.Size = New System.Drawing.Size(42, 43)
		Me._Image15_2.TabIndex = 64
		Me._Image15_2.TabStop = False
		Me._Image15_2.Tag = "O"
		'
		'_Image15_1
		'
		Me._Image15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_1.Image = CType(resources.GetObject("_Image15_1.Image"), System.Drawing.Image)
		Me.Image15.SetIndex(Me._Image15_1, CType(1, Short))
		Me._Image15_1.Location = New System.Drawing.Point(252, 250)
		Me._Image15_1.Name = "_Image15_1"
		Me._Image15_1.Size = New System.Drawing.Size(42, 43)
		Me._Image15_1.TabIndex = 65
		Me._Image15_1.TabStop = False
		Me._Image15_1.Tag = "O"
		'
		'_Image15_0
		'
		Me._Image15_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_0.Image = CType(resources.GetObject("_Image15_0.Image"), System.Drawing.Image)
		Me.Image15.SetIndex(Me._Image15_0, CType(0, Short))
		Me._Image15_0.Location = New System.Drawing.Point(209, 250)
		Me._Image15_0.Name = "_Image15_0"
		Me._Image15_0.Size = New System.Drawing.Size(42, 43)
		Me._Image15_0.TabIndex = 66
		Me._Image15_0.TabStop = False
		Me._Image15_0.Tag = "O"
		'
		'_Image14_5
		'
		Me._Image14_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_5.Image = CType(resources.GetObject("_Image14_5.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_5, CType(5, Short))
		Me._Image14_5.Location = New System.Drawing.Point(166, 250)
		Me._Image14_5.Name = "_Image14_5"
		Me._Image14_5.Size = New System.Drawing.Size(42, 43)
		Me._Image14_5.TabIndex = 67
		Me._Image14_5.TabStop = False
		Me._Image14_5.Tag = "N"
		'
		'_Image14_4
		'
		Me._Image14_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_4.Image = CType(resources.GetObject("_Image14_4.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_4, CType(4, Short))
		Me._Image14_4.Location = New System.Drawing.Point(123, 250)
		Me._Image14_4.Name = "_Image14_4"
		Me._Image14_4.Size = New System.Drawing.Size(42, 43)
		Me._Image14_4.TabIndex = 68
		Me._Image14_4.TabStop = False
		Me._Image14_4.Tag = "N"
		'
		'_Image14_3
		'
		Me._Image14_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_3.Image = CType(resources.GetObject("_Image14_3.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_3, CType(3, Short))
		Me._Image14_3.Location = New System.Drawing.Point(80, 250)
		Me._Image14_3.Name = "_Image14_3"
		Me._Image14_3.Size = New System.Drawing.Size(42, 43)
		Me._Image14_3.TabIndex = 69
		Me._Image14_3.TabStop = False
		Me._Image14_3.Tag = "N"
		'
		'_Image14_2
		'
		Me._Image14_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_2.Image = CType(resources.GetObject("_Image14_2.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_2, CType(2, Short))
		Me._Image14_2.Location = New System.Drawing.Point(37, 250)
		Me._Image14_2.Name = "_Image14_2"
		Me._Image14_2.Size = New System.Drawing.Size(42, 43)
		Me._Image14_2.TabIndex = 70
		Me._Image14_2.TabStop = False
		Me._Image14_2.Tag = "N"
		'
		'_Image14_1
		'
		Me._Image14_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_1.Image = CType(resources.GetObject("_Image14_1.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_1, CType(1, Short))
		Me._Image14_1.Location = New System.Drawing.Point(424, 206)
		Me._Image14_1.Name = "_Image14_1"
		Me._Image14_1.Size = New System.Drawing.Size(42, 43)
		Me._Image14_1.TabIndex = 71
		Me._Image14_1.TabStop = False
		Me._Image14_1.Tag = "N"
		'
		'_Image14_0
		'
		Me._Image14_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image14_0.Image = CType(resources.GetObject("_Image14_0.Image"), System.Drawing.Image)
		Me.Image14.SetIndex(Me._Image14_0, CType(0, Short))
		Me._Image14_0.Location = New System.Drawing.Point(381, 206)
		Me._Image14_0.Name = "_Image14_0"
		Me._Image14_0.Size = New System.Drawing.Size(42, 43)
		Me._Image14_0.TabIndex = 72
		Me._Image14_0.TabStop = False
		Me._Image14_0.Tag = "N"
		'
		'_Image13_1
		'
		Me._Image13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image13_1.Image = CType(resources.GetObject("_Image13_1.Image"), System.Drawing.Image)
		Me.Image13.SetIndex(Me._Image13_1, CType(1, Short))
		Me._Image13_1.Location = New System.Drawing.Point(338, 206)
		Me._Image13_1.Name = "_Image13_1"
		Me._Image13_1.Size = New System.Drawing.Size(42, 43)
		Me._Image13_1.TabIndex = 74
		Me._Image13_1.TabStop = False
		Me._Image13_1.Tag = "M"
		'
		'_Image13_0
		'
		Me._Image13_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image13_0.Image = CType(resources.GetObject("_Image13_0.Image"), System.Drawing.Image)
		Me.Image13.SetIndex(Me._Image13_0, CType(0, Short))
		Me._Image13_0.Location = New System.Drawing.Point(295, 206)
		Me._Image13_0.Name = "_Image13_0"
		Me._Image13_0.Size = New System.Drawing.Size(42, 43)
		Me._Image13_0.TabIndex = 75
		Me._Image13_0.TabStop = False
		Me._Image13_0.Tag = "M"
		'
		'_Image12_0
		'
		Me._Image12_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image12_0.Image = CType(resources.GetObject("_Image12_0.Image"), System.Drawing.Image)
		Me.Image12.SetIndex(Me._Image12_0, CType(0, Short))
		Me._Image12_0.Location = New System.Drawing.Point(123, 206)
		Me._Image12_0.Name = "_Image12_0"
		Me._Image12_0.Size = New System.Drawing.Size(42, 43)
		Me._Image12_0.TabIndex = 76
		Me._Image12_0.TabStop = False
		Me._Image12_0.Tag = "L"
		'
		'_Image11_0
		'
		Me._Image11_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image11_0.Image = CType(resources.GetObject("_Image11_0.Image"), System.Drawing.Image)
		Me.Image11.SetIndex(Me._Image11_0, CType(0, Short))
		Me._Image11_0.Location = New System.Drawing.Point(80, 206)
		Me._Image11_0.Name = "_Image11_0"
		Me._Image11_0.Size = New System.Drawing.Size(42, 43)
		Me._Image11_0.TabIndex = 77
		Me._Image11_0.TabStop = False
		Me._Image11_0.Tag = "K"
		'
		'_Image10_0
		'
		Me._Image10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image10_0.Image = CType(resources.GetObject("_Image10_0.Image"), System.Drawing.Image)
		Me.Image10.SetIndex(Me._Image10_0, CType(0, Short))
		Me._Image10_0.Location = New System.Drawing.Point(37, 206)
		Me._Image10_0.Name = "_Image10_0"
		Me._Image10_0.Size = New System.Drawing.Size(42, 43)
		Me._Image10_0.TabIndex = 78
		Me._Image10_0.TabStop = False
		Me._Image10_0.Tag = "J"
		'
		'_Image9_0
		'
		Me._Image9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image9_0.Image = CType(resources.GetObject("_Image9_0.Image"), System.Drawing.Image)
		Me.Image9.SetIndex(Me._Image9_0, CType(0, Short))
		Me._Image9_0.Location = New System.Drawing.Point(80, 162)
		Me._Image9_0.Name = "_Image9_0"
		Me._Image9_0.Size = New System.Drawing.Size(42, 43)
		Me._Image9_0.TabIndex = 79
		Me._Image9_0.TabStop = False
		Me._Image9_0.Tag = "I"
		'
		'_Image8_0
		'
		Me._Image8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image8_0.Image = CType(resources.GetObject("_Image8_0.Image"), System.Drawing.Image)
		Me.Image8.SetIndex(Me._Image8_0, CType(0, Short))
		Me._Image8_0.Location = New System.Drawing.Point(37, 162)
		Me._Image8_0.Name = "_Image8_0"
		Me._Image8_0.Size = New System.Drawing.Size(42, 43)
		Me._Image8_0.TabIndex = 81
		Me._Image8_0.TabStop = False
		Me._Image8_0.Tag = "H"
		'
		'_Image7_0
		'
		Me._Image7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image7_0.Image = CType(resources.GetObject("_Image7_0.Image"), System.Drawing.Image)
		Me.Image7.SetIndex(Me._Image7_0, CType(0, Short))
		Me._Image7_0.Location = New System.Drawing.Point(424, 118)
		Me._Image7_0.Name = "_Image7_0"
		Me._Image7_0.Size = New System.Drawing.Size(42, 43)
		Me._Image7_0.TabIndex = 83
		Me._Image7_0.TabStop = False
		Me._Image7_0.Tag = "G"
		'
		'_Image6_0
		'
		Me._Image6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image6_0.Image = CType(resources.GetObject("_Image6_0.Image"), System.Drawing.Image)
		Me.Image6.SetIndex(Me._Image6_0, CType(0, Short))
		Me._Image6_0.Location = New System.Drawing.Point(381, 118)
		Me._Image6_0.Name = "_Image6_0"
		Me._Image6_0.Size = New System.Drawing.Size(42, 43)
		Me._Image6_0.TabIndex = 85
		Me._Image6_0.TabStop = False
		Me._Image6_0.Tag = "F"
		'
		'_Image5_0
		'
		Me._Image5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_0.Image = CType(resources.GetObject("_Image5_0.Image"), System.Drawing.Image)
		Me.Image5.SetIndex(Me._Image5_0, CType(0, Short))
		Me._Image5_0.Location = New System.Drawing.Point(209, 74)
		Me._Image5_0.Name = "_Image5_0"
		Me._Image5_0.Size = New System.Drawing.Size(42, 43)
		Me._Image5_0.TabIndex = 86
		Me._Image5_0.TabStop = False
		Me._Image5_0.Tag = "E"
		'
		'_Image4_2
		'
		Me._Image4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image4_2.Image = CType(resources.GetObject("_Image4_2.Image"), System.Drawing.Image)
		Me.Image4.SetIndex(Me._Image4_2, CType(2, Short))
		Me._Image4_2.Location = New System.Drawing.Point(166, 74)
		Me._Image4_2.Name = "_Image4_2"
		Me._Image4_2.Size = New System.Drawing.Size(42, 43)
		Me._Image4_2.TabIndex = 87
		Me._Image4_2.TabStop = False
		Me._Image4_2.Tag = "D"
		'
		'_Image4_1
		'
		Me._Image4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image4_1.Image = CType(resources.GetObject("_Image4_1.Image"), System.Drawing.Image)
		Me.Image4.SetIndex(Me._Image4_1, CType(1, Short))
		Me._Image4_1.Location = New System.Drawing.Point(123, 74)
		Me._Image4_1.Name = "_Image4_1"
		Me._Image4_1.Size = New System.Drawing.Size(42, 43)
		Me._Image4_1.TabIndex = 88
		Me._Image4_1.TabStop = False
		Me._Image4_1.Tag = "D"
		'
		'_Image4_0
		'
		Me._Image4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image4_0.Image = CType(resources.GetObject("_Image4_0.Image"), System.Drawing.Image)
		Me.Image4.SetIndex(Me._Image4_0, CType(0, Short))
		Me._Image4_0.Location = New System.Drawing.Point(80, 74)
		Me._Image4_0.Name = "_Image4_0"
		Me._Image4_0.Size = New System.Drawing.Size(42, 43)
		Me._Image4_0.TabIndex = 89
		Me._Image4_0.TabStop = False
		Me._Image4_0.Tag = "D"
		'
		'_Image3_1
		'
		Me._Image3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image3_1.Image = CType(resources.GetObject("_Image3_1.Image"), System.Drawing.Image)
		Me.Image3.SetIndex(Me._Image3_1, CType(1, Short))
		Me._Image3_1.Location = New System.Drawing.Point(37, 74)
		Me._Image3_1.Name = "_Image3_1"
		Me._Image3_1.Size = New System.Drawing.Size(42, 43)
		Me._Image3_1.TabIndex = 90
		Me._Image3_1.TabStop = False
		Me._Image3_1.Tag = "C"
		'
		'_Image3_0
		'
		Me._Image3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image3_0.Image = CType(resources.GetObject("_Image3_0.Image"), System.Drawing.Image)
		Me.Image3.SetIndex(Me._Image3_0, CType(0, Short))
		Me._Image3_0.Location = New System.Drawing.Point(424, 30)
		Me._Image3_0.Name = "_Image3_0"
		Me._Image3_0.Size = New System.Drawing.Size(42, 43)
		Me._Image3_0.TabIndex = 91
		Me._Image3_0.TabStop = False
		Me._Image3_0.Tag = "C"
		'
		'_Image2_0
		'
		Me._Image2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image2_0.Image = CType(resources.GetObject("_Image2_0.Image"), System.Drawing.Image)
		Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
		Me._Image2_0.Location = New System.Drawing.Point(381, 30)
		Me._Image2_0.Name = "_Image2_0"
		Me._Image2_0.Size = New System.Drawing.Size(42, 43)
		Me._Image2_0.TabIndex = 93
		Me._Image2_0.TabStop = False
		Me._Image2_0.Tag = "B"
		'
		'_Image1_7
		'
		Me._Image1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_7.Image = CType(resources.GetObject("_Image1_7.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_7, CType(7, Short))
		Me._Image1_7.Location = New System.Drawing.Point(338, 30)
		Me._Image1_7.Name = "_Image1_7"
		Me._Image1_7.Size = New System.Drawing.Size(42, 43)
		Me._Image1_7.TabIndex = 95
		Me._Image1_7.TabStop = False
		Me._Image1_7.Tag = "A"
		'
		'_Image1_6
		'
		Me._Image1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_6.Image = CType(resources.GetObject("_Image1_6.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_6, CType(6, Short))
		Me._Image1_6.Location = New System.Drawing.Point(295, 30)
		Me._Image1_6.Name = "_Image1_6"
		Me._Image1_6.Size = New System.Drawing.Size(42, 43)
		Me._Image1_6.TabIndex = 96
		Me._Image1_6.TabStop = False
		Me._Image1_6.Tag = "A"
		'
		'_Image1_5
		'
		Me._Image1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_5.Image = CType(resources.GetObject("_Image1_5.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_5, CType(5, Short))
		Me._Image1_5.Location = New System.Drawing.Point(252, 30)
		Me._Image1_5.Name = "_Image1_5"
		Me._Image1_5.Size = New System.Drawing.Size(42, 43)
		Me._Image1_5.TabIndex = 97
		Me._Image1_5.TabStop = False
		Me._Image1_5.Tag = "A"
		'
		'_Image1_4
		'
		Me._Image1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_4.Image = CType(resources.GetObject("_Image1_4.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_4, CType(4, Short))
		Me._Image1_4.Location = New System.Drawing.Point(209, 30)
		Me._Image1_4.Name = "_Image1_4"
		Me._Image1_4.Size = New System.Drawing.Size(42, 43)
		Me._Image1_4.TabIndex = 98
		Me._Image1_4.TabStop = False
		Me._Image1_4.Tag = "A"
		'
		'_Image1_3
		'
		Me._Image1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_3.Image = CType(resources.GetObject("_Image1_3.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_3, CType(3, Short))
		Me._Image1_3.Location = New System.Drawing.Point(166, 30)
		Me._Image1_3.Name = "_Image1_3"
		Me._Image1_3.Size = New System.Drawing.Size(42, 43)
		Me._Image1_3.TabIndex = 99
		Me._Image1_3.TabStop = False
		Me._Image1_3.Tag = "A"
		'
		'_Image1_2
		'
		Me._Image1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_2.Image = CType(resources.GetObject("_Image1_2.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_2, CType(2, Short))
		Me._Image1_2.Location = New System.Drawing.Point(123, 30)
		Me._Image1_2.Name = "_Image1_2"
		Me._Image1_2.Size = New System.Drawing.Size(42, 43)
		Me._Image1_2.TabIndex = 100
		Me._Image1_2.TabStop = False
		Me._Image1_2.Tag = "A"
		'
		'_Image1_0
		'
		Me._Image1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
		Me._Image1_0.Location = New System.Drawing.Point(37, 30)
		Me._Image1_0.Name = "_Image1_0"
		Me._Image1_0.Size = New System.Drawing.Size(42, 43)
		Me._Image1_0.TabIndex = 101
		Me._Image1_0.TabStop = False
		Me._Image1_0.Tag = "A"
		'
		'_Image1_1
		'
		Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
		Me._Image1_1.Location = New System.Drawing.Point(80, 30)
		Me._Image1_1.Name = "_Image1_1"
		Me._Image1_1.Size = New System.Drawing.Size(42, 43)
		Me._Image1_1.TabIndex = 102
		Me._Image1_1.TabStop = False
		Me._Image1_1.Tag = "A"
		'
		'_Image22_1
		'
		Me._Image22_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image22_1.Image = CType(resources.GetObject("_Image22_1.Image"), System.Drawing.Image)
		Me._Image22_1.Location = New System.Drawing.Point(53, 538)
		Me._Image22_1.Name = "_Image22_1"
		Me._Image22_1.Size = New System.Drawing.Size(31, 32)
		Me._Image22_1.TabIndex = 37
		Me._Image22_1.TabStop = False
		Me._Image22_1.Tag = "V"
		Me._Image22_1.Visible = False
		'
		'_Image21_5
		'
		Me._Image21_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image21_5.Image = CType(resources.GetObject("_Image21_5.Image"), System.Drawing.Image)
		Me._Image21_5.Location = New System.Drawing.Point(16, 538)
		Me._Image21_5.Name = "_Image21_5"
		Me._Image21_5.Size = New System.Drawing.Size(31, 32)
		Me._Image21_5.TabIndex = 39
		Me._Image21_5.TabStop = False
		Me._Image21_5.Tag = "U"
		Me._Image21_5.Visible = False
		'
		'_Image15_5
		'
		Me._Image15_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image15_5.Image = CType(resources.GetObject("_Image15_5.Image"), System.Drawing.Image)
		Me._Image15_5.Location = New System.Drawing.Point(312, 500)
		Me._Image15_5.Name = "_Image15_5"
		Me._Image15_5.Size = New System.Drawing.Size(31, 32)
		Me._Image15_5.TabIndex = 61
		Me._Image15_5.TabStop = False
		Me._Image15_5.Tag = "O"
		Me._Image15_5.Visible = False
		'
		'_Image13_2
		'
		Me._Image13_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image13_2.Image = CType(resources.GetObject("_Image13_2.Image"), System.Drawing.Image)
		Me._Image13_2.Location = New System.Drawing.Point(275, 500)
		Me._Image13_2.Name = "_Image13_2"
		Me._Image13_2.Size = New System.Drawing.Size(31, 32)
		Me._Image13_2.TabIndex = 73
		Me._Image13_2.TabStop = False
		Me._Image13_2.Tag = "M"
		Me._Image13_2.Visible = False
		'
		'_Image12_4
		'
		Me._Image12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image12_4.Image = CType(resources.GetObject("_Image12_4.Image"), System.Drawing.Image)
		Me._Image12_4.Location = New System.Drawing.Point(238, 500)
		Me._Image12_4.Name = "_Image12_4"
		Me._Image12_4.Size = New System.Drawing.Size(31, 32)
		Me._Image12_4.TabIndex = 6
		Me._Image12_4.TabStop = False
		Me._Image12_4.Tag = "L"
		Me._Image12_4.Visible = False
		'
		'_Image8_1
		'
		Me._Image8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image8_1.Image = CType(resources.GetObject("_Image8_1.Image"), System.Drawing.Image)
		Me._Image8_1.Location = New System.Drawing.Point(201, 500)
		Me._Image8_1.Name = "_Image8_1"
		Me._Image8_1.Size = New System.Drawing.Size(31, 32)
		Me._Image8_1.TabIndex = 80
		Me._Image8_1.TabStop = False
		Me._Image8_1.Tag = "H"
		Me._Image8_1.Visible = False
		'
		'_Image7_1
		'
		Me._Image7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image7_1.Image = CType(resources.GetObject("_Image7_1.Image"), System.Drawing.Image)
		Me._Image7_1.Location = New System.Drawing.Point(164, 500)
		Me._Image7_1.Name = "_Image7_1"
		Me._Image7_1.Size = New System.Drawing.Size(31, 32)
		Me._Image7_1.TabIndex = 82
		Me._Image7_1.TabStop = False
		Me._Image7_1.Tag = "G"
		Me._Image7_1.Visible = False
		'
		'_Image6_1
		'
		Me._Image6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image6_1.Image = CType(resources.GetObject("_Image6_1.Image"), System.Drawing.Image)
		Me._Image6_1.Location = New System.Drawing.Point(127, 500)
		Me._Image6_1.Name = "_Image6_1"
		Me._Image6_1.Size = New System.Drawing.Size(31, 32)
		Me._Image6_1.TabIndex = 84
		Me._Image6_1.TabStop = False
		Me._Image6_1.Tag = "F"
		Me._Image6_1.Visible = False
		'
		'_Image5_14
		'
		Me._Image5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image5_14.Image = CType(resources.GetObject("_Image5_14.Image"), System.Drawing.Image)
		Me._Image5_14.Location = New System.Drawing.Point(90, 500)
		Me._Image5_14.Name = "_Image5_14"
		Me._Image5_14.Size = New System.Drawing.Size(31, 32)
		Me._Image5_14.TabIndex = 17
		Me._Image5_14.TabStop = False
		Me._Image5_14.Tag = "E"
		Me._Image5_14.Visible = False
		'
		'_Image2_1
		'
		Me._Image2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image2_1.Image = CType(resources.GetObject("_Image2_1.Image"), System.Drawing.Image)
		Me._Image2_1.Location = New System.Drawing.Point(53, 500)
		Me._Image2_1.Name = "_Image2_1"
		Me._Image2_1.Size = New System.Drawing.Size(31, 32)
		Me._Image2_1.TabIndex = 92
		Me._Image2_1.TabStop = False
		Me._Image2_1.Tag = "B"
		Me._Image2_1.Visible = False
		'
		'_Image1_8
		'
		Me._Image1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_8.Image = CType(resources.GetObject("_Image1_8.Image"), System.Drawing.Image)
		Me._Image1_8.Location = New System.Drawing.Point(16, 500)
		Me._Image1_8.Name = "_Image1_8"
		Me._Image1_8.Size = New System.Drawing.Size(31, 32)
		Me._Image1_8.TabIndex = 94
		Me._Image1_8.TabStop = False
		Me._Image1_8.Tag = "A"
		Me._Image1_8.Visible = False
		'
		'Form2
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Command1
		Me.ClientSize = New System.Drawing.Size(498, 498)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._Image19_6)
		Me.Controls.Add(Me._Image19_5)
		Me.Controls.Add(Me._Image19_4)
		Me.Controls.Add(Me._Image19_3)
		Me.Controls.Add(Me._Image19_2)
		Me.Controls.Add(Me._Image19_1)
		Me.Controls.Add(Me._Image12_4)
		Me.Controls.Add(Me._Image12_3)
		Me.Controls.Add(Me._Image12_2)
		Me.Controls.Add(Me._Image12_1)
		Me.Controls.Add(Me._Image9_8)
		Me.Controls.Add(Me._Image9_7)
		Me.Controls.Add(Me._Image9_6)
		Me.Controls.Add(Me._Image9_5)
		Me.Controls.Add(Me._Image9_4)
		Me.Controls.Add(Me._Image9_3)
		Me.Controls.Add(Me._Image9_2)
		Me.Controls.Add(Me._Image9_1)
		Me.Controls.Add(Me._Image5_14)
		Me.Controls.Add(Me._Image5_13)
		Me.Controls.Add(Me._Image5_12)
		Me.Controls.Add(Me._Image5_11)
		Me.Controls.Add(Me._Image5_10)
		Me.Controls.Add(Me._Image5_9)
		Me.Controls.Add(Me._Image5_8)
		Me.Controls.Add(Me._Image5_7)
		Me.Controls.Add(Me._Image5_6)
		Me.Controls.Add(Me._Image5_5)
		Me.Controls.Add(Me._Image5_4)
		Me.Controls.Add(Me._Image5_3)
		Me.Controls.Add(Me._Image5_2)
		Me.Controls.Add(Me._Image5_1)
		Me.Controls.Add(Me._Image27_1)
		Me.Controls.Add(Me._Image27_0)
		Me.Controls.Add(Me._Image26_0)
		Me.Controls.Add(Me._Image25_0)
		Me.Controls.Add(Me._Image24_0)
		Me.Controls.Add(Me._Image23_0)
		Me.Controls.Add(Me._Image22_1)
		Me.Controls.Add(Me._Image22_0)
		Me.Controls.Add(Me._Image21_5)
		Me.Controls.Add(Me._Image21_4)
		Me.Controls.Add(Me._Image21_3)
		Me.Controls.Add(Me._Image21_2)
		Me.Controls.Add(Me._Image21_1)
		Me.Controls.Add(Me._Image21_0)
		Me.Controls.Add(Me._Image20_5)
		Me.Controls.Add(Me._Image20_4)
		Me.Controls.Add(Me._Image20_3)
		Me.Controls.Add(Me._Image20_2)
		Me.Controls.Add(Me._Image20_1)
		Me.Controls.Add(Me._Image20_0)
		Me.Controls.Add(Me._Image19_0)
		Me.Controls.Add(Me._Image18_5)
		Me.Controls.Add(Me._Image18_4)
		Me.Controls.Add(Me._Image18_3)
		Me.Controls.Add(Me._Image18_2)
		Me.Controls.Add(Me._Image18_1)
		Me.Controls.Add(Me._Image18_0)
		Me.Controls.Add(Me._Image17_0)
		Me.Controls.Add(Me._Image16_1)
		Me.Controls.Add(Me._Image16_0)
		Me.Controls.Add(Me._Image15_5)
		Me.Controls.Add(Me._Image15_4)
		Me.Controls.Add(Me._Image15_3)
		Me.Controls.Add(Me._Image15_2)
		Me.Controls.Add(Me._Image15_1)
		Me.Controls.Add(Me._Image15_0)
		Me.Controls.Add(Me._Image14_5)
		Me.Controls.Add(Me._Image14_4)
		Me.Controls.Add(Me._Image14_3)
		Me.Controls.Add(Me._Image14_2)
		Me.Controls.Add(Me._Image14_1)
		Me.Controls.Add(Me._Image14_0)
		Me.Controls.Add(Me._Image13_2)
		Me.Controls.Add(Me._Image13_1)
		Me.Controls.Add(Me._Image13_0)
		Me.Controls.Add(Me._Image12_0)
		Me.Controls.Add(Me._Image11_0)
		Me.Controls.Add(Me._Image10_0)
		Me.Controls.Add(Me._Image9_0)
		Me.Controls.Add(Me._Image8_1)
		Me.Controls.Add(Me._Image8_0)
		Me.Controls.Add(Me._Image7_1)
		Me.Controls.Add(Me._Image7_0)
		Me.Controls.Add(Me._Image6_1)
		Me.Controls.Add(Me._Image6_0)
		Me.Controls.Add(Me._Image5_0)
		Me.Controls.Add(Me._Image4_2)
		Me.Controls.Add(Me._Image4_1)
		Me.Controls.Add(Me._Image4_0)
		Me.Controls.Add(Me._Image3_1)
		Me.Controls.Add(Me._Image3_0)
		Me.Controls.Add(Me._Image2_1)
		Me.Controls.Add(Me._Image2_0)
		Me.Controls.Add(Me._Image1_8)
		Me.Controls.Add(Me._Image1_7)
		Me.Controls.Add(Me._Image1_6)
		Me.Controls.Add(Me._Image1_5)
		Me.Controls.Add(Me._Image1_4)
		Me.Controls.Add(Me._Image1_3)
		Me.Controls.Add(Me._Image1_2)
		Me.Controls.Add(Me._Image1_0)
		Me.Controls.Add(Me._Image1_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(230, 58)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Lettres restantes"
		CType(Me._Image19_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image12_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image12_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image12_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image27_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image27_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image26_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image25_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image24_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image23_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image22_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image20_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image19_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image18_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image17_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image16_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image16_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image14_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image13_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image13_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image12_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image11_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image10_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image9_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image8_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image7_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image6_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image4_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image4_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image3_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image22_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image21_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image15_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image13_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image12_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image8_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image7_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image5_14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_8, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
