Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(配送センター規模計算_改5From))
        Me.TextBox13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(212, 56)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(77, 25)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 100)
        Me.Label66.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(123, 18)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "ケース出荷比率"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(5, 66)
        Me.Label67.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(114, 18)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Pic回数(行数)"
        '
        '補足データ_2gb
        '
        Me.補足データ_2gb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.補足データ_2gb.Controls.Add(Me.Label32)
        Me.補足データ_2gb.Controls.Add(Me.Label12)
        Me.補足データ_2gb.Controls.Add(Me.PL荷姿Htb)
        Me.補足データ_2gb.Controls.Add(Me.在庫アイテム数tb)
        Me.補足データ_2gb.Controls.Add(Me.ケース寸法Htb)
        Me.補足データ_2gb.Controls.Add(Me.ケース出荷比率tb)
        Me.補足データ_2gb.Controls.Add(Me.Label16)
        Me.補足データ_2gb.Controls.Add(Me.平均PL積載数tb)
        Me.補足データ_2gb.Controls.Add(Me.Label33)
        Me.補足データ_2gb.Controls.Add(Me.Pic当りケース数tb)
        Me.補足データ_2gb.Controls.Add(Me.Label34)
        Me.補足データ_2gb.Controls.Add(Me.ケース入数平均tb)
        Me.補足データ_2gb.Controls.Add(Me.Label17)
        Me.補足データ_2gb.Controls.Add(Me.平均ケース入数Label)
        Me.補足データ_2gb.Controls.Add(Me.Label18)
        Me.補足データ_2gb.Controls.Add(Me.Label20)
        Me.補足データ_2gb.Controls.Add(Me.PL荷姿Dtb)
        Me.補足データ_2gb.Controls.Add(Me.ケース寸法Dtb)
        Me.補足データ_2gb.Controls.Add(Me.Label23)
        Me.補足データ_2gb.Controls.Add(Me.Label26)
        Me.補足データ_2gb.Controls.Add(Me.PL荷姿Wtb)
        Me.補足データ_2gb.Controls.Add(Me.Label28)
        Me.補足データ_2gb.Controls.Add(Me.ケース寸法Wtb)
        Me.補足データ_2gb.Controls.Add(Me.Label30)
        Me.補足データ_2gb.Controls.Add(Me.Label31)
        Me.補足データ_2gb.Location = New System.Drawing.Point(385, 40)
        Me.補足データ_2gb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.補足データ_2gb.Name = "補足データ_2gb"
        Me.補足データ_2gb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.補足データ_2gb.Size = New System.Drawing.Size(687, 306)
        Me.補足データ_2gb.TabIndex = 22
        Me.補足データ_2gb.TabStop = False
        Me.補足データ_2gb.Text = "補足データ_2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(325, 160)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 18)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "%"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 108)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(193, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "平均パレット積載ケース数"
        '
        'PL荷姿Htb
        '
        Me.PL荷姿Htb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL荷姿Htb.Location = New System.Drawing.Point(362, 68)
        Me.PL荷姿Htb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL荷姿Htb.Name = "PL荷姿Htb"
        Me.PL荷姿Htb.Size = New System.Drawing.Size(56, 25)
        Me.PL荷姿Htb.TabIndex = 1
        Me.PL荷姿Htb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '在庫アイテム数tb
        '
        Me.在庫アイテム数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.在庫アイテム数tb.Location = New System.Drawing.Point(245, 195)
        Me.在庫アイテム数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫アイテム数tb.Name = "在庫アイテム数tb"
        Me.在庫アイテム数tb.Size = New System.Drawing.Size(77, 25)
        Me.在庫アイテム数tb.TabIndex = 1
        Me.在庫アイテム数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース寸法Htb
        '
        Me.ケース寸法Htb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース寸法Htb.Location = New System.Drawing.Point(362, 30)
        Me.ケース寸法Htb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース寸法Htb.Name = "ケース寸法Htb"
        Me.ケース寸法Htb.Size = New System.Drawing.Size(56, 25)
        Me.ケース寸法Htb.TabIndex = 1
        Me.ケース寸法Htb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷比率tb
        '
        Me.ケース出荷比率tb.BackColor = System.Drawing.Color.Khaki
        Me.ケース出荷比率tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース出荷比率tb.Location = New System.Drawing.Point(245, 154)
        Me.ケース出荷比率tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース出荷比率tb.Name = "ケース出荷比率tb"
        Me.ケース出荷比率tb.Size = New System.Drawing.Size(77, 25)
        Me.ケース出荷比率tb.TabIndex = 1
        Me.ケース出荷比率tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 69)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 18)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "パレット荷姿外寸"
        '
        '平均PL積載数tb
        '
        Me.平均PL積載数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.平均PL積載数tb.Location = New System.Drawing.Point(262, 104)
        Me.平均PL積載数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.平均PL積載数tb.Name = "平均PL積載数tb"
        Me.平均PL積載数tb.Size = New System.Drawing.Size(52, 25)
        Me.平均PL積載数tb.TabIndex = 1
        Me.平均PL積載数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(43, 202)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 18)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "在庫アイテム数"
        '
        'Pic当りケース数tb
        '
        Me.Pic当りケース数tb.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Pic当りケース数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pic当りケース数tb.Location = New System.Drawing.Point(605, 104)
        Me.Pic当りケース数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Pic当りケース数tb.Name = "Pic当りケース数tb"
        Me.Pic当りケース数tb.Size = New System.Drawing.Size(52, 25)
        Me.Pic当りケース数tb.TabIndex = 1
        Me.Pic当りケース数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(43, 162)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 18)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "ケース出荷比率"
        '
        'ケース入数平均tb
        '
        Me.ケース入数平均tb.BackColor = System.Drawing.Color.LightSalmon
        Me.ケース入数平均tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース入数平均tb.Location = New System.Drawing.Point(605, 32)
        Me.ケース入数平均tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース入数平均tb.Name = "ケース入数平均tb"
        Me.ケース入数平均tb.Size = New System.Drawing.Size(52, 25)
        Me.ケース入数平均tb.TabIndex = 1
        Me.ケース入数平均tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(440, 108)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 18)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Pic当たりケース数"
        '
        '平均ケース入数Label
        '
        Me.平均ケース入数Label.AutoSize = True
        Me.平均ケース入数Label.Location = New System.Drawing.Point(463, 36)
        Me.平均ケース入数Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.平均ケース入数Label.Name = "平均ケース入数Label"
        Me.平均ケース入数Label.Size = New System.Drawing.Size(123, 18)
        Me.平均ケース入数Label.TabIndex = 0
        Me.平均ケース入数Label.Text = "平均ケース入数"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(423, 74)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 18)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "H"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(423, 36)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 18)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "H"
        '
        'PL荷姿Dtb
        '
        Me.PL荷姿Dtb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL荷姿Dtb.Location = New System.Drawing.Point(280, 66)
        Me.PL荷姿Dtb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL荷姿Dtb.Name = "PL荷姿Dtb"
        Me.PL荷姿Dtb.Size = New System.Drawing.Size(52, 25)
        Me.PL荷姿Dtb.TabIndex = 1
        Me.PL荷姿Dtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース寸法Dtb
        '
        Me.ケース寸法Dtb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース寸法Dtb.Location = New System.Drawing.Point(280, 28)
        Me.ケース寸法Dtb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース寸法Dtb.Name = "ケース寸法Dtb"
        Me.ケース寸法Dtb.Size = New System.Drawing.Size(52, 25)
        Me.ケース寸法Dtb.TabIndex = 1
        Me.ケース寸法Dtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(338, 72)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 18)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "D"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(338, 34)
        Me.Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 18)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "D"
        '
        'PL荷姿Wtb
        '
        Me.PL荷姿Wtb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL荷姿Wtb.Location = New System.Drawing.Point(187, 64)
        Me.PL荷姿Wtb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL荷姿Wtb.Name = "PL荷姿Wtb"
        Me.PL荷姿Wtb.Size = New System.Drawing.Size(59, 25)
        Me.PL荷姿Wtb.TabIndex = 1
        Me.PL荷姿Wtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(252, 70)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 18)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "W"
        '
        'ケース寸法Wtb
        '
        Me.ケース寸法Wtb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース寸法Wtb.Location = New System.Drawing.Point(187, 27)
        Me.ケース寸法Wtb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース寸法Wtb.Name = "ケース寸法Wtb"
        Me.ケース寸法Wtb.Size = New System.Drawing.Size(59, 25)
        Me.ケース寸法Wtb.TabIndex = 1
        Me.ケース寸法Wtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(252, 33)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 18)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "W"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 34)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 18)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "平均ケース寸法"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label370)
        Me.GroupBox13.Controls.Add(Me.ComboBox1)
        Me.GroupBox13.Controls.Add(Me.EIQgb)
        Me.GroupBox13.Controls.Add(Me.GroupBox26)
        Me.GroupBox13.Location = New System.Drawing.Point(37, 74)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(327, 812)
        Me.GroupBox13.TabIndex = 29
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "EIQ"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label370.Location = New System.Drawing.Point(62, 376)
        Me.Label370.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(62, 18)
        Me.Label370.TabIndex = 29
        Me.Label370.Text = "出荷日"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(140, 372)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(132, 26)
        Me.ComboBox1.TabIndex = 28
        '
        'EIQgb
        '
        Me.EIQgb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EIQgb.Controls.Add(Me.発送先数tb)
        Me.EIQgb.Controls.Add(Me.出荷バラ数tb)
        Me.EIQgb.Controls.Add(Me.発送先数Label)
        Me.EIQgb.Controls.Add(Me.出荷バラ数Label)
        Me.EIQgb.Controls.Add(Me.アイテム数Label)
        Me.EIQgb.Controls.Add(Me.アイテム数tb)
        Me.EIQgb.Location = New System.Drawing.Point(23, 40)
        Me.EIQgb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQgb.Name = "EIQgb"
        Me.EIQgb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQgb.Size = New System.Drawing.Size(292, 306)
        Me.EIQgb.TabIndex = 26
        Me.EIQgb.TabStop = False
        Me.EIQgb.Text = "全データEIQ"
        '
        '発送先数tb
        '
        Me.発送先数tb.BackColor = System.Drawing.Color.LightGreen
        Me.発送先数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発送先数tb.Location = New System.Drawing.Point(157, 27)
        Me.発送先数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.発送先数tb.Name = "発送先数tb"
        Me.発送先数tb.Size = New System.Drawing.Size(92, 25)
        Me.発送先数tb.TabIndex = 1
        Me.発送先数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷バラ数tb
        '
        Me.出荷バラ数tb.BackColor = System.Drawing.Color.Thistle
        Me.出荷バラ数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷バラ数tb.Location = New System.Drawing.Point(155, 100)
        Me.出荷バラ数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷バラ数tb.Name = "出荷バラ数tb"
        Me.出荷バラ数tb.Size = New System.Drawing.Size(94, 25)
        Me.出荷バラ数tb.TabIndex = 1
        Me.出荷バラ数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '発送先数Label
        '
        Me.発送先数Label.AutoSize = True
        Me.発送先数Label.Location = New System.Drawing.Point(37, 33)
        Me.発送先数Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.発送先数Label.Name = "発送先数Label"
        Me.発送先数Label.Size = New System.Drawing.Size(100, 18)
        Me.発送先数Label.TabIndex = 0
        Me.発送先数Label.Text = "発送先数(E)"
        '
        '出荷バラ数Label
        '
        Me.出荷バラ数Label.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.出荷バラ数Label.AutoSize = True
        Me.出荷バラ数Label.Location = New System.Drawing.Point(25, 106)
        Me.出荷バラ数Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷バラ数Label.Name = "出荷バラ数Label"
        Me.出荷バラ数Label.Size = New System.Drawing.Size(112, 18)
        Me.出荷バラ数Label.TabIndex = 0
        Me.出荷バラ数Label.Text = "出荷バラ数(Q)"
        '
        'アイテム数Label
        '
        Me.アイテム数Label.AutoSize = True
        Me.アイテム数Label.Location = New System.Drawing.Point(42, 69)
        Me.アイテム数Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.アイテム数Label.Name = "アイテム数Label"
        Me.アイテム数Label.Size = New System.Drawing.Size(96, 18)
        Me.アイテム数Label.TabIndex = 0
        Me.アイテム数Label.Text = "アイテム数(I)"
        '
        'アイテム数tb
        '
        Me.アイテム数tb.BackColor = System.Drawing.Color.LightPink
        Me.アイテム数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アイテム数tb.Location = New System.Drawing.Point(155, 63)
        Me.アイテム数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.アイテム数tb.Name = "アイテム数tb"
        Me.アイテム数tb.Size = New System.Drawing.Size(94, 25)
        Me.アイテム数tb.TabIndex = 1
        Me.アイテム数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox26.Controls.Add(Me.TextBox14)
        Me.GroupBox26.Controls.Add(Me.TextBox15)
        Me.GroupBox26.Controls.Add(Me.Label68)
        Me.GroupBox26.Controls.Add(Me.Label69)
        Me.GroupBox26.Controls.Add(Me.Label70)
        Me.GroupBox26.Controls.Add(Me.TextBox16)
        Me.GroupBox26.Location = New System.Drawing.Point(23, 411)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox26.Size = New System.Drawing.Size(292, 172)
        Me.GroupBox26.TabIndex = 27
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "出荷日EIQ"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.LightGreen
        Me.TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(157, 27)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(92, 25)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Thistle
        Me.TextBox15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(155, 100)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(94, 25)
        Me.TextBox15.TabIndex = 1
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(5, 30)
        Me.Label68.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 18)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "発送先数(E)"
        '
        'Label69
        '
        Me.Label69.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(7, 104)
        Me.Label69.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(112, 18)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "出荷バラ数(Q)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(5, 66)
        Me.Label70.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(96, 18)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "アイテム数(I)"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.LightPink
        Me.TextBox16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(155, 63)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(94, 25)
        Me.TextBox16.TabIndex = 1
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQデータ読込Bt
        '
        Me.EIQデータ読込Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQデータ読込Bt.Location = New System.Drawing.Point(1192, 28)
        Me.EIQデータ読込Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQデータ読込Bt.Name = "EIQデータ読込Bt"
        Me.EIQデータ読込Bt.Size = New System.Drawing.Size(242, 34)
        Me.EIQデータ読込Bt.TabIndex = 28
        Me.EIQデータ読込Bt.Text = "EIQデータ読込"
        Me.EIQデータ読込Bt.UseVisualStyleBackColor = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1517, 924)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'EIQグラフTp
        '
        Me.EIQグラフTp.Location = New System.Drawing.Point(4, 28)
        Me.EIQグラフTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQグラフTp.Name = "EIQグラフTp"
        Me.EIQグラフTp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQグラフTp.Size = New System.Drawing.Size(2395, 1086)
        Me.EIQグラフTp.TabIndex = 0
        Me.EIQグラフTp.Text = "EIQグラフ"
        Me.EIQグラフTp.UseVisualStyleBackColor = True
        '
        '在庫量の推定Tbp
        '
        Me.在庫量の推定Tbp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.在庫量の推定Tbp.Controls.Add(Me.TabControl3)
        Me.在庫量の推定Tbp.Controls.Add(Me.RichTextBox1)
        Me.在庫量の推定Tbp.Controls.Add(Me.在庫推定_ケースバラ区分L)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label207)
        Me.在庫量の推定Tbp.Controls.Add(Me.在庫量推定_出荷日Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.出荷日数Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label150)
        Me.在庫量の推定Tbp.Controls.Add(Me.アイテム増分比率Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.全在庫アイテム数Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.全出荷アイテム数Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.全在庫アイテム数設定Bt)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label6)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label7)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label8)
        Me.在庫量の推定Tbp.Controls.Add(Me.出荷無しアイテム数Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.GroupBox9)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label134)
        Me.在庫量の推定Tbp.Controls.Add(Me.在庫計算データ内容Tb)
        Me.在庫量の推定Tbp.Controls.Add(Me.出荷Iランク別集計Dgv)
        Me.在庫量の推定Tbp.Controls.Add(Me.GroupBox34)
        Me.在庫量の推定Tbp.Controls.Add(Me.GroupBox8)
        Me.在庫量の推定Tbp.Controls.Add(Me.在庫量計算Bt)
        Me.在庫量の推定Tbp.Controls.Add(Me.Label78)
        Me.在庫量の推定Tbp.Controls.Add(Me.在庫物量推定Dgv)
        Me.在庫量の推定Tbp.Location = New System.Drawing.Point(4, 28)
        Me.在庫量の推定Tbp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫量の推定Tbp.Name = "在庫量の推定Tbp"
        Me.在庫量の推定Tbp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫量の推定Tbp.Size = New System.Drawing.Size(2462, 1195)
        Me.在庫量の推定Tbp.TabIndex = 1
        Me.在庫量の推定Tbp.Text = "在庫量の推定"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        Me.TabControl3.Location = New System.Drawing.Point(1670, 171)
        Me.TabControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(763, 644)
        Me.TabControl3.TabIndex = 66
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.出荷数と在庫数及び入荷数の関係PB)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage1.Size = New System.Drawing.Size(755, 612)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "frozen在庫を取入れた説明"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '出荷数と在庫数及び入荷数の関係PB
        '
        Me.出荷数と在庫数及び入荷数の関係PB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷数と在庫数及び入荷数の関係PB.Image = CType(resources.GetObject("出荷数と在庫数及び入荷数の関係PB.Image"), System.Drawing.Image)
        Me.出荷数と在庫数及び入荷数の関係PB.Location = New System.Drawing.Point(5, 4)
        Me.出荷数と在庫数及び入荷数の関係PB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷数と在庫数及び入荷数の関係PB.Name = "出荷数と在庫数及び入荷数の関係PB"
        Me.出荷数と在庫数及び入荷数の関係PB.Size = New System.Drawing.Size(745, 604)
        Me.出荷数と在庫数及び入荷数の関係PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.出荷数と在庫数及び入荷数の関係PB.TabIndex = 65
        Me.出荷数と在庫数及び入荷数の関係PB.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label475)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage2.Size = New System.Drawing.Size(755, 612)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "通常の在庫説明"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(83, 570)
        Me.Label475.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(207, 18)
        Me.Label475.TabIndex = 1
        Me.Label475.Text = "frozen在庫＝０の在庫計算"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(745, 604)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(1002, 868)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(1429, 276)
        Me.RichTextBox1.TabIndex = 64
        Me.RichTextBox1.Text = "注：" & Global.Microsoft.VisualBasic.ChrW(10) & "      1.  PL換算はPL積載率100%として計算.保管PL 数はスペース計算参照" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
    "2. 出荷波動や納期及び納期遅れは安全在庫日数で調整ください" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "      3. 仕入や営業的要因による在庫増は安定運用在庫の比率で調整ください" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
    "保管ＰＬ荷姿1100Ｗ*1100Ｄ*1300H（PL高150）を想定"
        '
        '在庫推定_ケースバラ区分L
        '
        Me.在庫推定_ケースバラ区分L.AutoSize = True
        Me.在庫推定_ケースバラ区分L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.在庫推定_ケースバラ区分L.Location = New System.Drawing.Point(42, 472)
        Me.在庫推定_ケースバラ区分L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.在庫推定_ケースバラ区分L.Name = "在庫推定_ケースバラ区分L"
        Me.在庫推定_ケースバラ区分L.Size = New System.Drawing.Size(203, 18)
        Me.在庫推定_ケースバラ区分L.TabIndex = 63
        Me.在庫推定_ケースバラ区分L.Text = "在庫推定_ケースバラ区分"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(50, 171)
        Me.Label207.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(281, 18)
        Me.Label207.TabIndex = 62
        Me.Label207.Text = "出荷数量（在庫計算のベース数値）"
        '
        '在庫量推定_出荷日Tb
        '
        Me.在庫量推定_出荷日Tb.Location = New System.Drawing.Point(50, 64)
        Me.在庫量推定_出荷日Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫量推定_出荷日Tb.Name = "在庫量推定_出荷日Tb"
        Me.在庫量推定_出荷日Tb.Size = New System.Drawing.Size(131, 25)
        Me.在庫量推定_出荷日Tb.TabIndex = 61
        '
        '出荷日数Tb
        '
        Me.出荷日数Tb.Location = New System.Drawing.Point(853, 64)
        Me.出荷日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日数Tb.Name = "出荷日数Tb"
        Me.出荷日数Tb.ReadOnly = True
        Me.出荷日数Tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.出荷日数Tb.Size = New System.Drawing.Size(31, 25)
        Me.出荷日数Tb.TabIndex = 60
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(767, 69)
        Me.Label150.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(146, 18)
        Me.Label150.TabIndex = 59
        Me.Label150.Text = "出荷日数      日分"
        '
        'アイテム増分比率Tb
        '
        Me.アイテム増分比率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.アイテム増分比率Tb.Location = New System.Drawing.Point(1512, 66)
        Me.アイテム増分比率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.アイテム増分比率Tb.Name = "アイテム増分比率Tb"
        Me.アイテム増分比率Tb.Size = New System.Drawing.Size(46, 25)
        Me.アイテム増分比率Tb.TabIndex = 58
        Me.アイテム増分比率Tb.Text = "120"
        Me.アイテム増分比率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '全在庫アイテム数Tb
        '
        Me.全在庫アイテム数Tb.Location = New System.Drawing.Point(1578, 100)
        Me.全在庫アイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全在庫アイテム数Tb.Name = "全在庫アイテム数Tb"
        Me.全在庫アイテム数Tb.ReadOnly = True
        Me.全在庫アイテム数Tb.Size = New System.Drawing.Size(97, 25)
        Me.全在庫アイテム数Tb.TabIndex = 56
        Me.全在庫アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '全出荷アイテム数Tb
        '
        Me.全出荷アイテム数Tb.Location = New System.Drawing.Point(1333, 100)
        Me.全出荷アイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷アイテム数Tb.Name = "全出荷アイテム数Tb"
        Me.全出荷アイテム数Tb.ReadOnly = True
        Me.全出荷アイテム数Tb.Size = New System.Drawing.Size(97, 25)
        Me.全出荷アイテム数Tb.TabIndex = 57
        Me.全出荷アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '全在庫アイテム数設定Bt
        '
        Me.全在庫アイテム数設定Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.全在庫アイテム数設定Bt.Location = New System.Drawing.Point(1220, 26)
        Me.全在庫アイテム数設定Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全在庫アイテム数設定Bt.Name = "全在庫アイテム数設定Bt"
        Me.全在庫アイテム数設定Bt.Size = New System.Drawing.Size(373, 34)
        Me.全在庫アイテム数設定Bt.TabIndex = 55
        Me.全在庫アイテム数設定Bt.Text = "全在庫アイテム数設定"
        Me.全在庫アイテム数設定Bt.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1448, 105)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 18)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "在庫アイテム数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1202, 105)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 18)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "出荷アイテム数"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1203, 70)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(382, 18)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "全在庫アイテム数は出荷アイテム数の          %と推定"
        '
        '出荷無しアイテム数Tb
        '
        Me.出荷無しアイテム数Tb.Location = New System.Drawing.Point(1875, 100)
        Me.出荷無しアイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷無しアイテム数Tb.Name = "出荷無しアイテム数Tb"
        Me.出荷無しアイテム数Tb.ReadOnly = True
        Me.出荷無しアイテム数Tb.Size = New System.Drawing.Size(96, 25)
        Me.出荷無しアイテム数Tb.TabIndex = 47
        Me.出荷無しアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.設定在庫Rb)
        Me.GroupBox9.Controls.Add(Me.安定運用時在庫Rb)
        Me.GroupBox9.Controls.Add(Me.frozen在庫Rb)
        Me.GroupBox9.Controls.Add(Me.安全在庫Rb)
        Me.GroupBox9.Controls.Add(Me.最大在庫Rb)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label203)
        Me.GroupBox9.Controls.Add(Me.Label267)
        Me.GroupBox9.Controls.Add(Me.I_D_Frz在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_C_Frz在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_B_Frz在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A2_Frz在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A1_Frz在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.安定運用時在庫の倍率Tb)
        Me.GroupBox9.Controls.Add(Me.Label205)
        Me.GroupBox9.Controls.Add(Me.I_D設定在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_D安定運用時在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_C設定在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_C安定運用時在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_B設定在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_B安定運用時在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A2設定在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A2安定運用時在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A1設定在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A1安定運用時在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.安定運用時在庫の倍率L)
        Me.GroupBox9.Controls.Add(Me.I_D安全在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_C安全在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_D最大在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_B安全在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_C最大在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A2安全在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_B最大在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.I_A1安全在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.Label206)
        Me.GroupBox9.Controls.Add(Me.I_A2最大在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.Label204)
        Me.GroupBox9.Controls.Add(Me.Label130)
        Me.GroupBox9.Controls.Add(Me.I_A1最大在庫日数Tb)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Location = New System.Drawing.Point(1000, 225)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(638, 590)
        Me.GroupBox9.TabIndex = 45
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "在庫日数設定"
        '
        '設定在庫Rb
        '
        Me.設定在庫Rb.AutoSize = True
        Me.設定在庫Rb.Checked = True
        Me.設定在庫Rb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定在庫Rb.Location = New System.Drawing.Point(55, 518)
        Me.設定在庫Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.設定在庫Rb.Name = "設定在庫Rb"
        Me.設定在庫Rb.Size = New System.Drawing.Size(146, 24)
        Me.設定在庫Rb.TabIndex = 19
        Me.設定在庫Rb.TabStop = True
        Me.設定在庫Rb.Text = "設定在庫(日)"
        Me.設定在庫Rb.UseVisualStyleBackColor = True
        '
        '安定運用時在庫Rb
        '
        Me.安定運用時在庫Rb.AutoSize = True
        Me.安定運用時在庫Rb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.安定運用時在庫Rb.Location = New System.Drawing.Point(55, 328)
        Me.安定運用時在庫Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.安定運用時在庫Rb.Name = "安定運用時在庫Rb"
        Me.安定運用時在庫Rb.Size = New System.Drawing.Size(134, 24)
        Me.安定運用時在庫Rb.TabIndex = 19
        Me.安定運用時在庫Rb.Text = "安定運用時"
        Me.安定運用時在庫Rb.UseVisualStyleBackColor = True
        '
        'frozen在庫Rb
        '
        Me.frozen在庫Rb.AutoSize = True
        Me.frozen在庫Rb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.frozen在庫Rb.Location = New System.Drawing.Point(55, 244)
        Me.frozen在庫Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.frozen在庫Rb.Name = "frozen在庫Rb"
        Me.frozen在庫Rb.Size = New System.Drawing.Size(158, 24)
        Me.frozen在庫Rb.TabIndex = 19
        Me.frozen在庫Rb.Text = "frozen在庫(日)"
        Me.frozen在庫Rb.UseVisualStyleBackColor = True
        '
        '安全在庫Rb
        '
        Me.安全在庫Rb.AutoSize = True
        Me.安全在庫Rb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.安全在庫Rb.Location = New System.Drawing.Point(55, 166)
        Me.安全在庫Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.安全在庫Rb.Name = "安全在庫Rb"
        Me.安全在庫Rb.Size = New System.Drawing.Size(146, 24)
        Me.安全在庫Rb.TabIndex = 19
        Me.安全在庫Rb.Text = "安全在庫(日)"
        Me.安全在庫Rb.UseVisualStyleBackColor = True
        '
        '最大在庫Rb
        '
        Me.最大在庫Rb.AutoSize = True
        Me.最大在庫Rb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.最大在庫Rb.Location = New System.Drawing.Point(55, 81)
        Me.最大在庫Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.最大在庫Rb.Name = "最大在庫Rb"
        Me.最大在庫Rb.Size = New System.Drawing.Size(146, 24)
        Me.最大在庫Rb.TabIndex = 19
        Me.最大在庫Rb.Text = "最大在庫(日)"
        Me.最大在庫Rb.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(103, 278)
        Me.Label37.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(465, 20)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "＊＊注：Frz在庫(日)を「0」にすると通常の在庫計算となる"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(112, 357)
        Me.Label203.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(89, 20)
        Me.Label203.TabIndex = 16
        Me.Label203.Text = "在庫（日）"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(218, 216)
        Me.Label267.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(287, 20)
        Me.Label267.TabIndex = 14
        Me.Label267.Text = "I_A1     I_A2     I_B      I_C      I_D "
        '
        'I_D_Frz在庫日数Tb
        '
        Me.I_D_Frz在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I_D_Frz在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_D_Frz在庫日数Tb.Location = New System.Drawing.Point(475, 240)
        Me.I_D_Frz在庫日数Tb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.I_D_Frz在庫日数Tb.Name = "I_D_Frz在庫日数Tb"
        Me.I_D_Frz在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_D_Frz在庫日数Tb.TabIndex = 9
        Me.I_D_Frz在庫日数Tb.Text = "0"
        Me.I_D_Frz在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_C_Frz在庫日数Tb
        '
        Me.I_C_Frz在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I_C_Frz在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_C_Frz在庫日数Tb.Location = New System.Drawing.Point(405, 240)
        Me.I_C_Frz在庫日数Tb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.I_C_Frz在庫日数Tb.Name = "I_C_Frz在庫日数Tb"
        Me.I_C_Frz在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_C_Frz在庫日数Tb.TabIndex = 10
        Me.I_C_Frz在庫日数Tb.Text = "0"
        Me.I_C_Frz在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_B_Frz在庫日数Tb
        '
        Me.I_B_Frz在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I_B_Frz在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_B_Frz在庫日数Tb.Location = New System.Drawing.Point(342, 240)
        Me.I_B_Frz在庫日数Tb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.I_B_Frz在庫日数Tb.Name = "I_B_Frz在庫日数Tb"
        Me.I_B_Frz在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_B_Frz在庫日数Tb.TabIndex = 11
        Me.I_B_Frz在庫日数Tb.Text = "0"
        Me.I_B_Frz在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A2_Frz在庫日数Tb
        '
        Me.I_A2_Frz在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I_A2_Frz在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A2_Frz在庫日数Tb.Location = New System.Drawing.Point(275, 240)
        Me.I_A2_Frz在庫日数Tb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.I_A2_Frz在庫日数Tb.Name = "I_A2_Frz在庫日数Tb"
        Me.I_A2_Frz在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A2_Frz在庫日数Tb.TabIndex = 12
        Me.I_A2_Frz在庫日数Tb.Text = "0"
        Me.I_A2_Frz在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A1_Frz在庫日数Tb
        '
        Me.I_A1_Frz在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.I_A1_Frz在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A1_Frz在庫日数Tb.Location = New System.Drawing.Point(210, 240)
        Me.I_A1_Frz在庫日数Tb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.I_A1_Frz在庫日数Tb.Name = "I_A1_Frz在庫日数Tb"
        Me.I_A1_Frz在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A1_Frz在庫日数Tb.TabIndex = 13
        Me.I_A1_Frz在庫日数Tb.Text = "0"
        Me.I_A1_Frz在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '安定運用時在庫の倍率Tb
        '
        Me.安定運用時在庫の倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.安定運用時在庫の倍率Tb.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.安定運用時在庫の倍率Tb.Location = New System.Drawing.Point(473, 438)
        Me.安定運用時在庫の倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.安定運用時在庫の倍率Tb.Name = "安定運用時在庫の倍率Tb"
        Me.安定運用時在庫の倍率Tb.Size = New System.Drawing.Size(59, 30)
        Me.安定運用時在庫の倍率Tb.TabIndex = 7
        Me.安定運用時在庫の倍率Tb.Text = "100"
        Me.安定運用時在庫の倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(75, 408)
        Me.Label205.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(329, 20)
        Me.Label205.TabIndex = 6
        Me.Label205.Text = "計算に使用する在庫 ➡ 設定在庫（日）"
        '
        'I_D設定在庫日数Tb
        '
        Me.I_D設定在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_D設定在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_D設定在庫日数Tb.Location = New System.Drawing.Point(480, 513)
        Me.I_D設定在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_D設定在庫日数Tb.Name = "I_D設定在庫日数Tb"
        Me.I_D設定在庫日数Tb.ReadOnly = True
        Me.I_D設定在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_D設定在庫日数Tb.TabIndex = 5
        Me.I_D設定在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_D安定運用時在庫日数Tb
        '
        Me.I_D安定運用時在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_D安定運用時在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_D安定運用時在庫日数Tb.Location = New System.Drawing.Point(478, 346)
        Me.I_D安定運用時在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_D安定運用時在庫日数Tb.Name = "I_D安定運用時在庫日数Tb"
        Me.I_D安定運用時在庫日数Tb.ReadOnly = True
        Me.I_D安定運用時在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_D安定運用時在庫日数Tb.TabIndex = 5
        Me.I_D安定運用時在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_C設定在庫日数Tb
        '
        Me.I_C設定在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_C設定在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_C設定在庫日数Tb.Location = New System.Drawing.Point(413, 513)
        Me.I_C設定在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_C設定在庫日数Tb.Name = "I_C設定在庫日数Tb"
        Me.I_C設定在庫日数Tb.ReadOnly = True
        Me.I_C設定在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_C設定在庫日数Tb.TabIndex = 5
        Me.I_C設定在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_C安定運用時在庫日数Tb
        '
        Me.I_C安定運用時在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_C安定運用時在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_C安定運用時在庫日数Tb.Location = New System.Drawing.Point(412, 346)
        Me.I_C安定運用時在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_C安定運用時在庫日数Tb.Name = "I_C安定運用時在庫日数Tb"
        Me.I_C安定運用時在庫日数Tb.ReadOnly = True
        Me.I_C安定運用時在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_C安定運用時在庫日数Tb.TabIndex = 5
        Me.I_C安定運用時在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_B設定在庫日数Tb
        '
        Me.I_B設定在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_B設定在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_B設定在庫日数Tb.Location = New System.Drawing.Point(347, 513)
        Me.I_B設定在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_B設定在庫日数Tb.Name = "I_B設定在庫日数Tb"
        Me.I_B設定在庫日数Tb.ReadOnly = True
        Me.I_B設定在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_B設定在庫日数Tb.TabIndex = 5
        Me.I_B設定在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_B安定運用時在庫日数Tb
        '
        Me.I_B安定運用時在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_B安定運用時在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_B安定運用時在庫日数Tb.Location = New System.Drawing.Point(345, 346)
        Me.I_B安定運用時在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_B安定運用時在庫日数Tb.Name = "I_B安定運用時在庫日数Tb"
        Me.I_B安定運用時在庫日数Tb.ReadOnly = True
        Me.I_B安定運用時在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_B安定運用時在庫日数Tb.TabIndex = 5
        Me.I_B安定運用時在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A2設定在庫日数Tb
        '
        Me.I_A2設定在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_A2設定在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A2設定在庫日数Tb.Location = New System.Drawing.Point(282, 513)
        Me.I_A2設定在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A2設定在庫日数Tb.Name = "I_A2設定在庫日数Tb"
        Me.I_A2設定在庫日数Tb.ReadOnly = True
        Me.I_A2設定在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A2設定在庫日数Tb.TabIndex = 5
        Me.I_A2設定在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A2安定運用時在庫日数Tb
        '
        Me.I_A2安定運用時在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
