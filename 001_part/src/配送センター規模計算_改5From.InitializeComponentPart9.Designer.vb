Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'A2中量棚_間口計算容積Tb
        '
        Me.A2中量棚_間口計算容積Tb.Name = "A2中量棚_間口計算容積Tb"
        Me.A2中量棚_間口計算容積Tb.ReadOnly = True
        Me.A2中量棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2中量棚_間口計算容積Tb.TabIndex = 29
        Me.A2中量棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(17, 192)
        Me.Label404.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(62, 18)
        Me.Label404.TabIndex = 33
        Me.Label404.Text = "間口幅"
        '
        'A2中量棚_間口有効幅Tb
        '
        Me.A2中量棚_間口有効幅Tb.Location = New System.Drawing.Point(10, 214)
        Me.A2中量棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_間口有効幅Tb.Name = "A2中量棚_間口有効幅Tb"
        Me.A2中量棚_間口有効幅Tb.ReadOnly = True
        Me.A2中量棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚_間口有効幅Tb.TabIndex = 30
        Me.A2中量棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A2中量棚棚当りPic通路面積Tb
        '
        Me.A2中量棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(210, 129)
        Me.A2中量棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚棚当りPic通路面積Tb.Name = "A2中量棚棚当りPic通路面積Tb"
        Me.A2中量棚棚当りPic通路面積Tb.ReadOnly = True
        Me.A2中量棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚棚当りPic通路面積Tb.TabIndex = 31
        Me.A2中量棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(60, 164)
        Me.Label405.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(211, 18)
        Me.Label405.TabIndex = 22
        Me.Label405.Text = "補充通路  (Pic通路と共有）"
        '
        'A2中量棚棚当り面積Tb
        '
        Me.A2中量棚棚当り面積Tb.Location = New System.Drawing.Point(210, 99)
        Me.A2中量棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚棚当り面積Tb.Name = "A2中量棚棚当り面積Tb"
        Me.A2中量棚棚当り面積Tb.ReadOnly = True
        Me.A2中量棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚棚当り面積Tb.TabIndex = 26
        Me.A2中量棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(350, 110)
        Me.Label406.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(127, 18)
        Me.Label406.TabIndex = 23
        Me.Label406.Text = "棚当り平面積計"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(58, 132)
        Me.Label407.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(131, 18)
        Me.Label407.TabIndex = 21
        Me.Label407.Text = "Pic通路面積/棚"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(23, 102)
        Me.Label408.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(161, 18)
        Me.Label408.TabIndex = 20
        Me.Label408.Text = "中量棚平面面積/棚"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(37, 42)
        Me.Label409.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(44, 18)
        Me.Label409.TabIndex = 17
        Me.Label409.Text = "棚幅"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(403, 42)
        Me.Label410.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(89, 18)
        Me.Label410.TabIndex = 16
        Me.Label410.Text = "間口数/段"
        '
        'A2中量棚幅Cb
        '
        Me.A2中量棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2中量棚幅Cb.AutoCompleteCustomSource.AddRange(New String() {"2400", "2100", "1800", "1500", "1200"})
        Me.A2中量棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚幅Cb.FormattingEnabled = True
        Me.A2中量棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.A2中量棚幅Cb.Location = New System.Drawing.Point(33, 50)
        Me.A2中量棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚幅Cb.Name = "A2中量棚幅Cb"
        Me.A2中量棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2中量棚幅Cb.TabIndex = 14
        Me.A2中量棚幅Cb.Text = "1800"
        '
        'A2中量棚段当り間口数Cb
        '
        Me.A2中量棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2中量棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚段当り間口数Cb.FormattingEnabled = True
        Me.A2中量棚段当り間口数Cb.Items.AddRange(New Object() {"8", "7", "6", "5", "4", "3", "2"})
        Me.A2中量棚段当り間口数Cb.Location = New System.Drawing.Point(430, 50)
        Me.A2中量棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚段当り間口数Cb.Name = "A2中量棚段当り間口数Cb"
        Me.A2中量棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.A2中量棚段当り間口数Cb.TabIndex = 13
        Me.A2中量棚段当り間口数Cb.Text = "4"
        '
        'A2中量棚奥行Cb
        '
        Me.A2中量棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2中量棚奥行Cb.AutoCompleteCustomSource.AddRange(New String() {"2050", "1650", "1250"})
        Me.A2中量棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚奥行Cb.FormattingEnabled = True
        Me.A2中量棚奥行Cb.Items.AddRange(New Object() {"300", "450", "600", "900"})
        Me.A2中量棚奥行Cb.Location = New System.Drawing.Point(130, 50)
        Me.A2中量棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚奥行Cb.Name = "A2中量棚奥行Cb"
        Me.A2中量棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2中量棚奥行Cb.TabIndex = 12
        Me.A2中量棚奥行Cb.Text = "600"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(300, 42)
        Me.Label411.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(80, 18)
        Me.Label411.TabIndex = 18
        Me.Label411.Text = "有効段数"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(122, 42)
        Me.Label412.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(62, 18)
        Me.Label412.TabIndex = 19
        Me.Label412.Text = "棚奥行"
        '
        'A2中量棚段数Cb
        '
        Me.A2中量棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2中量棚段数Cb.AutoCompleteCustomSource.AddRange(New String() {"5", "4", "3"})
        Me.A2中量棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚段数Cb.FormattingEnabled = True
        Me.A2中量棚段数Cb.Items.AddRange(New Object() {"7", "6", "5", "4", "3"})
        Me.A2中量棚段数Cb.Location = New System.Drawing.Point(328, 50)
        Me.A2中量棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚段数Cb.Name = "A2中量棚段数Cb"
        Me.A2中量棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.A2中量棚段数Cb.TabIndex = 10
        Me.A2中量棚段数Cb.Text = "5"
        '
        'A2中量棚高Cb
        '
        Me.A2中量棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2中量棚高Cb.AutoCompleteCustomSource.AddRange(New String() {"2114", "1814"})
        Me.A2中量棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚高Cb.FormattingEnabled = True
        Me.A2中量棚高Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.A2中量棚高Cb.Location = New System.Drawing.Point(225, 50)
        Me.A2中量棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚高Cb.Name = "A2中量棚高Cb"
        Me.A2中量棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2中量棚高Cb.TabIndex = 11
        Me.A2中量棚高Cb.Text = "2100"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(227, 42)
        Me.Label413.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(44, 18)
        Me.Label413.TabIndex = 15
        Me.Label413.Text = "棚高"
        '
        'A2中量棚Rb
        '
        Me.A2中量棚Rb.AutoSize = True
        Me.A2中量棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚Rb.Location = New System.Drawing.Point(268, 2)
        Me.A2中量棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚Rb.Name = "A2中量棚Rb"
        Me.A2中量棚Rb.Size = New System.Drawing.Size(87, 22)
        Me.A2中量棚Rb.TabIndex = 40
        Me.A2中量棚Rb.Text = "中量棚"
        Me.A2中量棚Rb.UseVisualStyleBackColor = False
        '
        'A2フロー棚Rb
        '
        Me.A2フロー棚Rb.AutoSize = True
        Me.A2フロー棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚Rb.Checked = True
        Me.A2フロー棚Rb.Location = New System.Drawing.Point(137, 3)
        Me.A2フロー棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚Rb.Name = "A2フロー棚Rb"
        Me.A2フロー棚Rb.Size = New System.Drawing.Size(91, 22)
        Me.A2フロー棚Rb.TabIndex = 39
        Me.A2フロー棚Rb.TabStop = True
        Me.A2フロー棚Rb.Text = "フロー棚"
        Me.A2フロー棚Rb.UseVisualStyleBackColor = False
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Location = New System.Drawing.Point(35, 4)
        Me.Label451.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(80, 18)
        Me.Label451.TabIndex = 35
        Me.Label451.Text = "棚仕選択"
        '
        'バラBスペース計算Tp
        '
        Me.バラBスペース計算Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.バラBスペース計算Tp.Controls.Add(Me.Bバラ棚Tc)
        Me.バラBスペース計算Tp.Controls.Add(Me.B中量棚Rb)
        Me.バラBスペース計算Tp.Controls.Add(Me.Bフロー棚Rb)
        Me.バラBスペース計算Tp.Controls.Add(Me.Label489)
        Me.バラBスペース計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラBスペース計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラBスペース計算Tp.Name = "バラBスペース計算Tp"
        Me.バラBスペース計算Tp.Size = New System.Drawing.Size(597, 409)
        Me.バラBスペース計算Tp.TabIndex = 4
        Me.バラBスペース計算Tp.Text = "バラB計算"
        '
        'Bバラ棚Tc
        '
        Me.Bバラ棚Tc.Controls.Add(Me.Bフロー棚仕様Tp)
        Me.Bバラ棚Tc.Controls.Add(Me.B中量棚仕様Tp)
        Me.Bバラ棚Tc.Location = New System.Drawing.Point(22, 33)
        Me.Bバラ棚Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bバラ棚Tc.Name = "Bバラ棚Tc"
        Me.Bバラ棚Tc.SelectedIndex = 0
        Me.Bバラ棚Tc.Size = New System.Drawing.Size(535, 364)
        Me.Bバラ棚Tc.TabIndex = 41
        '
        'Bフロー棚仕様Tp
        '
        Me.Bフロー棚仕様Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label71)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label418)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label419)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label420)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_棚当り平面積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label452)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口容積充填率Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_面積倍率Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label453)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label488)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label454)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label455)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口有効容積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label456)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口有効高Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口有効奥行Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_棚当り計算間口数Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_棚当り計算容積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口計算容積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label459)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_間口有効幅Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚_棚当り補充通路面積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚棚当りPic通路面積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label460)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚棚当り面積Tb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label461)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label462)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label463)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label464)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label465)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚幅Cb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚段当り間口数Cb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚奥行Cb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label466)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label467)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚段数Cb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Bフロー棚高Cb)
        Me.Bフロー棚仕様Tp.Controls.Add(Me.Label468)
        Me.Bフロー棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.Bフロー棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚仕様Tp.Name = "Bフロー棚仕様Tp"
        Me.Bフロー棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚仕様Tp.Size = New System.Drawing.Size(527, 332)
        Me.Bフロー棚仕様Tp.TabIndex = 1
        Me.Bフロー棚仕様Tp.Text = "フロー棚仕様"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(475, 129)
        Me.Label71.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 18)
        Me.Label71.TabIndex = 47
        Me.Label71.Text = "㎡"
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(215, 264)
        Me.Label418.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(89, 18)
        Me.Label418.TabIndex = 46
        Me.Label418.Text = "間口数/棚"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(123, 264)
        Me.Label419.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(71, 18)
        Me.Label419.TabIndex = 45
        Me.Label419.Text = "容積/棚"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(20, 264)
        Me.Label420.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(89, 18)
        Me.Label420.TabIndex = 44
        Me.Label420.Text = "容積/間口"
        '
        'Bフロー棚_棚当り平面積Tb
        '
        Me.Bフロー棚_棚当り平面積Tb.Location = New System.Drawing.Point(403, 124)
        Me.Bフロー棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_棚当り平面積Tb.Name = "Bフロー棚_棚当り平面積Tb"
        Me.Bフロー棚_棚当り平面積Tb.ReadOnly = True
        Me.Bフロー棚_棚当り平面積Tb.Size = New System.Drawing.Size(62, 25)
        Me.Bフロー棚_棚当り平面積Tb.TabIndex = 41
        Me.Bフロー棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(475, 224)
        Me.Label452.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(17, 18)
        Me.Label452.TabIndex = 40
        Me.Label452.Text = "%"
        '
        'Bフロー棚_間口容積充填率Tb
        '
        Me.Bフロー棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚_間口容積充填率Tb.Location = New System.Drawing.Point(408, 219)
        Me.Bフロー棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口容積充填率Tb.Name = "Bフロー棚_間口容積充填率Tb"
        Me.Bフロー棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.Bフロー棚_間口容積充填率Tb.TabIndex = 39
        Me.Bフロー棚_間口容積充填率Tb.Text = "75"
        Me.Bフロー棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_面積倍率Tb
        '
        Me.Bフロー棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚_面積倍率Tb.Location = New System.Drawing.Point(433, 284)
        Me.Bフロー棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_面積倍率Tb.Name = "Bフロー棚_面積倍率Tb"
        Me.Bフロー棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.Bフロー棚_面積倍率Tb.TabIndex = 38
        Me.Bフロー棚_面積倍率Tb.Text = "110"
        Me.Bフロー棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(400, 196)
        Me.Label453.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(98, 18)
        Me.Label453.TabIndex = 38
        Me.Label453.Text = "間口充填率"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(348, 291)
        Me.Label488.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(124, 18)
        Me.Label488.TabIndex = 37
        Me.Label488.Text = "面積倍率       %"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(302, 196)
        Me.Label454.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(80, 18)
        Me.Label454.TabIndex = 37
        Me.Label454.Text = "間口容積"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(205, 196)
        Me.Label455.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(62, 18)
        Me.Label455.TabIndex = 36
        Me.Label455.Text = "間口高"
        '
        'Bフロー棚_間口有効容積Tb
        '
        Me.Bフロー棚_間口有効容積Tb.Location = New System.Drawing.Point(303, 219)
        Me.Bフロー棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口有効容積Tb.Name = "Bフロー棚_間口有効容積Tb"
        Me.Bフロー棚_間口有効容積Tb.ReadOnly = True
        Me.Bフロー棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚_間口有効容積Tb.TabIndex = 30
        Me.Bフロー棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(103, 196)
        Me.Label456.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(80, 18)
        Me.Label456.TabIndex = 35
        Me.Label456.Text = "間口奥行"
        '
        'Bフロー棚_間口有効高Tb
        '
        Me.Bフロー棚_間口有効高Tb.Location = New System.Drawing.Point(197, 219)
        Me.Bフロー棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口有効高Tb.Name = "Bフロー棚_間口有効高Tb"
        Me.Bフロー棚_間口有効高Tb.ReadOnly = True
        Me.Bフロー棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚_間口有効高Tb.TabIndex = 29
        Me.Bフロー棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_間口有効奥行Tb
        '
        Me.Bフロー棚_間口有効奥行Tb.Location = New System.Drawing.Point(103, 219)
        Me.Bフロー棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口有効奥行Tb.Name = "Bフロー棚_間口有効奥行Tb"
        Me.Bフロー棚_間口有効奥行Tb.ReadOnly = True
        Me.Bフロー棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚_間口有効奥行Tb.TabIndex = 28
        Me.Bフロー棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_棚当り計算間口数Tb
        '
        Me.Bフロー棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(227, 286)
        Me.Bフロー棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_棚当り計算間口数Tb.Name = "Bフロー棚_棚当り計算間口数Tb"
        Me.Bフロー棚_棚当り計算間口数Tb.ReadOnly = True
        Me.Bフロー棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.Bフロー棚_棚当り計算間口数Tb.TabIndex = 27
        Me.Bフロー棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_棚当り計算容積Tb
        '
        Me.Bフロー棚_棚当り計算容積Tb.Location = New System.Drawing.Point(127, 286)
        Me.Bフロー棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_棚当り計算容積Tb.Name = "Bフロー棚_棚当り計算容積Tb"
        Me.Bフロー棚_棚当り計算容積Tb.ReadOnly = True
        Me.Bフロー棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.Bフロー棚_棚当り計算容積Tb.TabIndex = 27
        Me.Bフロー棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_間口計算容積Tb
        '
        Me.Bフロー棚_間口計算容積Tb.Location = New System.Drawing.Point(35, 286)
        Me.Bフロー棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口計算容積Tb.Name = "Bフロー棚_間口計算容積Tb"
        Me.Bフロー棚_間口計算容積Tb.ReadOnly = True
        Me.Bフロー棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.Bフロー棚_間口計算容積Tb.TabIndex = 26
        Me.Bフロー棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(18, 196)
        Me.Label459.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(62, 18)
        Me.Label459.TabIndex = 32
        Me.Label459.Text = "間口幅"
        '
        'Bフロー棚_間口有効幅Tb
        '
        Me.Bフロー棚_間口有効幅Tb.Location = New System.Drawing.Point(12, 219)
        Me.Bフロー棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_間口有効幅Tb.Name = "Bフロー棚_間口有効幅Tb"
        Me.Bフロー棚_間口有効幅Tb.ReadOnly = True
        Me.Bフロー棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚_間口有効幅Tb.TabIndex = 31
        Me.Bフロー棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚_棚当り補充通路面積Tb
        '
        Me.Bフロー棚_棚当り補充通路面積Tb.Location = New System.Drawing.Point(212, 154)
        Me.Bフロー棚_棚当り補充通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚_棚当り補充通路面積Tb.Name = "Bフロー棚_棚当り補充通路面積Tb"
        Me.Bフロー棚_棚当り補充通路面積Tb.ReadOnly = True
        Me.Bフロー棚_棚当り補充通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚_棚当り補充通路面積Tb.TabIndex = 25
        Me.Bフロー棚_棚当り補充通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bフロー棚棚当りPic通路面積Tb
        '
        Me.Bフロー棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(212, 124)
        Me.Bフロー棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚棚当りPic通路面積Tb.Name = "Bフロー棚棚当りPic通路面積Tb"
        Me.Bフロー棚棚当りPic通路面積Tb.ReadOnly = True
        Me.Bフロー棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚棚当りPic通路面積Tb.TabIndex = 24
        Me.Bフロー棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(45, 159)
        Me.Label460.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(143, 18)
        Me.Label460.TabIndex = 22
        Me.Label460.Text = "補充通路面積/棚"
        '
        'Bフロー棚棚当り面積Tb
        '
        Me.Bフロー棚棚当り面積Tb.Location = New System.Drawing.Point(212, 94)
        Me.Bフロー棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚棚当り面積Tb.Name = "Bフロー棚棚当り面積Tb"
        Me.Bフロー棚棚当り面積Tb.ReadOnly = True
        Me.Bフロー棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Bフロー棚棚当り面積Tb.TabIndex = 23
        Me.Bフロー棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(348, 105)
        Me.Label461.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(127, 18)
        Me.Label461.TabIndex = 21
        Me.Label461.Text = "棚当り平面積計"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(60, 128)
        Me.Label462.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(131, 18)
        Me.Label462.TabIndex = 20
        Me.Label462.Text = "Pic通路面積/棚"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(23, 98)
        Me.Label463.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(165, 18)
        Me.Label463.TabIndex = 19
        Me.Label463.Text = "フロー棚平面面積/棚"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(38, 26)
        Me.Label464.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(44, 18)
        Me.Label464.TabIndex = 18
        Me.Label464.Text = "棚幅"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(395, 26)
        Me.Label465.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(89, 18)
        Me.Label465.TabIndex = 17
        Me.Label465.Text = "間口数/段"
        '
        'Bフロー棚幅Cb
        '
        Me.Bフロー棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bフロー棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚幅Cb.FormattingEnabled = True
        Me.Bフロー棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800", "1500", "1200"})
        Me.Bフロー棚幅Cb.Location = New System.Drawing.Point(25, 38)
        Me.Bフロー棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚幅Cb.Name = "Bフロー棚幅Cb"
        Me.Bフロー棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.Bフロー棚幅Cb.TabIndex = 12
        Me.Bフロー棚幅Cb.Text = "2400"
        '
        'Bフロー棚段当り間口数Cb
        '
        Me.Bフロー棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bフロー棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚段当り間口数Cb.FormattingEnabled = True
        Me.Bフロー棚段当り間口数Cb.Items.AddRange(New Object() {"6", "5", "4", "3"})
        Me.Bフロー棚段当り間口数Cb.Location = New System.Drawing.Point(413, 38)
        Me.Bフロー棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚段当り間口数Cb.Name = "Bフロー棚段当り間口数Cb"
        Me.Bフロー棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.Bフロー棚段当り間口数Cb.TabIndex = 11
        Me.Bフロー棚段当り間口数Cb.Text = "5"
        '
        'Bフロー棚奥行Cb
        '
        Me.Bフロー棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bフロー棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚奥行Cb.FormattingEnabled = True
        Me.Bフロー棚奥行Cb.Items.AddRange(New Object() {"2050", "1650", "1250"})
        Me.Bフロー棚奥行Cb.Location = New System.Drawing.Point(122, 38)
        Me.Bフロー棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚奥行Cb.Name = "Bフロー棚奥行Cb"
        Me.Bフロー棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.Bフロー棚奥行Cb.TabIndex = 10
        Me.Bフロー棚奥行Cb.Text = "2050"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Location = New System.Drawing.Point(317, 26)
        Me.Label466.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(44, 18)
        Me.Label466.TabIndex = 16
        Me.Label466.Text = "段数"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(123, 26)
        Me.Label467.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(62, 18)
        Me.Label467.TabIndex = 15
        Me.Label467.Text = "棚奥行"
        '
        'Bフロー棚段数Cb
        '
        Me.Bフロー棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bフロー棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚段数Cb.FormattingEnabled = True
        Me.Bフロー棚段数Cb.Items.AddRange(New Object() {"5", "4", "3", "2"})
        Me.Bフロー棚段数Cb.Location = New System.Drawing.Point(320, 38)
        Me.Bフロー棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚段数Cb.Name = "Bフロー棚段数Cb"
        Me.Bフロー棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.Bフロー棚段数Cb.TabIndex = 9
        Me.Bフロー棚段数Cb.Text = "4"
        '
        'Bフロー棚高Cb
        '
        Me.Bフロー棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bフロー棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚高Cb.FormattingEnabled = True
        Me.Bフロー棚高Cb.Items.AddRange(New Object() {"1814", "2114"})
        Me.Bフロー棚高Cb.Location = New System.Drawing.Point(217, 38)
        Me.Bフロー棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚高Cb.Name = "Bフロー棚高Cb"
        Me.Bフロー棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.Bフロー棚高Cb.TabIndex = 13
        Me.Bフロー棚高Cb.Text = "2114"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(217, 26)
        Me.Label468.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(44, 18)
        Me.Label468.TabIndex = 14
        Me.Label468.Text = "棚高"
        '
        'B中量棚仕様Tp
        '
        Me.B中量棚仕様Tp.Controls.Add(Me.B最上段間口指定無しRb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_全段間口指定Rb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_面積倍率Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label437)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label430)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label431)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label432)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label469)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_棚当り平面積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label470)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口容積充填率Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label471)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label472)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label473)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口有効容積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label474)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口有効高Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口有効奥行Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_棚当り計算間口数Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_棚当り計算容積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口計算容積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label478)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚_間口有効幅Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚棚当りPic通路面積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label479)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚棚当り面積Tb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label480)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label481)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label482)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label483)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label484)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚幅Cb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚段当り間口数Cb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚奥行Cb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label485)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label486)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚段数Cb)
        Me.B中量棚仕様Tp.Controls.Add(Me.B中量棚高Cb)
        Me.B中量棚仕様Tp.Controls.Add(Me.Label487)
        Me.B中量棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.B中量棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚仕様Tp.Name = "B中量棚仕様Tp"
        Me.B中量棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚仕様Tp.Size = New System.Drawing.Size(527, 332)
        Me.B中量棚仕様Tp.TabIndex = 0
        Me.B中量棚仕様Tp.Text = "中量棚仕様"
        Me.B中量棚仕様Tp.UseVisualStyleBackColor = True
        '
        'B最上段間口指定無しRb
        '
        Me.B最上段間口指定無しRb.AutoSize = True
        Me.B最上段間口指定無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B最上段間口指定無しRb.Checked = True
        Me.B最上段間口指定無しRb.Location = New System.Drawing.Point(213, 6)
        Me.B最上段間口指定無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B最上段間口指定無しRb.Name = "B最上段間口指定無しRb"
        Me.B最上段間口指定無しRb.Size = New System.Drawing.Size(172, 22)
        Me.B最上段間口指定無しRb.TabIndex = 58
        Me.B最上段間口指定無しRb.TabStop = True
        Me.B最上段間口指定無しRb.Text = "天板間口指定無し"
        Me.B最上段間口指定無しRb.UseVisualStyleBackColor = False
        '
        'B中量棚_全段間口指定Rb
        '
        Me.B中量棚_全段間口指定Rb.AutoSize = True
        Me.B中量棚_全段間口指定Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚_全段間口指定Rb.Location = New System.Drawing.Point(45, 6)
        Me.B中量棚_全段間口指定Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_全段間口指定Rb.Name = "B中量棚_全段間口指定Rb"
        Me.B中量棚_全段間口指定Rb.Size = New System.Drawing.Size(141, 22)
        Me.B中量棚_全段間口指定Rb.TabIndex = 59
        Me.B中量棚_全段間口指定Rb.Text = "天板間口指定"
        Me.B中量棚_全段間口指定Rb.UseVisualStyleBackColor = False
        '
        'B中量棚_面積倍率Tb
        '
        Me.B中量棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚_面積倍率Tb.Location = New System.Drawing.Point(455, 291)
        Me.B中量棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_面積倍率Tb.Name = "B中量棚_面積倍率Tb"
        Me.B中量棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.B中量棚_面積倍率Tb.TabIndex = 57
        Me.B中量棚_面積倍率Tb.Text = "110"
        Me.B中量棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(367, 296)
        Me.Label437.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(124, 18)
        Me.Label437.TabIndex = 56
        Me.Label437.Text = "面積倍率       %"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(203, 268)
        Me.Label430.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(89, 18)
        Me.Label430.TabIndex = 55
        Me.Label430.Text = "間口数/棚"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(112, 268)
        Me.Label431.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(71, 18)
        Me.Label431.TabIndex = 54
        Me.Label431.Text = "容積/棚"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(8, 268)
        Me.Label432.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(89, 18)
        Me.Label432.TabIndex = 53
        Me.Label432.Text = "容積/間口"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(450, 138)
        Me.Label469.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(26, 18)
        Me.Label469.TabIndex = 44
        Me.Label469.Text = "㎡"
        '
        'B中量棚_棚当り平面積Tb
        '
        Me.B中量棚_棚当り平面積Tb.Location = New System.Drawing.Point(377, 130)
        Me.B中量棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_棚当り平面積Tb.Name = "B中量棚_棚当り平面積Tb"
        Me.B中量棚_棚当り平面積Tb.ReadOnly = True
        Me.B中量棚_棚当り平面積Tb.Size = New System.Drawing.Size(66, 25)
        Me.B中量棚_棚当り平面積Tb.TabIndex = 43
        Me.B中量棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(473, 230)
        Me.Label470.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(17, 18)
        Me.Label470.TabIndex = 42
        Me.Label470.Text = "%"
        '
        'B中量棚_間口容積充填率Tb
        '
        Me.B中量棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚_間口容積充填率Tb.Location = New System.Drawing.Point(407, 222)
        Me.B中量棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口容積充填率Tb.Name = "B中量棚_間口容積充填率Tb"
        Me.B中量棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.B中量棚_間口容積充填率Tb.TabIndex = 41
        Me.B中量棚_間口容積充填率Tb.Text = "80"
        Me.B中量棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(398, 200)
        Me.Label471.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(98, 18)
        Me.Label471.TabIndex = 39
        Me.Label471.Text = "間口充填率"
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(300, 200)
        Me.Label472.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(80, 18)
        Me.Label472.TabIndex = 38
        Me.Label472.Text = "間口容積"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(203, 200)
        Me.Label473.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(62, 18)
        Me.Label473.TabIndex = 37
        Me.Label473.Text = "間口高"
        '
        'B中量棚_間口有効容積Tb
        '
        Me.B中量棚_間口有効容積Tb.Location = New System.Drawing.Point(302, 222)
        Me.B中量棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口有効容積Tb.Name = "B中量棚_間口有効容積Tb"
        Me.B中量棚_間口有効容積Tb.ReadOnly = True
        Me.B中量棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚_間口有効容積Tb.TabIndex = 32
        Me.B中量棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Location = New System.Drawing.Point(102, 200)
        Me.Label474.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(80, 18)
        Me.Label474.TabIndex = 36
        Me.Label474.Text = "間口奥行"
        '
        'B中量棚_間口有効高Tb
        '
        Me.B中量棚_間口有効高Tb.Location = New System.Drawing.Point(195, 222)
        Me.B中量棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口有効高Tb.Name = "B中量棚_間口有効高Tb"
        Me.B中量棚_間口有効高Tb.ReadOnly = True
        Me.B中量棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚_間口有効高Tb.TabIndex = 24
        Me.B中量棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B中量棚_間口有効奥行Tb
        '
        Me.B中量棚_間口有効奥行Tb.Location = New System.Drawing.Point(102, 222)
        Me.B中量棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口有効奥行Tb.Name = "B中量棚_間口有効奥行Tb"
        Me.B中量棚_間口有効奥行Tb.ReadOnly = True
        Me.B中量棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚_間口有効奥行Tb.TabIndex = 25
        Me.B中量棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B中量棚_棚当り計算間口数Tb
        '
        Me.B中量棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(215, 291)
        Me.B中量棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_棚当り計算間口数Tb.Name = "B中量棚_棚当り計算間口数Tb"
        Me.B中量棚_棚当り計算間口数Tb.ReadOnly = True
        Me.B中量棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.B中量棚_棚当り計算間口数Tb.TabIndex = 27
        Me.B中量棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B中量棚_棚当り計算容積Tb
        '
        Me.B中量棚_棚当り計算容積Tb.Location = New System.Drawing.Point(107, 291)
        Me.B中量棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_棚当り計算容積Tb.Name = "B中量棚_棚当り計算容積Tb"
        Me.B中量棚_棚当り計算容積Tb.ReadOnly = True
        Me.B中量棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.B中量棚_棚当り計算容積Tb.TabIndex = 28
        Me.B中量棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B中量棚_間口計算容積Tb
        '
        Me.B中量棚_間口計算容積Tb.Location = New System.Drawing.Point(20, 291)
        Me.B中量棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口計算容積Tb.Name = "B中量棚_間口計算容積Tb"
        Me.B中量棚_間口計算容積Tb.ReadOnly = True
        Me.B中量棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.B中量棚_間口計算容積Tb.TabIndex = 29
        Me.B中量棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(17, 200)
        Me.Label478.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(62, 18)
        Me.Label478.TabIndex = 33
        Me.Label478.Text = "間口幅"
        '
        'B中量棚_間口有効幅Tb
        '
        Me.B中量棚_間口有効幅Tb.Location = New System.Drawing.Point(10, 222)
        Me.B中量棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚_間口有効幅Tb.Name = "B中量棚_間口有効幅Tb"
        Me.B中量棚_間口有効幅Tb.ReadOnly = True
        Me.B中量棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚_間口有効幅Tb.TabIndex = 30
        Me.B中量棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B中量棚棚当りPic通路面積Tb
        '
        Me.B中量棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(210, 128)
        Me.B中量棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚棚当りPic通路面積Tb.Name = "B中量棚棚当りPic通路面積Tb"
        Me.B中量棚棚当りPic通路面積Tb.ReadOnly = True
        Me.B中量棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚棚当りPic通路面積Tb.TabIndex = 31
        Me.B中量棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(60, 162)
        Me.Label479.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(211, 18)
        Me.Label479.TabIndex = 22
        Me.Label479.Text = "補充通路  (Pic通路と共有）"
        '
        'B中量棚棚当り面積Tb
        '
        Me.B中量棚棚当り面積Tb.Location = New System.Drawing.Point(210, 98)
        Me.B中量棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚棚当り面積Tb.Name = "B中量棚棚当り面積Tb"
        Me.B中量棚棚当り面積Tb.ReadOnly = True
        Me.B中量棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.B中量棚棚当り面積Tb.TabIndex = 26
        Me.B中量棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(350, 108)
        Me.Label480.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(127, 18)
        Me.Label480.TabIndex = 23
        Me.Label480.Text = "棚当り平面積計"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(58, 130)
        Me.Label481.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(131, 18)
        Me.Label481.TabIndex = 21
        Me.Label481.Text = "Pic通路面積/棚"
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(23, 100)
        Me.Label482.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(161, 18)
        Me.Label482.TabIndex = 20
        Me.Label482.Text = "中量棚平面面積/棚"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(35, 34)
        Me.Label483.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(44, 18)
        Me.Label483.TabIndex = 17
        Me.Label483.Text = "棚幅"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(402, 34)
        Me.Label484.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(89, 18)
        Me.Label484.TabIndex = 16
        Me.Label484.Text = "間口数/段"
        '
        'B中量棚幅Cb
        '
        Me.B中量棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B中量棚幅Cb.AutoCompleteCustomSource.AddRange(New String() {"2400", "2100", "1800", "1500", "1200"})
        Me.B中量棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚幅Cb.FormattingEnabled = True
        Me.B中量棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.B中量棚幅Cb.Location = New System.Drawing.Point(32, 45)
        Me.B中量棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚幅Cb.Name = "B中量棚幅Cb"
        Me.B中量棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.B中量棚幅Cb.TabIndex = 14
        Me.B中量棚幅Cb.Text = "1800"
        '
        'B中量棚段当り間口数Cb
        '
        Me.B中量棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B中量棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚段当り間口数Cb.FormattingEnabled = True
        Me.B中量棚段当り間口数Cb.Items.AddRange(New Object() {"8", "6", "5", "4", "3", "2"})
        Me.B中量棚段当り間口数Cb.Location = New System.Drawing.Point(428, 45)
        Me.B中量棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚段当り間口数Cb.Name = "B中量棚段当り間口数Cb"
        Me.B中量棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.B中量棚段当り間口数Cb.TabIndex = 13
        Me.B中量棚段当り間口数Cb.Text = "4"
        '
        'B中量棚奥行Cb
        '
        Me.B中量棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B中量棚奥行Cb.AutoCompleteCustomSource.AddRange(New String() {"2050", "1650", "1250"})
        Me.B中量棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚奥行Cb.FormattingEnabled = True
        Me.B中量棚奥行Cb.Items.AddRange(New Object() {"300", "450", "600", "900"})
        Me.B中量棚奥行Cb.Location = New System.Drawing.Point(128, 45)
        Me.B中量棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚奥行Cb.Name = "B中量棚奥行Cb"
        Me.B中量棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.B中量棚奥行Cb.TabIndex = 12
        Me.B中量棚奥行Cb.Text = "600"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(298, 34)
        Me.Label485.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(80, 18)
        Me.Label485.TabIndex = 18
        Me.Label485.Text = "有効段数"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(120, 34)
        Me.Label486.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(62, 18)
        Me.Label486.TabIndex = 19
        Me.Label486.Text = "棚奥行"
        '
        'B中量棚段数Cb
        '
        Me.B中量棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B中量棚段数Cb.AutoCompleteCustomSource.AddRange(New String() {"5", "4", "3"})
        Me.B中量棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚段数Cb.FormattingEnabled = True
        Me.B中量棚段数Cb.Items.AddRange(New Object() {"7", "6", "5", "4", "3"})
        Me.B中量棚段数Cb.Location = New System.Drawing.Point(327, 45)
        Me.B中量棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚段数Cb.Name = "B中量棚段数Cb"
        Me.B中量棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.B中量棚段数Cb.TabIndex = 10
        Me.B中量棚段数Cb.Text = "4"
        '
        'B中量棚高Cb
        '
        Me.B中量棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B中量棚高Cb.AutoCompleteCustomSource.AddRange(New String() {"2114", "1814"})
        Me.B中量棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚高Cb.FormattingEnabled = True
        Me.B中量棚高Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.B中量棚高Cb.Location = New System.Drawing.Point(223, 45)
        Me.B中量棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚高Cb.Name = "B中量棚高Cb"
        Me.B中量棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.B中量棚高Cb.TabIndex = 11
        Me.B中量棚高Cb.Text = "2100"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(225, 34)
        Me.Label487.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(44, 18)
        Me.Label487.TabIndex = 15
        Me.Label487.Text = "棚高"
        '
        'B中量棚Rb
        '
        Me.B中量棚Rb.AutoSize = True
        Me.B中量棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B中量棚Rb.Checked = True
        Me.B中量棚Rb.Location = New System.Drawing.Point(268, 3)
        Me.B中量棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.B中量棚Rb.Name = "B中量棚Rb"
        Me.B中量棚Rb.Size = New System.Drawing.Size(87, 22)
        Me.B中量棚Rb.TabIndex = 40
        Me.B中量棚Rb.TabStop = True
        Me.B中量棚Rb.Text = "中量棚"
        Me.B中量棚Rb.UseVisualStyleBackColor = False
        '
        'Bフロー棚Rb
        '
        Me.Bフロー棚Rb.AutoSize = True
        Me.Bフロー棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bフロー棚Rb.Location = New System.Drawing.Point(137, 4)
        Me.Bフロー棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Bフロー棚Rb.Name = "Bフロー棚Rb"
        Me.Bフロー棚Rb.Size = New System.Drawing.Size(91, 22)
        Me.Bフロー棚Rb.TabIndex = 39
        Me.Bフロー棚Rb.Text = "フロー棚"
        Me.Bフロー棚Rb.UseVisualStyleBackColor = False
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(35, 6)
        Me.Label489.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(80, 18)
        Me.Label489.TabIndex = 35
        Me.Label489.Text = "棚仕選択"
        '
        'バラCスペース計算Tp
        '
        Me.バラCスペース計算Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.バラCスペース計算Tp.Controls.Add(Me.Cバラ棚Tc)
        Me.バラCスペース計算Tp.Controls.Add(Me.C中量棚Rb)
        Me.バラCスペース計算Tp.Controls.Add(Me.Cフロー棚Rb)
        Me.バラCスペース計算Tp.Controls.Add(Me.Label527)
        Me.バラCスペース計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラCスペース計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラCスペース計算Tp.Name = "バラCスペース計算Tp"
        Me.バラCスペース計算Tp.Size = New System.Drawing.Size(597, 409)
        Me.バラCスペース計算Tp.TabIndex = 5
        Me.バラCスペース計算Tp.Text = "バラC計算"
        '
        'Cバラ棚Tc
        '
        Me.Cバラ棚Tc.Controls.Add(Me.Cフロー棚仕様Tp)
        Me.Cバラ棚Tc.Controls.Add(Me.C中量棚仕様Tp)
        Me.Cバラ棚Tc.Location = New System.Drawing.Point(23, 33)
        Me.Cバラ棚Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Cバラ棚Tc.Name = "Cバラ棚Tc"
        Me.Cバラ棚Tc.SelectedIndex = 0
    End Sub

End Class
