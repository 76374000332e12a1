Partial Class FormA
	Inherits System.Windows.Forms.Form

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle configure le menu ?, la grille, le panneau Panel1 et ce qu'il contient, puis la feuille.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeGridLinesAndForm()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormA))
		Me.contact.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.contact.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.contact.Name = "contact"
		Me.contact.Size = New System.Drawing.Size(192, 34)
		Me.contact.Text = "Contacter l'auteur"
		'
		'inte
		'
		Me.inte.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aide, Me.sep3, Me.SiteValtatroToolStripMenuItem, Me.ToolStripMenuItem1, Me.apropos})
		Me.inte.Name = "inte"
		Me.inte.Size = New System.Drawing.Size(24, 20)
		Me.inte.Text = "?"
		'
		'aide
		'
		Me.aide.Name = "aide"
		Me.aide.Size = New System.Drawing.Size(152, 22)
		Me.aide.Text = "Aide"
		'
		'sep3
		'
		Me.sep3.Name = "sep3"
		Me.sep3.Size = New System.Drawing.Size(149, 6)
		'
		'SiteValtatroToolStripMenuItem
		'
		Me.SiteValtatroToolStripMenuItem.Name = "SiteValtatroToolStripMenuItem"
		Me.SiteValtatroToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.SiteValtatroToolStripMenuItem.Text = "Site Web"
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
		'
		'apropos
		'
		Me.apropos.Name = "apropos"
		Me.apropos.Size = New System.Drawing.Size(152, 22)
		Me.apropos.Text = "A propos..."
		'
		'Image2
		'
		Me.Image2.BackColor = System.Drawing.Color.White
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Location = New System.Drawing.Point(368, 30)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(645, 645)
		Me.Image2.TabIndex = 441
		Me.Image2.TabStop = False
		'
		'LineO16
		'
		Me.LineO16.BackColor = System.Drawing.Color.Black
		Me.LineO16.Location = New System.Drawing.Point(368, 675)
		Me.LineO16.Name = "LineO16"
		Me.LineO16.Size = New System.Drawing.Size(645, 1)
		Me.LineO16.TabIndex = 442
		'
		'LineO8
		'
		Me.LineO8.BackColor = System.Drawing.Color.Black
		Me.LineO8.Location = New System.Drawing.Point(368, 331)
		Me.LineO8.Name = "LineO8"
		Me.LineO8.Size = New System.Drawing.Size(645, 1)
		Me.LineO8.TabIndex = 443
		'
		'LineO12
		'
		Me.LineO12.BackColor = System.Drawing.Color.Black
		Me.LineO12.Location = New System.Drawing.Point(368, 503)
		Me.LineO12.Name = "LineO12"
		Me.LineO12.Size = New System.Drawing.Size(645, 1)
		Me.LineO12.TabIndex = 444
		'
		'LineO13
		'
		Me.LineO13.BackColor = System.Drawing.Color.Black
		Me.LineO13.Location = New System.Drawing.Point(368, 546)
		Me.LineO13.Name = "LineO13"
		Me.LineO13.Size = New System.Drawing.Size(645, 1)
		Me.LineO13.TabIndex = 445
		'
		'LineO14
		'
		Me.LineO14.BackColor = System.Drawing.Color.Black
		Me.LineO14.Location = New System.Drawing.Point(368, 589)
		Me.LineO14.Name = "LineO14"
		Me.LineO14.Size = New System.Drawing.Size(645, 1)
		Me.LineO14.TabIndex = 446
		'
		'LineO15
		'
		Me.LineO15.BackColor = System.Drawing.Color.Black
		Me.LineO15.Location = New System.Drawing.Point(368, 632)
		Me.LineO15.Name = "LineO15"
		Me.LineO15.Size = New System.Drawing.Size(645, 1)
		Me.LineO15.TabIndex = 447
		'
		'LineO1
		'
		Me.LineO1.BackColor = System.Drawing.Color.Black
		Me.LineO1.Location = New System.Drawing.Point(368, 30)
		Me.LineO1.Name = "LineO1"
		Me.LineO1.Size = New System.Drawing.Size(645, 1)
		Me.LineO1.TabIndex = 448
		'
		'LineO2
		'
		Me.LineO2.BackColor = System.Drawing.Color.Black
		Me.LineO2.Location = New System.Drawing.Point(368, 73)
		Me.LineO2.Name = "LineO2"
		Me.LineO2.Size = New System.Drawing.Size(645, 1)
		Me.LineO2.TabIndex = 449
		'
		'LineO3
		'
		Me.LineO3.BackColor = System.Drawing.Color.Black
		Me.LineO3.Location = New System.Drawing.Point(368, 116)
		Me.LineO3.Name = "LineO3"
		Me.LineO3.Size = New System.Drawing.Size(645, 1)
		Me.LineO3.TabIndex = 450
		'
		'LineO4
		'
		Me.LineO4.BackColor = System.Drawing.Color.Black
		Me.LineO4.Location = New System.Drawing.Point(368, 159)
		Me.LineO4.Name = "LineO4"
		Me.LineO4.Size = New System.Drawing.Size(645, 1)
		Me.LineO4.TabIndex = 451
		'
		'LineO5
		'
		Me.LineO5.BackColor = System.Drawing.Color.Black
		Me.LineO5.Location = New System.Drawing.Point(368, 202)
		Me.LineO5.Name = "LineO5"
		Me.LineO5.Size = New System.Drawing.Size(645, 1)
		Me.LineO5.TabIndex = 452
		'
		'LineO6
		'
		Me.LineO6.BackColor = System.Drawing.Color.Black
		Me.LineO6.Location = New System.Drawing.Point(368, 245)
		Me.LineO6.Name = "LineO6"
		Me.LineO6.Size = New System.Drawing.Size(645, 1)
		Me.LineO6.TabIndex = 453
		'
		'LineO7
		'
		Me.LineO7.BackColor = System.Drawing.Color.Black
		Me.LineO7.Location = New System.Drawing.Point(368, 288)
		Me.LineO7.Name = "LineO7"
		Me.LineO7.Size = New System.Drawing.Size(645, 1)
		Me.LineO7.TabIndex = 454
		'
		'LineO9
		'
		Me.LineO9.BackColor = System.Drawing.Color.Black
		Me.LineO9.Location = New System.Drawing.Point(368, 374)
		Me.LineO9.Name = "LineO9"
		Me.LineO9.Size = New System.Drawing.Size(645, 1)
		Me.LineO9.TabIndex = 455
		'
		'LineO10
		'
		Me.LineO10.BackColor = System.Drawing.Color.Black
		Me.LineO10.Location = New System.Drawing.Point(368, 417)
		Me.LineO10.Name = "LineO10"
		Me.LineO10.Size = New System.Drawing.Size(645, 1)
		Me.LineO10.TabIndex = 456
		'
		'LineO11
		'
		Me.LineO11.BackColor = System.Drawing.Color.Black
		Me.LineO11.Location = New System.Drawing.Point(368, 460)
		Me.LineO11.Name = "LineO11"
		Me.LineO11.Size = New System.Drawing.Size(645, 1)
		Me.LineO11.TabIndex = 457
		'
		'LineV1
		'
		Me.LineV1.BackColor = System.Drawing.Color.Black
		Me.LineV1.Location = New System.Drawing.Point(368, 30)
		Me.LineV1.Name = "LineV1"
		Me.LineV1.Size = New System.Drawing.Size(2, 647)
		Me.LineV1.TabIndex = 458
		'
		'LineV2
		'
		Me.LineV2.BackColor = System.Drawing.Color.Black
		Me.LineV2.Location = New System.Drawing.Point(412, 30)
		Me.LineV2.Name = "LineV2"
		Me.LineV2.Size = New System.Drawing.Size(1, 645)
		Me.LineV2.TabIndex = 459
		'
		'LineV3
		'
		Me.LineV3.BackColor = System.Drawing.Color.Black
		Me.LineV3.Location = New System.Drawing.Point(455, 30)
		Me.LineV3.Name = "LineV3"
		Me.LineV3.Size = New System.Drawing.Size(1, 645)
		Me.LineV3.TabIndex = 460
		'
		'LineV4
		'
		Me.LineV4.BackColor = System.Drawing.Color.Black
		Me.LineV4.Location = New System.Drawing.Point(498, 30)
		Me.LineV4.Name = "LineV4"
		Me.LineV4.Size = New System.Drawing.Size(1, 645)
		Me.LineV4.TabIndex = 461
		'
		'LineV5
		'
		Me.LineV5.BackColor = System.Drawing.Color.Black
		Me.LineV5.Location = New System.Drawing.Point(541, 30)
		Me.LineV5.Name = "LineV5"
		Me.LineV5.Size = New System.Drawing.Size(1, 645)
		Me.LineV5.TabIndex = 462
		'
		'LineV6
		'
		Me.LineV6.BackColor = System.Drawing.Color.Black
		Me.LineV6.Location = New System.Drawing.Point(584, 30)
		Me.LineV6.Name = "LineV6"
		Me.LineV6.Size = New System.Drawing.Size(1, 645)
		Me.LineV6.TabIndex = 463
		'
		'LineV7
		'
		Me.LineV7.BackColor = System.Drawing.Color.Black
		Me.LineV7.Location = New System.Drawing.Point(627, 30)
		Me.LineV7.Name = "LineV7"
		Me.LineV7.Size = New System.Drawing.Size(1, 645)
		Me.LineV7.TabIndex = 464
		'
		'LineV8
		'
		Me.LineV8.BackColor = System.Drawing.Color.Black
		Me.LineV8.Location = New System.Drawing.Point(670, 30)
		Me.LineV8.Name = "LineV8"
		Me.LineV8.Size = New System.Drawing.Size(1, 645)
		Me.LineV8.TabIndex = 465
		'
		'LineV9
		'
		Me.LineV9.BackColor = System.Drawing.Color.Black
		Me.LineV9.Location = New System.Drawing.Point(713, 30)
		Me.LineV9.Name = "LineV9"
		Me.LineV9.Size = New System.Drawing.Size(1, 645)
		Me.LineV9.TabIndex = 466
		'
		'LineV10
		'
		Me.LineV10.BackColor = System.Drawing.Color.Black
		Me.LineV10.Location = New System.Drawing.Point(756, 30)
		Me.LineV10.Name = "LineV10"
		Me.LineV10.Size = New System.Drawing.Size(1, 645)
		Me.LineV10.TabIndex = 467
		'
		'LineV11
		'
		Me.LineV11.BackColor = System.Drawing.Color.Black
		Me.LineV11.Location = New System.Drawing.Point(799, 30)
		Me.LineV11.Name = "LineV11"
		Me.LineV11.Size = New System.Drawing.Size(1, 645)
		Me.LineV11.TabIndex = 468
		'
		'LineV12
		'
		Me.LineV12.BackColor = System.Drawing.Color.Black
		Me.LineV12.Location = New System.Drawing.Point(842, 30)
		Me.LineV12.Name = "LineV12"
		Me.LineV12.Size = New System.Drawing.Size(1, 645)
		Me.LineV12.TabIndex = 469
		'
		'LineV16
		'
		Me.LineV16.BackColor = System.Drawing.Color.Black
		Me.LineV16.Location = New System.Drawing.Point(1013, 30)
		Me.LineV16.Name = "LineV16"
		Me.LineV16.Size = New System.Drawing.Size(2, 647)
		Me.LineV16.TabIndex = 470
		'
		'LineV15
		'
		Me.LineV15.BackColor = System.Drawing.Color.Black
		Me.LineV15.Location = New System.Drawing.Point(971, 30)
		Me.LineV15.Name = "LineV15"
		Me.LineV15.Size = New System.Drawing.Size(1, 645)
		Me.LineV15.TabIndex = 471
		'
		'LineV14
		'
		Me.LineV14.BackColor = System.Drawing.Color.Black
		Me.LineV14.Location = New System.Drawing.Point(928, 30)
		Me.LineV14.Name = "LineV14"
		Me.LineV14.Size = New System.Drawing.Size(1, 645)
		Me.LineV14.TabIndex = 472
		'
		'LineV13
		'
		Me.LineV13.BackColor = System.Drawing.Color.Black
		Me.LineV13.Location = New System.Drawing.Point(885, 30)
		Me.LineV13.Name = "LineV13"
		Me.LineV13.Size = New System.Drawing.Size(1, 645)
		Me.LineV13.TabIndex = 473
		'
		'Torbevel5
		'
		Me.Torbevel5.BackColor = System.Drawing.Color.Transparent
		Me.Torbevel5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Torbevel5.Image = CType(resources.GetObject("Torbevel5.Image"), System.Drawing.Image)
		Me.Torbevel5.Location = New System.Drawing.Point(92, 15)
		Me.Torbevel5.Name = "Torbevel5"
		Me.Torbevel5.Size = New System.Drawing.Size(248, 67)
		Me.Torbevel5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Torbevel5.TabIndex = 474
		Me.Torbevel5.TabStop = False
		Me.Torbevel5.Visible = False
		'
		'Torbevel1
		'
		Me.Torbevel1.BackColor = System.Drawing.Color.Transparent
		Me.Torbevel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Torbevel1.Image = CType(resources.GetObject("Torbevel1.Image"), System.Drawing.Image)
		Me.Torbevel1.Location = New System.Drawing.Point(92, 15)
		Me.Torbevel1.Name = "Torbevel1"
		Me.Torbevel1.Size = New System.Drawing.Size(248, 67)
		Me.Torbevel1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Torbevel1.TabIndex = 475
		Me.Torbevel1.TabStop = False
		'
		'Torbevel2
		'
		Me.Torbevel2.BackColor = System.Drawing.Color.Transparent
		Me.Torbevel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Torbevel2.Image = CType(resources.GetObject("Torbevel2.Image"), System.Drawing.Image)
		Me.Torbevel2.Location = New System.Drawing.Point(92, 15)
		Me.Torbevel2.Name = "Torbevel2"
		Me.Torbevel2.Size = New System.Drawing.Size(248, 67)
		Me.Torbevel2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Torbevel2.TabIndex = 476
		Me.Torbevel2.TabStop = False
		Me.Torbevel2.Visible = False
		'
		'Torbevel3
		'
		Me.Torbevel3.BackColor = System.Drawing.Color.Transparent
		Me.Torbevel3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Torbevel3.Image = CType(resources.GetObject("Torbevel3.Image"), System.Drawing.Image)
		Me.Torbevel3.Location = New System.Drawing.Point(92, 15)
		Me.Torbevel3.Name = "Torbevel3"
		Me.Torbevel3.Size = New System.Drawing.Size(248, 67)
		Me.Torbevel3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Torbevel3.TabIndex = 477
		Me.Torbevel3.TabStop = False
		Me.Torbevel3.Visible = False
		'
		'Torbevel4
		'
		Me.Torbevel4.BackColor = System.Drawing.Color.Transparent
		Me.Torbevel4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Torbevel4.Image = CType(resources.GetObject("Torbevel4.Image"), System.Drawing.Image)
		Me.Torbevel4.Location = New System.Drawing.Point(92, 15)
		Me.Torbevel4.Name = "Torbevel4"
		Me.Torbevel4.Size = New System.Drawing.Size(248, 67)
		Me.Torbevel4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Torbevel4.TabIndex = 478
		Me.Torbevel4.TabStop = False
		Me.Torbevel4.Visible = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Location = New System.Drawing.Point(18, 630)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(322, 37)
		Me.Label2.TabIndex = 479
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.Panel1.Controls.Add(Me._Mask1_0)
		Me.Panel1.Controls.Add(Me._Mask1_1)
		Me.Panel1.Controls.Add(Me._Mask1_2)
		Me.Panel1.Controls.Add(Me._Mask1_3)
		Me.Panel1.Controls.Add(Me._Mask1_4)
		Me.Panel1.Controls.Add(Me._Mask1_5)
		Me.Panel1.Controls.Add(Me._Mask1_6)
		Me.Panel1.Controls.Add(Me._Mask2_0)
		Me.Panel1.Controls.Add(Me._Mask2_1)
		Me.Panel1.Controls.Add(Me._Mask2_2)
		Me.Panel1.Controls.Add(Me._Mask2_3)
		Me.Panel1.Controls.Add(Me._Mask2_4)
		Me.Panel1.Controls.Add(Me._Mask2_5)
		Me.Panel1.Controls.Add(Me._Mask2_6)
		Me.Panel1.Controls.Add(Me._Rack_0)
		Me.Panel1.Controls.Add(Me._Rack_1)
		Me.Panel1.Controls.Add(Me._Rack_2)
		Me.Panel1.Controls.Add(Me._Rack_3)
		Me.Panel1.Controls.Add(Me._Rack_4)
		Me.Panel1.Controls.Add(Me._Rack_5)
		Me.Panel1.Controls.Add(Me._Rack_6)
		Me.Panel1.Controls.Add(Me._Rack_7)
		Me.Panel1.Controls.Add(Me._Rack_8)
		Me.Panel1.Controls.Add(Me._Rack_9)
		Me.Panel1.Controls.Add(Me._Rack_10)
		Me.Panel1.Controls.Add(Me._Rack_11)
		Me.Panel1.Controls.Add(Me._Rack_12)
		Me.Panel1.Controls.Add(Me._Rack_13)
		Me.Panel1.Controls.Add(Me._Rack_14)
		Me.Panel1.Controls.Add(Me._Rack_15)
		Me.Panel1.Controls.Add(Me._Rack_16)
		Me.Panel1.Controls.Add(Me._Rack_17)
		Me.Panel1.Controls.Add(Me._Rack_18)
		Me.Panel1.Controls.Add(Me._Rack_19)
		Me.Panel1.Controls.Add(Me._Rack_20)
		Me.Panel1.Controls.Add(Me._Rack_21)
		Me.Panel1.Controls.Add(Me._Rack_22)
		Me.Panel1.Controls.Add(Me._Rack_23)
		Me.Panel1.Controls.Add(Me._Rack_24)
		Me.Panel1.Controls.Add(Me._Rack_25)
		Me.Panel1.Controls.Add(Me._Rack_26)
		Me.Panel1.Controls.Add(Me._Rack_27)
		Me.Panel1.Controls.Add(Me._Rack_28)
		Me.Panel1.Controls.Add(Me._Rack_29)
		Me.Panel1.Controls.Add(Me._Rack_30)
		Me.Panel1.Controls.Add(Me._Rack_31)
		Me.Panel1.Controls.Add(Me._Rack_32)
		Me.Panel1.Controls.Add(Me._Rack_33)
		Me.Panel1.Controls.Add(Me._Rack_34)
		Me.Panel1.Controls.Add(Me._Rack_35)
		Me.Panel1.Controls.Add(Me._Rack_36)
		Me.Panel1.Controls.Add(Me._Rack_37)
		Me.Panel1.Controls.Add(Me._Rack_38)
		Me.Panel1.Controls.Add(Me._Rack_39)
		Me.Panel1.Controls.Add(Me._Rack_40)
		Me.Panel1.Controls.Add(Me._Rack_41)
		Me.Panel1.Controls.Add(Me._Rack_42)
		Me.Panel1.Controls.Add(Me._Rack_43)
		Me.Panel1.Controls.Add(Me._Rack_44)
		Me.Panel1.Controls.Add(Me._Rack_45)
		Me.Panel1.Controls.Add(Me._Rack_46)
		Me.Panel1.Controls.Add(Me._Rack_47)
		Me.Panel1.Controls.Add(Me._Rack_48)
		Me.Panel1.Controls.Add(Me._Rack_49)
		Me.Panel1.Controls.Add(Me._Rack_50)
		Me.Panel1.Controls.Add(Me._Rack_51)
		Me.Panel1.Controls.Add(Me._Rack_52)
		Me.Panel1.Controls.Add(Me._Rack_53)
		Me.Panel1.Controls.Add(Me._Rack_54)
		Me.Panel1.Controls.Add(Me._Rack_55)
		Me.Panel1.Controls.Add(Me._Rack_56)
		Me.Panel1.Controls.Add(Me._Rack_57)
		Me.Panel1.Controls.Add(Me._Rack_58)
		Me.Panel1.Controls.Add(Me._Rack_59)
		Me.Panel1.Controls.Add(Me._Rack_60)
		Me.Panel1.Controls.Add(Me._Rack_61)
		Me.Panel1.Controls.Add(Me._Rack_62)
		Me.Panel1.Controls.Add(Me._Rack_63)
		Me.Panel1.Controls.Add(Me._Rack_64)
		Me.Panel1.Controls.Add(Me._Rack_65)
		Me.Panel1.Controls.Add(Me._Rack_66)
		Me.Panel1.Controls.Add(Me._Rack_67)
		Me.Panel1.Controls.Add(Me._Rack_68)
		Me.Panel1.Controls.Add(Me._Rack_69)
		Me.Panel1.Controls.Add(Me._Rack_70)
		Me.Panel1.Controls.Add(Me._Rack_71)
		Me.Panel1.Controls.Add(Me._Rack_72)
		Me.Panel1.Controls.Add(Me._Rack_73)
		Me.Panel1.Controls.Add(Me._Rack_74)
		Me.Panel1.Controls.Add(Me._Rack_75)
		Me.Panel1.Controls.Add(Me._Rack_76)
		Me.Panel1.Controls.Add(Me._Rack_77)
		Me.Panel1.Controls.Add(Me._Rack_78)
		Me.Panel1.Controls.Add(Me._Rack_79)
		Me.Panel1.Controls.Add(Me._Rack_80)
		Me.Panel1.Controls.Add(Me._Rack_81)
		Me.Panel1.Controls.Add(Me._Rack_82)
		Me.Panel1.Controls.Add(Me._Rack_83)
		Me.Panel1.Controls.Add(Me._Rack_84)
		Me.Panel1.Controls.Add(Me._Rack_85)
		Me.Panel1.Controls.Add(Me._Rack_86)
		Me.Panel1.Controls.Add(Me._Rack_87)
		Me.Panel1.Controls.Add(Me._Rack_88)
		Me.Panel1.Controls.Add(Me._Rack_89)
		Me.Panel1.Controls.Add(Me._Rack_90)
		Me.Panel1.Controls.Add(Me._Rack_91)
		Me.Panel1.Controls.Add(Me._Rack_92)
		Me.Panel1.Controls.Add(Me._Rack_93)
		Me.Panel1.Controls.Add(Me._Rack_94)
		Me.Panel1.Controls.Add(Me._Rack_95)
		Me.Panel1.Controls.Add(Me._Rack_96)
		Me.Panel1.Controls.Add(Me._Rack_97)
		Me.Panel1.Controls.Add(Me._Rack_98)
		Me.Panel1.Controls.Add(Me._Rack_99)
		Me.Panel1.Controls.Add(Me._Rack_100)
		Me.Panel1.Controls.Add(Me._Rack_101)
		Me.Panel1.Controls.Add(Me._Rack_102)
		Me.Panel1.Controls.Add(Me.Label13)
		Me.Panel1.Controls.Add(Me.Label14)
		Me.Panel1.Controls.Add(Me.LineO1)
		Me.Panel1.Controls.Add(Me.LineO2)
		Me.Panel1.Controls.Add(Me.LineO3)
		Me.Panel1.Controls.Add(Me.LineO4)
		Me.Panel1.Controls.Add(Me.LineO5)
		Me.Panel1.Controls.Add(Me.LineO6)
		Me.Panel1.Controls.Add(Me.LineO7)
		Me.Panel1.Controls.Add(Me.LineO8)
		Me.Panel1.Controls.Add(Me.LineO9)
		Me.Panel1.Controls.Add(Me.LineO10)
		Me.Panel1.Controls.Add(Me.LineO11)
		Me.Panel1.Controls.Add(Me.LineO12)
		Me.Panel1.Controls.Add(Me.LineO13)
		Me.Panel1.Controls.Add(Me.LineO14)
		Me.Panel1.Controls.Add(Me.LineO15)
		Me.Panel1.Controls.Add(Me.LineO16)
		Me.Panel1.Controls.Add(Me.LineV1)
		Me.Panel1.Controls.Add(Me.LineV2)
		Me.Panel1.Controls.Add(Me.LineV3)
		Me.Panel1.Controls.Add(Me.LineV4)
		Me.Panel1.Controls.Add(Me.LineV5)
		Me.Panel1.Controls.Add(Me.LineV6)
		Me.Panel1.Controls.Add(Me.LineV7)
		Me.Panel1.Controls.Add(Me.LineV8)
		Me.Panel1.Controls.Add(Me.LineV9)
		Me.Panel1.Controls.Add(Me.LineV10)
		Me.Panel1.Controls.Add(Me.LineV11)
		Me.Panel1.Controls.Add(Me.LineV12)
		Me.Panel1.Controls.Add(Me.LineV13)
		Me.Panel1.Controls.Add(Me.LineV14)
		Me.Panel1.Controls.Add(Me.LineV15)
		Me.Panel1.Controls.Add(Me.LineV16)
		Me.Panel1.Controls.Add(Me._Image6_0)
		Me.Panel1.Controls.Add(Me._Image6_1)
		Me.Panel1.Controls.Add(Me._Image6_2)
		Me.Panel1.Controls.Add(Me._Image6_3)
		Me.Panel1.Controls.Add(Me._Image6_4)
		Me.Panel1.Controls.Add(Me._Image6_5)
		Me.Panel1.Controls.Add(Me._Image6_6)
		Me.Panel1.Controls.Add(Me._Image6_7)
		Me.Panel1.Controls.Add(Me._Image6_8)
		Me.Panel1.Controls.Add(Me._Image6_9)
		Me.Panel1.Controls.Add(Me._Image6_10)
		Me.Panel1.Controls.Add(Me._Image6_11)
		Me.Panel1.Controls.Add(Me._Image6_12)
		Me.Panel1.Controls.Add(Me._Image6_13)
		Me.Panel1.Controls.Add(Me._Image6_14)
		Me.Panel1.Controls.Add(Me._Image6_15)
		Me.Panel1.Controls.Add(Me._Image6_16)
		Me.Panel1.Controls.Add(Me._Image6_17)
		Me.Panel1.Controls.Add(Me._Image6_18)
		Me.Panel1.Controls.Add(Me._Image6_19)
		Me.Panel1.Controls.Add(Me._Image6_20)
		Me.Panel1.Controls.Add(Me._Image6_21)
		Me.Panel1.Controls.Add(Me._Image6_22)
		Me.Panel1.Controls.Add(Me._Image6_23)
		Me.Panel1.Controls.Add(Me._Image6_24)
		Me.Panel1.Controls.Add(Me._Image6_25)
		Me.Panel1.Controls.Add(Me._Image6_26)
		Me.Panel1.Controls.Add(Me._Image6_27)
		Me.Panel1.Controls.Add(Me._Image6_28)
		Me.Panel1.Controls.Add(Me._Image6_29)
		Me.Panel1.Controls.Add(Me._Image6_30)
		Me.Panel1.Controls.Add(Me._Image6_31)
		Me.Panel1.Controls.Add(Me._Image6_32)
		Me.Panel1.Controls.Add(Me._Image6_33)
		Me.Panel1.Controls.Add(Me._Image6_34)
		Me.Panel1.Controls.Add(Me._Image6_35)
		Me.Panel1.Controls.Add(Me._Image6_36)
		Me.Panel1.Controls.Add(Me._Image6_37)
		Me.Panel1.Controls.Add(Me._Image6_38)
		Me.Panel1.Controls.Add(Me._Image6_39)
		Me.Panel1.Controls.Add(Me._Image6_40)
		Me.Panel1.Controls.Add(Me._Image6_41)
		Me.Panel1.Controls.Add(Me._Image6_42)
		Me.Panel1.Controls.Add(Me._Image6_43)
		Me.Panel1.Controls.Add(Me._Image6_44)
		Me.Panel1.Controls.Add(Me._Image6_45)
		Me.Panel1.Controls.Add(Me._Image6_46)
		Me.Panel1.Controls.Add(Me._Image6_47)
		Me.Panel1.Controls.Add(Me._Image6_48)
		Me.Panel1.Controls.Add(Me._Image6_49)
		Me.Panel1.Controls.Add(Me._Image6_50)
		Me.Panel1.Controls.Add(Me._Image6_51)
		Me.Panel1.Controls.Add(Me._Image6_52)
		Me.Panel1.Controls.Add(Me._Image6_53)
		Me.Panel1.Controls.Add(Me._Image6_54)
		Me.Panel1.Controls.Add(Me._Image6_55)
		Me.Panel1.Controls.Add(Me._Image6_56)
		Me.Panel1.Controls.Add(Me._Image6_57)
		Me.Panel1.Controls.Add(Me._Image6_58)
		Me.Panel1.Controls.Add(Me._Image6_59)
		Me.Panel1.Controls.Add(Me._Image6_60)
		Me.Panel1.Controls.Add(Me._Image6_61)
		Me.Panel1.Controls.Add(Me._Image6_62)
		Me.Panel1.Controls.Add(Me._Image6_63)
		Me.Panel1.Controls.Add(Me._Image6_64)
		Me.Panel1.Controls.Add(Me._Image6_65)
		Me.Panel1.Controls.Add(Me._Image6_66)
		Me.Panel1.Controls.Add(Me._Image6_67)
		Me.Panel1.Controls.Add(Me._Image6_68)
		Me.Panel1.Controls.Add(Me._Image6_69)
		Me.Panel1.Controls.Add(Me._Image6_70)
		Me.Panel1.Controls.Add(Me._Image6_71)
		Me.Panel1.Controls.Add(Me._Image6_72)
		Me.Panel1.Controls.Add(Me._Image6_73)
		Me.Panel1.Controls.Add(Me._Image6_74)
		Me.Panel1.Controls.Add(Me._Image6_75)
		Me.Panel1.Controls.Add(Me._Image6_76)
		Me.Panel1.Controls.Add(Me._Image6_77)
		Me.Panel1.Controls.Add(Me._Image6_78)
		Me.Panel1.Controls.Add(Me._Image6_79)
		Me.Panel1.Controls.Add(Me._Image6_80)
		Me.Panel1.Controls.Add(Me._Image6_81)
		Me.Panel1.Controls.Add(Me._Image6_82)
		Me.Panel1.Controls.Add(Me._Image6_83)
		Me.Panel1.Controls.Add(Me._Image6_84)
		Me.Panel1.Controls.Add(Me._Image6_85)
		Me.Panel1.Controls.Add(Me._Image6_86)
		Me.Panel1.Controls.Add(Me._Image6_87)
		Me.Panel1.Controls.Add(Me._Image6_88)
		Me.Panel1.Controls.Add(Me._Image6_89)
		Me.Panel1.Controls.Add(Me._Image6_90)
		Me.Panel1.Controls.Add(Me._Image6_91)
		Me.Panel1.Controls.Add(Me._Image6_92)
		Me.Panel1.Controls.Add(Me._Image6_93)
		Me.Panel1.Controls.Add(Me._Image6_94)
		Me.Panel1.Controls.Add(Me._Image6_95)
		Me.Panel1.Controls.Add(Me._Image6_96)
		Me.Panel1.Controls.Add(Me._Image6_97)
		Me.Panel1.Controls.Add(Me._Image6_98)
		Me.Panel1.Controls.Add(Me._Image6_99)
		Me.Panel1.Controls.Add(Me._Image6_100)
		Me.Panel1.Controls.Add(Me.Image2)
		Me.Panel1.Controls.Add(Me._Label8_0)
		Me.Panel1.Controls.Add(Me._Label8_1)
		Me.Panel1.Controls.Add(Me._Label8_2)
		Me.Panel1.Controls.Add(Me._Label8_3)
		Me.Panel1.Controls.Add(Me._Label8_4)
		Me.Panel1.Controls.Add(Me._Label8_5)
		Me.Panel1.Controls.Add(Me._Label8_6)
		Me.Panel1.Controls.Add(Me._Label8_7)
		Me.Panel1.Controls.Add(Me._Label8_8)
		Me.Panel1.Controls.Add(Me._Label8_9)
		Me.Panel1.Controls.Add(Me._Label8_10)
		Me.Panel1.Controls.Add(Me._Label8_11)
		Me.Panel1.Controls.Add(Me._Label8_12)
		Me.Panel1.Controls.Add(Me._Label8_13)
		Me.Panel1.Controls.Add(Me._Label8_14)
		Me.Panel1.Controls.Add(Me._Label8_15)
		Me.Panel1.Controls.Add(Me._Label8_16)
		Me.Panel1.Controls.Add(Me._Label8_17)
		Me.Panel1.Controls.Add(Me._Label8_18)
		Me.Panel1.Controls.Add(Me._Label8_19)
		Me.Panel1.Controls.Add(Me._Label8_20)
		Me.Panel1.Controls.Add(Me._Label8_21)
		Me.Panel1.Controls.Add(Me._Label8_22)
		Me.Panel1.Controls.Add(Me._Label8_23)
		Me.Panel1.Controls.Add(Me._Label8_24)
		Me.Panel1.Controls.Add(Me._Label8_25)
		Me.Panel1.Controls.Add(Me._Label8_26)
		Me.Panel1.Controls.Add(Me._Label8_27)
		Me.Panel1.Controls.Add(Me._Label8_28)
		Me.Panel1.Controls.Add(Me._Label8_29)
		Me.Panel1.Controls.Add(Me._Image1_0)
		Me.Panel1.Controls.Add(Me._Image1_1)
		Me.Panel1.Controls.Add(Me._Image1_2)
		Me.Panel1.Controls.Add(Me._Image1_3)
		Me.Panel1.Controls.Add(Me._Image1_4)
		Me.Panel1.Controls.Add(Me._Image1_5)
		Me.Panel1.Controls.Add(Me._Image1_6)
		Me.Panel1.Controls.Add(Me._Image1_7)
		Me.Panel1.Controls.Add(Me._Image1_8)
		Me.Panel1.Controls.Add(Me._Image1_9)
		Me.Panel1.Controls.Add(Me._Image1_10)
		Me.Panel1.Controls.Add(Me._Image1_11)
		Me.Panel1.Controls.Add(Me._Image1_12)
		Me.Panel1.Controls.Add(Me._Image1_13)
		Me.Panel1.Controls.Add(Me._Image1_14)
		Me.Panel1.Controls.Add(Me._Image1_15)
		Me.Panel1.Controls.Add(Me._Image1_16)
		Me.Panel1.Controls.Add(Me._Image1_17)
		Me.Panel1.Controls.Add(Me._Image1_18)
		Me.Panel1.Controls.Add(Me._Image1_19)
		Me.Panel1.Controls.Add(Me._Image1_20)
		Me.Panel1.Controls.Add(Me._Image1_21)
		Me.Panel1.Controls.Add(Me._Image1_22)
		Me.Panel1.Controls.Add(Me._Image1_23)
		Me.Panel1.Controls.Add(Me._Image1_24)
		Me.Panel1.Controls.Add(Me._Image1_25)
		Me.Panel1.Controls.Add(Me._Image1_26)
		Me.Panel1.Controls.Add(Me.ImageM_0)
		Me.Panel1.Controls.Add(Me.ImageM_1)
		Me.Panel1.Controls.Add(Me.ImageM_2)
		Me.Panel1.Controls.Add(Me.ImageM_3)
		Me.Panel1.Controls.Add(Me.ImageM_4)
		Me.Panel1.Controls.Add(Me.ImageM_5)
		Me.Panel1.Controls.Add(Me.ImageM_6)
		Me.Panel1.Controls.Add(Me.ImageM_7)
		Me.Panel1.Controls.Add(Me.ImageM_8)
		Me.Panel1.Controls.Add(Me.ImageM_9)
		Me.Panel1.Controls.Add(Me.ImageM_10)
		Me.Panel1.Controls.Add(Me.ImageM_11)
		Me.Panel1.Controls.Add(Me.ImageM_12)
		Me.Panel1.Controls.Add(Me.ImageM_13)
		Me.Panel1.Controls.Add(Me.ImageM_14)
		Me.Panel1.Controls.Add(Me.ImageM_15)
		Me.Panel1.Controls.Add(Me.ImageM_16)
		Me.Panel1.Controls.Add(Me.ImageM_17)
		Me.Panel1.Controls.Add(Me.ImageM_18)
		Me.Panel1.Controls.Add(Me.ImageM_19)
		Me.Panel1.Controls.Add(Me.ImageM_20)
		Me.Panel1.Controls.Add(Me.ImageM_21)
		Me.Panel1.Controls.Add(Me.ImageM_22)
		Me.Panel1.Controls.Add(Me.ImageM_23)
		Me.Panel1.Controls.Add(Me.ImageM_24)
		Me.Panel1.Controls.Add(Me.ImageM_25)
		Me.Panel1.Controls.Add(Me.ImageM_26)
		Me.Panel1.Controls.Add(Me._imageJk_1)
		Me.Panel1.Controls.Add(Me._imageJk_2)
		Me.Panel1.Controls.Add(Me._imageJk_3)
		Me.Panel1.Controls.Add(Me._imageJk_4)
		Me.Panel1.Controls.Add(Me._imageJk_5)
		Me.Panel1.Controls.Add(Me._imageJk_6)
		Me.Panel1.Controls.Add(Me._imageJk_7)
		Me.Panel1.Controls.Add(Me._imageJk_8)
		Me.Panel1.Controls.Add(Me._imageJk_9)
		Me.Panel1.Controls.Add(Me._imageJk_10)
		Me.Panel1.Controls.Add(Me._imageJk_11)
		Me.Panel1.Controls.Add(Me._imageJk_12)
		Me.Panel1.Controls.Add(Me._imageJk_13)
		Me.Panel1.Controls.Add(Me._imageJk_14)
		Me.Panel1.Controls.Add(Me._imageJk_15)
		Me.Panel1.Controls.Add(Me._imageJk_16)
		Me.Panel1.Controls.Add(Me._imageJk_17)
		Me.Panel1.Controls.Add(Me._imageJk_18)
		Me.Panel1.Controls.Add(Me._imageJk_19)
		Me.Panel1.Controls.Add(Me._imageJk_20)
		Me.Panel1.Controls.Add(Me._imageJk_21)
		Me.Panel1.Controls.Add(Me._imageJk_22)
		Me.Panel1.Controls.Add(Me._imageJk_23)
		Me.Panel1.Controls.Add(Me._imageJk_24)
		Me.Panel1.Controls.Add(Me._imageJk_25)
		Me.Panel1.Controls.Add(Me._imageJk_26)
		Me.Panel1.Controls.Add(Me.Command4)
		Me.Panel1.Controls.Add(Me.Command5)
		Me.Panel1.Controls.Add(Me.Line34)
		Me.Panel1.Controls.Add(Me.Line35)
		Me.Panel1.Controls.Add(Me.Line36)
		Me.Panel1.Controls.Add(Me.PictureBox1)
		Me.Panel1.Controls.Add(Me.Label_Torbevel)
		Me.Panel1.Controls.Add(Me.Torbevel1)
		Me.Panel1.Controls.Add(Me.Torbevel2)
		Me.Panel1.Controls.Add(Me.Torbevel3)
		Me.Panel1.Controls.Add(Me.Torbevel4)
		Me.Panel1.Controls.Add(Me.Torbevel5)
		Me.Panel1.Controls.Add(Me.NumCoup)
		Me.Panel1.Controls.Add(Me.chrono)
		Me.Panel1.Controls.Add(Me.CoupN)
		Me.Panel1.Controls.Add(Me.TRestantText)
		Me.Panel1.Controls.Add(Me._Njoueur_1)
		Me.Panel1.Controls.Add(Me.Label10)
		Me.Panel1.Controls.Add(Me._Label1_1)
		Me.Panel1.Controls.Add(Me._Njoueur_2)
		Me.Panel1.Controls.Add(Me.Label11)
		Me.Panel1.Controls.Add(Me._Label1_2)
		Me.Panel1.Controls.Add(Me.Image4)
		Me.Panel1.Controls.Add(Me.Image5)
		Me.Panel1.Controls.Add(Me.Button1)
		Me.Panel1.Controls.Add(Me.Button2)
		Me.Panel1.Controls.Add(Me.Button3)
		Me.Panel1.Controls.Add(Me.Button4)
		Me.Panel1.Controls.Add(Me.Button5)
		Me.Panel1.Controls.Add(Me.PictureSite)
		Me.Panel1.Controls.Add(Me.Label9)
		Me.Panel1.Controls.Add(Me.Label12)
		Me.Panel1.Controls.Add(Me.Label2)
		Me.Panel1.Controls.Add(Me.CadreJoueur1)
		Me.Panel1.Controls.Add(Me.CadreJoueur2)
		Me.Panel1.Location = New System.Drawing.Point(0, 24)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(1032, 694)
		Me.Panel1.TabIndex = 480
		'
		'Label_Torbevel
		'
		Me.Label_Torbevel.BackColor = System.Drawing.Color.Transparent
		Me.Label_Torbevel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Torbevel.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label_Torbevel.ForeColor = System.Drawing.Color.Maroon
		Me.Label_Torbevel.Location = New System.Drawing.Point(92, 15)
		Me.Label_Torbevel.Name = "Label_Torbevel"
		Me.Label_Torbevel.Size = New System.Drawing.Size(248, 67)
		Me.Label_Torbevel.TabIndex = 481
		Me.Label_Torbevel.Text = "Torbevel+"
		Me.Label_Torbevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label_Torbevel.Visible = False
		'
		'FormA
		'
		Me.AllowDrop = True
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.ClientSize = New System.Drawing.Size(1026, 714)
		Me.Controls.Add(Me.MainMenu1)
		Me.Controls.Add(Me.Panel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.MainMenuStrip = Me.MainMenu1
		Me.Name = "FormA"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Torbevel+"
		CType(Me.PictureSite, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_102, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Image1_26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask2_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Mask1_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._imageJk_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_101, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_100, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_99, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_98, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_97, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_96, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_95, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_94, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_93, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_92, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_91, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_89, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_88, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_87, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_86, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_85, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_84, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_83, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_82, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_81, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_80, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_79, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_78, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_77, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_76, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_74, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_73, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_70, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_69, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_68, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_67, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_66, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_65, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_64, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_63, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_60, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_58, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_57, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Rack_27, System.ComponentModel.ISupportInitialize).EndInit()
	End Sub
End Class
