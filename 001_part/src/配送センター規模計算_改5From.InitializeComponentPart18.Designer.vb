Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.バラ単位出荷_容積換算数Rb.TabStop = True
        Me.バラ単位出荷_容積換算数Rb.Text = "容積換算数"
        Me.バラ単位出荷_容積換算数Rb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_事例Cb.FormattingEnabled = True
        Me.バラ単位出荷_事例Cb.Location = New System.Drawing.Point(298, 288)
        Me.バラ単位出荷_事例Cb.Name = "バラ単位出荷_事例Cb"
        Me.バラ単位出荷_事例Cb.Size = New System.Drawing.Size(137, 26)
        Me.バラ単位出荷_事例Cb.TabIndex = 21
        Me.バラ単位出荷__作成者の割付読込B.Location = New System.Drawing.Point(146, 285)
        Me.バラ単位出荷__作成者の割付読込B.Name = "バラ単位出荷__作成者の割付読込B"
        Me.バラ単位出荷__作成者の割付読込B.Size = New System.Drawing.Size(138, 23)
        Me.バラ単位出荷__作成者の割付読込B.TabIndex = 22
        Me.バラ単位出荷__作成者の割付読込B.Text = "作成者の割付読込"
        Me.バラ単位出荷__作成者の割付読込B.UseVisualStyleBackColor = True
        Me.GroupBox27.Location = New System.Drawing.Point(6, 354)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(438, 163)
        Me.GroupBox27.TabIndex = 15
        Me.GroupBox27.TabStop = False
        Me.バラ単位出荷_作業方法Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ単位出荷_作業方法Dgv.Location = New System.Drawing.Point(7, 19)
        Me.バラ単位出荷_作業方法Dgv.Name = "バラ単位出荷_作業方法Dgv"
        Me.バラ単位出荷_作業方法Dgv.RowHeadersWidth = 62
        Me.バラ単位出荷_作業方法Dgv.RowTemplate.Height = 21
        Me.バラ単位出荷_作業方法Dgv.Size = New System.Drawing.Size(422, 135)
        Me.バラ単位出荷_作業方法Dgv.TabIndex = 0
        Me.GroupBox23.Location = New System.Drawing.Point(141, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(312, 33)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.バラ単位出荷_1日の物量Rb.AutoSize = True
        Me.バラ単位出荷_1日の物量Rb.Checked = True
        Me.バラ単位出荷_1日の物量Rb.Location = New System.Drawing.Point(16, 11)
        Me.バラ単位出荷_1日の物量Rb.Name = "バラ単位出荷_1日の物量Rb"
        Me.バラ単位出荷_1日の物量Rb.Size = New System.Drawing.Size(75, 16)
        Me.バラ単位出荷_1日の物量Rb.TabIndex = 0
        Me.バラ単位出荷_1日の物量Rb.TabStop = True
        Me.バラ単位出荷_1日の物量Rb.Text = "1日の物量"
        Me.バラ単位出荷_1日の物量Rb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_平均Rb.AutoSize = True
        Me.バラ単位出荷_平均Rb.Location = New System.Drawing.Point(97, 11)
        Me.バラ単位出荷_平均Rb.Name = "バラ単位出荷_平均Rb"
        Me.バラ単位出荷_平均Rb.Size = New System.Drawing.Size(83, 16)
        Me.バラ単位出荷_平均Rb.TabIndex = 0
        Me.バラ単位出荷_平均Rb.Text = "平均（時間）"
        Me.バラ単位出荷_平均Rb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_ピークRb.AutoSize = True
        Me.バラ単位出荷_ピークRb.Location = New System.Drawing.Point(186, 11)
        Me.バラ単位出荷_ピークRb.Name = "バラ単位出荷_ピークRb"
        Me.バラ単位出荷_ピークRb.Size = New System.Drawing.Size(98, 16)
        Me.バラ単位出荷_ピークRb.TabIndex = 0
        Me.バラ単位出荷_ピークRb.Text = "ピーク時（時間）"
        Me.バラ単位出荷_ピークRb.UseVisualStyleBackColor = True
        Me.GroupBox31.Location = New System.Drawing.Point(467, 320)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(417, 230)
        Me.GroupBox31.TabIndex = 24
        Me.GroupBox31.TabStop = False
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.Location = New System.Drawing.Point(3, 15)
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.Name = "バラ単位出荷_出荷作業Noと作業方法名Dgv"
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.RowHeadersWidth = 62
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.RowTemplate.Height = 21
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.Size = New System.Drawing.Size(411, 212)
        Me.バラ単位出荷_出荷作業Noと作業方法名Dgv.TabIndex = 0
        Me.GroupBox12.Location = New System.Drawing.Point(467, 9)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(420, 303)
        Me.GroupBox12.TabIndex = 23
        Me.GroupBox12.TabStop = False
        Me.バラ単位出荷_表示しないTb.AutoSize = True
        Me.バラ単位出荷_表示しないTb.Location = New System.Drawing.Point(7, 13)
        Me.バラ単位出荷_表示しないTb.Name = "バラ単位出荷_表示しないTb"
        Me.バラ単位出荷_表示しないTb.Size = New System.Drawing.Size(76, 16)
        Me.バラ単位出荷_表示しないTb.TabIndex = 0
        Me.バラ単位出荷_表示しないTb.TabStop = True
        Me.バラ単位出荷_表示しないTb.Text = "表示しない"
        Me.バラ単位出荷_表示しないTb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_荷姿Tb.AutoSize = True
        Me.バラ単位出荷_荷姿Tb.Location = New System.Drawing.Point(89, 13)
        Me.バラ単位出荷_荷姿Tb.Name = "バラ単位出荷_荷姿Tb"
        Me.バラ単位出荷_荷姿Tb.Size = New System.Drawing.Size(47, 16)
        Me.バラ単位出荷_荷姿Tb.TabIndex = 0
        Me.バラ単位出荷_荷姿Tb.TabStop = True
        Me.バラ単位出荷_荷姿Tb.Text = "荷姿"
        Me.バラ単位出荷_荷姿Tb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_作業イメージTb.AutoSize = True
        Me.バラ単位出荷_作業イメージTb.Location = New System.Drawing.Point(145, 13)
        Me.バラ単位出荷_作業イメージTb.Name = "バラ単位出荷_作業イメージTb"
        Me.バラ単位出荷_作業イメージTb.Size = New System.Drawing.Size(84, 16)
        Me.バラ単位出荷_作業イメージTb.TabIndex = 0
        Me.バラ単位出荷_作業イメージTb.TabStop = True
        Me.バラ単位出荷_作業イメージTb.Text = "作業イメージ"
        Me.バラ単位出荷_作業イメージTb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_面積計算基準.AutoSize = True
        Me.バラ単位出荷_面積計算基準.Location = New System.Drawing.Point(235, 13)
        Me.バラ単位出荷_面積計算基準.Name = "バラ単位出荷_面積計算基準"
        Me.バラ単位出荷_面積計算基準.Size = New System.Drawing.Size(95, 16)
        Me.バラ単位出荷_面積計算基準.TabIndex = 0
        Me.バラ単位出荷_面積計算基準.TabStop = True
        Me.バラ単位出荷_面積計算基準.Text = "面積計算基準"
        Me.バラ単位出荷_面積計算基準.UseVisualStyleBackColor = True
        Me.GroupBox30.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(131, 31)
        Me.GroupBox30.TabIndex = 20
        Me.GroupBox30.TabStop = False
        Me.バラ単位出荷_出荷Rb.AutoSize = True
        Me.バラ単位出荷_出荷Rb.Checked = True
        Me.バラ単位出荷_出荷Rb.Location = New System.Drawing.Point(16, 10)
        Me.バラ単位出荷_出荷Rb.Name = "バラ単位出荷_出荷Rb"
        Me.バラ単位出荷_出荷Rb.Size = New System.Drawing.Size(47, 16)
        Me.バラ単位出荷_出荷Rb.TabIndex = 0
        Me.バラ単位出荷_出荷Rb.TabStop = True
        Me.バラ単位出荷_出荷Rb.Text = "出荷"
        Me.バラ単位出荷_出荷Rb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_在庫Rb.AutoSize = True
        Me.バラ単位出荷_在庫Rb.Location = New System.Drawing.Point(68, 11)
        Me.バラ単位出荷_在庫Rb.Name = "バラ単位出荷_在庫Rb"
        Me.バラ単位出荷_在庫Rb.Size = New System.Drawing.Size(47, 16)
        Me.バラ単位出荷_在庫Rb.TabIndex = 1
        Me.バラ単位出荷_在庫Rb.TabStop = True
        Me.バラ単位出荷_在庫Rb.Text = "在庫"
        Me.バラ単位出荷_在庫Rb.UseVisualStyleBackColor = True
        Me.バラ単位出荷_作業開始B.Location = New System.Drawing.Point(3, 45)
        Me.バラ単位出荷_作業開始B.Name = "バラ単位出荷_作業開始B"
        Me.バラ単位出荷_作業開始B.Size = New System.Drawing.Size(422, 23)
        Me.バラ単位出荷_作業開始B.TabIndex = 25
        Me.バラ単位出荷_作業開始B.Text = "作業開始ボタン"
        Me.バラ単位出荷_作業開始B.UseVisualStyleBackColor = True
        Me.バラ単位出荷__色付けB.Location = New System.Drawing.Point(296, 314)
        Me.バラ単位出荷__色付けB.Name = "バラ単位出荷__色付けB"
        Me.バラ単位出荷__色付けB.Size = New System.Drawing.Size(137, 23)
        Me.バラ単位出荷__色付けB.TabIndex = 26
        Me.バラ単位出荷__色付けB.Text = "作業割付_色付け"
        Me.バラ単位出荷__色付けB.UseVisualStyleBackColor = True
        Me.ケース単位出荷へB.Location = New System.Drawing.Point(305, 523)
        Me.ケース単位出荷へB.Name = "ケース単位出荷へB"
        Me.ケース単位出荷へB.Size = New System.Drawing.Size(128, 23)
        Me.ケース単位出荷へB.TabIndex = 27
        Me.ケース単位出荷へB.Text = "ケース単位出荷へ"
        Me.ケース単位出荷へB.UseVisualStyleBackColor = True
        Me.ケース単位出荷Tbp.BackColor = System.Drawing.Color.MistyRose
        Me.ケース単位出荷Tbp.Location = New System.Drawing.Point(4, 22)
        Me.ケース単位出荷Tbp.Name = "ケース単位出荷Tbp"
        Me.ケース単位出荷Tbp.Padding = New System.Windows.Forms.Padding(3)
        Me.ケース単位出荷Tbp.Size = New System.Drawing.Size(893, 564)
        Me.ケース単位出荷Tbp.TabIndex = 0
        Me.ケース単位出荷Tbp.Text = "ケース単位出荷"
        Me.ケース単位出荷__開始Bt.Location = New System.Drawing.Point(18, 287)
        Me.ケース単位出荷__開始Bt.Name = "ケース単位出荷__開始Bt"
        Me.ケース単位出荷__開始Bt.Size = New System.Drawing.Size(116, 23)
        Me.ケース単位出荷__開始Bt.TabIndex = 6
        Me.ケース単位出荷__開始Bt.Text = "設備割付開始"
        Me.ケース単位出荷__開始Bt.UseVisualStyleBackColor = True
        Me.ケース単位出荷_作成者の割付保存Btn.Location = New System.Drawing.Point(150, 316)
        Me.ケース単位出荷_作成者の割付保存Btn.Name = "ケース単位出荷_作成者の割付保存Btn"
        Me.ケース単位出荷_作成者の割付保存Btn.Size = New System.Drawing.Size(115, 21)
        Me.ケース単位出荷_作成者の割付保存Btn.TabIndex = 7
        Me.ケース単位出荷_作成者の割付保存Btn.Text = "作成者の割付保存"
        Me.ケース単位出荷_作成者の割付保存Btn.UseVisualStyleBackColor = True
        Me.ケース単位出荷_事例Cb.FormattingEnabled = True
        Me.ケース単位出荷_事例Cb.Location = New System.Drawing.Point(304, 289)
        Me.ケース単位出荷_事例Cb.Name = "ケース単位出荷_事例Cb"
        Me.ケース単位出荷_事例Cb.Size = New System.Drawing.Size(137, 26)
        Me.ケース単位出荷_事例Cb.TabIndex = 9
        Me.ケース単位マトリクス集計Gme送受信B.Location = New System.Drawing.Point(3, 78)
        Me.ケース単位マトリクス集計Gme送受信B.Name = "ケース単位マトリクス集計Gme送受信B"
        Me.ケース単位マトリクス集計Gme送受信B.Size = New System.Drawing.Size(449, 203)
        Me.ケース単位マトリクス集計Gme送受信B.TabIndex = 1
        Me.ケース単位マトリクス集計Gme送受信B.TabStop = False
        Me.ケース単位出荷_ピッキング回数Rb.AutoSize = True
        Me.ケース単位出荷_ピッキング回数Rb.Location = New System.Drawing.Point(7, 18)
        Me.ケース単位出荷_ピッキング回数Rb.Name = "ケース単位出荷_ピッキング回数Rb"
        Me.ケース単位出荷_ピッキング回数Rb.Size = New System.Drawing.Size(91, 16)
        Me.ケース単位出荷_ピッキング回数Rb.TabIndex = 1
        Me.ケース単位出荷_ピッキング回数Rb.TabStop = True
        Me.ケース単位出荷_ピッキング回数Rb.Text = "ピッキング回数"
        Me.ケース単位出荷_ピッキング回数Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_バラ換算数Rb.AutoSize = True
        Me.ケース単位出荷_バラ換算数Rb.Location = New System.Drawing.Point(100, 18)
        Me.ケース単位出荷_バラ換算数Rb.Name = "ケース単位出荷_バラ換算数Rb"
        Me.ケース単位出荷_バラ換算数Rb.Size = New System.Drawing.Size(77, 16)
        Me.ケース単位出荷_バラ換算数Rb.TabIndex = 1
        Me.ケース単位出荷_バラ換算数Rb.TabStop = True
        Me.ケース単位出荷_バラ換算数Rb.Text = "バラ換算数"
        Me.ケース単位出荷_バラ換算数Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_マトリクス集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ケース単位出荷_マトリクス集計Dgv.Location = New System.Drawing.Point(16, 40)
        Me.ケース単位出荷_マトリクス集計Dgv.Name = "ケース単位出荷_マトリクス集計Dgv"
        Me.ケース単位出荷_マトリクス集計Dgv.RowHeadersWidth = 62
        Me.ケース単位出荷_マトリクス集計Dgv.RowTemplate.Height = 21
        Me.ケース単位出荷_マトリクス集計Dgv.Size = New System.Drawing.Size(422, 150)
        Me.ケース単位出荷_マトリクス集計Dgv.TabIndex = 0
        Me.ケース単位出荷_ケース数Rb.AutoSize = True
        Me.ケース単位出荷_ケース数Rb.Checked = True
        Me.ケース単位出荷_ケース数Rb.Location = New System.Drawing.Point(192, 18)
        Me.ケース単位出荷_ケース数Rb.Name = "ケース単位出荷_ケース数Rb"
        Me.ケース単位出荷_ケース数Rb.Size = New System.Drawing.Size(63, 16)
        Me.ケース単位出荷_ケース数Rb.TabIndex = 1
        Me.ケース単位出荷_ケース数Rb.TabStop = True
        Me.ケース単位出荷_ケース数Rb.Text = "ケース数"
        Me.ケース単位出荷_ケース数Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_PL換算数Rb.AutoSize = True
        Me.ケース単位出荷_PL換算数Rb.Location = New System.Drawing.Point(272, 18)
        Me.ケース単位出荷_PL換算数Rb.Name = "ケース単位出荷_PL換算数Rb"
        Me.ケース単位出荷_PL換算数Rb.Size = New System.Drawing.Size(72, 16)
        Me.ケース単位出荷_PL換算数Rb.TabIndex = 1
        Me.ケース単位出荷_PL換算数Rb.TabStop = True
        Me.ケース単位出荷_PL換算数Rb.Text = "PL換算数"
        Me.ケース単位出荷_PL換算数Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_容積換算数Rb.AutoSize = True
        Me.ケース単位出荷_容積換算数Rb.Location = New System.Drawing.Point(346, 18)
        Me.ケース単位出荷_容積換算数Rb.Name = "ケース単位出荷_容積換算数Rb"
        Me.ケース単位出荷_容積換算数Rb.Size = New System.Drawing.Size(83, 16)
        Me.ケース単位出荷_容積換算数Rb.TabIndex = 2
        Me.ケース単位出荷_容積換算数Rb.TabStop = True
        Me.ケース単位出荷_容積換算数Rb.Text = "容積換算数"
        Me.ケース単位出荷_容積換算数Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_作成者の割付読込Btn.Location = New System.Drawing.Point(150, 287)
        Me.ケース単位出荷_作成者の割付読込Btn.Name = "ケース単位出荷_作成者の割付読込Btn"
        Me.ケース単位出荷_作成者の割付読込Btn.Size = New System.Drawing.Size(115, 23)
        Me.ケース単位出荷_作成者の割付読込Btn.TabIndex = 10
        Me.ケース単位出荷_作成者の割付読込Btn.Text = "作成者の割付読込"
        Me.ケース単位出荷_作成者の割付読込Btn.UseVisualStyleBackColor = True
        Me.GroupBox10.Location = New System.Drawing.Point(3, 362)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(438, 163)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.ケース単位出荷_作業方法Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ケース単位出荷_作業方法Dgv.Location = New System.Drawing.Point(8, 19)
        Me.ケース単位出荷_作業方法Dgv.Name = "ケース単位出荷_作業方法Dgv"
        Me.ケース単位出荷_作業方法Dgv.RowHeadersWidth = 62
        Me.ケース単位出荷_作業方法Dgv.RowTemplate.Height = 21
        Me.ケース単位出荷_作業方法Dgv.Size = New System.Drawing.Size(422, 135)
        Me.ケース単位出荷_作業方法Dgv.TabIndex = 0
        Me.GroupBox7.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(144, 31)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.ケース単位出荷_出荷Rb.AutoSize = True
        Me.ケース単位出荷_出荷Rb.Location = New System.Drawing.Point(72, 11)
        Me.ケース単位出荷_出荷Rb.Name = "ケース単位出荷_出荷Rb"
        Me.ケース単位出荷_出荷Rb.Size = New System.Drawing.Size(47, 16)
        Me.ケース単位出荷_出荷Rb.TabIndex = 0
        Me.ケース単位出荷_出荷Rb.Text = "出荷"
        Me.ケース単位出荷_出荷Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_在庫Rb.AutoSize = True
        Me.ケース単位出荷_在庫Rb.Checked = True
        Me.ケース単位出荷_在庫Rb.Location = New System.Drawing.Point(14, 11)
        Me.ケース単位出荷_在庫Rb.Name = "ケース単位出荷_在庫Rb"
        Me.ケース単位出荷_在庫Rb.Size = New System.Drawing.Size(47, 16)
        Me.ケース単位出荷_在庫Rb.TabIndex = 1
        Me.ケース単位出荷_在庫Rb.TabStop = True
        Me.ケース単位出荷_在庫Rb.Text = "在庫"
        Me.ケース単位出荷_在庫Rb.UseVisualStyleBackColor = True
        Me.GroupBox28.Location = New System.Drawing.Point(467, 314)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(417, 230)
        Me.GroupBox28.TabIndex = 22
        Me.GroupBox28.TabStop = False
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.Location = New System.Drawing.Point(3, 15)
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.Name = "ケース単位出荷_出荷作業Noと作業方法名Dgv"
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.RowHeadersWidth = 62
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.RowTemplate.Height = 21
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.Size = New System.Drawing.Size(411, 212)
        Me.ケース単位出荷_出荷作業Noと作業方法名Dgv.TabIndex = 0
        Me.GroupBox5.Location = New System.Drawing.Point(164, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(288, 33)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.ケース単位出荷_1日の物量Rb.AutoSize = True
        Me.ケース単位出荷_1日の物量Rb.Checked = True
        Me.ケース単位出荷_1日の物量Rb.Location = New System.Drawing.Point(16, 11)
        Me.ケース単位出荷_1日の物量Rb.Name = "ケース単位出荷_1日の物量Rb"
        Me.ケース単位出荷_1日の物量Rb.Size = New System.Drawing.Size(75, 16)
        Me.ケース単位出荷_1日の物量Rb.TabIndex = 0
        Me.ケース単位出荷_1日の物量Rb.TabStop = True
        Me.ケース単位出荷_1日の物量Rb.Text = "1日の物量"
        Me.ケース単位出荷_1日の物量Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_平均Rb.AutoSize = True
        Me.ケース単位出荷_平均Rb.Location = New System.Drawing.Point(95, 11)
        Me.ケース単位出荷_平均Rb.Name = "ケース単位出荷_平均Rb"
        Me.ケース単位出荷_平均Rb.Size = New System.Drawing.Size(83, 16)
        Me.ケース単位出荷_平均Rb.TabIndex = 0
        Me.ケース単位出荷_平均Rb.Text = "平均（時間）"
        Me.ケース単位出荷_平均Rb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_ピークRb.AutoSize = True
        Me.ケース単位出荷_ピークRb.Location = New System.Drawing.Point(186, 11)
        Me.ケース単位出荷_ピークRb.Name = "ケース単位出荷_ピークRb"
        Me.ケース単位出荷_ピークRb.Size = New System.Drawing.Size(98, 16)
        Me.ケース単位出荷_ピークRb.TabIndex = 0
        Me.ケース単位出荷_ピークRb.Text = "ピーク時（時間）"
        Me.ケース単位出荷_ピークRb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_作業開始B.Location = New System.Drawing.Point(21, 49)
        Me.ケース単位出荷_作業開始B.Name = "ケース単位出荷_作業開始B"
        Me.ケース単位出荷_作業開始B.Size = New System.Drawing.Size(422, 23)
        Me.ケース単位出荷_作業開始B.TabIndex = 20
        Me.ケース単位出荷_作業開始B.Text = "作業開始ボタン"
        Me.ケース単位出荷_作業開始B.UseVisualStyleBackColor = True
        Me.GroupBox11.Location = New System.Drawing.Point(467, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(420, 303)
        Me.GroupBox11.TabIndex = 21
        Me.GroupBox11.TabStop = False
        Me.ケース単位出荷_表示しないRb.AutoSize = True
        Me.ケース単位出荷_表示しないRb.Location = New System.Drawing.Point(7, 13)
        Me.ケース単位出荷_表示しないRb.Name = "ケース単位出荷_表示しないRb"
        Me.ケース単位出荷_表示しないRb.Size = New System.Drawing.Size(76, 16)
        Me.ケース単位出荷_表示しないRb.TabIndex = 0
        Me.ケース単位出荷_表示しないRb.TabStop = True
        Me.ケース単位出荷_表示しないRb.Text = "表示しない"
        Me.ケース単位出荷_表示しないRb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_荷姿Rｂ.AutoSize = True
        Me.ケース単位出荷_荷姿Rｂ.Location = New System.Drawing.Point(89, 13)
        Me.ケース単位出荷_荷姿Rｂ.Name = "ケース単位出荷_荷姿Rｂ"
        Me.ケース単位出荷_荷姿Rｂ.Size = New System.Drawing.Size(47, 16)
        Me.ケース単位出荷_荷姿Rｂ.TabIndex = 0
        Me.ケース単位出荷_荷姿Rｂ.TabStop = True
        Me.ケース単位出荷_荷姿Rｂ.Text = "荷姿"
        Me.ケース単位出荷_荷姿Rｂ.UseVisualStyleBackColor = True
        Me.ケース単位出荷_作業イメージRb.AutoSize = True
        Me.ケース単位出荷_作業イメージRb.Location = New System.Drawing.Point(145, 13)
        Me.ケース単位出荷_作業イメージRb.Name = "ケース単位出荷_作業イメージRb"
        Me.ケース単位出荷_作業イメージRb.Size = New System.Drawing.Size(84, 16)
        Me.ケース単位出荷_作業イメージRb.TabIndex = 0
        Me.ケース単位出荷_作業イメージRb.TabStop = True
        Me.ケース単位出荷_作業イメージRb.Text = "作業イメージ"
        Me.ケース単位出荷_作業イメージRb.UseVisualStyleBackColor = True
        Me.ケース単位出荷_面積計算基準.AutoSize = True
        Me.ケース単位出荷_面積計算基準.Location = New System.Drawing.Point(235, 13)
        Me.ケース単位出荷_面積計算基準.Name = "ケース単位出荷_面積計算基準"
        Me.ケース単位出荷_面積計算基準.Size = New System.Drawing.Size(95, 16)
        Me.ケース単位出荷_面積計算基準.TabIndex = 0
        Me.ケース単位出荷_面積計算基準.TabStop = True
        Me.ケース単位出荷_面積計算基準.Text = "面積計算基準"
        Me.ケース単位出荷_面積計算基準.UseVisualStyleBackColor = True
        Me.ケース単位出荷_資料PictureBox.ErrorImage = Nothing
        Me.ケース単位出荷_資料PictureBox.InitialImage = Nothing
        Me.ケース単位出荷_資料PictureBox.Location = New System.Drawing.Point(3, 35)
        Me.ケース単位出荷_資料PictureBox.Name = "ケース単位出荷_資料PictureBox"
        Me.ケース単位出荷_資料PictureBox.Size = New System.Drawing.Size(411, 262)
        Me.ケース単位出荷_資料PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ケース単位出荷_資料PictureBox.TabIndex = 1
        Me.ケース単位出荷_資料PictureBox.TabStop = False
        Me.ケース単位出荷__色付けB.Location = New System.Drawing.Point(304, 316)
        Me.ケース単位出荷__色付けB.Name = "ケース単位出荷__色付けB"
        Me.ケース単位出荷__色付けB.Size = New System.Drawing.Size(137, 23)
        Me.ケース単位出荷__色付けB.TabIndex = 23
        Me.ケース単位出荷__色付けB.Text = "作業割付_色付け"
        Me.ケース単位出荷__色付けB.UseVisualStyleBackColor = True
        Me.バラ単位出荷へB.Location = New System.Drawing.Point(304, 532)
        Me.バラ単位出荷へB.Name = "バラ単位出荷へB"
        Me.バラ単位出荷へB.Size = New System.Drawing.Size(128, 23)
        Me.バラ単位出荷へB.TabIndex = 24
        Me.バラ単位出荷へB.Text = "バラ単位出荷へ"
        Me.バラ単位出荷へB.UseVisualStyleBackColor = True
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(14, 289)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(283, 64)
        Me.Label316.TabIndex = 25
        Me.全計算開始_再へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.全計算開始_再へBt.Location = New System.Drawing.Point(655, 1239)
        Me.全計算開始_再へBt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全計算開始_再へBt.Name = "全計算開始_再へBt"
        Me.全計算開始_再へBt.Size = New System.Drawing.Size(292, 34)
        Me.全計算開始_再へBt.TabIndex = 41
        Me.全計算開始_再へBt.Text = "全計算を再計算"
        Me.全計算開始_再へBt.UseVisualStyleBackColor = False
        Me.設備の割付_資料PictureBox.Location = New System.Drawing.Point(3, 15)
        Me.設備の割付_資料PictureBox.Name = "設備の割付_資料PictureBox"
        Me.設備の割付_資料PictureBox.Size = New System.Drawing.Size(411, 247)
        Me.設備の割付_資料PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.設備の割付_資料PictureBox.TabIndex = 0
        Me.設備の割付_資料PictureBox.TabStop = False
        Me.バラ単位出荷_資料PictureBox.Location = New System.Drawing.Point(6, 32)
        Me.バラ単位出荷_資料PictureBox.Name = "バラ単位出荷_資料PictureBox"
        Me.バラ単位出荷_資料PictureBox.Size = New System.Drawing.Size(411, 262)
        Me.バラ単位出荷_資料PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.バラ単位出荷_資料PictureBox.TabIndex = 1
        Me.バラ単位出荷_資料PictureBox.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2473, 1292)
        Me.Controls.Add(Me.全計算開始_再へBt)
        Me.Controls.Add(Me.製作者有効期限L)
        Me.Controls.Add(Me.メニュー画面へBt)
        Me.Controls.Add(Me.Tera計算2Tc)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "配送センター規模計算_改5From"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "配送センター規模計算_改5"
        Me.Tera計算2Tc.ResumeLayout(False)
        Me.全出荷データ集計Tbp.ResumeLayout(False)
        Me.全出荷データ集計Tbc.ResumeLayout(False)
        Me.出荷日選択Tp.ResumeLayout(False)
        Me.出荷日選択Tp.PerformLayout()
        Me.GroupBox76.ResumeLayout(False)
        Me.GroupBox76.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.出荷データ_全出荷集計1Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.全出荷データ集計_出荷作業区分Tp.ResumeLayout(False)
        Me.全出荷データ集計_ケース単位出荷TP.ResumeLayout(False)
        CType(Me.出荷データ_ケース単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.全出荷データ集計_バラ単位出荷TP.ResumeLayout(False)
        CType(Me.出荷データ_バラ単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.稼働時間及びピーク物量Tp.ResumeLayout(False)
        CType(Me.稼働時間及びピーク物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.出荷データ_日別全出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EIQデータTp.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.EIQ_Tp.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.補足データ_1gb.ResumeLayout(False)
        Me.補足データ_1gb.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.補足データ_2gb.ResumeLayout(False)
        Me.補足データ_2gb.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.EIQgb.ResumeLayout(False)
        Me.EIQgb.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.在庫量の推定Tbp.ResumeLayout(False)
        Me.在庫量の推定Tbp.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.出荷数と在庫数及び入荷数の関係PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.出荷Iランク別集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.在庫物量推定Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.入荷量の推定Tp.ResumeLayout(False)
        Me.入荷量の推定Tp.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        CType(Me.入荷荷姿Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.入荷量計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.スペース計算Tbp.ResumeLayout(False)
        Me.スペース計算Tbc.ResumeLayout(False)
        Me.入荷スペースTabPage.ResumeLayout(False)
        Me.入荷スペースTabPage.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.入荷トラック及び機器の諸元Tbc.ResumeLayout(False)
        Me.入荷計算結果TP.ResumeLayout(False)
        CType(Me.入荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.入荷トラック選択TP.ResumeLayout(False)
        CType(Me.入荷トラック仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        CType(Me.スペース計算_日入荷量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷スペースTabPage.ResumeLayout(False)
        Me.出荷スペースTabPage.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.バラ出荷梱包Tp.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.段ボールサイズ表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.出荷コンテナ仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.バラ出荷容積計算データTp.ResumeLayout(False)
        Me.バラ出荷容積計算データTp.PerformLayout()
        CType(Me.出荷梱包計算集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.出荷梱包計算データDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox68.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.出荷梱包条件G.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.トラック及び機器の諸元Tbc.ResumeLayout(False)
        Me.計算結果Tp.ResumeLayout(False)
        CType(Me.出荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷段ボール計算Tp.ResumeLayout(False)
        CType(Me.出荷段ボール計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷コンテナ計算Tp.ResumeLayout(False)
        CType(Me.出荷コンテナ計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷トラック仕様Tp.ResumeLayout(False)
        CType(Me.トラック仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.段ボールPL化トラック積載数Tp.ResumeLayout(False)
        CType(Me.段ボールPL化トラック積載容量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.輸送機器仕様Tp.ResumeLayout(False)
        CType(Me.輸送機器仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷コンテナ直積数Tp.ResumeLayout(False)
        CType(Me.出荷コンテナ直積数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷コンテナPL化積載数Tp.ResumeLayout(False)
        CType(Me.出荷コンテナPL化積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.トラック別搬送機器積載数Tp.ResumeLayout(False)
        CType(Me.トラック別搬送機器積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.輸送機器別出荷コンテナ積載数Tp.ResumeLayout(False)
        CType(Me.輸送機器別出荷コンテナ積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.出荷物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷作業スペースTabPage.ResumeLayout(False)
        Me.スペース区分_ケースバラ区分Tc.ResumeLayout(False)
        Me.ケース出荷Tp.ResumeLayout(False)
        Me.ケース出荷Tp.PerformLayout()
        CType(Me.出荷先別種まきスペース計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バラ出荷Tp.ResumeLayout(False)
        Me.バラ出荷Tp.PerformLayout()
        CType(Me.バラ棚集計1Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷作業スペース_棚Tc.ResumeLayout(False)
        Me.バラA1スペース計算Tp.ResumeLayout(False)
        Me.バラA1スペース計算Tp.PerformLayout()
        Me.A1バラ棚Tc.ResumeLayout(False)
        Me.A1フロー棚仕様Tp.ResumeLayout(False)
        Me.A1フロー棚仕様Tp.PerformLayout()
        Me.A1中量棚仕様Tp.ResumeLayout(False)
        Me.A1中量棚仕様Tp.PerformLayout()
        Me.バラA2スペース計算Tp.ResumeLayout(False)
        Me.バラA2スペース計算Tp.PerformLayout()
        Me.A2バラ棚Tc.ResumeLayout(False)
        Me.A2フロー棚仕様Tp.ResumeLayout(False)
        Me.A2フロー棚仕様Tp.PerformLayout()
        Me.A2中量棚仕様Tp.ResumeLayout(False)
        Me.A2中量棚仕様Tp.PerformLayout()
        Me.バラBスペース計算Tp.ResumeLayout(False)
        Me.バラBスペース計算Tp.PerformLayout()
        Me.Bバラ棚Tc.ResumeLayout(False)
        Me.Bフロー棚仕様Tp.ResumeLayout(False)
        Me.Bフロー棚仕様Tp.PerformLayout()
        Me.B中量棚仕様Tp.ResumeLayout(False)
        Me.B中量棚仕様Tp.PerformLayout()
        Me.バラCスペース計算Tp.ResumeLayout(False)
        Me.バラCスペース計算Tp.PerformLayout()
        Me.Cバラ棚Tc.ResumeLayout(False)
        Me.Cフロー棚仕様Tp.ResumeLayout(False)
        Me.Cフロー棚仕様Tp.PerformLayout()
        Me.C中量棚仕様Tp.ResumeLayout(False)
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.バラDスペース計算Tp.ResumeLayout(False)
        Me.バラDスペース計算Tp.PerformLayout()
        Me.Dバラ棚Tc.ResumeLayout(False)
        Me.Dフロー棚仕様Tp.ResumeLayout(False)
        Me.Dフロー棚仕様Tp.PerformLayout()
        Me.D中量棚仕様Tp.ResumeLayout(False)
        Me.D中量棚仕様Tp.PerformLayout()
        Me.バラ出荷の検品梱包Tp.ResumeLayout(False)
        Me.バラ出荷の検品梱包Tp.PerformLayout()
        CType(Me.バラ単位出荷の検品梱包Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷作業方法と平面積Gb.ResumeLayout(False)
        Me.出荷作業方法と平面積Gb.PerformLayout()
        CType(Me.出荷作業スペース_物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.保管スペースTabPage.ResumeLayout(False)
        Me.保管スペースTabPage.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.保管スペース設備設置計算Tb.ResumeLayout(False)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.ResumeLayout(False)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.PerformLayout()
        CType(Me.PL格納物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.固定PL棚Tp.ResumeLayout(False)
        Me.固定PL棚Tp.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.固定PL棚スペース計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PL電動棚１Tp.ResumeLayout(False)
        Me.PL電動棚１Tp.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.PL電動棚1スペース計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PL電動棚2Tp.ResumeLayout(False)
        Me.PL電動棚2Tp.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.PL電動棚2スペース計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.プッシュバック棚Tp.ResumeLayout(False)
        Me.プッシュバック棚Tp.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.プッシュバック棚スペース計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PL自動倉庫Tp.ResumeLayout(False)
        Me.PL自動倉庫Tp.PerformLayout()
        Me.保管スペース_自動倉庫の取り扱い.ResumeLayout(False)
        Me.保管スペース_自動倉庫の取り扱い.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.出荷ランクと保管設備割当G.ResumeLayout(False)
        CType(Me.出荷ランクと保管設備割当Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.事務所福利厚生スペースTabPage3.ResumeLayout(False)
        Me.TabControl12.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox75.ResumeLayout(False)
        Me.TabControl14.ResumeLayout(False)
        Me.TabControl13.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox74.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabControl15.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.物流スペース集計TabPage.ResumeLayout(False)
        Me.物流スペース集計TabPage.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        CType(Me.メイン通路Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl8.ResumeLayout(False)
        Me.物流スペース集計Tp.ResumeLayout(False)
        CType(Me.スペース面積集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox60.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.建屋面積設定Tp.ResumeLayout(False)
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox63.PerformLayout()
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox65.PerformLayout()
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox66.PerformLayout()
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox64.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        CType(Me.縦横面積L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl9.ResumeLayout(False)
        Me.建屋計算条件及び説明Tp.ResumeLayout(False)
        Me.建屋計算条件及び説明Tp.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.建屋40パターン計算Tp.ResumeLayout(False)
        CType(Me.建屋40パターン計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.母屋平面寸法Tp.ResumeLayout(False)
        Me.母屋平面寸法Tp.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.建屋立面寸法Tp.ResumeLayout(False)
        Me.建屋立面寸法Tp.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.別棟PL自動倉庫Tp.ResumeLayout(False)
        Me.別棟PL自動倉庫Tp.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.敷地面積Tp.ResumeLayout(False)
        Me.敷地面積Tp.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.TabControl6.ResumeLayout(False)
        Me.建屋仕様と投影面積Tp.ResumeLayout(False)
        CType(Me.建屋仕様と投影面積Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.建屋敷地一覧Tp.ResumeLayout(False)
        CType(Me.建屋敷地一覧Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.トラック旋回寸法Tp.ResumeLayout(False)
        CType(Me.トラック旋回寸法Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.建屋と敷地Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業DgvTp.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ケースバラDataTp.ResumeLayout(False)
        Me.ケースバラDataTp.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.TA10_ケースバラデータEIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA10_ケースバラデータEQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA10_ケースバラデータIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ケースDataTp.ResumeLayout(False)
        Me.ケースDataTp.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.TA20_ケースデータEIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA20_ケースデータIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA20_ケースデータEQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バラDataTp.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.TA30_バラデータEIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA30_バラデータEQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA40_バラデータEQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TA30_バラデータIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設定在庫Tp.ResumeLayout(False)
        Me.設定在庫Gb.ResumeLayout(False)
        Me.設定在庫Gb.PerformLayout()
        CType(Me.設定在庫_バラ在庫Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定在庫_ケース在庫Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設定在庫_全在庫Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業Dgv1Tp.ResumeLayout(False)
        Me.作業Dgv1Tp.PerformLayout()
        CType(Me.作業Dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.保管設備Noと設備名Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設備の割付_保管設備Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.全物量マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.バラ単位出荷_マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.バラ単位出荷_作業方法Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.バラ単位出荷_出荷作業Noと作業方法名Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ケース単位出荷_マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ケース単位出荷_作業方法Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ケース単位出荷_出荷作業Noと作業方法名Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ケース単位出荷_資料PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.設備の割付_資料PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.バラ単位出荷_資料PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
