Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算参考_EIQFrom))
        '
        'Frバラ出荷表示単位Tb
        '
        Me.Frバラ出荷表示単位Tb.Location = New System.Drawing.Point(723, 59)
        Me.Frバラ出荷表示単位Tb.Name = "Frバラ出荷表示単位Tb"
        Me.Frバラ出荷表示単位Tb.Size = New System.Drawing.Size(100, 19)
        Me.Frバラ出荷表示単位Tb.TabIndex = 4
        '
        'Frケース出荷表示単位Tb
        '
        Me.Frケース出荷表示単位Tb.Location = New System.Drawing.Point(288, 59)
        Me.Frケース出荷表示単位Tb.Name = "Frケース出荷表示単位Tb"
        Me.Frケース出荷表示単位Tb.Size = New System.Drawing.Size(100, 19)
        Me.Frケース出荷表示単位Tb.TabIndex = 4
        '
        'Fr出荷日Tb
        '
        Me.Fr出荷日Tb.Location = New System.Drawing.Point(181, 39)
        Me.Fr出荷日Tb.Name = "Fr出荷日Tb"
        Me.Fr出荷日Tb.Size = New System.Drawing.Size(100, 19)
        Me.Fr出荷日Tb.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(96, 8)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(208, 13)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "EIQ条件抽出の計算とリンクしてます"
        '
        'Fr電動棚2Tb
        '
        Me.Fr電動棚2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚2Tb.Location = New System.Drawing.Point(747, 118)
        Me.Fr電動棚2Tb.Name = "Fr電動棚2Tb"
        Me.Fr電動棚2Tb.ReadOnly = True
        Me.Fr電動棚2Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚2Tb.TabIndex = 1
        Me.Fr電動棚2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frフロー棚Tb
        '
        Me.Frフロー棚Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frフロー棚Tb.Location = New System.Drawing.Point(722, 230)
        Me.Frフロー棚Tb.Name = "Frフロー棚Tb"
        Me.Frフロー棚Tb.ReadOnly = True
        Me.Frフロー棚Tb.Size = New System.Drawing.Size(61, 19)
        Me.Frフロー棚Tb.TabIndex = 1
        Me.Frフロー棚Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frケース自動倉庫2Tb
        '
        Me.Frケース自動倉庫2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frケース自動倉庫2Tb.Location = New System.Drawing.Point(548, 230)
        Me.Frケース自動倉庫2Tb.Name = "Frケース自動倉庫2Tb"
        Me.Frケース自動倉庫2Tb.ReadOnly = True
        Me.Frケース自動倉庫2Tb.Size = New System.Drawing.Size(61, 19)
        Me.Frケース自動倉庫2Tb.TabIndex = 1
        Me.Frケース自動倉庫2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Frケース自動倉庫1Tb
        '
        Me.Frケース自動倉庫1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frケース自動倉庫1Tb.Location = New System.Drawing.Point(403, 230)
        Me.Frケース自動倉庫1Tb.Name = "Frケース自動倉庫1Tb"
        Me.Frケース自動倉庫1Tb.ReadOnly = True
        Me.Frケース自動倉庫1Tb.Size = New System.Drawing.Size(61, 19)
        Me.Frケース自動倉庫1Tb.TabIndex = 1
        Me.Frケース自動倉庫1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕分機完結発送先Tb
        '
        Me.仕分機完結発送先Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕分機完結発送先Tb.Location = New System.Drawing.Point(747, 420)
        Me.仕分機完結発送先Tb.Name = "仕分機完結発送先Tb"
        Me.仕分機完結発送先Tb.ReadOnly = True
        Me.仕分機完結発送先Tb.Size = New System.Drawing.Size(61, 19)
        Me.仕分機完結発送先Tb.TabIndex = 1
        Me.仕分機完結発送先Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フロー棚発送先2Tb
        '
        Me.フロー棚発送先2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.フロー棚発送先2Tb.Location = New System.Drawing.Point(725, 320)
        Me.フロー棚発送先2Tb.Name = "フロー棚発送先2Tb"
        Me.フロー棚発送先2Tb.ReadOnly = True
        Me.フロー棚発送先2Tb.Size = New System.Drawing.Size(61, 19)
        Me.フロー棚発送先2Tb.TabIndex = 1
        Me.フロー棚発送先2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷発送先計Tb
        '
        Me.バラ出荷発送先計Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.バラ出荷発送先計Tb.Location = New System.Drawing.Point(709, 481)
        Me.バラ出荷発送先計Tb.Name = "バラ出荷発送先計Tb"
        Me.バラ出荷発送先計Tb.ReadOnly = True
        Me.バラ出荷発送先計Tb.Size = New System.Drawing.Size(61, 19)
        Me.バラ出荷発送先計Tb.TabIndex = 1
        Me.バラ出荷発送先計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(475, 320)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(61, 19)
        Me.TextBox10.TabIndex = 1
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷発送先計Tb
        '
        Me.ケース出荷発送先計Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース出荷発送先計Tb.Location = New System.Drawing.Point(274, 481)
        Me.ケース出荷発送先計Tb.Name = "ケース出荷発送先計Tb"
        Me.ケース出荷発送先計Tb.ReadOnly = True
        Me.ケース出荷発送先計Tb.Size = New System.Drawing.Size(61, 19)
        Me.ケース出荷発送先計Tb.TabIndex = 1
        Me.ケース出荷発送先計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(197, 408)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(61, 19)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース自動倉庫完結発送先1Tb
        '
        Me.ケース自動倉庫完結発送先1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース自動倉庫完結発送先1Tb.Location = New System.Drawing.Point(475, 421)
        Me.ケース自動倉庫完結発送先1Tb.Name = "ケース自動倉庫完結発送先1Tb"
        Me.ケース自動倉庫完結発送先1Tb.ReadOnly = True
        Me.ケース自動倉庫完結発送先1Tb.Size = New System.Drawing.Size(61, 19)
        Me.ケース自動倉庫完結発送先1Tb.TabIndex = 1
        Me.ケース自動倉庫完結発送先1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フロー棚発送先Tb
        '
        Me.フロー棚発送先Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.フロー棚発送先Tb.Location = New System.Drawing.Point(762, 288)
        Me.フロー棚発送先Tb.Name = "フロー棚発送先Tb"
        Me.フロー棚発送先Tb.ReadOnly = True
        Me.フロー棚発送先Tb.Size = New System.Drawing.Size(61, 19)
        Me.フロー棚発送先Tb.TabIndex = 1
        Me.フロー棚発送先Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース自動倉庫フロー棚荷合せ2Tb
        '
        Me.ケース自動倉庫フロー棚荷合せ2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース自動倉庫フロー棚荷合せ2Tb.Location = New System.Drawing.Point(623, 288)
        Me.ケース自動倉庫フロー棚荷合せ2Tb.Name = "ケース自動倉庫フロー棚荷合せ2Tb"
        Me.ケース自動倉庫フロー棚荷合せ2Tb.ReadOnly = True
        Me.ケース自動倉庫フロー棚荷合せ2Tb.Size = New System.Drawing.Size(61, 19)
        Me.ケース自動倉庫フロー棚荷合せ2Tb.TabIndex = 1
        Me.ケース自動倉庫フロー棚荷合せ2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース自動倉庫完結発送先Tb
        '
        Me.ケース自動倉庫完結発送先Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース自動倉庫完結発送先Tb.Location = New System.Drawing.Point(411, 288)
        Me.ケース自動倉庫完結発送先Tb.Name = "ケース自動倉庫完結発送先Tb"
        Me.ケース自動倉庫完結発送先Tb.ReadOnly = True
        Me.ケース自動倉庫完結発送先Tb.Size = New System.Drawing.Size(61, 19)
        Me.ケース自動倉庫完結発送先Tb.TabIndex = 1
        Me.ケース自動倉庫完結発送先Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕分機発送先Tb
        '
        Me.仕分機発送先Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕分機発送先Tb.Location = New System.Drawing.Point(130, 288)
        Me.仕分機発送先Tb.Name = "仕分機発送先Tb"
        Me.仕分機発送先Tb.ReadOnly = True
        Me.仕分機発送先Tb.Size = New System.Drawing.Size(61, 19)
        Me.仕分機発送先Tb.TabIndex = 1
        Me.仕分機発送先Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース自動倉庫仕分機荷合せ1Tb
        '
        Me.ケース自動倉庫仕分機荷合せ1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース自動倉庫仕分機荷合せ1Tb.Location = New System.Drawing.Point(288, 288)
        Me.ケース自動倉庫仕分機荷合せ1Tb.Name = "ケース自動倉庫仕分機荷合せ1Tb"
        Me.ケース自動倉庫仕分機荷合せ1Tb.ReadOnly = True
        Me.ケース自動倉庫仕分機荷合せ1Tb.Size = New System.Drawing.Size(61, 19)
        Me.ケース自動倉庫仕分機荷合せ1Tb.TabIndex = 1
        Me.ケース自動倉庫仕分機荷合せ1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕分機発送先2Tb
        '
        Me.仕分機発送先2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕分機発送先2Tb.Location = New System.Drawing.Point(197, 320)
        Me.仕分機発送先2Tb.Name = "仕分機発送先2Tb"
        Me.仕分機発送先2Tb.ReadOnly = True
        Me.仕分機発送先2Tb.Size = New System.Drawing.Size(61, 19)
        Me.仕分機発送先2Tb.TabIndex = 1
        Me.仕分機発送先2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr仕分機Tb
        '
        Me.Fr仕分機Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr仕分機Tb.Location = New System.Drawing.Point(207, 230)
        Me.Fr仕分機Tb.Name = "Fr仕分機Tb"
        Me.Fr仕分機Tb.ReadOnly = True
        Me.Fr仕分機Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr仕分機Tb.TabIndex = 1
        Me.Fr仕分機Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr電動棚1Tb
        '
        Me.Fr電動棚1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚1Tb.Location = New System.Drawing.Point(321, 118)
        Me.Fr電動棚1Tb.Name = "Fr電動棚1Tb"
        Me.Fr電動棚1Tb.ReadOnly = True
        Me.Fr電動棚1Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚1Tb.TabIndex = 1
        Me.Fr電動棚1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrPL自動倉庫ケース自動倉庫1Tb
        '
        Me.FrPL自動倉庫ケース自動倉庫1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrPL自動倉庫ケース自動倉庫1Tb.Location = New System.Drawing.Point(303, 184)
        Me.FrPL自動倉庫ケース自動倉庫1Tb.Name = "FrPL自動倉庫ケース自動倉庫1Tb"
        Me.FrPL自動倉庫ケース自動倉庫1Tb.ReadOnly = True
        Me.FrPL自動倉庫ケース自動倉庫1Tb.Size = New System.Drawing.Size(61, 19)
        Me.FrPL自動倉庫ケース自動倉庫1Tb.TabIndex = 1
        Me.FrPL自動倉庫ケース自動倉庫1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr電動棚1ケース自動倉庫1Tb
        '
        Me.Fr電動棚1ケース自動倉庫1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚1ケース自動倉庫1Tb.Location = New System.Drawing.Point(373, 184)
        Me.Fr電動棚1ケース自動倉庫1Tb.Name = "Fr電動棚1ケース自動倉庫1Tb"
        Me.Fr電動棚1ケース自動倉庫1Tb.ReadOnly = True
        Me.Fr電動棚1ケース自動倉庫1Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚1ケース自動倉庫1Tb.TabIndex = 1
        Me.Fr電動棚1ケース自動倉庫1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrPL自動倉庫Tb
        '
        Me.FrPL自動倉庫Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrPL自動倉庫Tb.Location = New System.Drawing.Point(163, 118)
        Me.FrPL自動倉庫Tb.Name = "FrPL自動倉庫Tb"
        Me.FrPL自動倉庫Tb.ReadOnly = True
        Me.FrPL自動倉庫Tb.Size = New System.Drawing.Size(61, 19)
        Me.FrPL自動倉庫Tb.TabIndex = 1
        Me.FrPL自動倉庫Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr電動棚2フロー棚Tb
        '
        Me.Fr電動棚2フロー棚Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚2フロー棚Tb.Location = New System.Drawing.Point(741, 184)
        Me.Fr電動棚2フロー棚Tb.Name = "Fr電動棚2フロー棚Tb"
        Me.Fr電動棚2フロー棚Tb.ReadOnly = True
        Me.Fr電動棚2フロー棚Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚2フロー棚Tb.TabIndex = 1
        Me.Fr電動棚2フロー棚Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr固定棚1ケース自動倉庫1Tb
        '
        Me.Fr固定棚1ケース自動倉庫1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr固定棚1ケース自動倉庫1Tb.Location = New System.Drawing.Point(422, 166)
        Me.Fr固定棚1ケース自動倉庫1Tb.Name = "Fr固定棚1ケース自動倉庫1Tb"
        Me.Fr固定棚1ケース自動倉庫1Tb.ReadOnly = True
        Me.Fr固定棚1ケース自動倉庫1Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr固定棚1ケース自動倉庫1Tb.TabIndex = 1
        Me.Fr固定棚1ケース自動倉庫1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr固定棚2ケース自動倉庫2Tb
        '
        Me.Fr固定棚2ケース自動倉庫2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr固定棚2ケース自動倉庫2Tb.Location = New System.Drawing.Point(523, 185)
        Me.Fr固定棚2ケース自動倉庫2Tb.Name = "Fr固定棚2ケース自動倉庫2Tb"
        Me.Fr固定棚2ケース自動倉庫2Tb.ReadOnly = True
        Me.Fr固定棚2ケース自動倉庫2Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr固定棚2ケース自動倉庫2Tb.TabIndex = 1
        Me.Fr固定棚2ケース自動倉庫2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr電動棚2ケース自動倉庫2Tb
        '
        Me.Fr電動棚2ケース自動倉庫2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚2ケース自動倉庫2Tb.Location = New System.Drawing.Point(642, 165)
        Me.Fr電動棚2ケース自動倉庫2Tb.Name = "Fr電動棚2ケース自動倉庫2Tb"
        Me.Fr電動棚2ケース自動倉庫2Tb.ReadOnly = True
        Me.Fr電動棚2ケース自動倉庫2Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚2ケース自動倉庫2Tb.TabIndex = 1
        Me.Fr電動棚2ケース自動倉庫2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrPL固定棚1Tb
        '
        Me.FrPL固定棚1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrPL固定棚1Tb.Location = New System.Drawing.Point(471, 118)
        Me.FrPL固定棚1Tb.Name = "FrPL固定棚1Tb"
        Me.FrPL固定棚1Tb.ReadOnly = True
        Me.FrPL固定棚1Tb.Size = New System.Drawing.Size(61, 19)
        Me.FrPL固定棚1Tb.TabIndex = 1
        Me.FrPL固定棚1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrPl固定棚2Tb
        '
        Me.FrPl固定棚2Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrPl固定棚2Tb.Location = New System.Drawing.Point(610, 118)
        Me.FrPl固定棚2Tb.Name = "FrPl固定棚2Tb"
        Me.FrPl固定棚2Tb.ReadOnly = True
        Me.FrPl固定棚2Tb.Size = New System.Drawing.Size(61, 19)
        Me.FrPl固定棚2Tb.TabIndex = 1
        Me.FrPl固定棚2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fr電動棚1仕分機Tb
        '
        Me.Fr電動棚1仕分機Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Fr電動棚1仕分機Tb.Location = New System.Drawing.Point(220, 184)
        Me.Fr電動棚1仕分機Tb.Name = "Fr電動棚1仕分機Tb"
        Me.Fr電動棚1仕分機Tb.ReadOnly = True
        Me.Fr電動棚1仕分機Tb.Size = New System.Drawing.Size(61, 19)
        Me.Fr電動棚1仕分機Tb.TabIndex = 1
        Me.Fr電動棚1仕分機Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrPL自動倉庫仕分機Tb
        '
        Me.FrPL自動倉庫仕分機Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FrPL自動倉庫仕分機Tb.Location = New System.Drawing.Point(149, 184)
        Me.FrPL自動倉庫仕分機Tb.Name = "FrPL自動倉庫仕分機Tb"
        Me.FrPL自動倉庫仕分機Tb.ReadOnly = True
        Me.FrPL自動倉庫仕分機Tb.Size = New System.Drawing.Size(61, 19)
        Me.FrPL自動倉庫仕分機Tb.TabIndex = 1
        Me.FrPL自動倉庫仕分機Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(930, 494)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'EIQデータ確認Tp
        '
        Me.EIQデータ確認Tp.Controls.Add(Me.EIQデータ確認_テーブル名L)
        Me.EIQデータ確認Tp.Controls.Add(Me.EIQデータ確認_表示Bt)
        Me.EIQデータ確認Tp.Controls.Add(Me.テーブル名選択G)
        Me.EIQデータ確認Tp.Controls.Add(Me.EIQデータ確認Dgv)
        Me.EIQデータ確認Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQデータ確認Tp.Name = "EIQデータ確認Tp"
        Me.EIQデータ確認Tp.Size = New System.Drawing.Size(1951, 981)
        Me.EIQデータ確認Tp.TabIndex = 8
        Me.EIQデータ確認Tp.Text = "データ確認"
        Me.EIQデータ確認Tp.UseVisualStyleBackColor = True
        '
        'EIQデータ確認_テーブル名L
        '
        Me.EIQデータ確認_テーブル名L.AutoSize = True
        Me.EIQデータ確認_テーブル名L.Location = New System.Drawing.Point(30, 186)
        Me.EIQデータ確認_テーブル名L.Name = "EIQデータ確認_テーブル名L"
        Me.EIQデータ確認_テーブル名L.Size = New System.Drawing.Size(55, 12)
        Me.EIQデータ確認_テーブル名L.TabIndex = 3
        Me.EIQデータ確認_テーブル名L.Text = "テーブル名"
        '
        'EIQデータ確認_表示Bt
        '
        Me.EIQデータ確認_表示Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQデータ確認_表示Bt.Location = New System.Drawing.Point(824, 34)
        Me.EIQデータ確認_表示Bt.Name = "EIQデータ確認_表示Bt"
        Me.EIQデータ確認_表示Bt.Size = New System.Drawing.Size(111, 23)
        Me.EIQデータ確認_表示Bt.TabIndex = 2
        Me.EIQデータ確認_表示Bt.Text = "表示"
        Me.EIQデータ確認_表示Bt.UseVisualStyleBackColor = False
        '
        'テーブル名選択G
        '
        Me.テーブル名選択G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.テーブル名選択G.Controls.Add(Me.RadioButton1)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton22)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton16)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton21)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton15)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton10)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton5)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton20)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton14)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton9)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton4)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton19)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton13)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton8)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton3)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton18)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton12)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton7)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton2)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton17)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton11)
        Me.テーブル名選択G.Controls.Add(Me.RadioButton6)
        Me.テーブル名選択G.Location = New System.Drawing.Point(25, 18)
        Me.テーブル名選択G.Name = "テーブル名選択G"
        Me.テーブル名選択G.Size = New System.Drawing.Size(784, 159)
        Me.テーブル名選択G.TabIndex = 1
        Me.テーブル名選択G.TabStop = False
        Me.テーブル名選択G.Text = "テーブル名選択"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(79, 16)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "My_DATA1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(554, 128)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(183, 16)
        Me.RadioButton22.TabIndex = 22
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "T550_EIQm_バラ出荷の重量換算"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(352, 128)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(193, 16)
        Me.RadioButton16.TabIndex = 16
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "T550_EIQm_ケース出荷の重量換算"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(554, 106)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(183, 16)
        Me.RadioButton21.TabIndex = 21
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "T550_EIQm_バラ出荷の容積換算"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(352, 106)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(193, 16)
        Me.RadioButton15.TabIndex = 15
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "T550_EIQm_ケース出荷の容積換算"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(175, 107)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(150, 16)
        Me.RadioButton10.TabIndex = 10
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "T420_Iランク集計_バラ出荷"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(7, 107)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "T330_日別出荷単位別集計"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(554, 84)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(172, 16)
        Me.RadioButton20.TabIndex = 20
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "T550_EIQm_バラ出荷のPL換算"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(352, 84)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(182, 16)
        Me.RadioButton14.TabIndex = 14
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "T550_EIQm_ケース出荷のPL換算"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(175, 85)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(154, 16)
        Me.RadioButton9.TabIndex = 9
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "T420_Eランク集計_バラ出荷"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(7, 85)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(100, 16)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "T230_日別集計"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(554, 62)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(187, 16)
        Me.RadioButton19.TabIndex = 19
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "T550_EIQm_バラ出荷のケース換算"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(352, 62)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(185, 16)
        Me.RadioButton13.TabIndex = 13
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "T550_EIQm_ケース出荷のケース数"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(175, 63)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(160, 16)
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "T410_Iランク集計_ケース出荷"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(7, 63)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(112, 16)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "T130_全出荷集計"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(554, 40)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton18.TabIndex = 18
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "T550_EIQm_バラ出荷のバラ数"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(352, 40)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(187, 16)
        Me.RadioButton12.TabIndex = 12
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "T550_EIQm_ケース出荷のバラ換算"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(175, 41)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(164, 16)
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "T410_Eランク集計_ケース出荷"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(7, 41)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "T000_出荷データ"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(554, 18)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(159, 16)
        Me.RadioButton17.TabIndex = 17
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "T550_EIQm_バラ出荷の行数"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(352, 18)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(169, 16)
        Me.RadioButton11.TabIndex = 11
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "T550_EIQm_ケース出荷の行数"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(175, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(122, 16)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "T400_EIQ加工データ"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'EIQデータ確認Dgv
        '
        Me.EIQデータ確認Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQデータ確認Dgv.Location = New System.Drawing.Point(25, 201)
        Me.EIQデータ確認Dgv.Name = "EIQデータ確認Dgv"
        Me.EIQデータ確認Dgv.RowHeadersWidth = 62
        Me.EIQデータ確認Dgv.RowTemplate.Height = 21
        Me.EIQデータ確認Dgv.Size = New System.Drawing.Size(775, 379)
        Me.EIQデータ確認Dgv.TabIndex = 0
        '
        '作業TgvTp
        '
        Me.作業TgvTp.Controls.Add(Me.作業テーブル名Tb)
        Me.作業TgvTp.Controls.Add(Me.Label2)
        Me.作業TgvTp.Controls.Add(Me.作業Dgv)
        Me.作業TgvTp.Location = New System.Drawing.Point(4, 22)
        Me.作業TgvTp.Margin = New System.Windows.Forms.Padding(2)
        Me.作業TgvTp.Name = "作業TgvTp"
        Me.作業TgvTp.Padding = New System.Windows.Forms.Padding(2)
        Me.作業TgvTp.Size = New System.Drawing.Size(1951, 981)
        Me.作業TgvTp.TabIndex = 1
        Me.作業TgvTp.Text = "作業Dgv"
        Me.作業TgvTp.UseVisualStyleBackColor = True
        '
        '作業テーブル名Tb
        '
        Me.作業テーブル名Tb.Location = New System.Drawing.Point(25, 27)
        Me.作業テーブル名Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.作業テーブル名Tb.Name = "作業テーブル名Tb"
        Me.作業テーブル名Tb.Size = New System.Drawing.Size(279, 19)
        Me.作業テーブル名Tb.TabIndex = 2
        Me.作業テーブル名Tb.Text = "作業テーブル名："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(769, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "作業Dgv"
        '
        '作業Dgv
        '
        Me.作業Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv.Location = New System.Drawing.Point(43, 53)
        Me.作業Dgv.Margin = New System.Windows.Forms.Padding(2)
        Me.作業Dgv.Name = "作業Dgv"
        Me.作業Dgv.RowHeadersWidth = 62
        Me.作業Dgv.RowTemplate.Height = 27
        Me.作業Dgv.Size = New System.Drawing.Size(818, 527)
        Me.作業Dgv.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(253, 22)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        '
        '条件抽出_I順位全選択Rb
        '
        Me.条件抽出_I順位全選択Rb.AutoSize = True
        Me.条件抽出_I順位全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_I順位全選択Rb.Name = "条件抽出_I順位全選択Rb"
        Me.条件抽出_I順位全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_I順位全選択Rb.TabIndex = 1
        Me.条件抽出_I順位全選択Rb.Text = "全選択"
        Me.条件抽出_I順位全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_I順位スタートTb
        '
        Me.条件抽出_I順位スタートTb.Location = New System.Drawing.Point(69, 18)
        Me.条件抽出_I順位スタートTb.Name = "条件抽出_I順位スタートTb"
        Me.条件抽出_I順位スタートTb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_I順位スタートTb.TabIndex = 3
        Me.条件抽出_I順位スタートTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷I_MaxTb
        '
        Me.ケース出荷I_MaxTb.Location = New System.Drawing.Point(144, 44)
        Me.ケース出荷I_MaxTb.Name = "ケース出荷I_MaxTb"
        Me.ケース出荷I_MaxTb.ReadOnly = True
        Me.ケース出荷I_MaxTb.Size = New System.Drawing.Size(55, 19)
        Me.ケース出荷I_MaxTb.TabIndex = 3
        Me.ケース出荷I_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '条件抽出_I順位エンドTb
        '
        Me.条件抽出_I順位エンドTb.Location = New System.Drawing.Point(143, 18)
        Me.条件抽出_I順位エンドTb.Name = "条件抽出_I順位エンドTb"
        Me.条件抽出_I順位エンドTb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_I順位エンドTb.TabIndex = 3
        Me.条件抽出_I順位エンドTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷I_MaxTb
        '
        Me.バラ出荷I_MaxTb.Location = New System.Drawing.Point(144, 66)
        Me.バラ出荷I_MaxTb.Name = "バラ出荷I_MaxTb"
        Me.バラ出荷I_MaxTb.ReadOnly = True
        Me.バラ出荷I_MaxTb.Size = New System.Drawing.Size(55, 19)
        Me.バラ出荷I_MaxTb.TabIndex = 3
        Me.バラ出荷I_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(47, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(91, 12)
        Me.Label48.TabIndex = 5
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(125, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 4
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(47, 68)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 12)
        Me.Label54.TabIndex = 5
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(30, 22)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        '
        'ケース出荷E_MaxTb
        '
        Me.ケース出荷E_MaxTb.Location = New System.Drawing.Point(146, 44)
        Me.ケース出荷E_MaxTb.Name = "ケース出荷E_MaxTb"
        Me.ケース出荷E_MaxTb.ReadOnly = True
        Me.ケース出荷E_MaxTb.Size = New System.Drawing.Size(55, 19)
        Me.ケース出荷E_MaxTb.TabIndex = 3
        Me.ケース出荷E_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷E_MaxTb
        '
        Me.バラ出荷E_MaxTb.Location = New System.Drawing.Point(146, 66)
        Me.バラ出荷E_MaxTb.Name = "バラ出荷E_MaxTb"
        Me.バラ出荷E_MaxTb.ReadOnly = True
        Me.バラ出荷E_MaxTb.Size = New System.Drawing.Size(55, 19)
        Me.バラ出荷E_MaxTb.TabIndex = 3
        Me.バラ出荷E_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(48, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 12)
        Me.Label46.TabIndex = 5
        '
        '条件抽出_E順位全選択Rb
        '
        Me.条件抽出_E順位全選択Rb.AutoSize = True
        Me.条件抽出_E順位全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_E順位全選択Rb.Name = "条件抽出_E順位全選択Rb"
        Me.条件抽出_E順位全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_E順位全選択Rb.TabIndex = 1
        Me.条件抽出_E順位全選択Rb.Text = "全選択"
        Me.条件抽出_E順位全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_E順位スタートTb
        '
        Me.条件抽出_E順位スタートTb.Location = New System.Drawing.Point(71, 17)
        Me.条件抽出_E順位スタートTb.Name = "条件抽出_E順位スタートTb"
        Me.条件抽出_E順位スタートTb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_E順位スタートTb.TabIndex = 3
        Me.条件抽出_E順位スタートTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(48, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 12)
        Me.Label35.TabIndex = 5
        '
        '条件抽出_E順位エンドTb
        '
        Me.条件抽出_E順位エンドTb.Location = New System.Drawing.Point(145, 17)
        Me.条件抽出_E順位エンドTb.Name = "条件抽出_E順位エンドTb"
        Me.条件抽出_E順位エンドTb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_E順位エンドTb.TabIndex = 3
        Me.条件抽出_E順位エンドTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(127, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 12)
        Me.Label49.TabIndex = 4
        '
        '指定なしRb
        '
        Me.指定なしRb.AutoSize = True
        Me.指定なしRb.Checked = True
        Me.指定なしRb.Location = New System.Drawing.Point(6, 68)
        Me.指定なしRb.Name = "指定なしRb"
        Me.指定なしRb.Size = New System.Drawing.Size(66, 16)
        Me.指定なしRb.TabIndex = 1
        Me.指定なしRb.TabStop = True
        Me.指定なしRb.Text = "指定なし"
        Me.指定なしRb.UseVisualStyleBackColor = True
        '
        '発送先Rb
        '
        Me.発送先Rb.AutoSize = True
        Me.発送先Rb.Location = New System.Drawing.Point(8, 22)
        Me.発送先Rb.Name = "発送先Rb"
        Me.発送先Rb.Size = New System.Drawing.Size(59, 16)
        Me.発送先Rb.TabIndex = 2
        Me.発送先Rb.Text = "発送先"
        Me.発送先Rb.UseVisualStyleBackColor = True
        '
        'アイテムBt
        '
        Me.アイテムBt.AutoSize = True
        Me.アイテムBt.Location = New System.Drawing.Point(7, 44)
        Me.アイテムBt.Name = "アイテムBt"
        Me.アイテムBt.Size = New System.Drawing.Size(60, 16)
        Me.アイテムBt.TabIndex = 2
        Me.アイテムBt.Text = "アイテム"
        Me.アイテムBt.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(103, 92)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(175, 20)
        Me.ComboBox1.TabIndex = 3
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 95)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(89, 12)
        Me.Label57.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(103, 22)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(175, 19)
        Me.TextBox6.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(103, 47)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(175, 19)
        Me.TextBox7.TabIndex = 5
        '
        'Tera計算参考_EIQFrom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1168, 679)
        Me.Controls.Add(Me.EIQTc)
        Me.Name = "Tera計算参考_EIQFrom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算参考_EIQ"
        Me.EIQTc.ResumeLayout(False)
        Me.Tera計算_データ作成Tp.ResumeLayout(False)
        Me.EIQデータ作成Tc.ResumeLayout(False)
        Me.EIQ開始画面Tp.ResumeLayout(False)
        Me.EIQ開始画面Tp.PerformLayout()
        CType(Me.T670_EIQ散布図ランクDataDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EIQ_全集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.EIQ説明Tp.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算_EIQ曲線図Tp.ResumeLayout(False)
        Me.EIQ曲線Tc.ResumeLayout(False)
        Me.EIQ曲線_表示Tp.ResumeLayout(False)
        Me.EIQ曲線_表示Tp.PerformLayout()
        CType(Me.EIQ曲線Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EIQ曲線_DATA表Tp.ResumeLayout(False)
        Me.EIQ曲線_DATA表Tp.PerformLayout()
        CType(Me.TEIQ曲線_出荷先Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEIQ曲線_アイテムDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算_EIQ散布図Tp.ResumeLayout(False)
        Me.Tera計算_EIQ散布図Tp.PerformLayout()
        Me.EIQ散布図Tc.ResumeLayout(False)
        Me.EIQ散布図Tp.ResumeLayout(False)
        Me.EIQ散布図Tp.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.散布図Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EIQランクデータTp.ResumeLayout(False)
        Me.EIQランクデータTp.PerformLayout()
        CType(Me.EIQ散布図ランクDataDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T420_Iランク集計_バラ出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T410_Iランク集計_ケース出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T420_Eランク集計_バラ出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T410_Eランク集計_ケース出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算_EIQ表Tp.ResumeLayout(False)
        Me.Tera計算_EIQ表Tp.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.EIQ表Tc.ResumeLayout(False)
        Me.EIQ表1Tp.ResumeLayout(False)
        Me.EIQ表1Tp.PerformLayout()
        CType(Me.EIQ表1Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EIQ表2Tp.ResumeLayout(False)
        Me.EIQ表2Tp.PerformLayout()
        Me.Tera計算_EiQマトリクスTp.ResumeLayout(False)
        Me.Tera計算_EiQマトリクスTp.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.EIQマトリクス表Tp.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EIQマトリクス_EIQM表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.EIQマトリクス_I集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EIQマトリクス_E集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算_EIQ条件抽出Tp.ResumeLayout(False)
        Me.Tera計算_EIQ条件抽出Tp.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.抽出_EIQマトリクス表Tp.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.抽出EIQマトリクス表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.抽出_従来計算表Tp.ResumeLayout(False)
        Me.抽出_従来計算表Tp.PerformLayout()
        CType(Me.抽出_従来計算アイテムDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.抽出_従来計算出荷先Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.条件抽出_発送時間G.ResumeLayout(False)
        Me.条件抽出_発送時間G.PerformLayout()
        CType(Me.条件抽出_出荷時間1Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.条件抽出_出荷先ルートG.ResumeLayout(False)
        Me.条件抽出_出荷先ルートG.PerformLayout()
        CType(Me.条件抽出_出荷ルートDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.条件抽出_出荷区分G.ResumeLayout(False)
        Me.条件抽出_出荷区分G.PerformLayout()
        CType(Me.条件抽出_出荷区分Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.条件抽出_アイテム区分G.ResumeLayout(False)
        Me.条件抽出_アイテム区分G.PerformLayout()
        CType(Me.条件抽出_アイテム区分Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EiQマトリクス表の使用例Tp.ResumeLayout(False)
        Me.EiQマトリクス表の使用例Tp.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.設備機器割付Tp.ResumeLayout(False)
        Me.設備機器割付Tp.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Sバラ出荷出荷設備Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sバラ出荷保管Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sケース出荷出荷設備Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sケース出荷保管Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備機器割付表示Tp.ResumeLayout(False)
        Me.設備機器割付表示Tp.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.T機器設備集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T機器設備Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備割付計算Tp.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.EIQマトリクス_バラEIQM表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.EIQマトリクス_ケースEIQM表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.フロー図作成Tp.ResumeLayout(False)
        Me.フロー図作成Tp.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EIQデータ確認Tp.ResumeLayout(False)
        Me.EIQデータ確認Tp.PerformLayout()
        Me.テーブル名選択G.ResumeLayout(False)
        Me.テーブル名選択G.PerformLayout()
        CType(Me.EIQデータ確認Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業TgvTp.ResumeLayout(False)
        Me.作業TgvTp.PerformLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
