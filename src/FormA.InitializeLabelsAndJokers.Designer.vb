Partial Class FormA
	Inherits System.Windows.Forms.Form

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeLabelsAndJokers()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormA))
		Me.Label13.Location = New System.Drawing.Point(-243, 460)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(257, 35)
		Me.Label13.TabIndex = 51
		Me.Label13.Visible = False
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me.Label12.ForeColor = System.Drawing.Color.Yellow
		Me.Label12.Location = New System.Drawing.Point(177, 633)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(163, 31)
		Me.Label12.TabIndex = 50
		Me.Label12.Text = "ZENVATOR Joue"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label9.AutoEllipsis = true
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Yellow
		Me.Label9.Location = New System.Drawing.Point(57, 633)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(120, 31)
		Me.Label9.TabIndex = 49
		Me.Label9.Text = " Partie normale"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Line36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.Line36.Location = New System.Drawing.Point(18, 72)
		Me.Line36.Name = "Line36"
		Me.Line36.Size = New System.Drawing.Size(32, 1)
		Me.Line36.TabIndex = 52
		Me.Line36.Visible = False
		Me.Line35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.Line35.Location = New System.Drawing.Point(103, 71)
		Me.Line35.Name = "Line35"
		Me.Line35.Size = New System.Drawing.Size(144, 1)
		Me.Line35.TabIndex = 53
		Me.Line35.Visible = False
		Me.Line34.BackColor = System.Drawing.Color.White
		Me.Line34.Location = New System.Drawing.Point(18, 74)
		Me.Line34.Name = "Line34"
		Me.Line34.Size = New System.Drawing.Size(32, 1)
		Me.Line34.TabIndex = 54
		Me.Line34.Visible = False
		Me._Mask2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_6.Image = CType(resources.GetObject("_Mask2_6.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_6, CType(6,Short))
		Me._Mask2_6.Location = New System.Drawing.Point(281, 392)
		Me._Mask2_6.Name = "_Mask2_6"
		Me._Mask2_6.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_6.TabIndex = 57
		Me._Mask2_6.TabStop = false
		Me._Mask2_6.Visible = false
		Me._Mask2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_5.Image = CType(resources.GetObject("_Mask2_5.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_5, CType(5,Short))
		Me._Mask2_5.Location = New System.Drawing.Point(239, 392)
		Me._Mask2_5.Name = "_Mask2_5"
		Me._Mask2_5.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_5.TabIndex = 58
		Me._Mask2_5.TabStop = false
		Me._Mask2_5.Visible = false
		Me._Mask2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_4.Image = CType(resources.GetObject("_Mask2_4.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_4, CType(4,Short))
		Me._Mask2_4.Location = New System.Drawing.Point(200, 392)
		Me._Mask2_4.Name = "_Mask2_4"
		Me._Mask2_4.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_4.TabIndex = 59
		Me._Mask2_4.TabStop = false
		Me._Mask2_4.Visible = false
		Me._Mask2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_3.Image = CType(resources.GetObject("_Mask2_3.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_3, CType(3,Short))
		Me._Mask2_3.Location = New System.Drawing.Point(157, 392)
		Me._Mask2_3.Name = "_Mask2_3"
		Me._Mask2_3.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_3.TabIndex = 60
		Me._Mask2_3.TabStop = false
		Me._Mask2_3.Visible = false
		Me._Mask2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_2.Image = CType(resources.GetObject("_Mask2_2.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_2, CType(2,Short))
		Me._Mask2_2.Location = New System.Drawing.Point(117, 392)
		Me._Mask2_2.Name = "_Mask2_2"
		Me._Mask2_2.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_2.TabIndex = 61
		Me._Mask2_2.TabStop = false
		Me._Mask2_2.Visible = false
		Me._Mask2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_1.Image = CType(resources.GetObject("_Mask2_1.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_1, CType(1,Short))
		Me._Mask2_1.Location = New System.Drawing.Point(76, 392)
		Me._Mask2_1.Name = "_Mask2_1"
		Me._Mask2_1.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_1.TabIndex = 62
		Me._Mask2_1.TabStop = false
		Me._Mask2_1.Visible = false
		Me._Mask2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask2_0.Image = CType(resources.GetObject("_Mask2_0.Image"),System.Drawing.Image)
		Me.Mask2.SetIndex(Me._Mask2_0, CType(0,Short))
		Me._Mask2_0.Location = New System.Drawing.Point(34, 392)
		Me._Mask2_0.Name = "_Mask2_0"
		Me._Mask2_0.Size = New System.Drawing.Size(42, 43)
		Me._Mask2_0.TabIndex = 63
		Me._Mask2_0.TabStop = false
		Me._Mask2_0.Visible = false
		Me._Mask1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_6.Image = CType(resources.GetObject("_Mask1_6.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_6, CType(6,Short))
		Me._Mask1_6.Location = New System.Drawing.Point(283, 297)
		Me._Mask1_6.Name = "_Mask1_6"
		Me._Mask1_6.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_6.TabIndex = 64
		Me._Mask1_6.TabStop = false
		Me._Mask1_6.Visible = false
		Me._Mask1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_5.Image = CType(resources.GetObject("_Mask1_5.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_5, CType(5,Short))
		Me._Mask1_5.Location = New System.Drawing.Point(239, 297)
		Me._Mask1_5.Name = "_Mask1_5"
		Me._Mask1_5.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_5.TabIndex = 65
		Me._Mask1_5.TabStop = false
		Me._Mask1_5.Visible = false
		Me._Mask1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_4.Image = CType(resources.GetObject("_Mask1_4.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_4, CType(4,Short))
		Me._Mask1_4.Location = New System.Drawing.Point(198, 297)
		Me._Mask1_4.Name = "_Mask1_4"
		Me._Mask1_4.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_4.TabIndex = 66
		Me._Mask1_4.TabStop = false
		Me._Mask1_4.Visible = false
		Me._Mask1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_3.Image = CType(resources.GetObject("_Mask1_3.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_3, CType(3,Short))
		Me._Mask1_3.Location = New System.Drawing.Point(157, 297)
		Me._Mask1_3.Name = "_Mask1_3"
		Me._Mask1_3.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_3.TabIndex = 67
		Me._Mask1_3.TabStop = false
		Me._Mask1_3.Visible = false
		Me._Mask1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_2.Image = CType(resources.GetObject("_Mask1_2.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_2, CType(2,Short))
		Me._Mask1_2.Location = New System.Drawing.Point(115, 297)
		Me._Mask1_2.Name = "_Mask1_2"
		Me._Mask1_2.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_2.TabIndex = 68
		Me._Mask1_2.TabStop = false
		Me._Mask1_2.Visible = false
		Me._Mask1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_1.Image = CType(resources.GetObject("_Mask1_1.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_1, CType(1,Short))
		Me._Mask1_1.Location = New System.Drawing.Point(74, 297)
		Me._Mask1_1.Name = "_Mask1_1"
		Me._Mask1_1.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_1.TabIndex = 69
		Me._Mask1_1.TabStop = false
		Me._Mask1_1.Visible = false
		Me._Mask1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Mask1_0.Image = CType(resources.GetObject("_Mask1_0.Image"),System.Drawing.Image)
		Me.Mask1.SetIndex(Me._Mask1_0, CType(0,Short))
		Me._Mask1_0.Location = New System.Drawing.Point(32, 297)
		Me._Mask1_0.Name = "_Mask1_0"
		Me._Mask1_0.Size = New System.Drawing.Size(42, 43)
		Me._Mask1_0.TabIndex = 70
		Me._Mask1_0.TabStop = false
		Me._Mask1_0.Visible = false
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.Label11.ForeColor = System.Drawing.Color.Blue
		Me.Label11.Location = New System.Drawing.Point(177, 213)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(84, 32)
		Me.Label11.TabIndex = 44
		Me.Label11.Text = "Score"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label10.Location = New System.Drawing.Point(177, 165)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(84, 32)
		Me.Label10.TabIndex = 43
		Me.Label10.Text = "Score"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_29.BackColor = System.Drawing.Color.Transparent
		Me._Label8_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_29, CType(29,Short))
		Me._Label8_29.Location = New System.Drawing.Point(350, 485)
		Me._Label8_29.Name = "_Label8_29"
		Me._Label8_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_29.Size = New System.Drawing.Size(17, 15)
		Me._Label8_29.TabIndex = 41
		Me._Label8_29.Text = "O"
		Me._Label8_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_28.BackColor = System.Drawing.Color.Transparent
		Me._Label8_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_28, CType(28,Short))
		Me._Label8_28.Location = New System.Drawing.Point(350, 453)
		Me._Label8_28.Name = "_Label8_28"
		Me._Label8_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_28.Size = New System.Drawing.Size(17, 15)
		Me._Label8_28.TabIndex = 40
		Me._Label8_28.Text = "N"
		Me._Label8_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_27.BackColor = System.Drawing.Color.Transparent
		Me._Label8_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_27, CType(27,Short))
		Me._Label8_27.Location = New System.Drawing.Point(350, 421)
		Me._Label8_27.Name = "_Label8_27"
		Me._Label8_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_27.Size = New System.Drawing.Size(17, 15)
		Me._Label8_27.TabIndex = 39
		Me._Label8_27.Text = "M"
		Me._Label8_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_26.BackColor = System.Drawing.Color.Transparent
		Me._Label8_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_26, CType(26,Short))
		Me._Label8_26.Location = New System.Drawing.Point(350, 389)
		Me._Label8_26.Name = "_Label8_26"
		Me._Label8_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_26.Size = New System.Drawing.Size(17, 15)
		Me._Label8_26.TabIndex = 38
		Me._Label8_26.Text = "L"
		Me._Label8_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_25.BackColor = System.Drawing.Color.Transparent
		Me._Label8_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_25, CType(25,Short))
		Me._Label8_25.Location = New System.Drawing.Point(350, 357)
		Me._Label8_25.Name = "_Label8_25"
		Me._Label8_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_25.Size = New System.Drawing.Size(17, 15)
		Me._Label8_25.TabIndex = 37
		Me._Label8_25.Text = "K"
		Me._Label8_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_24.BackColor = System.Drawing.Color.Transparent
		Me._Label8_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_24, CType(24,Short))
		Me._Label8_24.Location = New System.Drawing.Point(350, 325)
		Me._Label8_24.Name = "_Label8_24"
		Me._Label8_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_24.Size = New System.Drawing.Size(17, 15)
		Me._Label8_24.TabIndex = 36
		Me._Label8_24.Text = "J"
		Me._Label8_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_23.BackColor = System.Drawing.Color.Transparent
		Me._Label8_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_23, CType(23,Short))
		Me._Label8_23.Location = New System.Drawing.Point(350, 293)
		Me._Label8_23.Name = "_Label8_23"
		Me._Label8_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_23.Size = New System.Drawing.Size(17, 15)
		Me._Label8_23.TabIndex = 35
		Me._Label8_23.Text = "I"
		Me._Label8_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_22.BackColor = System.Drawing.Color.Transparent
		Me._Label8_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_22, CType(22,Short))
		Me._Label8_22.Location = New System.Drawing.Point(350, 261)
		Me._Label8_22.Name = "_Label8_22"
		Me._Label8_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_22.Size = New System.Drawing.Size(17, 15)
		Me._Label8_22.TabIndex = 34
		Me._Label8_22.Text = "H"
		Me._Label8_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_21.BackColor = System.Drawing.Color.Transparent
		Me._Label8_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_21, CType(21,Short))
		Me._Label8_21.Location = New System.Drawing.Point(350, 229)
		Me._Label8_21.Name = "_Label8_21"
		Me._Label8_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_21.Size = New System.Drawing.Size(17, 15)
		Me._Label8_21.TabIndex = 33
		Me._Label8_21.Text = "G"
		Me._Label8_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_20.BackColor = System.Drawing.Color.Transparent
		Me._Label8_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_20, CType(20,Short))
		Me._Label8_20.Location = New System.Drawing.Point(350, 197)
		Me._Label8_20.Name = "_Label8_20"
		Me._Label8_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_20.Size = New System.Drawing.Size(17, 15)
		Me._Label8_20.TabIndex = 32
		Me._Label8_20.Text = "F"
		Me._Label8_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_19.BackColor = System.Drawing.Color.Transparent
		Me._Label8_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_19, CType(19,Short))
		Me._Label8_19.Location = New System.Drawing.Point(350, 165)
		Me._Label8_19.Name = "_Label8_19"
		Me._Label8_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_19.Size = New System.Drawing.Size(17, 15)
		Me._Label8_19.TabIndex = 31
		Me._Label8_19.Text = "E"
		Me._Label8_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_18.BackColor = System.Drawing.Color.Transparent
		Me._Label8_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_18, CType(18,Short))
		Me._Label8_18.Location = New System.Drawing.Point(350, 133)
		Me._Label8_18.Name = "_Label8_18"
		Me._Label8_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_18.Size = New System.Drawing.Size(17, 15)
		Me._Label8_18.TabIndex = 30
		Me._Label8_18.Text = "D"
		Me._Label8_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_17.BackColor = System.Drawing.Color.Transparent
		Me._Label8_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_17, CType(17,Short))
		Me._Label8_17.Location = New System.Drawing.Point(350, 101)
		Me._Label8_17.Name = "_Label8_17"
		Me._Label8_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_17.Size = New System.Drawing.Size(17, 15)
		Me._Label8_17.TabIndex = 29
		Me._Label8_17.Text = "C"
		Me._Label8_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_16.BackColor = System.Drawing.Color.Transparent
		Me._Label8_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_16, CType(16,Short))
		Me._Label8_16.Location = New System.Drawing.Point(350, 69)
		Me._Label8_16.Name = "_Label8_16"
		Me._Label8_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_16.Size = New System.Drawing.Size(17, 15)
		Me._Label8_16.TabIndex = 28
		Me._Label8_16.Text = "B"
		Me._Label8_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_15.BackColor = System.Drawing.Color.Transparent
		Me._Label8_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_15, CType(15,Short))
		Me._Label8_15.Location = New System.Drawing.Point(350, 45)
		Me._Label8_15.Name = "_Label8_15"
		Me._Label8_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_15.Size = New System.Drawing.Size(17, 15)
		Me._Label8_15.TabIndex = 27
		Me._Label8_15.Text = "A"
		Me._Label8_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_14.BackColor = System.Drawing.Color.Transparent
		Me._Label8_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_14, CType(14,Short))
		Me._Label8_14.Location = New System.Drawing.Point(802, 13)
		Me._Label8_14.Name = "_Label8_14"
		Me._Label8_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_14.Size = New System.Drawing.Size(33, 15)
		Me._Label8_14.TabIndex = 26
		Me._Label8_14.Text = "15"
		Me._Label8_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_13.BackColor = System.Drawing.Color.Transparent
		Me._Label8_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_13, CType(13,Short))
		Me._Label8_13.Location = New System.Drawing.Point(770, 13)
		Me._Label8_13.Name = "_Label8_13"
		Me._Label8_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_13.Size = New System.Drawing.Size(33, 15)
		Me._Label8_13.TabIndex = 25
		Me._Label8_13.Text = "14"
		Me._Label8_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_12.BackColor = System.Drawing.Color.Transparent
		Me._Label8_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_12, CType(12,Short))
		Me._Label8_12.Location = New System.Drawing.Point(738, 13)
		Me._Label8_12.Name = "_Label8_12"
		Me._Label8_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_12.Size = New System.Drawing.Size(33, 15)
		Me._Label8_12.TabIndex = 24
		Me._Label8_12.Text = "13"
		Me._Label8_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_11.BackColor = System.Drawing.Color.Transparent
		Me._Label8_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_11, CType(11,Short))
		Me._Label8_11.Location = New System.Drawing.Point(706, 13)
		Me._Label8_11.Name = "_Label8_11"
		Me._Label8_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_11.Size = New System.Drawing.Size(33, 15)
		Me._Label8_11.TabIndex = 23
		Me._Label8_11.Text = "12"
		Me._Label8_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_10.BackColor = System.Drawing.Color.Transparent
		Me._Label8_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_10, CType(10,Short))
		Me._Label8_10.Location = New System.Drawing.Point(674, 13)
		Me._Label8_10.Name = "_Label8_10"
		Me._Label8_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_10.Size = New System.Drawing.Size(33, 15)
		Me._Label8_10.TabIndex = 22
		Me._Label8_10.Text = "11"
		Me._Label8_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_9.BackColor = System.Drawing.Color.Transparent
		Me._Label8_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_9, CType(9,Short))
		Me._Label8_9.Location = New System.Drawing.Point(642, 13)
		Me._Label8_9.Name = "_Label8_9"
		Me._Label8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_9.Size = New System.Drawing.Size(33, 15)
		Me._Label8_9.TabIndex = 21
		Me._Label8_9.Text = "10"
		Me._Label8_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_8.BackColor = System.Drawing.Color.Transparent
		Me._Label8_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_8, CType(8,Short))
		Me._Label8_8.Location = New System.Drawing.Point(610, 13)
		Me._Label8_8.Name = "_Label8_8"
		Me._Label8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_8.Size = New System.Drawing.Size(33, 15)
		Me._Label8_8.TabIndex = 20
		Me._Label8_8.Text = "9"
		Me._Label8_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_7.BackColor = System.Drawing.Color.Transparent
		Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_7, CType(7,Short))
		Me._Label8_7.Location = New System.Drawing.Point(578, 13)
		Me._Label8_7.Name = "_Label8_7"
		Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_7.Size = New System.Drawing.Size(33, 15)
		Me._Label8_7.TabIndex = 19
		Me._Label8_7.Text = "8"
		Me._Label8_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_6.BackColor = System.Drawing.Color.Transparent
		Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_6, CType(6,Short))
		Me._Label8_6.Location = New System.Drawing.Point(546, 13)
		Me._Label8_6.Name = "_Label8_6"
		Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_6.Size = New System.Drawing.Size(33, 15)
		Me._Label8_6.TabIndex = 18
		Me._Label8_6.Text = "7"
		Me._Label8_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_5.BackColor = System.Drawing.Color.Transparent
		Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_5, CType(5,Short))
		Me._Label8_5.Location = New System.Drawing.Point(514, 13)
		Me._Label8_5.Name = "_Label8_5"
		Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_5.Size = New System.Drawing.Size(33, 15)
		Me._Label8_5.TabIndex = 17
		Me._Label8_5.Text = "6"
		Me._Label8_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_4.BackColor = System.Drawing.Color.Transparent
		Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_4, CType(4,Short))
		Me._Label8_4.Location = New System.Drawing.Point(482, 13)
		Me._Label8_4.Name = "_Label8_4"
		Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_4.Size = New System.Drawing.Size(33, 15)
		Me._Label8_4.TabIndex = 16
		Me._Label8_4.Text = "5"
		Me._Label8_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_3.BackColor = System.Drawing.Color.Transparent
		Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_3, CType(3,Short))
		Me._Label8_3.Location = New System.Drawing.Point(450, 13)
		Me._Label8_3.Name = "_Label8_3"
		Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_3.Size = New System.Drawing.Size(33, 15)
		Me._Label8_3.TabIndex = 15
		Me._Label8_3.Text = "4"
		Me._Label8_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_2.BackColor = System.Drawing.Color.Transparent
		Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_2, CType(2,Short))
		Me._Label8_2.Location = New System.Drawing.Point(418, 13)
		Me._Label8_2.Name = "_Label8_2"
		Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_2.Size = New System.Drawing.Size(33, 15)
		Me._Label8_2.TabIndex = 14
		Me._Label8_2.Text = "3"
		Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_1.BackColor = System.Drawing.Color.Transparent
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_1, CType(1,Short))
		Me._Label8_1.Location = New System.Drawing.Point(386, 13)
		Me._Label8_1.Name = "_Label8_1"
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.Size = New System.Drawing.Size(33, 15)
		Me._Label8_1.TabIndex = 13
		Me._Label8_1.Text = "2"
		Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_0.BackColor = System.Drawing.Color.Transparent
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!,System.Drawing.FontStyle.Bold,System.Drawing.GraphicsUnit.Point,CType(0,Byte))
		Me._Label8_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Label8.SetIndex(Me._Label8_0, CType(0,Short))
		Me._Label8_0.Location = New System.Drawing.Point(354, 13)
		Me._Label8_0.Name = "_Label8_0"
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.Size = New System.Drawing.Size(33, 15)
		Me._Label8_0.TabIndex = 12
		Me._Label8_0.Text = "1"
		Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Njoueur_2.BackColor = System.Drawing.Color.LightGray
		Me._Njoueur_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Njoueur_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Njoueur_2.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me._Njoueur_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Njoueur.SetIndex(Me._Njoueur_2, CType(2,Short))
		Me._Njoueur_2.Location = New System.Drawing.Point(26, 213)
		Me._Njoueur_2.Name = "_Njoueur_2"
		Me._Njoueur_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Njoueur_2.Size = New System.Drawing.Size(147, 32)
		Me._Njoueur_2.TabIndex = 10
		Me._Njoueur_2.Text = "Joueur 2"
		Me._Njoueur_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me._Label1_2.ForeColor = System.Drawing.Color.Blue
		Me.Label1.SetIndex(Me._Label1_2, CType(2,Short))
		Me._Label1_2.Location = New System.Drawing.Point(265, 213)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(67, 32)
		Me._Label1_2.TabIndex = 9
		Me._Label1_2.Text = "0"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Njoueur_1.BackColor = System.Drawing.Color.WhiteSmoke
		Me._Njoueur_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Njoueur_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Njoueur_1.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me._Njoueur_1.ForeColor = System.Drawing.Color.Blue
		Me.Njoueur.SetIndex(Me._Njoueur_1, CType(1,Short))
		Me._Njoueur_1.Location = New System.Drawing.Point(26, 165)
		Me._Njoueur_1.Name = "_Njoueur_1"
		Me._Njoueur_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Njoueur_1.Size = New System.Drawing.Size(147, 32)
		Me._Njoueur_1.TabIndex = 8
		Me._Njoueur_1.Text = "Joueur 1"
		Me._Njoueur_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label1.SetIndex(Me._Label1_1, CType(1,Short))
		Me._Label1_1.Location = New System.Drawing.Point(265, 165)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(67, 32)
		Me._Label1_1.TabIndex = 7
		Me._Label1_1.Text = "0"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._imageJk_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_25.Image = CType(resources.GetObject("_imageJk_25.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_25, CType(25,Short))
		Me._imageJk_25.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_25.Name = "_imageJk_25"
		Me._imageJk_25.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_25.TabIndex = 71
		Me._imageJk_25.TabStop = false
		Me._imageJk_25.Visible = false
		Me._imageJk_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_24.Image = CType(resources.GetObject("_imageJk_24.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_24, CType(24,Short))
		Me._imageJk_24.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_24.Name = "_imageJk_24"
		Me._imageJk_24.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_24.TabIndex = 72
		Me._imageJk_24.TabStop = false
		Me._imageJk_24.Visible = false
		Me._imageJk_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_23.Image = CType(resources.GetObject("_imageJk_23.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_23, CType(23,Short))
		Me._imageJk_23.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_23.Name = "_imageJk_23"
		Me._imageJk_23.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_23.TabIndex = 73
		Me._imageJk_23.TabStop = false
		Me._imageJk_23.Visible = false
		Me._imageJk_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_22.Image = CType(resources.GetObject("_imageJk_22.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_22, CType(22,Short))
		Me._imageJk_22.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_22.Name = "_imageJk_22"
		Me._imageJk_22.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_22.TabIndex = 74
		Me._imageJk_22.TabStop = false
		Me._imageJk_22.Visible = false
		Me._imageJk_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_21.Image = CType(resources.GetObject("_imageJk_21.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_21, CType(21,Short))
		Me._imageJk_21.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_21.Name = "_imageJk_21"
		Me._imageJk_21.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_21.TabIndex = 75
		Me._imageJk_21.TabStop = false
		Me._imageJk_21.Visible = false
		Me._imageJk_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_20.Image = CType(resources.GetObject("_imageJk_20.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_20, CType(20,Short))
		Me._imageJk_20.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_20.Name = "_imageJk_20"
		Me._imageJk_20.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_20.TabIndex = 76
		Me._imageJk_20.TabStop = false
		Me._imageJk_20.Visible = false
		Me._imageJk_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_19.Image = CType(resources.GetObject("_imageJk_19.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_19, CType(19,Short))
		Me._imageJk_19.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_19.Name = "_imageJk_19"
		Me._imageJk_19.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_19.TabIndex = 77
		Me._imageJk_19.TabStop = false
		Me._imageJk_19.Visible = false
		Me._imageJk_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_18.Image = CType(resources.GetObject("_imageJk_18.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_18, CType(18,Short))
		Me._imageJk_18.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_18.Name = "_imageJk_18"
		Me._imageJk_18.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_18.TabIndex = 78
		Me._imageJk_18.TabStop = false
		Me._imageJk_18.Visible = false
		Me._imageJk_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_17.Image = CType(resources.GetObject("_imageJk_17.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_17, CType(17,Short))
		Me._imageJk_17.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_17.Name = "_imageJk_17"
		Me._imageJk_17.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_17.TabIndex = 79
		Me._imageJk_17.TabStop = false
		Me._imageJk_17.Visible = false
		Me._imageJk_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_16.Image = CType(resources.GetObject("_imageJk_16.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_16, CType(16,Short))
		Me._imageJk_16.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_16.Name = "_imageJk_16"
		Me._imageJk_16.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_16.TabIndex = 80
		Me._imageJk_16.TabStop = false
		Me._imageJk_16.Visible = false
		Me._imageJk_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_15.Image = CType(resources.GetObject("_imageJk_15.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_15, CType(15,Short))
		Me._imageJk_15.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_15.Name = "_imageJk_15"
		Me._imageJk_15.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_15.TabIndex = 81
		Me._imageJk_15.TabStop = false
		Me._imageJk_15.Visible = false
		Me._imageJk_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_14.Image = CType(resources.GetObject("_imageJk_14.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_14, CType(14,Short))
		Me._imageJk_14.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_14.Name = "_imageJk_14"
		Me._imageJk_14.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_14.TabIndex = 82
		Me._imageJk_14.TabStop = false
		Me._imageJk_14.Visible = false
		Me._imageJk_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_13.Image = CType(resources.GetObject("_imageJk_13.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_13, CType(13,Short))
		Me._imageJk_13.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_13.Name = "_imageJk_13"
		Me._imageJk_13.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_13.TabIndex = 83
		Me._imageJk_13.TabStop = false
		Me._imageJk_13.Visible = false
		Me._imageJk_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_12.Image = CType(resources.GetObject("_imageJk_12.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_12, CType(12,Short))
		Me._imageJk_12.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_12.Name = "_imageJk_12"
		Me._imageJk_12.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_12.TabIndex = 84
		Me._imageJk_12.TabStop = false
		Me._imageJk_12.Visible = false
		Me._imageJk_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_11.Image = CType(resources.GetObject("_imageJk_11.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_11, CType(11,Short))
		Me._imageJk_11.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_11.Name = "_imageJk_11"
		Me._imageJk_11.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_11.TabIndex = 85
		Me._imageJk_11.TabStop = false
		Me._imageJk_11.Visible = false
		Me._imageJk_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_10.Image = CType(resources.GetObject("_imageJk_10.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_10, CType(10,Short))
		Me._imageJk_10.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_10.Name = "_imageJk_10"
		Me._imageJk_10.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_10.TabIndex = 86
		Me._imageJk_10.TabStop = false
		Me._imageJk_10.Visible = false
		Me._imageJk_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_9.Image = CType(resources.GetObject("_imageJk_9.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_9, CType(9,Short))
		Me._imageJk_9.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_9.Name = "_imageJk_9"
		Me._imageJk_9.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_9.TabIndex = 87
		Me._imageJk_9.TabStop = false
		Me._imageJk_9.Visible = false
		Me._imageJk_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_8.Image = CType(resources.GetObject("_imageJk_8.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_8, CType(8,Short))
		Me._imageJk_8.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_8.Name = "_imageJk_8"
		Me._imageJk_8.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_8.TabIndex = 88
		Me._imageJk_8.TabStop = false
		Me._imageJk_8.Visible = false
		Me._imageJk_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_7.Image = CType(resources.GetObject("_imageJk_7.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_7, CType(7,Short))
		Me._imageJk_7.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_7.Name = "_imageJk_7"
		Me._imageJk_7.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_7.TabIndex = 89
		Me._imageJk_7.TabStop = false
		Me._imageJk_7.Visible = false
		Me._imageJk_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_6.Image = CType(resources.GetObject("_imageJk_6.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_6, CType(6,Short))
		Me._imageJk_6.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_6.Name = "_imageJk_6"
		Me._imageJk_6.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_6.TabIndex = 90
		Me._imageJk_6.TabStop = false
		Me._imageJk_6.Visible = false
		Me._imageJk_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_5.Image = CType(resources.GetObject("_imageJk_5.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_5, CType(5,Short))
		Me._imageJk_5.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_5.Name = "_imageJk_5"
		Me._imageJk_5.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_5.TabIndex = 91
		Me._imageJk_5.TabStop = false
		Me._imageJk_5.Visible = false
		Me._imageJk_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_4.Image = CType(resources.GetObject("_imageJk_4.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_4, CType(4,Short))
		Me._imageJk_4.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_4.Name = "_imageJk_4"
		Me._imageJk_4.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_4.TabIndex = 92
		Me._imageJk_4.TabStop = false
		Me._imageJk_4.Visible = false
		Me._imageJk_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_3.Image = CType(resources.GetObject("_imageJk_3.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_3, CType(3,Short))
		Me._imageJk_3.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_3.Name = "_imageJk_3"
		Me._imageJk_3.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_3.TabIndex = 93
		Me._imageJk_3.TabStop = false
		Me._imageJk_3.Visible = false
		Me._imageJk_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_2.Image = CType(resources.GetObject("_imageJk_2.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_2, CType(2,Short))
		Me._imageJk_2.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_2.Name = "_imageJk_2"
		Me._imageJk_2.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_2.TabIndex = 94
		Me._imageJk_2.TabStop = false
		Me._imageJk_2.Visible = false
		Me._imageJk_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._imageJk_1.Image = CType(resources.GetObject("_imageJk_1.Image"),System.Drawing.Image)
		Me.imageJk.SetIndex(Me._imageJk_1, CType(1,Short))
		Me._imageJk_1.Location = New System.Drawing.Point(1056, 8)
		Me._imageJk_1.Name = "_imageJk_1"
		Me._imageJk_1.Size = New System.Drawing.Size(42, 43)
		Me._imageJk_1.TabIndex = 95
		Me._imageJk_1.TabStop = false
		Me._imageJk_1.Visible = false
		Me._Rack_101.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_101.Image = CType(resources.GetObject("_Rack_101.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_101, CType(101,Short))
		Me._Rack_101.Location = New System.Drawing.Point(49, 34)
		Me._Rack_101.Name = "_Rack_101"
		Me._Rack_101.Size = New System.Drawing.Size(42, 43)
		Me._Rack_101.TabIndex = 96
		Me._Rack_101.TabStop = false
		Me._Rack_101.Visible = false
		Me._Rack_100.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_100.Image = CType(resources.GetObject("_Rack_100.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_100, CType(100,Short))
		Me._Rack_100.Location = New System.Drawing.Point(49, 34)
		Me._Rack_100.Name = "_Rack_100"
		Me._Rack_100.Size = New System.Drawing.Size(42, 43)
		Me._Rack_100.TabIndex = 97
		Me._Rack_100.TabStop = false
		Me._Rack_100.Visible = false
		Me._Rack_99.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_99.Image = CType(resources.GetObject("_Rack_99.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_99, CType(99,Short))
		Me._Rack_99.Location = New System.Drawing.Point(49, 34)
		Me._Rack_99.Name = "_Rack_99"
		Me._Rack_99.Size = New System.Drawing.Size(42, 43)
		Me._Rack_99.TabIndex = 98
		Me._Rack_99.TabStop = false
		Me._Rack_99.Visible = false
		Me._Rack_98.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_98.Image = CType(resources.GetObject("_Rack_98.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_98, CType(98,Short))
		Me._Rack_98.Location = New System.Drawing.Point(49, 34)
		Me._Rack_98.Name = "_Rack_98"
		Me._Rack_98.Size = New System.Drawing.Size(42, 43)
		Me._Rack_98.TabIndex = 99
		Me._Rack_98.TabStop = false
		Me._Rack_98.Visible = false
		Me._Rack_97.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_97.Image = CType(resources.GetObject("_Rack_97.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_97, CType(97,Short))
		Me._Rack_97.Location = New System.Drawing.Point(49, 34)
		Me._Rack_97.Name = "_Rack_97"
		Me._Rack_97.Size = New System.Drawing.Size(42, 43)
		Me._Rack_97.TabIndex = 100
		Me._Rack_97.TabStop = false
		Me._Rack_97.Visible = false
		Me._Rack_96.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_96.Image = CType(resources.GetObject("_Rack_96.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_96, CType(96,Short))
		Me._Rack_96.Location = New System.Drawing.Point(49, 34)
		Me._Rack_96.Name = "_Rack_96"
		Me._Rack_96.Size = New System.Drawing.Size(42, 43)
		Me._Rack_96.TabIndex = 101
		Me._Rack_96.TabStop = false
		Me._Rack_96.Visible = false
		Me._Rack_95.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_95.Image = CType(resources.GetObject("_Rack_95.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_95, CType(95,Short))
		Me._Rack_95.Location = New System.Drawing.Point(49, 34)
		Me._Rack_95.Name = "_Rack_95"
		Me._Rack_95.Size = New System.Drawing.Size(42, 43)
		Me._Rack_95.TabIndex = 102
		Me._Rack_95.TabStop = false
		Me._Rack_95.Visible = false
		Me._Rack_94.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_94.Image = CType(resources.GetObject("_Rack_94.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_94, CType(94,Short))
		Me._Rack_94.Location = New System.Drawing.Point(49, 34)
		Me._Rack_94.Name = "_Rack_94"
		Me._Rack_94.Size = New System.Drawing.Size(42, 43)
		Me._Rack_94.TabIndex = 103
		Me._Rack_94.TabStop = false
		Me._Rack_94.Visible = false
		Me._Rack_93.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_93.Image = CType(resources.GetObject("_Rack_93.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_93, CType(93,Short))
		Me._Rack_93.Location = New System.Drawing.Point(49, 34)
		Me._Rack_93.Name = "_Rack_93"
		Me._Rack_93.Size = New System.Drawing.Size(42, 43)
		Me._Rack_93.TabIndex = 104
		Me._Rack_93.TabStop = false
		Me._Rack_93.Visible = false
		Me._Rack_92.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_92.Image = CType(resources.GetObject("_Rack_92.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_92, CType(92,Short))
		Me._Rack_92.Location = New System.Drawing.Point(49, 34)
		Me._Rack_92.Name = "_Rack_92"
		Me._Rack_92.Size = New System.Drawing.Size(42, 43)
		Me._Rack_92.TabIndex = 105
		Me._Rack_92.TabStop = false
		Me._Rack_92.Visible = false
		Me._Rack_91.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_91.Image = CType(resources.GetObject("_Rack_91.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_91, CType(91,Short))
		Me._Rack_91.Location = New System.Drawing.Point(49, 34)
		Me._Rack_91.Name = "_Rack_91"
		Me._Rack_91.Size = New System.Drawing.Size(42, 43)
		Me._Rack_91.TabIndex = 106
		Me._Rack_91.TabStop = false
		Me._Rack_91.Visible = false
		Me._Rack_90.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_90.Image = CType(resources.GetObject("_Rack_90.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_90, CType(90,Short))
		Me._Rack_90.Location = New System.Drawing.Point(49, 34)
		Me._Rack_90.Name = "_Rack_90"
		Me._Rack_90.Size = New System.Drawing.Size(42, 43)
		Me._Rack_90.TabIndex = 107
		Me._Rack_90.TabStop = false
		Me._Rack_90.Visible = false
		Me._Rack_89.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_89.Image = CType(resources.GetObject("_Rack_89.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_89, CType(89,Short))
		Me._Rack_89.Location = New System.Drawing.Point(49, 34)
		Me._Rack_89.Name = "_Rack_89"
		Me._Rack_89.Size = New System.Drawing.Size(42, 43)
		Me._Rack_89.TabIndex = 108
		Me._Rack_89.TabStop = false
		Me._Rack_89.Visible = false
		Me._Rack_88.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_88.Image = CType(resources.GetObject("_Rack_88.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_88, CType(88,Short))
		Me._Rack_88.Location = New System.Drawing.Point(49, 34)
		Me._Rack_88.Name = "_Rack_88"
		Me._Rack_88.Size = New System.Drawing.Size(42, 43)
		Me._Rack_88.TabIndex = 109
		Me._Rack_88.TabStop = false
		Me._Rack_88.Visible = false
		Me._Rack_87.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_87.Image = CType(resources.GetObject("_Rack_87.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_87, CType(87,Short))
		Me._Rack_87.Location = New System.Drawing.Point(49, 34)
		Me._Rack_87.Name = "_Rack_87"
		Me._Rack_87.Size = New System.Drawing.Size(42, 43)
		Me._Rack_87.TabIndex = 110
		Me._Rack_87.TabStop = false
		Me._Rack_87.Visible = false
		Me._Rack_86.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_86.Image = CType(resources.GetObject("_Rack_86.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_86, CType(86,Short))
		Me._Rack_86.Location = New System.Drawing.Point(49, 34)
		Me._Rack_86.Name = "_Rack_86"
		Me._Rack_86.Size = New System.Drawing.Size(42, 43)
		Me._Rack_86.TabIndex = 111
		Me._Rack_86.TabStop = false
		Me._Rack_86.Visible = false
		Me._Rack_85.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_85.Image = CType(resources.GetObject("_Rack_85.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_85, CType(85,Short))
		Me._Rack_85.Location = New System.Drawing.Point(49, 34)
		Me._Rack_85.Name = "_Rack_85"
		Me._Rack_85.Size = New System.Drawing.Size(42, 43)
		Me._Rack_85.TabIndex = 112
		Me._Rack_85.TabStop = false
		Me._Rack_85.Visible = false
		Me._Rack_84.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_84.Image = CType(resources.GetObject("_Rack_84.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_84, CType(84,Short))
		Me._Rack_84.Location = New System.Drawing.Point(49, 34)
		Me._Rack_84.Name = "_Rack_84"
		Me._Rack_84.Size = New System.Drawing.Size(42, 43)
		Me._Rack_84.TabIndex = 113
		Me._Rack_84.TabStop = false
		Me._Rack_84.Visible = false
		Me._Rack_83.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_83.Image = CType(resources.GetObject("_Rack_83.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_83, CType(83,Short))
		Me._Rack_83.Location = New System.Drawing.Point(49, 34)
		Me._Rack_83.Name = "_Rack_83"
		Me._Rack_83.Size = New System.Drawing.Size(42, 43)
		Me._Rack_83.TabIndex = 114
		Me._Rack_83.TabStop = false
		Me._Rack_83.Visible = false
		Me._Rack_82.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_82.Image = CType(resources.GetObject("_Rack_82.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_82, CType(82,Short))
		Me._Rack_82.Location = New System.Drawing.Point(49, 34)
		Me._Rack_82.Name = "_Rack_82"
		Me._Rack_82.Size = New System.Drawing.Size(42, 43)
		Me._Rack_82.TabIndex = 115
		Me._Rack_82.TabStop = false
		Me._Rack_82.Visible = false
		Me._Rack_81.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_81.Image = CType(resources.GetObject("_Rack_81.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_81, CType(81,Short))
		Me._Rack_81.Location = New System.Drawing.Point(49, 34)
		Me._Rack_81.Name = "_Rack_81"
		Me._Rack_81.Size = New System.Drawing.Size(42, 43)
		Me._Rack_81.TabIndex = 116
		Me._Rack_81.TabStop = false
		Me._Rack_81.Visible = false
		Me._Rack_80.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_80.Image = CType(resources.GetObject("_Rack_80.Image"),System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_80, CType(80,Short))
		Me._Rack_80.Location = New System.Drawing.Point(49, 34)
	End Sub
End Class
