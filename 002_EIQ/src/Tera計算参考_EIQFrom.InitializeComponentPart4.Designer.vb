Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.S仕分機Rb.Location = New System.Drawing.Point(33, 36)
        Me.S仕分機Rb.Name = "S仕分機Rb"
        Me.S仕分機Rb.Size = New System.Drawing.Size(59, 16)
        Me.S仕分機Rb.TabIndex = 1
        Me.S仕分機Rb.TabStop = True
        Me.S仕分機Rb.Text = "仕分機"
        Me.S仕分機Rb.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.SPL固定棚1Rb)
        Me.GroupBox13.Controls.Add(Me.S電動棚1Rb)
        Me.GroupBox13.Controls.Add(Me.SPL自動倉庫Rb)
        Me.GroupBox13.Location = New System.Drawing.Point(675, 49)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(200, 125)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        '
        'SPL固定棚1Rb
        '
        Me.SPL固定棚1Rb.AutoSize = True
        Me.SPL固定棚1Rb.Location = New System.Drawing.Point(33, 91)
        Me.SPL固定棚1Rb.Name = "SPL固定棚1Rb"
        Me.SPL固定棚1Rb.Size = New System.Drawing.Size(78, 16)
        Me.SPL固定棚1Rb.TabIndex = 1
        Me.SPL固定棚1Rb.Text = "PL固定棚1"
        Me.SPL固定棚1Rb.UseVisualStyleBackColor = True
        '
        'S電動棚1Rb
        '
        Me.S電動棚1Rb.AutoSize = True
        Me.S電動棚1Rb.Location = New System.Drawing.Point(33, 60)
        Me.S電動棚1Rb.Name = "S電動棚1Rb"
        Me.S電動棚1Rb.Size = New System.Drawing.Size(65, 16)
        Me.S電動棚1Rb.TabIndex = 1
        Me.S電動棚1Rb.Text = "電動棚1"
        Me.S電動棚1Rb.UseVisualStyleBackColor = True
        '
        'SPL自動倉庫Rb
        '
        Me.SPL自動倉庫Rb.AutoSize = True
        Me.SPL自動倉庫Rb.Checked = True
        Me.SPL自動倉庫Rb.Location = New System.Drawing.Point(33, 27)
        Me.SPL自動倉庫Rb.Name = "SPL自動倉庫Rb"
        Me.SPL自動倉庫Rb.Size = New System.Drawing.Size(84, 16)
        Me.SPL自動倉庫Rb.TabIndex = 1
        Me.SPL自動倉庫Rb.TabStop = True
        Me.SPL自動倉庫Rb.Text = "PL自動倉庫"
        Me.SPL自動倉庫Rb.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(38, 7)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(283, 12)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "チェックボックスにチエックを入れ、変更したいセルをチェックする"
        '
        'S入出庫量計算開Bt
        '
        Me.S入出庫量計算開Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.S入出庫量計算開Bt.Location = New System.Drawing.Point(650, 7)
        Me.S入出庫量計算開Bt.Name = "S入出庫量計算開Bt"
        Me.S入出庫量計算開Bt.Size = New System.Drawing.Size(115, 23)
        Me.S入出庫量計算開Bt.TabIndex = 1
        Me.S入出庫量計算開Bt.Text = "入出庫量計算開始"
        Me.S入出庫量計算開Bt.UseVisualStyleBackColor = False
        '
        'S機器設備Excel書込Bt
        '
        Me.S機器設備Excel書込Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.S機器設備Excel書込Bt.Location = New System.Drawing.Point(509, 7)
        Me.S機器設備Excel書込Bt.Name = "S機器設備Excel書込Bt"
        Me.S機器設備Excel書込Bt.Size = New System.Drawing.Size(115, 23)
        Me.S機器設備Excel書込Bt.TabIndex = 1
        Me.S機器設備Excel書込Bt.Text = "Excelへ保存"
        Me.S機器設備Excel書込Bt.UseVisualStyleBackColor = False
        '
        'S機器設備Excel読込Bt
        '
        Me.S機器設備Excel読込Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.S機器設備Excel読込Bt.Location = New System.Drawing.Point(379, 7)
        Me.S機器設備Excel読込Bt.Name = "S機器設備Excel読込Bt"
        Me.S機器設備Excel読込Bt.Size = New System.Drawing.Size(115, 23)
        Me.S機器設備Excel読込Bt.TabIndex = 1
        Me.S機器設備Excel読込Bt.Text = "Excel読込"
        Me.S機器設備Excel読込Bt.UseVisualStyleBackColor = False
        '
        'Sバラ出荷出荷設備Dgv
        '
        Me.Sバラ出荷出荷設備Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sバラ出荷出荷設備Dgv.Location = New System.Drawing.Point(22, 504)
        Me.Sバラ出荷出荷設備Dgv.Name = "Sバラ出荷出荷設備Dgv"
        Me.Sバラ出荷出荷設備Dgv.RowHeadersWidth = 62
        Me.Sバラ出荷出荷設備Dgv.RowTemplate.Height = 21
        Me.Sバラ出荷出荷設備Dgv.Size = New System.Drawing.Size(610, 125)
        Me.Sバラ出荷出荷設備Dgv.TabIndex = 0
        '
        'Sバラ出荷保管Dgv
        '
        Me.Sバラ出荷保管Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sバラ出荷保管Dgv.Location = New System.Drawing.Point(22, 353)
        Me.Sバラ出荷保管Dgv.Name = "Sバラ出荷保管Dgv"
        Me.Sバラ出荷保管Dgv.RowHeadersWidth = 62
        Me.Sバラ出荷保管Dgv.RowTemplate.Height = 21
        Me.Sバラ出荷保管Dgv.Size = New System.Drawing.Size(610, 125)
        Me.Sバラ出荷保管Dgv.TabIndex = 0
        '
        'Sケース出荷出荷設備Dgv
        '
        Me.Sケース出荷出荷設備Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sケース出荷出荷設備Dgv.Location = New System.Drawing.Point(22, 200)
        Me.Sケース出荷出荷設備Dgv.Name = "Sケース出荷出荷設備Dgv"
        Me.Sケース出荷出荷設備Dgv.RowHeadersWidth = 62
        Me.Sケース出荷出荷設備Dgv.RowTemplate.Height = 21
        Me.Sケース出荷出荷設備Dgv.Size = New System.Drawing.Size(610, 125)
        Me.Sケース出荷出荷設備Dgv.TabIndex = 0
        '
        'Sケース出荷保管Dgv
        '
        Me.Sケース出荷保管Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Sケース出荷保管Dgv.Location = New System.Drawing.Point(22, 49)
        Me.Sケース出荷保管Dgv.Name = "Sケース出荷保管Dgv"
        Me.Sケース出荷保管Dgv.RowHeadersWidth = 62
        Me.Sケース出荷保管Dgv.RowTemplate.Height = 21
        Me.Sケース出荷保管Dgv.Size = New System.Drawing.Size(610, 125)
        Me.Sケース出荷保管Dgv.TabIndex = 0
        '
        '設備機器割付表示Tp
        '
        Me.設備機器割付表示Tp.Controls.Add(Me.T機器設備集計Bt)
        Me.設備機器割付表示Tp.Controls.Add(Me.T機器設備表示Bt)
        Me.設備機器割付表示Tp.Controls.Add(Me.GroupBox22)
        Me.設備機器割付表示Tp.Controls.Add(Me.GroupBox19)
        Me.設備機器割付表示Tp.Controls.Add(Me.Label83)
        Me.設備機器割付表示Tp.Controls.Add(Me.Label81)
        Me.設備機器割付表示Tp.Controls.Add(Me.T機器設備集計Dgv)
        Me.設備機器割付表示Tp.Controls.Add(Me.T機器設備Dgv)
        Me.設備機器割付表示Tp.Location = New System.Drawing.Point(4, 22)
        Me.設備機器割付表示Tp.Name = "設備機器割付表示Tp"
        Me.設備機器割付表示Tp.Size = New System.Drawing.Size(952, 542)
        Me.設備機器割付表示Tp.TabIndex = 3
        Me.設備機器割付表示Tp.Text = "設備機器割付表示"
        Me.設備機器割付表示Tp.UseVisualStyleBackColor = True
        '
        'T機器設備集計Bt
        '
        Me.T機器設備集計Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T機器設備集計Bt.Location = New System.Drawing.Point(785, 233)
        Me.T機器設備集計Bt.Name = "T機器設備集計Bt"
        Me.T機器設備集計Bt.Size = New System.Drawing.Size(143, 23)
        Me.T機器設備集計Bt.TabIndex = 24
        Me.T機器設備集計Bt.Text = "T機器設備集計(再)"
        Me.T機器設備集計Bt.UseVisualStyleBackColor = False
        '
        'T機器設備表示Bt
        '
        Me.T機器設備表示Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T機器設備表示Bt.Location = New System.Drawing.Point(785, 2)
        Me.T機器設備表示Bt.Name = "T機器設備表示Bt"
        Me.T機器設備表示Bt.Size = New System.Drawing.Size(143, 23)
        Me.T機器設備表示Bt.TabIndex = 23
        Me.T機器設備表示Bt.Text = "T機器設備表示"
        Me.T機器設備表示Bt.UseVisualStyleBackColor = False
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox22.Controls.Add(Me.Label91)
        Me.GroupBox22.Controls.Add(Me.ケースRb)
        Me.GroupBox22.Controls.Add(Me.ケースバラRb)
        Me.GroupBox22.Controls.Add(Me.バラRb)
        Me.GroupBox22.Location = New System.Drawing.Point(22, 206)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(272, 20)
        Me.GroupBox22.TabIndex = 22
        Me.GroupBox22.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(12, 6)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(53, 12)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "出荷単位"
        '
        'ケースRb
        '
        Me.ケースRb.AutoSize = True
        Me.ケースRb.Checked = True
        Me.ケースRb.Location = New System.Drawing.Point(74, 4)
        Me.ケースRb.Name = "ケースRb"
        Me.ケースRb.Size = New System.Drawing.Size(51, 16)
        Me.ケースRb.TabIndex = 11
        Me.ケースRb.TabStop = True
        Me.ケースRb.Text = "ケース"
        Me.ケースRb.UseVisualStyleBackColor = True
        '
        'ケースバラRb
        '
        Me.ケースバラRb.AutoSize = True
        Me.ケースバラRb.Location = New System.Drawing.Point(184, 4)
        Me.ケースバラRb.Name = "ケースバラRb"
        Me.ケースバラRb.Size = New System.Drawing.Size(81, 16)
        Me.ケースバラRb.TabIndex = 11
        Me.ケースバラRb.Text = "ケース＋バラ"
        Me.ケースバラRb.UseVisualStyleBackColor = True
        '
        'バラRb
        '
        Me.バラRb.AutoSize = True
        Me.バラRb.Location = New System.Drawing.Point(134, 4)
        Me.バラRb.Name = "バラRb"
        Me.バラRb.Size = New System.Drawing.Size(41, 16)
        Me.バラRb.TabIndex = 11
        Me.バラRb.Text = "バラ"
        Me.バラRb.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox19.Controls.Add(Me.Label89)
        Me.GroupBox19.Controls.Add(Me.RadioButton30)
        Me.GroupBox19.Controls.Add(Me.RadioButton29)
        Me.GroupBox19.Controls.Add(Me.RadioButton23)
        Me.GroupBox19.Controls.Add(Me.RadioButton24)
        Me.GroupBox19.Controls.Add(Me.RadioButton25)
        Me.GroupBox19.Controls.Add(Me.RadioButton26)
        Me.GroupBox19.Controls.Add(Me.RadioButton27)
        Me.GroupBox19.Controls.Add(Me.RadioButton28)
        Me.GroupBox19.Location = New System.Drawing.Point(321, 206)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(599, 20)
        Me.GroupBox19.TabIndex = 22
        Me.GroupBox19.TabStop = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(5, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(53, 12)
        Me.Label89.TabIndex = 12
        Me.Label89.Text = "表示単位"
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Checked = True
        Me.RadioButton30.Location = New System.Drawing.Point(74, 4)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton30.TabIndex = 11
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "発送先数"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(161, 4)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton29.TabIndex = 11
        Me.RadioButton29.Text = "アイテム数"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(249, 4)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton23.TabIndex = 11
        Me.RadioButton23.Text = "行数"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(312, 4)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(41, 16)
        Me.RadioButton24.TabIndex = 11
        Me.RadioButton24.Text = "バラ"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(369, 4)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton25.TabIndex = 11
        Me.RadioButton25.Text = "ケース"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(436, 4)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(36, 16)
        Me.RadioButton26.TabIndex = 11
        Me.RadioButton26.Text = "PL"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(488, 4)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton27.TabIndex = 11
        Me.RadioButton27.Text = "容積"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(551, 4)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton28.TabIndex = 11
        Me.RadioButton28.Text = "重量"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(20, 243)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(84, 12)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "T機器設備集計"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(20, 14)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(158, 12)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "設備機器の割付 （T機器設備）"
        '
        'T機器設備集計Dgv
        '
        Me.T機器設備集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T機器設備集計Dgv.Location = New System.Drawing.Point(22, 258)
        Me.T機器設備集計Dgv.Name = "T機器設備集計Dgv"
        Me.T機器設備集計Dgv.RowHeadersWidth = 62
        Me.T機器設備集計Dgv.RowTemplate.Height = 21
        Me.T機器設備集計Dgv.Size = New System.Drawing.Size(906, 281)
        Me.T機器設備集計Dgv.TabIndex = 0
        '
        'T機器設備Dgv
        '
        Me.T機器設備Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T機器設備Dgv.Location = New System.Drawing.Point(22, 29)
        Me.T機器設備Dgv.Name = "T機器設備Dgv"
        Me.T機器設備Dgv.RowHeadersWidth = 62
        Me.T機器設備Dgv.RowTemplate.Height = 21
        Me.T機器設備Dgv.Size = New System.Drawing.Size(906, 167)
        Me.T機器設備Dgv.TabIndex = 0
        '
        '設備割付計算Tp
        '
        Me.設備割付計算Tp.Controls.Add(Me.Panel4)
        Me.設備割付計算Tp.Controls.Add(Me.Panel5)
        Me.設備割付計算Tp.Location = New System.Drawing.Point(4, 22)
        Me.設備割付計算Tp.Name = "設備割付計算Tp"
        Me.設備割付計算Tp.Size = New System.Drawing.Size(952, 542)
        Me.設備割付計算Tp.TabIndex = 2
        Me.設備割付計算Tp.Text = "設備割付計算"
        Me.設備割付計算Tp.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel4.Controls.Add(Me.PL固定棚2Tb)
        Me.Panel4.Controls.Add(Me.バラ出荷出荷設備Rb)
        Me.Panel4.Controls.Add(Me.バラ出荷設備計Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス_バラEIQM表Dgv)
        Me.Panel4.Controls.Add(Me.バラ出荷保管設備計Tb)
        Me.Panel4.Controls.Add(Me.バラ出荷保管設備Rb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラ出荷区分Tb)
        Me.Panel4.Controls.Add(Me.電動棚2Tb)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.ケース自動倉庫2Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラIA1アイテム数Tb)
        Me.Panel4.Controls.Add(Me.TextBox36)
        Me.Panel4.Controls.Add(Me.フロー棚Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラI合計アイテム数Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラEA1発送先数Tb)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラIDアイテム数Tb)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.TextBox42)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラICアイテム数Tb)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラEB発送先数Tb)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラIBアイテム数Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラEA2発送先数Tb)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラIA2アイテム数Tb)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラEC発送先数Tb)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラE合計発送先数Tb)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.EIQマトリクス表_バラED発送先数Tb)
        Me.Panel4.Location = New System.Drawing.Point(4, 244)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(937, 223)
        Me.Panel4.TabIndex = 41
        '
        'PL固定棚2Tb
        '
        Me.PL固定棚2Tb.Location = New System.Drawing.Point(733, 101)
        Me.PL固定棚2Tb.Name = "PL固定棚2Tb"
        Me.PL固定棚2Tb.ReadOnly = True
        Me.PL固定棚2Tb.Size = New System.Drawing.Size(49, 19)
        Me.PL固定棚2Tb.TabIndex = 40
        Me.PL固定棚2Tb.Text = "0"
        Me.PL固定棚2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷出荷設備Rb
        '
        Me.バラ出荷出荷設備Rb.AutoSize = True
        Me.バラ出荷出荷設備Rb.Location = New System.Drawing.Point(800, 31)
        Me.バラ出荷出荷設備Rb.Name = "バラ出荷出荷設備Rb"
        Me.バラ出荷出荷設備Rb.Size = New System.Drawing.Size(71, 16)
        Me.バラ出荷出荷設備Rb.TabIndex = 19
        Me.バラ出荷出荷設備Rb.Text = "出荷設備"
        Me.バラ出荷出荷設備Rb.UseVisualStyleBackColor = True
        '
        'バラ出荷設備計Tb
        '
        Me.バラ出荷設備計Tb.Location = New System.Drawing.Point(873, 135)
        Me.バラ出荷設備計Tb.Name = "バラ出荷設備計Tb"
        Me.バラ出荷設備計Tb.ReadOnly = True
        Me.バラ出荷設備計Tb.Size = New System.Drawing.Size(48, 19)
        Me.バラ出荷設備計Tb.TabIndex = 38
        Me.バラ出荷設備計Tb.Text = "0"
        Me.バラ出荷設備計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス_バラEIQM表Dgv
        '
        Me.EIQマトリクス_バラEIQM表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQマトリクス_バラEIQM表Dgv.Location = New System.Drawing.Point(67, 55)
        Me.EIQマトリクス_バラEIQM表Dgv.Name = "EIQマトリクス_バラEIQM表Dgv"
        Me.EIQマトリクス_バラEIQM表Dgv.RowHeadersWidth = 62
        Me.EIQマトリクス_バラEIQM表Dgv.RowTemplate.Height = 21
        Me.EIQマトリクス_バラEIQM表Dgv.Size = New System.Drawing.Size(566, 149)
        Me.EIQマトリクス_バラEIQM表Dgv.TabIndex = 0
        '
        'バラ出荷保管設備計Tb
        '
        Me.バラ出荷保管設備計Tb.Location = New System.Drawing.Point(733, 132)
        Me.バラ出荷保管設備計Tb.Name = "バラ出荷保管設備計Tb"
        Me.バラ出荷保管設備計Tb.ReadOnly = True
        Me.バラ出荷保管設備計Tb.Size = New System.Drawing.Size(48, 19)
        Me.バラ出荷保管設備計Tb.TabIndex = 37
        Me.バラ出荷保管設備計Tb.Text = "0"
        Me.バラ出荷保管設備計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷保管設備Rb
        '
        Me.バラ出荷保管設備Rb.AutoSize = True
        Me.バラ出荷保管設備Rb.Location = New System.Drawing.Point(667, 30)
        Me.バラ出荷保管設備Rb.Name = "バラ出荷保管設備Rb"
        Me.バラ出荷保管設備Rb.Size = New System.Drawing.Size(71, 16)
        Me.バラ出荷保管設備Rb.TabIndex = 19
        Me.バラ出荷保管設備Rb.Text = "保管設備"
        Me.バラ出荷保管設備Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス表_バラ出荷区分Tb
        '
        Me.EIQマトリクス表_バラ出荷区分Tb.Location = New System.Drawing.Point(12, 30)
        Me.EIQマトリクス表_バラ出荷区分Tb.Name = "EIQマトリクス表_バラ出荷区分Tb"
        Me.EIQマトリクス表_バラ出荷区分Tb.ReadOnly = True
        Me.EIQマトリクス表_バラ出荷区分Tb.Size = New System.Drawing.Size(125, 19)
        Me.EIQマトリクス表_バラ出荷区分Tb.TabIndex = 16
        '
        '電動棚2Tb
        '
        Me.電動棚2Tb.Location = New System.Drawing.Point(734, 81)
        Me.電動棚2Tb.Name = "電動棚2Tb"
        Me.電動棚2Tb.ReadOnly = True
        Me.電動棚2Tb.Size = New System.Drawing.Size(48, 19)
        Me.電動棚2Tb.TabIndex = 35
        Me.電動棚2Tb.Text = "0"
        Me.電動棚2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 9)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(117, 12)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "バラ出荷 設備振り分け"
        '
        'ケース自動倉庫2Tb
        '
        Me.ケース自動倉庫2Tb.Location = New System.Drawing.Point(876, 101)
        Me.ケース自動倉庫2Tb.Name = "ケース自動倉庫2Tb"
        Me.ケース自動倉庫2Tb.ReadOnly = True
        Me.ケース自動倉庫2Tb.Size = New System.Drawing.Size(48, 19)
        Me.ケース自動倉庫2Tb.TabIndex = 34
        Me.ケース自動倉庫2Tb.Text = "0"
        Me.ケース自動倉庫2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_バラIA1アイテム数Tb
        '
        Me.EIQマトリクス表_バラIA1アイテム数Tb.Location = New System.Drawing.Point(229, 30)
        Me.EIQマトリクス表_バラIA1アイテム数Tb.Name = "EIQマトリクス表_バラIA1アイテム数Tb"
        Me.EIQマトリクス表_バラIA1アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラIA1アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラIA1アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラIA1アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(167, 30)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(53, 19)
        Me.TextBox36.TabIndex = 13
        Me.TextBox36.Text = "アイテム数"
        '
        'フロー棚Tb
        '
        Me.フロー棚Tb.BackColor = System.Drawing.Color.Linen
        Me.フロー棚Tb.Location = New System.Drawing.Point(876, 81)
        Me.フロー棚Tb.Name = "フロー棚Tb"
        Me.フロー棚Tb.ReadOnly = True
        Me.フロー棚Tb.Size = New System.Drawing.Size(48, 19)
        Me.フロー棚Tb.TabIndex = 32
        Me.フロー棚Tb.Text = "0"
        Me.フロー棚Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_バラI合計アイテム数Tb
        '
        Me.EIQマトリクス表_バラI合計アイテム数Tb.Location = New System.Drawing.Point(560, 30)
        Me.EIQマトリクス表_バラI合計アイテム数Tb.Name = "EIQマトリクス表_バラI合計アイテム数Tb"
        Me.EIQマトリクス表_バラI合計アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラI合計アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラI合計アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラI合計アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_バラEA1発送先数Tb
        '
        Me.EIQマトリクス表_バラEA1発送先数Tb.Location = New System.Drawing.Point(11, 75)
        Me.EIQマトリクス表_バラEA1発送先数Tb.Name = "EIQマトリクス表_バラEA1発送先数Tb"
        Me.EIQマトリクス表_バラEA1発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラEA1発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラEA1発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラEA1発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(796, 135)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 12)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "出荷量計"
        '
        'EIQマトリクス表_バラIDアイテム数Tb
        '
        Me.EIQマトリクス表_バラIDアイテム数Tb.Location = New System.Drawing.Point(490, 30)
        Me.EIQマトリクス表_バラIDアイテム数Tb.Name = "EIQマトリクス表_バラIDアイテム数Tb"
        Me.EIQマトリクス表_バラIDアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラIDアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラIDアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラIDアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(666, 135)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(53, 12)
        Me.Label66.TabIndex = 29
        Me.Label66.Text = "出庫量計"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(12, 53)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(52, 19)
        Me.TextBox42.TabIndex = 13
        Me.TextBox42.Text = "出荷先数"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(664, 104)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 12)
        Me.Label67.TabIndex = 28
        Me.Label67.Text = "PL固定棚2"
        '
        'EIQマトリクス表_バラICアイテム数Tb
        '
        Me.EIQマトリクス表_バラICアイテム数Tb.Location = New System.Drawing.Point(427, 30)
        Me.EIQマトリクス表_バラICアイテム数Tb.Name = "EIQマトリクス表_バラICアイテム数Tb"
        Me.EIQマトリクス表_バラICアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラICアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラICアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラICアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(666, 84)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(47, 12)
        Me.Label69.TabIndex = 27
        Me.Label69.Text = "電動棚2"
        '
        'EIQマトリクス表_バラEB発送先数Tb
        '
        Me.EIQマトリクス表_バラEB発送先数Tb.Location = New System.Drawing.Point(11, 115)
        Me.EIQマトリクス表_バラEB発送先数Tb.Name = "EIQマトリクス表_バラEB発送先数Tb"
        Me.EIQマトリクス表_バラEB発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラEB発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラEB発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラEB発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(789, 104)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(87, 12)
        Me.Label70.TabIndex = 26
        Me.Label70.Text = "ケース自動倉庫2"
        '
        'EIQマトリクス表_バラIBアイテム数Tb
        '
        Me.EIQマトリクス表_バラIBアイテム数Tb.Location = New System.Drawing.Point(359, 30)
        Me.EIQマトリクス表_バラIBアイテム数Tb.Name = "EIQマトリクス表_バラIBアイテム数Tb"
        Me.EIQマトリクス表_バラIBアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラIBアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラIBアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラIBアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_バラEA2発送先数Tb
        '
        Me.EIQマトリクス表_バラEA2発送先数Tb.Location = New System.Drawing.Point(11, 95)
        Me.EIQマトリクス表_バラEA2発送先数Tb.Name = "EIQマトリクス表_バラEA2発送先数Tb"
        Me.EIQマトリクス表_バラEA2発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラEA2発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラEA2発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラEA2発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(798, 84)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(44, 12)
        Me.Label72.TabIndex = 24
        Me.Label72.Text = "フロー棚"
        '
        'EIQマトリクス表_バラIA2アイテム数Tb
        '
        Me.EIQマトリクス表_バラIA2アイテム数Tb.Location = New System.Drawing.Point(290, 30)
        Me.EIQマトリクス表_バラIA2アイテム数Tb.Name = "EIQマトリクス表_バラIA2アイテム数Tb"
        Me.EIQマトリクス表_バラIA2アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラIA2アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_バラIA2アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラIA2アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_バラEC発送先数Tb
        '
        Me.EIQマトリクス表_バラEC発送先数Tb.Location = New System.Drawing.Point(11, 135)
        Me.EIQマトリクス表_バラEC発送先数Tb.Name = "EIQマトリクス表_バラEC発送先数Tb"
        Me.EIQマトリクス表_バラEC発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラEC発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラEC発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラEC発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(790, 60)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(89, 12)
        Me.Label74.TabIndex = 30
        Me.Label74.Text = "出荷設備出庫量"
        '
        'EIQマトリクス表_バラE合計発送先数Tb
        '
        Me.EIQマトリクス表_バラE合計発送先数Tb.Location = New System.Drawing.Point(11, 175)
        Me.EIQマトリクス表_バラE合計発送先数Tb.Name = "EIQマトリクス表_バラE合計発送先数Tb"
        Me.EIQマトリクス表_バラE合計発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラE合計発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラE合計発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラE合計発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(665, 60)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(89, 12)
        Me.Label75.TabIndex = 31
        Me.Label75.Text = "保管設備出庫量"
        '
        'EIQマトリクス表_バラED発送先数Tb
        '
        Me.EIQマトリクス表_バラED発送先数Tb.Location = New System.Drawing.Point(11, 155)
        Me.EIQマトリクス表_バラED発送先数Tb.Name = "EIQマトリクス表_バラED発送先数Tb"
        Me.EIQマトリクス表_バラED発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_バラED発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_バラED発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_バラED発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.Controls.Add(Me.PL固定棚1Tb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス_ケースEIQM表Dgv)
        Me.Panel5.Controls.Add(Me.ケース出荷出荷設備Rb)
        Me.Panel5.Controls.Add(Me.ケース出荷設備量計Tb)
        Me.Panel5.Controls.Add(Me.ケース出荷保管設備計Tb)
        Me.Panel5.Controls.Add(Me.ケース出荷保管設備Rb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケース出荷区分Tb)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.ケース自動倉庫1Tb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースIA1アイテム数Tb)
        Me.Panel5.Controls.Add(Me.電動棚1Tb)
        Me.Panel5.Controls.Add(Me.TextBox12)
        Me.Panel5.Controls.Add(Me.仕分機Tb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースI合計アイテム数Tb)
        Me.Panel5.Controls.Add(Me.PL自動倉庫Tb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースEA1発送先数Tb)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースIDアイテム数Tb)
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.TextBox17)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースICアイテム数Tb)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースEB発送先数Tb)
        Me.Panel5.Controls.Add(Me.ケース自動倉庫出荷量)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースIBアイテム数Tb)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースEA2発送先数Tb)
        Me.Panel5.Controls.Add(Me.仕分機処理量L)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースIA2アイテム数Tb)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースEC発送先数Tb)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースE合計発送先数Tb)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.EIQマトリクス表_ケースED発送先数Tb)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(937, 225)
        Me.Panel5.TabIndex = 42
        '
        'PL固定棚1Tb
        '
        Me.PL固定棚1Tb.Location = New System.Drawing.Point(734, 126)
        Me.PL固定棚1Tb.Name = "PL固定棚1Tb"
        Me.PL固定棚1Tb.ReadOnly = True
        Me.PL固定棚1Tb.Size = New System.Drawing.Size(49, 19)
        Me.PL固定棚1Tb.TabIndex = 40
        Me.PL固定棚1Tb.Text = "0"
        Me.PL固定棚1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス_ケースEIQM表Dgv
        '
        Me.EIQマトリクス_ケースEIQM表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQマトリクス_ケースEIQM表Dgv.Location = New System.Drawing.Point(67, 55)
        Me.EIQマトリクス_ケースEIQM表Dgv.Name = "EIQマトリクス_ケースEIQM表Dgv"
        Me.EIQマトリクス_ケースEIQM表Dgv.RowHeadersWidth = 62
        Me.EIQマトリクス_ケースEIQM表Dgv.RowTemplate.Height = 21
        Me.EIQマトリクス_ケースEIQM表Dgv.Size = New System.Drawing.Size(566, 151)
        Me.EIQマトリクス_ケースEIQM表Dgv.TabIndex = 0
        '
        'ケース出荷出荷設備Rb
        '
        Me.ケース出荷出荷設備Rb.AutoSize = True
        Me.ケース出荷出荷設備Rb.Location = New System.Drawing.Point(800, 31)
        Me.ケース出荷出荷設備Rb.Name = "ケース出荷出荷設備Rb"
        Me.ケース出荷出荷設備Rb.Size = New System.Drawing.Size(71, 16)
        Me.ケース出荷出荷設備Rb.TabIndex = 19
        Me.ケース出荷出荷設備Rb.Text = "出荷設備"
        Me.ケース出荷出荷設備Rb.UseVisualStyleBackColor = True
        '
        'ケース出荷設備量計Tb
        '
        Me.ケース出荷設備量計Tb.Location = New System.Drawing.Point(875, 149)
        Me.ケース出荷設備量計Tb.Name = "ケース出荷設備量計Tb"
        Me.ケース出荷設備量計Tb.ReadOnly = True
        Me.ケース出荷設備量計Tb.Size = New System.Drawing.Size(48, 19)
        Me.ケース出荷設備量計Tb.TabIndex = 38
        Me.ケース出荷設備量計Tb.Text = "0"
        Me.ケース出荷設備量計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷保管設備計Tb
        '
        Me.ケース出荷保管設備計Tb.Location = New System.Drawing.Point(734, 149)
        Me.ケース出荷保管設備計Tb.Name = "ケース出荷保管設備計Tb"
        Me.ケース出荷保管設備計Tb.ReadOnly = True
        Me.ケース出荷保管設備計Tb.Size = New System.Drawing.Size(48, 19)
        Me.ケース出荷保管設備計Tb.TabIndex = 37
        Me.ケース出荷保管設備計Tb.Text = "0"
        Me.ケース出荷保管設備計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷保管設備Rb
        '
        Me.ケース出荷保管設備Rb.AutoSize = True
        Me.ケース出荷保管設備Rb.Location = New System.Drawing.Point(667, 30)
        Me.ケース出荷保管設備Rb.Name = "ケース出荷保管設備Rb"
        Me.ケース出荷保管設備Rb.Size = New System.Drawing.Size(71, 16)
        Me.ケース出荷保管設備Rb.TabIndex = 19
        Me.ケース出荷保管設備Rb.Text = "保管設備"
        Me.ケース出荷保管設備Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス表_ケース出荷区分Tb
        '
        Me.EIQマトリクス表_ケース出荷区分Tb.Location = New System.Drawing.Point(12, 30)
        Me.EIQマトリクス表_ケース出荷区分Tb.Name = "EIQマトリクス表_ケース出荷区分Tb"
        Me.EIQマトリクス表_ケース出荷区分Tb.ReadOnly = True
        Me.EIQマトリクス表_ケース出荷区分Tb.Size = New System.Drawing.Size(125, 19)
        Me.EIQマトリクス表_ケース出荷区分Tb.TabIndex = 16
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(7, 9)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(127, 12)
        Me.Label64.TabIndex = 10
        Me.Label64.Text = "ケース出荷 設備振り分け"
        '
        'ケース自動倉庫1Tb
        '
        Me.ケース自動倉庫1Tb.Location = New System.Drawing.Point(876, 101)
        Me.ケース自動倉庫1Tb.Name = "ケース自動倉庫1Tb"
        Me.ケース自動倉庫1Tb.ReadOnly = True
        Me.ケース自動倉庫1Tb.Size = New System.Drawing.Size(48, 19)
        Me.ケース自動倉庫1Tb.TabIndex = 34
        Me.ケース自動倉庫1Tb.Text = "0"
        Me.ケース自動倉庫1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_ケースIA1アイテム数Tb
        '
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.Location = New System.Drawing.Point(229, 30)
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.Name = "EIQマトリクス表_ケースIA1アイテム数Tb"
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースIA1アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '電動棚1Tb
        '
        Me.電動棚1Tb.Location = New System.Drawing.Point(735, 101)
        Me.電動棚1Tb.Name = "電動棚1Tb"
        Me.電動棚1Tb.ReadOnly = True
        Me.電動棚1Tb.Size = New System.Drawing.Size(48, 19)
        Me.電動棚1Tb.TabIndex = 33
        Me.電動棚1Tb.Text = "0"
        Me.電動棚1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(167, 30)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(53, 19)
        Me.TextBox12.TabIndex = 13
        Me.TextBox12.Text = "アイテム数"
        '
        '仕分機Tb
        '
        Me.仕分機Tb.Location = New System.Drawing.Point(876, 81)
        Me.仕分機Tb.Name = "仕分機Tb"
        Me.仕分機Tb.ReadOnly = True
        Me.仕分機Tb.Size = New System.Drawing.Size(48, 19)
        Me.仕分機Tb.TabIndex = 32
        Me.仕分機Tb.Text = "0"
        Me.仕分機Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_ケースI合計アイテム数Tb
        '
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.Location = New System.Drawing.Point(560, 30)
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.Name = "EIQマトリクス表_ケースI合計アイテム数Tb"
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースI合計アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫Tb
        '
        Me.PL自動倉庫Tb.Location = New System.Drawing.Point(735, 81)
        Me.PL自動倉庫Tb.Name = "PL自動倉庫Tb"
        Me.PL自動倉庫Tb.ReadOnly = True
        Me.PL自動倉庫Tb.Size = New System.Drawing.Size(48, 19)
        Me.PL自動倉庫Tb.TabIndex = 39
        Me.PL自動倉庫Tb.Text = "0"
        Me.PL自動倉庫Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_ケースEA1発送先数Tb
        '
        Me.EIQマトリクス表_ケースEA1発送先数Tb.Location = New System.Drawing.Point(11, 75)
        Me.EIQマトリクス表_ケースEA1発送先数Tb.Name = "EIQマトリクス表_ケースEA1発送先数Tb"
        Me.EIQマトリクス表_ケースEA1発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースEA1発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースEA1発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースEA1発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(797, 152)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 12)
        Me.Label68.TabIndex = 22
        Me.Label68.Text = "出荷量計"
        '
        'EIQマトリクス表_ケースIDアイテム数Tb
        '
        Me.EIQマトリクス表_ケースIDアイテム数Tb.Location = New System.Drawing.Point(490, 30)
        Me.EIQマトリクス表_ケースIDアイテム数Tb.Name = "EIQマトリクス表_ケースIDアイテム数Tb"
        Me.EIQマトリクス表_ケースIDアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースIDアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースIDアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースIDアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(667, 152)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 29
        Me.Label61.Text = "出庫量計"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(12, 53)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(52, 19)
        Me.TextBox17.TabIndex = 13
        Me.TextBox17.Text = "出荷先数"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(664, 129)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 12)
        Me.Label53.TabIndex = 28
        Me.Label53.Text = "PL固定棚1"
        '
        'EIQマトリクス表_ケースICアイテム数Tb
        '
        Me.EIQマトリクス表_ケースICアイテム数Tb.Location = New System.Drawing.Point(427, 30)
        Me.EIQマトリクス表_ケースICアイテム数Tb.Name = "EIQマトリクス表_ケースICアイテム数Tb"
        Me.EIQマトリクス表_ケースICアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースICアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースICアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースICアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_ケースEB発送先数Tb
        '
        Me.EIQマトリクス表_ケースEB発送先数Tb.Location = New System.Drawing.Point(11, 115)
        Me.EIQマトリクス表_ケースEB発送先数Tb.Name = "EIQマトリクス表_ケースEB発送先数Tb"
        Me.EIQマトリクス表_ケースEB発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースEB発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースEB発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースEB発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース自動倉庫出荷量
        '
        Me.ケース自動倉庫出荷量.AutoSize = True
        Me.ケース自動倉庫出荷量.Location = New System.Drawing.Point(788, 104)
        Me.ケース自動倉庫出荷量.Name = "ケース自動倉庫出荷量"
        Me.ケース自動倉庫出荷量.Size = New System.Drawing.Size(87, 12)
        Me.ケース自動倉庫出荷量.TabIndex = 26
        Me.ケース自動倉庫出荷量.Text = "ケース自動倉庫1"
        '
        'EIQマトリクス表_ケースIBアイテム数Tb
        '
        Me.EIQマトリクス表_ケースIBアイテム数Tb.Location = New System.Drawing.Point(359, 30)
        Me.EIQマトリクス表_ケースIBアイテム数Tb.Name = "EIQマトリクス表_ケースIBアイテム数Tb"
        Me.EIQマトリクス表_ケースIBアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースIBアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースIBアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースIBアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(667, 104)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 12)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "電動棚1"
        '
        'EIQマトリクス表_ケースEA2発送先数Tb
        '
        Me.EIQマトリクス表_ケースEA2発送先数Tb.Location = New System.Drawing.Point(11, 95)
        Me.EIQマトリクス表_ケースEA2発送先数Tb.Name = "EIQマトリクス表_ケースEA2発送先数Tb"
        Me.EIQマトリクス表_ケースEA2発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースEA2発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースEA2発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースEA2発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '仕分機処理量L
        '
        Me.仕分機処理量L.AutoSize = True
        Me.仕分機処理量L.Location = New System.Drawing.Point(798, 84)
        Me.仕分機処理量L.Name = "仕分機処理量L"
        Me.仕分機処理量L.Size = New System.Drawing.Size(41, 12)
        Me.仕分機処理量L.TabIndex = 24
        Me.仕分機処理量L.Text = "仕分機"
        '
        'EIQマトリクス表_ケースIA2アイテム数Tb
        '
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.Location = New System.Drawing.Point(290, 30)
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.Name = "EIQマトリクス表_ケースIA2アイテム数Tb"
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースIA2アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(667, 84)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(66, 12)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "PL自動倉庫"
        '
        'EIQマトリクス表_ケースEC発送先数Tb
        '
        Me.EIQマトリクス表_ケースEC発送先数Tb.Location = New System.Drawing.Point(11, 135)
        Me.EIQマトリクス表_ケースEC発送先数Tb.Name = "EIQマトリクス表_ケースEC発送先数Tb"
        Me.EIQマトリクス表_ケースEC発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースEC発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースEC発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースEC発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(790, 60)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 12)
        Me.Label63.TabIndex = 30
        Me.Label63.Text = "出荷設備出庫量"
        '
        'EIQマトリクス表_ケースE合計発送先数Tb
        '
        Me.EIQマトリクス表_ケースE合計発送先数Tb.Location = New System.Drawing.Point(11, 175)
        Me.EIQマトリクス表_ケースE合計発送先数Tb.Name = "EIQマトリクス表_ケースE合計発送先数Tb"
        Me.EIQマトリクス表_ケースE合計発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースE合計発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースE合計発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースE合計発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(665, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(89, 12)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "保管設備出庫量"
        '
        'EIQマトリクス表_ケースED発送先数Tb
        '
        Me.EIQマトリクス表_ケースED発送先数Tb.Location = New System.Drawing.Point(11, 155)
        Me.EIQマトリクス表_ケースED発送先数Tb.Name = "EIQマトリクス表_ケースED発送先数Tb"
        Me.EIQマトリクス表_ケースED発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ケースED発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ケースED発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ケースED発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フロー図作成Tp
        '
        Me.フロー図作成Tp.Controls.Add(Me.バラ出荷発送先計L)
        Me.フロー図作成Tp.Controls.Add(Me.Label79)
        Me.フロー図作成Tp.Controls.Add(Me.Label77)
        Me.フロー図作成Tp.Controls.Add(Me.TextBox8)
        Me.フロー図作成Tp.Controls.Add(Me.Label73)
        Me.フロー図作成Tp.Controls.Add(Me.Label78)
        Me.フロー図作成Tp.Controls.Add(Me.Label76)
        Me.フロー図作成Tp.Controls.Add(Me.Label71)
        Me.フロー図作成Tp.Controls.Add(Me.Label52)
        Me.フロー図作成Tp.Controls.Add(Me.Frケース自動倉庫全入庫量Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Frバラ出荷表示単位Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Frケース出荷表示単位Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr出荷日Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Label82)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Frフロー棚Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Frケース自動倉庫2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Frケース自動倉庫1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.仕分機完結発送先Tb)
        Me.フロー図作成Tp.Controls.Add(Me.フロー棚発送先2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.バラ出荷発送先計Tb)
        Me.フロー図作成Tp.Controls.Add(Me.TextBox10)
        Me.フロー図作成Tp.Controls.Add(Me.ケース出荷発送先計Tb)
        Me.フロー図作成Tp.Controls.Add(Me.TextBox14)
        Me.フロー図作成Tp.Controls.Add(Me.ケース自動倉庫完結発送先1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.フロー棚発送先Tb)
        Me.フロー図作成Tp.Controls.Add(Me.ケース自動倉庫フロー棚荷合せ2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.ケース自動倉庫完結発送先Tb)
        Me.フロー図作成Tp.Controls.Add(Me.仕分機発送先Tb)
        Me.フロー図作成Tp.Controls.Add(Me.ケース自動倉庫仕分機荷合せ1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.仕分機発送先2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr仕分機Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.FrPL自動倉庫ケース自動倉庫1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚1ケース自動倉庫1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.FrPL自動倉庫Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚2フロー棚Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr固定棚1ケース自動倉庫1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr固定棚2ケース自動倉庫2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚2ケース自動倉庫2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.FrPL固定棚1Tb)
        Me.フロー図作成Tp.Controls.Add(Me.FrPl固定棚2Tb)
        Me.フロー図作成Tp.Controls.Add(Me.Fr電動棚1仕分機Tb)
        Me.フロー図作成Tp.Controls.Add(Me.FrPL自動倉庫仕分機Tb)
        Me.フロー図作成Tp.Controls.Add(Me.PictureBox2)
        Me.フロー図作成Tp.Location = New System.Drawing.Point(4, 22)
        Me.フロー図作成Tp.Name = "フロー図作成Tp"
        Me.フロー図作成Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.フロー図作成Tp.Size = New System.Drawing.Size(952, 542)
        Me.フロー図作成Tp.TabIndex = 1
        Me.フロー図作成Tp.Text = "フロー図作成"
        Me.フロー図作成Tp.UseVisualStyleBackColor = True
        '
        'バラ出荷発送先計L
        '
        Me.バラ出荷発送先計L.AutoSize = True
        Me.バラ出荷発送先計L.Location = New System.Drawing.Point(598, 484)
        Me.バラ出荷発送先計L.Name = "バラ出荷発送先計L"
        Me.バラ出荷発送先計L.Size = New System.Drawing.Size(95, 12)
        Me.バラ出荷発送先計L.TabIndex = 10
        Me.バラ出荷発送先計L.Text = "バラ出荷発送先計"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(163, 484)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(105, 12)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "ケース出荷発送先計"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(542, 427)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(143, 12)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "ケース出荷とバラ出荷混在"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(303, 378)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(61, 19)
        Me.TextBox8.TabIndex = 8
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(265, 414)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(18, 12)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "？"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(791, 443)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(18, 12)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "？"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(519, 443)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(18, 12)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "？"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(332, 400)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(18, 12)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "？"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(146, 529)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(692, 12)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "？は現段階では分からない推測値（ケース出荷先とバラ出荷先の同一発送先区分が明確ではないため）。 正確に把握することは可能"
        '
        'Frケース自動倉庫全入庫量Tb
        '
        Me.Frケース自動倉庫全入庫量Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frケース自動倉庫全入庫量Tb.Location = New System.Drawing.Point(545, 259)
        Me.Frケース自動倉庫全入庫量Tb.Name = "Frケース自動倉庫全入庫量Tb"
        Me.Frケース自動倉庫全入庫量Tb.Size = New System.Drawing.Size(71, 19)
        Me.Frケース自動倉庫全入庫量Tb.TabIndex = 5
        Me.Frケース自動倉庫全入庫量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub
End Class
