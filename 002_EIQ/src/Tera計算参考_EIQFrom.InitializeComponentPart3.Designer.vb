Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    'メモ: このプロシージャは Windows フォーム デザイナで必要です。
    '変更するには、Windows フォーム デザイナを使用します。  
    '<System.Diagnostics.DebuggerStepThrough()> で行コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox27.TabIndex = 13
        Me.TextBox27.Text = "出荷先数"
        '
        'EIQマトリクス表_ICアイテム数Tb
        '
        Me.EIQマトリクス表_ICアイテム数Tb.Location = New System.Drawing.Point(421, 28)
        Me.EIQマトリクス表_ICアイテム数Tb.Name = "EIQマトリクス表_ICアイテム数Tb"
        Me.EIQマトリクス表_ICアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_ICアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_ICアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_ICアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_EB発送先数Tb
        '
        Me.EIQマトリクス表_EB発送先数Tb.Location = New System.Drawing.Point(11, 113)
        Me.EIQマトリクス表_EB発送先数Tb.Name = "EIQマトリクス表_EB発送先数Tb"
        Me.EIQマトリクス表_EB発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_EB発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_EB発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_EB発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_IBアイテム数Tb
        '
        Me.EIQマトリクス表_IBアイテム数Tb.Location = New System.Drawing.Point(357, 28)
        Me.EIQマトリクス表_IBアイテム数Tb.Name = "EIQマトリクス表_IBアイテム数Tb"
        Me.EIQマトリクス表_IBアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_IBアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_IBアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_IBアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_EA2発送先数Tb
        '
        Me.EIQマトリクス表_EA2発送先数Tb.Location = New System.Drawing.Point(11, 93)
        Me.EIQマトリクス表_EA2発送先数Tb.Name = "EIQマトリクス表_EA2発送先数Tb"
        Me.EIQマトリクス表_EA2発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_EA2発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_EA2発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_EA2発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_IA2アイテム数Tb
        '
        Me.EIQマトリクス表_IA2アイテム数Tb.Location = New System.Drawing.Point(292, 28)
        Me.EIQマトリクス表_IA2アイテム数Tb.Name = "EIQマトリクス表_IA2アイテム数Tb"
        Me.EIQマトリクス表_IA2アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_IA2アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_IA2アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_IA2アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_EC発送先数Tb
        '
        Me.EIQマトリクス表_EC発送先数Tb.Location = New System.Drawing.Point(11, 133)
        Me.EIQマトリクス表_EC発送先数Tb.Name = "EIQマトリクス表_EC発送先数Tb"
        Me.EIQマトリクス表_EC発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_EC発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_EC発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_EC発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_E合計発送先数Tb
        '
        Me.EIQマトリクス表_E合計発送先数Tb.Location = New System.Drawing.Point(11, 173)
        Me.EIQマトリクス表_E合計発送先数Tb.Name = "EIQマトリクス表_E合計発送先数Tb"
        Me.EIQマトリクス表_E合計発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_E合計発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_E合計発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_E合計発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQマトリクス表_ED発送先数Tb
        '
        Me.EIQマトリクス表_ED発送先数Tb.Location = New System.Drawing.Point(11, 153)
        Me.EIQマトリクス表_ED発送先数Tb.Name = "EIQマトリクス表_ED発送先数Tb"
        Me.EIQマトリクス表_ED発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_ED発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_ED発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_ED発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_行数Rb)
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_バラ数Rb)
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_ケース数Rb)
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_PL数Rb)
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_容積Rb)
        Me.GroupBox8.Controls.Add(Me.EIQマトリクス_E集計_重量Rb)
        Me.GroupBox8.Location = New System.Drawing.Point(243, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(437, 21)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        '
        'EIQマトリクス_E集計_行数Rb
        '
        Me.EIQマトリクス_E集計_行数Rb.AutoSize = True
        Me.EIQマトリクス_E集計_行数Rb.Checked = True
        Me.EIQマトリクス_E集計_行数Rb.Location = New System.Drawing.Point(18, 4)
        Me.EIQマトリクス_E集計_行数Rb.Name = "EIQマトリクス_E集計_行数Rb"
        Me.EIQマトリクス_E集計_行数Rb.Size = New System.Drawing.Size(47, 16)
        Me.EIQマトリクス_E集計_行数Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_行数Rb.TabStop = True
        Me.EIQマトリクス_E集計_行数Rb.Text = "行数"
        Me.EIQマトリクス_E集計_行数Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス_E集計_バラ数Rb
        '
        Me.EIQマトリクス_E集計_バラ数Rb.AutoSize = True
        Me.EIQマトリクス_E集計_バラ数Rb.Location = New System.Drawing.Point(79, 4)
        Me.EIQマトリクス_E集計_バラ数Rb.Name = "EIQマトリクス_E集計_バラ数Rb"
        Me.EIQマトリクス_E集計_バラ数Rb.Size = New System.Drawing.Size(41, 16)
        Me.EIQマトリクス_E集計_バラ数Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_バラ数Rb.Text = "バラ"
        Me.EIQマトリクス_E集計_バラ数Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス_E集計_ケース数Rb
        '
        Me.EIQマトリクス_E集計_ケース数Rb.AutoSize = True
        Me.EIQマトリクス_E集計_ケース数Rb.Location = New System.Drawing.Point(142, 4)
        Me.EIQマトリクス_E集計_ケース数Rb.Name = "EIQマトリクス_E集計_ケース数Rb"
        Me.EIQマトリクス_E集計_ケース数Rb.Size = New System.Drawing.Size(51, 16)
        Me.EIQマトリクス_E集計_ケース数Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_ケース数Rb.Text = "ケース"
        Me.EIQマトリクス_E集計_ケース数Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス_E集計_PL数Rb
        '
        Me.EIQマトリクス_E集計_PL数Rb.AutoSize = True
        Me.EIQマトリクス_E集計_PL数Rb.Location = New System.Drawing.Point(222, 4)
        Me.EIQマトリクス_E集計_PL数Rb.Name = "EIQマトリクス_E集計_PL数Rb"
        Me.EIQマトリクス_E集計_PL数Rb.Size = New System.Drawing.Size(36, 16)
        Me.EIQマトリクス_E集計_PL数Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_PL数Rb.Text = "PL"
        Me.EIQマトリクス_E集計_PL数Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス_E集計_容積Rb
        '
        Me.EIQマトリクス_E集計_容積Rb.AutoSize = True
        Me.EIQマトリクス_E集計_容積Rb.Location = New System.Drawing.Point(291, 4)
        Me.EIQマトリクス_E集計_容積Rb.Name = "EIQマトリクス_E集計_容積Rb"
        Me.EIQマトリクス_E集計_容積Rb.Size = New System.Drawing.Size(47, 16)
        Me.EIQマトリクス_E集計_容積Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_容積Rb.Text = "容積"
        Me.EIQマトリクス_E集計_容積Rb.UseVisualStyleBackColor = True
        '
        'EIQマトリクス_E集計_重量Rb
        '
        Me.EIQマトリクス_E集計_重量Rb.AutoSize = True
        Me.EIQマトリクス_E集計_重量Rb.Location = New System.Drawing.Point(376, 4)
        Me.EIQマトリクス_E集計_重量Rb.Name = "EIQマトリクス_E集計_重量Rb"
        Me.EIQマトリクス_E集計_重量Rb.Size = New System.Drawing.Size(47, 16)
        Me.EIQマトリクス_E集計_重量Rb.TabIndex = 11
        Me.EIQマトリクス_E集計_重量Rb.Text = "重量"
        Me.EIQマトリクス_E集計_重量Rb.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox7.Controls.Add(Me.EIQマトリクス_ケースRb)
        Me.GroupBox7.Controls.Add(Me.EIQマトリクス_バラRb)
        Me.GroupBox7.Location = New System.Drawing.Point(733, 112)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 27)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        '
        'EIQマトリクス_ケースRb
        '
        Me.EIQマトリクス_ケースRb.AutoSize = True
        Me.EIQマトリクス_ケースRb.BackColor = System.Drawing.Color.LightYellow
        Me.EIQマトリクス_ケースRb.Checked = True
        Me.EIQマトリクス_ケースRb.Location = New System.Drawing.Point(6, 8)
        Me.EIQマトリクス_ケースRb.Name = "EIQマトリクス_ケースRb"
        Me.EIQマトリクス_ケースRb.Size = New System.Drawing.Size(75, 16)
        Me.EIQマトリクス_ケースRb.TabIndex = 9
        Me.EIQマトリクス_ケースRb.TabStop = True
        Me.EIQマトリクス_ケースRb.Text = "ケース出荷"
        Me.EIQマトリクス_ケースRb.UseVisualStyleBackColor = False
        '
        'EIQマトリクス_バラRb
        '
        Me.EIQマトリクス_バラRb.AutoSize = True
        Me.EIQマトリクス_バラRb.BackColor = System.Drawing.Color.LightCyan
        Me.EIQマトリクス_バラRb.Location = New System.Drawing.Point(82, 8)
        Me.EIQマトリクス_バラRb.Name = "EIQマトリクス_バラRb"
        Me.EIQマトリクス_バラRb.Size = New System.Drawing.Size(65, 16)
        Me.EIQマトリクス_バラRb.TabIndex = 8
        Me.EIQマトリクス_バラRb.Text = "バラ出荷"
        Me.EIQマトリクス_バラRb.UseVisualStyleBackColor = False
        '
        'EIQマトリクス_開始Bt
        '
        Me.EIQマトリクス_開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQマトリクス_開始Bt.Location = New System.Drawing.Point(733, 159)
        Me.EIQマトリクス_開始Bt.Name = "EIQマトリクス_開始Bt"
        Me.EIQマトリクス_開始Bt.Size = New System.Drawing.Size(163, 23)
        Me.EIQマトリクス_開始Bt.TabIndex = 12
        Me.EIQマトリクス_開始Bt.Text = "開始"
        Me.EIQマトリクス_開始Bt.UseVisualStyleBackColor = False
        '
        'EIQマトリクス_Iランク集計L
        '
        Me.EIQマトリクス_Iランク集計L.AutoSize = True
        Me.EIQマトリクス_Iランク集計L.Location = New System.Drawing.Point(26, 181)
        Me.EIQマトリクス_Iランク集計L.Name = "EIQマトリクス_Iランク集計L"
        Me.EIQマトリクス_Iランク集計L.Size = New System.Drawing.Size(120, 12)
        Me.EIQマトリクス_Iランク集計L.TabIndex = 10
        Me.EIQマトリクス_Iランク集計L.Text = "EIQマトリクス_Iランク集計"
        '
        'EIQマトリクス_Eランク集計L
        '
        Me.EIQマトリクス_Eランク集計L.AutoSize = True
        Me.EIQマトリクス_Eランク集計L.Location = New System.Drawing.Point(26, 15)
        Me.EIQマトリクス_Eランク集計L.Name = "EIQマトリクス_Eランク集計L"
        Me.EIQマトリクス_Eランク集計L.Size = New System.Drawing.Size(124, 12)
        Me.EIQマトリクス_Eランク集計L.TabIndex = 10
        Me.EIQマトリクス_Eランク集計L.Text = "EIQマトリクス_Eランク集計"
        '
        'EIQマトリクス_I集計Dgv
        '
        Me.EIQマトリクス_I集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQマトリクス_I集計Dgv.Location = New System.Drawing.Point(28, 196)
        Me.EIQマトリクス_I集計Dgv.Name = "EIQマトリクス_I集計Dgv"
        Me.EIQマトリクス_I集計Dgv.RowHeadersWidth = 62
        Me.EIQマトリクス_I集計Dgv.RowTemplate.Height = 21
        Me.EIQマトリクス_I集計Dgv.Size = New System.Drawing.Size(685, 152)
        Me.EIQマトリクス_I集計Dgv.TabIndex = 0
        '
        'EIQマトリクス_E集計Dgv
        '
        Me.EIQマトリクス_E集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQマトリクス_E集計Dgv.Location = New System.Drawing.Point(28, 30)
        Me.EIQマトリクス_E集計Dgv.Name = "EIQマトリクス_E集計Dgv"
        Me.EIQマトリクス_E集計Dgv.RowHeadersWidth = 62
        Me.EIQマトリクス_E集計Dgv.RowTemplate.Height = 21
        Me.EIQマトリクス_E集計Dgv.Size = New System.Drawing.Size(681, 144)
        Me.EIQマトリクス_E集計Dgv.TabIndex = 0
        '
        'Tera計算_EIQ条件抽出Tp
        '
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.EiQマトリクス表の使用例へBt)
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.Label80)
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.GroupBox10)
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.GroupBox21)
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.TabControl2)
        Me.Tera計算_EIQ条件抽出Tp.Controls.Add(Me.GroupBox20)
        Me.Tera計算_EIQ条件抽出Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_EIQ条件抽出Tp.Name = "Tera計算_EIQ条件抽出Tp"
        Me.Tera計算_EIQ条件抽出Tp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_EIQ条件抽出Tp.TabIndex = 11
        Me.Tera計算_EIQ条件抽出Tp.Text = "EIQ条件抽出"
        Me.Tera計算_EIQ条件抽出Tp.UseVisualStyleBackColor = True
        '
        'EiQマトリクス表の使用例へBt
        '
        Me.EiQマトリクス表の使用例へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EiQマトリクス表の使用例へBt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EiQマトリクス表の使用例へBt.Location = New System.Drawing.Point(646, 241)
        Me.EiQマトリクス表の使用例へBt.Name = "EiQマトリクス表の使用例へBt"
        Me.EiQマトリクス表の使用例へBt.Size = New System.Drawing.Size(157, 27)
        Me.EiQマトリクス表の使用例へBt.TabIndex = 28
        Me.EiQマトリクス表の使用例へBt.Text = "EiQマトリクス表の使用例へ"
        Me.EiQマトリクス表の使用例へBt.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(646, 322)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(300, 12)
        Me.Label80.TabIndex = 27
        Me.Label80.Text = "フロー図作成のため、ケース出荷・バラ出荷を表示させる。"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.条件抽出_ケース出荷Rb)
        Me.GroupBox10.Controls.Add(Me.条件抽出_バラ出荷Rb)
        Me.GroupBox10.Location = New System.Drawing.Point(646, 285)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(163, 30)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        '
        '条件抽出_ケース出荷Rb
        '
        Me.条件抽出_ケース出荷Rb.AutoSize = True
        Me.条件抽出_ケース出荷Rb.BackColor = System.Drawing.Color.LightYellow
        Me.条件抽出_ケース出荷Rb.Checked = True
        Me.条件抽出_ケース出荷Rb.Location = New System.Drawing.Point(6, 7)
        Me.条件抽出_ケース出荷Rb.Name = "条件抽出_ケース出荷Rb"
        Me.条件抽出_ケース出荷Rb.Size = New System.Drawing.Size(75, 16)
        Me.条件抽出_ケース出荷Rb.TabIndex = 9
        Me.条件抽出_ケース出荷Rb.TabStop = True
        Me.条件抽出_ケース出荷Rb.Text = "ケース出荷"
        Me.条件抽出_ケース出荷Rb.UseVisualStyleBackColor = False
        '
        '条件抽出_バラ出荷Rb
        '
        Me.条件抽出_バラ出荷Rb.AutoSize = True
        Me.条件抽出_バラ出荷Rb.BackColor = System.Drawing.Color.LightCyan
        Me.条件抽出_バラ出荷Rb.Location = New System.Drawing.Point(89, 7)
        Me.条件抽出_バラ出荷Rb.Name = "条件抽出_バラ出荷Rb"
        Me.条件抽出_バラ出荷Rb.Size = New System.Drawing.Size(65, 16)
        Me.条件抽出_バラ出荷Rb.TabIndex = 8
        Me.条件抽出_バラ出荷Rb.Text = "バラ出荷"
        Me.条件抽出_バラ出荷Rb.UseVisualStyleBackColor = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox16)
        Me.GroupBox21.Controls.Add(Me.GroupBox18)
        Me.GroupBox21.Location = New System.Drawing.Point(128, 225)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(479, 111)
        Me.GroupBox21.TabIndex = 26
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "ケース・バラ指定とE及びIの範囲を順位で指定"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.条件抽出_E順位エンド1Tb)
        Me.GroupBox16.Controls.Add(Me.Label40)
        Me.GroupBox16.Controls.Add(Me.条件抽出_E順位スタート1Tb)
        Me.GroupBox16.Controls.Add(Me.E順位_全選択Rb)
        Me.GroupBox16.Controls.Add(Me.Label44)
        Me.GroupBox16.Controls.Add(Me.バラ出荷E_Max1Tb)
        Me.GroupBox16.Controls.Add(Me.ケース出荷E_Max1Tb)
        Me.GroupBox16.Location = New System.Drawing.Point(30, 16)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "出荷先（E）順位選択"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(127, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(17, 12)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "～"
        '
        '条件抽出_E順位エンド1Tb
        '
        Me.条件抽出_E順位エンド1Tb.Location = New System.Drawing.Point(145, 17)
        Me.条件抽出_E順位エンド1Tb.Name = "条件抽出_E順位エンド1Tb"
        Me.条件抽出_E順位エンド1Tb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_E順位エンド1Tb.TabIndex = 3
        Me.条件抽出_E順位エンド1Tb.Text = "0"
        Me.条件抽出_E順位エンド1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(48, 68)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 12)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "  バラ出荷E_Max："
        '
        '条件抽出_E順位スタート1Tb
        '
        Me.条件抽出_E順位スタート1Tb.Location = New System.Drawing.Point(71, 17)
        Me.条件抽出_E順位スタート1Tb.Name = "条件抽出_E順位スタート1Tb"
        Me.条件抽出_E順位スタート1Tb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_E順位スタート1Tb.TabIndex = 3
        Me.条件抽出_E順位スタート1Tb.Text = "1"
        Me.条件抽出_E順位スタート1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'E順位_全選択Rb
        '
        Me.E順位_全選択Rb.AutoSize = True
        Me.E順位_全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.E順位_全選択Rb.Name = "E順位_全選択Rb"
        Me.E順位_全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.E順位_全選択Rb.TabIndex = 1
        Me.E順位_全選択Rb.Text = "全選択"
        Me.E順位_全選択Rb.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(48, 46)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 12)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "ケース出荷E_Max："
        '
        'バラ出荷E_Max1Tb
        '
        Me.バラ出荷E_Max1Tb.Location = New System.Drawing.Point(146, 66)
        Me.バラ出荷E_Max1Tb.Name = "バラ出荷E_Max1Tb"
        Me.バラ出荷E_Max1Tb.ReadOnly = True
        Me.バラ出荷E_Max1Tb.Size = New System.Drawing.Size(55, 19)
        Me.バラ出荷E_Max1Tb.TabIndex = 3
        Me.バラ出荷E_Max1Tb.Text = "1"
        Me.バラ出荷E_Max1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷E_Max1Tb
        '
        Me.ケース出荷E_Max1Tb.Location = New System.Drawing.Point(146, 44)
        Me.ケース出荷E_Max1Tb.Name = "ケース出荷E_Max1Tb"
        Me.ケース出荷E_Max1Tb.ReadOnly = True
        Me.ケース出荷E_Max1Tb.Size = New System.Drawing.Size(55, 19)
        Me.ケース出荷E_Max1Tb.TabIndex = 3
        Me.ケース出荷E_Max1Tb.Text = "1"
        Me.ケース出荷E_Max1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox18.Controls.Add(Me.Label50)
        Me.GroupBox18.Controls.Add(Me.Label51)
        Me.GroupBox18.Controls.Add(Me.Label62)
        Me.GroupBox18.Controls.Add(Me.バラ出荷I_Max1Tb)
        Me.GroupBox18.Controls.Add(Me.条件抽出_I順位エンド1Tb)
        Me.GroupBox18.Controls.Add(Me.ケース出荷I_Max1Tb)
        Me.GroupBox18.Controls.Add(Me.条件抽出_I順位スタート1Tb)
        Me.GroupBox18.Controls.Add(Me.I順位_全選択Rb)
        Me.GroupBox18.Location = New System.Drawing.Point(253, 16)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox18.TabIndex = 3
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "アイテム（I）順位選択"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(47, 68)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(89, 12)
        Me.Label50.TabIndex = 5
        Me.Label50.Text = "  バラ出荷I_Max："
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(125, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 12)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "～"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(47, 46)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(91, 12)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "ケース出荷I_Max："
        '
        'バラ出荷I_Max1Tb
        '
        Me.バラ出荷I_Max1Tb.Location = New System.Drawing.Point(144, 66)
        Me.バラ出荷I_Max1Tb.Name = "バラ出荷I_Max1Tb"
        Me.バラ出荷I_Max1Tb.ReadOnly = True
        Me.バラ出荷I_Max1Tb.Size = New System.Drawing.Size(55, 19)
        Me.バラ出荷I_Max1Tb.TabIndex = 3
        Me.バラ出荷I_Max1Tb.Text = "1"
        Me.バラ出荷I_Max1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '条件抽出_I順位エンド1Tb
        '
        Me.条件抽出_I順位エンド1Tb.Location = New System.Drawing.Point(143, 18)
        Me.条件抽出_I順位エンド1Tb.Name = "条件抽出_I順位エンド1Tb"
        Me.条件抽出_I順位エンド1Tb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_I順位エンド1Tb.TabIndex = 3
        Me.条件抽出_I順位エンド1Tb.Text = "0"
        Me.条件抽出_I順位エンド1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷I_Max1Tb
        '
        Me.ケース出荷I_Max1Tb.Location = New System.Drawing.Point(144, 44)
        Me.ケース出荷I_Max1Tb.Name = "ケース出荷I_Max1Tb"
        Me.ケース出荷I_Max1Tb.ReadOnly = True
        Me.ケース出荷I_Max1Tb.Size = New System.Drawing.Size(55, 19)
        Me.ケース出荷I_Max1Tb.TabIndex = 3
        Me.ケース出荷I_Max1Tb.Text = "1"
        Me.ケース出荷I_Max1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '条件抽出_I順位スタート1Tb
        '
        Me.条件抽出_I順位スタート1Tb.Location = New System.Drawing.Point(69, 18)
        Me.条件抽出_I順位スタート1Tb.Name = "条件抽出_I順位スタート1Tb"
        Me.条件抽出_I順位スタート1Tb.Size = New System.Drawing.Size(55, 19)
        Me.条件抽出_I順位スタート1Tb.TabIndex = 3
        Me.条件抽出_I順位スタート1Tb.Text = "1"
        Me.条件抽出_I順位スタート1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I順位_全選択Rb
        '
        Me.I順位_全選択Rb.AutoSize = True
        Me.I順位_全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.I順位_全選択Rb.Name = "I順位_全選択Rb"
        Me.I順位_全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.I順位_全選択Rb.TabIndex = 1
        Me.I順位_全選択Rb.Text = "全選択"
        Me.I順位_全選択Rb.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl2.Controls.Add(Me.抽出_EIQマトリクス表Tp)
        Me.TabControl2.Controls.Add(Me.抽出_従来計算表Tp)
        Me.TabControl2.Location = New System.Drawing.Point(29, 342)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(850, 250)
        Me.TabControl2.TabIndex = 25
        '
        '抽出_EIQマトリクス表Tp
        '
        Me.抽出_EIQマトリクス表Tp.Controls.Add(Me.Panel3)
        Me.抽出_EIQマトリクス表Tp.Location = New System.Drawing.Point(22, 4)
        Me.抽出_EIQマトリクス表Tp.Name = "抽出_EIQマトリクス表Tp"
        Me.抽出_EIQマトリクス表Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.抽出_EIQマトリクス表Tp.Size = New System.Drawing.Size(824, 242)
        Me.抽出_EIQマトリクス表Tp.TabIndex = 0
        Me.抽出_EIQマトリクス表Tp.Text = "EIQマトリクス"
        Me.抽出_EIQマトリクス表Tp.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightYellow
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.条件抽出_計算開始Bt)
        Me.Panel3.Controls.Add(Me.抽出EIQマトリクス表Dgv)
        Me.Panel3.Controls.Add(Me.抽出EIQマトリクス表_出荷区分Tb)
        Me.Panel3.Controls.Add(Me.GroupBox9)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.抽出I_A1Tb)
        Me.Panel3.Controls.Add(Me.TextBox22)
        Me.Panel3.Controls.Add(Me.抽出I_計Tb)
        Me.Panel3.Controls.Add(Me.抽出E_A1Tb)
        Me.Panel3.Controls.Add(Me.抽出I_DTb)
        Me.Panel3.Controls.Add(Me.TextBox28)
        Me.Panel3.Controls.Add(Me.抽出I_CTb)
        Me.Panel3.Controls.Add(Me.抽出E_BTb)
        Me.Panel3.Controls.Add(Me.抽出I_BTb)
        Me.Panel3.Controls.Add(Me.抽出E_A2Tb)
        Me.Panel3.Controls.Add(Me.抽出I_A2Tb)
        Me.Panel3.Controls.Add(Me.抽出E_CTb)
        Me.Panel3.Controls.Add(Me.抽出E_計Tb)
        Me.Panel3.Controls.Add(Me.抽出E_DTb)
        Me.Panel3.Location = New System.Drawing.Point(19, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(799, 234)
        Me.Panel3.TabIndex = 22
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(16, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(47, 12)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "出荷日："
        '
        '条件抽出_計算開始Bt
        '
        Me.条件抽出_計算開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.条件抽出_計算開始Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.条件抽出_計算開始Bt.Location = New System.Drawing.Point(649, 13)
        Me.条件抽出_計算開始Bt.Name = "条件抽出_計算開始Bt"
        Me.条件抽出_計算開始Bt.Size = New System.Drawing.Size(121, 25)
        Me.条件抽出_計算開始Bt.TabIndex = 19
        Me.条件抽出_計算開始Bt.Text = "EIQマトリクス表 表示"
        Me.条件抽出_計算開始Bt.UseVisualStyleBackColor = False
        '
        '抽出EIQマトリクス表Dgv
        '
        Me.抽出EIQマトリクス表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.抽出EIQマトリクス表Dgv.Location = New System.Drawing.Point(76, 77)
        Me.抽出EIQマトリクス表Dgv.Name = "抽出EIQマトリクス表Dgv"
        Me.抽出EIQマトリクス表Dgv.RowHeadersWidth = 62
        Me.抽出EIQマトリクス表Dgv.RowTemplate.Height = 21
        Me.抽出EIQマトリクス表Dgv.Size = New System.Drawing.Size(621, 154)
        Me.抽出EIQマトリクス表Dgv.TabIndex = 0
        '
        '抽出EIQマトリクス表_出荷区分Tb
        '
        Me.抽出EIQマトリクス表_出荷区分Tb.Location = New System.Drawing.Point(18, 54)
        Me.抽出EIQマトリクス表_出荷区分Tb.Name = "抽出EIQマトリクス表_出荷区分Tb"
        Me.抽出EIQマトリクス表_出荷区分Tb.ReadOnly = True
        Me.抽出EIQマトリクス表_出荷区分Tb.Size = New System.Drawing.Size(125, 19)
        Me.抽出EIQマトリクス表_出荷区分Tb.TabIndex = 16
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Controls.Add(Me.抽出_行数Rb)
        Me.GroupBox9.Controls.Add(Me.抽出_バラRb)
        Me.GroupBox9.Controls.Add(Me.抽出_ケースRb)
        Me.GroupBox9.Controls.Add(Me.抽出_PLRb)
        Me.GroupBox9.Controls.Add(Me.抽出_容積Rb)
        Me.GroupBox9.Controls.Add(Me.抽出_重量Rb)
        Me.GroupBox9.Location = New System.Drawing.Point(129, 17)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(495, 31)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 12)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "表示単位"
        '
        '抽出_行数Rb
        '
        Me.抽出_行数Rb.AutoSize = True
        Me.抽出_行数Rb.Checked = True
        Me.抽出_行数Rb.Location = New System.Drawing.Point(82, 9)
        Me.抽出_行数Rb.Name = "抽出_行数Rb"
        Me.抽出_行数Rb.Size = New System.Drawing.Size(47, 16)
        Me.抽出_行数Rb.TabIndex = 11
        Me.抽出_行数Rb.TabStop = True
        Me.抽出_行数Rb.Text = "行数"
        Me.抽出_行数Rb.UseVisualStyleBackColor = True
        '
        '抽出_バラRb
        '
        Me.抽出_バラRb.AutoSize = True
        Me.抽出_バラRb.Location = New System.Drawing.Point(155, 9)
        Me.抽出_バラRb.Name = "抽出_バラRb"
        Me.抽出_バラRb.Size = New System.Drawing.Size(41, 16)
        Me.抽出_バラRb.TabIndex = 11
        Me.抽出_バラRb.Text = "バラ"
        Me.抽出_バラRb.UseVisualStyleBackColor = True
        '
        '抽出_ケースRb
        '
        Me.抽出_ケースRb.AutoSize = True
        Me.抽出_ケースRb.Location = New System.Drawing.Point(222, 9)
        Me.抽出_ケースRb.Name = "抽出_ケースRb"
        Me.抽出_ケースRb.Size = New System.Drawing.Size(51, 16)
        Me.抽出_ケースRb.TabIndex = 11
        Me.抽出_ケースRb.Text = "ケース"
        Me.抽出_ケースRb.UseVisualStyleBackColor = True
        '
        '抽出_PLRb
        '
        Me.抽出_PLRb.AutoSize = True
        Me.抽出_PLRb.Location = New System.Drawing.Point(299, 9)
        Me.抽出_PLRb.Name = "抽出_PLRb"
        Me.抽出_PLRb.Size = New System.Drawing.Size(36, 16)
        Me.抽出_PLRb.TabIndex = 11
        Me.抽出_PLRb.Text = "PL"
        Me.抽出_PLRb.UseVisualStyleBackColor = True
        '
        '抽出_容積Rb
        '
        Me.抽出_容積Rb.AutoSize = True
        Me.抽出_容積Rb.Location = New System.Drawing.Point(361, 9)
        Me.抽出_容積Rb.Name = "抽出_容積Rb"
        Me.抽出_容積Rb.Size = New System.Drawing.Size(47, 16)
        Me.抽出_容積Rb.TabIndex = 11
        Me.抽出_容積Rb.Text = "容積"
        Me.抽出_容積Rb.UseVisualStyleBackColor = True
        '
        '抽出_重量Rb
        '
        Me.抽出_重量Rb.AutoSize = True
        Me.抽出_重量Rb.Location = New System.Drawing.Point(434, 9)
        Me.抽出_重量Rb.Name = "抽出_重量Rb"
        Me.抽出_重量Rb.Size = New System.Drawing.Size(47, 16)
        Me.抽出_重量Rb.TabIndex = 11
        Me.抽出_重量Rb.Text = "重量"
        Me.抽出_重量Rb.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(15, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 12)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "EIQマトリクス表"
        '
        '抽出I_A1Tb
        '
        Me.抽出I_A1Tb.Location = New System.Drawing.Point(250, 54)
        Me.抽出I_A1Tb.Name = "抽出I_A1Tb"
        Me.抽出I_A1Tb.ReadOnly = True
        Me.抽出I_A1Tb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_A1Tb.TabIndex = 13
        Me.抽出I_A1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(166, 54)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(53, 19)
        Me.TextBox22.TabIndex = 13
        Me.TextBox22.Text = "アイテム数"
        '
        '抽出I_計Tb
        '
        Me.抽出I_計Tb.Location = New System.Drawing.Point(612, 54)
        Me.抽出I_計Tb.Name = "抽出I_計Tb"
        Me.抽出I_計Tb.ReadOnly = True
        Me.抽出I_計Tb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_計Tb.TabIndex = 13
        Me.抽出I_計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_A1Tb
        '
        Me.抽出E_A1Tb.Location = New System.Drawing.Point(17, 99)
        Me.抽出E_A1Tb.Name = "抽出E_A1Tb"
        Me.抽出E_A1Tb.ReadOnly = True
        Me.抽出E_A1Tb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_A1Tb.TabIndex = 13
        Me.抽出E_A1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出I_DTb
        '
        Me.抽出I_DTb.Location = New System.Drawing.Point(542, 54)
        Me.抽出I_DTb.Name = "抽出I_DTb"
        Me.抽出I_DTb.ReadOnly = True
        Me.抽出I_DTb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_DTb.TabIndex = 13
        Me.抽出I_DTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(18, 79)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(52, 19)
        Me.TextBox28.TabIndex = 13
        Me.TextBox28.Text = "出荷先数"
        '
        '抽出I_CTb
        '
        Me.抽出I_CTb.Location = New System.Drawing.Point(472, 54)
        Me.抽出I_CTb.Name = "抽出I_CTb"
        Me.抽出I_CTb.ReadOnly = True
        Me.抽出I_CTb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_CTb.TabIndex = 13
        Me.抽出I_CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_BTb
        '
        Me.抽出E_BTb.Location = New System.Drawing.Point(17, 141)
        Me.抽出E_BTb.Name = "抽出E_BTb"
        Me.抽出E_BTb.ReadOnly = True
        Me.抽出E_BTb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_BTb.TabIndex = 13
        Me.抽出E_BTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出I_BTb
        '
        Me.抽出I_BTb.Location = New System.Drawing.Point(402, 54)
        Me.抽出I_BTb.Name = "抽出I_BTb"
        Me.抽出I_BTb.ReadOnly = True
        Me.抽出I_BTb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_BTb.TabIndex = 13
        Me.抽出I_BTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_A2Tb
        '
        Me.抽出E_A2Tb.Location = New System.Drawing.Point(17, 120)
        Me.抽出E_A2Tb.Name = "抽出E_A2Tb"
        Me.抽出E_A2Tb.ReadOnly = True
        Me.抽出E_A2Tb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_A2Tb.TabIndex = 13
        Me.抽出E_A2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出I_A2Tb
        '
        Me.抽出I_A2Tb.Location = New System.Drawing.Point(331, 54)
        Me.抽出I_A2Tb.Name = "抽出I_A2Tb"
        Me.抽出I_A2Tb.ReadOnly = True
        Me.抽出I_A2Tb.Size = New System.Drawing.Size(37, 19)
        Me.抽出I_A2Tb.TabIndex = 13
        Me.抽出I_A2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_CTb
        '
        Me.抽出E_CTb.Location = New System.Drawing.Point(17, 162)
        Me.抽出E_CTb.Name = "抽出E_CTb"
        Me.抽出E_CTb.ReadOnly = True
        Me.抽出E_CTb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_CTb.TabIndex = 13
        Me.抽出E_CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_計Tb
        '
        Me.抽出E_計Tb.Location = New System.Drawing.Point(17, 204)
        Me.抽出E_計Tb.Name = "抽出E_計Tb"
        Me.抽出E_計Tb.ReadOnly = True
        Me.抽出E_計Tb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_計Tb.TabIndex = 13
        Me.抽出E_計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出E_DTb
        '
        Me.抽出E_DTb.Location = New System.Drawing.Point(17, 183)
        Me.抽出E_DTb.Name = "抽出E_DTb"
        Me.抽出E_DTb.ReadOnly = True
        Me.抽出E_DTb.Size = New System.Drawing.Size(52, 19)
        Me.抽出E_DTb.TabIndex = 13
        Me.抽出E_DTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '抽出_従来計算表Tp
        '
        Me.抽出_従来計算表Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.抽出_従来計算表Tp.Controls.Add(Me.Label55)
        Me.抽出_従来計算表Tp.Controls.Add(Me.抽出_従来計算アイテムTb)
        Me.抽出_従来計算表Tp.Controls.Add(Me.抽出_従来計算出荷先Tb)
        Me.抽出_従来計算表Tp.Controls.Add(Me.抽出_従来計算アイテムDgv)
        Me.抽出_従来計算表Tp.Controls.Add(Me.抽出_従来計算出荷先Dgv)
        Me.抽出_従来計算表Tp.Location = New System.Drawing.Point(22, 4)
        Me.抽出_従来計算表Tp.Name = "抽出_従来計算表Tp"
        Me.抽出_従来計算表Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.抽出_従来計算表Tp.Size = New System.Drawing.Size(824, 242)
        Me.抽出_従来計算表Tp.TabIndex = 1
        Me.抽出_従来計算表Tp.Text = "従来計算"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(14, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(89, 12)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "ABC分析（応用）"
        '
        '抽出_従来計算アイテムTb
        '
        Me.抽出_従来計算アイテムTb.Location = New System.Drawing.Point(382, 40)
        Me.抽出_従来計算アイテムTb.Name = "抽出_従来計算アイテムTb"
        Me.抽出_従来計算アイテムTb.ReadOnly = True
        Me.抽出_従来計算アイテムTb.Size = New System.Drawing.Size(152, 19)
        Me.抽出_従来計算アイテムTb.TabIndex = 1
        Me.抽出_従来計算アイテムTb.Text = "アイテム集計"
        '
        '抽出_従来計算出荷先Tb
        '
        Me.抽出_従来計算出荷先Tb.Location = New System.Drawing.Point(14, 40)
        Me.抽出_従来計算出荷先Tb.Name = "抽出_従来計算出荷先Tb"
        Me.抽出_従来計算出荷先Tb.ReadOnly = True
        Me.抽出_従来計算出荷先Tb.Size = New System.Drawing.Size(154, 19)
        Me.抽出_従来計算出荷先Tb.TabIndex = 1
        Me.抽出_従来計算出荷先Tb.Text = "出荷先集計"
        '
        '抽出_従来計算アイテムDgv
        '
        Me.抽出_従来計算アイテムDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.抽出_従来計算アイテムDgv.Location = New System.Drawing.Point(382, 65)
        Me.抽出_従来計算アイテムDgv.Name = "抽出_従来計算アイテムDgv"
        Me.抽出_従来計算アイテムDgv.RowHeadersWidth = 62
        Me.抽出_従来計算アイテムDgv.RowTemplate.Height = 21
        Me.抽出_従来計算アイテムDgv.Size = New System.Drawing.Size(358, 170)
        Me.抽出_従来計算アイテムDgv.TabIndex = 0
        '
        '抽出_従来計算出荷先Dgv
        '
        Me.抽出_従来計算出荷先Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.抽出_従来計算出荷先Dgv.Location = New System.Drawing.Point(14, 65)
        Me.抽出_従来計算出荷先Dgv.Name = "抽出_従来計算出荷先Dgv"
        Me.抽出_従来計算出荷先Dgv.RowHeadersWidth = 62
        Me.抽出_従来計算出荷先Dgv.RowTemplate.Height = 21
        Me.抽出_従来計算出荷先Dgv.Size = New System.Drawing.Size(358, 170)
        Me.抽出_従来計算出荷先Dgv.TabIndex = 0
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox20.Controls.Add(Me.条件抽出_条件データ読込済みCb)
        Me.GroupBox20.Controls.Add(Me.条件抽出_発送時間G)
        Me.GroupBox20.Controls.Add(Me.条件抽出_出荷先ルートG)
        Me.GroupBox20.Controls.Add(Me.条件抽出_出荷区分G)
        Me.GroupBox20.Controls.Add(Me.条件抽出_アイテム区分G)
        Me.GroupBox20.Location = New System.Drawing.Point(16, 1)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(791, 218)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "抽出条件設定"
        '
        '条件抽出_条件データ読込済みCb
        '
        Me.条件抽出_条件データ読込済みCb.AutoSize = True
        Me.条件抽出_条件データ読込済みCb.Location = New System.Drawing.Point(670, -14)
        Me.条件抽出_条件データ読込済みCb.Name = "条件抽出_条件データ読込済みCb"
        Me.条件抽出_条件データ読込済みCb.Size = New System.Drawing.Size(123, 16)
        Me.条件抽出_条件データ読込済みCb.TabIndex = 20
        Me.条件抽出_条件データ読込済みCb.Text = "条件データ読込済み"
        Me.条件抽出_条件データ読込済みCb.UseVisualStyleBackColor = True
        '
        '条件抽出_発送時間G
        '
        Me.条件抽出_発送時間G.Controls.Add(Me.条件抽出_出荷時間1Dgv)
        Me.条件抽出_発送時間G.Controls.Add(Me.条件抽出_出荷時間全選択Rb)
        Me.条件抽出_発送時間G.Controls.Add(Me.条件抽出_出荷時間全クリアRb)
        Me.条件抽出_発送時間G.Location = New System.Drawing.Point(599, 19)
        Me.条件抽出_発送時間G.Name = "条件抽出_発送時間G"
        Me.条件抽出_発送時間G.Size = New System.Drawing.Size(159, 189)
        Me.条件抽出_発送時間G.TabIndex = 3
        Me.条件抽出_発送時間G.TabStop = False
        Me.条件抽出_発送時間G.Text = "出荷時間1"
        '
        '条件抽出_出荷時間1Dgv
        '
        Me.条件抽出_出荷時間1Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.条件抽出_出荷時間1Dgv.Location = New System.Drawing.Point(6, 37)
        Me.条件抽出_出荷時間1Dgv.Name = "条件抽出_出荷時間1Dgv"
        Me.条件抽出_出荷時間1Dgv.RowHeadersWidth = 62
        Me.条件抽出_出荷時間1Dgv.RowTemplate.Height = 21
        Me.条件抽出_出荷時間1Dgv.Size = New System.Drawing.Size(146, 150)
        Me.条件抽出_出荷時間1Dgv.TabIndex = 3
        '
        '条件抽出_出荷時間全選択Rb
        '
        Me.条件抽出_出荷時間全選択Rb.AutoSize = True
        Me.条件抽出_出荷時間全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_出荷時間全選択Rb.Name = "条件抽出_出荷時間全選択Rb"
        Me.条件抽出_出荷時間全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷時間全選択Rb.TabIndex = 1
        Me.条件抽出_出荷時間全選択Rb.Text = "全選択"
        Me.条件抽出_出荷時間全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_出荷時間全クリアRb
        '
        Me.条件抽出_出荷時間全クリアRb.AutoSize = True
        Me.条件抽出_出荷時間全クリアRb.Location = New System.Drawing.Point(71, 18)
        Me.条件抽出_出荷時間全クリアRb.Name = "条件抽出_出荷時間全クリアRb"
        Me.条件抽出_出荷時間全クリアRb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷時間全クリアRb.TabIndex = 2
        Me.条件抽出_出荷時間全クリアRb.Text = "全クリア"
        Me.条件抽出_出荷時間全クリアRb.UseVisualStyleBackColor = True
        '
        '条件抽出_出荷先ルートG
        '
        Me.条件抽出_出荷先ルートG.Controls.Add(Me.条件抽出_出荷ルートDgv)
        Me.条件抽出_出荷先ルートG.Controls.Add(Me.条件抽出_出荷ルート全選択Rb)
        Me.条件抽出_出荷先ルートG.Controls.Add(Me.条件抽出_出荷ルート全クリアRb)
        Me.条件抽出_出荷先ルートG.Location = New System.Drawing.Point(403, 19)
        Me.条件抽出_出荷先ルートG.Name = "条件抽出_出荷先ルートG"
        Me.条件抽出_出荷先ルートG.Size = New System.Drawing.Size(159, 189)
        Me.条件抽出_出荷先ルートG.TabIndex = 3
        Me.条件抽出_出荷先ルートG.TabStop = False
        Me.条件抽出_出荷先ルートG.Text = "出荷ルート"
        '
        '条件抽出_出荷ルートDgv
        '
        Me.条件抽出_出荷ルートDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.条件抽出_出荷ルートDgv.Location = New System.Drawing.Point(7, 37)
        Me.条件抽出_出荷ルートDgv.Name = "条件抽出_出荷ルートDgv"
        Me.条件抽出_出荷ルートDgv.RowHeadersWidth = 62
        Me.条件抽出_出荷ルートDgv.RowTemplate.Height = 21
        Me.条件抽出_出荷ルートDgv.Size = New System.Drawing.Size(146, 150)
        Me.条件抽出_出荷ルートDgv.TabIndex = 3
        '
        '条件抽出_出荷ルート全選択Rb
        '
        Me.条件抽出_出荷ルート全選択Rb.AutoSize = True
        Me.条件抽出_出荷ルート全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_出荷ルート全選択Rb.Name = "条件抽出_出荷ルート全選択Rb"
        Me.条件抽出_出荷ルート全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷ルート全選択Rb.TabIndex = 1
        Me.条件抽出_出荷ルート全選択Rb.Text = "全選択"
        Me.条件抽出_出荷ルート全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_出荷ルート全クリアRb
        '
        Me.条件抽出_出荷ルート全クリアRb.AutoSize = True
        Me.条件抽出_出荷ルート全クリアRb.Location = New System.Drawing.Point(65, 18)
        Me.条件抽出_出荷ルート全クリアRb.Name = "条件抽出_出荷ルート全クリアRb"
        Me.条件抽出_出荷ルート全クリアRb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷ルート全クリアRb.TabIndex = 2
        Me.条件抽出_出荷ルート全クリアRb.Text = "全クリア"
        Me.条件抽出_出荷ルート全クリアRb.UseVisualStyleBackColor = True
        '
        '条件抽出_出荷区分G
        '
        Me.条件抽出_出荷区分G.Controls.Add(Me.条件抽出_出荷区分Dgv)
        Me.条件抽出_出荷区分G.Controls.Add(Me.条件抽出_出荷区分全選択Rb)
        Me.条件抽出_出荷区分G.Controls.Add(Me.条件抽出_出荷区分全クリアRb)
        Me.条件抽出_出荷区分G.Location = New System.Drawing.Point(207, 19)
        Me.条件抽出_出荷区分G.Name = "条件抽出_出荷区分G"
        Me.条件抽出_出荷区分G.Size = New System.Drawing.Size(159, 189)
        Me.条件抽出_出荷区分G.TabIndex = 3
        Me.条件抽出_出荷区分G.TabStop = False
        Me.条件抽出_出荷区分G.Text = "出荷区分"
        '
        '条件抽出_出荷区分Dgv
        '
        Me.条件抽出_出荷区分Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.条件抽出_出荷区分Dgv.Location = New System.Drawing.Point(6, 37)
        Me.条件抽出_出荷区分Dgv.Name = "条件抽出_出荷区分Dgv"
        Me.条件抽出_出荷区分Dgv.RowHeadersWidth = 62
        Me.条件抽出_出荷区分Dgv.RowTemplate.Height = 21
        Me.条件抽出_出荷区分Dgv.Size = New System.Drawing.Size(146, 150)
        Me.条件抽出_出荷区分Dgv.TabIndex = 3
        '
        '条件抽出_出荷区分全選択Rb
        '
        Me.条件抽出_出荷区分全選択Rb.AutoSize = True
        Me.条件抽出_出荷区分全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_出荷区分全選択Rb.Name = "条件抽出_出荷区分全選択Rb"
        Me.条件抽出_出荷区分全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷区分全選択Rb.TabIndex = 1
        Me.条件抽出_出荷区分全選択Rb.Text = "全選択"
        Me.条件抽出_出荷区分全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_出荷区分全クリアRb
        '
        Me.条件抽出_出荷区分全クリアRb.AutoSize = True
        Me.条件抽出_出荷区分全クリアRb.Location = New System.Drawing.Point(65, 18)
        Me.条件抽出_出荷区分全クリアRb.Name = "条件抽出_出荷区分全クリアRb"
        Me.条件抽出_出荷区分全クリアRb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_出荷区分全クリアRb.TabIndex = 2
        Me.条件抽出_出荷区分全クリアRb.Text = "全クリア"
        Me.条件抽出_出荷区分全クリアRb.UseVisualStyleBackColor = True
        '
        '条件抽出_アイテム区分G
        '
        Me.条件抽出_アイテム区分G.Controls.Add(Me.条件抽出_アイテム区分Dgv)
        Me.条件抽出_アイテム区分G.Controls.Add(Me.条件抽出_発送時間全選択Rb)
        Me.条件抽出_アイテム区分G.Controls.Add(Me.条件抽出_発送時間全クリアRb)
        Me.条件抽出_アイテム区分G.Location = New System.Drawing.Point(11, 19)
        Me.条件抽出_アイテム区分G.Name = "条件抽出_アイテム区分G"
        Me.条件抽出_アイテム区分G.Size = New System.Drawing.Size(159, 189)
        Me.条件抽出_アイテム区分G.TabIndex = 3
        Me.条件抽出_アイテム区分G.TabStop = False
        Me.条件抽出_アイテム区分G.Text = "アイテム区分"
        '
        '条件抽出_アイテム区分Dgv
        '
        Me.条件抽出_アイテム区分Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.条件抽出_アイテム区分Dgv.Location = New System.Drawing.Point(7, 37)
        Me.条件抽出_アイテム区分Dgv.Name = "条件抽出_アイテム区分Dgv"
        Me.条件抽出_アイテム区分Dgv.RowHeadersWidth = 62
        Me.条件抽出_アイテム区分Dgv.RowTemplate.Height = 21
        Me.条件抽出_アイテム区分Dgv.Size = New System.Drawing.Size(146, 150)
        Me.条件抽出_アイテム区分Dgv.TabIndex = 3
        '
        '条件抽出_発送時間全選択Rb
        '
        Me.条件抽出_発送時間全選択Rb.AutoSize = True
        Me.条件抽出_発送時間全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_発送時間全選択Rb.Name = "条件抽出_発送時間全選択Rb"
        Me.条件抽出_発送時間全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_発送時間全選択Rb.TabIndex = 1
        Me.条件抽出_発送時間全選択Rb.Text = "全選択"
        Me.条件抽出_発送時間全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_発送時間全クリアRb
        '
        Me.条件抽出_発送時間全クリアRb.AutoSize = True
        Me.条件抽出_発送時間全クリアRb.Location = New System.Drawing.Point(65, 18)
        Me.条件抽出_発送時間全クリアRb.Name = "条件抽出_発送時間全クリアRb"
        Me.条件抽出_発送時間全クリアRb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_発送時間全クリアRb.TabIndex = 2
        Me.条件抽出_発送時間全クリアRb.Text = "全クリア"
        Me.条件抽出_発送時間全クリアRb.UseVisualStyleBackColor = True
        '
        'EiQマトリクス表の使用例Tp
        '
        Me.EiQマトリクス表の使用例Tp.Controls.Add(Me.Label90)
        Me.EiQマトリクス表の使用例Tp.Controls.Add(Me.EIQ条件抽出へTp)
        Me.EiQマトリクス表の使用例Tp.Controls.Add(Me.TabControl3)
        Me.EiQマトリクス表の使用例Tp.Location = New System.Drawing.Point(4, 22)
        Me.EiQマトリクス表の使用例Tp.Name = "EiQマトリクス表の使用例Tp"
        Me.EiQマトリクス表の使用例Tp.Size = New System.Drawing.Size(1951, 981)
        Me.EiQマトリクス表の使用例Tp.TabIndex = 12
        Me.EiQマトリクス表の使用例Tp.Text = "EiQマトリクス表の使用例"
        Me.EiQマトリクス表の使用例Tp.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(355, 579)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(341, 12)
        Me.Label90.TabIndex = 43
        Me.Label90.Text = "設備機器割付及びフロー図は、EIQ条件抽出データを元に計算してます"
        '
        'EIQ条件抽出へTp
        '
        Me.EIQ条件抽出へTp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ条件抽出へTp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EIQ条件抽出へTp.Location = New System.Drawing.Point(702, 574)
        Me.EIQ条件抽出へTp.Name = "EIQ条件抽出へTp"
        Me.EIQ条件抽出へTp.Size = New System.Drawing.Size(218, 23)
        Me.EIQ条件抽出へTp.TabIndex = 42
        Me.EIQ条件抽出へTp.Text = "EIQ条件抽出へ"
        Me.EIQ条件抽出へTp.UseVisualStyleBackColor = False
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.設備機器割付Tp)
        Me.TabControl3.Controls.Add(Me.設備機器割付表示Tp)
        Me.TabControl3.Controls.Add(Me.設備割付計算Tp)
        Me.TabControl3.Controls.Add(Me.フロー図作成Tp)
        Me.TabControl3.Location = New System.Drawing.Point(4, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(960, 568)
        Me.TabControl3.TabIndex = 41
        '
        '設備機器割付Tp
        '
        Me.設備機器割付Tp.AutoScroll = True
        Me.設備機器割付Tp.Controls.Add(Me.設備機器割付表示Bt)
        Me.設備機器割付Tp.Controls.Add(Me.Label88)
        Me.設備機器割付Tp.Controls.Add(Me.Label86)
        Me.設備機器割付Tp.Controls.Add(Me.Label87)
        Me.設備機器割付Tp.Controls.Add(Me.Label85)
        Me.設備機器割付Tp.Controls.Add(Me.GroupBox17)
        Me.設備機器割付Tp.Controls.Add(Me.GroupBox15)
        Me.設備機器割付Tp.Controls.Add(Me.GroupBox14)
        Me.設備機器割付Tp.Controls.Add(Me.GroupBox13)
        Me.設備機器割付Tp.Controls.Add(Me.Label84)
        Me.設備機器割付Tp.Controls.Add(Me.S入出庫量計算開Bt)
        Me.設備機器割付Tp.Controls.Add(Me.S機器設備Excel書込Bt)
        Me.設備機器割付Tp.Controls.Add(Me.S機器設備Excel読込Bt)
        Me.設備機器割付Tp.Controls.Add(Me.Sバラ出荷出荷設備Dgv)
        Me.設備機器割付Tp.Controls.Add(Me.Sバラ出荷保管Dgv)
        Me.設備機器割付Tp.Controls.Add(Me.Sケース出荷出荷設備Dgv)
        Me.設備機器割付Tp.Controls.Add(Me.Sケース出荷保管Dgv)
        Me.設備機器割付Tp.Location = New System.Drawing.Point(4, 22)
        Me.設備機器割付Tp.Name = "設備機器割付Tp"
        Me.設備機器割付Tp.Size = New System.Drawing.Size(952, 542)
        Me.設備機器割付Tp.TabIndex = 4
        Me.設備機器割付Tp.Text = "設備機器割付"
        Me.設備機器割付Tp.UseVisualStyleBackColor = True
        '
        '設備機器割付表示Bt
        '
        Me.設備機器割付表示Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.設備機器割付表示Bt.Location = New System.Drawing.Point(779, 7)
        Me.設備機器割付表示Bt.Name = "設備機器割付表示Bt"
        Me.設備機器割付表示Bt.Size = New System.Drawing.Size(149, 23)
        Me.設備機器割付表示Bt.TabIndex = 5
        Me.設備機器割付表示Bt.Text = "次へ（設備機器割付表示）"
        Me.設備機器割付表示Bt.UseVisualStyleBackColor = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(20, 489)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(99, 12)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "バラ出荷 出荷設備"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(20, 185)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(109, 12)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "ケース出荷 出荷設備"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(22, 338)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(99, 12)
        Me.Label87.TabIndex = 4
        Me.Label87.Text = "バラ出荷 保管設備"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(22, 34)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(109, 12)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "ケース出荷 保管設備"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Sケース自動倉庫2Rb)
        Me.GroupBox17.Controls.Add(Me.Sフロー棚Rb)
        Me.GroupBox17.Location = New System.Drawing.Point(675, 500)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(200, 122)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        '
        'Sケース自動倉庫2Rb
        '
        Me.Sケース自動倉庫2Rb.AutoSize = True
        Me.Sケース自動倉庫2Rb.Location = New System.Drawing.Point(33, 75)
        Me.Sケース自動倉庫2Rb.Name = "Sケース自動倉庫2Rb"
        Me.Sケース自動倉庫2Rb.Size = New System.Drawing.Size(105, 16)
        Me.Sケース自動倉庫2Rb.TabIndex = 1
        Me.Sケース自動倉庫2Rb.Text = "ケース自動倉庫2"
        Me.Sケース自動倉庫2Rb.UseVisualStyleBackColor = True
        '
        'Sフロー棚Rb
        '
        Me.Sフロー棚Rb.AutoSize = True
        Me.Sフロー棚Rb.Checked = True
        Me.Sフロー棚Rb.Location = New System.Drawing.Point(33, 37)
        Me.Sフロー棚Rb.Name = "Sフロー棚Rb"
        Me.Sフロー棚Rb.Size = New System.Drawing.Size(62, 16)
        Me.Sフロー棚Rb.TabIndex = 1
        Me.Sフロー棚Rb.TabStop = True
        Me.Sフロー棚Rb.Text = "フロー棚"
        Me.Sフロー棚Rb.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.SPL固定棚2Rb)
        Me.GroupBox15.Controls.Add(Me.S電動棚2RB)
        Me.GroupBox15.Location = New System.Drawing.Point(675, 353)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(200, 125)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        '
        'SPL固定棚2Rb
        '
        Me.SPL固定棚2Rb.AutoSize = True
        Me.SPL固定棚2Rb.Location = New System.Drawing.Point(33, 66)
        Me.SPL固定棚2Rb.Name = "SPL固定棚2Rb"
        Me.SPL固定棚2Rb.Size = New System.Drawing.Size(78, 16)
        Me.SPL固定棚2Rb.TabIndex = 1
        Me.SPL固定棚2Rb.Text = "PL固定棚2"
        Me.SPL固定棚2Rb.UseVisualStyleBackColor = True
        '
        'S電動棚2RB
        '
        Me.S電動棚2RB.AutoSize = True
        Me.S電動棚2RB.Checked = True
        Me.S電動棚2RB.Location = New System.Drawing.Point(33, 34)
        Me.S電動棚2RB.Name = "S電動棚2RB"
        Me.S電動棚2RB.Size = New System.Drawing.Size(65, 16)
        Me.S電動棚2RB.TabIndex = 1
        Me.S電動棚2RB.TabStop = True
        Me.S電動棚2RB.Text = "電動棚2"
        Me.S電動棚2RB.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Sケース自動倉庫1Rb)
        Me.GroupBox14.Controls.Add(Me.S仕分機Rb)
        Me.GroupBox14.Location = New System.Drawing.Point(675, 200)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(200, 125)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        '
        'Sケース自動倉庫1Rb
        '
        Me.Sケース自動倉庫1Rb.AutoSize = True
        Me.Sケース自動倉庫1Rb.Location = New System.Drawing.Point(33, 71)
        Me.Sケース自動倉庫1Rb.Name = "Sケース自動倉庫1Rb"
        Me.Sケース自動倉庫1Rb.Size = New System.Drawing.Size(105, 16)
        Me.Sケース自動倉庫1Rb.TabIndex = 1
        Me.Sケース自動倉庫1Rb.Text = "ケース自動倉庫1"
        Me.Sケース自動倉庫1Rb.UseVisualStyleBackColor = True
        '
        'S仕分機Rb
        '
        Me.S仕分機Rb.AutoSize = True
        Me.S仕分機Rb.Checked = True
    End Sub

End Class
