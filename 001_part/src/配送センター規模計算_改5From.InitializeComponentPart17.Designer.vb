Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.F1Rb.TabStop = True
        Me.F1Rb.Text = "1"
        Me.F1Rb.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = My.Resources.Resources.バース_庇のタイプ
        Me.PictureBox4.Location = New System.Drawing.Point(5, 22)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(437, 306)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        '建屋と敷地Pb
        '
        Me.建屋と敷地Pb.Image = My.Resources.Resources.内組1
        Me.建屋と敷地Pb.Location = New System.Drawing.Point(13, 15)
        Me.建屋と敷地Pb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.建屋と敷地Pb.Name = "建屋と敷地Pb"
        Me.建屋と敷地Pb.Size = New System.Drawing.Size(937, 681)
        Me.建屋と敷地Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.建屋と敷地Pb.TabIndex = 7191
        Me.建屋と敷地Pb.TabStop = False
        '
        '作業DgvTp
        '
        Me.作業DgvTp.Controls.Add(Me.TabControl1)
        Me.作業DgvTp.Location = New System.Drawing.Point(4, 28)
        Me.作業DgvTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.作業DgvTp.Name = "作業DgvTp"
        Me.作業DgvTp.Size = New System.Drawing.Size(2462, 1195)
        Me.作業DgvTp.TabIndex = 17
        Me.作業DgvTp.Text = "作業Dgv(Soft使用)"
        Me.作業DgvTp.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ケースバラDataTp)
        Me.TabControl1.Controls.Add(Me.ケースDataTp)
        Me.TabControl1.Controls.Add(Me.バラDataTp)
        Me.TabControl1.Controls.Add(Me.設定在庫Tp)
        Me.TabControl1.Controls.Add(Me.作業Dgv1Tp)
        Me.TabControl1.Location = New System.Drawing.Point(8, 4)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1607, 894)
        Me.TabControl1.TabIndex = 1
        '
        'ケースバラDataTp
        '
        Me.ケースバラDataTp.Controls.Add(Me.GroupBox40)
        Me.ケースバラDataTp.Controls.Add(Me.Label443)
        Me.ケースバラDataTp.Controls.Add(Me.Label444)
        Me.ケースバラDataTp.Controls.Add(Me.Label445)
        Me.ケースバラDataTp.Location = New System.Drawing.Point(4, 28)
        Me.ケースバラDataTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケースバラDataTp.Name = "ケースバラDataTp"
        Me.ケースバラDataTp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケースバラDataTp.Size = New System.Drawing.Size(1599, 862)
        Me.ケースバラDataTp.TabIndex = 0
        Me.ケースバラDataTp.Text = "ケースバラData"
        Me.ケースバラDataTp.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label299)
        Me.GroupBox40.Controls.Add(Me.Label311)
        Me.GroupBox40.Controls.Add(Me.Label357)
        Me.GroupBox40.Controls.Add(Me.TA10_ケースバラデータEIQDgv)
        Me.GroupBox40.Controls.Add(Me.TA10_ケースバラデータEQDgv)
        Me.GroupBox40.Controls.Add(Me.TA10_ケースバラデータIQDgv)
        Me.GroupBox40.Location = New System.Drawing.Point(28, 21)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox40.Size = New System.Drawing.Size(1440, 796)
        Me.GroupBox40.TabIndex = 28
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "全出荷データ  (ケース＋バラ)"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(17, 45)
        Me.Label299.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(192, 18)
        Me.Label299.TabIndex = 26
        Me.Label299.Text = "TA10_ケースバラデータEIQ"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(22, 280)
        Me.Label311.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(188, 18)
        Me.Label311.TabIndex = 26
        Me.Label311.Text = "TA10_ケースバラデータEQ"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(17, 549)
        Me.Label357.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(319, 18)
        Me.Label357.TabIndex = 26
        Me.Label357.Text = "TA10_ケースバラデータIQ (在庫計算に使用)"
        '
        'TA10_ケースバラデータEIQDgv
        '
        Me.TA10_ケースバラデータEIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA10_ケースバラデータEIQDgv.Location = New System.Drawing.Point(20, 68)
        Me.TA10_ケースバラデータEIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA10_ケースバラデータEIQDgv.Name = "TA10_ケースバラデータEIQDgv"
        Me.TA10_ケースバラデータEIQDgv.RowHeadersWidth = 62
        Me.TA10_ケースバラデータEIQDgv.RowTemplate.Height = 21
        Me.TA10_ケースバラデータEIQDgv.Size = New System.Drawing.Size(1350, 148)
        Me.TA10_ケースバラデータEIQDgv.TabIndex = 13
        '
        'TA10_ケースバラデータEQDgv
        '
        Me.TA10_ケースバラデータEQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA10_ケースバラデータEQDgv.Location = New System.Drawing.Point(20, 303)
        Me.TA10_ケースバラデータEQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA10_ケースバラデータEQDgv.Name = "TA10_ケースバラデータEQDgv"
        Me.TA10_ケースバラデータEQDgv.RowHeadersWidth = 62
        Me.TA10_ケースバラデータEQDgv.RowTemplate.Height = 21
        Me.TA10_ケースバラデータEQDgv.Size = New System.Drawing.Size(1350, 148)
        Me.TA10_ケースバラデータEQDgv.TabIndex = 13
        '
        'TA10_ケースバラデータIQDgv
        '
        Me.TA10_ケースバラデータIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA10_ケースバラデータIQDgv.Location = New System.Drawing.Point(20, 586)
        Me.TA10_ケースバラデータIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA10_ケースバラデータIQDgv.Name = "TA10_ケースバラデータIQDgv"
        Me.TA10_ケースバラデータIQDgv.RowHeadersWidth = 62
        Me.TA10_ケースバラデータIQDgv.RowTemplate.Height = 21
        Me.TA10_ケースバラデータIQDgv.Size = New System.Drawing.Size(1350, 165)
        Me.TA10_ケースバラデータIQDgv.TabIndex = 11
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(53, 51)
        Me.Label443.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(192, 18)
        Me.Label443.TabIndex = 14
        Me.Label443.Text = "TA10_ケースバラデータEIQ"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(53, 286)
        Me.Label444.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(188, 18)
        Me.Label444.TabIndex = 14
        Me.Label444.Text = "TA10_ケースバラデータEQ"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(50, 574)
        Me.Label445.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(319, 18)
        Me.Label445.TabIndex = 12
        Me.Label445.Text = "TA10_ケースバラデータIQ (在庫計算に使用)"
        '
        'ケースDataTp
        '
        Me.ケースDataTp.Controls.Add(Me.GroupBox41)
        Me.ケースDataTp.Controls.Add(Me.Label446)
        Me.ケースDataTp.Controls.Add(Me.Label447)
        Me.ケースDataTp.Controls.Add(Me.Label448)
        Me.ケースDataTp.Location = New System.Drawing.Point(4, 28)
        Me.ケースDataTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケースDataTp.Name = "ケースDataTp"
        Me.ケースDataTp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケースDataTp.Size = New System.Drawing.Size(1599, 862)
        Me.ケースDataTp.TabIndex = 1
        Me.ケースDataTp.Text = "ケースData"
        Me.ケースDataTp.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Label358)
        Me.GroupBox41.Controls.Add(Me.Label366)
        Me.GroupBox41.Controls.Add(Me.Label367)
        Me.GroupBox41.Controls.Add(Me.TA20_ケースデータEIQDgv)
        Me.GroupBox41.Controls.Add(Me.TA20_ケースデータIQDgv)
        Me.GroupBox41.Controls.Add(Me.TA20_ケースデータEQDgv)
        Me.GroupBox41.Location = New System.Drawing.Point(28, 21)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox41.Size = New System.Drawing.Size(1428, 819)
        Me.GroupBox41.TabIndex = 28
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "ケース出荷データ"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(17, 45)
        Me.Label358.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(165, 18)
        Me.Label358.TabIndex = 26
        Me.Label358.Text = "TA20_ケースデータEIQ"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(23, 292)
        Me.Label366.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(161, 18)
        Me.Label366.TabIndex = 26
        Me.Label366.Text = "TA20_ケースデータEQ"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(17, 549)
        Me.Label367.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(292, 18)
        Me.Label367.TabIndex = 26
        Me.Label367.Text = "TA20_ケースデータIQ (在庫計算に使用)"
        '
        'TA20_ケースデータEIQDgv
        '
        Me.TA20_ケースデータEIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA20_ケースデータEIQDgv.Location = New System.Drawing.Point(12, 87)
        Me.TA20_ケースデータEIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA20_ケースデータEIQDgv.Name = "TA20_ケースデータEIQDgv"
        Me.TA20_ケースデータEIQDgv.RowHeadersWidth = 62
        Me.TA20_ケースデータEIQDgv.RowTemplate.Height = 21
        Me.TA20_ケースデータEIQDgv.Size = New System.Drawing.Size(1380, 156)
        Me.TA20_ケースデータEIQDgv.TabIndex = 25
        '
        'TA20_ケースデータIQDgv
        '
        Me.TA20_ケースデータIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA20_ケースデータIQDgv.Location = New System.Drawing.Point(12, 570)
        Me.TA20_ケースデータIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA20_ケースデータIQDgv.Name = "TA20_ケースデータIQDgv"
        Me.TA20_ケースデータIQDgv.RowHeadersWidth = 62
        Me.TA20_ケースデータIQDgv.RowTemplate.Height = 21
        Me.TA20_ケースデータIQDgv.Size = New System.Drawing.Size(1380, 172)
        Me.TA20_ケースデータIQDgv.TabIndex = 23
        '
        'TA20_ケースデータEQDgv
        '
        Me.TA20_ケースデータEQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA20_ケースデータEQDgv.Location = New System.Drawing.Point(12, 315)
        Me.TA20_ケースデータEQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA20_ケースデータEQDgv.Name = "TA20_ケースデータEQDgv"
        Me.TA20_ケースデータEQDgv.RowHeadersWidth = 62
        Me.TA20_ケースデータEQDgv.RowTemplate.Height = 21
        Me.TA20_ケースデータEQDgv.Size = New System.Drawing.Size(1380, 156)
        Me.TA20_ケースデータEQDgv.TabIndex = 25
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(33, 40)
        Me.Label446.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(165, 18)
        Me.Label446.TabIndex = 26
        Me.Label446.Text = "TA20_ケースデータEIQ"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(33, 268)
        Me.Label447.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(161, 18)
        Me.Label447.TabIndex = 26
        Me.Label447.Text = "TA20_ケースデータEQ"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(37, 524)
        Me.Label448.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(292, 18)
        Me.Label448.TabIndex = 24
        Me.Label448.Text = "TA20_ケースデータIQ( 在庫計算に使用)"
        '
        'バラDataTp
        '
        Me.バラDataTp.Controls.Add(Me.GroupBox36)
        Me.バラDataTp.Location = New System.Drawing.Point(4, 28)
        Me.バラDataTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラDataTp.Name = "バラDataTp"
        Me.バラDataTp.Size = New System.Drawing.Size(1599, 862)
        Me.バラDataTp.TabIndex = 2
        Me.バラDataTp.Text = "バラData"
        Me.バラDataTp.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label449)
        Me.GroupBox36.Controls.Add(Me.TA30_バラデータEIQDgv)
        Me.GroupBox36.Controls.Add(Me.TA30_バラデータEQDgv)
        Me.GroupBox36.Controls.Add(Me.Label457)
        Me.GroupBox36.Controls.Add(Me.TA40_バラデータEQDgv)
        Me.GroupBox36.Controls.Add(Me.TA30_バラデータIQDgv)
        Me.GroupBox36.Controls.Add(Me.Label322)
        Me.GroupBox36.Controls.Add(Me.Label458)
        Me.GroupBox36.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox36.Size = New System.Drawing.Size(1420, 819)
        Me.GroupBox36.TabIndex = 27
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "バラ出荷データ"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(15, 27)
        Me.Label449.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(149, 18)
        Me.Label449.TabIndex = 26
        Me.Label449.Text = "TA30_バラデータEIQ"
        '
        'TA30_バラデータEIQDgv
        '
        Me.TA30_バラデータEIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA30_バラデータEIQDgv.Location = New System.Drawing.Point(8, 51)
        Me.TA30_バラデータEIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA30_バラデータEIQDgv.Name = "TA30_バラデータEIQDgv"
        Me.TA30_バラデータEIQDgv.RowHeadersWidth = 62
        Me.TA30_バラデータEIQDgv.RowTemplate.Height = 21
        Me.TA30_バラデータEIQDgv.Size = New System.Drawing.Size(1380, 165)
        Me.TA30_バラデータEIQDgv.TabIndex = 25
        '
        'TA30_バラデータEQDgv
        '
        Me.TA30_バラデータEQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA30_バラデータEQDgv.Location = New System.Drawing.Point(10, 246)
        Me.TA30_バラデータEQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA30_バラデータEQDgv.Name = "TA30_バラデータEQDgv"
        Me.TA30_バラデータEQDgv.RowHeadersWidth = 62
        Me.TA30_バラデータEQDgv.RowTemplate.Height = 21
        Me.TA30_バラデータEQDgv.Size = New System.Drawing.Size(1380, 165)
        Me.TA30_バラデータEQDgv.TabIndex = 25
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(17, 225)
        Me.Label457.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(145, 18)
        Me.Label457.TabIndex = 26
        Me.Label457.Text = "TA30_バラデータEQ"
        '
        'TA40_バラデータEQDgv
        '
        Me.TA40_バラデータEQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA40_バラデータEQDgv.Location = New System.Drawing.Point(8, 650)
        Me.TA40_バラデータEQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA40_バラデータEQDgv.Name = "TA40_バラデータEQDgv"
        Me.TA40_バラデータEQDgv.RowHeadersWidth = 62
        Me.TA40_バラデータEQDgv.RowTemplate.Height = 21
        Me.TA40_バラデータEQDgv.Size = New System.Drawing.Size(1380, 160)
        Me.TA40_バラデータEQDgv.TabIndex = 25
        '
        'TA30_バラデータIQDgv
        '
        Me.TA30_バラデータIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TA30_バラデータIQDgv.Location = New System.Drawing.Point(8, 450)
        Me.TA30_バラデータIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TA30_バラデータIQDgv.Name = "TA30_バラデータIQDgv"
        Me.TA30_バラデータIQDgv.RowHeadersWidth = 62
        Me.TA30_バラデータIQDgv.RowTemplate.Height = 21
        Me.TA30_バラデータIQDgv.Size = New System.Drawing.Size(1380, 165)
        Me.TA30_バラデータIQDgv.TabIndex = 25
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(17, 627)
        Me.Label322.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(329, 18)
        Me.Label322.TabIndex = 26
        Me.Label322.Text = "TA30_バラデータIQ 出荷スペース計算に使用)"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(15, 426)
        Me.Label458.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(276, 18)
        Me.Label458.TabIndex = 26
        Me.Label458.Text = "TA30_バラデータIQ (在庫計算に使用)"
        '
        '設定在庫Tp
        '
        Me.設定在庫Tp.Controls.Add(Me.設定在庫Gb)
        Me.設定在庫Tp.Location = New System.Drawing.Point(4, 28)
        Me.設定在庫Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫Tp.Name = "設定在庫Tp"
        Me.設定在庫Tp.Size = New System.Drawing.Size(1599, 862)
        Me.設定在庫Tp.TabIndex = 4
        Me.設定在庫Tp.Text = "設定在庫"
        Me.設定在庫Tp.UseVisualStyleBackColor = True
        '
        '設定在庫Gb
        '
        Me.設定在庫Gb.Controls.Add(Me.バラ出荷分在庫説明L)
        Me.設定在庫Gb.Controls.Add(Me.設定在庫_バラ在庫Dgv)
        Me.設定在庫Gb.Controls.Add(Me.Label369)
        Me.設定在庫Gb.Controls.Add(Me.設定在庫_ケース在庫Dgv)
        Me.設定在庫Gb.Controls.Add(Me.Label368)
        Me.設定在庫Gb.Controls.Add(Me.設定在庫_全在庫Dgv)
        Me.設定在庫Gb.Controls.Add(Me.Label9)
        Me.設定在庫Gb.Location = New System.Drawing.Point(12, 18)
        Me.設定在庫Gb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫Gb.Name = "設定在庫Gb"
        Me.設定在庫Gb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫Gb.Size = New System.Drawing.Size(1567, 832)
        Me.設定在庫Gb.TabIndex = 5
        Me.設定在庫Gb.TabStop = False
        Me.設定在庫Gb.Text = "設定在庫"
        '
        'バラ出荷分在庫説明L
        '
        Me.バラ出荷分在庫説明L.AutoSize = True
        Me.バラ出荷分在庫説明L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.バラ出荷分在庫説明L.Location = New System.Drawing.Point(808, 783)
        Me.バラ出荷分在庫説明L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.バラ出荷分在庫説明L.Name = "バラ出荷分在庫説明L"
        Me.バラ出荷分在庫説明L.Size = New System.Drawing.Size(84, 18)
        Me.バラ出荷分在庫説明L.TabIndex = 5
        Me.バラ出荷分在庫説明L.Text = "Label318"
        '
        '設定在庫_バラ在庫Dgv
        '
        Me.設定在庫_バラ在庫Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.設定在庫_バラ在庫Dgv.Location = New System.Drawing.Point(793, 508)
        Me.設定在庫_バラ在庫Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫_バラ在庫Dgv.Name = "設定在庫_バラ在庫Dgv"
        Me.設定在庫_バラ在庫Dgv.RowHeadersWidth = 62
        Me.設定在庫_バラ在庫Dgv.RowTemplate.Height = 21
        Me.設定在庫_バラ在庫Dgv.Size = New System.Drawing.Size(733, 270)
        Me.設定在庫_バラ在庫Dgv.TabIndex = 4
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(790, 486)
        Me.Label369.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(125, 18)
        Me.Label369.TabIndex = 3
        Me.Label369.Text = "バラ出荷分在庫"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '設定在庫_ケース在庫Dgv
        '
        Me.設定在庫_ケース在庫Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.設定在庫_ケース在庫Dgv.Location = New System.Drawing.Point(793, 152)
        Me.設定在庫_ケース在庫Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫_ケース在庫Dgv.Name = "設定在庫_ケース在庫Dgv"
        Me.設定在庫_ケース在庫Dgv.RowHeadersWidth = 62
        Me.設定在庫_ケース在庫Dgv.RowTemplate.Height = 21
        Me.設定在庫_ケース在庫Dgv.Size = New System.Drawing.Size(733, 270)
        Me.設定在庫_ケース在庫Dgv.TabIndex = 4
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(790, 129)
        Me.Label368.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(141, 18)
        Me.Label368.TabIndex = 3
        Me.Label368.Text = "ケース出荷分在庫"
        '
        '設定在庫_全在庫Dgv
        '
        Me.設定在庫_全在庫Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.設定在庫_全在庫Dgv.Location = New System.Drawing.Point(12, 78)
        Me.設定在庫_全在庫Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫_全在庫Dgv.Name = "設定在庫_全在庫Dgv"
        Me.設定在庫_全在庫Dgv.RowHeadersWidth = 62
        Me.設定在庫_全在庫Dgv.RowTemplate.Height = 21
        Me.設定在庫_全在庫Dgv.Size = New System.Drawing.Size(733, 270)
        Me.設定在庫_全在庫Dgv.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 56)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(205, 18)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "全出荷分在庫(ケース+バラ)"
        '
        '作業Dgv1Tp
        '
        Me.作業Dgv1Tp.Controls.Add(Me.Label129)
        Me.作業Dgv1Tp.Controls.Add(Me.作業Dgv1)
        Me.作業Dgv1Tp.Location = New System.Drawing.Point(4, 28)
        Me.作業Dgv1Tp.Name = "作業Dgv1Tp"
        Me.作業Dgv1Tp.Size = New System.Drawing.Size(1599, 862)
        Me.作業Dgv1Tp.TabIndex = 3
        Me.作業Dgv1Tp.Text = "作業Dgv"
        Me.作業Dgv1Tp.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(32, 32)
        Me.Label129.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(73, 18)
        Me.Label129.TabIndex = 1
        Me.Label129.Text = "作業Dgv"
        '
        '作業Dgv1
        '
        Me.作業Dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv1.Location = New System.Drawing.Point(35, 52)
        Me.作業Dgv1.Name = "作業Dgv1"
        Me.作業Dgv1.RowHeadersWidth = 62
        Me.作業Dgv1.RowTemplate.Height = 27
        Me.作業Dgv1.Size = New System.Drawing.Size(1492, 350)
        Me.作業Dgv1.TabIndex = 0
        '
        '作業Pg_Tb
        '
        Me.作業Pg_Tb.BackColor = System.Drawing.Color.LightCoral
        Me.作業Pg_Tb.Location = New System.Drawing.Point(4, 22)
        Me.作業Pg_Tb.Name = "作業Pg_Tb"
        Me.作業Pg_Tb.Padding = New System.Windows.Forms.Padding(3)
        Me.作業Pg_Tb.Size = New System.Drawing.Size(883, 544)
        Me.作業Pg_Tb.TabIndex = 1
        Me.作業Pg_Tb.Text = "作業Pg"
        '
        '作業Dgv
        '
        Me.作業Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv.Location = New System.Drawing.Point(35, 34)
        Me.作業Dgv.Name = "作業Dgv"
        Me.作業Dgv.RowHeadersWidth = 62
        Me.作業Dgv.RowTemplate.Height = 21
        Me.作業Dgv.Size = New System.Drawing.Size(810, 502)
        Me.作業Dgv.TabIndex = 2
        '
        '作業Pgテーブル名Label
        '
        Me.作業Pgテーブル名Label.AutoSize = True
        Me.作業Pgテーブル名Label.Location = New System.Drawing.Point(35, 16)
        Me.作業Pgテーブル名Label.Name = "作業Pgテーブル名Label"
        Me.作業Pgテーブル名Label.Size = New System.Drawing.Size(92, 12)
        Me.作業Pgテーブル名Label.TabIndex = 3
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(724, 19)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(121, 12)
        Me.Label76.TabIndex = 4
        '
        'Data確認Pg
        '
        Me.Data確認Pg.Location = New System.Drawing.Point(4, 22)
        Me.Data確認Pg.Name = "Data確認Pg"
        Me.Data確認Pg.Padding = New System.Windows.Forms.Padding(3)
        Me.Data確認Pg.Size = New System.Drawing.Size(883, 544)
        Me.Data確認Pg.TabIndex = 0
        Me.Data確認Pg.Text = "Data確認"
        Me.Data確認Pg.UseVisualStyleBackColor = True
        '
        'Accessデータ選択Gb
        '
        Me.Accessデータ選択Gb.BackColor = System.Drawing.Color.Aquamarine
        Me.Accessデータ選択Gb.Location = New System.Drawing.Point(25, 51)
        Me.Accessデータ選択Gb.Name = "Accessデータ選択Gb"
        Me.Accessデータ選択Gb.Size = New System.Drawing.Size(811, 390)
        Me.Accessデータ選択Gb.TabIndex = 20
        Me.Accessデータ選択Gb.TabStop = False
        '
        'T000_顧客供与出荷データRb
        '
        Me.T000_顧客供与出荷データRb.AutoSize = True
        Me.T000_顧客供与出荷データRb.Location = New System.Drawing.Point(30, 33)
        Me.T000_顧客供与出荷データRb.Name = "T000_顧客供与出荷データRb"
        Me.T000_顧客供与出荷データRb.Size = New System.Drawing.Size(152, 16)
        Me.T000_顧客供与出荷データRb.TabIndex = 0
        Me.T000_顧客供与出荷データRb.TabStop = True
        Me.T000_顧客供与出荷データRb.Text = "T000_顧客供与出荷データ"
        Me.T000_顧客供与出荷データRb.UseVisualStyleBackColor = True
        '
        'T001_出荷データRb
        '
        Me.T001_出荷データRb.AutoSize = True
        Me.T001_出荷データRb.Location = New System.Drawing.Point(30, 56)
        Me.T001_出荷データRb.Name = "T001_出荷データRb"
        Me.T001_出荷データRb.Size = New System.Drawing.Size(104, 16)
        Me.T001_出荷データRb.TabIndex = 1
        Me.T001_出荷データRb.TabStop = True
        Me.T001_出荷データRb.Text = "T001_出荷データ"
        Me.T001_出荷データRb.UseVisualStyleBackColor = True
        '
        'T612_全出荷日別集計Rb
        '
        Me.T612_全出荷日別集計Rb.AutoSize = True
        Me.T612_全出荷日別集計Rb.Location = New System.Drawing.Point(30, 79)
        Me.T612_全出荷日別集計Rb.Name = "T612_全出荷日別集計Rb"
        Me.T612_全出荷日別集計Rb.Size = New System.Drawing.Size(136, 16)
        Me.T612_全出荷日別集計Rb.TabIndex = 2
        Me.T612_全出荷日別集計Rb.TabStop = True
        Me.T612_全出荷日別集計Rb.Text = "T612_全出荷日別集計"
        Me.T612_全出荷日別集計Rb.UseVisualStyleBackColor = True
        '
        'T225_出荷作業別集計ケースRb
        '
        Me.T225_出荷作業別集計ケースRb.AutoSize = True
        Me.T225_出荷作業別集計ケースRb.Location = New System.Drawing.Point(201, 33)
        Me.T225_出荷作業別集計ケースRb.Name = "T225_出荷作業別集計ケースRb"
        Me.T225_出荷作業別集計ケースRb.Size = New System.Drawing.Size(164, 16)
        Me.T225_出荷作業別集計ケースRb.TabIndex = 3
        Me.T225_出荷作業別集計ケースRb.TabStop = True
        Me.T225_出荷作業別集計ケースRb.Text = "T225_出荷作業別集計ケース"
        Me.T225_出荷作業別集計ケースRb.UseVisualStyleBackColor = True
        '
        'T250_全データ作業区分別アイテム数3Rb
        '
        Me.T250_全データ作業区分別アイテム数3Rb.AutoSize = True
        Me.T250_全データ作業区分別アイテム数3Rb.Location = New System.Drawing.Point(407, 33)
        Me.T250_全データ作業区分別アイテム数3Rb.Name = "T250_全データ作業区分別アイテム数3Rb"
        Me.T250_全データ作業区分別アイテム数3Rb.Size = New System.Drawing.Size(207, 16)
        Me.T250_全データ作業区分別アイテム数3Rb.TabIndex = 3
        Me.T250_全データ作業区分別アイテム数3Rb.TabStop = True
        Me.T250_全データ作業区分別アイテム数3Rb.Text = "T250_全データ作業区分別アイテム数3"
        Me.T250_全データ作業区分別アイテム数3Rb.UseVisualStyleBackColor = True
        '
        'T225_出荷作業別集計バラRb
        '
        Me.T225_出荷作業別集計バラRb.AutoSize = True
        Me.T225_出荷作業別集計バラRb.Location = New System.Drawing.Point(201, 56)
        Me.T225_出荷作業別集計バラRb.Name = "T225_出荷作業別集計バラRb"
        Me.T225_出荷作業別集計バラRb.Size = New System.Drawing.Size(154, 16)
        Me.T225_出荷作業別集計バラRb.TabIndex = 4
        Me.T225_出荷作業別集計バラRb.TabStop = True
        Me.T225_出荷作業別集計バラRb.Text = "T225_出荷作業別集計バラ"
        Me.T225_出荷作業別集計バラRb.UseVisualStyleBackColor = True
        '
        'T300_PL換算E_ランク集計3Rb
        '
        Me.T300_PL換算E_ランク集計3Rb.AutoSize = True
        Me.T300_PL換算E_ランク集計3Rb.Location = New System.Drawing.Point(30, 136)
        Me.T300_PL換算E_ランク集計3Rb.Name = "T300_PL換算E_ランク集計3Rb"
        Me.T300_PL換算E_ランク集計3Rb.Size = New System.Drawing.Size(155, 16)
        Me.T300_PL換算E_ランク集計3Rb.TabIndex = 5
        Me.T300_PL換算E_ランク集計3Rb.TabStop = True
        Me.T300_PL換算E_ランク集計3Rb.Text = "T300_PL換算E_ランク集計3"
        Me.T300_PL換算E_ランク集計3Rb.UseVisualStyleBackColor = True
        '
        'T400_ケース出荷I_ランク集計3Rb
        '
        Me.T400_ケース出荷I_ランク集計3Rb.AutoSize = True
        Me.T400_ケース出荷I_ランク集計3Rb.Location = New System.Drawing.Point(265, 159)
        Me.T400_ケース出荷I_ランク集計3Rb.Name = "T400_ケース出荷I_ランク集計3Rb"
        Me.T400_ケース出荷I_ランク集計3Rb.Size = New System.Drawing.Size(166, 16)
        Me.T400_ケース出荷I_ランク集計3Rb.TabIndex = 5
        Me.T400_ケース出荷I_ランク集計3Rb.TabStop = True
        Me.T400_ケース出荷I_ランク集計3Rb.Text = "T400_ケース出荷I_ランク集計3"
        Me.T400_ケース出荷I_ランク集計3Rb.UseVisualStyleBackColor = True
        '
        'T500_バラ単位出荷E_ランク集計3Rb
        '
        Me.T500_バラ単位出荷E_ランク集計3Rb.AutoSize = True
        Me.T500_バラ単位出荷E_ランク集計3Rb.Location = New System.Drawing.Point(536, 135)
        Me.T500_バラ単位出荷E_ランク集計3Rb.Name = "T500_バラ単位出荷E_ランク集計3Rb"
        Me.T500_バラ単位出荷E_ランク集計3Rb.Size = New System.Drawing.Size(184, 16)
        Me.T500_バラ単位出荷E_ランク集計3Rb.TabIndex = 5
        Me.T500_バラ単位出荷E_ランク集計3Rb.TabStop = True
        Me.T500_バラ単位出荷E_ランク集計3Rb.Text = "T500_バラ単位出荷E_ランク集計3"
        Me.T500_バラ単位出荷E_ランク集計3Rb.UseVisualStyleBackColor = True
        '
        'T710_日別ケースバラデータIQRb
        '
        Me.T710_日別ケースバラデータIQRb.AutoSize = True
        Me.T710_日別ケースバラデータIQRb.Location = New System.Drawing.Point(30, 158)
        Me.T710_日別ケースバラデータIQRb.Name = "T710_日別ケースバラデータIQRb"
        Me.T710_日別ケースバラデータIQRb.Size = New System.Drawing.Size(161, 16)
        Me.T710_日別ケースバラデータIQRb.TabIndex = 6
        Me.T710_日別ケースバラデータIQRb.TabStop = True
        Me.T710_日別ケースバラデータIQRb.Text = "T710_日別ケースバラデータIQ"
        Me.T710_日別ケースバラデータIQRb.UseVisualStyleBackColor = True
        '
        'T400_ケース出荷E_ランク集計3Rｂ
        '
        Me.T400_ケース出荷E_ランク集計3Rｂ.AutoSize = True
        Me.T400_ケース出荷E_ランク集計3Rｂ.Location = New System.Drawing.Point(265, 136)
        Me.T400_ケース出荷E_ランク集計3Rｂ.Name = "T400_ケース出荷E_ランク集計3Rｂ"
        Me.T400_ケース出荷E_ランク集計3Rｂ.Size = New System.Drawing.Size(170, 16)
        Me.T400_ケース出荷E_ランク集計3Rｂ.TabIndex = 6
        Me.T400_ケース出荷E_ランク集計3Rｂ.TabStop = True
        Me.T400_ケース出荷E_ランク集計3Rｂ.Text = "T400_ケース出荷E_ランク集計3"
        Me.T400_ケース出荷E_ランク集計3Rｂ.UseVisualStyleBackColor = True
        '
        'T500_バラ単位出荷I_ランク集計3Rb
        '
        Me.T500_バラ単位出荷I_ランク集計3Rb.AutoSize = True
        Me.T500_バラ単位出荷I_ランク集計3Rb.Location = New System.Drawing.Point(536, 158)
        Me.T500_バラ単位出荷I_ランク集計3Rb.Name = "T500_バラ単位出荷I_ランク集計3Rb"
        Me.T500_バラ単位出荷I_ランク集計3Rb.Size = New System.Drawing.Size(180, 16)
        Me.T500_バラ単位出荷I_ランク集計3Rb.TabIndex = 6
        Me.T500_バラ単位出荷I_ランク集計3Rb.TabStop = True
        Me.T500_バラ単位出荷I_ランク集計3Rb.Text = "T500_バラ単位出荷I_ランク集計3"
        Me.T500_バラ単位出荷I_ランク集計3Rb.UseVisualStyleBackColor = True
        '
        'T315_出荷作業PL換算Pic回数Rb
        '
        Me.T315_出荷作業PL換算Pic回数Rb.AutoSize = True
        Me.T315_出荷作業PL換算Pic回数Rb.Location = New System.Drawing.Point(30, 181)
        Me.T315_出荷作業PL換算Pic回数Rb.Name = "T315_出荷作業PL換算Pic回数Rb"
        Me.T315_出荷作業PL換算Pic回数Rb.Size = New System.Drawing.Size(177, 16)
        Me.T315_出荷作業PL換算Pic回数Rb.TabIndex = 7
        Me.T315_出荷作業PL換算Pic回数Rb.TabStop = True
        Me.T315_出荷作業PL換算Pic回数Rb.Text = "T315_出荷作業PL換算Pic回数"
        Me.T315_出荷作業PL換算Pic回数Rb.UseVisualStyleBackColor = True
        '
        'T415_ケース単位出荷Pic回数Rb
        '
        Me.T415_ケース単位出荷Pic回数Rb.AutoSize = True
        Me.T415_ケース単位出荷Pic回数Rb.Location = New System.Drawing.Point(265, 181)
        Me.T415_ケース単位出荷Pic回数Rb.Name = "T415_ケース単位出荷Pic回数Rb"
        Me.T415_ケース単位出荷Pic回数Rb.Size = New System.Drawing.Size(168, 16)
        Me.T415_ケース単位出荷Pic回数Rb.TabIndex = 7
        Me.T415_ケース単位出荷Pic回数Rb.TabStop = True
        Me.T415_ケース単位出荷Pic回数Rb.Text = "T415_ケース単位出荷Pic回数"
        Me.T415_ケース単位出荷Pic回数Rb.UseVisualStyleBackColor = True
        '
        'T515_バラ単位出荷Pic回数Rb
        '
        Me.T515_バラ単位出荷Pic回数Rb.AutoSize = True
        Me.T515_バラ単位出荷Pic回数Rb.Location = New System.Drawing.Point(536, 181)
        Me.T515_バラ単位出荷Pic回数Rb.Name = "T515_バラ単位出荷Pic回数Rb"
        Me.T515_バラ単位出荷Pic回数Rb.Size = New System.Drawing.Size(158, 16)
        Me.T515_バラ単位出荷Pic回数Rb.TabIndex = 7
        Me.T515_バラ単位出荷Pic回数Rb.TabStop = True
        Me.T515_バラ単位出荷Pic回数Rb.Text = "T515_バラ単位出荷Pic回数"
        Me.T515_バラ単位出荷Pic回数Rb.UseVisualStyleBackColor = True
        '
        'T325_出荷作業PL換算バラ数Rb
        '
        Me.T325_出荷作業PL換算バラ数Rb.AutoSize = True
        Me.T325_出荷作業PL換算バラ数Rb.Location = New System.Drawing.Point(30, 204)
        Me.T325_出荷作業PL換算バラ数Rb.Name = "T325_出荷作業PL換算バラ数Rb"
        Me.T325_出荷作業PL換算バラ数Rb.Size = New System.Drawing.Size(167, 16)
        Me.T325_出荷作業PL換算バラ数Rb.TabIndex = 8
        Me.T325_出荷作業PL換算バラ数Rb.TabStop = True
        Me.T325_出荷作業PL換算バラ数Rb.Text = "T325_出荷作業PL換算バラ数"
        Me.T325_出荷作業PL換算バラ数Rb.UseVisualStyleBackColor = True
        '
        'T425_ケース単位出荷バラ換算Rb
        '
        Me.T425_ケース単位出荷バラ換算Rb.AutoSize = True
        Me.T425_ケース単位出荷バラ換算Rb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T425_ケース単位出荷バラ換算Rb.Location = New System.Drawing.Point(265, 204)
        Me.T425_ケース単位出荷バラ換算Rb.Name = "T425_ケース単位出荷バラ換算Rb"
        Me.T425_ケース単位出荷バラ換算Rb.Size = New System.Drawing.Size(170, 16)
        Me.T425_ケース単位出荷バラ換算Rb.TabIndex = 8
        Me.T425_ケース単位出荷バラ換算Rb.TabStop = True
        Me.T425_ケース単位出荷バラ換算Rb.Text = "T425_ケース単位出荷バラ換算"
        Me.T425_ケース単位出荷バラ換算Rb.UseVisualStyleBackColor = True
        '
        'T525_バラ単位出荷バラ数Rb
        '
        Me.T525_バラ単位出荷バラ数Rb.AutoSize = True
        Me.T525_バラ単位出荷バラ数Rb.Location = New System.Drawing.Point(536, 204)
        Me.T525_バラ単位出荷バラ数Rb.Name = "T525_バラ単位出荷バラ数Rb"
        Me.T525_バラ単位出荷バラ数Rb.Size = New System.Drawing.Size(148, 16)
        Me.T525_バラ単位出荷バラ数Rb.TabIndex = 8
        Me.T525_バラ単位出荷バラ数Rb.TabStop = True
        Me.T525_バラ単位出荷バラ数Rb.Text = "T525_バラ単位出荷バラ数"
        Me.T525_バラ単位出荷バラ数Rb.UseVisualStyleBackColor = True
        '
        'T335_出荷作業PL換算ケース数Rb
        '
        Me.T335_出荷作業PL換算ケース数Rb.AutoSize = True
        Me.T335_出荷作業PL換算ケース数Rb.Location = New System.Drawing.Point(30, 227)
        Me.T335_出荷作業PL換算ケース数Rb.Name = "T335_出荷作業PL換算ケース数Rb"
        Me.T335_出荷作業PL換算ケース数Rb.Size = New System.Drawing.Size(177, 16)
        Me.T335_出荷作業PL換算ケース数Rb.TabIndex = 9
        Me.T335_出荷作業PL換算ケース数Rb.TabStop = True
        Me.T335_出荷作業PL換算ケース数Rb.Text = "T335_出荷作業PL換算ケース数"
        Me.T335_出荷作業PL換算ケース数Rb.UseVisualStyleBackColor = True
        '
        'T435_ケース単位出荷ケース数Rb
        '
        Me.T435_ケース単位出荷ケース数Rb.AutoSize = True
        Me.T435_ケース単位出荷ケース数Rb.Location = New System.Drawing.Point(265, 227)
        Me.T435_ケース単位出荷ケース数Rb.Name = "T435_ケース単位出荷ケース数Rb"
        Me.T435_ケース単位出荷ケース数Rb.Size = New System.Drawing.Size(168, 16)
        Me.T435_ケース単位出荷ケース数Rb.TabIndex = 9
        Me.T435_ケース単位出荷ケース数Rb.TabStop = True
        Me.T435_ケース単位出荷ケース数Rb.Text = "T435_ケース単位出荷ケース数"
        Me.T435_ケース単位出荷ケース数Rb.UseVisualStyleBackColor = True
        '
        'T535_バラ単位出荷ケース換算Rb
        '
        Me.T535_バラ単位出荷ケース換算Rb.AutoSize = True
        Me.T535_バラ単位出荷ケース換算Rb.Location = New System.Drawing.Point(536, 227)
        Me.T535_バラ単位出荷ケース換算Rb.Name = "T535_バラ単位出荷ケース換算Rb"
        Me.T535_バラ単位出荷ケース換算Rb.Size = New System.Drawing.Size(170, 16)
        Me.T535_バラ単位出荷ケース換算Rb.TabIndex = 9
        Me.T535_バラ単位出荷ケース換算Rb.TabStop = True
        Me.T535_バラ単位出荷ケース換算Rb.Text = "T535_バラ単位出荷ケース換算"
        Me.T535_バラ単位出荷ケース換算Rb.UseVisualStyleBackColor = True
        '
        'T345_出荷作業PL換算PL数Rb
        '
        Me.T345_出荷作業PL換算PL数Rb.AutoSize = True
        Me.T345_出荷作業PL換算PL数Rb.Location = New System.Drawing.Point(30, 250)
        Me.T345_出荷作業PL換算PL数Rb.Name = "T345_出荷作業PL換算PL数Rb"
        Me.T345_出荷作業PL換算PL数Rb.Size = New System.Drawing.Size(162, 16)
        Me.T345_出荷作業PL換算PL数Rb.TabIndex = 10
        Me.T345_出荷作業PL換算PL数Rb.TabStop = True
        Me.T345_出荷作業PL換算PL数Rb.Text = "T345_出荷作業PL換算PL数"
        Me.T345_出荷作業PL換算PL数Rb.UseVisualStyleBackColor = True
        '
        'T700_PLI_ランクとケースIランクPLクロス集計2Rb
        '
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.AutoSize = True
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.Location = New System.Drawing.Point(265, 311)
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.Name = "T700_PLI_ランクとケースIランクPLクロス集計2Rb"
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.Size = New System.Drawing.Size(230, 16)
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.TabIndex = 10
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.TabStop = True
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.Text = "T700_PLI_ランクとケースIランクPLクロス集計2"
        Me.T700_PLI_ランクとケースIランクPLクロス集計2Rb.UseVisualStyleBackColor = True
        '
        'T750_PLI_ランクとバラIランクPLクロス集計2Rb
        '
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.AutoSize = True
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.Location = New System.Drawing.Point(536, 311)
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.Name = "T750_PLI_ランクとバラIランクPLクロス集計2Rb"
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.Size = New System.Drawing.Size(220, 16)
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.TabIndex = 10
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.TabStop = True
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.Text = "T750_PLI_ランクとバラIランクPLクロス集計2"
        Me.T750_PLI_ランクとバラIランクPLクロス集計2Rb.UseVisualStyleBackColor = True
        '
        'T445_ケース単位出荷PL換算Rb
        '
        Me.T445_ケース単位出荷PL換算Rb.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.T445_ケース単位出荷PL換算Rb.AutoSize = True
        Me.T445_ケース単位出荷PL換算Rb.Location = New System.Drawing.Point(265, 250)
        Me.T445_ケース単位出荷PL換算Rb.Name = "T445_ケース単位出荷PL換算Rb"
        Me.T445_ケース単位出荷PL換算Rb.Size = New System.Drawing.Size(165, 16)
        Me.T445_ケース単位出荷PL換算Rb.TabIndex = 10
        Me.T445_ケース単位出荷PL換算Rb.TabStop = True
        Me.T445_ケース単位出荷PL換算Rb.Text = "T445_ケース単位出荷PL換算"
        Me.T445_ケース単位出荷PL換算Rb.UseVisualStyleBackColor = True
        '
        'T545_バラ単位出荷PL換算Rb
        '
        Me.T545_バラ単位出荷PL換算Rb.AutoSize = True
        Me.T545_バラ単位出荷PL換算Rb.Location = New System.Drawing.Point(536, 250)
        Me.T545_バラ単位出荷PL換算Rb.Name = "T545_バラ単位出荷PL換算Rb"
        Me.T545_バラ単位出荷PL換算Rb.Size = New System.Drawing.Size(155, 16)
        Me.T545_バラ単位出荷PL換算Rb.TabIndex = 10
        Me.T545_バラ単位出荷PL換算Rb.TabStop = True
        Me.T545_バラ単位出荷PL換算Rb.Text = "T545_バラ単位出荷PL換算"
        Me.T545_バラ単位出荷PL換算Rb.UseVisualStyleBackColor = True
        '
        'T355_出荷作業PL換算容積Rb
        '
        Me.T355_出荷作業PL換算容積Rb.AutoSize = True
        Me.T355_出荷作業PL換算容積Rb.Location = New System.Drawing.Point(30, 270)
        Me.T355_出荷作業PL換算容積Rb.Name = "T355_出荷作業PL換算容積Rb"
        Me.T355_出荷作業PL換算容積Rb.Size = New System.Drawing.Size(161, 16)
        Me.T355_出荷作業PL換算容積Rb.TabIndex = 11
        Me.T355_出荷作業PL換算容積Rb.TabStop = True
        Me.T355_出荷作業PL換算容積Rb.Text = "T355_出荷作業PL換算容積"
        Me.T355_出荷作業PL換算容積Rb.UseVisualStyleBackColor = True
        '
        'T700_PLI_ランクとケースIランク容積クロス集計2Rb
        '
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.AutoSize = True
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.Location = New System.Drawing.Point(265, 331)
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.Name = "T700_PLI_ランクとケースIランク容積クロス集計2Rb"
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.Size = New System.Drawing.Size(241, 16)
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.TabIndex = 11
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.TabStop = True
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.Text = "T700_PLI_ランクとケースIランク容積クロス集計2"
        Me.T700_PLI_ランクとケースIランク容積クロス集計2Rb.UseVisualStyleBackColor = True
        '
        'T750_PLI_ランクとバラIランク容積クロス集計2Rb
        '
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.AutoSize = True
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.Location = New System.Drawing.Point(536, 331)
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.Name = "T750_PLI_ランクとバラIランク容積クロス集計2Rb"
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.Size = New System.Drawing.Size(231, 16)
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.TabIndex = 11
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.TabStop = True
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.Text = "T750_PLI_ランクとバラIランク容積クロス集計2"
        Me.T750_PLI_ランクとバラIランク容積クロス集計2Rb.UseVisualStyleBackColor = True
        '
        'T455_ケース単位出荷容積換算RB
        '
        Me.T455_ケース単位出荷容積換算RB.AutoSize = True
        Me.T455_ケース単位出荷容積換算RB.Location = New System.Drawing.Point(265, 270)
        Me.T455_ケース単位出荷容積換算RB.Name = "T455_ケース単位出荷容積換算RB"
        Me.T455_ケース単位出荷容積換算RB.Size = New System.Drawing.Size(176, 16)
        Me.T455_ケース単位出荷容積換算RB.TabIndex = 11
        Me.T455_ケース単位出荷容積換算RB.TabStop = True
        Me.T455_ケース単位出荷容積換算RB.Text = "T455_ケース単位出荷容積換算"
        Me.T455_ケース単位出荷容積換算RB.UseVisualStyleBackColor = True
        '
        'T555_バラ単位出荷容積換算Rb
        '
        Me.T555_バラ単位出荷容積換算Rb.AutoSize = True
        Me.T555_バラ単位出荷容積換算Rb.Location = New System.Drawing.Point(536, 270)
        Me.T555_バラ単位出荷容積換算Rb.Name = "T555_バラ単位出荷容積換算Rb"
        Me.T555_バラ単位出荷容積換算Rb.Size = New System.Drawing.Size(166, 16)
        Me.T555_バラ単位出荷容積換算Rb.TabIndex = 11
        Me.T555_バラ単位出荷容積換算Rb.TabStop = True
        Me.T555_バラ単位出荷容積換算Rb.Text = "T555_バラ単位出荷容積換算"
        Me.T555_バラ単位出荷容積換算Rb.UseVisualStyleBackColor = True
        '
        'T225_出荷作業別集計ケースバラRb
        '
        Me.T225_出荷作業別集計ケースバラRb.AutoSize = True
        Me.T225_出荷作業別集計ケースバラRb.Location = New System.Drawing.Point(201, 78)
        Me.T225_出荷作業別集計ケースバラRb.Name = "T225_出荷作業別集計ケースバラRb"
        Me.T225_出荷作業別集計ケースバラRb.Size = New System.Drawing.Size(182, 16)
        Me.T225_出荷作業別集計ケースバラRb.TabIndex = 12
        Me.T225_出荷作業別集計ケースバラRb.TabStop = True
        Me.T225_出荷作業別集計ケースバラRb.Text = "T225_出荷作業別集計ケースバラ"
        Me.T225_出荷作業別集計ケースバラRb.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(311, 362)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(344, 12)
        Me.Label99.TabIndex = 13
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(130, 12)
        Me.Label75.TabIndex = 21
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(619, 39)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(189, 12)
        Me.Label77.TabIndex = 22
        '
        '保管設備Noと設備名Dgv
        '
        Me.保管設備Noと設備名Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.保管設備Noと設備名Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.保管設備Noと設備名Dgv.Location = New System.Drawing.Point(3, 15)
        Me.保管設備Noと設備名Dgv.Name = "保管設備Noと設備名Dgv"
        Me.保管設備Noと設備名Dgv.RowHeadersWidth = 62
        Me.保管設備Noと設備名Dgv.RowTemplate.Height = 21
        Me.保管設備Noと設備名Dgv.Size = New System.Drawing.Size(411, 244)
        Me.保管設備Noと設備名Dgv.TabIndex = 0
        '
        '設備の割付_保管設備Dgv
        '
        Me.設備の割付_保管設備Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.設備の割付_保管設備Dgv.Location = New System.Drawing.Point(6, 18)
        Me.設備の割付_保管設備Dgv.Name = "設備の割付_保管設備Dgv"
        Me.設備の割付_保管設備Dgv.RowHeadersWidth = 62
        Me.設備の割付_保管設備Dgv.RowTemplate.Height = 21
        Me.設備の割付_保管設備Dgv.Size = New System.Drawing.Size(429, 129)
        Me.設備の割付_保管設備Dgv.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(16, 155)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(230, 12)
        Me.Label38.TabIndex = 1
        '
        '設備割付_出荷Rb
        '
        Me.設備割付_出荷Rb.AutoSize = True
        Me.設備割付_出荷Rb.Location = New System.Drawing.Point(72, 11)
        Me.設備割付_出荷Rb.Name = "設備割付_出荷Rb"
        Me.設備割付_出荷Rb.Size = New System.Drawing.Size(47, 16)
        Me.設備割付_出荷Rb.TabIndex = 0
        Me.設備割付_出荷Rb.Text = "出荷"
        Me.設備割付_出荷Rb.UseVisualStyleBackColor = True
        '
        '設備割付_在庫Rb
        '
        Me.設備割付_在庫Rb.AutoSize = True
        Me.設備割付_在庫Rb.Checked = True
        Me.設備割付_在庫Rb.Location = New System.Drawing.Point(14, 11)
        Me.設備割付_在庫Rb.Name = "設備割付_在庫Rb"
        Me.設備割付_在庫Rb.Size = New System.Drawing.Size(47, 16)
        Me.設備割付_在庫Rb.TabIndex = 1
        Me.設備割付_在庫Rb.TabStop = True
        Me.設備割付_在庫Rb.Text = "在庫"
        Me.設備割付_在庫Rb.UseVisualStyleBackColor = True
        '
        '設備割付_ピッキング回数Rb
        '
        Me.設備割付_ピッキング回数Rb.AutoSize = True
        Me.設備割付_ピッキング回数Rb.Location = New System.Drawing.Point(7, 18)
        Me.設備割付_ピッキング回数Rb.Name = "設備割付_ピッキング回数Rb"
        Me.設備割付_ピッキング回数Rb.Size = New System.Drawing.Size(91, 16)
        Me.設備割付_ピッキング回数Rb.TabIndex = 1
        Me.設備割付_ピッキング回数Rb.Text = "ピッキング回数"
        Me.設備割付_ピッキング回数Rb.UseVisualStyleBackColor = True
        '
        '設備割付_バラ換算数Rb
        '
        Me.設備割付_バラ換算数Rb.AutoSize = True
        Me.設備割付_バラ換算数Rb.Location = New System.Drawing.Point(100, 18)
        Me.設備割付_バラ換算数Rb.Name = "設備割付_バラ換算数Rb"
        Me.設備割付_バラ換算数Rb.Size = New System.Drawing.Size(77, 16)
        Me.設備割付_バラ換算数Rb.TabIndex = 1
        Me.設備割付_バラ換算数Rb.Text = "バラ換算数"
        Me.設備割付_バラ換算数Rb.UseVisualStyleBackColor = True
        '
        '全物量マトリクス集計Dgv
        '
        Me.全物量マトリクス集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.全物量マトリクス集計Dgv.Location = New System.Drawing.Point(18, 40)
        Me.全物量マトリクス集計Dgv.Name = "全物量マトリクス集計Dgv"
        Me.全物量マトリクス集計Dgv.RowHeadersWidth = 62
        Me.全物量マトリクス集計Dgv.RowTemplate.Height = 21
        Me.全物量マトリクス集計Dgv.Size = New System.Drawing.Size(422, 150)
        Me.全物量マトリクス集計Dgv.TabIndex = 0
        '
        '設備割付_ケース数Rb
        '
        Me.設備割付_ケース数Rb.AutoSize = True
        Me.設備割付_ケース数Rb.Location = New System.Drawing.Point(192, 18)
        Me.設備割付_ケース数Rb.Name = "設備割付_ケース数Rb"
        Me.設備割付_ケース数Rb.Size = New System.Drawing.Size(63, 16)
        Me.設備割付_ケース数Rb.TabIndex = 1
        Me.設備割付_ケース数Rb.Text = "ケース数"
        Me.設備割付_ケース数Rb.UseVisualStyleBackColor = True
        '
        '設備割付_PL換算数Rb
        '
        Me.設備割付_PL換算数Rb.AutoSize = True
        Me.設備割付_PL換算数Rb.Checked = True
        Me.設備割付_PL換算数Rb.Location = New System.Drawing.Point(272, 18)
        Me.設備割付_PL換算数Rb.Name = "設備割付_PL換算数Rb"
        Me.設備割付_PL換算数Rb.Size = New System.Drawing.Size(72, 16)
        Me.設備割付_PL換算数Rb.TabIndex = 1
        Me.設備割付_PL換算数Rb.TabStop = True
        Me.設備割付_PL換算数Rb.Text = "PL換算数"
        Me.設備割付_PL換算数Rb.UseVisualStyleBackColor = True
        '
        '設備割付_容積換算数Rb
        '
        Me.設備割付_容積換算数Rb.AutoSize = True
        Me.設備割付_容積換算数Rb.Location = New System.Drawing.Point(346, 18)
        Me.設備割付_容積換算数Rb.Name = "設備割付_容積換算数Rb"
        Me.設備割付_容積換算数Rb.Size = New System.Drawing.Size(83, 16)
        Me.設備割付_容積換算数Rb.TabIndex = 2
        Me.設備割付_容積換算数Rb.Text = "容積換算数"
        Me.設備割付_容積換算数Rb.UseVisualStyleBackColor = True
        '
        '設備割付_1日の物量Rb
        '
        Me.設備割付_1日の物量Rb.AutoSize = True
        Me.設備割付_1日の物量Rb.Checked = True
        Me.設備割付_1日の物量Rb.Location = New System.Drawing.Point(16, 11)
        Me.設備割付_1日の物量Rb.Name = "設備割付_1日の物量Rb"
        Me.設備割付_1日の物量Rb.Size = New System.Drawing.Size(75, 16)
        Me.設備割付_1日の物量Rb.TabIndex = 0
        Me.設備割付_1日の物量Rb.TabStop = True
        Me.設備割付_1日の物量Rb.Text = "1日の物量"
        Me.設備割付_1日の物量Rb.UseVisualStyleBackColor = True
        '
        '設備割付_平均Rb
        '
        Me.設備割付_平均Rb.AutoSize = True
        Me.設備割付_平均Rb.Location = New System.Drawing.Point(95, 11)
        Me.設備割付_平均Rb.Name = "設備割付_平均Rb"
        Me.設備割付_平均Rb.Size = New System.Drawing.Size(83, 16)
        Me.設備割付_平均Rb.TabIndex = 0
        Me.設備割付_平均Rb.Text = "平均（時間）"
        Me.設備割付_平均Rb.UseVisualStyleBackColor = True
        '
        '設備割付_ピーク時Rb
        '
        Me.設備割付_ピーク時Rb.AutoSize = True
        Me.設備割付_ピーク時Rb.Location = New System.Drawing.Point(186, 11)
        Me.設備割付_ピーク時Rb.Name = "設備割付_ピーク時Rb"
        Me.設備割付_ピーク時Rb.Size = New System.Drawing.Size(98, 16)
        Me.設備割付_ピーク時Rb.TabIndex = 0
        Me.設備割付_ピーク時Rb.Text = "ピーク時（時間）"
        Me.設備割付_ピーク時Rb.UseVisualStyleBackColor = True
        '
        'PL仕様L
        '
        Me.PL仕様L.AutoSize = True
        Me.PL仕様L.Location = New System.Drawing.Point(229, 69)
        Me.PL仕様L.Name = "PL仕様L"
        Me.PL仕様L.Size = New System.Drawing.Size(0, 12)
        Me.PL仕様L.TabIndex = 1
        '
        '設備の割付_設備イメージ表示しないRb
        '
        Me.設備の割付_設備イメージ表示しないRb.AutoSize = True
        Me.設備の割付_設備イメージ表示しないRb.Location = New System.Drawing.Point(7, 13)
        Me.設備の割付_設備イメージ表示しないRb.Name = "設備の割付_設備イメージ表示しないRb"
        Me.設備の割付_設備イメージ表示しないRb.Size = New System.Drawing.Size(76, 16)
        Me.設備の割付_設備イメージ表示しないRb.TabIndex = 0
        Me.設備の割付_設備イメージ表示しないRb.TabStop = True
        Me.設備の割付_設備イメージ表示しないRb.Text = "表示しない"
        Me.設備の割付_設備イメージ表示しないRb.UseVisualStyleBackColor = True
        '
        '荷姿_表示Rｂ
        '
        Me.荷姿_表示Rｂ.AutoSize = True
        Me.荷姿_表示Rｂ.Location = New System.Drawing.Point(89, 13)
        Me.荷姿_表示Rｂ.Name = "荷姿_表示Rｂ"
        Me.荷姿_表示Rｂ.Size = New System.Drawing.Size(47, 16)
        Me.荷姿_表示Rｂ.TabIndex = 0
        Me.荷姿_表示Rｂ.TabStop = True
        Me.荷姿_表示Rｂ.Text = "荷姿"
        Me.荷姿_表示Rｂ.UseVisualStyleBackColor = True
        '
        '設備の割付_設備イメージRb
        '
        Me.設備の割付_設備イメージRb.AutoSize = True
        Me.設備の割付_設備イメージRb.Location = New System.Drawing.Point(145, 13)
        Me.設備の割付_設備イメージRb.Name = "設備の割付_設備イメージRb"
        Me.設備の割付_設備イメージRb.Size = New System.Drawing.Size(84, 16)
        Me.設備の割付_設備イメージRb.TabIndex = 0
        Me.設備の割付_設備イメージRb.TabStop = True
        Me.設備の割付_設備イメージRb.Text = "設備イメージ"
        Me.設備の割付_設備イメージRb.UseVisualStyleBackColor = True
        '
        '設備の割付_面積計算基準Rb
        '
        Me.設備の割付_面積計算基準Rb.AutoSize = True
        Me.設備の割付_面積計算基準Rb.Location = New System.Drawing.Point(235, 13)
        Me.設備の割付_面積計算基準Rb.Name = "設備の割付_面積計算基準Rb"
        Me.設備の割付_面積計算基準Rb.Size = New System.Drawing.Size(95, 16)
        Me.設備の割付_面積計算基準Rb.TabIndex = 0
        Me.設備の割付_面積計算基準Rb.TabStop = True
        Me.設備の割付_面積計算基準Rb.Text = "面積計算基準"
        Me.設備の割付_面積計算基準Rb.UseVisualStyleBackColor = True
        '
        'バラ単位出荷Tbp
        '
        Me.バラ単位出荷Tbp.BackColor = System.Drawing.Color.LightGreen
        Me.バラ単位出荷Tbp.Location = New System.Drawing.Point(4, 22)
        Me.バラ単位出荷Tbp.Name = "バラ単位出荷Tbp"
        Me.バラ単位出荷Tbp.Padding = New System.Windows.Forms.Padding(3)
        Me.バラ単位出荷Tbp.Size = New System.Drawing.Size(893, 564)
        Me.バラ単位出荷Tbp.TabIndex = 1
        Me.バラ単位出荷Tbp.Text = "バラ単位出荷"
        '
        'バラ単位出荷__開始Bt
        '
        Me.バラ単位出荷__開始Bt.Location = New System.Drawing.Point(14, 285)
        Me.バラ単位出荷__開始Bt.Name = "バラ単位出荷__開始Bt"
        Me.バラ単位出荷__開始Bt.Size = New System.Drawing.Size(116, 23)
        Me.バラ単位出荷__開始Bt.TabIndex = 18
        Me.バラ単位出荷__開始Bt.Text = "設備割付開始"
        Me.バラ単位出荷__開始Bt.UseVisualStyleBackColor = True
        '
        'バラ単位出荷__作成者の割付保存B
        '
        Me.バラ単位出荷__作成者の割付保存B.Location = New System.Drawing.Point(146, 314)
        Me.バラ単位出荷__作成者の割付保存B.Name = "バラ単位出荷__作成者の割付保存B"
        Me.バラ単位出荷__作成者の割付保存B.Size = New System.Drawing.Size(138, 21)
        Me.バラ単位出荷__作成者の割付保存B.TabIndex = 19
        Me.バラ単位出荷__作成者の割付保存B.Text = "作成者の割付保存"
        Me.バラ単位出荷__作成者の割付保存B.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Location = New System.Drawing.Point(6, 76)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(433, 203)
        Me.GroupBox29.TabIndex = 12
        Me.GroupBox29.TabStop = False
        '
        'バラ単位出荷_マトリクス集計Dgv
        '
        Me.バラ単位出荷_マトリクス集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ単位出荷_マトリクス集計Dgv.Location = New System.Drawing.Point(6, 40)
        Me.バラ単位出荷_マトリクス集計Dgv.Name = "バラ単位出荷_マトリクス集計Dgv"
        Me.バラ単位出荷_マトリクス集計Dgv.RowHeadersWidth = 62
        Me.バラ単位出荷_マトリクス集計Dgv.RowTemplate.Height = 21
        Me.バラ単位出荷_マトリクス集計Dgv.Size = New System.Drawing.Size(421, 150)
        Me.バラ単位出荷_マトリクス集計Dgv.TabIndex = 0
        '
        'バラ単位出荷_ピッキング回数Rb
        '
        Me.バラ単位出荷_ピッキング回数Rb.AutoSize = True
        Me.バラ単位出荷_ピッキング回数Rb.Checked = True
        Me.バラ単位出荷_ピッキング回数Rb.Location = New System.Drawing.Point(8, 17)
        Me.バラ単位出荷_ピッキング回数Rb.Name = "バラ単位出荷_ピッキング回数Rb"
        Me.バラ単位出荷_ピッキング回数Rb.Size = New System.Drawing.Size(91, 16)
        Me.バラ単位出荷_ピッキング回数Rb.TabIndex = 6
        Me.バラ単位出荷_ピッキング回数Rb.TabStop = True
        Me.バラ単位出荷_ピッキング回数Rb.Text = "ピッキング回数"
        Me.バラ単位出荷_ピッキング回数Rb.UseVisualStyleBackColor = True
        '
        'バラ単位出荷_バラ数Rb
        '
        Me.バラ単位出荷_バラ数Rb.AutoSize = True
        Me.バラ単位出荷_バラ数Rb.Location = New System.Drawing.Point(111, 17)
        Me.バラ単位出荷_バラ数Rb.Name = "バラ単位出荷_バラ数Rb"
        Me.バラ単位出荷_バラ数Rb.Size = New System.Drawing.Size(53, 16)
        Me.バラ単位出荷_バラ数Rb.TabIndex = 5
        Me.バラ単位出荷_バラ数Rb.Text = "バラ数"
        Me.バラ単位出荷_バラ数Rb.UseVisualStyleBackColor = True
        '
        'バラ単位出荷_ケース換算数Rb
        '
        Me.バラ単位出荷_ケース換算数Rb.AutoSize = True
        Me.バラ単位出荷_ケース換算数Rb.Location = New System.Drawing.Point(172, 17)
        Me.バラ単位出荷_ケース換算数Rb.Name = "バラ単位出荷_ケース換算数Rb"
        Me.バラ単位出荷_ケース換算数Rb.Size = New System.Drawing.Size(87, 16)
        Me.バラ単位出荷_ケース換算数Rb.TabIndex = 4
        Me.バラ単位出荷_ケース換算数Rb.TabStop = True
        Me.バラ単位出荷_ケース換算数Rb.Text = "ケース換算数"
        Me.バラ単位出荷_ケース換算数Rb.UseVisualStyleBackColor = True
        '
        'バラ単位出荷_PL換算数Rb
        '
        Me.バラ単位出荷_PL換算数Rb.AutoSize = True
        Me.バラ単位出荷_PL換算数Rb.Location = New System.Drawing.Point(273, 17)
        Me.バラ単位出荷_PL換算数Rb.Name = "バラ単位出荷_PL換算数Rb"
        Me.バラ単位出荷_PL換算数Rb.Size = New System.Drawing.Size(72, 16)
        Me.バラ単位出荷_PL換算数Rb.TabIndex = 3
        Me.バラ単位出荷_PL換算数Rb.TabStop = True
        Me.バラ単位出荷_PL換算数Rb.Text = "PL換算数"
        Me.バラ単位出荷_PL換算数Rb.UseVisualStyleBackColor = True
        '
        'バラ単位出荷_容積換算数Rb
        '
        Me.バラ単位出荷_容積換算数Rb.AutoSize = True
        Me.バラ単位出荷_容積換算数Rb.Location = New System.Drawing.Point(347, 17)
        Me.バラ単位出荷_容積換算数Rb.Name = "バラ単位出荷_容積換算数Rb"
        Me.バラ単位出荷_容積換算数Rb.Size = New System.Drawing.Size(83, 16)
        Me.バラ単位出荷_容積換算数Rb.TabIndex = 7
    End Sub

End Class
