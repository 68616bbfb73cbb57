Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()

        Cバラ棚Tc.Size = New Size(535, 369)
        Cバラ棚Tc.TabIndex = 41
        '
        'Cフロー棚仕様Tp
        '
        Cフロー棚仕様Tp.BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚仕様Tp.Controls.Add(Me.Label315)
        Cフロー棚仕様Tp.Controls.Add(Me.Label421)
        Cフロー棚仕様Tp.Controls.Add(Me.Label422)
        Cフロー棚仕様Tp.Controls.Add(Me.Label423)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_棚当り平面積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label490)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口容積充填率Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_面積倍率Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label491)
        Cフロー棚仕様Tp.Controls.Add(Me.Label526)
        Cフロー棚仕様Tp.Controls.Add(Me.Label492)
        Cフロー棚仕様Tp.Controls.Add(Me.Label493)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口有効容積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label494)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口有効高Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口有効奥行Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_棚当り計算間口数Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_棚当り計算容積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口計算容積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label497)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_間口有効幅Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚_棚当り補充通路面積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚棚当りPic通路面積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label498)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚棚当り面積Tb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label499)
        Cフロー棚仕様Tp.Controls.Add(Me.Label500)
        Cフロー棚仕様Tp.Controls.Add(Me.Label501)
        Cフロー棚仕様Tp.Controls.Add(Me.Label502)
        Cフロー棚仕様Tp.Controls.Add(Me.Label503)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚幅Cb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚段当り間口数Cb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚奥行Cb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label504)
        Cフロー棚仕様Tp.Controls.Add(Me.Label505)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚段数Cb)
        Cフロー棚仕様Tp.Controls.Add(Me.Cフロー棚高Cb)
        Cフロー棚仕様Tp.Controls.Add(Me.Label506)
        Cフロー棚仕様Tp.Location = New Point(4, 28)
        Cフロー棚仕様Tp.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚仕様Tp.Name = "Cフロー棚仕様Tp"
        Cフロー棚仕様Tp.Padding = New Padding(5, 4, 5, 4)
        Cフロー棚仕様Tp.Size = New Size(527, 337)
        Cフロー棚仕様Tp.TabIndex = 1
        Cフロー棚仕様Tp.Text = "フロー棚仕様"
        '
        'Label315
        '
        Label315.AutoSize = True
        Label315.Location = New Point(465, 134)
        Label315.Margin = New Padding(5, 0, 5, 0)
        Label315.Name = "Label315"
        Label315.Size = New Size(26, 18)
        Label315.TabIndex = 47
        Label315.Text = "㎡"
        '
        'Label421
        '
        Label421.AutoSize = True
        Label421.Location = New Point(215, 264)
        Label421.Margin = New Padding(5, 0, 5, 0)
        Label421.Name = "Label421"
        Label421.Size = New Size(89, 18)
        Label421.TabIndex = 46
        Label421.Text = "間口数/棚"
        '
        'Label422
        '
        Label422.AutoSize = True
        Label422.Location = New Point(123, 264)
        Label422.Margin = New Padding(5, 0, 5, 0)
        Label422.Name = "Label422"
        Label422.Size = New Size(71, 18)
        Label422.TabIndex = 45
        Label422.Text = "容積/棚"
        '
        'Label423
        '
        Label423.AutoSize = True
        Label423.Location = New Point(20, 264)
        Label423.Margin = New Padding(5, 0, 5, 0)
        Label423.Name = "Label423"
        Label423.Size = New Size(89, 18)
        Label423.TabIndex = 44
        Label423.Text = "容積/間口"
        '
        'Cフロー棚_棚当り平面積Tb
        '
        Cフロー棚_棚当り平面積Tb.Location = New Point(403, 124)
        Cフロー棚_棚当り平面積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_棚当り平面積Tb.Name = "Cフロー棚_棚当り平面積Tb"
        Cフロー棚_棚当り平面積Tb.ReadOnly = True
        Cフロー棚_棚当り平面積Tb.Size = New Size(62, 25)
        Cフロー棚_棚当り平面積Tb.TabIndex = 41
        Cフロー棚_棚当り平面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label490
        '
        Label490.AutoSize = True
        Label490.Location = New Point(475, 224)
        Label490.Margin = New Padding(5, 0, 5, 0)
        Label490.Name = "Label490"
        Label490.Size = New Size(17, 18)
        Label490.TabIndex = 40
        Label490.Text = "%"
        '
        'Cフロー棚_間口容積充填率Tb
        '
        Cフロー棚_間口容積充填率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚_間口容積充填率Tb.Location = New Point(408, 219)
        Cフロー棚_間口容積充填率Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口容積充填率Tb.Name = "Cフロー棚_間口容積充填率Tb"
        Cフロー棚_間口容積充填率Tb.Size = New Size(61, 25)
        Cフロー棚_間口容積充填率Tb.TabIndex = 39
        Cフロー棚_間口容積充填率Tb.Text = "75"
        Cフロー棚_間口容積充填率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_面積倍率Tb
        '
        Cフロー棚_面積倍率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚_面積倍率Tb.Location = New Point(427, 290)
        Cフロー棚_面積倍率Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_面積倍率Tb.Name = "Cフロー棚_面積倍率Tb"
        Cフロー棚_面積倍率Tb.Size = New Size(39, 25)
        Cフロー棚_面積倍率Tb.TabIndex = 38
        Cフロー棚_面積倍率Tb.Text = "110"
        Cフロー棚_面積倍率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label491
        '
        Label491.AutoSize = True
        Label491.Location = New Point(400, 196)
        Label491.Margin = New Padding(5, 0, 5, 0)
        Label491.Name = "Label491"
        Label491.Size = New Size(98, 18)
        Label491.TabIndex = 38
        Label491.Text = "間口充填率"
        '
        'Label526
        '
        Label526.AutoSize = True
        Label526.Location = New Point(342, 297)
        Label526.Margin = New Padding(5, 0, 5, 0)
        Label526.Name = "Label526"
        Label526.Size = New Size(124, 18)
        Label526.TabIndex = 37
        Label526.Text = "面積倍率       %"
        '
        'Label492
        '
        Label492.AutoSize = True
        Label492.Location = New Point(302, 196)
        Label492.Margin = New Padding(5, 0, 5, 0)
        Label492.Name = "Label492"
        Label492.Size = New Size(80, 18)
        Label492.TabIndex = 37
        Label492.Text = "間口容積"
        '
        'Label493
        '
        Label493.AutoSize = True
        Label493.Location = New Point(205, 196)
        Label493.Margin = New Padding(5, 0, 5, 0)
        Label493.Name = "Label493"
        Label493.Size = New Size(62, 18)
        Label493.TabIndex = 36
        Label493.Text = "間口高"
        '
        'Cフロー棚_間口有効容積Tb
        '
        Cフロー棚_間口有効容積Tb.Location = New Point(303, 219)
        Cフロー棚_間口有効容積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口有効容積Tb.Name = "Cフロー棚_間口有効容積Tb"
        Cフロー棚_間口有効容積Tb.ReadOnly = True
        Cフロー棚_間口有効容積Tb.Size = New Size(76, 25)
        Cフロー棚_間口有効容積Tb.TabIndex = 30
        Cフロー棚_間口有効容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label494
        '
        Label494.AutoSize = True
        Label494.Location = New Point(103, 196)
        Label494.Margin = New Padding(5, 0, 5, 0)
        Label494.Name = "Label494"
        Label494.Size = New Size(80, 18)
        Label494.TabIndex = 35
        Label494.Text = "間口奥行"
        '
        'Cフロー棚_間口有効高Tb
        '
        Cフロー棚_間口有効高Tb.Location = New Point(197, 219)
        Cフロー棚_間口有効高Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口有効高Tb.Name = "Cフロー棚_間口有効高Tb"
        Cフロー棚_間口有効高Tb.ReadOnly = True
        Cフロー棚_間口有効高Tb.Size = New Size(76, 25)
        Cフロー棚_間口有効高Tb.TabIndex = 29
        Cフロー棚_間口有効高Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_間口有効奥行Tb
        '
        Cフロー棚_間口有効奥行Tb.Location = New Point(102, 219)
        Cフロー棚_間口有効奥行Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口有効奥行Tb.Name = "Cフロー棚_間口有効奥行Tb"
        Cフロー棚_間口有効奥行Tb.ReadOnly = True
        Cフロー棚_間口有効奥行Tb.Size = New Size(76, 25)
        Cフロー棚_間口有効奥行Tb.TabIndex = 28
        Cフロー棚_間口有効奥行Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_棚当り計算間口数Tb
        '
        Cフロー棚_棚当り計算間口数Tb.Location = New Point(227, 286)
        Cフロー棚_棚当り計算間口数Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_棚当り計算間口数Tb.Name = "Cフロー棚_棚当り計算間口数Tb"
        Cフロー棚_棚当り計算間口数Tb.ReadOnly = True
        Cフロー棚_棚当り計算間口数Tb.Size = New Size(71, 25)
        Cフロー棚_棚当り計算間口数Tb.TabIndex = 27
        Cフロー棚_棚当り計算間口数Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_棚当り計算容積Tb
        '
        Cフロー棚_棚当り計算容積Tb.Location = New Point(127, 286)
        Cフロー棚_棚当り計算容積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_棚当り計算容積Tb.Name = "Cフロー棚_棚当り計算容積Tb"
        Cフロー棚_棚当り計算容積Tb.ReadOnly = True
        Cフロー棚_棚当り計算容積Tb.Size = New Size(71, 25)
        Cフロー棚_棚当り計算容積Tb.TabIndex = 27
        Cフロー棚_棚当り計算容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_間口計算容積Tb
        '
        Cフロー棚_間口計算容積Tb.Location = New Point(27, 286)
        Cフロー棚_間口計算容積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口計算容積Tb.Name = "Cフロー棚_間口計算容積Tb"
        Cフロー棚_間口計算容積Tb.ReadOnly = True
        Cフロー棚_間口計算容積Tb.Size = New Size(71, 25)
        Cフロー棚_間口計算容積Tb.TabIndex = 26
        Cフロー棚_間口計算容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label497
        '
        Label497.AutoSize = True
        Label497.Location = New Point(18, 196)
        Label497.Margin = New Padding(5, 0, 5, 0)
        Label497.Name = "Label497"
        Label497.Size = New Size(62, 18)
        Label497.TabIndex = 32
        Label497.Text = "間口幅"
        '
        'Cフロー棚_間口有効幅Tb
        '
        Cフロー棚_間口有効幅Tb.Location = New Point(12, 219)
        Cフロー棚_間口有効幅Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_間口有効幅Tb.Name = "Cフロー棚_間口有効幅Tb"
        Cフロー棚_間口有効幅Tb.ReadOnly = True
        Cフロー棚_間口有効幅Tb.Size = New Size(76, 25)
        Cフロー棚_間口有効幅Tb.TabIndex = 31
        Cフロー棚_間口有効幅Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚_棚当り補充通路面積Tb
        '
        Cフロー棚_棚当り補充通路面積Tb.Location = New Point(212, 154)
        Cフロー棚_棚当り補充通路面積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚_棚当り補充通路面積Tb.Name = "Cフロー棚_棚当り補充通路面積Tb"
        Cフロー棚_棚当り補充通路面積Tb.ReadOnly = True
        Cフロー棚_棚当り補充通路面積Tb.Size = New Size(76, 25)
        Cフロー棚_棚当り補充通路面積Tb.TabIndex = 25
        Cフロー棚_棚当り補充通路面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Cフロー棚棚当りPic通路面積Tb
        '
        Cフロー棚棚当りPic通路面積Tb.Location = New Point(212, 124)
        Cフロー棚棚当りPic通路面積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚棚当りPic通路面積Tb.Name = "Cフロー棚棚当りPic通路面積Tb"
        Cフロー棚棚当りPic通路面積Tb.ReadOnly = True
        Cフロー棚棚当りPic通路面積Tb.Size = New Size(76, 25)
        Cフロー棚棚当りPic通路面積Tb.TabIndex = 24
        Cフロー棚棚当りPic通路面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label498
        '
        Label498.AutoSize = True
        Label498.Location = New Point(45, 159)
        Label498.Margin = New Padding(5, 0, 5, 0)
        Label498.Name = "Label498"
        Label498.Size = New Size(143, 18)
        Label498.TabIndex = 22
        Label498.Text = "補充通路面積/棚"
        '
        'Cフロー棚棚当り面積Tb
        '
        Cフロー棚棚当り面積Tb.Location = New Point(212, 94)
        Cフロー棚棚当り面積Tb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚棚当り面積Tb.Name = "Cフロー棚棚当り面積Tb"
        Cフロー棚棚当り面積Tb.ReadOnly = True
        Cフロー棚棚当り面積Tb.Size = New Size(76, 25)
        Cフロー棚棚当り面積Tb.TabIndex = 23
        Cフロー棚棚当り面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label499
        '
        Label499.AutoSize = True
        Label499.Location = New Point(337, 102)
        Label499.Margin = New Padding(5, 0, 5, 0)
        Label499.Name = "Label499"
        Label499.Size = New Size(127, 18)
        Label499.TabIndex = 21
        Label499.Text = "棚当り平面積計"
        '
        'Label500
        '
        Label500.AutoSize = True
        Label500.Location = New Point(60, 128)
        Label500.Margin = New Padding(5, 0, 5, 0)
        Label500.Name = "Label500"
        Label500.Size = New Size(131, 18)
        Label500.TabIndex = 20
        Label500.Text = "Pic通路面積/棚"
        '
        'Label501
        '
        Label501.AutoSize = True
        Label501.Location = New Point(23, 98)
        Label501.Margin = New Padding(5, 0, 5, 0)
        Label501.Name = "Label501"
        Label501.Size = New Size(165, 18)
        Label501.TabIndex = 19
        Label501.Text = "フロー棚平面面積/棚"
        '
        'Label502
        '
        Label502.AutoSize = True
        Label502.Location = New Point(38, 26)
        Label502.Margin = New Padding(5, 0, 5, 0)
        Label502.Name = "Label502"
        Label502.Size = New Size(44, 18)
        Label502.TabIndex = 18
        Label502.Text = "棚幅"
        '
        'Label503
        '
        Label503.AutoSize = True
        Label503.Location = New Point(395, 26)
        Label503.Margin = New Padding(5, 0, 5, 0)
        Label503.Name = "Label503"
        Label503.Size = New Size(89, 18)
        Label503.TabIndex = 17
        Label503.Text = "間口数/段"
        '
        'Cフロー棚幅Cb
        '
        Cフロー棚幅Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cフロー棚幅Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚幅Cb.FormattingEnabled = True
        Cフロー棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800", "1500", "1200"})
        Cフロー棚幅Cb.Location = New Point(20, 36)
        Cフロー棚幅Cb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚幅Cb.Name = "Cフロー棚幅Cb"
        Cフロー棚幅Cb.Size = New Size(76, 26)
        Cフロー棚幅Cb.TabIndex = 12
        Cフロー棚幅Cb.Text = "2400"
        '
        'Cフロー棚段当り間口数Cb
        '
        Cフロー棚段当り間口数Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cフロー棚段当り間口数Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚段当り間口数Cb.FormattingEnabled = True
        Cフロー棚段当り間口数Cb.Items.AddRange(New Object() {"6", "5", "4", "3"})
        Cフロー棚段当り間口数Cb.Location = New Point(417, 36)
        Cフロー棚段当り間口数Cb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚段当り間口数Cb.Name = "Cフロー棚段当り間口数Cb"
        Cフロー棚段当り間口数Cb.Size = New Size(52, 26)
        Cフロー棚段当り間口数Cb.TabIndex = 11
        Cフロー棚段当り間口数Cb.Text = "5"
        '
        'Cフロー棚奥行Cb
        '
        Cフロー棚奥行Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cフロー棚奥行Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚奥行Cb.FormattingEnabled = True
        Cフロー棚奥行Cb.Items.AddRange(New Object() {"2050", "1650", "1250"})
        Cフロー棚奥行Cb.Location = New Point(117, 36)
        Cフロー棚奥行Cb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚奥行Cb.Name = "Cフロー棚奥行Cb"
        Cフロー棚奥行Cb.Size = New Size(76, 26)
        Cフロー棚奥行Cb.TabIndex = 10
        Cフロー棚奥行Cb.Text = "2050"
        '
        'Label504
        '
        Label504.AutoSize = True
        Label504.Location = New Point(317, 26)
        Label504.Margin = New Padding(5, 0, 5, 0)
        Label504.Name = "Label504"
        Label504.Size = New Size(44, 18)
        Label504.TabIndex = 16
        Label504.Text = "段数"
        '
        'Label505
        '
        Label505.AutoSize = True
        Label505.Location = New Point(123, 26)
        Label505.Margin = New Padding(5, 0, 5, 0)
        Label505.Name = "Label505"
        Label505.Size = New Size(62, 18)
        Label505.TabIndex = 15
        Label505.Text = "棚奥行"
        '
        'Cフロー棚段数Cb
        '
        Cフロー棚段数Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cフロー棚段数Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚段数Cb.FormattingEnabled = True
        Cフロー棚段数Cb.Items.AddRange(New Object() {"6", "5", "4", "3", "2"})
        Cフロー棚段数Cb.Location = New Point(315, 36)
        Cフロー棚段数Cb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚段数Cb.Name = "Cフロー棚段数Cb"
        Cフロー棚段数Cb.Size = New Size(62, 26)
        Cフロー棚段数Cb.TabIndex = 9
        Cフロー棚段数Cb.Text = "4"
        '
        'Cフロー棚高Cb
        '
        Cフロー棚高Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cフロー棚高Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚高Cb.FormattingEnabled = True
        Cフロー棚高Cb.Items.AddRange(New Object() {"1814", "2114"})
        Cフロー棚高Cb.Location = New Point(212, 36)
        Cフロー棚高Cb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚高Cb.Name = "Cフロー棚高Cb"
        Cフロー棚高Cb.Size = New Size(76, 26)
        Cフロー棚高Cb.TabIndex = 13
        Cフロー棚高Cb.Text = "2114"
        '
        'Label506
        '
        Label506.AutoSize = True
        Label506.Location = New Point(217, 26)
        Label506.Margin = New Padding(5, 0, 5, 0)
        Label506.Name = "Label506"
        Label506.Size = New Size(44, 18)
        Label506.TabIndex = 14
        Label506.Text = "棚高"
        '
        'C中量棚仕様Tp
        '
        C中量棚仕様Tp.Controls.Add(Me.GroupBox82)
        C中量棚仕様Tp.Location = New Point(4, 28)
        C中量棚仕様Tp.Margin = New Padding(5, 4, 5, 4)
        C中量棚仕様Tp.Name = "C中量棚仕様Tp"
        C中量棚仕様Tp.Padding = New Padding(5, 4, 5, 4)
        C中量棚仕様Tp.Size = New Size(527, 337)
        C中量棚仕様Tp.TabIndex = 0
        C中量棚仕様Tp.Text = "中量棚仕様"
        C中量棚仕様Tp.UseVisualStyleBackColor = True
        '
        'GroupBox82
        '
        GroupBox82.Controls.Add(Me.C中量棚_面積倍率Tb)
        GroupBox82.Controls.Add(Me.Label438)
        GroupBox82.Controls.Add(Me.Label433)
        GroupBox82.Controls.Add(Me.Label434)
        GroupBox82.Controls.Add(Me.Label435)
        GroupBox82.Controls.Add(Me.C最上段間口指定無しRb)
        GroupBox82.Controls.Add(Me.C中量棚_全段間口指定Rb)
        GroupBox82.Controls.Add(Me.Label507)
        GroupBox82.Controls.Add(Me.C中量棚_棚当り平面積Tb)
        GroupBox82.Controls.Add(Me.Label508)
        GroupBox82.Controls.Add(Me.C中量棚_間口容積充填率Tb)
        GroupBox82.Controls.Add(Me.Label509)
        GroupBox82.Controls.Add(Me.Label510)
        GroupBox82.Controls.Add(Me.Label511)
        GroupBox82.Controls.Add(Me.C中量棚_間口有効容積Tb)
        GroupBox82.Controls.Add(Me.Label512)
        GroupBox82.Controls.Add(Me.C中量棚_間口有効高Tb)
        GroupBox82.Controls.Add(Me.C中量棚_間口有効奥行Tb)
        GroupBox82.Controls.Add(Me.C中量棚_棚当り計算間口数Tb)
        GroupBox82.Controls.Add(Me.C中量棚_棚当り計算容積Tb)
        GroupBox82.Controls.Add(Me.C中量棚_間口計算容積Tb)
        GroupBox82.Controls.Add(Me.Label516)
        GroupBox82.Controls.Add(Me.C中量棚_間口有効幅Tb)
        GroupBox82.Controls.Add(Me.C中量棚棚当りPic通路面積Tb)
        GroupBox82.Controls.Add(Me.Label517)
        GroupBox82.Controls.Add(Me.C中量棚棚当り面積Tb)
        GroupBox82.Controls.Add(Me.Label518)
        GroupBox82.Controls.Add(Me.Label519)
        GroupBox82.Controls.Add(Me.Label520)
        GroupBox82.Controls.Add(Me.Label521)
        GroupBox82.Controls.Add(Me.Label522)
        GroupBox82.Controls.Add(Me.C中量棚幅Cb)
        GroupBox82.Controls.Add(Me.C中量棚段当り間口数Cb)
        GroupBox82.Controls.Add(Me.C中量棚奥行Cb)
        GroupBox82.Controls.Add(Me.Label523)
        GroupBox82.Controls.Add(Me.Label524)
        GroupBox82.Controls.Add(Me.C中量棚段数Cb)
        GroupBox82.Controls.Add(Me.C中量棚高Cb)
        GroupBox82.Controls.Add(Me.Label525)
        GroupBox82.Location = New Point(0, 6)
        GroupBox82.Margin = New Padding(5, 4, 5, 4)
        GroupBox82.Name = "GroupBox82"
        GroupBox82.Padding = New Padding(5, 4, 5, 4)
        GroupBox82.Size = New Size(517, 334)
        GroupBox82.TabIndex = 9
        GroupBox82.TabStop = False
        GroupBox82.Text = "棚型式"
        '
        'C中量棚_面積倍率Tb
        '
        C中量棚_面積倍率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚_面積倍率Tb.Location = New Point(455, 288)
        C中量棚_面積倍率Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_面積倍率Tb.Name = "C中量棚_面積倍率Tb"
        C中量棚_面積倍率Tb.Size = New Size(39, 25)
        C中量棚_面積倍率Tb.TabIndex = 59
        C中量棚_面積倍率Tb.Text = "110"
        C中量棚_面積倍率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label438
        '
        Label438.AutoSize = True
        Label438.Location = New Point(367, 292)
        Label438.Margin = New Padding(5, 0, 5, 0)
        Label438.Name = "Label438"
        Label438.Size = New Size(124, 18)
        Label438.TabIndex = 58
        Label438.Text = "面積倍率       %"
        '
        'Label433
        '
        Label433.AutoSize = True
        Label433.Location = New Point(208, 266)
        Label433.Margin = New Padding(5, 0, 5, 0)
        Label433.Name = "Label433"
        Label433.Size = New Size(89, 18)
        Label433.TabIndex = 57
        Label433.Text = "間口数/棚"
        '
        'Label434
        '
        Label434.AutoSize = True
        Label434.Location = New Point(117, 266)
        Label434.Margin = New Padding(5, 0, 5, 0)
        Label434.Name = "Label434"
        Label434.Size = New Size(71, 18)
        Label434.TabIndex = 56
        Label434.Text = "容積/棚"
        '
        'Label435
        '
        Label435.AutoSize = True
        Label435.Location = New Point(13, 266)
        Label435.Margin = New Padding(5, 0, 5, 0)
        Label435.Name = "Label435"
        Label435.Size = New Size(89, 18)
        Label435.TabIndex = 55
        Label435.Text = "容積/間口"
        '
        'C最上段間口指定無しRb
        '
        C最上段間口指定無しRb.AutoSize = True
        C最上段間口指定無しRb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C最上段間口指定無しRb.Checked = True
        C最上段間口指定無しRb.Location = New Point(248, 8)
        C最上段間口指定無しRb.Margin = New Padding(5, 4, 5, 4)
        C最上段間口指定無しRb.Name = "C最上段間口指定無しRb"
        C最上段間口指定無しRb.Size = New Size(172, 22)
        C最上段間口指定無しRb.TabIndex = 53
        C最上段間口指定無しRb.TabStop = True
        C最上段間口指定無しRb.Text = "天板間口指定無し"
        C最上段間口指定無しRb.UseVisualStyleBackColor = False
        '
        'C中量棚_全段間口指定Rb
        '
        C中量棚_全段間口指定Rb.AutoSize = True
        C中量棚_全段間口指定Rb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚_全段間口指定Rb.Location = New Point(80, 8)
        C中量棚_全段間口指定Rb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_全段間口指定Rb.Name = "C中量棚_全段間口指定Rb"
        C中量棚_全段間口指定Rb.Size = New Size(141, 22)
        C中量棚_全段間口指定Rb.TabIndex = 54
        C中量棚_全段間口指定Rb.Text = "天板間口指定"
        C中量棚_全段間口指定Rb.UseVisualStyleBackColor = False
        '
        'Label507
        '
        Label507.AutoSize = True
        Label507.Location = New Point(447, 148)
        Label507.Margin = New Padding(5, 0, 5, 0)
        Label507.Name = "Label507"
        Label507.Size = New Size(26, 18)
        Label507.TabIndex = 9
        Label507.Text = "㎡"
        '
        'C中量棚_棚当り平面積Tb
        '
        C中量棚_棚当り平面積Tb.Location = New Point(373, 141)
        C中量棚_棚当り平面積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_棚当り平面積Tb.Name = "C中量棚_棚当り平面積Tb"
        C中量棚_棚当り平面積Tb.ReadOnly = True
        C中量棚_棚当り平面積Tb.Size = New Size(66, 25)
        C中量棚_棚当り平面積Tb.TabIndex = 8
        C中量棚_棚当り平面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label508
        '
        Label508.AutoSize = True
        Label508.Location = New Point(470, 231)
        Label508.Margin = New Padding(5, 0, 5, 0)
        Label508.Name = "Label508"
        Label508.Size = New Size(17, 18)
        Label508.TabIndex = 7
        Label508.Text = "%"
        '
        'C中量棚_間口容積充填率Tb
        '
        C中量棚_間口容積充填率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚_間口容積充填率Tb.Location = New Point(403, 224)
        C中量棚_間口容積充填率Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口容積充填率Tb.Name = "C中量棚_間口容積充填率Tb"
        C中量棚_間口容積充填率Tb.Size = New Size(61, 25)
        C中量棚_間口容積充填率Tb.TabIndex = 6
        C中量棚_間口容積充填率Tb.Text = "80"
        C中量棚_間口容積充填率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label509
        '
        Label509.AutoSize = True
        Label509.Location = New Point(395, 201)
        Label509.Margin = New Padding(5, 0, 5, 0)
        Label509.Name = "Label509"
        Label509.Size = New Size(98, 18)
        Label509.TabIndex = 5
        Label509.Text = "間口充填率"
        '
        'Label510
        '
        Label510.AutoSize = True
        Label510.Location = New Point(297, 201)
        Label510.Margin = New Padding(5, 0, 5, 0)
        Label510.Name = "Label510"
        Label510.Size = New Size(80, 18)
        Label510.TabIndex = 5
        Label510.Text = "間口容積"
        '
        'Label511
        '
        Label511.AutoSize = True
        Label511.Location = New Point(200, 201)
        Label511.Margin = New Padding(5, 0, 5, 0)
        Label511.Name = "Label511"
        Label511.Size = New Size(62, 18)
        Label511.TabIndex = 5
        Label511.Text = "間口高"
        '
        'C中量棚_間口有効容積Tb
        '
        C中量棚_間口有効容積Tb.Location = New Point(298, 224)
        C中量棚_間口有効容積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口有効容積Tb.Name = "C中量棚_間口有効容積Tb"
        C中量棚_間口有効容積Tb.ReadOnly = True
        C中量棚_間口有効容積Tb.Size = New Size(76, 25)
        C中量棚_間口有効容積Tb.TabIndex = 4
        C中量棚_間口有効容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label512
        '
        Label512.AutoSize = True
        Label512.Location = New Point(98, 201)
        Label512.Margin = New Padding(5, 0, 5, 0)
        Label512.Name = "Label512"
        Label512.Size = New Size(80, 18)
        Label512.TabIndex = 5
        Label512.Text = "間口奥行"
        '
        'C中量棚_間口有効高Tb
        '
        C中量棚_間口有効高Tb.Location = New Point(192, 224)
        C中量棚_間口有効高Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口有効高Tb.Name = "C中量棚_間口有効高Tb"
        C中量棚_間口有効高Tb.ReadOnly = True
        C中量棚_間口有効高Tb.Size = New Size(76, 25)
        C中量棚_間口有効高Tb.TabIndex = 4
        C中量棚_間口有効高Tb.TextAlign = HorizontalAlignment.Right
        '
        'C中量棚_間口有効奥行Tb
        '
        C中量棚_間口有効奥行Tb.Location = New Point(98, 224)
        C中量棚_間口有効奥行Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口有効奥行Tb.Name = "C中量棚_間口有効奥行Tb"
        C中量棚_間口有効奥行Tb.ReadOnly = True
        C中量棚_間口有効奥行Tb.Size = New Size(76, 25)
        C中量棚_間口有効奥行Tb.TabIndex = 4
        C中量棚_間口有効奥行Tb.TextAlign = HorizontalAlignment.Right
        '
        'C中量棚_棚当り計算間口数Tb
        '
        C中量棚_棚当り計算間口数Tb.Location = New Point(222, 288)
        C中量棚_棚当り計算間口数Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_棚当り計算間口数Tb.Name = "C中量棚_棚当り計算間口数Tb"
        C中量棚_棚当り計算間口数Tb.ReadOnly = True
        C中量棚_棚当り計算間口数Tb.Size = New Size(71, 25)
        C中量棚_棚当り計算間口数Tb.TabIndex = 4
        C中量棚_棚当り計算間口数Tb.TextAlign = HorizontalAlignment.Right
        '
        'C中量棚_棚当り計算容積Tb
        '
        C中量棚_棚当り計算容積Tb.Location = New Point(113, 288)
        C中量棚_棚当り計算容積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_棚当り計算容積Tb.Name = "C中量棚_棚当り計算容積Tb"
        C中量棚_棚当り計算容積Tb.ReadOnly = True
        C中量棚_棚当り計算容積Tb.Size = New Size(71, 25)
        C中量棚_棚当り計算容積Tb.TabIndex = 4
        C中量棚_棚当り計算容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'C中量棚_間口計算容積Tb
        '
        C中量棚_間口計算容積Tb.Location = New Point(30, 288)
        C中量棚_間口計算容積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口計算容積Tb.Name = "C中量棚_間口計算容積Tb"
        C中量棚_間口計算容積Tb.ReadOnly = True
        C中量棚_間口計算容積Tb.Size = New Size(71, 25)
        C中量棚_間口計算容積Tb.TabIndex = 4
        C中量棚_間口計算容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label516
        '
        Label516.AutoSize = True
        Label516.Location = New Point(13, 201)
        Label516.Margin = New Padding(5, 0, 5, 0)
        Label516.Name = "Label516"
        Label516.Size = New Size(62, 18)
        Label516.TabIndex = 5
        Label516.Text = "間口幅"
        '
        'C中量棚_間口有効幅Tb
        '
        C中量棚_間口有効幅Tb.Location = New Point(7, 224)
        C中量棚_間口有効幅Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚_間口有効幅Tb.Name = "C中量棚_間口有効幅Tb"
        C中量棚_間口有効幅Tb.ReadOnly = True
        C中量棚_間口有効幅Tb.Size = New Size(76, 25)
        C中量棚_間口有効幅Tb.TabIndex = 4
        C中量棚_間口有効幅Tb.TextAlign = HorizontalAlignment.Right
        '
        'C中量棚棚当りPic通路面積Tb
        '
        C中量棚棚当りPic通路面積Tb.Location = New Point(207, 138)
        C中量棚棚当りPic通路面積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚棚当りPic通路面積Tb.Name = "C中量棚棚当りPic通路面積Tb"
        C中量棚棚当りPic通路面積Tb.ReadOnly = True
        C中量棚棚当りPic通路面積Tb.Size = New Size(76, 25)
        C中量棚棚当りPic通路面積Tb.TabIndex = 4
        C中量棚棚当りPic通路面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label517
        '
        Label517.AutoSize = True
        Label517.Location = New Point(57, 172)
        Label517.Margin = New Padding(5, 0, 5, 0)
        Label517.Name = "Label517"
        Label517.Size = New Size(211, 18)
        Label517.TabIndex = 3
        Label517.Text = "補充通路  (Pic通路と共有）"
        '
        'C中量棚棚当り面積Tb
        '
        C中量棚棚当り面積Tb.Location = New Point(207, 108)
        C中量棚棚当り面積Tb.Margin = New Padding(5, 4, 5, 4)
        C中量棚棚当り面積Tb.Name = "C中量棚棚当り面積Tb"
        C中量棚棚当り面積Tb.ReadOnly = True
        C中量棚棚当り面積Tb.Size = New Size(76, 25)
        C中量棚棚当り面積Tb.TabIndex = 4
        C中量棚棚当り面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label518
        '
        Label518.AutoSize = True
        Label518.Location = New Point(333, 118)
        Label518.Margin = New Padding(5, 0, 5, 0)
        Label518.Name = "Label518"
        Label518.Size = New Size(127, 18)
        Label518.TabIndex = 3
        Label518.Text = "棚当り平面積計"
        '
        'Label519
        '
        Label519.AutoSize = True
        Label519.Location = New Point(55, 141)
        Label519.Margin = New Padding(5, 0, 5, 0)
        Label519.Name = "Label519"
        Label519.Size = New Size(131, 18)
        Label519.TabIndex = 3
        Label519.Text = "Pic通路面積/棚"
        '
        'Label520
        '
        Label520.AutoSize = True
        Label520.Location = New Point(20, 111)
        Label520.Margin = New Padding(5, 0, 5, 0)
        Label520.Name = "Label520"
        Label520.Size = New Size(161, 18)
        Label520.TabIndex = 3
        Label520.Text = "中量棚平面面積/棚"
        '
        'Label521
        '
        Label521.AutoSize = True
        Label521.Location = New Point(33, 45)
        Label521.Margin = New Padding(5, 0, 5, 0)
        Label521.Name = "Label521"
        Label521.Size = New Size(44, 18)
        Label521.TabIndex = 2
        Label521.Text = "棚幅"
        '
        'Label522
        '
        Label522.AutoSize = True
        Label522.Location = New Point(400, 45)
        Label522.Margin = New Padding(5, 0, 5, 0)
        Label522.Name = "Label522"
        Label522.Size = New Size(89, 18)
        Label522.TabIndex = 2
        Label522.Text = "間口数/段"
        '
        'C中量棚幅Cb
        '
        C中量棚幅Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        C中量棚幅Cb.AutoCompleteCustomSource.AddRange(New String() {"2400", "2100", "1800", "1500", "1200"})
        C中量棚幅Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚幅Cb.FormattingEnabled = True
        C中量棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        C中量棚幅Cb.Location = New Point(30, 69)
        C中量棚幅Cb.Margin = New Padding(5, 4, 5, 4)
        C中量棚幅Cb.Name = "C中量棚幅Cb"
        C中量棚幅Cb.Size = New Size(76, 26)
        C中量棚幅Cb.TabIndex = 1
        C中量棚幅Cb.Text = "1800"
        '
        'C中量棚段当り間口数Cb
        '
        C中量棚段当り間口数Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        C中量棚段当り間口数Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚段当り間口数Cb.FormattingEnabled = True
        C中量棚段当り間口数Cb.Items.AddRange(New Object() {"8", "7", "6", "5", "4", "3", "2"})
        C中量棚段当り間口数Cb.Location = New Point(427, 69)
        C中量棚段当り間口数Cb.Margin = New Padding(5, 4, 5, 4)
        C中量棚段当り間口数Cb.Name = "C中量棚段当り間口数Cb"
        C中量棚段当り間口数Cb.Size = New Size(52, 26)
        C中量棚段当り間口数Cb.TabIndex = 1
        C中量棚段当り間口数Cb.Text = "4"
        '
        'C中量棚奥行Cb
        '
        C中量棚奥行Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        C中量棚奥行Cb.AutoCompleteCustomSource.AddRange(New String() {"2050", "1650", "1250"})
        C中量棚奥行Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚奥行Cb.FormattingEnabled = True
        C中量棚奥行Cb.Items.AddRange(New Object() {"300", "450", "600", "900"})
        C中量棚奥行Cb.Location = New Point(127, 69)
        C中量棚奥行Cb.Margin = New Padding(5, 4, 5, 4)
        C中量棚奥行Cb.Name = "C中量棚奥行Cb"
        C中量棚奥行Cb.Size = New Size(76, 26)
        C中量棚奥行Cb.TabIndex = 1
        C中量棚奥行Cb.Text = "600"
        '
        'Label523
        '
        Label523.AutoSize = True
        Label523.Location = New Point(297, 45)
        Label523.Margin = New Padding(5, 0, 5, 0)
        Label523.Name = "Label523"
        Label523.Size = New Size(80, 18)
        Label523.TabIndex = 2
        Label523.Text = "有効段数"
        '
        'Label524
        '
        Label524.AutoSize = True
        Label524.Location = New Point(118, 45)
        Label524.Margin = New Padding(5, 0, 5, 0)
        Label524.Name = "Label524"
        Label524.Size = New Size(62, 18)
        Label524.TabIndex = 2
        Label524.Text = "棚奥行"
        '
        'C中量棚段数Cb
        '
        C中量棚段数Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        C中量棚段数Cb.AutoCompleteCustomSource.AddRange(New String() {"5", "4", "3"})
        C中量棚段数Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚段数Cb.FormattingEnabled = True
        C中量棚段数Cb.Items.AddRange(New Object() {"7", "6", "5", "4", "3"})
        C中量棚段数Cb.Location = New Point(325, 69)
        C中量棚段数Cb.Margin = New Padding(5, 4, 5, 4)
        C中量棚段数Cb.Name = "C中量棚段数Cb"
        C中量棚段数Cb.Size = New Size(62, 26)
        C中量棚段数Cb.TabIndex = 1
        C中量棚段数Cb.Text = "5"
        '
        'C中量棚高Cb
        '
        C中量棚高Cb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        C中量棚高Cb.AutoCompleteCustomSource.AddRange(New String() {"2114", "1814"})
        C中量棚高Cb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚高Cb.FormattingEnabled = True
        C中量棚高Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        C中量棚高Cb.Location = New Point(222, 69)
        C中量棚高Cb.Margin = New Padding(5, 4, 5, 4)
        C中量棚高Cb.Name = "C中量棚高Cb"
        C中量棚高Cb.Size = New Size(76, 26)
        C中量棚高Cb.TabIndex = 1
        C中量棚高Cb.Text = "2100"
        '
        'Label525
        '
        Label525.AutoSize = True
        Label525.Location = New Point(223, 45)
        Label525.Margin = New Padding(5, 0, 5, 0)
        Label525.Name = "Label525"
        Label525.Size = New Size(44, 18)
        Label525.TabIndex = 2
        Label525.Text = "棚高"
        '
        'C中量棚Rb
        '
        C中量棚Rb.AutoSize = True
        C中量棚Rb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        C中量棚Rb.Checked = True
        C中量棚Rb.Location = New Point(273, 4)
        C中量棚Rb.Margin = New Padding(5, 4, 5, 4)
        C中量棚Rb.Name = "C中量棚Rb"
        C中量棚Rb.Size = New Size(87, 22)
        C中量棚Rb.TabIndex = 40
        C中量棚Rb.TabStop = True
        C中量棚Rb.Text = "中量棚"
        C中量棚Rb.UseVisualStyleBackColor = False
        '
        'Cフロー棚Rb
        '
        Cフロー棚Rb.AutoSize = True
        Cフロー棚Rb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Cフロー棚Rb.Location = New Point(142, 4)
        Cフロー棚Rb.Margin = New Padding(5, 4, 5, 4)
        Cフロー棚Rb.Name = "Cフロー棚Rb"
        Cフロー棚Rb.Size = New Size(91, 22)
        Cフロー棚Rb.TabIndex = 39
        Cフロー棚Rb.Text = "フロー棚"
        Cフロー棚Rb.UseVisualStyleBackColor = False
        '
        'Label527
        '
        Label527.AutoSize = True
        Label527.Location = New Point(40, 4)
        Label527.Margin = New Padding(5, 0, 5, 0)
        Label527.Name = "Label527"
        Label527.Size = New Size(80, 18)
        Label527.TabIndex = 35
        Label527.Text = "棚仕選択"
        '
        'バラDスペース計算Tp
        '
        バラDスペース計算Tp.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        バラDスペース計算Tp.Controls.Add(Me.Dバラ棚Tc)
        バラDスペース計算Tp.Controls.Add(Me.D中量棚Rb)
        バラDスペース計算Tp.Controls.Add(Me.Dフロー棚Rb)
        バラDスペース計算Tp.Controls.Add(Me.Label565)
        バラDスペース計算Tp.Location = New Point(4, 28)
        バラDスペース計算Tp.Margin = New Padding(5, 4, 5, 4)
        バラDスペース計算Tp.Name = "バラDスペース計算Tp"
        バラDスペース計算Tp.Size = New Size(597, 409)
        バラDスペース計算Tp.TabIndex = 6
        バラDスペース計算Tp.Text = "バラD計算"
        '
        'Dバラ棚Tc
        '
        Dバラ棚Tc.Controls.Add(Me.Dフロー棚仕様Tp)
        Dバラ棚Tc.Controls.Add(Me.D中量棚仕様Tp)
        Dバラ棚Tc.Location = New Point(20, 33)
        Dバラ棚Tc.Margin = New Padding(5, 4, 5, 4)
        Dバラ棚Tc.Name = "Dバラ棚Tc"
        Dバラ棚Tc.SelectedIndex = 0
        Dバラ棚Tc.Size = New Size(535, 364)
        Dバラ棚Tc.TabIndex = 41
        '
        'Dフロー棚仕様Tp
        '
        Dフロー棚仕様Tp.BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Dフロー棚仕様Tp.Controls.Add(Me.Label440)
        Dフロー棚仕様Tp.Controls.Add(Me.Label427)
        Dフロー棚仕様Tp.Controls.Add(Me.Label428)
        Dフロー棚仕様Tp.Controls.Add(Me.Label429)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_棚当り平面積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label528)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_間口容積充填率Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_面積倍率Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label529)
        Dフロー棚仕様Tp.Controls.Add(Me.Label564)
        Dフロー棚仕様Tp.Controls.Add(Me.Label530)
        Dフロー棚仕様Tp.Controls.Add(Me.Label531)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_間口有効容積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label532)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_間口有効高Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_間口有効奥行Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_棚当り計算間口数Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_棚当り計算容積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.ADフロー棚_間口容積充填率Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label535)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_間口有効幅Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚_棚当り補充通路面積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚棚当りPic通路面積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label536)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚棚当り面積Tb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label537)
        Dフロー棚仕様Tp.Controls.Add(Me.Label538)
        Dフロー棚仕様Tp.Controls.Add(Me.Label539)
        Dフロー棚仕様Tp.Controls.Add(Me.Label540)
        Dフロー棚仕様Tp.Controls.Add(Me.Label541)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚幅Cb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚段当り間口数Cb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚奥行Cb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label542)
        Dフロー棚仕様Tp.Controls.Add(Me.Label543)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚段数Cb)
        Dフロー棚仕様Tp.Controls.Add(Me.Dフロー棚高Cb)
        Dフロー棚仕様Tp.Controls.Add(Me.Label544)
        Dフロー棚仕様Tp.Location = New Point(4, 28)
        Dフロー棚仕様Tp.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚仕様Tp.Name = "Dフロー棚仕様Tp"
        Dフロー棚仕様Tp.Padding = New Padding(5, 4, 5, 4)
        Dフロー棚仕様Tp.Size = New Size(527, 332)
        Dフロー棚仕様Tp.TabIndex = 1
        Dフロー棚仕様Tp.Text = "フロー棚仕様"
        '
        'Label440
        '
        Label440.AutoSize = True
        Label440.Location = New Point(467, 134)
        Label440.Margin = New Padding(5, 0, 5, 0)
        Label440.Name = "Label440"
        Label440.Size = New Size(26, 18)
        Label440.TabIndex = 47
        Label440.Text = "㎡"
        '
        'Label427
        '
        Label427.AutoSize = True
        Label427.Location = New Point(205, 264)
        Label427.Margin = New Padding(5, 0, 5, 0)
        Label427.Name = "Label427"
        Label427.Size = New Size(89, 18)
        Label427.TabIndex = 46
        Label427.Text = "間口数/棚"
        '
        'Label428
        '
        Label428.AutoSize = True
        Label428.Location = New Point(113, 264)
        Label428.Margin = New Padding(5, 0, 5, 0)
        Label428.Name = "Label428"
        Label428.Size = New Size(71, 18)
        Label428.TabIndex = 45
        Label428.Text = "容積/棚"
        '
        'Label429
        '
        Label429.AutoSize = True
        Label429.Location = New Point(10, 264)
        Label429.Margin = New Padding(5, 0, 5, 0)
        Label429.Name = "Label429"
        Label429.Size = New Size(89, 18)
        Label429.TabIndex = 44
        Label429.Text = "容積/間口"
        '
        'Dフロー棚_棚当り平面積Tb
        '
        Dフロー棚_棚当り平面積Tb.Location = New Point(403, 124)
        Dフロー棚_棚当り平面積Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_棚当り平面積Tb.Name = "Dフロー棚_棚当り平面積Tb"
        Dフロー棚_棚当り平面積Tb.ReadOnly = True
        Dフロー棚_棚当り平面積Tb.Size = New Size(62, 25)
        Dフロー棚_棚当り平面積Tb.TabIndex = 41
        Dフロー棚_棚当り平面積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label528
        '
        Label528.AutoSize = True
        Label528.Location = New Point(475, 224)
        Label528.Margin = New Padding(5, 0, 5, 0)
        Label528.Name = "Label528"
        Label528.Size = New Size(17, 18)
        Label528.TabIndex = 40
        Label528.Text = "%"
        '
        'Dフロー棚_間口容積充填率Tb
        '
        Dフロー棚_間口容積充填率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Dフロー棚_間口容積充填率Tb.Location = New Point(408, 219)
        Dフロー棚_間口容積充填率Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_間口容積充填率Tb.Name = "Dフロー棚_間口容積充填率Tb"
        Dフロー棚_間口容積充填率Tb.Size = New Size(61, 25)
        Dフロー棚_間口容積充填率Tb.TabIndex = 39
        Dフロー棚_間口容積充填率Tb.Text = "75"
        Dフロー棚_間口容積充填率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Dフロー棚_面積倍率Tb
        '
        Dフロー棚_面積倍率Tb.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Dフロー棚_面積倍率Tb.Location = New Point(433, 290)
        Dフロー棚_面積倍率Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_面積倍率Tb.Name = "Dフロー棚_面積倍率Tb"
        Dフロー棚_面積倍率Tb.Size = New Size(39, 25)
        Dフロー棚_面積倍率Tb.TabIndex = 38
        Dフロー棚_面積倍率Tb.Text = "110"
        Dフロー棚_面積倍率Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label529
        '
        Label529.AutoSize = True
        Label529.Location = New Point(400, 196)
        Label529.Margin = New Padding(5, 0, 5, 0)
        Label529.Name = "Label529"
        Label529.Size = New Size(98, 18)
        Label529.TabIndex = 38
        Label529.Text = "間口充填率"
        '
        'Label564
        '
        Label564.AutoSize = True
        Label564.Location = New Point(348, 297)
        Label564.Margin = New Padding(5, 0, 5, 0)
        Label564.Name = "Label564"
        Label564.Size = New Size(124, 18)
        Label564.TabIndex = 37
        Label564.Text = "面積倍率       %"
        '
        'Label530
        '
        Label530.AutoSize = True
        Label530.Location = New Point(302, 196)
        Label530.Margin = New Padding(5, 0, 5, 0)
        Label530.Name = "Label530"
        Label530.Size = New Size(80, 18)
        Label530.TabIndex = 37
        Label530.Text = "間口容積"
        '
        'Label531
        '
        Label531.AutoSize = True
        Label531.Location = New Point(205, 196)
        Label531.Margin = New Padding(5, 0, 5, 0)
        Label531.Name = "Label531"
        Label531.Size = New Size(62, 18)
        Label531.TabIndex = 36
        Label531.Text = "間口高"
        '
        'Dフロー棚_間口有効容積Tb
        '
        Dフロー棚_間口有効容積Tb.Location = New Point(303, 219)
        Dフロー棚_間口有効容積Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_間口有効容積Tb.Name = "Dフロー棚_間口有効容積Tb"
        Dフロー棚_間口有効容積Tb.ReadOnly = True
        Dフロー棚_間口有効容積Tb.Size = New Size(76, 25)
        Dフロー棚_間口有効容積Tb.TabIndex = 30
        Dフロー棚_間口有効容積Tb.TextAlign = HorizontalAlignment.Right
        '
        'Label532
        '
        Label532.AutoSize = True
        Label532.Location = New Point(103, 196)
        Label532.Margin = New Padding(5, 0, 5, 0)
        Label532.Name = "Label532"
        Label532.Size = New Size(80, 18)
        Label532.TabIndex = 35
        Label532.Text = "間口奥行"
        '
        'Dフロー棚_間口有効高Tb
        '
        Dフロー棚_間口有効高Tb.Location = New Point(197, 219)
        Dフロー棚_間口有効高Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_間口有効高Tb.Name = "Dフロー棚_間口有効高Tb"
        Dフロー棚_間口有効高Tb.ReadOnly = True
        Dフロー棚_間口有効高Tb.Size = New Size(76, 25)
        Dフロー棚_間口有効高Tb.TabIndex = 29
        Dフロー棚_間口有効高Tb.TextAlign = HorizontalAlignment.Right
        '
        'Dフロー棚_間口有効奥行Tb
        '
        Dフロー棚_間口有効奥行Tb.Location = New Point(103, 219)
        Dフロー棚_間口有効奥行Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_間口有効奥行Tb.Name = "Dフロー棚_間口有効奥行Tb"
        Dフロー棚_間口有効奥行Tb.ReadOnly = True
        Dフロー棚_間口有効奥行Tb.Size = New Size(76, 25)
        Dフロー棚_間口有効奥行Tb.TabIndex = 28
        Dフロー棚_間口有効奥行Tb.TextAlign = HorizontalAlignment.Right
        '
        'Dフロー棚_棚当り計算間口数Tb
        '
        Dフロー棚_棚当り計算間口数Tb.Location = New Point(217, 288)
        Dフロー棚_棚当り計算間口数Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_棚当り計算間口数Tb.Name = "Dフロー棚_棚当り計算間口数Tb"
        Dフロー棚_棚当り計算間口数Tb.ReadOnly = True
        Dフロー棚_棚当り計算間口数Tb.Size = New Size(71, 25)
        Dフロー棚_棚当り計算間口数Tb.TabIndex = 27
        Dフロー棚_棚当り計算間口数Tb.TextAlign = HorizontalAlignment.Right
        '
        'Dフロー棚_棚当り計算容積Tb
        '
        Dフロー棚_棚当り計算容積Tb.Location = New Point(110, 286)
        Dフロー棚_棚当り計算容積Tb.Margin = New Padding(5, 4, 5, 4)
        Dフロー棚_棚当り計算容積Tb.Name = "Dフロー棚_棚当り計算容積Tb"
        Dフロー棚_棚当り計算容積Tb.ReadOnly = True
    End Sub


End Class
