Partial Friend Class FormA
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeRackAndLetters()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormA))
		Me._Rack_80.Name = "_Rack_80"
		Me._Rack_80.Size = New System.Drawing.Size(42, 43)
		Me._Rack_80.TabIndex = 117
		Me._Rack_80.TabStop = False
		Me._Rack_80.Visible = False
		Me._Rack_79.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_79.Image = CType(resources.GetObject("_Rack_79.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_79, CType(79, Short))
		Me._Rack_79.Location = New System.Drawing.Point(49, 34)
		Me._Rack_79.Name = "_Rack_79"
		Me._Rack_79.Size = New System.Drawing.Size(42, 43)
		Me._Rack_79.TabIndex = 118
		Me._Rack_79.TabStop = False
		Me._Rack_79.Visible = False
		Me._Rack_78.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_78.Image = CType(resources.GetObject("_Rack_78.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_78, CType(78, Short))
		Me._Rack_78.Location = New System.Drawing.Point(49, 34)
		Me._Rack_78.Name = "_Rack_78"
		Me._Rack_78.Size = New System.Drawing.Size(42, 43)
		Me._Rack_78.TabIndex = 119
		Me._Rack_78.TabStop = False
		Me._Rack_78.Visible = False
		Me._Rack_77.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_77.Image = CType(resources.GetObject("_Rack_77.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_77, CType(77, Short))
		Me._Rack_77.Location = New System.Drawing.Point(49, 34)
		Me._Rack_77.Name = "_Rack_77"
		Me._Rack_77.Size = New System.Drawing.Size(42, 43)
		Me._Rack_77.TabIndex = 120
		Me._Rack_77.TabStop = False
		Me._Rack_77.Visible = False
		Me._Rack_76.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_76.Image = CType(resources.GetObject("_Rack_76.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_76, CType(76, Short))
		Me._Rack_76.Location = New System.Drawing.Point(49, 34)
		Me._Rack_76.Name = "_Rack_76"
		Me._Rack_76.Size = New System.Drawing.Size(42, 43)
		Me._Rack_76.TabIndex = 121
		Me._Rack_76.TabStop = False
		Me._Rack_76.Visible = False
		Me._Rack_75.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_75.Image = CType(resources.GetObject("_Rack_75.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_75, CType(75, Short))
		Me._Rack_75.Location = New System.Drawing.Point(49, 34)
		Me._Rack_75.Name = "_Rack_75"
		Me._Rack_75.Size = New System.Drawing.Size(42, 43)
		Me._Rack_75.TabIndex = 122
		Me._Rack_75.TabStop = False
		Me._Rack_75.Visible = False
		Me._Rack_74.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_74.Image = CType(resources.GetObject("_Rack_74.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_74, CType(74, Short))
		Me._Rack_74.Location = New System.Drawing.Point(49, 34)
		Me._Rack_74.Name = "_Rack_74"
		Me._Rack_74.Size = New System.Drawing.Size(42, 43)
		Me._Rack_74.TabIndex = 123
		Me._Rack_74.TabStop = False
		Me._Rack_74.Visible = False
		Me._Rack_73.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_73.Image = CType(resources.GetObject("_Rack_73.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_73, CType(73, Short))
		Me._Rack_73.Location = New System.Drawing.Point(49, 34)
		Me._Rack_73.Name = "_Rack_73"
		Me._Rack_73.Size = New System.Drawing.Size(42, 43)
		Me._Rack_73.TabIndex = 124
		Me._Rack_73.TabStop = False
		Me._Rack_73.Visible = False
		Me._Rack_72.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_72.Image = CType(resources.GetObject("_Rack_72.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_72, CType(72, Short))
		Me._Rack_72.Location = New System.Drawing.Point(49, 34)
		Me._Rack_72.Name = "_Rack_72"
		Me._Rack_72.Size = New System.Drawing.Size(42, 43)
		Me._Rack_72.TabIndex = 125
		Me._Rack_72.TabStop = False
		Me._Rack_72.Visible = False
		Me._Rack_71.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_71.Image = CType(resources.GetObject("_Rack_71.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_71, CType(71, Short))
		Me._Rack_71.Location = New System.Drawing.Point(49, 34)
		Me._Rack_71.Name = "_Rack_71"
		Me._Rack_71.Size = New System.Drawing.Size(42, 43)
		Me._Rack_71.TabIndex = 126
		Me._Rack_71.TabStop = False
		Me._Rack_71.Visible = False
		Me._Rack_70.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_70.Image = CType(resources.GetObject("_Rack_70.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_70, CType(70, Short))
		Me._Rack_70.Location = New System.Drawing.Point(49, 34)
		Me._Rack_70.Name = "_Rack_70"
		Me._Rack_70.Size = New System.Drawing.Size(42, 43)
		Me._Rack_70.TabIndex = 127
		Me._Rack_70.TabStop = False
		Me._Rack_70.Visible = False
		Me._Rack_69.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_69.Image = CType(resources.GetObject("_Rack_69.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_69, CType(69, Short))
		Me._Rack_69.Location = New System.Drawing.Point(49, 34)
		Me._Rack_69.Name = "_Rack_69"
		Me._Rack_69.Size = New System.Drawing.Size(42, 43)
		Me._Rack_69.TabIndex = 128
		Me._Rack_69.TabStop = False
		Me._Rack_69.Visible = False
		Me._Rack_68.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_68.Image = CType(resources.GetObject("_Rack_68.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_68, CType(68, Short))
		Me._Rack_68.Location = New System.Drawing.Point(49, 34)
		Me._Rack_68.Name = "_Rack_68"
		Me._Rack_68.Size = New System.Drawing.Size(42, 43)
		Me._Rack_68.TabIndex = 129
		Me._Rack_68.TabStop = False
		Me._Rack_68.Visible = False
		Me._Rack_67.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_67.Image = CType(resources.GetObject("_Rack_67.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_67, CType(67, Short))
		Me._Rack_67.Location = New System.Drawing.Point(49, 34)
		Me._Rack_67.Name = "_Rack_67"
		Me._Rack_67.Size = New System.Drawing.Size(42, 43)
		Me._Rack_67.TabIndex = 130
		Me._Rack_67.TabStop = False
		Me._Rack_67.Visible = False
		Me._Rack_66.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_66.Image = CType(resources.GetObject("_Rack_66.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_66, CType(66, Short))
		Me._Rack_66.Location = New System.Drawing.Point(49, 34)
		Me._Rack_66.Name = "_Rack_66"
		Me._Rack_66.Size = New System.Drawing.Size(42, 43)
		Me._Rack_66.TabIndex = 131
		Me._Rack_66.TabStop = False
		Me._Rack_66.Visible = False
		Me._Rack_65.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_65.Image = CType(resources.GetObject("_Rack_65.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_65, CType(65, Short))
		Me._Rack_65.Location = New System.Drawing.Point(49, 34)
		Me._Rack_65.Name = "_Rack_65"
		Me._Rack_65.Size = New System.Drawing.Size(42, 43)
		Me._Rack_65.TabIndex = 132
		Me._Rack_65.TabStop = False
		Me._Rack_65.Visible = False
		Me._Rack_64.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_64.Image = CType(resources.GetObject("_Rack_64.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_64, CType(64, Short))
		Me._Rack_64.Location = New System.Drawing.Point(49, 34)
		Me._Rack_64.Name = "_Rack_64"
		Me._Rack_64.Size = New System.Drawing.Size(42, 43)
		Me._Rack_64.TabIndex = 133
		Me._Rack_64.TabStop = False
		Me._Rack_64.Visible = False
		Me._Rack_63.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_63.Image = CType(resources.GetObject("_Rack_63.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_63, CType(63, Short))
		Me._Rack_63.Location = New System.Drawing.Point(49, 34)
		Me._Rack_63.Name = "_Rack_63"
		Me._Rack_63.Size = New System.Drawing.Size(42, 43)
		Me._Rack_63.TabIndex = 134
		Me._Rack_63.TabStop = False
		Me._Rack_63.Visible = False
		Me._Rack_62.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_62.Image = CType(resources.GetObject("_Rack_62.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_62, CType(62, Short))
		Me._Rack_62.Location = New System.Drawing.Point(49, 34)
		Me._Rack_62.Name = "_Rack_62"
		Me._Rack_62.Size = New System.Drawing.Size(42, 43)
		Me._Rack_62.TabIndex = 135
		Me._Rack_62.TabStop = False
		Me._Rack_62.Visible = False
		Me._Rack_61.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_61.Image = CType(resources.GetObject("_Rack_61.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_61, CType(61, Short))
		Me._Rack_61.Location = New System.Drawing.Point(49, 34)
		Me._Rack_61.Name = "_Rack_61"
		Me._Rack_61.Size = New System.Drawing.Size(42, 43)
		Me._Rack_61.TabIndex = 136
		Me._Rack_61.TabStop = False
		Me._Rack_61.Visible = False
		Me._Rack_60.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_60.Image = CType(resources.GetObject("_Rack_60.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_60, CType(60, Short))
		Me._Rack_60.Location = New System.Drawing.Point(49, 34)
		Me._Rack_60.Name = "_Rack_60"
		Me._Rack_60.Size = New System.Drawing.Size(42, 43)
		Me._Rack_60.TabIndex = 137
		Me._Rack_60.TabStop = False
		Me._Rack_60.Visible = False
		Me._Rack_59.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_59.Image = CType(resources.GetObject("_Rack_59.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_59, CType(59, Short))
		Me._Rack_59.Location = New System.Drawing.Point(49, 34)
		Me._Rack_59.Name = "_Rack_59"
		Me._Rack_59.Size = New System.Drawing.Size(42, 43)
		Me._Rack_59.TabIndex = 138
		Me._Rack_59.TabStop = False
		Me._Rack_59.Visible = False
		Me._Rack_58.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_58.Image = CType(resources.GetObject("_Rack_58.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_58, CType(58, Short))
		Me._Rack_58.Location = New System.Drawing.Point(49, 34)
		Me._Rack_58.Name = "_Rack_58"
		Me._Rack_58.Size = New System.Drawing.Size(42, 43)
		Me._Rack_58.TabIndex = 139
		Me._Rack_58.TabStop = False
		Me._Rack_58.Visible = False
		Me._Rack_57.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_57.Image = CType(resources.GetObject("_Rack_57.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_57, CType(57, Short))
		Me._Rack_57.Location = New System.Drawing.Point(49, 34)
		Me._Rack_57.Name = "_Rack_57"
		Me._Rack_57.Size = New System.Drawing.Size(42, 43)
		Me._Rack_57.TabIndex = 140
		Me._Rack_57.TabStop = False
		Me._Rack_57.Visible = False
		Me._Rack_56.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_56.Image = CType(resources.GetObject("_Rack_56.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_56, CType(56, Short))
		Me._Rack_56.Location = New System.Drawing.Point(49, 34)
		Me._Rack_56.Name = "_Rack_56"
		Me._Rack_56.Size = New System.Drawing.Size(42, 43)
		Me._Rack_56.TabIndex = 141
		Me._Rack_56.TabStop = False
		Me._Rack_56.Visible = False
		Me._Rack_55.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_55.Image = CType(resources.GetObject("_Rack_55.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_55, CType(55, Short))
		Me._Rack_55.Location = New System.Drawing.Point(49, 34)
		Me._Rack_55.Name = "_Rack_55"
		Me._Rack_55.Size = New System.Drawing.Size(42, 43)
		Me._Rack_55.TabIndex = 142
		Me._Rack_55.TabStop = False
		Me._Rack_55.Visible = False
		Me._Rack_54.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_54.Image = CType(resources.GetObject("_Rack_54.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_54, CType(54, Short))
		Me._Rack_54.Location = New System.Drawing.Point(49, 34)
		Me._Rack_54.Name = "_Rack_54"
		Me._Rack_54.Size = New System.Drawing.Size(42, 43)
		Me._Rack_54.TabIndex = 143
		Me._Rack_54.TabStop = False
		Me._Rack_54.Visible = False
		Me._Rack_53.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_53.Image = CType(resources.GetObject("_Rack_53.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_53, CType(53, Short))
		Me._Rack_53.Location = New System.Drawing.Point(49, 34)
		Me._Rack_53.Name = "_Rack_53"
		Me._Rack_53.Size = New System.Drawing.Size(42, 43)
		Me._Rack_53.TabIndex = 144
		Me._Rack_53.TabStop = False
		Me._Rack_53.Visible = False
		Me._Rack_52.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_52.Image = CType(resources.GetObject("_Rack_52.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_52, CType(52, Short))
		Me._Rack_52.Location = New System.Drawing.Point(49, 34)
		Me._Rack_52.Name = "_Rack_52"
		Me._Rack_52.Size = New System.Drawing.Size(42, 43)
		Me._Rack_52.TabIndex = 145
		Me._Rack_52.TabStop = False
		Me._Rack_52.Visible = False
		Me._Rack_51.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_51.Image = CType(resources.GetObject("_Rack_51.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_51, CType(51, Short))
		Me._Rack_51.Location = New System.Drawing.Point(49, 34)
		Me._Rack_51.Name = "_Rack_51"
		Me._Rack_51.Size = New System.Drawing.Size(42, 43)
		Me._Rack_51.TabIndex = 146
		Me._Rack_51.TabStop = False
		Me._Rack_51.Visible = False
		Me._Rack_50.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_50.Image = CType(resources.GetObject("_Rack_50.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_50, CType(50, Short))
		Me._Rack_50.Location = New System.Drawing.Point(49, 34)
		Me._Rack_50.Name = "_Rack_50"
		Me._Rack_50.Size = New System.Drawing.Size(42, 43)
		Me._Rack_50.TabIndex = 147
		Me._Rack_50.TabStop = False
		Me._Rack_50.Visible = False
		Me._Rack_49.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_49.Image = CType(resources.GetObject("_Rack_49.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_49, CType(49, Short))
		Me._Rack_49.Location = New System.Drawing.Point(49, 34)
		Me._Rack_49.Name = "_Rack_49"
		Me._Rack_49.Size = New System.Drawing.Size(42, 43)
		Me._Rack_49.TabIndex = 148
		Me._Rack_49.TabStop = False
		Me._Rack_49.Visible = False
		Me._Rack_48.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_48.Image = CType(resources.GetObject("_Rack_48.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_48, CType(48, Short))
		Me._Rack_48.Location = New System.Drawing.Point(49, 34)
		Me._Rack_48.Name = "_Rack_48"
		Me._Rack_48.Size = New System.Drawing.Size(42, 43)
		Me._Rack_48.TabIndex = 149
		Me._Rack_48.TabStop = False
		Me._Rack_48.Visible = False
		Me._Rack_47.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_47.Image = CType(resources.GetObject("_Rack_47.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_47, CType(47, Short))
		Me._Rack_47.Location = New System.Drawing.Point(49, 34)
		Me._Rack_47.Name = "_Rack_47"
		Me._Rack_47.Size = New System.Drawing.Size(42, 43)
		Me._Rack_47.TabIndex = 150
		Me._Rack_47.TabStop = False
		Me._Rack_47.Visible = False
		Me._Rack_46.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_46.Image = CType(resources.GetObject("_Rack_46.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_46, CType(46, Short))
		Me._Rack_46.Location = New System.Drawing.Point(49, 34)
		Me._Rack_46.Name = "_Rack_46"
		Me._Rack_46.Size = New System.Drawing.Size(42, 43)
		Me._Rack_46.TabIndex = 151
		Me._Rack_46.TabStop = False
		Me._Rack_46.Visible = False
		Me._Rack_45.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_45.Image = CType(resources.GetObject("_Rack_45.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_45, CType(45, Short))
		Me._Rack_45.Location = New System.Drawing.Point(49, 34)
		Me._Rack_45.Name = "_Rack_45"
		Me._Rack_45.Size = New System.Drawing.Size(42, 43)
		Me._Rack_45.TabIndex = 152
		Me._Rack_45.TabStop = False
		Me._Rack_45.Visible = False
		Me._Rack_44.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_44.Image = CType(resources.GetObject("_Rack_44.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_44, CType(44, Short))
		Me._Rack_44.Location = New System.Drawing.Point(49, 34)
		Me._Rack_44.Name = "_Rack_44"
		Me._Rack_44.Size = New System.Drawing.Size(42, 43)
		Me._Rack_44.TabIndex = 153
		Me._Rack_44.TabStop = False
		Me._Rack_44.Visible = False
		Me._Rack_43.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_43.Image = CType(resources.GetObject("_Rack_43.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_43, CType(43, Short))
		Me._Rack_43.Location = New System.Drawing.Point(49, 34)
		Me._Rack_43.Name = "_Rack_43"
		Me._Rack_43.Size = New System.Drawing.Size(42, 43)
		Me._Rack_43.TabIndex = 154
		Me._Rack_43.TabStop = False
		Me._Rack_43.Visible = False
		Me._Rack_42.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_42.Image = CType(resources.GetObject("_Rack_42.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_42, CType(42, Short))
		Me._Rack_42.Location = New System.Drawing.Point(49, 34)
		Me._Rack_42.Name = "_Rack_42"
		Me._Rack_42.Size = New System.Drawing.Size(42, 43)
		Me._Rack_42.TabIndex = 155
		Me._Rack_42.TabStop = False
		Me._Rack_42.Visible = False
		Me._Rack_41.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_41.Image = CType(resources.GetObject("_Rack_41.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_41, CType(41, Short))
		Me._Rack_41.Location = New System.Drawing.Point(49, 34)
		Me._Rack_41.Name = "_Rack_41"
		Me._Rack_41.Size = New System.Drawing.Size(42, 43)
		Me._Rack_41.TabIndex = 156
		Me._Rack_41.TabStop = False
		Me._Rack_41.Visible = False
		Me._Rack_40.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_40.Image = CType(resources.GetObject("_Rack_40.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_40, CType(40, Short))
		Me._Rack_40.Location = New System.Drawing.Point(49, 34)
		Me._Rack_40.Name = "_Rack_40"
		Me._Rack_40.Size = New System.Drawing.Size(42, 43)
		Me._Rack_40.TabIndex = 157
		Me._Rack_40.TabStop = False
		Me._Rack_40.Visible = False
		Me._Rack_39.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_39.Image = CType(resources.GetObject("_Rack_39.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_39, CType(39, Short))
		Me._Rack_39.Location = New System.Drawing.Point(49, 34)
		Me._Rack_39.Name = "_Rack_39"
		Me._Rack_39.Size = New System.Drawing.Size(42, 43)
		Me._Rack_39.TabIndex = 158
		Me._Rack_39.TabStop = False
		Me._Rack_39.Visible = False
		Me._Rack_38.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_38.Image = CType(resources.GetObject("_Rack_38.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_38, CType(38, Short))
		Me._Rack_38.Location = New System.Drawing.Point(49, 34)
		Me._Rack_38.Name = "_Rack_38"
		Me._Rack_38.Size = New System.Drawing.Size(42, 43)
		Me._Rack_38.TabIndex = 159
		Me._Rack_38.TabStop = False
		Me._Rack_38.Visible = False
		Me._Rack_37.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_37.Image = CType(resources.GetObject("_Rack_37.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_37, CType(37, Short))
		Me._Rack_37.Location = New System.Drawing.Point(49, 34)
		Me._Rack_37.Name = "_Rack_37"
		Me._Rack_37.Size = New System.Drawing.Size(42, 43)
		Me._Rack_37.TabIndex = 160
		Me._Rack_37.TabStop = False
		Me._Rack_37.Visible = False
		Me._Rack_36.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_36.Image = CType(resources.GetObject("_Rack_36.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_36, CType(36, Short))
		Me._Rack_36.Location = New System.Drawing.Point(49, 34)
		Me._Rack_36.Name = "_Rack_36"
		Me._Rack_36.Size = New System.Drawing.Size(42, 43)
		Me._Rack_36.TabIndex = 161
		Me._Rack_36.TabStop = False
		Me._Rack_36.Visible = False
		Me._Rack_35.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_35.Image = CType(resources.GetObject("_Rack_35.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_35, CType(35, Short))
		Me._Rack_35.Location = New System.Drawing.Point(49, 34)
		Me._Rack_35.Name = "_Rack_35"
		Me._Rack_35.Size = New System.Drawing.Size(42, 43)
		Me._Rack_35.TabIndex = 162
		Me._Rack_35.TabStop = False
		Me._Rack_35.Visible = False
		Me._Rack_34.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_34.Image = CType(resources.GetObject("_Rack_34.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_34, CType(34, Short))
		Me._Rack_34.Location = New System.Drawing.Point(49, 34)
		Me._Rack_34.Name = "_Rack_34"
		Me._Rack_34.Size = New System.Drawing.Size(42, 43)
		Me._Rack_34.TabIndex = 163
		Me._Rack_34.TabStop = False
		Me._Rack_34.Visible = False
		Me._Rack_33.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_33.Image = CType(resources.GetObject("_Rack_33.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_33, CType(33, Short))
		Me._Rack_33.Location = New System.Drawing.Point(49, 34)
		Me._Rack_33.Name = "_Rack_33"
		Me._Rack_33.Size = New System.Drawing.Size(42, 43)
		Me._Rack_33.TabIndex = 164
		Me._Rack_33.TabStop = False
		Me._Rack_33.Visible = False
		Me._Rack_32.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_32.Image = CType(resources.GetObject("_Rack_32.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_32, CType(32, Short))
		Me._Rack_32.Location = New System.Drawing.Point(49, 34)
		Me._Rack_32.Name = "_Rack_32"
		Me._Rack_32.Size = New System.Drawing.Size(42, 43)
		Me._Rack_32.TabIndex = 165
		Me._Rack_32.TabStop = False
		Me._Rack_32.Visible = False
		Me._Rack_31.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_31.Image = CType(resources.GetObject("_Rack_31.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_31, CType(31, Short))
		Me._Rack_31.Location = New System.Drawing.Point(49, 34)
		Me._Rack_31.Name = "_Rack_31"
		Me._Rack_31.Size = New System.Drawing.Size(42, 43)
		Me._Rack_31.TabIndex = 166
		Me._Rack_31.TabStop = False
		Me._Rack_31.Visible = False
		Me._Rack_30.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_30.Image = CType(resources.GetObject("_Rack_30.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_30, CType(30, Short))
		Me._Rack_30.Location = New System.Drawing.Point(49, 34)
		Me._Rack_30.Name = "_Rack_30"
		Me._Rack_30.Size = New System.Drawing.Size(42, 43)
		Me._Rack_30.TabIndex = 167
		Me._Rack_30.TabStop = False
		Me._Rack_30.Visible = False
		Me._Rack_29.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_29.Image = CType(resources.GetObject("_Rack_29.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_29, CType(29, Short))
		Me._Rack_29.Location = New System.Drawing.Point(49, 34)
		Me._Rack_29.Name = "_Rack_29"
		Me._Rack_29.Size = New System.Drawing.Size(42, 43)
		Me._Rack_29.TabIndex = 168
		Me._Rack_29.TabStop = False
		Me._Rack_29.Visible = False
		Me._Rack_28.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_28.Image = CType(resources.GetObject("_Rack_28.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_28, CType(28, Short))
		Me._Rack_28.Location = New System.Drawing.Point(49, 34)
		Me._Rack_28.Name = "_Rack_28"
		Me._Rack_28.Size = New System.Drawing.Size(42, 43)
		Me._Rack_28.TabIndex = 169
		Me._Rack_28.TabStop = False
		Me._Rack_28.Visible = False
		Me._Rack_27.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_27.Image = CType(resources.GetObject("_Rack_27.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_27, CType(27, Short))
		Me._Rack_27.Location = New System.Drawing.Point(49, 34)
		Me._Rack_27.Name = "_Rack_27"
		Me._Rack_27.Size = New System.Drawing.Size(42, 43)
		Me._Rack_27.TabIndex = 170
		Me._Rack_27.TabStop = False
		Me._Rack_27.Visible = False
		Me._Rack_26.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_26.Image = CType(resources.GetObject("_Rack_26.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_26, CType(26, Short))
		Me._Rack_26.Location = New System.Drawing.Point(49, 34)
		Me._Rack_26.Name = "_Rack_26"
		Me._Rack_26.Size = New System.Drawing.Size(42, 43)
		Me._Rack_26.TabIndex = 171
		Me._Rack_26.TabStop = False
		Me._Rack_26.Visible = False
		Me._Rack_25.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_25.Image = CType(resources.GetObject("_Rack_25.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_25, CType(25, Short))
		Me._Rack_25.Location = New System.Drawing.Point(49, 34)
		Me._Rack_25.Name = "_Rack_25"
		Me._Rack_25.Size = New System.Drawing.Size(42, 43)
		Me._Rack_25.TabIndex = 172
		Me._Rack_25.TabStop = False
		Me._Rack_25.Visible = False
		Me._Rack_24.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_24.Image = CType(resources.GetObject("_Rack_24.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_24, CType(24, Short))
		Me._Rack_24.Location = New System.Drawing.Point(49, 34)
		Me._Rack_24.Name = "_Rack_24"
		Me._Rack_24.Size = New System.Drawing.Size(42, 43)
		Me._Rack_24.TabIndex = 173
		Me._Rack_24.TabStop = False
		Me._Rack_24.Visible = False
		Me._Rack_23.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_23.Image = CType(resources.GetObject("_Rack_23.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_23, CType(23, Short))
		Me._Rack_23.Location = New System.Drawing.Point(49, 34)
		Me._Rack_23.Name = "_Rack_23"
		Me._Rack_23.Size = New System.Drawing.Size(42, 43)
		Me._Rack_23.TabIndex = 174
		Me._Rack_23.TabStop = False
		Me._Rack_23.Visible = False
		Me._Rack_22.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_22.Image = CType(resources.GetObject("_Rack_22.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_22, CType(22, Short))
		Me._Rack_22.Location = New System.Drawing.Point(49, 34)
		Me._Rack_22.Name = "_Rack_22"
		Me._Rack_22.Size = New System.Drawing.Size(42, 43)
		Me._Rack_22.TabIndex = 175
		Me._Rack_22.TabStop = False
		Me._Rack_22.Visible = False
		Me._Rack_21.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_21.Image = CType(resources.GetObject("_Rack_21.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_21, CType(21, Short))
		Me._Rack_21.Location = New System.Drawing.Point(49, 34)
		Me._Rack_21.Name = "_Rack_21"
		Me._Rack_21.Size = New System.Drawing.Size(42, 43)
		Me._Rack_21.TabIndex = 176
		Me._Rack_21.TabStop = False
		Me._Rack_21.Visible = False
		Me._Rack_20.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_20.Image = CType(resources.GetObject("_Rack_20.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_20, CType(20, Short))
		Me._Rack_20.Location = New System.Drawing.Point(49, 34)
		Me._Rack_20.Name = "_Rack_20"
		Me._Rack_20.Size = New System.Drawing.Size(42, 43)
		Me._Rack_20.TabIndex = 177
		Me._Rack_20.TabStop = False
		Me._Rack_20.Visible = False
		Me._Rack_19.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_19.Image = CType(resources.GetObject("_Rack_19.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_19, CType(19, Short))
		Me._Rack_19.Location = New System.Drawing.Point(49, 34)
		Me._Rack_19.Name = "_Rack_19"
		Me._Rack_19.Size = New System.Drawing.Size(42, 43)
		Me._Rack_19.TabIndex = 178
		Me._Rack_19.TabStop = False
		Me._Rack_19.Visible = False
		Me._Rack_18.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_18.Image = CType(resources.GetObject("_Rack_18.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_18, CType(18, Short))
		Me._Rack_18.Location = New System.Drawing.Point(49, 34)
		Me._Rack_18.Name = "_Rack_18"
		Me._Rack_18.Size = New System.Drawing.Size(42, 43)
		Me._Rack_18.TabIndex = 179
		Me._Rack_18.TabStop = False
		Me._Rack_18.Visible = False
		Me._Rack_17.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_17.Image = CType(resources.GetObject("_Rack_17.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_17, CType(17, Short))
		Me._Rack_17.Location = New System.Drawing.Point(49, 34)
		Me._Rack_17.Name = "_Rack_17"
		Me._Rack_17.Size = New System.Drawing.Size(42, 43)
		Me._Rack_17.TabIndex = 180
		Me._Rack_17.TabStop = False
		Me._Rack_17.Visible = False
		Me._Rack_16.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_16.Image = CType(resources.GetObject("_Rack_16.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_16, CType(16, Short))
		Me._Rack_16.Location = New System.Drawing.Point(49, 34)
		Me._Rack_16.Name = "_Rack_16"
		Me._Rack_16.Size = New System.Drawing.Size(42, 43)
		Me._Rack_16.TabIndex = 181
		Me._Rack_16.TabStop = False
		Me._Rack_16.Visible = False
		Me._Rack_15.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_15.Image = CType(resources.GetObject("_Rack_15.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_15, CType(15, Short))
		Me._Rack_15.Location = New System.Drawing.Point(49, 34)
		Me._Rack_15.Name = "_Rack_15"
		Me._Rack_15.Size = New System.Drawing.Size(42, 43)
		Me._Rack_15.TabIndex = 182
		Me._Rack_15.TabStop = False
		Me._Rack_15.Visible = False
		Me._Rack_14.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_14.Image = CType(resources.GetObject("_Rack_14.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_14, CType(14, Short))
		Me._Rack_14.Location = New System.Drawing.Point(49, 34)
		Me._Rack_14.Name = "_Rack_14"
		Me._Rack_14.Size = New System.Drawing.Size(42, 43)
		Me._Rack_14.TabIndex = 183
		Me._Rack_14.TabStop = False
		Me._Rack_14.Visible = False
		Me._Rack_13.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_13.Image = CType(resources.GetObject("_Rack_13.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_13, CType(13, Short))
		Me._Rack_13.Location = New System.Drawing.Point(49, 34)
		Me._Rack_13.Name = "_Rack_13"
		Me._Rack_13.Size = New System.Drawing.Size(42, 43)
		Me._Rack_13.TabIndex = 184
		Me._Rack_13.TabStop = False
		Me._Rack_13.Visible = False
		Me._Rack_12.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_12.Image = CType(resources.GetObject("_Rack_12.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_12, CType(12, Short))
		Me._Rack_12.Location = New System.Drawing.Point(49, 34)
		Me._Rack_12.Name = "_Rack_12"
		Me._Rack_12.Size = New System.Drawing.Size(42, 43)
		Me._Rack_12.TabIndex = 185
		Me._Rack_12.TabStop = False
		Me._Rack_12.Visible = False
		Me._Rack_11.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_11.Image = CType(resources.GetObject("_Rack_11.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_11, CType(11, Short))
		Me._Rack_11.Location = New System.Drawing.Point(49, 34)
		Me._Rack_11.Name = "_Rack_11"
		Me._Rack_11.Size = New System.Drawing.Size(42, 43)
		Me._Rack_11.TabIndex = 186
		Me._Rack_11.TabStop = False
		Me._Rack_11.Visible = False
		Me._Rack_10.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_10.Image = CType(resources.GetObject("_Rack_10.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_10, CType(10, Short))
		Me._Rack_10.Location = New System.Drawing.Point(49, 34)
		Me._Rack_10.Name = "_Rack_10"
		Me._Rack_10.Size = New System.Drawing.Size(42, 43)
		Me._Rack_10.TabIndex = 187
		Me._Rack_10.TabStop = False
		Me._Rack_10.Visible = False
		Me._Rack_9.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_9.Image = CType(resources.GetObject("_Rack_9.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_9, CType(9, Short))
		Me._Rack_9.Location = New System.Drawing.Point(49, 34)
		Me._Rack_9.Name = "_Rack_9"
		Me._Rack_9.Size = New System.Drawing.Size(42, 43)
		Me._Rack_9.TabIndex = 188
		Me._Rack_9.TabStop = False
		Me._Rack_9.Visible = False
		Me._Rack_8.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_8.Image = CType(resources.GetObject("_Rack_8.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_8, CType(8, Short))
		Me._Rack_8.Location = New System.Drawing.Point(49, 34)
		Me._Rack_8.Name = "_Rack_8"
		Me._Rack_8.Size = New System.Drawing.Size(42, 43)
		Me._Rack_8.TabIndex = 189
		Me._Rack_8.TabStop = False
		Me._Rack_8.Visible = False
		Me._Rack_7.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_7.Image = CType(resources.GetObject("_Rack_7.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_7, CType(7, Short))
		Me._Rack_7.Location = New System.Drawing.Point(49, 34)
		Me._Rack_7.Name = "_Rack_7"
		Me._Rack_7.Size = New System.Drawing.Size(42, 43)
		Me._Rack_7.TabIndex = 190
		Me._Rack_7.TabStop = False
		Me._Rack_7.Visible = False
		Me._Rack_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_6.Image = CType(resources.GetObject("_Rack_6.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_6, CType(6, Short))
		Me._Rack_6.Location = New System.Drawing.Point(283, 268)
		Me._Rack_6.Name = "_Rack_6"
		Me._Rack_6.Size = New System.Drawing.Size(42, 43)
		Me._Rack_6.TabIndex = 191
		Me._Rack_6.TabStop = False
		Me._Rack_6.Visible = False
		Me._Rack_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_5.Image = CType(resources.GetObject("_Rack_5.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_5, CType(5, Short))
		Me._Rack_5.Location = New System.Drawing.Point(241, 267)
		Me._Rack_5.Name = "_Rack_5"
		Me._Rack_5.Size = New System.Drawing.Size(42, 43)
		Me._Rack_5.TabIndex = 192
		Me._Rack_5.TabStop = False
		Me._Rack_5.Visible = False
		Me._Rack_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_4.Image = CType(resources.GetObject("_Rack_4.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_4, CType(4, Short))
		Me._Rack_4.Location = New System.Drawing.Point(200, 267)
		Me._Rack_4.Name = "_Rack_4"
		Me._Rack_4.Size = New System.Drawing.Size(42, 43)
		Me._Rack_4.TabIndex = 193
		Me._Rack_4.TabStop = False
		Me._Rack_4.Visible = False
		Me._Rack_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_3.Image = CType(resources.GetObject("_Rack_3.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_3, CType(3, Short))
		Me._Rack_3.Location = New System.Drawing.Point(159, 267)
		Me._Rack_3.Name = "_Rack_3"
		Me._Rack_3.Size = New System.Drawing.Size(42, 43)
		Me._Rack_3.TabIndex = 194
		Me._Rack_3.TabStop = False
		Me._Rack_3.Visible = False
		Me._Rack_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_2.Image = CType(resources.GetObject("_Rack_2.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_2, CType(2, Short))
		Me._Rack_2.Location = New System.Drawing.Point(117, 267)
		Me._Rack_2.Name = "_Rack_2"
		Me._Rack_2.Size = New System.Drawing.Size(42, 43)
		Me._Rack_2.TabIndex = 195
		Me._Rack_2.TabStop = False
		Me._Rack_2.Visible = False
		Me._Rack_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_1.Image = CType(resources.GetObject("_Rack_1.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_1, CType(1, Short))
		Me._Rack_1.Location = New System.Drawing.Point(76, 267)
		Me._Rack_1.Name = "_Rack_1"
		Me._Rack_1.Size = New System.Drawing.Size(42, 43)
		Me._Rack_1.TabIndex = 196
		Me._Rack_1.TabStop = False
		Me._Rack_1.Visible = False
		Me._Rack_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._Rack_0.Image = CType(resources.GetObject("_Rack_0.Image"), System.Drawing.Image)
		Me.Rack.SetIndex(Me._Rack_0, CType(0, Short))
		Me._Rack_0.Location = New System.Drawing.Point(34, 267)
		Me._Rack_0.Name = "_Rack_0"
		Me._Rack_0.Size = New System.Drawing.Size(42, 43)
		Me._Rack_0.TabIndex = 197
		Me._Rack_0.TabStop = False
		Me._Rack_0.Visible = False
		Me._Image1_25.BackColor = System.Drawing.Color.White
		Me._Image1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_25.Image = CType(resources.GetObject("_Image1_25.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_25, CType(25, Short))
		Me._Image1_25.Location = New System.Drawing.Point(827, 314)
		Me._Image1_25.Name = "_Image1_25"
		Me._Image1_25.Size = New System.Drawing.Size(74, 70)
		Me._Image1_25.TabIndex = 198
		Me._Image1_25.TabStop = False
		Me._Image1_25.Tag = "Y"
		Me._Image1_25.Visible = False
		Me._Image1_24.BackColor = System.Drawing.Color.White
		Me._Image1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_24.Image = CType(resources.GetObject("_Image1_24.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_24, CType(24, Short))
		Me._Image1_24.Location = New System.Drawing.Point(783, 283)
		Me._Image1_24.Name = "_Image1_24"
		Me._Image1_24.Size = New System.Drawing.Size(72, 74)
		Me._Image1_24.TabIndex = 199
		Me._Image1_24.TabStop = False
		Me._Image1_24.Tag = "X"
		Me._Image1_24.Visible = False
		Me._Image1_23.BackColor = System.Drawing.Color.White
		Me._Image1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_23.Image = CType(resources.GetObject("_Image1_23.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_23, CType(23, Short))
		Me._Image1_23.Location = New System.Drawing.Point(729, 297)
		Me._Image1_23.Name = "_Image1_23"
		Me._Image1_23.Size = New System.Drawing.Size(74, 75)
		Me._Image1_23.TabIndex = 200
		Me._Image1_23.TabStop = False
		Me._Image1_23.Tag = "W"
		Me._Image1_23.Visible = False
		Me._Image1_22.BackColor = System.Drawing.Color.White
		Me._Image1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_22.Image = CType(resources.GetObject("_Image1_22.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_22, CType(22, Short))
		Me._Image1_22.Location = New System.Drawing.Point(677, 283)
		Me._Image1_22.Name = "_Image1_22"
		Me._Image1_22.Size = New System.Drawing.Size(72, 74)
		Me._Image1_22.TabIndex = 201
		Me._Image1_22.TabStop = False
		Me._Image1_22.Tag = "V"
		Me._Image1_22.Visible = False
		Me._Image1_21.BackColor = System.Drawing.Color.White
		Me._Image1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_21.Image = CType(resources.GetObject("_Image1_21.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_21, CType(21, Short))
		Me._Image1_21.Location = New System.Drawing.Point(633, 265)
		Me._Image1_21.Name = "_Image1_21"
		Me._Image1_21.Size = New System.Drawing.Size(74, 75)
		Me._Image1_21.TabIndex = 202
		Me._Image1_21.TabStop = False
		Me._Image1_21.Tag = "U"
		Me._Image1_21.Visible = False
		Me._Image1_20.BackColor = System.Drawing.Color.White
		Me._Image1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_20.Image = CType(resources.GetObject("_Image1_20.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_20, CType(20, Short))
		Me._Image1_20.Location = New System.Drawing.Point(584, 250)
		Me._Image1_20.Name = "_Image1_20"
		Me._Image1_20.Size = New System.Drawing.Size(74, 69)
		Me._Image1_20.TabIndex = 203
		Me._Image1_20.TabStop = False
		Me._Image1_20.Tag = "T"
		Me._Image1_20.Visible = False
		Me._Image1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_19.Image = CType(resources.GetObject("_Image1_19.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_19, CType(19, Short))
		Me._Image1_19.Location = New System.Drawing.Point(527, 286)
		Me._Image1_19.Name = "_Image1_19"
		Me._Image1_19.Size = New System.Drawing.Size(74, 71)
		Me._Image1_19.TabIndex = 204
		Me._Image1_19.TabStop = False
		Me._Image1_19.Tag = "S"
		Me._Image1_19.Visible = False
		Me._Image1_18.BackColor = System.Drawing.Color.White
		Me._Image1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_18.Image = CType(resources.GetObject("_Image1_18.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_18, CType(18, Short))
		Me._Image1_18.Location = New System.Drawing.Point(471, 253)
		Me._Image1_18.Name = "_Image1_18"
		Me._Image1_18.Size = New System.Drawing.Size(76, 73)
		Me._Image1_18.TabIndex = 205
		Me._Image1_18.TabStop = False
		Me._Image1_18.Tag = "R"
		Me._Image1_18.Visible = False
		Me._Image1_17.BackColor = System.Drawing.Color.White
		Me._Image1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_17.Image = CType(resources.GetObject("_Image1_17.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_17, CType(17, Short))
		Me._Image1_17.Location = New System.Drawing.Point(389, 253)
		Me._Image1_17.Name = "_Image1_17"
		Me._Image1_17.Size = New System.Drawing.Size(74, 73)
		Me._Image1_17.TabIndex = 206
		Me._Image1_17.TabStop = False
		Me._Image1_17.Tag = "Q"
		Me._Image1_17.Visible = False
		Me._Image1_16.BackColor = System.Drawing.Color.White
		Me._Image1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_16.Image = CType(resources.GetObject("_Image1_16.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_16, CType(16, Short))
		Me._Image1_16.Location = New System.Drawing.Point(489, 169)
		Me._Image1_16.Name = "_Image1_16"
		Me._Image1_16.Size = New System.Drawing.Size(75, 75)
		Me._Image1_16.TabIndex = 207
		Me._Image1_16.TabStop = False
		Me._Image1_16.Tag = "P"
		Me._Image1_16.Visible = False
		Me._Image1_15.BackColor = System.Drawing.Color.White
		Me._Image1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_15.Image = CType(resources.GetObject("_Image1_15.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_15, CType(15, Short))
		Me._Image1_15.Location = New System.Drawing.Point(453, 154)
		Me._Image1_15.Name = "_Image1_15"
		Me._Image1_15.Size = New System.Drawing.Size(75, 79)
		Me._Image1_15.TabIndex = 208
		Me._Image1_15.TabStop = False
		Me._Image1_15.Tag = "O"
		Me._Image1_15.Visible = False
		Me._Image1_14.BackColor = System.Drawing.Color.White
		Me._Image1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_14.Image = CType(resources.GetObject("_Image1_14.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_14, CType(14, Short))
		Me._Image1_14.Location = New System.Drawing.Point(409, 154)
		Me._Image1_14.Name = "_Image1_14"
		Me._Image1_14.Size = New System.Drawing.Size(74, 74)
		Me._Image1_14.TabIndex = 209
		Me._Image1_14.TabStop = False
		Me._Image1_14.Tag = "N"
		Me._Image1_14.Visible = False
		Me._Image1_13.BackColor = System.Drawing.Color.White
		Me._Image1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_13.Image = CType(resources.GetObject("_Image1_13.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_13, CType(13, Short))
		Me._Image1_13.Location = New System.Drawing.Point(956, 137)
		Me._Image1_13.Name = "_Image1_13"
		Me._Image1_13.Size = New System.Drawing.Size(75, 75)
		Me._Image1_13.TabIndex = 210
		Me._Image1_13.TabStop = False
		Me._Image1_13.Tag = "M"
		Me._Image1_13.Visible = False
		Me._Image1_12.BackColor = System.Drawing.Color.White
		Me._Image1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_12.Image = CType(resources.GetObject("_Image1_12.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_12, CType(12, Short))
		Me._Image1_12.Location = New System.Drawing.Point(924, 120)
		Me._Image1_12.Name = "_Image1_12"
		Me._Image1_12.Size = New System.Drawing.Size(74, 77)
		Me._Image1_12.TabIndex = 211
		Me._Image1_12.TabStop = False
		Me._Image1_12.Tag = "L"
		Me._Image1_12.Visible = False
		Me._Image1_11.BackColor = System.Drawing.Color.White
		Me._Image1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_11.Image = CType(resources.GetObject("_Image1_11.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_11, CType(11, Short))
		Me._Image1_11.Location = New System.Drawing.Point(875, 105)
		Me._Image1_11.Name = "_Image1_11"
		Me._Image1_11.Size = New System.Drawing.Size(74, 75)
		Me._Image1_11.TabIndex = 212
		Me._Image1_11.TabStop = False
		Me._Image1_11.Tag = "K"
		Me._Image1_11.Visible = False
		Me._Image1_10.BackColor = System.Drawing.Color.White
		Me._Image1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_10.Image = CType(resources.GetObject("_Image1_10.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_10, CType(10, Short))
		Me._Image1_10.Location = New System.Drawing.Point(827, 88)
		Me._Image1_10.Name = "_Image1_10"
		Me._Image1_10.Size = New System.Drawing.Size(74, 75)
		Me._Image1_10.TabIndex = 213
		Me._Image1_10.TabStop = False
		Me._Image1_10.Tag = "J"
		Me._Image1_10.Visible = False
		Me._Image1_9.BackColor = System.Drawing.Color.White
		Me._Image1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_9.Image = CType(resources.GetObject("_Image1_9.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_9, CType(9, Short))
		Me._Image1_9.Location = New System.Drawing.Point(793, 68)
		Me._Image1_9.Name = "_Image1_9"
		Me._Image1_9.Size = New System.Drawing.Size(76, 80)
		Me._Image1_9.TabIndex = 214
		Me._Image1_9.TabStop = False
		Me._Image1_9.Tag = "I"
		Me._Image1_9.Visible = False
		Me._Image1_8.BackColor = System.Drawing.Color.White
		Me._Image1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_8.Image = CType(resources.GetObject("_Image1_8.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_8, CType(8, Short))
		Me._Image1_8.Location = New System.Drawing.Point(741, 68)
		Me._Image1_8.Name = "_Image1_8"
		Me._Image1_8.Size = New System.Drawing.Size(75, 80)
		Me._Image1_8.TabIndex = 215
		Me._Image1_8.TabStop = False
		Me._Image1_8.Tag = "H"
		Me._Image1_8.Visible = False
		Me._Image1_7.BackColor = System.Drawing.Color.White
		Me._Image1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_7.Image = CType(resources.GetObject("_Image1_7.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_7, CType(7, Short))
		Me._Image1_7.Location = New System.Drawing.Point(697, 58)
		Me._Image1_7.Name = "_Image1_7"
		Me._Image1_7.Size = New System.Drawing.Size(74, 73)
		Me._Image1_7.TabIndex = 216
		Me._Image1_7.TabStop = False
		Me._Image1_7.Tag = "G"
		Me._Image1_7.Visible = False
		Me._Image1_6.BackColor = System.Drawing.Color.White
		Me._Image1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_6.Image = CType(resources.GetObject("_Image1_6.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_6, CType(6, Short))
		Me._Image1_6.Location = New System.Drawing.Point(645, 42)
		Me._Image1_6.Name = "_Image1_6"
		Me._Image1_6.Size = New System.Drawing.Size(74, 74)
		Me._Image1_6.TabIndex = 217
		Me._Image1_6.TabStop = False
		Me._Image1_6.Tag = "F"
		Me._Image1_6.Visible = False
		Me._Image1_5.BackColor = System.Drawing.Color.White
		Me._Image1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_5.Image = CType(resources.GetObject("_Image1_5.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_5, CType(5, Short))
		Me._Image1_5.Location = New System.Drawing.Point(582, 32)
		Me._Image1_5.Name = "_Image1_5"
		Me._Image1_5.Size = New System.Drawing.Size(76, 79)
		Me._Image1_5.TabIndex = 218
		Me._Image1_5.TabStop = False
		Me._Image1_5.Tag = "E"
		Me._Image1_5.Visible = False
		Me._Image1_4.BackColor = System.Drawing.Color.White
		Me._Image1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_4.Image = CType(resources.GetObject("_Image1_4.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_4, CType(4, Short))
		Me._Image1_4.Location = New System.Drawing.Point(549, 37)
		Me._Image1_4.Name = "_Image1_4"
		Me._Image1_4.Size = New System.Drawing.Size(75, 74)
		Me._Image1_4.TabIndex = 219
		Me._Image1_4.TabStop = False
		Me._Image1_4.Tag = "D"
		Me._Image1_4.Visible = False
		Me._Image1_3.BackColor = System.Drawing.Color.White
		Me._Image1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_3.Image = CType(resources.GetObject("_Image1_3.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_3, CType(3, Short))
		Me._Image1_3.Location = New System.Drawing.Point(485, 37)
		Me._Image1_3.Name = "_Image1_3"
		Me._Image1_3.Size = New System.Drawing.Size(79, 76)
		Me._Image1_3.TabIndex = 220
		Me._Image1_3.TabStop = False
		Me._Image1_3.Tag = "C"
		Me._Image1_3.Visible = False
		Me._Image1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_2.Image = CType(resources.GetObject("_Image1_2.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_2, CType(2, Short))
		Me._Image1_2.Location = New System.Drawing.Point(441, 37)
		Me._Image1_2.Name = "_Image1_2"
		Me._Image1_2.Size = New System.Drawing.Size(74, 79)
		Me._Image1_2.TabIndex = 221
		Me._Image1_2.TabStop = False
		Me._Image1_2.Tag = "B"
		Me._Image1_2.Visible = False
		Me._Image1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
		Me._Image1_0.Location = New System.Drawing.Point(1056, 57)
		Me._Image1_0.Name = "_Image1_0"
		Me._Image1_0.Size = New System.Drawing.Size(42, 43)
		Me._Image1_0.TabIndex = 223
		Me._Image1_0.TabStop = False
		Me._Image1_0.Tag = "?"
		Me._Image1_0.Visible = False
		Me._Image1_1.BackColor = System.Drawing.Color.White
		Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
		Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
		Me._Image1_1.Location = New System.Drawing.Point(389, 42)
		Me._Image1_1.Name = "_Image1_1"
		Me._Image1_1.Size = New System.Drawing.Size(106, 95)
		Me._Image1_1.TabIndex = 224
		Me._Image1_1.TabStop = False
		Me._Image1_1.Tag = "A"
		Me._Image1_1.Visible = False
		Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
		Me.Image4.Location = New System.Drawing.Point(26, 261)
		Me.Image4.Name = "Image4"
		Me.Image4.Size = New System.Drawing.Size(306, 58)
		Me.Image4.TabIndex = 259
		Me.Image4.TabStop = False
		Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
		Me.Image5.Location = New System.Drawing.Point(26, 341)
		Me.Image5.Name = "Image5"
		Me.Image5.Size = New System.Drawing.Size(306, 58)
		Me.Image5.TabIndex = 260
		Me.Image5.TabStop = False
		Me.CadreJoueur1.BackColor = System.Drawing.Color.PeachPuff
		Me.CadreJoueur1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CadreJoueur1.Cursor = System.Windows.Forms.Cursors.Default
		Me.CadreJoueur1.ForeColor = System.Drawing.Color.Transparent
		Me.CadreJoueur1.Location = New System.Drawing.Point(18, 141)
		Me.CadreJoueur1.Name = "CadreJoueur1"
		Me.CadreJoueur1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CadreJoueur1.Size = New System.Drawing.Size(322, 185)
		Me.CadreJoueur1.TabIndex = 47
		Me.TRestantText.BackColor = System.Drawing.Color.WhiteSmoke
		Me.TRestantText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.TRestantText.Cursor = System.Windows.Forms.Cursors.Default
		Me.TRestantText.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.TRestantText.ForeColor = System.Drawing.Color.DarkGreen
		Me.TRestantText.Location = New System.Drawing.Point(157, 98)
		Me.TRestantText.Name = "TRestantText"
		Me.TRestantText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TRestantText.Size = New System.Drawing.Size(183, 33)
		Me.TRestantText.TabIndex = 45
		Me.TRestantText.Text = "Chrono : 699 s"
		Me.TRestantText.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.CoupN.BackColor = System.Drawing.Color.LightGray
		Me.CoupN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.CoupN.Cursor = System.Windows.Forms.Cursors.Default
		Me.CoupN.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.CoupN.ForeColor = System.Drawing.Color.DarkGreen
		Me.CoupN.Location = New System.Drawing.Point(18, 98)
		Me.CoupN.Name = "CoupN"
		Me.CoupN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CoupN.Size = New System.Drawing.Size(139, 33)
		Me.CoupN.TabIndex = 42
		Me.CoupN.Text = "Coup n°"
		Me.CoupN.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.NumCoup.BackColor = System.Drawing.Color.Transparent
		Me.NumCoup.Cursor = System.Windows.Forms.Cursors.Default
		Me.NumCoup.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.NumCoup.ForeColor = System.Drawing.Color.Yellow
		Me.NumCoup.Location = New System.Drawing.Point(98, 98)
		Me.NumCoup.Name = "NumCoup"
		Me.NumCoup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NumCoup.Size = New System.Drawing.Size(45, 30)
		Me.NumCoup.TabIndex = 46
		Me.chrono.BackColor = System.Drawing.Color.Transparent
		Me.chrono.Cursor = System.Windows.Forms.Cursors.Default
		Me.chrono.Font = New System.Drawing.Font("Comic Sans MS", 14.0!)
		Me.chrono.ForeColor = System.Drawing.Color.Yellow
		Me.chrono.Location = New System.Drawing.Point(281, 98)
		Me.chrono.Name = "chrono"
		Me.chrono.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chrono.Size = New System.Drawing.Size(60, 30)
		Me.chrono.TabIndex = 11
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Comic Sans MS", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Yellow
		Me.Label14.Location = New System.Drawing.Point(-195, 405)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(210, 65)
		Me.Label14.TabIndex = 48
		Me.Label14.Text = "Torbevel"
		Me.Label14.Visible = False
		Me._Image6_100.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_100, CType(100, Short))
		Me._Image6_100.Location = New System.Drawing.Point(1056, 143)
		Me._Image6_100.Name = "_Image6_100"
		Me._Image6_100.Size = New System.Drawing.Size(43, 43)
		Me._Image6_100.TabIndex = 261
		Me._Image6_100.TabStop = False
		Me._Image6_99.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_99, CType(99, Short))
		Me._Image6_99.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_99.Name = "_Image6_99"
		Me._Image6_99.Size = New System.Drawing.Size(43, 43)
		Me._Image6_99.TabIndex = 262
		Me._Image6_99.TabStop = False
		Me._Image6_98.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_98, CType(98, Short))
		Me._Image6_98.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_98.Name = "_Image6_98"
		Me._Image6_98.Size = New System.Drawing.Size(43, 43)
		Me._Image6_98.TabIndex = 263
		Me._Image6_98.TabStop = False
		Me._Image6_97.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_97, CType(97, Short))
		Me._Image6_97.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_97.Name = "_Image6_97"
		Me._Image6_97.Size = New System.Drawing.Size(43, 43)
		Me._Image6_97.TabIndex = 264
		Me._Image6_97.TabStop = False
		Me._Image6_96.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_96, CType(96, Short))
		Me._Image6_96.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_96.Name = "_Image6_96"
		Me._Image6_96.Size = New System.Drawing.Size(43, 43)
		Me._Image6_96.TabIndex = 265
		Me._Image6_96.TabStop = False
		Me._Image6_95.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_95, CType(95, Short))
		Me._Image6_95.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_95.Name = "_Image6_95"
		Me._Image6_95.Size = New System.Drawing.Size(43, 43)
		Me._Image6_95.TabIndex = 266
		Me._Image6_95.TabStop = False
		Me._Image6_94.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_94, CType(94, Short))
		Me._Image6_94.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_94.Name = "_Image6_94"
		Me._Image6_94.Size = New System.Drawing.Size(43, 43)
		Me._Image6_94.TabIndex = 267
		Me._Image6_94.TabStop = False
		Me._Image6_93.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_93, CType(93, Short))
		Me._Image6_93.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_93.Name = "_Image6_93"
		Me._Image6_93.Size = New System.Drawing.Size(43, 43)
		Me._Image6_93.TabIndex = 268
		Me._Image6_93.TabStop = False
		Me._Image6_92.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_92, CType(92, Short))
		Me._Image6_92.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_92.Name = "_Image6_92"
		Me._Image6_92.Size = New System.Drawing.Size(43, 43)
		Me._Image6_92.TabIndex = 269
		Me._Image6_92.TabStop = False
		Me._Image6_91.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_91, CType(91, Short))
		Me._Image6_91.Location = New System.Drawing.Point(1055, 143)
		Me._Image6_91.Name = "_Image6_91"
		Me._Image6_91.Size = New System.Drawing.Size(43, 43)
		Me._Image6_91.TabIndex = 270
		Me._Image6_91.TabStop = False
		Me._Image6_90.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image6.SetIndex(Me._Image6_90, CType(90, Short))
	End Sub
#End Region
End Class
