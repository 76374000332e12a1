Partial Class FormA
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSquaresAndMenu()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FormA))
        Me._Image6_90.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_90.Name = "_Image6_90"
        Me._Image6_90.Size = New System.Drawing.Size(43, 43)
        Me._Image6_90.TabIndex = 271
        Me._Image6_90.TabStop = False
        Me._Image6_89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_89, CType(89, Short))
        Me._Image6_89.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_89.Name = "_Image6_89"
        Me._Image6_89.Size = New System.Drawing.Size(43, 43)
        Me._Image6_89.TabIndex = 272
        Me._Image6_89.TabStop = False
        Me._Image6_88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_88, CType(88, Short))
        Me._Image6_88.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_88.Name = "_Image6_88"
        Me._Image6_88.Size = New System.Drawing.Size(43, 43)
        Me._Image6_88.TabIndex = 273
        Me._Image6_88.TabStop = False
        Me._Image6_87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_87, CType(87, Short))
        Me._Image6_87.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_87.Name = "_Image6_87"
        Me._Image6_87.Size = New System.Drawing.Size(43, 43)
        Me._Image6_87.TabIndex = 274
        Me._Image6_87.TabStop = False
        Me._Image6_86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_86, CType(86, Short))
        Me._Image6_86.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_86.Name = "_Image6_86"
        Me._Image6_86.Size = New System.Drawing.Size(43, 43)
        Me._Image6_86.TabIndex = 275
        Me._Image6_86.TabStop = False
        Me._Image6_85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_85, CType(85, Short))
        Me._Image6_85.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_85.Name = "_Image6_85"
        Me._Image6_85.Size = New System.Drawing.Size(43, 43)
        Me._Image6_85.TabIndex = 276
        Me._Image6_85.TabStop = False
        Me._Image6_84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_84, CType(84, Short))
        Me._Image6_84.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_84.Name = "_Image6_84"
        Me._Image6_84.Size = New System.Drawing.Size(43, 43)
        Me._Image6_84.TabIndex = 277
        Me._Image6_84.TabStop = False
        Me._Image6_83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_83, CType(83, Short))
        Me._Image6_83.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_83.Name = "_Image6_83"
        Me._Image6_83.Size = New System.Drawing.Size(43, 43)
        Me._Image6_83.TabIndex = 278
        Me._Image6_83.TabStop = False
        Me._Image6_82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_82, CType(82, Short))
        Me._Image6_82.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_82.Name = "_Image6_82"
        Me._Image6_82.Size = New System.Drawing.Size(43, 43)
        Me._Image6_82.TabIndex = 279
        Me._Image6_82.TabStop = False
        Me._Image6_81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_81, CType(81, Short))
        Me._Image6_81.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_81.Name = "_Image6_81"
        Me._Image6_81.Size = New System.Drawing.Size(43, 43)
        Me._Image6_81.TabIndex = 280
        Me._Image6_81.TabStop = False
        Me._Image6_80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_80, CType(80, Short))
        Me._Image6_80.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_80.Name = "_Image6_80"
        Me._Image6_80.Size = New System.Drawing.Size(43, 43)
        Me._Image6_80.TabIndex = 281
        Me._Image6_80.TabStop = False
        Me._Image6_79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_79, CType(79, Short))
        Me._Image6_79.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_79.Name = "_Image6_79"
        Me._Image6_79.Size = New System.Drawing.Size(43, 43)
        Me._Image6_79.TabIndex = 282
        Me._Image6_79.TabStop = False
        Me._Image6_78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_78, CType(78, Short))
        Me._Image6_78.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_78.Name = "_Image6_78"
        Me._Image6_78.Size = New System.Drawing.Size(43, 43)
        Me._Image6_78.TabIndex = 283
        Me._Image6_78.TabStop = False
        Me._Image6_77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_77, CType(77, Short))
        Me._Image6_77.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_77.Name = "_Image6_77"
        Me._Image6_77.Size = New System.Drawing.Size(43, 43)
        Me._Image6_77.TabIndex = 284
        Me._Image6_77.TabStop = False
        Me._Image6_76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_76, CType(76, Short))
        Me._Image6_76.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_76.Name = "_Image6_76"
        Me._Image6_76.Size = New System.Drawing.Size(43, 43)
        Me._Image6_76.TabIndex = 285
        Me._Image6_76.TabStop = False
        Me._Image6_75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_75, CType(75, Short))
        Me._Image6_75.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_75.Name = "_Image6_75"
        Me._Image6_75.Size = New System.Drawing.Size(43, 43)
        Me._Image6_75.TabIndex = 286
        Me._Image6_75.TabStop = False
        Me._Image6_74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_74, CType(74, Short))
        Me._Image6_74.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_74.Name = "_Image6_74"
        Me._Image6_74.Size = New System.Drawing.Size(43, 43)
        Me._Image6_74.TabIndex = 287
        Me._Image6_74.TabStop = False
        Me._Image6_73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_73, CType(73, Short))
        Me._Image6_73.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_73.Name = "_Image6_73"
        Me._Image6_73.Size = New System.Drawing.Size(43, 43)
        Me._Image6_73.TabIndex = 288
        Me._Image6_73.TabStop = False
        Me._Image6_72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_72, CType(72, Short))
        Me._Image6_72.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_72.Name = "_Image6_72"
        Me._Image6_72.Size = New System.Drawing.Size(43, 43)
        Me._Image6_72.TabIndex = 289
        Me._Image6_72.TabStop = False
        Me._Image6_71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_71, CType(71, Short))
        Me._Image6_71.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_71.Name = "_Image6_71"
        Me._Image6_71.Size = New System.Drawing.Size(43, 43)
        Me._Image6_71.TabIndex = 290
        Me._Image6_71.TabStop = False
        Me._Image6_70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_70, CType(70, Short))
        Me._Image6_70.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_70.Name = "_Image6_70"
        Me._Image6_70.Size = New System.Drawing.Size(43, 43)
        Me._Image6_70.TabIndex = 291
        Me._Image6_70.TabStop = False
        Me._Image6_69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_69, CType(69, Short))
        Me._Image6_69.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_69.Name = "_Image6_69"
        Me._Image6_69.Size = New System.Drawing.Size(43, 43)
        Me._Image6_69.TabIndex = 292
        Me._Image6_69.TabStop = False
        Me._Image6_68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_68, CType(68, Short))
        Me._Image6_68.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_68.Name = "_Image6_68"
        Me._Image6_68.Size = New System.Drawing.Size(43, 43)
        Me._Image6_68.TabIndex = 293
        Me._Image6_68.TabStop = False
        Me._Image6_67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_67, CType(67, Short))
        Me._Image6_67.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_67.Name = "_Image6_67"
        Me._Image6_67.Size = New System.Drawing.Size(43, 43)
        Me._Image6_67.TabIndex = 294
        Me._Image6_67.TabStop = False
        Me._Image6_66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_66, CType(66, Short))
        Me._Image6_66.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_66.Name = "_Image6_66"
        Me._Image6_66.Size = New System.Drawing.Size(43, 43)
        Me._Image6_66.TabIndex = 295
        Me._Image6_66.TabStop = False
        Me._Image6_65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_65, CType(65, Short))
        Me._Image6_65.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_65.Name = "_Image6_65"
        Me._Image6_65.Size = New System.Drawing.Size(43, 43)
        Me._Image6_65.TabIndex = 296
        Me._Image6_65.TabStop = False
        Me._Image6_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_64, CType(64, Short))
        Me._Image6_64.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_64.Name = "_Image6_64"
        Me._Image6_64.Size = New System.Drawing.Size(43, 43)
        Me._Image6_64.TabIndex = 297
        Me._Image6_64.TabStop = False
        Me._Image6_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_63, CType(63, Short))
        Me._Image6_63.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_63.Name = "_Image6_63"
        Me._Image6_63.Size = New System.Drawing.Size(43, 43)
        Me._Image6_63.TabIndex = 298
        Me._Image6_63.TabStop = False
        Me._Image6_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_62, CType(62, Short))
        Me._Image6_62.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_62.Name = "_Image6_62"
        Me._Image6_62.Size = New System.Drawing.Size(43, 43)
        Me._Image6_62.TabIndex = 299
        Me._Image6_62.TabStop = False
        Me._Image6_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_61, CType(61, Short))
        Me._Image6_61.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_61.Name = "_Image6_61"
        Me._Image6_61.Size = New System.Drawing.Size(43, 43)
        Me._Image6_61.TabIndex = 300
        Me._Image6_61.TabStop = False
        Me._Image6_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_60, CType(60, Short))
        Me._Image6_60.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_60.Name = "_Image6_60"
        Me._Image6_60.Size = New System.Drawing.Size(43, 43)
        Me._Image6_60.TabIndex = 301
        Me._Image6_60.TabStop = False
        Me._Image6_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_59, CType(59, Short))
        Me._Image6_59.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_59.Name = "_Image6_59"
        Me._Image6_59.Size = New System.Drawing.Size(43, 43)
        Me._Image6_59.TabIndex = 302
        Me._Image6_59.TabStop = False
        Me._Image6_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_58, CType(58, Short))
        Me._Image6_58.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_58.Name = "_Image6_58"
        Me._Image6_58.Size = New System.Drawing.Size(43, 43)
        Me._Image6_58.TabIndex = 303
        Me._Image6_58.TabStop = False
        Me._Image6_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_57, CType(57, Short))
        Me._Image6_57.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_57.Name = "_Image6_57"
        Me._Image6_57.Size = New System.Drawing.Size(43, 43)
        Me._Image6_57.TabIndex = 304
        Me._Image6_57.TabStop = False
        Me._Image6_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_56, CType(56, Short))
        Me._Image6_56.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_56.Name = "_Image6_56"
        Me._Image6_56.Size = New System.Drawing.Size(43, 43)
        Me._Image6_56.TabIndex = 305
        Me._Image6_56.TabStop = False
        Me._Image6_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_55, CType(55, Short))
        Me._Image6_55.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_55.Name = "_Image6_55"
        Me._Image6_55.Size = New System.Drawing.Size(43, 43)
        Me._Image6_55.TabIndex = 306
        Me._Image6_55.TabStop = False
        Me._Image6_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_54, CType(54, Short))
        Me._Image6_54.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_54.Name = "_Image6_54"
        Me._Image6_54.Size = New System.Drawing.Size(43, 43)
        Me._Image6_54.TabIndex = 307
        Me._Image6_54.TabStop = False
        Me._Image6_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_53, CType(53, Short))
        Me._Image6_53.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_53.Name = "_Image6_53"
        Me._Image6_53.Size = New System.Drawing.Size(43, 43)
        Me._Image6_53.TabIndex = 308
        Me._Image6_53.TabStop = False
        Me._Image6_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_52, CType(52, Short))
        Me._Image6_52.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_52.Name = "_Image6_52"
        Me._Image6_52.Size = New System.Drawing.Size(43, 43)
        Me._Image6_52.TabIndex = 309
        Me._Image6_52.TabStop = False
        Me._Image6_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_51, CType(51, Short))
        Me._Image6_51.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_51.Name = "_Image6_51"
        Me._Image6_51.Size = New System.Drawing.Size(43, 43)
        Me._Image6_51.TabIndex = 310
        Me._Image6_51.TabStop = False
        Me._Image6_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_50, CType(50, Short))
        Me._Image6_50.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_50.Name = "_Image6_50"
        Me._Image6_50.Size = New System.Drawing.Size(43, 43)
        Me._Image6_50.TabIndex = 311
        Me._Image6_50.TabStop = False
        Me._Image6_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_49, CType(49, Short))
        Me._Image6_49.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_49.Name = "_Image6_49"
        Me._Image6_49.Size = New System.Drawing.Size(43, 43)
        Me._Image6_49.TabIndex = 312
        Me._Image6_49.TabStop = False
        Me._Image6_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_48, CType(48, Short))
        Me._Image6_48.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_48.Name = "_Image6_48"
        Me._Image6_48.Size = New System.Drawing.Size(43, 43)
        Me._Image6_48.TabIndex = 313
        Me._Image6_48.TabStop = False
        Me._Image6_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_47, CType(47, Short))
        Me._Image6_47.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_47.Name = "_Image6_47"
        Me._Image6_47.Size = New System.Drawing.Size(43, 43)
        Me._Image6_47.TabIndex = 314
        Me._Image6_47.TabStop = False
        Me._Image6_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_46, CType(46, Short))
        Me._Image6_46.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_46.Name = "_Image6_46"
        Me._Image6_46.Size = New System.Drawing.Size(43, 43)
        Me._Image6_46.TabIndex = 315
        Me._Image6_46.TabStop = False
        Me._Image6_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_45, CType(45, Short))
        Me._Image6_45.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_45.Name = "_Image6_45"
        Me._Image6_45.Size = New System.Drawing.Size(43, 43)
        Me._Image6_45.TabIndex = 316
        Me._Image6_45.TabStop = False
        Me._Image6_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_44, CType(44, Short))
        Me._Image6_44.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_44.Name = "_Image6_44"
        Me._Image6_44.Size = New System.Drawing.Size(43, 43)
        Me._Image6_44.TabIndex = 317
        Me._Image6_44.TabStop = False
        Me._Image6_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_43, CType(43, Short))
        Me._Image6_43.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_43.Name = "_Image6_43"
        Me._Image6_43.Size = New System.Drawing.Size(43, 43)
        Me._Image6_43.TabIndex = 318
        Me._Image6_43.TabStop = False
        Me._Image6_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_42, CType(42, Short))
        Me._Image6_42.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_42.Name = "_Image6_42"
        Me._Image6_42.Size = New System.Drawing.Size(43, 43)
        Me._Image6_42.TabIndex = 319
        Me._Image6_42.TabStop = False
        Me._Image6_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_41, CType(41, Short))
        Me._Image6_41.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_41.Name = "_Image6_41"
        Me._Image6_41.Size = New System.Drawing.Size(43, 43)
        Me._Image6_41.TabIndex = 320
        Me._Image6_41.TabStop = False
        Me._Image6_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_40, CType(40, Short))
        Me._Image6_40.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_40.Name = "_Image6_40"
        Me._Image6_40.Size = New System.Drawing.Size(43, 43)
        Me._Image6_40.TabIndex = 321
        Me._Image6_40.TabStop = False
        Me._Image6_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_39, CType(39, Short))
        Me._Image6_39.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_39.Name = "_Image6_39"
        Me._Image6_39.Size = New System.Drawing.Size(43, 43)
        Me._Image6_39.TabIndex = 322
        Me._Image6_39.TabStop = False
        Me._Image6_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_38, CType(38, Short))
        Me._Image6_38.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_38.Name = "_Image6_38"
        Me._Image6_38.Size = New System.Drawing.Size(43, 43)
        Me._Image6_38.TabIndex = 323
        Me._Image6_38.TabStop = False
        Me._Image6_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_37, CType(37, Short))
        Me._Image6_37.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_37.Name = "_Image6_37"
        Me._Image6_37.Size = New System.Drawing.Size(43, 43)
        Me._Image6_37.TabIndex = 324
        Me._Image6_37.TabStop = False
        Me._Image6_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_36, CType(36, Short))
        Me._Image6_36.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_36.Name = "_Image6_36"
        Me._Image6_36.Size = New System.Drawing.Size(43, 43)
        Me._Image6_36.TabIndex = 325
        Me._Image6_36.TabStop = False
        Me._Image6_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_35, CType(35, Short))
        Me._Image6_35.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_35.Name = "_Image6_35"
        Me._Image6_35.Size = New System.Drawing.Size(43, 43)
        Me._Image6_35.TabIndex = 326
        Me._Image6_35.TabStop = False
        Me._Image6_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_34, CType(34, Short))
        Me._Image6_34.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_34.Name = "_Image6_34"
        Me._Image6_34.Size = New System.Drawing.Size(43, 43)
        Me._Image6_34.TabIndex = 327
        Me._Image6_34.TabStop = False
        Me._Image6_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_33, CType(33, Short))
        Me._Image6_33.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_33.Name = "_Image6_33"
        Me._Image6_33.Size = New System.Drawing.Size(43, 43)
        Me._Image6_33.TabIndex = 328
        Me._Image6_33.TabStop = False
        Me._Image6_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_32, CType(32, Short))
        Me._Image6_32.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_32.Name = "_Image6_32"
        Me._Image6_32.Size = New System.Drawing.Size(43, 43)
        Me._Image6_32.TabIndex = 329
        Me._Image6_32.TabStop = False
        Me._Image6_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_31, CType(31, Short))
        Me._Image6_31.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_31.Name = "_Image6_31"
        Me._Image6_31.Size = New System.Drawing.Size(43, 43)
        Me._Image6_31.TabIndex = 330
        Me._Image6_31.TabStop = False
        Me._Image6_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_30, CType(30, Short))
        Me._Image6_30.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_30.Name = "_Image6_30"
        Me._Image6_30.Size = New System.Drawing.Size(43, 43)
        Me._Image6_30.TabIndex = 331
        Me._Image6_30.TabStop = False
        Me._Image6_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_29, CType(29, Short))
        Me._Image6_29.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_29.Name = "_Image6_29"
        Me._Image6_29.Size = New System.Drawing.Size(43, 43)
        Me._Image6_29.TabIndex = 332
        Me._Image6_29.TabStop = False
        Me._Image6_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_28, CType(28, Short))
        Me._Image6_28.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_28.Name = "_Image6_28"
        Me._Image6_28.Size = New System.Drawing.Size(43, 43)
        Me._Image6_28.TabIndex = 333
        Me._Image6_28.TabStop = False
        Me._Image6_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_27, CType(27, Short))
        Me._Image6_27.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_27.Name = "_Image6_27"
        Me._Image6_27.Size = New System.Drawing.Size(43, 43)
        Me._Image6_27.TabIndex = 334
        Me._Image6_27.TabStop = False
        Me._Image6_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_26, CType(26, Short))
        Me._Image6_26.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_26.Name = "_Image6_26"
        Me._Image6_26.Size = New System.Drawing.Size(43, 43)
        Me._Image6_26.TabIndex = 335
        Me._Image6_26.TabStop = False
        Me._Image6_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_25, CType(25, Short))
        Me._Image6_25.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_25.Name = "_Image6_25"
        Me._Image6_25.Size = New System.Drawing.Size(43, 43)
        Me._Image6_25.TabIndex = 336
        Me._Image6_25.TabStop = False
        Me._Image6_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_24, CType(24, Short))
        Me._Image6_24.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_24.Name = "_Image6_24"
        Me._Image6_24.Size = New System.Drawing.Size(43, 43)
        Me._Image6_24.TabIndex = 337
        Me._Image6_24.TabStop = False
        Me._Image6_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_23, CType(23, Short))
        Me._Image6_23.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_23.Name = "_Image6_23"
        Me._Image6_23.Size = New System.Drawing.Size(43, 43)
        Me._Image6_23.TabIndex = 338
        Me._Image6_23.TabStop = False
        Me._Image6_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_22, CType(22, Short))
        Me._Image6_22.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_22.Name = "_Image6_22"
        Me._Image6_22.Size = New System.Drawing.Size(43, 43)
        Me._Image6_22.TabIndex = 339
        Me._Image6_22.TabStop = False
        Me._Image6_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_21, CType(21, Short))
        Me._Image6_21.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_21.Name = "_Image6_21"
        Me._Image6_21.Size = New System.Drawing.Size(43, 43)
        Me._Image6_21.TabIndex = 340
        Me._Image6_21.TabStop = False
        Me._Image6_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_20, CType(20, Short))
        Me._Image6_20.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_20.Name = "_Image6_20"
        Me._Image6_20.Size = New System.Drawing.Size(43, 43)
        Me._Image6_20.TabIndex = 341
        Me._Image6_20.TabStop = False
        Me._Image6_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_19, CType(19, Short))
        Me._Image6_19.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_19.Name = "_Image6_19"
        Me._Image6_19.Size = New System.Drawing.Size(43, 43)
        Me._Image6_19.TabIndex = 342
        Me._Image6_19.TabStop = False
        Me._Image6_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_18, CType(18, Short))
        Me._Image6_18.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_18.Name = "_Image6_18"
        Me._Image6_18.Size = New System.Drawing.Size(43, 43)
        Me._Image6_18.TabIndex = 343
        Me._Image6_18.TabStop = False
        Me._Image6_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_17, CType(17, Short))
        Me._Image6_17.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_17.Name = "_Image6_17"
        Me._Image6_17.Size = New System.Drawing.Size(43, 43)
        Me._Image6_17.TabIndex = 344
        Me._Image6_17.TabStop = False
        Me._Image6_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_16, CType(16, Short))
        Me._Image6_16.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_16.Name = "_Image6_16"
        Me._Image6_16.Size = New System.Drawing.Size(43, 43)
        Me._Image6_16.TabIndex = 345
        Me._Image6_16.TabStop = False
        Me._Image6_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_15, CType(15, Short))
        Me._Image6_15.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_15.Name = "_Image6_15"
        Me._Image6_15.Size = New System.Drawing.Size(43, 43)
        Me._Image6_15.TabIndex = 346
        Me._Image6_15.TabStop = False
        Me._Image6_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_14, CType(14, Short))
        Me._Image6_14.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_14.Name = "_Image6_14"
        Me._Image6_14.Size = New System.Drawing.Size(43, 43)
        Me._Image6_14.TabIndex = 347
        Me._Image6_14.TabStop = False
        Me._Image6_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_13, CType(13, Short))
        Me._Image6_13.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_13.Name = "_Image6_13"
        Me._Image6_13.Size = New System.Drawing.Size(43, 43)
        Me._Image6_13.TabIndex = 348
        Me._Image6_13.TabStop = False
        Me._Image6_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_12, CType(12, Short))
        Me._Image6_12.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_12.Name = "_Image6_12"
        Me._Image6_12.Size = New System.Drawing.Size(43, 43)
        Me._Image6_12.TabIndex = 349
        Me._Image6_12.TabStop = False
        Me._Image6_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_11, CType(11, Short))
        Me._Image6_11.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_11.Name = "_Image6_11"
        Me._Image6_11.Size = New System.Drawing.Size(43, 43)
        Me._Image6_11.TabIndex = 350
        Me._Image6_11.TabStop = False
        Me._Image6_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_10, CType(10, Short))
        Me._Image6_10.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_10.Name = "_Image6_10"
        Me._Image6_10.Size = New System.Drawing.Size(43, 43)
        Me._Image6_10.TabIndex = 351
        Me._Image6_10.TabStop = False
        Me._Image6_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_9, CType(9, Short))
        Me._Image6_9.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_9.Name = "_Image6_9"
        Me._Image6_9.Size = New System.Drawing.Size(43, 43)
        Me._Image6_9.TabIndex = 352
        Me._Image6_9.TabStop = False
        Me._Image6_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_8, CType(8, Short))
        Me._Image6_8.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_8.Name = "_Image6_8"
        Me._Image6_8.Size = New System.Drawing.Size(43, 43)
        Me._Image6_8.TabIndex = 353
        Me._Image6_8.TabStop = False
        Me._Image6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_7, CType(7, Short))
        Me._Image6_7.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_7.Name = "_Image6_7"
        Me._Image6_7.Size = New System.Drawing.Size(43, 43)
        Me._Image6_7.TabIndex = 354
        Me._Image6_7.TabStop = False
        Me._Image6_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_6, CType(6, Short))
        Me._Image6_6.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_6.Name = "_Image6_6"
        Me._Image6_6.Size = New System.Drawing.Size(43, 43)
        Me._Image6_6.TabIndex = 355
        Me._Image6_6.TabStop = False
        Me._Image6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_5, CType(5, Short))
        Me._Image6_5.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_5.Name = "_Image6_5"
        Me._Image6_5.Size = New System.Drawing.Size(43, 43)
        Me._Image6_5.TabIndex = 356
        Me._Image6_5.TabStop = False
        Me._Image6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_4, CType(4, Short))
        Me._Image6_4.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_4.Name = "_Image6_4"
        Me._Image6_4.Size = New System.Drawing.Size(43, 43)
        Me._Image6_4.TabIndex = 357
        Me._Image6_4.TabStop = False
        Me._Image6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_3, CType(3, Short))
        Me._Image6_3.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_3.Name = "_Image6_3"
        Me._Image6_3.Size = New System.Drawing.Size(43, 43)
        Me._Image6_3.TabIndex = 358
        Me._Image6_3.TabStop = False
        Me._Image6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_2, CType(2, Short))
        Me._Image6_2.Location = New System.Drawing.Point(1055, 143)
        Me._Image6_2.Name = "_Image6_2"
        Me._Image6_2.Size = New System.Drawing.Size(43, 43)
        Me._Image6_2.TabIndex = 359
        Me._Image6_2.TabStop = False
        Me._Image6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_0, CType(0, Short))
        Me._Image6_0.Location = New System.Drawing.Point(1056, 119)
        Me._Image6_0.Name = "_Image6_0"
        Me._Image6_0.Size = New System.Drawing.Size(43, 43)
        Me._Image6_0.TabIndex = 360
        Me._Image6_0.TabStop = False
        Me._Image6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.SetIndex(Me._Image6_1, CType(1, Short))
        Me._Image6_1.Location = New System.Drawing.Point(1055, 135)
        Me._Image6_1.Name = "_Image6_1"
        Me._Image6_1.Size = New System.Drawing.Size(43, 43)
        Me._Image6_1.TabIndex = 361
        Me._Image6_1.TabStop = False
        Me.CadreJoueur2.BackColor = System.Drawing.SystemColors.Control
        Me.CadreJoueur2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CadreJoueur2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CadreJoueur2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CadreJoueur2.Location = New System.Drawing.Point(18, 571)
        Me.CadreJoueur2.Name = "CadreJoueur2"
        Me.CadreJoueur2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CadreJoueur2.Size = New System.Drawing.Size(322, 113)
        Me.CadreJoueur2.TabIndex = 52
        Me.ImageM_0.BackColor = System.Drawing.Color.White
        Me.ImageM_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_0.Image = CType(resources.GetObject("ImageM_0.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_0, CType(0, Short))
        Me.ImageM_0.Location = New System.Drawing.Point(531, 52)
        Me.ImageM_0.Name = "ImageM_0"
        Me.ImageM_0.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_0.TabIndex = 438
        Me.ImageM_0.TabStop = False
        Me.ImageM_0.Tag = "?"
        Me.ImageM_0.Visible = False
        Me.ImageM_26.BackColor = System.Drawing.Color.White
        Me.ImageM_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_26.Image = CType(resources.GetObject("ImageM_26.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_26, CType(26, Short))
        Me.ImageM_26.Location = New System.Drawing.Point(565, 602)
        Me.ImageM_26.Name = "ImageM_26"
        Me.ImageM_26.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_26.TabIndex = 413
        Me.ImageM_26.TabStop = False
        Me.ImageM_26.Tag = "Z"
        Me.ImageM_26.Visible = False
        Me.ImageM_25.BackColor = System.Drawing.Color.White
        Me.ImageM_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_25.Image = CType(resources.GetObject("ImageM_25.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_25, CType(25, Short))
        Me.ImageM_25.Location = New System.Drawing.Point(565, 553)
        Me.ImageM_25.Name = "ImageM_25"
        Me.ImageM_25.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_25.TabIndex = 414
        Me.ImageM_25.TabStop = False
        Me.ImageM_25.Tag = "Y"
        Me.ImageM_25.Visible = False
        Me.ImageM_24.BackColor = System.Drawing.Color.White
        Me.ImageM_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_24.Image = CType(resources.GetObject("ImageM_24.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_24, CType(24, Short))
        Me.ImageM_24.Location = New System.Drawing.Point(565, 504)
        Me.ImageM_24.Name = "ImageM_24"
        Me.ImageM_24.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_24.TabIndex = 415
        Me.ImageM_24.TabStop = False
        Me.ImageM_24.Tag = "X"
        Me.ImageM_24.Visible = False
        Me.ImageM_23.BackColor = System.Drawing.Color.White
        Me.ImageM_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_23.Image = CType(resources.GetObject("ImageM_23.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_23, CType(23, Short))
        Me.ImageM_23.Location = New System.Drawing.Point(565, 455)
        Me.ImageM_23.Name = "ImageM_23"
        Me.ImageM_23.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_23.TabIndex = 416
        Me.ImageM_23.TabStop = False
        Me.ImageM_23.Tag = "W"
        Me.ImageM_23.Visible = False
        Me.ImageM_22.BackColor = System.Drawing.Color.White
        Me.ImageM_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_22.Image = CType(resources.GetObject("ImageM_22.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_22, CType(22, Short))
        Me.ImageM_22.Location = New System.Drawing.Point(565, 406)
        Me.ImageM_22.Name = "ImageM_22"
        Me.ImageM_22.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_22.TabIndex = 417
        Me.ImageM_22.TabStop = False
        Me.ImageM_22.Tag = "V"
        Me.ImageM_22.Visible = False
        Me.ImageM_21.BackColor = System.Drawing.Color.White
        Me.ImageM_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_21.Image = CType(resources.GetObject("ImageM_21.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_21, CType(21, Short))
        Me.ImageM_21.Location = New System.Drawing.Point(565, 357)
        Me.ImageM_21.Name = "ImageM_21"
        Me.ImageM_21.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_21.TabIndex = 418
        Me.ImageM_21.TabStop = False
        Me.ImageM_21.Tag = "U"
        Me.ImageM_21.Visible = False
        Me.ImageM_20.BackColor = System.Drawing.Color.White
        Me.ImageM_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_20.Image = CType(resources.GetObject("ImageM_20.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_20, CType(20, Short))
        Me.ImageM_20.Location = New System.Drawing.Point(565, 313)
        Me.ImageM_20.Name = "ImageM_20"
        Me.ImageM_20.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_20.TabIndex = 419
        Me.ImageM_20.TabStop = False
        Me.ImageM_20.Tag = "T"
        Me.ImageM_20.Visible = False
        Me.ImageM_19.BackColor = System.Drawing.Color.White
        Me.ImageM_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_19.Image = CType(resources.GetObject("ImageM_19.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_19, CType(19, Short))
        Me.ImageM_19.Location = New System.Drawing.Point(564, 267)
        Me.ImageM_19.Name = "ImageM_19"
        Me.ImageM_19.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_19.TabIndex = 420
        Me.ImageM_19.TabStop = False
        Me.ImageM_19.Tag = "S"
        Me.ImageM_19.Visible = False
        Me.ImageM_18.BackColor = System.Drawing.Color.White
        Me.ImageM_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_18.Image = CType(resources.GetObject("ImageM_18.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_18, CType(18, Short))
        Me.ImageM_18.Location = New System.Drawing.Point(563, 218)
        Me.ImageM_18.Name = "ImageM_18"
        Me.ImageM_18.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_18.TabIndex = 421
        Me.ImageM_18.TabStop = False
        Me.ImageM_18.Tag = "R"
        Me.ImageM_18.Visible = False
        Me.ImageM_17.BackColor = System.Drawing.Color.White
        Me.ImageM_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_17.Image = CType(resources.GetObject("ImageM_17.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_17, CType(17, Short))
        Me.ImageM_17.Location = New System.Drawing.Point(563, 169)
        Me.ImageM_17.Name = "ImageM_17"
        Me.ImageM_17.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_17.TabIndex = 422
        Me.ImageM_17.TabStop = False
        Me.ImageM_17.Tag = "Q"
        Me.ImageM_17.Visible = False
        Me.ImageM_16.BackColor = System.Drawing.Color.White
        Me.ImageM_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_16.Image = CType(resources.GetObject("ImageM_16.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_16, CType(16, Short))
        Me.ImageM_16.Location = New System.Drawing.Point(563, 125)
        Me.ImageM_16.Name = "ImageM_16"
        Me.ImageM_16.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_16.TabIndex = 423
        Me.ImageM_16.TabStop = False
        Me.ImageM_16.Tag = "P"
        Me.ImageM_16.Visible = False
        Me.ImageM_15.BackColor = System.Drawing.Color.White
        Me.ImageM_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_15.Image = CType(resources.GetObject("ImageM_15.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_15, CType(15, Short))
        Me.ImageM_15.Location = New System.Drawing.Point(563, 78)
        Me.ImageM_15.Name = "ImageM_15"
        Me.ImageM_15.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_15.TabIndex = 424
        Me.ImageM_15.TabStop = False
        Me.ImageM_15.Tag = "O"
        Me.ImageM_15.Visible = False
        Me.ImageM_14.BackColor = System.Drawing.Color.White
        Me.ImageM_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_14.Image = CType(resources.GetObject("ImageM_14.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_14, CType(14, Short))
        Me.ImageM_14.Location = New System.Drawing.Point(517, 601)
        Me.ImageM_14.Name = "ImageM_14"
        Me.ImageM_14.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_14.TabIndex = 425
        Me.ImageM_14.TabStop = False
        Me.ImageM_14.Tag = "N"
        Me.ImageM_14.Visible = False
        Me.ImageM_13.BackColor = System.Drawing.Color.White
        Me.ImageM_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_13.Image = CType(resources.GetObject("ImageM_13.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_13, CType(13, Short))
        Me.ImageM_13.Location = New System.Drawing.Point(517, 555)
        Me.ImageM_13.Name = "ImageM_13"
        Me.ImageM_13.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_13.TabIndex = 426
        Me.ImageM_13.TabStop = False
        Me.ImageM_13.Tag = "M"
        Me.ImageM_13.Visible = False
        Me.ImageM_12.BackColor = System.Drawing.Color.White
        Me.ImageM_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_12.Image = CType(resources.GetObject("ImageM_12.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_12, CType(12, Short))
        Me.ImageM_12.Location = New System.Drawing.Point(517, 506)
        Me.ImageM_12.Name = "ImageM_12"
        Me.ImageM_12.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_12.TabIndex = 427
        Me.ImageM_12.TabStop = False
        Me.ImageM_12.Tag = "L"
        Me.ImageM_12.Visible = False
        Me.ImageM_11.BackColor = System.Drawing.Color.White
        Me.ImageM_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_11.Image = CType(resources.GetObject("ImageM_11.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_11, CType(11, Short))
        Me.ImageM_11.Location = New System.Drawing.Point(517, 457)
        Me.ImageM_11.Name = "ImageM_11"
        Me.ImageM_11.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_11.TabIndex = 428
        Me.ImageM_11.TabStop = False
        Me.ImageM_11.Tag = "K"
        Me.ImageM_11.Visible = False
        Me.ImageM_10.BackColor = System.Drawing.Color.White
        Me.ImageM_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_10.Image = CType(resources.GetObject("ImageM_10.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_10, CType(10, Short))
        Me.ImageM_10.Location = New System.Drawing.Point(517, 408)
        Me.ImageM_10.Name = "ImageM_10"
        Me.ImageM_10.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_10.TabIndex = 429
        Me.ImageM_10.TabStop = False
        Me.ImageM_10.Tag = "J"
        Me.ImageM_10.Visible = False
        Me.ImageM_9.BackColor = System.Drawing.Color.White
        Me.ImageM_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_9.Image = CType(resources.GetObject("ImageM_9.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_9, CType(9, Short))
        Me.ImageM_9.Location = New System.Drawing.Point(517, 357)
        Me.ImageM_9.Name = "ImageM_9"
        Me.ImageM_9.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_9.TabIndex = 430
        Me.ImageM_9.TabStop = False
        Me.ImageM_9.Tag = "I"
        Me.ImageM_9.Visible = False
        Me.ImageM_8.BackColor = System.Drawing.Color.White
        Me.ImageM_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_8.Image = CType(resources.GetObject("ImageM_8.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_8, CType(8, Short))
        Me.ImageM_8.Location = New System.Drawing.Point(517, 313)
        Me.ImageM_8.Name = "ImageM_8"
        Me.ImageM_8.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_8.TabIndex = 431
        Me.ImageM_8.TabStop = False
        Me.ImageM_8.Tag = "H"
        Me.ImageM_8.Visible = False
        Me.ImageM_7.BackColor = System.Drawing.Color.White
        Me.ImageM_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_7.Image = CType(resources.GetObject("ImageM_7.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_7, CType(7, Short))
        Me.ImageM_7.Location = New System.Drawing.Point(516, 267)
        Me.ImageM_7.Name = "ImageM_7"
        Me.ImageM_7.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_7.TabIndex = 432
        Me.ImageM_7.TabStop = False
        Me.ImageM_7.Tag = "G"
        Me.ImageM_7.Visible = False
        Me.ImageM_6.BackColor = System.Drawing.Color.White
        Me.ImageM_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_6.Image = CType(resources.GetObject("ImageM_6.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_6, CType(6, Short))
        Me.ImageM_6.Location = New System.Drawing.Point(489, 237)
        Me.ImageM_6.Name = "ImageM_6"
        Me.ImageM_6.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_6.TabIndex = 433
        Me.ImageM_6.TabStop = False
        Me.ImageM_6.Tag = "F"
        Me.ImageM_6.Visible = False
        Me.ImageM_5.BackColor = System.Drawing.Color.White
        Me.ImageM_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_5.Image = CType(resources.GetObject("ImageM_5.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_5, CType(5, Short))
        Me.ImageM_5.Location = New System.Drawing.Point(495, 213)
        Me.ImageM_5.Name = "ImageM_5"
        Me.ImageM_5.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_5.TabIndex = 434
        Me.ImageM_5.TabStop = False
        Me.ImageM_5.Tag = "E"
        Me.ImageM_5.Visible = False
        Me.ImageM_4.BackColor = System.Drawing.Color.White
        Me.ImageM_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_4.Image = CType(resources.GetObject("ImageM_4.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_4, CType(4, Short))
        Me.ImageM_4.Location = New System.Drawing.Point(495, 175)
        Me.ImageM_4.Name = "ImageM_4"
        Me.ImageM_4.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_4.TabIndex = 435
        Me.ImageM_4.TabStop = False
        Me.ImageM_4.Tag = "D"
        Me.ImageM_4.Visible = False
        Me.ImageM_3.BackColor = System.Drawing.Color.White
        Me.ImageM_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_3.Image = CType(resources.GetObject("ImageM_3.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_3, CType(3, Short))
        Me.ImageM_3.Location = New System.Drawing.Point(517, 153)
        Me.ImageM_3.Name = "ImageM_3"
        Me.ImageM_3.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_3.TabIndex = 436
        Me.ImageM_3.TabStop = False
        Me.ImageM_3.Tag = "C"
        Me.ImageM_3.Visible = False
        Me.ImageM_2.BackColor = System.Drawing.Color.White
        Me.ImageM_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_2.Image = CType(resources.GetObject("ImageM_2.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_2, CType(2, Short))
        Me.ImageM_2.Location = New System.Drawing.Point(495, 119)
        Me.ImageM_2.Name = "ImageM_2"
        Me.ImageM_2.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_2.TabIndex = 437
        Me.ImageM_2.TabStop = False
        Me.ImageM_2.Tag = "B"
        Me.ImageM_2.Visible = False
        Me.ImageM_1.BackColor = System.Drawing.Color.White
        Me.ImageM_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageM_1.Image = CType(resources.GetObject("ImageM_1.Image"), System.Drawing.Image)
        Me.ImageM.SetIndex(Me.ImageM_1, CType(1, Short))
        Me.ImageM_1.Location = New System.Drawing.Point(495, 78)
        Me.ImageM_1.Name = "ImageM_1"
        Me.ImageM_1.Size = New System.Drawing.Size(42, 43)
        Me.ImageM_1.TabIndex = 439
        Me.ImageM_1.TabStop = False
        Me.ImageM_1.Tag = "A"
        Me.ImageM_1.Visible = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.partie, Me.options, Me.outils, Me.Affichage, Me.commander, Me.inte})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1020, 24)
        Me.MainMenu1.TabIndex = 364
        Me.partie.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Nouvelle, Me.Autre, Me.sep1, Me.ouvrir, Me.enregistrer, Me.sep2, Me.PauseChrono, Me.sep10, Me.quitter})
        Me.partie.Name = "partie"
        Me.partie.Size = New System.Drawing.Size(49, 20)
        Me.partie.Text = "Partie"
        Me.Nouvelle.Image = CType(resources.GetObject("Nouvelle.Image"), System.Drawing.Image)
        Me.Nouvelle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Nouvelle.Name = "Nouvelle"
        Me.Nouvelle.Size = New System.Drawing.Size(202, 38)
        Me.Nouvelle.Text = "Nouvelle partie"
        Me.Autre.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PartieLibreToolStripMenuItem, Me.DuplicateToolStripMenuItem, Me.EntraînementToolStripMenuItem})
        Me.Autre.Image = CType(resources.GetObject("Autre.Image"), System.Drawing.Image)
        Me.Autre.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Autre.Name = "Autre"
        Me.Autre.Size = New System.Drawing.Size(202, 38)
        Me.Autre.Text = "Autre type de partie ..."
        Me.PartieLibreToolStripMenuItem.Name = "PartieLibreToolStripMenuItem"
        Me.PartieLibreToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PartieLibreToolStripMenuItem.Text = "Partie Normale"
        Me.DuplicateToolStripMenuItem.Name = "DuplicateToolStripMenuItem"
        Me.DuplicateToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DuplicateToolStripMenuItem.Text = "Tirage Commun"
        Me.EntraînementToolStripMenuItem.Name = "EntraînementToolStripMenuItem"
        Me.EntraînementToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EntraînementToolStripMenuItem.Text = "Entraînement"
        Me.sep1.Name = "sep1"
        Me.sep1.Size = New System.Drawing.Size(199, 6)
        Me.ouvrir.Image = CType(resources.GetObject("ouvrir.Image"), System.Drawing.Image)
        Me.ouvrir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ouvrir.Name = "ouvrir"
        Me.ouvrir.Size = New System.Drawing.Size(202, 38)
        Me.ouvrir.Text = "Ouvrir une partie..."
        Me.enregistrer.Image = CType(resources.GetObject("enregistrer.Image"), System.Drawing.Image)
        Me.enregistrer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.enregistrer.Name = "enregistrer"
        Me.enregistrer.Size = New System.Drawing.Size(202, 38)
        Me.enregistrer.Text = "Enregistrer la partie..."
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(199, 6)
        Me.PauseChrono.Image = CType(resources.GetObject("PauseChrono.Image"), System.Drawing.Image)
        Me.PauseChrono.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PauseChrono.Name = "PauseChrono"
        Me.PauseChrono.Size = New System.Drawing.Size(202, 38)
        Me.PauseChrono.Text = "Pause"
        Me.sep10.Name = "sep10"
        Me.sep10.Size = New System.Drawing.Size(199, 6)
        Me.quitter.Name = "quitter"
        Me.quitter.Size = New System.Drawing.Size(202, 38)
        Me.quitter.Text = "Quitter"
        Me.options.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.preferences, Me.GrilleToolStripMenuItem, Me.JeuToolStripMenuItem, Me.AspectSonsToolStripMenuItem})
        Me.options.Name = "options"
        Me.options.Size = New System.Drawing.Size(80, 20)
        Me.options.Text = "Préférences"
        Me.preferences.Image = CType(resources.GetObject("preferences.Image"), System.Drawing.Image)
        Me.preferences.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.preferences.Name = "preferences"
        Me.preferences.Size = New System.Drawing.Size(163, 36)
        Me.preferences.Text = "Général..."
        Me.GrilleToolStripMenuItem.Image = CType(resources.GetObject("GrilleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GrilleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GrilleToolStripMenuItem.Name = "GrilleToolStripMenuItem"
        Me.GrilleToolStripMenuItem.Size = New System.Drawing.Size(163, 36)
        Me.GrilleToolStripMenuItem.Text = "Grille..."
        Me.JeuToolStripMenuItem.Image = CType(resources.GetObject("JeuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JeuToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.JeuToolStripMenuItem.Name = "JeuToolStripMenuItem"
        Me.JeuToolStripMenuItem.Size = New System.Drawing.Size(163, 36)
        Me.JeuToolStripMenuItem.Text = "Jeu..."
        Me.AspectSonsToolStripMenuItem.Image = CType(resources.GetObject("AspectSonsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AspectSonsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AspectSonsToolStripMenuItem.Name = "AspectSonsToolStripMenuItem"
        Me.AspectSonsToolStripMenuItem.Size = New System.Drawing.Size(163, 36)
        Me.AspectSonsToolStripMenuItem.Text = "Aspect/Sons..."
        Me.outils.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.verif, Me.scrabbles, Me.MeilleurCoupToolStripMenuItem, Me.ValeurDuTopToolStripMenuItem, Me.PositionDuTopToolStripMenuItem, Me.CoupsJouablesToolStripMenuItem})
        Me.outils.Name = "outils"
        Me.outils.Size = New System.Drawing.Size(50, 20)
        Me.outils.Text = "Outils"
        Me.verif.Image = CType(resources.GetObject("verif.Image"), System.Drawing.Image)
        Me.verif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.verif.Name = "verif"
        Me.verif.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.verif.Size = New System.Drawing.Size(245, 38)
        Me.verif.Text = "Vérifier un mot"
        Me.scrabbles.Image = CType(resources.GetObject("scrabbles.Image"), System.Drawing.Image)
        Me.scrabbles.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.scrabbles.Name = "scrabbles"
        Me.scrabbles.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.scrabbles.Size = New System.Drawing.Size(245, 38)
        Me.scrabbles.Text = "7 et 8 lettres avec tirage"
        Me.MeilleurCoupToolStripMenuItem.Image = CType(resources.GetObject("MeilleurCoupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MeilleurCoupToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MeilleurCoupToolStripMenuItem.Name = "MeilleurCoupToolStripMenuItem"
        Me.MeilleurCoupToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.MeilleurCoupToolStripMenuItem.Size = New System.Drawing.Size(245, 38)
        Me.MeilleurCoupToolStripMenuItem.Text = "Meilleur coup"
        Me.ValeurDuTopToolStripMenuItem.Image = CType(resources.GetObject("ValeurDuTopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ValeurDuTopToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ValeurDuTopToolStripMenuItem.Name = "ValeurDuTopToolStripMenuItem"
        Me.ValeurDuTopToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ValeurDuTopToolStripMenuItem.Size = New System.Drawing.Size(245, 38)
        Me.ValeurDuTopToolStripMenuItem.Text = "Valeur du meilleur coup"
        Me.PositionDuTopToolStripMenuItem.Image = CType(resources.GetObject("PositionDuTopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PositionDuTopToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PositionDuTopToolStripMenuItem.Name = "PositionDuTopToolStripMenuItem"
        Me.PositionDuTopToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.PositionDuTopToolStripMenuItem.Size = New System.Drawing.Size(245, 38)
        Me.PositionDuTopToolStripMenuItem.Text = "Position du meilleur coup"
        Me.CoupsJouablesToolStripMenuItem.Image = CType(resources.GetObject("CoupsJouablesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CoupsJouablesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoupsJouablesToolStripMenuItem.Name = "CoupsJouablesToolStripMenuItem"
        Me.CoupsJouablesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.CoupsJouablesToolStripMenuItem.Size = New System.Drawing.Size(245, 38)
        Me.CoupsJouablesToolStripMenuItem.Text = "Tous les coups jouables"
        Me.Affichage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailPartie, Me.LettresRestantes})
        Me.Affichage.Name = "Affichage"
        Me.Affichage.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.Affichage.Size = New System.Drawing.Size(70, 20)
        Me.Affichage.Text = "Affichage"
        Me.DetailPartie.Image = CType(resources.GetObject("DetailPartie.Image"), System.Drawing.Image)
        Me.DetailPartie.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DetailPartie.Name = "DetailPartie"
        Me.DetailPartie.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DetailPartie.Size = New System.Drawing.Size(229, 34)
        Me.DetailPartie.Text = "Détail de la partie"
        Me.LettresRestantes.Image = CType(resources.GetObject("LettresRestantes.Image"), System.Drawing.Image)
        Me.LettresRestantes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LettresRestantes.Name = "LettresRestantes"
        Me.LettresRestantes.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LettresRestantes.Size = New System.Drawing.Size(229, 34)
        Me.LettresRestantes.Text = "Lettres restantes"
        Me.commander.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.versioncomplete, Me.remain1, Me.contact})
        Me.commander.Name = "commander"
        Me.commander.Size = New System.Drawing.Size(86, 20)
        Me.commander.Text = "Commander"
        Me.versioncomplete.Image = CType(resources.GetObject("versioncomplete.Image"), System.Drawing.Image)
        Me.versioncomplete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.versioncomplete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.versioncomplete.Name = "versioncomplete"
        Me.versioncomplete.Size = New System.Drawing.Size(193, 36)
        Me.versioncomplete.Text = "Version Complète"
        Me.remain1.Image = CType(resources.GetObject("remain1.Image"), System.Drawing.Image)
        Me.remain1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.remain1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.remain1.Name = "remain1"
        Me.remain1.Size = New System.Drawing.Size(192, 34)
        Me.remain1.Text = "Déverrouillage"
        Me.contact.Image = CType(resources.GetObject("contact.Image"), System.Drawing.Image)
    End Sub
End Class
