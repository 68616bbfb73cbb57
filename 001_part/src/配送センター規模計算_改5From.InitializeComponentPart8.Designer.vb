Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label176)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口有効高Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口有効奥行Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label189)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_棚当り計算間口数Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label177)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_棚当り計算容積Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label178)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口計算容積Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label179)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口有効幅Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚棚当りPic通路面積Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label180)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚棚当り面積Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label181)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label182)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label183)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label184)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label185)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚幅Cb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚段当り間口数Cb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚奥行Cb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label186)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label187)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚段数Cb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚高Cb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label188)
        Me.A1中量棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.A1中量棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚仕様Tp.Name = "A1中量棚仕様Tp"
        Me.A1中量棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚仕様Tp.Size = New System.Drawing.Size(527, 325)
        Me.A1中量棚仕様Tp.TabIndex = 0
        Me.A1中量棚仕様Tp.Text = "中量棚仕様"
        Me.A1中量棚仕様Tp.UseVisualStyleBackColor = True
        'A1最上段間口指定無しRb
        Me.A1最上段間口指定無しRb.AutoSize = True
        Me.A1最上段間口指定無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1最上段間口指定無しRb.Checked = True
        Me.A1最上段間口指定無しRb.Location = New System.Drawing.Point(232, 9)
        Me.A1最上段間口指定無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1最上段間口指定無しRb.Name = "A1最上段間口指定無しRb"
        Me.A1最上段間口指定無しRb.Size = New System.Drawing.Size(172, 22)
        Me.A1最上段間口指定無しRb.TabIndex = 51
        Me.A1最上段間口指定無しRb.TabStop = True
        Me.A1最上段間口指定無しRb.Text = "天板間口指定無し"
        Me.A1最上段間口指定無しRb.UseVisualStyleBackColor = False
        'A1中量棚_全段間口指定Rb
        Me.A1中量棚_全段間口指定Rb.AutoSize = True
        Me.A1中量棚_全段間口指定Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚_全段間口指定Rb.Location = New System.Drawing.Point(63, 9)
        Me.A1中量棚_全段間口指定Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_全段間口指定Rb.Name = "A1中量棚_全段間口指定Rb"
        Me.A1中量棚_全段間口指定Rb.Size = New System.Drawing.Size(141, 22)
        Me.A1中量棚_全段間口指定Rb.TabIndex = 52
        Me.A1中量棚_全段間口指定Rb.Text = "天板間口指定"
        Me.A1中量棚_全段間口指定Rb.UseVisualStyleBackColor = False
        'A1中量棚_面積倍率Tb
        Me.A1中量棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚_面積倍率Tb.Location = New System.Drawing.Point(435, 282)
        Me.A1中量棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_面積倍率Tb.Name = "A1中量棚_面積倍率Tb"
        Me.A1中量棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.A1中量棚_面積倍率Tb.TabIndex = 50
        Me.A1中量棚_面積倍率Tb.Text = "110"
        Me.A1中量棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label416
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(347, 286)
        Me.Label416.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(124, 18)
        Me.Label416.TabIndex = 49
        Me.Label416.Text = "面積倍率       %"
        'Label192
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(450, 148)
        Me.Label192.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(26, 18)
        Me.Label192.TabIndex = 46
        Me.Label192.Text = "㎡"
        'A1中量棚_棚当り平面積Tb
        Me.A1中量棚_棚当り平面積Tb.Location = New System.Drawing.Point(377, 141)
        Me.A1中量棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_棚当り平面積Tb.Name = "A1中量棚_棚当り平面積Tb"
        Me.A1中量棚_棚当り平面積Tb.ReadOnly = True
        Me.A1中量棚_棚当り平面積Tb.Size = New System.Drawing.Size(66, 25)
        Me.A1中量棚_棚当り平面積Tb.TabIndex = 45
        Me.A1中量棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label172
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(473, 232)
        Me.Label172.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(17, 18)
        Me.Label172.TabIndex = 44
        Me.Label172.Text = "%"
        'A1中量棚_間口容積充填率Tb
        Me.A1中量棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚_間口容積充填率Tb.Location = New System.Drawing.Point(407, 225)
        Me.A1中量棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口容積充填率Tb.Name = "A1中量棚_間口容積充填率Tb"
        Me.A1中量棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.A1中量棚_間口容積充填率Tb.TabIndex = 43
        Me.A1中量棚_間口容積充填率Tb.Text = "80"
        Me.A1中量棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label173
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(398, 202)
        Me.Label173.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(98, 18)
        Me.Label173.TabIndex = 35
        Me.Label173.Text = "間口充填率"
        'Label174
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(300, 202)
        Me.Label174.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(80, 18)
        Me.Label174.TabIndex = 36
        Me.Label174.Text = "間口容積"
        'Label175
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(203, 202)
        Me.Label175.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(62, 18)
        Me.Label175.TabIndex = 38
        Me.Label175.Text = "間口高"
        'A1中量棚_間口有効容積Tb
        Me.A1中量棚_間口有効容積Tb.Location = New System.Drawing.Point(302, 225)
        Me.A1中量棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口有効容積Tb.Name = "A1中量棚_間口有効容積Tb"
        Me.A1中量棚_間口有効容積Tb.ReadOnly = True
        Me.A1中量棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚_間口有効容積Tb.TabIndex = 34
        Me.A1中量棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label176
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(102, 202)
        Me.Label176.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(80, 18)
        Me.Label176.TabIndex = 42
        Me.Label176.Text = "間口奥行"
        'A1中量棚_間口有効高Tb
        Me.A1中量棚_間口有効高Tb.Location = New System.Drawing.Point(195, 225)
        Me.A1中量棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口有効高Tb.Name = "A1中量棚_間口有効高Tb"
        Me.A1中量棚_間口有効高Tb.ReadOnly = True
        Me.A1中量棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚_間口有効高Tb.TabIndex = 33
        Me.A1中量棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A1中量棚_間口有効奥行Tb
        Me.A1中量棚_間口有効奥行Tb.Location = New System.Drawing.Point(102, 225)
        Me.A1中量棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口有効奥行Tb.Name = "A1中量棚_間口有効奥行Tb"
        Me.A1中量棚_間口有効奥行Tb.ReadOnly = True
        Me.A1中量棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚_間口有効奥行Tb.TabIndex = 32
        Me.A1中量棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label189
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(208, 264)
        Me.Label189.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(89, 18)
        Me.Label189.TabIndex = 39
        Me.Label189.Text = "間口数/棚"
        'A1中量棚_棚当り計算間口数Tb
        Me.A1中量棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(210, 286)
        Me.A1中量棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_棚当り計算間口数Tb.Name = "A1中量棚_棚当り計算間口数Tb"
        Me.A1中量棚_棚当り計算間口数Tb.ReadOnly = True
        Me.A1中量棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1中量棚_棚当り計算間口数Tb.TabIndex = 31
        Me.A1中量棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label177
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(120, 264)
        Me.Label177.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(71, 18)
        Me.Label177.TabIndex = 40
        Me.Label177.Text = "容積/棚"
        'A1中量棚_棚当り計算容積Tb
        Me.A1中量棚_棚当り計算容積Tb.Location = New System.Drawing.Point(117, 286)
        Me.A1中量棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_棚当り計算容積Tb.Name = "A1中量棚_棚当り計算容積Tb"
        Me.A1中量棚_棚当り計算容積Tb.ReadOnly = True
        Me.A1中量棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1中量棚_棚当り計算容積Tb.TabIndex = 30
        Me.A1中量棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label178
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(20, 264)
        Me.Label178.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(89, 18)
        Me.Label178.TabIndex = 37
        Me.Label178.Text = "容積/間口"
        'A1中量棚_間口計算容積Tb
        Me.A1中量棚_間口計算容積Tb.Location = New System.Drawing.Point(23, 286)
        Me.A1中量棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口計算容積Tb.Name = "A1中量棚_間口計算容積Tb"
        Me.A1中量棚_間口計算容積Tb.ReadOnly = True
        Me.A1中量棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1中量棚_間口計算容積Tb.TabIndex = 29
        Me.A1中量棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label179
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(17, 202)
        Me.Label179.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(62, 18)
        Me.Label179.TabIndex = 41
        Me.Label179.Text = "間口幅"
        'A1中量棚_間口有効幅Tb
        Me.A1中量棚_間口有効幅Tb.Location = New System.Drawing.Point(10, 225)
        Me.A1中量棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚_間口有効幅Tb.Name = "A1中量棚_間口有効幅Tb"
        Me.A1中量棚_間口有効幅Tb.ReadOnly = True
        Me.A1中量棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚_間口有効幅Tb.TabIndex = 26
        Me.A1中量棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A1中量棚棚当りPic通路面積Tb
        Me.A1中量棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(210, 138)
        Me.A1中量棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚棚当りPic通路面積Tb.Name = "A1中量棚棚当りPic通路面積Tb"
        Me.A1中量棚棚当りPic通路面積Tb.ReadOnly = True
        Me.A1中量棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚棚当りPic通路面積Tb.TabIndex = 28
        Me.A1中量棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label180
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(60, 172)
        Me.Label180.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(211, 18)
        Me.Label180.TabIndex = 25
        Me.Label180.Text = "補充通路  (Pic通路と共有）"
        'A1中量棚棚当り面積Tb
        Me.A1中量棚棚当り面積Tb.Location = New System.Drawing.Point(210, 108)
        Me.A1中量棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚棚当り面積Tb.Name = "A1中量棚棚当り面積Tb"
        Me.A1中量棚棚当り面積Tb.ReadOnly = True
        Me.A1中量棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1中量棚棚当り面積Tb.TabIndex = 27
        Me.A1中量棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label181
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(330, 118)
        Me.Label181.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(127, 18)
        Me.Label181.TabIndex = 24
        Me.Label181.Text = "棚当り平面積計"
        'Label182
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(58, 141)
        Me.Label182.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(131, 18)
        Me.Label182.TabIndex = 23
        Me.Label182.Text = "Pic通路面積/棚"
        'Label183
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(23, 111)
        Me.Label183.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(161, 18)
        Me.Label183.TabIndex = 22
        Me.Label183.Text = "中量棚平面面積/棚"
        'Label184
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(27, 38)
        Me.Label184.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(44, 18)
        Me.Label184.TabIndex = 18
        Me.Label184.Text = "棚幅"
        'Label185
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(393, 38)
        Me.Label185.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(89, 18)
        Me.Label185.TabIndex = 17
        Me.Label185.Text = "間口数/段"
        'A1中量棚幅Cb
        Me.A1中量棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1中量棚幅Cb.AutoCompleteCustomSource.AddRange(New String() {"2400", "2100", "1800", "1500", "1200"})
        Me.A1中量棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚幅Cb.FormattingEnabled = True
        Me.A1中量棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.A1中量棚幅Cb.Location = New System.Drawing.Point(23, 52)
        Me.A1中量棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚幅Cb.Name = "A1中量棚幅Cb"
        Me.A1中量棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1中量棚幅Cb.TabIndex = 14
        Me.A1中量棚幅Cb.Text = "1800"
        'A1中量棚段当り間口数Cb
        Me.A1中量棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1中量棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚段当り間口数Cb.FormattingEnabled = True
        Me.A1中量棚段当り間口数Cb.Items.AddRange(New Object() {"8", "7", "6", "5", "4", "3", "2"})
        Me.A1中量棚段当り間口数Cb.Location = New System.Drawing.Point(420, 52)
        Me.A1中量棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚段当り間口数Cb.Name = "A1中量棚段当り間口数Cb"
        Me.A1中量棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.A1中量棚段当り間口数Cb.TabIndex = 16
        Me.A1中量棚段当り間口数Cb.Text = "4"
        'A1中量棚奥行Cb
        Me.A1中量棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1中量棚奥行Cb.AutoCompleteCustomSource.AddRange(New String() {"2050", "1650", "1250"})
        Me.A1中量棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚奥行Cb.FormattingEnabled = True
        Me.A1中量棚奥行Cb.Items.AddRange(New Object() {"300", "450", "600", "900"})
        Me.A1中量棚奥行Cb.Location = New System.Drawing.Point(120, 52)
        Me.A1中量棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚奥行Cb.Name = "A1中量棚奥行Cb"
        Me.A1中量棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1中量棚奥行Cb.TabIndex = 15
        Me.A1中量棚奥行Cb.Text = "600"
        'Label186
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(290, 38)
        Me.Label186.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(80, 18)
        Me.Label186.TabIndex = 20
        Me.Label186.Text = "有効段数"
        'Label187
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(112, 38)
        Me.Label187.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(62, 18)
        Me.Label187.TabIndex = 19
        Me.Label187.Text = "棚奥行"
        'A1中量棚段数Cb
        Me.A1中量棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1中量棚段数Cb.AutoCompleteCustomSource.AddRange(New String() {"5", "4", "3"})
        Me.A1中量棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚段数Cb.FormattingEnabled = True
        Me.A1中量棚段数Cb.Items.AddRange(New Object() {"6", "5", "4", "3"})
        Me.A1中量棚段数Cb.Location = New System.Drawing.Point(318, 52)
        Me.A1中量棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚段数Cb.Name = "A1中量棚段数Cb"
        Me.A1中量棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.A1中量棚段数Cb.TabIndex = 13
        Me.A1中量棚段数Cb.Text = "5"
        'A1中量棚高Cb
        Me.A1中量棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1中量棚高Cb.AutoCompleteCustomSource.AddRange(New String() {"2114", "1814"})
        Me.A1中量棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚高Cb.FormattingEnabled = True
        Me.A1中量棚高Cb.Items.AddRange(New Object() {"2400", "2100", "1800"})
        Me.A1中量棚高Cb.Location = New System.Drawing.Point(215, 50)
        Me.A1中量棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚高Cb.Name = "A1中量棚高Cb"
        Me.A1中量棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1中量棚高Cb.TabIndex = 12
        Me.A1中量棚高Cb.Text = "2100"
        'Label188
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(217, 38)
        Me.Label188.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(44, 18)
        Me.Label188.TabIndex = 21
        Me.Label188.Text = "棚高"
        'A1中量棚Rb
        Me.A1中量棚Rb.AutoSize = True
        Me.A1中量棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1中量棚Rb.Location = New System.Drawing.Point(270, 3)
        Me.A1中量棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1中量棚Rb.Name = "A1中量棚Rb"
        Me.A1中量棚Rb.Size = New System.Drawing.Size(87, 22)
        Me.A1中量棚Rb.TabIndex = 32
        Me.A1中量棚Rb.Text = "中量棚"
        Me.A1中量棚Rb.UseVisualStyleBackColor = False
        'A1フロー棚Rb
        Me.A1フロー棚Rb.AutoSize = True
        Me.A1フロー棚Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚Rb.Checked = True
        Me.A1フロー棚Rb.Location = New System.Drawing.Point(138, 4)
        Me.A1フロー棚Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚Rb.Name = "A1フロー棚Rb"
        Me.A1フロー棚Rb.Size = New System.Drawing.Size(91, 22)
        Me.A1フロー棚Rb.TabIndex = 31
        Me.A1フロー棚Rb.TabStop = True
        Me.A1フロー棚Rb.Text = "フロー棚"
        Me.A1フロー棚Rb.UseVisualStyleBackColor = False
        'Label171
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(37, 6)
        Me.Label171.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(80, 18)
        Me.Label171.TabIndex = 1
        Me.Label171.Text = "棚仕選択"
        'バラA2スペース計算Tp
        Me.バラA2スペース計算Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.バラA2スペース計算Tp.Controls.Add(Me.A2バラ棚Tc)
        Me.バラA2スペース計算Tp.Controls.Add(Me.A2中量棚Rb)
        Me.バラA2スペース計算Tp.Controls.Add(Me.A2フロー棚Rb)
        Me.バラA2スペース計算Tp.Controls.Add(Me.Label451)
        Me.バラA2スペース計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラA2スペース計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラA2スペース計算Tp.Name = "バラA2スペース計算Tp"
        Me.バラA2スペース計算Tp.Size = New System.Drawing.Size(597, 409)
        Me.バラA2スペース計算Tp.TabIndex = 3
        Me.バラA2スペース計算Tp.Text = "バラA2計算"
        'A2バラ棚Tc
        Me.A2バラ棚Tc.Controls.Add(Me.A2フロー棚仕様Tp)
        Me.A2バラ棚Tc.Controls.Add(Me.A2中量棚仕様Tp)
        Me.A2バラ棚Tc.Location = New System.Drawing.Point(22, 33)
        Me.A2バラ棚Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2バラ棚Tc.Name = "A2バラ棚Tc"
        Me.A2バラ棚Tc.SelectedIndex = 0
        Me.A2バラ棚Tc.Size = New System.Drawing.Size(535, 364)
        Me.A2バラ棚Tc.TabIndex = 41
        'A2フロー棚仕様Tp
        Me.A2フロー棚仕様Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label373)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label374)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label417)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_棚当り平面積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label143)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口容積充填率Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_面積倍率Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label144)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label450)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label191)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label371)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口有効容積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label372)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口有効高Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口有効奥行Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_棚当り計算間口数Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_棚当り計算容積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口計算容積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label384)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_間口有効幅Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚_棚当り補充通路面積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚棚当りPic通路面積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label386)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚棚当り面積Tb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label387)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label388)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label389)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label390)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label391)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚幅Cb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚段当り間口数Cb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚奥行Cb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label392)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label393)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚段数Cb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.A2フロー棚高Cb)
        Me.A2フロー棚仕様Tp.Controls.Add(Me.Label394)
        Me.A2フロー棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.A2フロー棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚仕様Tp.Name = "A2フロー棚仕様Tp"
        Me.A2フロー棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚仕様Tp.Size = New System.Drawing.Size(527, 332)
        Me.A2フロー棚仕様Tp.TabIndex = 1
        Me.A2フロー棚仕様Tp.Text = "フロー棚仕様"
        'Label373
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(213, 264)
        Me.Label373.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(89, 18)
        Me.Label373.TabIndex = 46
        Me.Label373.Text = "間口数/棚"
        'Label374
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(122, 264)
        Me.Label374.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(71, 18)
        Me.Label374.TabIndex = 45
        Me.Label374.Text = "容積/棚"
        'Label417
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(18, 264)
        Me.Label417.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(89, 18)
        Me.Label417.TabIndex = 44
        Me.Label417.Text = "容積/間口"
        'A2フロー棚_棚当り平面積Tb
        Me.A2フロー棚_棚当り平面積Tb.Location = New System.Drawing.Point(403, 124)
        Me.A2フロー棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_棚当り平面積Tb.Name = "A2フロー棚_棚当り平面積Tb"
        Me.A2フロー棚_棚当り平面積Tb.ReadOnly = True
        Me.A2フロー棚_棚当り平面積Tb.Size = New System.Drawing.Size(62, 25)
        Me.A2フロー棚_棚当り平面積Tb.TabIndex = 41
        Me.A2フロー棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(475, 224)
        Me.Label143.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(17, 18)
        Me.Label143.TabIndex = 40
        Me.Label143.Text = "%"
        'A2フロー棚_間口容積充填率Tb
        Me.A2フロー棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚_間口容積充填率Tb.Location = New System.Drawing.Point(408, 219)
        Me.A2フロー棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口容積充填率Tb.Name = "A2フロー棚_間口容積充填率Tb"
        Me.A2フロー棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.A2フロー棚_間口容積充填率Tb.TabIndex = 39
        Me.A2フロー棚_間口容積充填率Tb.Text = "75"
        Me.A2フロー棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_面積倍率Tb
        Me.A2フロー棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚_面積倍率Tb.Location = New System.Drawing.Point(433, 290)
        Me.A2フロー棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_面積倍率Tb.Name = "A2フロー棚_面積倍率Tb"
        Me.A2フロー棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.A2フロー棚_面積倍率Tb.TabIndex = 38
        Me.A2フロー棚_面積倍率Tb.Text = "110"
        Me.A2フロー棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(400, 196)
        Me.Label144.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(98, 18)
        Me.Label144.TabIndex = 38
        Me.Label144.Text = "間口充填率"
        'Label450
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(348, 297)
        Me.Label450.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(124, 18)
        Me.Label450.TabIndex = 37
        Me.Label450.Text = "面積倍率       %"
        'Label191
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(302, 196)
        Me.Label191.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(80, 18)
        Me.Label191.TabIndex = 37
        Me.Label191.Text = "間口容積"
        'Label371
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(205, 196)
        Me.Label371.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(62, 18)
        Me.Label371.TabIndex = 36
        Me.Label371.Text = "間口高"
        'A2フロー棚_間口有効容積Tb
        Me.A2フロー棚_間口有効容積Tb.Location = New System.Drawing.Point(303, 219)
        Me.A2フロー棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口有効容積Tb.Name = "A2フロー棚_間口有効容積Tb"
        Me.A2フロー棚_間口有効容積Tb.ReadOnly = True
        Me.A2フロー棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚_間口有効容積Tb.TabIndex = 30
        Me.A2フロー棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label372
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(103, 196)
        Me.Label372.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(80, 18)
        Me.Label372.TabIndex = 35
        Me.Label372.Text = "間口奥行"
        'A2フロー棚_間口有効高Tb
        Me.A2フロー棚_間口有効高Tb.Location = New System.Drawing.Point(197, 219)
        Me.A2フロー棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口有効高Tb.Name = "A2フロー棚_間口有効高Tb"
        Me.A2フロー棚_間口有効高Tb.ReadOnly = True
        Me.A2フロー棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚_間口有効高Tb.TabIndex = 29
        Me.A2フロー棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_間口有効奥行Tb
        Me.A2フロー棚_間口有効奥行Tb.Location = New System.Drawing.Point(103, 219)
        Me.A2フロー棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口有効奥行Tb.Name = "A2フロー棚_間口有効奥行Tb"
        Me.A2フロー棚_間口有効奥行Tb.ReadOnly = True
        Me.A2フロー棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚_間口有効奥行Tb.TabIndex = 28
        Me.A2フロー棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_棚当り計算間口数Tb
        Me.A2フロー棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(227, 288)
        Me.A2フロー棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_棚当り計算間口数Tb.Name = "A2フロー棚_棚当り計算間口数Tb"
        Me.A2フロー棚_棚当り計算間口数Tb.ReadOnly = True
        Me.A2フロー棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2フロー棚_棚当り計算間口数Tb.TabIndex = 27
        Me.A2フロー棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_棚当り計算容積Tb
        Me.A2フロー棚_棚当り計算容積Tb.Location = New System.Drawing.Point(118, 290)
        Me.A2フロー棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_棚当り計算容積Tb.Name = "A2フロー棚_棚当り計算容積Tb"
        Me.A2フロー棚_棚当り計算容積Tb.ReadOnly = True
        Me.A2フロー棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2フロー棚_棚当り計算容積Tb.TabIndex = 27
        Me.A2フロー棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_間口計算容積Tb
        Me.A2フロー棚_間口計算容積Tb.Location = New System.Drawing.Point(27, 290)
        Me.A2フロー棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口計算容積Tb.Name = "A2フロー棚_間口計算容積Tb"
        Me.A2フロー棚_間口計算容積Tb.ReadOnly = True
        Me.A2フロー棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2フロー棚_間口計算容積Tb.TabIndex = 26
        Me.A2フロー棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label384
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(18, 196)
        Me.Label384.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(62, 18)
        Me.Label384.TabIndex = 32
        Me.Label384.Text = "間口幅"
        'A2フロー棚_間口有効幅Tb
        Me.A2フロー棚_間口有効幅Tb.Location = New System.Drawing.Point(12, 219)
        Me.A2フロー棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_間口有効幅Tb.Name = "A2フロー棚_間口有効幅Tb"
        Me.A2フロー棚_間口有効幅Tb.ReadOnly = True
        Me.A2フロー棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚_間口有効幅Tb.TabIndex = 31
        Me.A2フロー棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚_棚当り補充通路面積Tb
        Me.A2フロー棚_棚当り補充通路面積Tb.Location = New System.Drawing.Point(212, 154)
        Me.A2フロー棚_棚当り補充通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚_棚当り補充通路面積Tb.Name = "A2フロー棚_棚当り補充通路面積Tb"
        Me.A2フロー棚_棚当り補充通路面積Tb.ReadOnly = True
        Me.A2フロー棚_棚当り補充通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚_棚当り補充通路面積Tb.TabIndex = 25
        Me.A2フロー棚_棚当り補充通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2フロー棚棚当りPic通路面積Tb
        Me.A2フロー棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(212, 124)
        Me.A2フロー棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚棚当りPic通路面積Tb.Name = "A2フロー棚棚当りPic通路面積Tb"
        Me.A2フロー棚棚当りPic通路面積Tb.ReadOnly = True
        Me.A2フロー棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚棚当りPic通路面積Tb.TabIndex = 24
        Me.A2フロー棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label386
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(45, 159)
        Me.Label386.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(143, 18)
        Me.Label386.TabIndex = 22
        Me.Label386.Text = "補充通路面積/棚"
        'A2フロー棚棚当り面積Tb
        Me.A2フロー棚棚当り面積Tb.Location = New System.Drawing.Point(212, 94)
        Me.A2フロー棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚棚当り面積Tb.Name = "A2フロー棚棚当り面積Tb"
        Me.A2フロー棚棚当り面積Tb.ReadOnly = True
        Me.A2フロー棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2フロー棚棚当り面積Tb.TabIndex = 23
        Me.A2フロー棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label387
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(353, 105)
        Me.Label387.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(127, 18)
        Me.Label387.TabIndex = 21
        Me.Label387.Text = "棚当り平面積計"
        'Label388
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(60, 128)
        Me.Label388.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(131, 18)
        Me.Label388.TabIndex = 20
        Me.Label388.Text = "Pic通路面積/棚"
        'Label389
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(23, 98)
        Me.Label389.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(165, 18)
        Me.Label389.TabIndex = 19
        Me.Label389.Text = "フロー棚平面面積/棚"
        'Label390
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(38, 26)
        Me.Label390.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(44, 18)
        Me.Label390.TabIndex = 18
        Me.Label390.Text = "棚幅"
        'Label391
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(395, 26)
        Me.Label391.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(89, 18)
        Me.Label391.TabIndex = 17
        Me.Label391.Text = "間口数/段"
        'A2フロー棚幅Cb
        Me.A2フロー棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2フロー棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚幅Cb.FormattingEnabled = True
        Me.A2フロー棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800", "1500", "1200"})
        Me.A2フロー棚幅Cb.Location = New System.Drawing.Point(27, 38)
        Me.A2フロー棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚幅Cb.Name = "A2フロー棚幅Cb"
        Me.A2フロー棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2フロー棚幅Cb.TabIndex = 12
        Me.A2フロー棚幅Cb.Text = "2400"
        'A2フロー棚段当り間口数Cb
        Me.A2フロー棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2フロー棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚段当り間口数Cb.FormattingEnabled = True
        Me.A2フロー棚段当り間口数Cb.Items.AddRange(New Object() {"7", "6", "5", "4", "3"})
        Me.A2フロー棚段当り間口数Cb.Location = New System.Drawing.Point(423, 38)
        Me.A2フロー棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚段当り間口数Cb.Name = "A2フロー棚段当り間口数Cb"
        Me.A2フロー棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.A2フロー棚段当り間口数Cb.TabIndex = 11
        Me.A2フロー棚段当り間口数Cb.Text = "5"
        'A2フロー棚奥行Cb
        Me.A2フロー棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2フロー棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚奥行Cb.FormattingEnabled = True
        Me.A2フロー棚奥行Cb.Items.AddRange(New Object() {"2050", "1650", "1250"})
        Me.A2フロー棚奥行Cb.Location = New System.Drawing.Point(123, 38)
        Me.A2フロー棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚奥行Cb.Name = "A2フロー棚奥行Cb"
        Me.A2フロー棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2フロー棚奥行Cb.TabIndex = 10
        Me.A2フロー棚奥行Cb.Text = "2050"
        'Label392
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(317, 26)
        Me.Label392.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(44, 18)
        Me.Label392.TabIndex = 16
        Me.Label392.Text = "段数"
        'Label393
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(123, 26)
        Me.Label393.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(62, 18)
        Me.Label393.TabIndex = 15
        Me.Label393.Text = "棚奥行"
        'A2フロー棚段数Cb
        Me.A2フロー棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2フロー棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚段数Cb.FormattingEnabled = True
        Me.A2フロー棚段数Cb.Items.AddRange(New Object() {"5", "4", "3", "2"})
        Me.A2フロー棚段数Cb.Location = New System.Drawing.Point(322, 38)
        Me.A2フロー棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚段数Cb.Name = "A2フロー棚段数Cb"
        Me.A2フロー棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.A2フロー棚段数Cb.TabIndex = 9
        Me.A2フロー棚段数Cb.Text = "4"
        'A2フロー棚高Cb
        Me.A2フロー棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A2フロー棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2フロー棚高Cb.FormattingEnabled = True
        Me.A2フロー棚高Cb.Items.AddRange(New Object() {"1814", "2114"})
        Me.A2フロー棚高Cb.Location = New System.Drawing.Point(218, 38)
        Me.A2フロー棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2フロー棚高Cb.Name = "A2フロー棚高Cb"
        Me.A2フロー棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.A2フロー棚高Cb.TabIndex = 13
        Me.A2フロー棚高Cb.Text = "2114"
        'Label394
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(217, 26)
        Me.Label394.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(44, 18)
        Me.Label394.TabIndex = 14
        Me.Label394.Text = "棚高"
        'A2中量棚仕様Tp
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_面積倍率Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label436)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label401)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label402)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label403)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2最上段間口指定無しRb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_全段間口指定Rb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label395)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_棚当り平面積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label396)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口容積充填率Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label397)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label398)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label399)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口有効容積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label400)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口有効高Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口有効奥行Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_棚当り計算間口数Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_棚当り計算容積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口計算容積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label404)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚_間口有効幅Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚棚当りPic通路面積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label405)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚棚当り面積Tb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label406)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label407)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label408)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label409)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label410)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚幅Cb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚段当り間口数Cb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚奥行Cb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label411)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label412)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚段数Cb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.A2中量棚高Cb)
        Me.A2中量棚仕様Tp.Controls.Add(Me.Label413)
        Me.A2中量棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.A2中量棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚仕様Tp.Name = "A2中量棚仕様Tp"
        Me.A2中量棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚仕様Tp.Size = New System.Drawing.Size(527, 332)
        Me.A2中量棚仕様Tp.TabIndex = 0
        Me.A2中量棚仕様Tp.Text = "中量棚仕様"
        Me.A2中量棚仕様Tp.UseVisualStyleBackColor = True
        'A2中量棚_面積倍率Tb
        Me.A2中量棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚_面積倍率Tb.Location = New System.Drawing.Point(438, 290)
        Me.A2中量棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_面積倍率Tb.Name = "A2中量棚_面積倍率Tb"
        Me.A2中量棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.A2中量棚_面積倍率Tb.TabIndex = 55
        Me.A2中量棚_面積倍率Tb.Text = "110"
        Me.A2中量棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label436
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(350, 294)
        Me.Label436.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(124, 18)
        Me.Label436.TabIndex = 54
        Me.Label436.Text = "面積倍率       %"
        'Label401
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(203, 261)
        Me.Label401.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(89, 18)
        Me.Label401.TabIndex = 53
        Me.Label401.Text = "間口数/棚"
        'Label402
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(112, 261)
        Me.Label402.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(71, 18)
        Me.Label402.TabIndex = 52
        Me.Label402.Text = "容積/棚"
        'Label403
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(8, 261)
        Me.Label403.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(89, 18)
        Me.Label403.TabIndex = 51
        Me.Label403.Text = "容積/間口"
        'A2最上段間口指定無しRb
        Me.A2最上段間口指定無しRb.AutoSize = True
        Me.A2最上段間口指定無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2最上段間口指定無しRb.Checked = True
        Me.A2最上段間口指定無しRb.Location = New System.Drawing.Point(222, 12)
        Me.A2最上段間口指定無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2最上段間口指定無しRb.Name = "A2最上段間口指定無しRb"
        Me.A2最上段間口指定無しRb.Size = New System.Drawing.Size(172, 22)
        Me.A2最上段間口指定無しRb.TabIndex = 49
        Me.A2最上段間口指定無しRb.TabStop = True
        Me.A2最上段間口指定無しRb.Text = "天板間口指定無し"
        Me.A2最上段間口指定無しRb.UseVisualStyleBackColor = False
        'A2中量棚_全段間口指定Rb
        Me.A2中量棚_全段間口指定Rb.AutoSize = True
        Me.A2中量棚_全段間口指定Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚_全段間口指定Rb.Location = New System.Drawing.Point(53, 12)
        Me.A2中量棚_全段間口指定Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_全段間口指定Rb.Name = "A2中量棚_全段間口指定Rb"
        Me.A2中量棚_全段間口指定Rb.Size = New System.Drawing.Size(141, 22)
        Me.A2中量棚_全段間口指定Rb.TabIndex = 50
        Me.A2中量棚_全段間口指定Rb.Text = "天板間口指定"
        Me.A2中量棚_全段間口指定Rb.UseVisualStyleBackColor = False
        'Label395
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(450, 140)
        Me.Label395.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(26, 18)
        Me.Label395.TabIndex = 44
        Me.Label395.Text = "㎡"
        'A2中量棚_棚当り平面積Tb
        Me.A2中量棚_棚当り平面積Tb.Location = New System.Drawing.Point(377, 132)
        Me.A2中量棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_棚当り平面積Tb.Name = "A2中量棚_棚当り平面積Tb"
        Me.A2中量棚_棚当り平面積Tb.ReadOnly = True
        Me.A2中量棚_棚当り平面積Tb.Size = New System.Drawing.Size(66, 25)
        Me.A2中量棚_棚当り平面積Tb.TabIndex = 43
        Me.A2中量棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label396
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(473, 222)
        Me.Label396.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(17, 18)
        Me.Label396.TabIndex = 42
        Me.Label396.Text = "%"
        'A2中量棚_間口容積充填率Tb
        Me.A2中量棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A2中量棚_間口容積充填率Tb.Location = New System.Drawing.Point(407, 214)
        Me.A2中量棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_間口容積充填率Tb.Name = "A2中量棚_間口容積充填率Tb"
        Me.A2中量棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.A2中量棚_間口容積充填率Tb.TabIndex = 41
        Me.A2中量棚_間口容積充填率Tb.Text = "80"
        Me.A2中量棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label397
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(398, 192)
        Me.Label397.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(98, 18)
        Me.Label397.TabIndex = 39
        Me.Label397.Text = "間口充填率"
        'Label398
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(300, 192)
        Me.Label398.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(80, 18)
        Me.Label398.TabIndex = 38
        Me.Label398.Text = "間口容積"
        'Label399
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(203, 192)
        Me.Label399.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(62, 18)
        Me.Label399.TabIndex = 37
        Me.Label399.Text = "間口高"
        'A2中量棚_間口有効容積Tb
        Me.A2中量棚_間口有効容積Tb.Location = New System.Drawing.Point(302, 214)
        Me.A2中量棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_間口有効容積Tb.Name = "A2中量棚_間口有効容積Tb"
        Me.A2中量棚_間口有効容積Tb.ReadOnly = True
        Me.A2中量棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚_間口有効容積Tb.TabIndex = 32
        Me.A2中量棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label400
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(102, 192)
        Me.Label400.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(80, 18)
        Me.Label400.TabIndex = 36
        Me.Label400.Text = "間口奥行"
        'A2中量棚_間口有効高Tb
        Me.A2中量棚_間口有効高Tb.Location = New System.Drawing.Point(195, 214)
        Me.A2中量棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_間口有効高Tb.Name = "A2中量棚_間口有効高Tb"
        Me.A2中量棚_間口有効高Tb.ReadOnly = True
        Me.A2中量棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚_間口有効高Tb.TabIndex = 24
        Me.A2中量棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2中量棚_間口有効奥行Tb
        Me.A2中量棚_間口有効奥行Tb.Location = New System.Drawing.Point(102, 214)
        Me.A2中量棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_間口有効奥行Tb.Name = "A2中量棚_間口有効奥行Tb"
        Me.A2中量棚_間口有効奥行Tb.ReadOnly = True
        Me.A2中量棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.A2中量棚_間口有効奥行Tb.TabIndex = 25
        Me.A2中量棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2中量棚_棚当り計算間口数Tb
        Me.A2中量棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(215, 284)
        Me.A2中量棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_棚当り計算間口数Tb.Name = "A2中量棚_棚当り計算間口数Tb"
        Me.A2中量棚_棚当り計算間口数Tb.ReadOnly = True
        Me.A2中量棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2中量棚_棚当り計算間口数Tb.TabIndex = 27
        Me.A2中量棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2中量棚_棚当り計算容積Tb
        Me.A2中量棚_棚当り計算容積Tb.Location = New System.Drawing.Point(108, 284)
        Me.A2中量棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A2中量棚_棚当り計算容積Tb.Name = "A2中量棚_棚当り計算容積Tb"
        Me.A2中量棚_棚当り計算容積Tb.ReadOnly = True
        Me.A2中量棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A2中量棚_棚当り計算容積Tb.TabIndex = 28
        Me.A2中量棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'A2中量棚_間口計算容積Tb
        Me.A2中量棚_間口計算容積Tb.Location = New System.Drawing.Point(20, 284)
        Me.A2中量棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    End Sub
End Class
