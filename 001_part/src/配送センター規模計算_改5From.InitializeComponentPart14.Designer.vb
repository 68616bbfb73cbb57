Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        プッシュバック棚スペース面積ATb.Text = "0"
        プッシュバック棚スペース面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        プッシュバック棚スペース保管量Tb.Location = New System.Drawing.Point(352, 264)
        プッシュバック棚スペース保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        プッシュバック棚スペース保管量Tb.Name = "プッシュバック棚スペース保管量Tb"
        プッシュバック棚スペース保管量Tb.ReadOnly = True
        プッシュバック棚スペース保管量Tb.Size = New System.Drawing.Size(67, 25)
        プッシュバック棚スペース保管量Tb.TabIndex = 2
        プッシュバック棚スペース保管量Tb.Text = "0"
        プッシュバック棚スペース保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        プッシュバック棚スペース面積Tb.Location = New System.Drawing.Point(175, 264)
        プッシュバック棚スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        プッシュバック棚スペース面積Tb.Name = "プッシュバック棚スペース面積Tb"
        プッシュバック棚スペース面積Tb.ReadOnly = True
        プッシュバック棚スペース面積Tb.Size = New System.Drawing.Size(62, 25)
        プッシュバック棚スペース面積Tb.TabIndex = 2
        プッシュバック棚スペース面積Tb.Text = "0"
        プッシュバック棚スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        PL電動棚1スペース面積ATb.Location = New System.Drawing.Point(258, 201)
        PL電動棚1スペース面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        PL電動棚1スペース面積ATb.Name = "PL電動棚1スペース面積ATb"
        PL電動棚1スペース面積ATb.ReadOnly = True
        PL電動棚1スペース面積ATb.Size = New System.Drawing.Size(62, 25)
        PL電動棚1スペース面積ATb.TabIndex = 2
        PL電動棚1スペース面積ATb.Text = "0"
        PL電動棚1スペース面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        PL電動棚1スペース保管量Tb.Location = New System.Drawing.Point(352, 201)
        PL電動棚1スペース保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        PL電動棚1スペース保管量Tb.Name = "PL電動棚1スペース保管量Tb"
        PL電動棚1スペース保管量Tb.ReadOnly = True
        PL電動棚1スペース保管量Tb.Size = New System.Drawing.Size(67, 25)
        PL電動棚1スペース保管量Tb.TabIndex = 2
        PL電動棚1スペース保管量Tb.Text = "0"
        PL電動棚1スペース保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        PL電動棚1スペース面積Tb.Location = New System.Drawing.Point(175, 201)
        PL電動棚1スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        PL電動棚1スペース面積Tb.Name = "PL電動棚1スペース面積Tb"
        PL電動棚1スペース面積Tb.ReadOnly = True
        PL電動棚1スペース面積Tb.Size = New System.Drawing.Size(62, 25)
        PL電動棚1スペース面積Tb.TabIndex = 2
        PL電動棚1スペース面積Tb.Text = "0"
        PL電動棚1スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        固定PL棚スペース面積ATb.Location = New System.Drawing.Point(258, 170)
        固定PL棚スペース面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        固定PL棚スペース面積ATb.Name = "固定PL棚スペース面積ATb"
        固定PL棚スペース面積ATb.ReadOnly = True
        固定PL棚スペース面積ATb.Size = New System.Drawing.Size(62, 25)
        固定PL棚スペース面積ATb.TabIndex = 2
        固定PL棚スペース面積ATb.Text = "0"
        固定PL棚スペース面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        固定PL棚スペース保管量Tb.Location = New System.Drawing.Point(352, 170)
        固定PL棚スペース保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        固定PL棚スペース保管量Tb.Name = "固定PL棚スペース保管量Tb"
        固定PL棚スペース保管量Tb.ReadOnly = True
        固定PL棚スペース保管量Tb.Size = New System.Drawing.Size(67, 25)
        固定PL棚スペース保管量Tb.TabIndex = 2
        固定PL棚スペース保管量Tb.Text = "0"
        固定PL棚スペース保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        固定PL棚スペース面積Tb.Location = New System.Drawing.Point(175, 170)
        固定PL棚スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        固定PL棚スペース面積Tb.Name = "固定PL棚スペース面積Tb"
        固定PL棚スペース面積Tb.ReadOnly = True
        固定PL棚スペース面積Tb.Size = New System.Drawing.Size(62, 25)
        固定PL棚スペース面積Tb.TabIndex = 2
        固定PL棚スペース面積Tb.Text = "0"
        固定PL棚スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        保管スペース_必要保管量Tb.Location = New System.Drawing.Point(313, 104)
        保管スペース_必要保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        保管スペース_必要保管量Tb.Name = "保管スペース_必要保管量Tb"
        保管スペース_必要保管量Tb.ReadOnly = True
        保管スペース_必要保管量Tb.Size = New System.Drawing.Size(106, 25)
        保管スペース_必要保管量Tb.TabIndex = 2
        保管スペース_必要保管量Tb.Text = "0"
        保管スペース_必要保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label100.AutoSize = True
        Label100.Location = New System.Drawing.Point(1110, 340)
        Label100.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(329, 18)
        Label100.TabIndex = 0
        Label100.Text = "荷姿 1100w 1100ｄ 1350ｈ（PL高150ｈ含む）"
        '
        '事務所福利厚生スペースTabPage3
        '
        事務所福利厚生スペースTabPage3.BackColor = System.Drawing.SystemColors.ActiveCaption
        事務所福利厚生スペースTabPage3.Controls.Add(Me.TabControl12)
        事務所福利厚生スペースTabPage3.Location = New System.Drawing.Point(4, 28)
        事務所福利厚生スペースTabPage3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        事務所福利厚生スペースTabPage3.Name = "事務所福利厚生スペースTabPage3"
        事務所福利厚生スペースTabPage3.Size = New System.Drawing.Size(2397, 1142)
        事務所福利厚生スペースTabPage3.TabIndex = 6
        事務所福利厚生スペースTabPage3.Text = "事務所・福利厚生スペース"
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.TabPage3)
        Me.TabControl12.Controls.Add(Me.TabPage4)
        Me.TabControl12.Controls.Add(Me.TabPage12)
        Me.TabControl12.Controls.Add(Me.TabPage13)
        Me.TabControl12.Controls.Add(Me.TabPage14)
        Me.TabControl12.Location = New System.Drawing.Point(28, 9)
        Me.TabControl12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(1425, 819)
        Me.TabControl12.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox48)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage3.Size = New System.Drawing.Size(1417, 787)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "事務所福利厚生スペース集計"
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox48.Controls.Add(Me.TextBox33)
        Me.GroupBox48.Controls.Add(Me.TextBox32)
        Me.GroupBox48.Controls.Add(Me.Label265)
        Me.GroupBox48.Controls.Add(Me.事務所_福利厚生面積計Tb)
        Me.GroupBox48.Controls.Add(Me.Label264)
        Me.GroupBox48.Location = New System.Drawing.Point(97, 88)
        Me.GroupBox48.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox48.Size = New System.Drawing.Size(477, 582)
        Me.GroupBox48.TabIndex = 0
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "GroupBox48"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(128, 160)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox33.Multiline = True
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(207, 67)
        Me.TextBox33.TabIndex = 3
        Me.TextBox33.Text = "事務省・更衣室・食堂？"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(128, 260)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(207, 67)
        Me.TextBox32.TabIndex = 3
        Me.TextBox32.Text = "現場事務所は各スペース倍率で調整すること"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(225, 94)
        Me.Label265.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(34, 18)
        Me.Label265.TabIndex = 2
        Me.Label265.Text = "ｍ2"
        '
        '事務所_福利厚生面積計Tb
        '
        Me.事務所_福利厚生面積計Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.事務所_福利厚生面積計Tb.Location = New System.Drawing.Point(150, 88)
        Me.事務所_福利厚生面積計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.事務所_福利厚生面積計Tb.Name = "事務所_福利厚生面積計Tb"
        Me.事務所_福利厚生面積計Tb.Size = New System.Drawing.Size(72, 25)
        Me.事務所_福利厚生面積計Tb.TabIndex = 1
        Me.事務所_福利厚生面積計Tb.Text = "350"
        Me.事務所_福利厚生面積計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(125, 48)
        Me.Label264.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(214, 18)
        Me.Label264.TabIndex = 0
        Me.Label264.Text = "未設定、下記数値に仮設定"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.GroupBox75)
        Me.TabPage4.Controls.Add(Me.TabControl13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage4.Size = New System.Drawing.Size(1417, 787)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "人員計算"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(957, 6)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(175, 36)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "説明"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.TabControl14)
        Me.GroupBox75.Location = New System.Drawing.Point(22, 399)
        Me.GroupBox75.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox75.Size = New System.Drawing.Size(1353, 376)
        Me.GroupBox75.TabIndex = 6
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "人員構成"
        '
        'TabControl14
        '
        Me.TabControl14.Controls.Add(Me.TabPage9)
        Me.TabControl14.Controls.Add(Me.TabPage10)
        Me.TabControl14.Controls.Add(Me.TabPage11)
        Me.TabControl14.Location = New System.Drawing.Point(8, 27)
        Me.TabControl14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl14.Name = "TabControl14"
        Me.TabControl14.SelectedIndex = 0
        Me.TabControl14.Size = New System.Drawing.Size(1335, 328)
        Me.TabControl14.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 28)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage9.Size = New System.Drawing.Size(1327, 296)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "延べ作業時間数（H）"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 28)
        Me.TabPage10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage10.Size = New System.Drawing.Size(1327, 296)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "時間当たり平均作業員数"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 28)
        Me.TabPage11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1327, 296)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "時間当たりピーク時作業員数"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabControl13
        '
        Me.TabControl13.Controls.Add(Me.TabPage5)
        Me.TabControl13.Controls.Add(Me.TabPage6)
        Me.TabControl13.Controls.Add(Me.TabPage7)
        Me.TabControl13.Controls.Add(Me.TabPage8)
        Me.TabControl13.Location = New System.Drawing.Point(10, 9)
        Me.TabControl13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(1372, 381)
        Me.TabControl13.TabIndex = 5
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox72)
        Me.TabPage5.Controls.Add(Me.GroupBox73)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage5.Size = New System.Drawing.Size(1364, 349)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "管理者数・稼働時間"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox72
        '
        Me.GroupBox72.Location = New System.Drawing.Point(585, 9)
        Me.GroupBox72.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox72.Size = New System.Drawing.Size(815, 396)
        Me.GroupBox72.TabIndex = 6
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "稼働時間帯"
        '
        'GroupBox73
        '
        Me.GroupBox73.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox73.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox73.Size = New System.Drawing.Size(517, 150)
        Me.GroupBox73.TabIndex = 4
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "管理者数"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox74)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage6.Size = New System.Drawing.Size(1364, 349)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "入荷人員"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.DataGridView4)
        Me.GroupBox74.Location = New System.Drawing.Point(58, 9)
        Me.GroupBox74.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox74.Size = New System.Drawing.Size(1283, 324)
        Me.GroupBox74.TabIndex = 5
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "入荷作業員"
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(10, 27)
        Me.DataGridView4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersWidth = 62
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.Size = New System.Drawing.Size(1273, 282)
        Me.DataGridView4.TabIndex = 3
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 28)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1364, 349)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "保管・出荷棚補充人員"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 28)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1364, 349)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "出荷人員"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.PictureBox9)
        Me.TabPage12.Location = New System.Drawing.Point(4, 28)
        Me.TabPage12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1417, 787)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "事務所スペース"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(5, 18)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1338, 740)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage13.Location = New System.Drawing.Point(4, 28)
        Me.TabPage13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1417, 787)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "福利厚生・食堂・洗面所"
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Controls.Add(Me.TabControl15)
        Me.TabPage14.Location = New System.Drawing.Point(4, 28)
        Me.TabPage14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1417, 787)
        Me.TabPage14.TabIndex = 4
        Me.TabPage14.Text = "計算構想メモ"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabControl15
        '
        Me.TabControl15.Controls.Add(Me.TabPage15)
        Me.TabControl15.Controls.Add(Me.TabPage16)
        Me.TabControl15.Location = New System.Drawing.Point(22, 21)
        Me.TabControl15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl15.Name = "TabControl15"
        Me.TabControl15.SelectedIndex = 0
        Me.TabControl15.Size = New System.Drawing.Size(1368, 730)
        Me.TabControl15.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Controls.Add(Me.PictureBox11)
        Me.TabPage15.Location = New System.Drawing.Point(4, 28)
        Me.TabPage15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage15.Size = New System.Drawing.Size(1360, 698)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "管理者・社員パート"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(5128, 1368)
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        '
        'TabPage16
        '
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Controls.Add(Me.PictureBox10)
        Me.TabPage16.Location = New System.Drawing.Point(4, 28)
        Me.TabPage16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage16.Size = New System.Drawing.Size(1360, 698)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "作業員計算"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.作業員数計算
        Me.PictureBox10.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(5128, 1368)
        Me.PictureBox10.TabIndex = 3
        Me.PictureBox10.TabStop = False
        '
        '物流スペース集計TabPage
        '
        Me.物流スペース集計TabPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.物流スペース集計TabPage.Controls.Add(Me.Label349)
        Me.物流スペース集計TabPage.Controls.Add(Me.物流スペース集計_再計算Bt)
        Me.物流スペース集計TabPage.Controls.Add(Me.GroupBox49)
        Me.物流スペース集計TabPage.Controls.Add(Me.TabControl8)
        Me.物流スペース集計TabPage.Controls.Add(Me.GroupBox62)
        Me.物流スペース集計TabPage.Location = New System.Drawing.Point(4, 28)
        Me.物流スペース集計TabPage.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.物流スペース集計TabPage.Name = "物流スペース集計TabPage"
        Me.物流スペース集計TabPage.Size = New System.Drawing.Size(2397, 1142)
        Me.物流スペース集計TabPage.TabIndex = 4
        Me.物流スペース集計TabPage.Text = "物流スペース集計"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(1705, 874)
        Me.Label349.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(422, 18)
        Me.Label349.TabIndex = 37
        Me.Label349.Text = "物流スペース集計は建屋仕様設定の基礎数値として使用"
        '
        '物流スペース集計_再計算Bt
        '
        Me.物流スペース集計_再計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.物流スペース集計_再計算Bt.Location = New System.Drawing.Point(837, 720)
        Me.物流スペース集計_再計算Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.物流スペース集計_再計算Bt.Name = "物流スペース集計_再計算Bt"
        Me.物流スペース集計_再計算Bt.Size = New System.Drawing.Size(672, 34)
        Me.物流スペース集計_再計算Bt.TabIndex = 35
        Me.物流スペース集計_再計算Bt.Text = "物流スペース集計（再）"
        Me.物流スペース集計_再計算Bt.UseVisualStyleBackColor = False
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label293)
        Me.GroupBox49.Controls.Add(Me.Label271)
        Me.GroupBox49.Controls.Add(Me.縦通路幅L)
        Me.GroupBox49.Controls.Add(Me.縦通路幅Tb)
        Me.GroupBox49.Controls.Add(Me.Label270)
        Me.GroupBox49.Controls.Add(Me.横通路幅Tb)
        Me.GroupBox49.Controls.Add(Me.Label289)
        Me.GroupBox49.Controls.Add(Me.通路面積指定面積Tb)
        Me.GroupBox49.Controls.Add(Me.Label288)
        Me.GroupBox49.Controls.Add(Me.通路面積指定Rb)
        Me.GroupBox49.Controls.Add(Me.通路縦横各1本Rb)
        Me.GroupBox49.Controls.Add(Me.通路横1本Rb)
        Me.GroupBox49.Controls.Add(Me.メイン通路Pb)
        Me.GroupBox49.Controls.Add(Me.Label291)
        Me.GroupBox49.Controls.Add(Me.TextBox23)
        Me.GroupBox49.Controls.Add(Me.Label290)
        Me.GroupBox49.Controls.Add(Me.メイン通路面積計Tb)
        Me.GroupBox49.Location = New System.Drawing.Point(837, 243)
        Me.GroupBox49.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox49.Size = New System.Drawing.Size(657, 282)
        Me.GroupBox49.TabIndex = 12
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "メイン通路設定"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(428, 166)
        Me.Label293.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(21, 18)
        Me.Label293.TabIndex = 4
        Me.Label293.Text = "m"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(190, 158)
        Me.Label271.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(21, 18)
        Me.Label271.TabIndex = 4
        Me.Label271.Text = "m"
        '
        '縦通路幅L
        '
        Me.縦通路幅L.AutoSize = True
        Me.縦通路幅L.Location = New System.Drawing.Point(287, 164)
        Me.縦通路幅L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.縦通路幅L.Name = "縦通路幅L"
        Me.縦通路幅L.Size = New System.Drawing.Size(80, 18)
        Me.縦通路幅L.TabIndex = 2
        Me.縦通路幅L.Text = "縦通路幅"
        '
        '縦通路幅Tb
        '
        Me.縦通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.縦通路幅Tb.Location = New System.Drawing.Point(380, 158)
        Me.縦通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.縦通路幅Tb.Name = "縦通路幅Tb"
        Me.縦通路幅Tb.Size = New System.Drawing.Size(42, 25)
        Me.縦通路幅Tb.TabIndex = 3
        Me.縦通路幅Tb.Text = "3"
        Me.縦通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(52, 156)
        Me.Label270.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(80, 18)
        Me.Label270.TabIndex = 2
        Me.Label270.Text = "横通路幅"
        '
        '横通路幅Tb
        '
        Me.横通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.横通路幅Tb.Location = New System.Drawing.Point(140, 152)
        Me.横通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.横通路幅Tb.Name = "横通路幅Tb"
        Me.横通路幅Tb.Size = New System.Drawing.Size(44, 25)
        Me.横通路幅Tb.TabIndex = 3
        Me.横通路幅Tb.Text = "4"
        Me.横通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(423, 32)
        Me.Label289.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(30, 18)
        Me.Label289.TabIndex = 9
        Me.Label289.Text = "m2"
        '
        '通路面積指定面積Tb
        '
        Me.通路面積指定面積Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.通路面積指定面積Tb.Location = New System.Drawing.Point(358, 26)
        Me.通路面積指定面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.通路面積指定面積Tb.Name = "通路面積指定面積Tb"
        Me.通路面積指定面積Tb.Size = New System.Drawing.Size(59, 25)
        Me.通路面積指定面積Tb.TabIndex = 8
        Me.通路面積指定面積Tb.Text = "50"
        Me.通路面積指定面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(273, 30)
        Me.Label288.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(80, 18)
        Me.Label288.TabIndex = 7
        Me.Label288.Text = "指定面積"
        '
        '通路面積指定Rb
        '
        Me.通路面積指定Rb.AutoSize = True
        Me.通路面積指定Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.通路面積指定Rb.Location = New System.Drawing.Point(90, 26)
        Me.通路面積指定Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.通路面積指定Rb.Name = "通路面積指定Rb"
        Me.通路面積指定Rb.Size = New System.Drawing.Size(141, 22)
        Me.通路面積指定Rb.TabIndex = 6
        Me.通路面積指定Rb.Text = "通路面積指定"
        Me.通路面積指定Rb.UseVisualStyleBackColor = False
        '
        '通路縦横各1本Rb
        '
        Me.通路縦横各1本Rb.AutoSize = True
        Me.通路縦横各1本Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.通路縦横各1本Rb.Location = New System.Drawing.Point(342, 56)
        Me.通路縦横各1本Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.通路縦横各1本Rb.Name = "通路縦横各1本Rb"
        Me.通路縦横各1本Rb.Size = New System.Drawing.Size(114, 22)
        Me.通路縦横各1本Rb.TabIndex = 6
        Me.通路縦横各1本Rb.Text = "縦横各1本"
        Me.通路縦横各1本Rb.UseVisualStyleBackColor = False
        '
        '通路横1本Rb
        '
        Me.通路横1本Rb.AutoSize = True
        Me.通路横1本Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.通路横1本Rb.Checked = True
        Me.通路横1本Rb.Location = New System.Drawing.Point(90, 56)
        Me.通路横1本Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.通路横1本Rb.Name = "通路横1本Rb"
        Me.通路横1本Rb.Size = New System.Drawing.Size(78, 22)
        Me.通路横1本Rb.TabIndex = 6
        Me.通路横1本Rb.TabStop = True
        Me.通路横1本Rb.Text = "横1本"
        Me.通路横1本Rb.UseVisualStyleBackColor = False
        '
        'メイン通路Pb
        '
        Me.メイン通路Pb.ErrorImage = Nothing
        Me.メイン通路Pb.Image = My.Resources.Resources.メイン通路パターン
        Me.メイン通路Pb.InitialImage = Nothing
        Me.メイン通路Pb.Location = New System.Drawing.Point(33, 84)
        Me.メイン通路Pb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.メイン通路Pb.Name = "メイン通路Pb"
        Me.メイン通路Pb.Size = New System.Drawing.Size(487, 135)
        Me.メイン通路Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.メイン通路Pb.TabIndex = 5
        Me.メイン通路Pb.TabStop = False
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(625, 141)
        Me.Label291.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(30, 18)
        Me.Label291.TabIndex = 4
        Me.Label291.Text = "m2"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(32, 226)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(484, 43)
        Me.TextBox23.TabIndex = 1
        Me.TextBox23.Text = "各スペース内荷役通路は確保（計算済み）されています。   メイン通路はレイアウトの工夫によ" &
    "り縮小することができます。"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(530, 106)
        Me.Label290.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(98, 18)
        Me.Label290.TabIndex = 2
        Me.Label290.Text = "通路面積計"
        '
        'メイン通路面積計Tb
        '
        Me.メイン通路面積計Tb.Location = New System.Drawing.Point(552, 138)
        Me.メイン通路面積計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.メイン通路面積計Tb.Name = "メイン通路面積計Tb"
        Me.メイン通路面積計Tb.ReadOnly = True
        Me.メイン通路面積計Tb.Size = New System.Drawing.Size(64, 25)
        Me.メイン通路面積計Tb.TabIndex = 3
        Me.メイン通路面積計Tb.Text = "0"
        Me.メイン通路面積計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.物流スペース集計Tp)
        Me.TabControl8.Location = New System.Drawing.Point(1672, 100)
        Me.TabControl8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(618, 770)
        Me.TabControl8.TabIndex = 17
        '
        '物流スペース集計Tp
        '
        Me.物流スペース集計Tp.Controls.Add(Me.スペース面積集計Dgv)
        Me.物流スペース集計Tp.Location = New System.Drawing.Point(4, 28)
        Me.物流スペース集計Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.物流スペース集計Tp.Name = "物流スペース集計Tp"
        Me.物流スペース集計Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.物流スペース集計Tp.Size = New System.Drawing.Size(610, 738)
        Me.物流スペース集計Tp.TabIndex = 0
        Me.物流スペース集計Tp.Text = "物流スペース集計"
        Me.物流スペース集計Tp.UseVisualStyleBackColor = True
        '
        'スペース面積集計Dgv
        '
        Me.スペース面積集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.スペース面積集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.スペース面積集計Dgv.Location = New System.Drawing.Point(5, 4)
        Me.スペース面積集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース面積集計Dgv.Name = "スペース面積集計Dgv"
        Me.スペース面積集計Dgv.RowHeadersWidth = 62
        Me.スペース面積集計Dgv.RowTemplate.Height = 21
        Me.スペース面積集計Dgv.Size = New System.Drawing.Size(600, 730)
        Me.スペース面積集計Dgv.TabIndex = 32
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.GroupBox6)
        Me.GroupBox62.Controls.Add(Me.最終調整減計Tb)
        Me.GroupBox62.Controls.Add(Me.GroupBox60)
        Me.GroupBox62.Controls.Add(Me.labelAA)
        Me.GroupBox62.Controls.Add(Me.Label97)
        Me.GroupBox62.Controls.Add(Me.GroupBox61)
        Me.GroupBox62.Controls.Add(Me.Label139)
        Me.GroupBox62.Location = New System.Drawing.Point(80, 76)
        Me.GroupBox62.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox62.Size = New System.Drawing.Size(657, 654)
        Me.GroupBox62.TabIndex = 39
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "物流スペース最終調整"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label194)
        Me.GroupBox6.Controls.Add(Me.資材副資材PL数Tb)
        Me.GroupBox6.Controls.Add(Me.Label148)
        Me.GroupBox6.Controls.Add(Me.資材副資材面積Tb)
        Me.GroupBox6.Controls.Add(Me.資材副資材面積比Tb)
        Me.GroupBox6.Controls.Add(Me.Label147)
        Me.GroupBox6.Controls.Add(Me.Label140)
        Me.GroupBox6.Controls.Add(Me.Label190)
        Me.GroupBox6.Controls.Add(Me.資材副資材保管面積加算CB)
        Me.GroupBox6.Location = New System.Drawing.Point(32, 363)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(597, 147)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "資材・副資材面積"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(435, 74)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(44, 18)
        Me.Label194.TabIndex = 7
        Me.Label194.Text = "加算"
        '
        '資材副資材PL数Tb
        '
        Me.資材副資材PL数Tb.Location = New System.Drawing.Point(172, 104)
        Me.資材副資材PL数Tb.Name = "資材副資材PL数Tb"
        Me.資材副資材PL数Tb.ReadOnly = True
        Me.資材副資材PL数Tb.Size = New System.Drawing.Size(42, 25)
        Me.資材副資材PL数Tb.TabIndex = 1
        Me.資材副資材PL数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(242, 68)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(55, 18)
        Me.Label148.TabIndex = 7
        Me.Label148.Text = "%として"
        '
        '資材副資材面積Tb
        '
        Me.資材副資材面積Tb.Location = New System.Drawing.Point(495, 64)
        Me.資材副資材面積Tb.Name = "資材副資材面積Tb"
        Me.資材副資材面積Tb.ReadOnly = True
        Me.資材副資材面積Tb.Size = New System.Drawing.Size(71, 25)
        Me.資材副資材面積Tb.TabIndex = 1
        Me.資材副資材面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '資材副資材面積比Tb
        '
        Me.資材副資材面積比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.資材副資材面積比Tb.Location = New System.Drawing.Point(197, 64)
        Me.資材副資材面積比Tb.Name = "資材副資材面積比Tb"
        Me.資材副資材面積比Tb.Size = New System.Drawing.Size(37, 25)
        Me.資材副資材面積比Tb.TabIndex = 1
        Me.資材副資材面積比Tb.Text = "2"
        Me.資材副資材面積比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(100, 106)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(183, 18)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "（参考：          PL相当 ｝"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(77, 68)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(117, 18)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "保管スペースの"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(570, 74)
        Me.Label190.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(30, 18)
        Me.Label190.TabIndex = 4
        Me.Label190.Text = "m2"
        '
        '資材副資材保管面積加算CB
        '
        Me.資材副資材保管面積加算CB.AutoSize = True
        Me.資材副資材保管面積加算CB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.資材副資材保管面積加算CB.Checked = True
        Me.資材副資材保管面積加算CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.資材副資材保管面積加算CB.Location = New System.Drawing.Point(35, 34)
        Me.資材副資材保管面積加算CB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.資材副資材保管面積加算CB.Name = "資材副資材保管面積加算CB"
        Me.資材副資材保管面積加算CB.Size = New System.Drawing.Size(232, 22)
        Me.資材副資材保管面積加算CB.TabIndex = 6
        Me.資材副資材保管面積加算CB.Text = "資材副資材保管面積加算"
        Me.資材副資材保管面積加算CB.UseVisualStyleBackColor = False
        '
        '最終調整減計Tb
        '
        Me.最終調整減計Tb.Location = New System.Drawing.Point(520, 531)
        Me.最終調整減計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.最終調整減計Tb.Name = "最終調整減計Tb"
        Me.最終調整減計Tb.ReadOnly = True
        Me.最終調整減計Tb.Size = New System.Drawing.Size(86, 25)
        Me.最終調整減計Tb.TabIndex = 12
        Me.最終調整減計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.Label354)
        Me.GroupBox60.Controls.Add(Me.入荷スペース1Tb)
        Me.GroupBox60.Controls.Add(Me.Label353)
        Me.GroupBox60.Controls.Add(Me.入荷スペース調整減Tb)
        Me.GroupBox60.Controls.Add(Me.入荷スペースは出荷スペースと共有Cb)
        Me.GroupBox60.Controls.Add(Me.入荷スペース削減比Tb)
        Me.GroupBox60.Controls.Add(Me.Label266)
        Me.GroupBox60.Controls.Add(Me.Label83)
        Me.GroupBox60.Location = New System.Drawing.Point(32, 52)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox60.Size = New System.Drawing.Size(590, 122)
        Me.GroupBox60.TabIndex = 32
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "入荷スペース共有"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(415, 92)
        Me.Label354.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(44, 18)
        Me.Label354.TabIndex = 15
        Me.Label354.Text = "削減"
        '
        '入荷スペース1Tb
        '
        Me.入荷スペース1Tb.Location = New System.Drawing.Point(165, 57)
        Me.入荷スペース1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース1Tb.Name = "入荷スペース1Tb"
        Me.入荷スペース1Tb.ReadOnly = True
        Me.入荷スペース1Tb.Size = New System.Drawing.Size(77, 25)
        Me.入荷スペース1Tb.TabIndex = 14
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(43, 62)
        Me.Label353.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(199, 18)
        Me.Label353.TabIndex = 13
        Me.Label353.Text = "入荷スペース               m3"
        '
        '入荷スペース調整減Tb
        '
        Me.入荷スペース調整減Tb.Location = New System.Drawing.Point(473, 84)
        Me.入荷スペース調整減Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース調整減Tb.Name = "入荷スペース調整減Tb"
        Me.入荷スペース調整減Tb.ReadOnly = True
        Me.入荷スペース調整減Tb.Size = New System.Drawing.Size(86, 25)
        Me.入荷スペース調整減Tb.TabIndex = 12
        '
        '入荷スペースは出荷スペースと共有Cb
        '
        Me.入荷スペースは出荷スペースと共有Cb.AutoSize = True
        Me.入荷スペースは出荷スペースと共有Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷スペースは出荷スペースと共有Cb.Location = New System.Drawing.Point(25, 32)
        Me.入荷スペースは出荷スペースと共有Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペースは出荷スペースと共有Cb.Name = "入荷スペースは出荷スペースと共有Cb"
        Me.入荷スペースは出荷スペースと共有Cb.Size = New System.Drawing.Size(284, 22)
        Me.入荷スペースは出荷スペースと共有Cb.TabIndex = 7
        Me.入荷スペースは出荷スペースと共有Cb.Text = "入荷スペースは出荷スペースと共有"
        Me.入荷スペースは出荷スペースと共有Cb.UseVisualStyleBackColor = False
        '
        '入荷スペース削減比Tb
        '
        Me.入荷スペース削減比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷スペース削減比Tb.Location = New System.Drawing.Point(233, 86)
        Me.入荷スペース削減比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース削減比Tb.Name = "入荷スペース削減比Tb"
        Me.入荷スペース削減比Tb.Size = New System.Drawing.Size(54, 25)
        Me.入荷スペース削減比Tb.TabIndex = 9
        Me.入荷スペース削減比Tb.Text = "0"
        Me.入荷スペース削減比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(80, 90)
        Me.Label266.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(276, 18)
        Me.Label266.TabIndex = 11
        Me.Label266.Text = "共有による削減は           %とする。 →"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(560, 87)
        Me.Label83.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 18)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "m2"
        '
        'labelAA
        '
        Me.labelAA.AutoSize = True
        Me.labelAA.Location = New System.Drawing.Point(395, 534)
        Me.labelAA.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.labelAA.Name = "labelAA"
        Me.labelAA.Size = New System.Drawing.Size(116, 18)
        Me.labelAA.TabIndex = 13
        Me.labelAA.Text = "最終調整減計"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(52, 28)
        Me.Label97.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(313, 18)
        Me.Label97.TabIndex = 13
        Me.Label97.Text = "チェックを入れると反映、％減で比率を調整"
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label356)
        Me.GroupBox61.Controls.Add(Me.ケース仕分スペース1Tb)
        Me.GroupBox61.Controls.Add(Me.ケース仕分スペース調整減Tb)
        Me.GroupBox61.Controls.Add(Me.ケース単位出荷面積減比Tb)
        Me.GroupBox61.Controls.Add(Me.Label355)
        Me.GroupBox61.Controls.Add(Me.ケース仕分けは通路又は出荷スペースで行うCb)
        Me.GroupBox61.Controls.Add(Me.Label351)
        Me.GroupBox61.Controls.Add(Me.Label110)
        Me.GroupBox61.Location = New System.Drawing.Point(33, 200)
        Me.GroupBox61.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox61.Size = New System.Drawing.Size(593, 135)
        Me.GroupBox61.TabIndex = 38
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "ケース仕分けの取り扱い"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(415, 93)
        Me.Label356.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(44, 18)
        Me.Label356.TabIndex = 15
        Me.Label356.Text = "削減"
        '
        'ケース仕分スペース1Tb
        '
        Me.ケース仕分スペース1Tb.Location = New System.Drawing.Point(218, 56)
        Me.ケース仕分スペース1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース仕分スペース1Tb.Name = "ケース仕分スペース1Tb"
        Me.ケース仕分スペース1Tb.ReadOnly = True
        Me.ケース仕分スペース1Tb.Size = New System.Drawing.Size(131, 25)
        Me.ケース仕分スペース1Tb.TabIndex = 13
        '
        'ケース仕分スペース調整減Tb
        '
        Me.ケース仕分スペース調整減Tb.Location = New System.Drawing.Point(467, 86)
        Me.ケース仕分スペース調整減Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース仕分スペース調整減Tb.Name = "ケース仕分スペース調整減Tb"
        Me.ケース仕分スペース調整減Tb.ReadOnly = True
        Me.ケース仕分スペース調整減Tb.Size = New System.Drawing.Size(86, 25)
        Me.ケース仕分スペース調整減Tb.TabIndex = 12
        '
        'ケース単位出荷面積減比Tb
        '
        Me.ケース単位出荷面積減比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ケース単位出荷面積減比Tb.Location = New System.Drawing.Point(235, 88)
        Me.ケース単位出荷面積減比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース単位出荷面積減比Tb.Name = "ケース単位出荷面積減比Tb"
        Me.ケース単位出荷面積減比Tb.Size = New System.Drawing.Size(54, 25)
        Me.ケース単位出荷面積減比Tb.TabIndex = 8
        Me.ケース単位出荷面積減比Tb.Text = "0"
        Me.ケース単位出荷面積減比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(50, 58)
        Me.Label355.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(138, 18)
        Me.Label355.TabIndex = 11
        Me.Label355.Text = "ケース仕分け共有"
        '
        'ケース仕分けは通路又は出荷スペースで行うCb
        '
        Me.ケース仕分けは通路又は出荷スペースで行うCb.AutoSize = True
        Me.ケース仕分けは通路又は出荷スペースで行うCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ケース仕分けは通路又は出荷スペースで行うCb.Location = New System.Drawing.Point(25, 27)
        Me.ケース仕分けは通路又は出荷スペースで行うCb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース仕分けは通路又は出荷スペースで行うCb.Name = "ケース仕分けは通路又は出荷スペースで行うCb"
        Me.ケース仕分けは通路又は出荷スペースで行うCb.Size = New System.Drawing.Size(350, 22)
        Me.ケース仕分けは通路又は出荷スペースで行うCb.TabIndex = 6
        Me.ケース仕分けは通路又は出荷スペースで行うCb.Text = "ケース仕分けは通路又は出荷スペースで行う"
        Me.ケース仕分けは通路又は出荷スペースで行うCb.UseVisualStyleBackColor = False
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(78, 93)
        Me.Label351.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(276, 18)
        Me.Label351.TabIndex = 11
        Me.Label351.Text = "共有による削減は           %とする。 →"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(553, 93)
        Me.Label110.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(30, 18)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "m2"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(607, 534)
        Me.Label139.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(30, 18)
        Me.Label139.TabIndex = 4
        Me.Label139.Text = "m2"
        '
        '建屋面積設定Tp
        '
        Me.建屋面積設定Tp.BackColor = System.Drawing.Color.Gainsboro
        Me.建屋面積設定Tp.Controls.Add(Me.GroupBox63)
        Me.建屋面積設定Tp.Controls.Add(Me.TabControl9)
        Me.建屋面積設定Tp.Controls.Add(Me.TabControl5)
        Me.建屋面積設定Tp.Controls.Add(Me.建屋仕様設定_開始Bt)
        Me.建屋面積設定Tp.Location = New System.Drawing.Point(4, 28)
        Me.建屋面積設定Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.建屋面積設定Tp.Name = "建屋面積設定Tp"
        Me.建屋面積設定Tp.Size = New System.Drawing.Size(2462, 1195)
        Me.建屋面積設定Tp.TabIndex = 12
        Me.建屋面積設定Tp.Text = "建屋面積"
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.建屋40パターンExcel出力Bt)
        Me.GroupBox63.Controls.Add(Me.GroupBox67)
        Me.GroupBox63.Controls.Add(Me.GroupBox64)
        Me.GroupBox63.Controls.Add(Me.GroupBox50)
        Me.GroupBox63.Controls.Add(Me.Label283)
        Me.GroupBox63.Controls.Add(Me.建屋画面_建屋階数Cb)
        Me.GroupBox63.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox63.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox63.Size = New System.Drawing.Size(818, 681)
        Me.GroupBox63.TabIndex = 46
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "条件設定"
        '
        '建屋40パターンExcel出力Bt
        '
        Me.建屋40パターンExcel出力Bt.Location = New System.Drawing.Point(502, 579)
        Me.建屋40パターンExcel出力Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.建屋40パターンExcel出力Bt.Name = "建屋40パターンExcel出力Bt"
        Me.建屋40パターンExcel出力Bt.Size = New System.Drawing.Size(163, 66)
        Me.建屋40パターンExcel出力Bt.TabIndex = 55
        Me.建屋40パターンExcel出力Bt.Text = "建屋40パターンExcel出力"
        Me.建屋40パターンExcel出力Bt.UseVisualStyleBackColor = True
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.GroupBox65)
        Me.GroupBox67.Controls.Add(Me.GroupBox66)
        Me.GroupBox67.Location = New System.Drawing.Point(98, 546)
        Me.GroupBox67.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox67.Size = New System.Drawing.Size(370, 124)
        Me.GroupBox67.TabIndex = 54
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "庇の仕様"
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.建屋仕様設定_庇有りRb)
        Me.GroupBox65.Controls.Add(Me.建屋仕様設定_バース建屋組込Rb)
        Me.GroupBox65.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox65.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox65.Size = New System.Drawing.Size(333, 45)
        Me.GroupBox65.TabIndex = 52
        Me.GroupBox65.TabStop = False
        '
        '建屋仕様設定_庇有りRb
        '
        Me.建屋仕様設定_庇有りRb.AutoSize = True
        Me.建屋仕様設定_庇有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.建屋仕様設定_庇有りRb.Checked = True
        Me.建屋仕様設定_庇有りRb.Location = New System.Drawing.Point(10, 15)
        Me.建屋仕様設定_庇有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.建屋仕様設定_庇有りRb.Name = "建屋仕様設定_庇有りRb"
        Me.建屋仕様設定_庇有りRb.Size = New System.Drawing.Size(80, 22)
        Me.建屋仕様設定_庇有りRb.TabIndex = 47
        Me.建屋仕様設定_庇有りRb.TabStop = True
        Me.建屋仕様設定_庇有りRb.Text = "庇有り"
        Me.建屋仕様設定_庇有りRb.UseVisualStyleBackColor = False
        '
        '建屋仕様設定_バース建屋組込Rb
        '
        Me.建屋仕様設定_バース建屋組込Rb.AutoSize = True
        Me.建屋仕様設定_バース建屋組込Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.建屋仕様設定_バース建屋組込Rb.Location = New System.Drawing.Point(153, 10)
        Me.建屋仕様設定_バース建屋組込Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.建屋仕様設定_バース建屋組込Rb.Name = "建屋仕様設定_バース建屋組込Rb"
        Me.建屋仕様設定_バース建屋組込Rb.Size = New System.Drawing.Size(149, 22)
        Me.建屋仕様設定_バース建屋組込Rb.TabIndex = 48
        Me.建屋仕様設定_バース建屋組込Rb.Text = "バース建屋組込"
        Me.建屋仕様設定_バース建屋組込Rb.UseVisualStyleBackColor = False
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.建屋仕様設定_横１面Rb)
        Me.GroupBox66.Controls.Add(Me.建屋仕様設定_縦横2面Rb)
        Me.GroupBox66.Location = New System.Drawing.Point(10, 75)
    End Sub

End Class
