Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.Dフロー棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.Dフロー棚_棚当り計算容積Tb.TabIndex = 27
        Me.Dフロー棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ADフロー棚_間口容積充填率Tb
        '
        Me.ADフロー棚_間口容積充填率Tb.Location = New System.Drawing.Point(27, 286)
        Me.ADフロー棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ADフロー棚_間口容積充填率Tb.Name = "ADフロー棚_間口容積充填率Tb"
        Me.ADフロー棚_間口容積充填率Tb.ReadOnly = True
        Me.ADフロー棚_間口容積充填率Tb.Size = New System.Drawing.Size(71, 25)
        Me.ADフロー棚_間口容積充填率Tb.TabIndex = 26
        Me.ADフロー棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(18, 196)
        Me.Label535.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(62, 18)
        Me.Label535.TabIndex = 32
        Me.Label535.Text = "間口幅"
        '
        'Dフロー棚_間口有効幅Tb
        '
        Me.Dフロー棚_間口有効幅Tb.Location = New System.Drawing.Point(12, 219)
        Me.Dフロー棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚_間口有効幅Tb.Name = "Dフロー棚_間口有効幅Tb"
        Me.Dフロー棚_間口有効幅Tb.ReadOnly = True
        Me.Dフロー棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.Dフロー棚_間口有効幅Tb.TabIndex = 31
        Me.Dフロー棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dフロー棚_棚当り補充通路面積Tb
        '
        Me.Dフロー棚_棚当り補充通路面積Tb.Location = New System.Drawing.Point(212, 154)
        Me.Dフロー棚_棚当り補充通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚_棚当り補充通路面積Tb.Name = "Dフロー棚_棚当り補充通路面積Tb"
        Me.Dフロー棚_棚当り補充通路面積Tb.ReadOnly = True
        Me.Dフロー棚_棚当り補充通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Dフロー棚_棚当り補充通路面積Tb.TabIndex = 25
        Me.Dフロー棚_棚当り補充通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dフロー棚棚当りPic通路面積Tb
        '
        Me.Dフロー棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(212, 124)
        Me.Dフロー棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚棚当りPic通路面積Tb.Name = "Dフロー棚棚当りPic通路面積Tb"
        Me.Dフロー棚棚当りPic通路面積Tb.ReadOnly = True
        Me.Dフロー棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Dフロー棚棚当りPic通路面積Tb.TabIndex = 24
        Me.Dフロー棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(45, 159)
        Me.Label536.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(143, 18)
        Me.Label536.TabIndex = 22
        Me.Label536.Text = "補充通路面積/棚"
        '
        'Dフロー棚棚当り面積Tb
        '
        Me.Dフロー棚棚当り面積Tb.Location = New System.Drawing.Point(212, 94)
        Me.Dフロー棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚棚当り面積Tb.Name = "Dフロー棚棚当り面積Tb"
        Me.Dフロー棚棚当り面積Tb.ReadOnly = True
        Me.Dフロー棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.Dフロー棚棚当り面積Tb.TabIndex = 23
        Me.Dフロー棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(367, 105)
        Me.Label537.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(127, 18)
        Me.Label537.TabIndex = 21
        Me.Label537.Text = "棚当り平面積計"
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(60, 128)
        Me.Label538.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(131, 18)
        Me.Label538.TabIndex = 20
        Me.Label538.Text = "Pic通路面積/棚"
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Location = New System.Drawing.Point(23, 98)
        Me.Label539.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(165, 18)
        Me.Label539.TabIndex = 19
        Me.Label539.Text = "フロー棚平面面積/棚"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(38, 26)
        Me.Label540.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(44, 18)
        Me.Label540.TabIndex = 18
        Me.Label540.Text = "棚幅"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(395, 26)
        Me.Label541.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(89, 18)
        Me.Label541.TabIndex = 17
        Me.Label541.Text = "間口数/段"
        '
        'Dフロー棚幅Cb
        '
        Me.Dフロー棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dフロー棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚幅Cb.FormattingEnabled = True
        Me.Dフロー棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800", "1500", "1200"})
        Me.Dフロー棚幅Cb.Location = New System.Drawing.Point(17, 38)
        Me.Dフロー棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚幅Cb.Name = "Dフロー棚幅Cb"
        Me.Dフロー棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.Dフロー棚幅Cb.TabIndex = 12
        Me.Dフロー棚幅Cb.Text = "2400"
        '
        'Dフロー棚段当り間口数Cb
        '
        Me.Dフロー棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dフロー棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚段当り間口数Cb.FormattingEnabled = True
        Me.Dフロー棚段当り間口数Cb.Items.AddRange(New Object() {"6", "5", "4", "3"})
        Me.Dフロー棚段当り間口数Cb.Location = New System.Drawing.Point(403, 38)
        Me.Dフロー棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚段当り間口数Cb.Name = "Dフロー棚段当り間口数Cb"
        Me.Dフロー棚段当り間口数Cb.Size = New System.Drawing.Size(72, 26)
        Me.Dフロー棚段当り間口数Cb.TabIndex = 11
        Me.Dフロー棚段当り間口数Cb.Text = "5"
        '
        'Dフロー棚奥行Cb
        '
        Me.Dフロー棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dフロー棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚奥行Cb.FormattingEnabled = True
        Me.Dフロー棚奥行Cb.Items.AddRange(New Object() {"2050", "1650", "1250"})
        Me.Dフロー棚奥行Cb.Location = New System.Drawing.Point(113, 38)
        Me.Dフロー棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚奥行Cb.Name = "Dフロー棚奥行Cb"
        Me.Dフロー棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.Dフロー棚奥行Cb.TabIndex = 10
        Me.Dフロー棚奥行Cb.Text = "2050"
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(317, 26)
        Me.Label542.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(44, 18)
        Me.Label542.TabIndex = 16
        Me.Label542.Text = "段数"
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(123, 26)
        Me.Label543.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(62, 18)
        Me.Label543.TabIndex = 15
        Me.Label543.Text = "棚奥行"
        '
        'Dフロー棚段数Cb
        '
        Me.Dフロー棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dフロー棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚段数Cb.FormattingEnabled = True
        Me.Dフロー棚段数Cb.Items.AddRange(New Object() {"5", "4", "3", "2"})
        Me.Dフロー棚段数Cb.Location = New System.Drawing.Point(312, 38)
        Me.Dフロー棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚段数Cb.Name = "Dフロー棚段数Cb"
        Me.Dフロー棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.Dフロー棚段数Cb.TabIndex = 9
        Me.Dフロー棚段数Cb.Text = "4"
        '
        'Dフロー棚高Cb
        '
        Me.Dフロー棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dフロー棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚高Cb.FormattingEnabled = True
        Me.Dフロー棚高Cb.Items.AddRange(New Object() {"1814", "2114"})
        Me.Dフロー棚高Cb.Location = New System.Drawing.Point(208, 38)
        Me.Dフロー棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚高Cb.Name = "Dフロー棚高Cb"
        Me.Dフロー棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.Dフロー棚高Cb.TabIndex = 13
        Me.Dフロー棚高Cb.Text = "2114"
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Location = New System.Drawing.Point(217, 26)
        Me.Label544.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(44, 18)
        Me.Label544.TabIndex = 14
        Me.Label544.Text = "棚高"
        '
        'D中量棚仕様Tp
        '
        Me.D中量棚仕様Tp.Controls.Add(Me.D最上段間口指定無しRb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_全段間口指定Rb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_面積倍率Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label439)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label424)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label425)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label426)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label545)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_棚当り平面積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label546)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口容積充填率Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label547)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label548)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label549)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口有効容積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label550)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口有効高Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口有効奥行Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_棚当り計算間口数Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_棚当り計算容積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口計算容積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label554)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚_間口有効幅Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚棚当りPic通路面積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label555)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚棚当り面積Tb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label556)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label557)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label558)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label559)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label560)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚幅Cb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚段当り間口数Cb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚奥行Cb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label561)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label562)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚段数Cb)
        Me.D中量棚仕様Tp.Controls.Add(Me.D中量棚高Cb)
        Me.D中量棚仕様Tp.Controls.Add(Me.Label563)
        Me.D中量棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.D中量棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚仕様Tp.Name = "D中量棚仕様Tp"
        Me.D中量棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚仕様Tp.Size = New System.Drawing.Size(527, 332)
        Me.D中量棚仕様Tp.TabIndex = 0
        Me.D中量棚仕様Tp.Text = "中量棚仕様"
        Me.D中量棚仕様Tp.UseVisualStyleBackColor = True
        '
        'D最上段間口指定無しRb
        '
        Me.D最上段間口指定無しRb.AutoSize = True
        Me.D最上段間口指定無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D最上段間口指定無しRb.Checked = True
        Me.D最上段間口指定無しRb.Location = New System.Drawing.Point(232, 8)
        Me.D最上段間口指定無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D最上段間口指定無しRb.Name = "D最上段間口指定無しRb"
        Me.D最上段間口指定無しRb.Size = New System.Drawing.Size(172, 22)
        Me.D最上段間口指定無しRb.TabIndex = 62
        Me.D最上段間口指定無しRb.TabStop = True
        Me.D最上段間口指定無しRb.Text = "天板間口指定無し"
        Me.D最上段間口指定無しRb.UseVisualStyleBackColor = False
        '
        'D中量棚_全段間口指定Rb
        '
        Me.D中量棚_全段間口指定Rb.AutoSize = True
        Me.D中量棚_全段間口指定Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚_全段間口指定Rb.Location = New System.Drawing.Point(63, 8)
        Me.D中量棚_全段間口指定Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_全段間口指定Rb.Name = "D中量棚_全段間口指定Rb"
        Me.D中量棚_全段間口指定Rb.Size = New System.Drawing.Size(141, 22)
        Me.D中量棚_全段間口指定Rb.TabIndex = 63
        Me.D中量棚_全段間口指定Rb.Text = "天板間口指定"
        Me.D中量棚_全段間口指定Rb.UseVisualStyleBackColor = False
        '
        'D中量棚_面積倍率Tb
        '
        Me.D中量棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚_面積倍率Tb.Location = New System.Drawing.Point(450, 290)
        Me.D中量棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_面積倍率Tb.Name = "D中量棚_面積倍率Tb"
        Me.D中量棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.D中量棚_面積倍率Tb.TabIndex = 61
        Me.D中量棚_面積倍率Tb.Text = "110"
        Me.D中量棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(362, 294)
        Me.Label439.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(124, 18)
        Me.Label439.TabIndex = 60
        Me.Label439.Text = "面積倍率       %"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(203, 261)
        Me.Label424.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(89, 18)
        Me.Label424.TabIndex = 59
        Me.Label424.Text = "間口数/棚"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(112, 261)
        Me.Label425.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(71, 18)
        Me.Label425.TabIndex = 58
        Me.Label425.Text = "容積/棚"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(8, 261)
        Me.Label426.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(89, 18)
        Me.Label426.TabIndex = 57
        Me.Label426.Text = "容積/間口"
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(450, 138)
        Me.Label545.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(26, 18)
        Me.Label545.TabIndex = 44
        Me.Label545.Text = "㎡"
        '
        'D中量棚_棚当り平面積Tb
        '
        Me.D中量棚_棚当り平面積Tb.Location = New System.Drawing.Point(377, 130)
        Me.D中量棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_棚当り平面積Tb.Name = "D中量棚_棚当り平面積Tb"
        Me.D中量棚_棚当り平面積Tb.ReadOnly = True
        Me.D中量棚_棚当り平面積Tb.Size = New System.Drawing.Size(66, 25)
        Me.D中量棚_棚当り平面積Tb.TabIndex = 43
        Me.D中量棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(473, 230)
        Me.Label546.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(17, 18)
        Me.Label546.TabIndex = 42
        Me.Label546.Text = "%"
        '
        'D中量棚_間口容積充填率Tb
        '
        Me.D中量棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚_間口容積充填率Tb.Location = New System.Drawing.Point(407, 222)
        Me.D中量棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口容積充填率Tb.Name = "D中量棚_間口容積充填率Tb"
        Me.D中量棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.D中量棚_間口容積充填率Tb.TabIndex = 41
        Me.D中量棚_間口容積充填率Tb.Text = "80"
        Me.D中量棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(398, 200)
        Me.Label547.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(98, 18)
        Me.Label547.TabIndex = 39
        Me.Label547.Text = "間口充填率"
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(300, 200)
        Me.Label548.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(80, 18)
        Me.Label548.TabIndex = 38
        Me.Label548.Text = "間口容積"
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(203, 200)
        Me.Label549.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(62, 18)
        Me.Label549.TabIndex = 37
        Me.Label549.Text = "間口高"
        '
        'D中量棚_間口有効容積Tb
        '
        Me.D中量棚_間口有効容積Tb.Location = New System.Drawing.Point(302, 222)
        Me.D中量棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口有効容積Tb.Name = "D中量棚_間口有効容積Tb"
        Me.D中量棚_間口有効容積Tb.ReadOnly = True
        Me.D中量棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚_間口有効容積Tb.TabIndex = 32
        Me.D中量棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.Location = New System.Drawing.Point(102, 200)
        Me.Label550.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(80, 18)
        Me.Label550.TabIndex = 36
        Me.Label550.Text = "間口奥行"
        '
        'D中量棚_間口有効高Tb
        '
        Me.D中量棚_間口有効高Tb.Location = New System.Drawing.Point(195, 222)
        Me.D中量棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口有効高Tb.Name = "D中量棚_間口有効高Tb"
        Me.D中量棚_間口有効高Tb.ReadOnly = True
        Me.D中量棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚_間口有効高Tb.TabIndex = 24
        Me.D中量棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D中量棚_間口有効奥行Tb
        '
        Me.D中量棚_間口有効奥行Tb.Location = New System.Drawing.Point(102, 222)
        Me.D中量棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口有効奥行Tb.Name = "D中量棚_間口有効奥行Tb"
        Me.D中量棚_間口有効奥行Tb.ReadOnly = True
        Me.D中量棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚_間口有効奥行Tb.TabIndex = 25
        Me.D中量棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D中量棚_棚当り計算間口数Tb
        '
        Me.D中量棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(210, 284)
        Me.D中量棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_棚当り計算間口数Tb.Name = "D中量棚_棚当り計算間口数Tb"
        Me.D中量棚_棚当り計算間口数Tb.ReadOnly = True
        Me.D中量棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.D中量棚_棚当り計算間口数Tb.TabIndex = 27
        Me.D中量棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D中量棚_棚当り計算容積Tb
        '
        Me.D中量棚_棚当り計算容積Tb.Location = New System.Drawing.Point(125, 284)
        Me.D中量棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_棚当り計算容積Tb.Name = "D中量棚_棚当り計算容積Tb"
        Me.D中量棚_棚当り計算容積Tb.ReadOnly = True
        Me.D中量棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.D中量棚_棚当り計算容積Tb.TabIndex = 28
        Me.D中量棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D中量棚_間口計算容積Tb
        '
        Me.D中量棚_間口計算容積Tb.Location = New System.Drawing.Point(22, 284)
        Me.D中量棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口計算容積Tb.Name = "D中量棚_間口計算容積Tb"
        Me.D中量棚_間口計算容積Tb.ReadOnly = True
        Me.D中量棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.D中量棚_間口計算容積Tb.TabIndex = 29
        Me.D中量棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Location = New System.Drawing.Point(17, 200)
        Me.Label554.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(62, 18)
        Me.Label554.TabIndex = 33
        Me.Label554.Text = "間口幅"
        '
        'D中量棚_間口有効幅Tb
        '
        Me.D中量棚_間口有効幅Tb.Location = New System.Drawing.Point(10, 222)
        Me.D中量棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚_間口有効幅Tb.Name = "D中量棚_間口有効幅Tb"
        Me.D中量棚_間口有効幅Tb.ReadOnly = True
        Me.D中量棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚_間口有効幅Tb.TabIndex = 30
        Me.D中量棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D中量棚棚当りPic通路面積Tb
        '
        Me.D中量棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(210, 128)
        Me.D中量棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚棚当りPic通路面積Tb.Name = "D中量棚棚当りPic通路面積Tb"
        Me.D中量棚棚当りPic通路面積Tb.ReadOnly = True
        Me.D中量棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚棚当りPic通路面積Tb.TabIndex = 31
        Me.D中量棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(60, 162)
        Me.Label555.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(211, 18)
        Me.Label555.TabIndex = 22
        Me.Label555.Text = "補充通路  (Pic通路と共有）"
        '
        'D中量棚棚当り面積Tb
        '
        Me.D中量棚棚当り面積Tb.Location = New System.Drawing.Point(210, 98)
        Me.D中量棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚棚当り面積Tb.Name = "D中量棚棚当り面積Tb"
        Me.D中量棚棚当り面積Tb.ReadOnly = True
        Me.D中量棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.D中量棚棚当り面積Tb.TabIndex = 26
        Me.D中量棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(343, 108)
        Me.Label556.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(127, 18)
        Me.Label556.TabIndex = 23
        Me.Label556.Text = "棚当り平面積計"
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(58, 130)
        Me.Label557.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(131, 18)
        Me.Label557.TabIndex = 21
        Me.Label557.Text = "Pic通路面積/棚"
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(23, 100)
        Me.Label558.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(161, 18)
        Me.Label558.TabIndex = 20
        Me.Label558.Text = "中量棚平面面積/棚"
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Location = New System.Drawing.Point(37, 36)
        Me.Label559.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(44, 18)
        Me.Label559.TabIndex = 17
        Me.Label559.Text = "棚幅"
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Location = New System.Drawing.Point(403, 36)
        Me.Label560.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(89, 18)
        Me.Label560.TabIndex = 16
        Me.Label560.Text = "間口数/段"
        '
        'D中量棚幅Cb
        '
        Me.D中量棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D中量棚幅Cb.AutoCompleteCustomSource.AddRange(New String() {"2400", "2100", "1800", "1500", "1200"})
        Me.D中量棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚幅Cb.FormattingEnabled = True
        Me.D中量棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.D中量棚幅Cb.Location = New System.Drawing.Point(25, 45)
        Me.D中量棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚幅Cb.Name = "D中量棚幅Cb"
        Me.D中量棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.D中量棚幅Cb.TabIndex = 14
        Me.D中量棚幅Cb.Text = "1800"
        '
        'D中量棚段当り間口数Cb
        '
        Me.D中量棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D中量棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚段当り間口数Cb.FormattingEnabled = True
        Me.D中量棚段当り間口数Cb.Items.AddRange(New Object() {"8", "7", "6", "5", "4", "3", "2"})
        Me.D中量棚段当り間口数Cb.Location = New System.Drawing.Point(422, 45)
        Me.D中量棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚段当り間口数Cb.Name = "D中量棚段当り間口数Cb"
        Me.D中量棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.D中量棚段当り間口数Cb.TabIndex = 13
        Me.D中量棚段当り間口数Cb.Text = "5"
        '
        'D中量棚奥行Cb
        '
        Me.D中量棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D中量棚奥行Cb.AutoCompleteCustomSource.AddRange(New String() {"2050", "1650", "1250"})
        Me.D中量棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚奥行Cb.FormattingEnabled = True
        Me.D中量棚奥行Cb.Items.AddRange(New Object() {"300", "450", "600", "900"})
        Me.D中量棚奥行Cb.Location = New System.Drawing.Point(122, 45)
        Me.D中量棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚奥行Cb.Name = "D中量棚奥行Cb"
        Me.D中量棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.D中量棚奥行Cb.TabIndex = 12
        Me.D中量棚奥行Cb.Text = "600"
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Location = New System.Drawing.Point(300, 36)
        Me.Label561.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(80, 18)
        Me.Label561.TabIndex = 18
        Me.Label561.Text = "有効段数"
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Location = New System.Drawing.Point(122, 36)
        Me.Label562.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(62, 18)
        Me.Label562.TabIndex = 19
        Me.Label562.Text = "棚奥行"
        '
        'D中量棚段数Cb
        '
        Me.D中量棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D中量棚段数Cb.AutoCompleteCustomSource.AddRange(New String() {"5", "4", "3"})
        Me.D中量棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚段数Cb.FormattingEnabled = True
        Me.D中量棚段数Cb.Items.AddRange(New Object() {"7", "6", "5", "4", "3"})
        Me.D中量棚段数Cb.Location = New System.Drawing.Point(320, 45)
        Me.D中量棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚段数Cb.Name = "D中量棚段数Cb"
        Me.D中量棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.D中量棚段数Cb.TabIndex = 10
        Me.D中量棚段数Cb.Text = "5"
        '
        'D中量棚高Cb
        '
        Me.D中量棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.D中量棚高Cb.AutoCompleteCustomSource.AddRange(New String() {"2114", "1814"})
        Me.D中量棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚高Cb.FormattingEnabled = True
        Me.D中量棚高Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.D中量棚高Cb.Location = New System.Drawing.Point(217, 45)
        Me.D中量棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚高Cb.Name = "D中量棚高Cb"
        Me.D中量棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.D中量棚高Cb.TabIndex = 11
        Me.D中量棚高Cb.Text = "2100"
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Location = New System.Drawing.Point(227, 36)
        Me.Label563.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(44, 18)
        Me.Label563.TabIndex = 15
        Me.Label563.Text = "棚高"
        '
        'D中量棚Rb
        '
        Me.D中量棚Rb.AutoSize = True
        Me.D中量棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.D中量棚Rb.Checked = True
        Me.D中量棚Rb.Location = New System.Drawing.Point(267, 3)
        Me.D中量棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.D中量棚Rb.Name = "D中量棚Rb"
        Me.D中量棚Rb.Size = New System.Drawing.Size(87, 22)
        Me.D中量棚Rb.TabIndex = 40
        Me.D中量棚Rb.TabStop = True
        Me.D中量棚Rb.Text = "中量棚"
        Me.D中量棚Rb.UseVisualStyleBackColor = False
        '
        'Dフロー棚Rb
        '
        Me.Dフロー棚Rb.AutoSize = True
        Me.Dフロー棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dフロー棚Rb.Location = New System.Drawing.Point(135, 4)
        Me.Dフロー棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Dフロー棚Rb.Name = "Dフロー棚Rb"
        Me.Dフロー棚Rb.Size = New System.Drawing.Size(91, 22)
        Me.Dフロー棚Rb.TabIndex = 39
        Me.Dフロー棚Rb.Text = "フロー棚"
        Me.Dフロー棚Rb.UseVisualStyleBackColor = False
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Location = New System.Drawing.Point(33, 6)
        Me.Label565.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(80, 18)
        Me.Label565.TabIndex = 35
        Me.Label565.Text = "棚仕選択"
        '
        'バラ出荷の検品梱包Tp
        '
        Me.バラ出荷の検品梱包Tp.BackColor = System.Drawing.Color.Gainsboro
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.Label209)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_オリコン型式Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_オリコン型式Cb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_検品時間Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.検品梱包_ライン当り面積Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.検品梱包_面積倍率Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.Label197)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_検品梱包ライン当り面積Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.Label196)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_オリコン充填率Tb)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.出荷作業_オリコン充填率)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.Label195)
        Me.バラ出荷の検品梱包Tp.Controls.Add(Me.バラ単位出荷の検品梱包Dgv)
        Me.バラ出荷の検品梱包Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷の検品梱包Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷の検品梱包Tp.Name = "バラ出荷の検品梱包Tp"
        Me.バラ出荷の検品梱包Tp.Size = New System.Drawing.Size(2349, 522)
        Me.バラ出荷の検品梱包Tp.TabIndex = 2
        Me.バラ出荷の検品梱包Tp.Text = "バラ出荷の検品・梱包"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(33, 118)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(170, 18)
        Me.Label209.TabIndex = 32
        Me.Label209.Text = "バラ検品・梱包計算表"
        '
        '出荷作業_オリコン型式Tb
        '
        Me.出荷作業_オリコン型式Tb.Location = New System.Drawing.Point(500, 18)
        Me.出荷作業_オリコン型式Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業_オリコン型式Tb.Name = "出荷作業_オリコン型式Tb"
        Me.出荷作業_オリコン型式Tb.ReadOnly = True
        Me.出荷作業_オリコン型式Tb.Size = New System.Drawing.Size(164, 25)
        Me.出荷作業_オリコン型式Tb.TabIndex = 31
        '
        '出荷作業_オリコン型式Cb
        '
        Me.出荷作業_オリコン型式Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業_オリコン型式Cb.FormattingEnabled = True
        Me.出荷作業_オリコン型式Cb.Items.AddRange(New Object() {"31型", "40型", "51型", "60型"})
        Me.出荷作業_オリコン型式Cb.Location = New System.Drawing.Point(137, 18)
        Me.出荷作業_オリコン型式Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業_オリコン型式Cb.Name = "出荷作業_オリコン型式Cb"
        Me.出荷作業_オリコン型式Cb.Size = New System.Drawing.Size(84, 26)
        Me.出荷作業_オリコン型式Cb.TabIndex = 30
        Me.出荷作業_オリコン型式Cb.Text = "40型"
        '
        '出荷作業_検品時間Tb
        '
        Me.出荷作業_検品時間Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業_検品時間Tb.Location = New System.Drawing.Point(388, 22)
        Me.出荷作業_検品時間Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業_検品時間Tb.Name = "出荷作業_検品時間Tb"
        Me.出荷作業_検品時間Tb.Size = New System.Drawing.Size(46, 25)
        Me.出荷作業_検品時間Tb.TabIndex = 23
        Me.出荷作業_検品時間Tb.Text = "3"
        Me.出荷作業_検品時間Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '検品梱包_ライン当り面積Tb
        '
        Me.検品梱包_ライン当り面積Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.検品梱包_ライン当り面積Tb.Location = New System.Drawing.Point(387, 64)
        Me.検品梱包_ライン当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.検品梱包_ライン当り面積Tb.Name = "検品梱包_ライン当り面積Tb"
        Me.検品梱包_ライン当り面積Tb.Size = New System.Drawing.Size(46, 25)
        Me.検品梱包_ライン当り面積Tb.TabIndex = 24
        Me.検品梱包_ライン当り面積Tb.Text = "6"
        Me.検品梱包_ライン当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '検品梱包_面積倍率Tb
        '
        Me.検品梱包_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.検品梱包_面積倍率Tb.Location = New System.Drawing.Point(618, 63)
        Me.検品梱包_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.検品梱包_面積倍率Tb.Name = "検品梱包_面積倍率Tb"
        Me.検品梱包_面積倍率Tb.Size = New System.Drawing.Size(41, 25)
        Me.検品梱包_面積倍率Tb.TabIndex = 29
        Me.検品梱包_面積倍率Tb.Text = "110"
        Me.検品梱包_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(523, 70)
        Me.Label197.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(134, 18)
        Me.Label197.TabIndex = 28
        Me.Label197.Text = "面積倍率         %"
        '
        '出荷作業_検品梱包ライン当り面積Tb
        '
        Me.出荷作業_検品梱包ライン当り面積Tb.AutoSize = True
        Me.出荷作業_検品梱包ライン当り面積Tb.Location = New System.Drawing.Point(277, 70)
        Me.出荷作業_検品梱包ライン当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷作業_検品梱包ライン当り面積Tb.Name = "出荷作業_検品梱包ライン当り面積Tb"
        Me.出荷作業_検品梱包ライン当り面積Tb.Size = New System.Drawing.Size(159, 18)
        Me.出荷作業_検品梱包ライン当り面積Tb.TabIndex = 27
        Me.出荷作業_検品梱包ライン当り面積Tb.Text = "面積/ライン          ㎡"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(243, 27)
        Me.Label196.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(192, 18)
        Me.Label196.TabIndex = 26
        Me.Label196.Text = "検品時間/バラ数        秒"
        '
        '出荷作業_オリコン充填率Tb
        '
        Me.出荷作業_オリコン充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業_オリコン充填率Tb.Location = New System.Drawing.Point(158, 66)
        Me.出荷作業_オリコン充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業_オリコン充填率Tb.Name = "出荷作業_オリコン充填率Tb"
        Me.出荷作業_オリコン充填率Tb.Size = New System.Drawing.Size(62, 25)
        Me.出荷作業_オリコン充填率Tb.TabIndex = 25
        Me.出荷作業_オリコン充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷作業_オリコン充填率
        '
        Me.出荷作業_オリコン充填率.AutoSize = True
        Me.出荷作業_オリコン充填率.Location = New System.Drawing.Point(30, 74)
        Me.出荷作業_オリコン充填率.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷作業_オリコン充填率.Name = "出荷作業_オリコン充填率"
        Me.出荷作業_オリコン充填率.Size = New System.Drawing.Size(181, 18)
        Me.出荷作業_オリコン充填率.TabIndex = 22
        Me.出荷作業_オリコン充填率.Text = "オリコン充填率            %"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(22, 24)
        Me.Label195.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(94, 18)
        Me.Label195.TabIndex = 21
        Me.Label195.Text = "オリコン型式"
        '
        'バラ単位出荷の検品梱包Dgv
        '
        Me.バラ単位出荷の検品梱包Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ単位出荷の検品梱包Dgv.Location = New System.Drawing.Point(25, 144)
        Me.バラ単位出荷の検品梱包Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ単位出荷の検品梱包Dgv.Name = "バラ単位出荷の検品梱包Dgv"
        Me.バラ単位出荷の検品梱包Dgv.RowHeadersWidth = 62
        Me.バラ単位出荷の検品梱包Dgv.RowTemplate.Height = 21
        Me.バラ単位出荷の検品梱包Dgv.Size = New System.Drawing.Size(1353, 296)
        Me.バラ単位出荷の検品梱包Dgv.TabIndex = 20
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(-67, -144)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(199, 144)
        Me.TreeView1.TabIndex = 23
        '
        '出荷作業スペース計算Tb
        '
        Me.出荷作業スペース計算Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース計算Tb.Location = New System.Drawing.Point(1485, 494)
        Me.出荷作業スペース計算Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース計算Tb.Name = "出荷作業スペース計算Tb"
        Me.出荷作業スペース計算Tb.Size = New System.Drawing.Size(648, 34)
        Me.出荷作業スペース計算Tb.TabIndex = 25
        Me.出荷作業スペース計算Tb.Text = "出荷作業スペース計算開始（再開始）"
        Me.出荷作業スペース計算Tb.UseVisualStyleBackColor = False
        '
        '出荷作業方法と平面積Gb
        '
        Me.出荷作業方法と平面積Gb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_物量Dgv再表示BT)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_物量区分Label)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_物量Dgv)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_容積換算数RB)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_PL換算数RB)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_ケース換算数RB)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_出庫回数RB)
        Me.出荷作業方法と平面積Gb.Controls.Add(Me.出荷作業スペース_バラ換算数RB)
        Me.出荷作業方法と平面積Gb.Location = New System.Drawing.Point(23, 104)
        Me.出荷作業方法と平面積Gb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業方法と平面積Gb.Name = "出荷作業方法と平面積Gb"
        Me.出荷作業方法と平面積Gb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業方法と平面積Gb.Size = New System.Drawing.Size(942, 354)
        Me.出荷作業方法と平面積Gb.TabIndex = 1
        Me.出荷作業方法と平面積Gb.TabStop = False
        Me.出荷作業方法と平面積Gb.Text = "出荷物量とアイテム数・出荷先数"
        '
        '出荷作業スペース_物量Dgv再表示BT
        '
        Me.出荷作業スペース_物量Dgv再表示BT.Location = New System.Drawing.Point(787, 14)
        Me.出荷作業スペース_物量Dgv再表示BT.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_物量Dgv再表示BT.Name = "出荷作業スペース_物量Dgv再表示BT"
        Me.出荷作業スペース_物量Dgv再表示BT.Size = New System.Drawing.Size(125, 34)
        Me.出荷作業スペース_物量Dgv再表示BT.TabIndex = 13
        Me.出荷作業スペース_物量Dgv再表示BT.Text = "再表示"
        Me.出荷作業スペース_物量Dgv再表示BT.UseVisualStyleBackColor = True
        '
        '出荷作業スペース_物量区分Label
        '
        Me.出荷作業スペース_物量区分Label.AutoSize = True
        Me.出荷作業スペース_物量区分Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷作業スペース_物量区分Label.Location = New System.Drawing.Point(353, 63)
        Me.出荷作業スペース_物量区分Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷作業スペース_物量区分Label.Name = "出荷作業スペース_物量区分Label"
        Me.出荷作業スペース_物量区分Label.Size = New System.Drawing.Size(0, 20)
        Me.出荷作業スペース_物量区分Label.TabIndex = 12
        '
        '出荷作業スペース_物量Dgv
        '
        Me.出荷作業スペース_物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷作業スペース_物量Dgv.Location = New System.Drawing.Point(7, 57)
        Me.出荷作業スペース_物量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_物量Dgv.Name = "出荷作業スペース_物量Dgv"
        Me.出荷作業スペース_物量Dgv.RowHeadersWidth = 62
        Me.出荷作業スペース_物量Dgv.RowTemplate.Height = 21
        Me.出荷作業スペース_物量Dgv.Size = New System.Drawing.Size(930, 290)
        Me.出荷作業スペース_物量Dgv.TabIndex = 0
        '
        '出荷作業スペース_容積換算数RB
        '
        Me.出荷作業スペース_容積換算数RB.AutoSize = True
        Me.出荷作業スペース_容積換算数RB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース_容積換算数RB.Location = New System.Drawing.Point(550, 27)
        Me.出荷作業スペース_容積換算数RB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_容積換算数RB.Name = "出荷作業スペース_容積換算数RB"
        Me.出荷作業スペース_容積換算数RB.Size = New System.Drawing.Size(123, 22)
        Me.出荷作業スペース_容積換算数RB.TabIndex = 10
        Me.出荷作業スペース_容積換算数RB.Text = "容積換算数"
        Me.出荷作業スペース_容積換算数RB.UseVisualStyleBackColor = False
        '
        '出荷作業スペース_PL換算数RB
        '
        Me.出荷作業スペース_PL換算数RB.AutoSize = True
        Me.出荷作業スペース_PL換算数RB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース_PL換算数RB.Location = New System.Drawing.Point(427, 27)
        Me.出荷作業スペース_PL換算数RB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_PL換算数RB.Name = "出荷作業スペース_PL換算数RB"
        Me.出荷作業スペース_PL換算数RB.Size = New System.Drawing.Size(108, 22)
        Me.出荷作業スペース_PL換算数RB.TabIndex = 7
        Me.出荷作業スペース_PL換算数RB.Text = "PL換算数"
        Me.出荷作業スペース_PL換算数RB.UseVisualStyleBackColor = False
        '
        '出荷作業スペース_ケース換算数RB
        '
        Me.出荷作業スペース_ケース換算数RB.AutoSize = True
        Me.出荷作業スペース_ケース換算数RB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース_ケース換算数RB.Checked = True
        Me.出荷作業スペース_ケース換算数RB.Location = New System.Drawing.Point(272, 27)
        Me.出荷作業スペース_ケース換算数RB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_ケース換算数RB.Name = "出荷作業スペース_ケース換算数RB"
        Me.出荷作業スペース_ケース換算数RB.Size = New System.Drawing.Size(130, 22)
        Me.出荷作業スペース_ケース換算数RB.TabIndex = 8
        Me.出荷作業スペース_ケース換算数RB.TabStop = True
        Me.出荷作業スペース_ケース換算数RB.Text = "ケース換算数"
        Me.出荷作業スペース_ケース換算数RB.UseVisualStyleBackColor = False
        '
        '出荷作業スペース_出庫回数RB
        '
        Me.出荷作業スペース_出庫回数RB.AutoSize = True
        Me.出荷作業スペース_出庫回数RB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース_出庫回数RB.Location = New System.Drawing.Point(7, 27)
        Me.出荷作業スペース_出庫回数RB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_出庫回数RB.Name = "出荷作業スペース_出庫回数RB"
        Me.出荷作業スペース_出庫回数RB.Size = New System.Drawing.Size(105, 22)
        Me.出荷作業スペース_出庫回数RB.TabIndex = 9
        Me.出荷作業スペース_出庫回数RB.Text = "出庫回数"
        Me.出荷作業スペース_出庫回数RB.UseVisualStyleBackColor = False
        '
        '出荷作業スペース_バラ換算数RB
        '
        Me.出荷作業スペース_バラ換算数RB.AutoSize = True
        Me.出荷作業スペース_バラ換算数RB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業スペース_バラ換算数RB.Location = New System.Drawing.Point(133, 27)
        Me.出荷作業スペース_バラ換算数RB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_バラ換算数RB.Name = "出荷作業スペース_バラ換算数RB"
        Me.出荷作業スペース_バラ換算数RB.Size = New System.Drawing.Size(114, 22)
        Me.出荷作業スペース_バラ換算数RB.TabIndex = 9
        Me.出荷作業スペース_バラ換算数RB.Text = "バラ換算数"
        Me.出荷作業スペース_バラ換算数RB.UseVisualStyleBackColor = False
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Label201)
        Me.GroupBox42.Controls.Add(Me.Label200)
        Me.GroupBox42.Controls.Add(Me.Label199)
        Me.GroupBox42.Controls.Add(Me.計算結果表示_中量棚在庫日数Tb)
        Me.GroupBox42.Controls.Add(Me.計算結果表示_フロー棚在庫日数Tb)
        Me.GroupBox42.Controls.Add(Me.Label198)
        Me.GroupBox42.Controls.Add(Me.出荷作業スペース面積合計Tb)
        Me.GroupBox42.Controls.Add(Me.バラ単位出荷検品梱包面積Tb)
        Me.GroupBox42.Controls.Add(Me.バラ単位出荷中量棚面積Tb)
        Me.GroupBox42.Controls.Add(Me.バラ単位出荷フロー棚面積Tb)
        Me.GroupBox42.Controls.Add(Me.ケース単位出荷スペース面積Tb)
        Me.GroupBox42.Controls.Add(Me.Label151)
        Me.GroupBox42.Controls.Add(Me.Label155)
        Me.GroupBox42.Controls.Add(Me.Label154)
        Me.GroupBox42.Controls.Add(Me.Label153)
        Me.GroupBox42.Controls.Add(Me.Label152)
        Me.GroupBox42.Location = New System.Drawing.Point(1532, 160)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox42.Size = New System.Drawing.Size(467, 266)
        Me.GroupBox42.TabIndex = 26
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "計算結果表示"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(50, 243)
        Me.Label201.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(334, 18)
        Me.Label201.TabIndex = 24
        Me.Label201.Text = "  ＊＊フロー棚・中量棚は要在庫量考慮＊＊"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(420, 117)
        Me.Label200.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(44, 18)
        Me.Label200.TabIndex = 23
        Me.Label200.Text = "日分"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(420, 86)
        Me.Label199.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(44, 18)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = "日分"
        '
        '計算結果表示_中量棚在庫日数Tb
        '
        Me.計算結果表示_中量棚在庫日数Tb.Location = New System.Drawing.Point(368, 110)
        Me.計算結果表示_中量棚在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.計算結果表示_中量棚在庫日数Tb.Name = "計算結果表示_中量棚在庫日数Tb"
        Me.計算結果表示_中量棚在庫日数Tb.ReadOnly = True
        Me.計算結果表示_中量棚在庫日数Tb.Size = New System.Drawing.Size(49, 25)
        Me.計算結果表示_中量棚在庫日数Tb.TabIndex = 22
        Me.計算結果表示_中量棚在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '計算結果表示_フロー棚在庫日数Tb
        '
        Me.計算結果表示_フロー棚在庫日数Tb.Location = New System.Drawing.Point(368, 75)
        Me.計算結果表示_フロー棚在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.計算結果表示_フロー棚在庫日数Tb.Name = "計算結果表示_フロー棚在庫日数Tb"
        Me.計算結果表示_フロー棚在庫日数Tb.ReadOnly = True
        Me.計算結果表示_フロー棚在庫日数Tb.Size = New System.Drawing.Size(49, 25)
        Me.計算結果表示_フロー棚在庫日数Tb.TabIndex = 22
        Me.計算結果表示_フロー棚在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(375, 52)
        Me.Label198.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(44, 18)
        Me.Label198.TabIndex = 21
        Me.Label198.Text = "在庫"
        '
        '出荷作業スペース面積合計Tb
        '
        Me.出荷作業スペース面積合計Tb.Location = New System.Drawing.Point(257, 200)
        Me.出荷作業スペース面積合計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース面積合計Tb.Name = "出荷作業スペース面積合計Tb"
        Me.出荷作業スペース面積合計Tb.ReadOnly = True
        Me.出荷作業スペース面積合計Tb.Size = New System.Drawing.Size(69, 25)
        Me.出荷作業スペース面積合計Tb.TabIndex = 20
        Me.出荷作業スペース面積合計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ単位出荷検品梱包面積Tb
        '
        Me.バラ単位出荷検品梱包面積Tb.Location = New System.Drawing.Point(258, 150)
        Me.バラ単位出荷検品梱包面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ単位出荷検品梱包面積Tb.Name = "バラ単位出荷検品梱包面積Tb"
        Me.バラ単位出荷検品梱包面積Tb.ReadOnly = True
        Me.バラ単位出荷検品梱包面積Tb.Size = New System.Drawing.Size(69, 25)
        Me.バラ単位出荷検品梱包面積Tb.TabIndex = 20
        Me.バラ単位出荷検品梱包面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ単位出荷中量棚面積Tb
        '
        Me.バラ単位出荷中量棚面積Tb.Location = New System.Drawing.Point(258, 108)
        Me.バラ単位出荷中量棚面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ単位出荷中量棚面積Tb.Name = "バラ単位出荷中量棚面積Tb"
        Me.バラ単位出荷中量棚面積Tb.ReadOnly = True
        Me.バラ単位出荷中量棚面積Tb.Size = New System.Drawing.Size(69, 25)
        Me.バラ単位出荷中量棚面積Tb.TabIndex = 20
        Me.バラ単位出荷中量棚面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ単位出荷フロー棚面積Tb
        '
        Me.バラ単位出荷フロー棚面積Tb.Location = New System.Drawing.Point(258, 74)
        Me.バラ単位出荷フロー棚面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ単位出荷フロー棚面積Tb.Name = "バラ単位出荷フロー棚面積Tb"
        Me.バラ単位出荷フロー棚面積Tb.ReadOnly = True
        Me.バラ単位出荷フロー棚面積Tb.Size = New System.Drawing.Size(69, 25)
        Me.バラ単位出荷フロー棚面積Tb.TabIndex = 20
        Me.バラ単位出荷フロー棚面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース単位出荷スペース面積Tb
        '
        Me.ケース単位出荷スペース面積Tb.Location = New System.Drawing.Point(258, 27)
        Me.ケース単位出荷スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース単位出荷スペース面積Tb.Name = "ケース単位出荷スペース面積Tb"
        Me.ケース単位出荷スペース面積Tb.ReadOnly = True
        Me.ケース単位出荷スペース面積Tb.Size = New System.Drawing.Size(69, 25)
        Me.ケース単位出荷スペース面積Tb.TabIndex = 20
        Me.ケース単位出荷スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(12, 34)
        Me.Label151.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(302, 18)
        Me.Label151.TabIndex = 2
        Me.Label151.Text = "ケース単位出荷仕分け面積              m2"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(15, 207)
        Me.Label155.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(302, 18)
        Me.Label155.TabIndex = 2
        Me.Label155.Text = "出荷作業スペース合計面積              m2"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(8, 156)
        Me.Label154.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(307, 18)
        Me.Label154.TabIndex = 2
        Me.Label154.Text = "バラ単位出荷 検品梱包面積             m2"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(8, 116)
        Me.Label153.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(304, 18)
        Me.Label153.TabIndex = 2
        Me.Label153.Text = "バラ単位出荷    中量棚面積             m2"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(10, 75)
        Me.Label152.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(303, 18)
        Me.Label152.TabIndex = 2
        Me.Label152.Text = "バラ単位出荷   フロー棚面積             m2"
        '
        '保管スペースTabPage
        '
        Me.保管スペースTabPage.BackColor = System.Drawing.Color.AntiqueWhite
        Me.保管スペースTabPage.Controls.Add(Me.保管設備と平面積計算開始B)
        Me.保管スペースTabPage.Controls.Add(Me.GroupBox15)
        Me.保管スペースTabPage.Controls.Add(Me.出荷ランクと保管設備割当G)
        Me.保管スペースTabPage.Controls.Add(Me.GroupBox1)
        Me.保管スペースTabPage.Controls.Add(Me.Label100)
        Me.保管スペースTabPage.Location = New System.Drawing.Point(4, 28)
        Me.保管スペースTabPage.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペースTabPage.Name = "保管スペースTabPage"
        Me.保管スペースTabPage.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペースTabPage.Size = New System.Drawing.Size(2397, 1142)
        Me.保管スペースTabPage.TabIndex = 1
        Me.保管スペースTabPage.Text = "保管スペース"
        '
        '保管設備と平面積計算開始B
        '
        Me.保管設備と平面積計算開始B.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管設備と平面積計算開始B.Location = New System.Drawing.Point(1728, 582)
    End Sub

End Class
