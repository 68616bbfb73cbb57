Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.出荷コンテナPL化積載数Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷コンテナPL化積載数Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナPL化積載数Tp.Name = "出荷コンテナPL化積載数Tp"
        Me.出荷コンテナPL化積載数Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナPL化積載数Tp.TabIndex = 6
        Me.出荷コンテナPL化積載数Tp.Text = "出荷コンテナPL化積載数"
        Me.出荷コンテナPL化積載数Tp.UseVisualStyleBackColor = True
        '
        '出荷コンテナPL化積載数Dgv
        '
        Me.出荷コンテナPL化積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナPL化積載数Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷コンテナPL化積載数Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷コンテナPL化積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナPL化積載数Dgv.Name = "出荷コンテナPL化積載数Dgv"
        Me.出荷コンテナPL化積載数Dgv.ReadOnly = True
        Me.出荷コンテナPL化積載数Dgv.RowHeadersWidth = 62
        Me.出荷コンテナPL化積載数Dgv.RowTemplate.Height = 21
        Me.出荷コンテナPL化積載数Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナPL化積載数Dgv.TabIndex = 0
        '
        'トラック別搬送機器積載数Tp
        '
        Me.トラック別搬送機器積載数Tp.Controls.Add(Me.トラック別搬送機器積載数Dgv)
        Me.トラック別搬送機器積載数Tp.Location = New System.Drawing.Point(4, 28)
        Me.トラック別搬送機器積載数Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック別搬送機器積載数Tp.Name = "トラック別搬送機器積載数Tp"
        Me.トラック別搬送機器積載数Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック別搬送機器積載数Tp.Size = New System.Drawing.Size(2324, 376)
        Me.トラック別搬送機器積載数Tp.TabIndex = 5
        Me.トラック別搬送機器積載数Tp.Text = "トラック別輸送機器積載量"
        Me.トラック別搬送機器積載数Tp.UseVisualStyleBackColor = True
        '
        'トラック別搬送機器積載数Dgv
        '
        Me.トラック別搬送機器積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック別搬送機器積載数Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.トラック別搬送機器積載数Dgv.Location = New System.Drawing.Point(5, 4)
        Me.トラック別搬送機器積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック別搬送機器積載数Dgv.Name = "トラック別搬送機器積載数Dgv"
        Me.トラック別搬送機器積載数Dgv.ReadOnly = True
        Me.トラック別搬送機器積載数Dgv.RowHeadersWidth = 62
        Me.トラック別搬送機器積載数Dgv.RowTemplate.Height = 21
        Me.トラック別搬送機器積載数Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.トラック別搬送機器積載数Dgv.TabIndex = 0
        '
        '輸送機器別出荷コンテナ積載数Tp
        '
        Me.輸送機器別出荷コンテナ積載数Tp.Controls.Add(Me.輸送機器別出荷コンテナ積載数Dgv)
        Me.輸送機器別出荷コンテナ積載数Tp.Location = New System.Drawing.Point(4, 28)
        Me.輸送機器別出荷コンテナ積載数Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器別出荷コンテナ積載数Tp.Name = "輸送機器別出荷コンテナ積載数Tp"
        Me.輸送機器別出荷コンテナ積載数Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器別出荷コンテナ積載数Tp.Size = New System.Drawing.Size(2324, 376)
        Me.輸送機器別出荷コンテナ積載数Tp.TabIndex = 4
        Me.輸送機器別出荷コンテナ積載数Tp.Text = "輸送機器別出荷コンテナ積載数"
        Me.輸送機器別出荷コンテナ積載数Tp.UseVisualStyleBackColor = True
        '
        '輸送機器別出荷コンテナ積載数Dgv
        '
        Me.輸送機器別出荷コンテナ積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.輸送機器別出荷コンテナ積載数Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.輸送機器別出荷コンテナ積載数Dgv.Location = New System.Drawing.Point(5, 4)
        Me.輸送機器別出荷コンテナ積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器別出荷コンテナ積載数Dgv.Name = "輸送機器別出荷コンテナ積載数Dgv"
        Me.輸送機器別出荷コンテナ積載数Dgv.ReadOnly = True
        Me.輸送機器別出荷コンテナ積載数Dgv.RowHeadersWidth = 62
        Me.輸送機器別出荷コンテナ積載数Dgv.RowTemplate.Height = 21
        Me.輸送機器別出荷コンテナ積載数Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.輸送機器別出荷コンテナ積載数Dgv.TabIndex = 0
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label65)
        Me.GroupBox20.Controls.Add(Me.Label62)
        Me.GroupBox20.Controls.Add(Me.Label59)
        Me.GroupBox20.Controls.Add(Me.Label64)
        Me.GroupBox20.Controls.Add(Me.Label61)
        Me.GroupBox20.Controls.Add(Me.Label58)
        Me.GroupBox20.Controls.Add(Me.Label63)
        Me.GroupBox20.Controls.Add(Me.Label60)
        Me.GroupBox20.Controls.Add(Me.Label57)
        Me.GroupBox20.Controls.Add(Me.出荷方法3輸送機器積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法3トラック積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法2輸送機器積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法2トラック積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法1輸送機器積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法1トラック積載率Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法3全体比Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法2全体比Tb)
        Me.GroupBox20.Controls.Add(Me.出荷方法1全体比Tb)
        Me.GroupBox20.Controls.Add(Me.Label55)
        Me.GroupBox20.Controls.Add(Me.Label15)
        Me.GroupBox20.Controls.Add(Me.Label22)
        Me.GroupBox20.Controls.Add(Me.Label21)
        Me.GroupBox20.Controls.Add(Me.Label14)
        Me.GroupBox20.Controls.Add(Me.出荷方法3輸送機器Cb)
        Me.GroupBox20.Controls.Add(Me.出荷方法2輸送機器Cb)
        Me.GroupBox20.Controls.Add(Me.出荷方法1輸送機器Cb)
        Me.GroupBox20.Controls.Add(Me.出荷方法3トラック車種Cb)
        Me.GroupBox20.Controls.Add(Me.出荷方法2トラック車種Cb)
        Me.GroupBox20.Controls.Add(Me.出荷方法1トラック車種Cb)
        Me.GroupBox20.Controls.Add(Me.Label24)
        Me.GroupBox20.Controls.Add(Me.Label19)
        Me.GroupBox20.Controls.Add(Me.Label13)
        Me.GroupBox20.Location = New System.Drawing.Point(802, 288)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox20.Size = New System.Drawing.Size(733, 198)
        Me.GroupBox20.TabIndex = 22
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "出荷方法"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(680, 130)
        Me.Label65.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 18)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "%"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(410, 130)
        Me.Label62.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 18)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "%"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(168, 135)
        Me.Label59.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 18)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "%"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(680, 98)
        Me.Label64.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 18)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "%"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(410, 98)
        Me.Label61.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 18)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(168, 102)
        Me.Label58.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 18)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "%"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(680, 64)
        Me.Label63.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 18)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(410, 66)
        Me.Label60.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 18)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "%"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(168, 70)
        Me.Label57.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 18)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "%"
        '
        '出荷方法3輸送機器積載率Tb
        '
        Me.出荷方法3輸送機器積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法3輸送機器積載率Tb.Location = New System.Drawing.Point(637, 124)
        Me.出荷方法3輸送機器積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法3輸送機器積載率Tb.Name = "出荷方法3輸送機器積載率Tb"
        Me.出荷方法3輸送機器積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法3輸送機器積載率Tb.TabIndex = 4
        Me.出荷方法3輸送機器積載率Tb.Text = "95"
        Me.出荷方法3輸送機器積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法3トラック積載率Tb
        '
        Me.出荷方法3トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法3トラック積載率Tb.Location = New System.Drawing.Point(367, 124)
        Me.出荷方法3トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法3トラック積載率Tb.Name = "出荷方法3トラック積載率Tb"
        Me.出荷方法3トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法3トラック積載率Tb.TabIndex = 4
        Me.出荷方法3トラック積載率Tb.Text = "95"
        Me.出荷方法3トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法2輸送機器積載率Tb
        '
        Me.出荷方法2輸送機器積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法2輸送機器積載率Tb.Location = New System.Drawing.Point(637, 92)
        Me.出荷方法2輸送機器積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法2輸送機器積載率Tb.Name = "出荷方法2輸送機器積載率Tb"
        Me.出荷方法2輸送機器積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法2輸送機器積載率Tb.TabIndex = 4
        Me.出荷方法2輸送機器積載率Tb.Text = "90"
        Me.出荷方法2輸送機器積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法2トラック積載率Tb
        '
        Me.出荷方法2トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法2トラック積載率Tb.Location = New System.Drawing.Point(367, 92)
        Me.出荷方法2トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法2トラック積載率Tb.Name = "出荷方法2トラック積載率Tb"
        Me.出荷方法2トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法2トラック積載率Tb.TabIndex = 4
        Me.出荷方法2トラック積載率Tb.Text = "90"
        Me.出荷方法2トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法1輸送機器積載率Tb
        '
        Me.出荷方法1輸送機器積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法1輸送機器積載率Tb.Location = New System.Drawing.Point(637, 57)
        Me.出荷方法1輸送機器積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法1輸送機器積載率Tb.Name = "出荷方法1輸送機器積載率Tb"
        Me.出荷方法1輸送機器積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法1輸送機器積載率Tb.TabIndex = 4
        Me.出荷方法1輸送機器積載率Tb.Text = "90"
        Me.出荷方法1輸送機器積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法1トラック積載率Tb
        '
        Me.出荷方法1トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法1トラック積載率Tb.Location = New System.Drawing.Point(367, 58)
        Me.出荷方法1トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法1トラック積載率Tb.Name = "出荷方法1トラック積載率Tb"
        Me.出荷方法1トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法1トラック積載率Tb.TabIndex = 4
        Me.出荷方法1トラック積載率Tb.Text = "90"
        Me.出荷方法1トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法3全体比Tb
        '
        Me.出荷方法3全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法3全体比Tb.Location = New System.Drawing.Point(123, 126)
        Me.出荷方法3全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法3全体比Tb.Name = "出荷方法3全体比Tb"
        Me.出荷方法3全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法3全体比Tb.TabIndex = 4
        Me.出荷方法3全体比Tb.Text = "20"
        Me.出荷方法3全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法2全体比Tb
        '
        Me.出荷方法2全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法2全体比Tb.Location = New System.Drawing.Point(123, 93)
        Me.出荷方法2全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法2全体比Tb.Name = "出荷方法2全体比Tb"
        Me.出荷方法2全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法2全体比Tb.TabIndex = 4
        Me.出荷方法2全体比Tb.Text = "30"
        Me.出荷方法2全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷方法1全体比Tb
        '
        Me.出荷方法1全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法1全体比Tb.Location = New System.Drawing.Point(123, 62)
        Me.出荷方法1全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法1全体比Tb.Name = "出荷方法1全体比Tb"
        Me.出荷方法1全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷方法1全体比Tb.TabIndex = 4
        Me.出荷方法1全体比Tb.Text = "50"
        Me.出荷方法1全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(622, 38)
        Me.Label55.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(71, 18)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "積載率%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(352, 38)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 18)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "積載率%"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(482, 36)
        Me.Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 18)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "輸送機器"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(212, 38)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 18)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "トラック車種"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(103, 39)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "出荷量比"
        '
        '出荷方法3輸送機器Cb
        '
        Me.出荷方法3輸送機器Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法3輸送機器Cb.FormattingEnabled = True
        Me.出荷方法3輸送機器Cb.Items.AddRange(New Object() {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "ドーリー台車", "両袖台車1260*425", "両袖台車900*600"})
        Me.出荷方法3輸送機器Cb.Location = New System.Drawing.Point(433, 124)
        Me.出荷方法3輸送機器Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法3輸送機器Cb.Name = "出荷方法3輸送機器Cb"
        Me.出荷方法3輸送機器Cb.Size = New System.Drawing.Size(197, 26)
        Me.出荷方法3輸送機器Cb.TabIndex = 2
        Me.出荷方法3輸送機器Cb.Text = "直積み輸送"
        '
        '出荷方法2輸送機器Cb
        '
        Me.出荷方法2輸送機器Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法2輸送機器Cb.FormattingEnabled = True
        Me.出荷方法2輸送機器Cb.Items.AddRange(New Object() {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "ドーリー台車", "両袖台車1260*425", "両袖台車900*600"})
        Me.出荷方法2輸送機器Cb.Location = New System.Drawing.Point(433, 92)
        Me.出荷方法2輸送機器Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法2輸送機器Cb.Name = "出荷方法2輸送機器Cb"
        Me.出荷方法2輸送機器Cb.Size = New System.Drawing.Size(197, 26)
        Me.出荷方法2輸送機器Cb.TabIndex = 2
        Me.出荷方法2輸送機器Cb.Text = "カゴ台車1100*800"
        '
        '出荷方法1輸送機器Cb
        '
        Me.出荷方法1輸送機器Cb.BackColor = System.Drawing.Color.MistyRose
        Me.出荷方法1輸送機器Cb.FormattingEnabled = True
        Me.出荷方法1輸送機器Cb.Items.AddRange(New Object() {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "ドーリー台車", "両袖台車1260*425", "両袖台車900*600"})
        Me.出荷方法1輸送機器Cb.Location = New System.Drawing.Point(433, 58)
        Me.出荷方法1輸送機器Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法1輸送機器Cb.Name = "出荷方法1輸送機器Cb"
        Me.出荷方法1輸送機器Cb.Size = New System.Drawing.Size(197, 26)
        Me.出荷方法1輸送機器Cb.TabIndex = 2
        Me.出荷方法1輸送機器Cb.Tag = ""
        Me.出荷方法1輸送機器Cb.Text = "ドーリー台車"
        '
        '出荷方法3トラック車種Cb
        '
        Me.出荷方法3トラック車種Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.出荷方法3トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法3トラック車種Cb.FormattingEnabled = True
        Me.出荷方法3トラック車種Cb.Items.AddRange(New Object() {"2T標準", "2Tロング", "2Tロングワイド", "4Tウィング車", "4Tアルミトラック", "4Tアルミバン", "4Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ車20ft", "コンテナ車40ft"})
        Me.出荷方法3トラック車種Cb.Location = New System.Drawing.Point(190, 124)
        Me.出荷方法3トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法3トラック車種Cb.Name = "出荷方法3トラック車種Cb"
        Me.出荷方法3トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.出荷方法3トラック車種Cb.TabIndex = 1
        Me.出荷方法3トラック車種Cb.Text = "4Tアルミバン"
        '
        '出荷方法2トラック車種Cb
        '
        Me.出荷方法2トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法2トラック車種Cb.FormattingEnabled = True
        Me.出荷方法2トラック車種Cb.Items.AddRange(New Object() {"2T標準", "2Tロング", "2Tロングワイド", "4Tウィング車", "4Tアルミトラック", "4Tアルミバン", "4Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ車20ft", "コンテナ車40ft"})
        Me.出荷方法2トラック車種Cb.Location = New System.Drawing.Point(190, 92)
        Me.出荷方法2トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法2トラック車種Cb.Name = "出荷方法2トラック車種Cb"
        Me.出荷方法2トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.出荷方法2トラック車種Cb.TabIndex = 1
        Me.出荷方法2トラック車種Cb.Text = "2Tロング"
        '
        '出荷方法1トラック車種Cb
        '
        Me.出荷方法1トラック車種Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.出荷方法1トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷方法1トラック車種Cb.FormattingEnabled = True
        Me.出荷方法1トラック車種Cb.Items.AddRange(New Object() {"2T標準", "2Tロング", "2Tロングワイド", "4Tウィング車", "4Tアルミトラック", "4Tアルミバン", "4Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ車20ft", "コンテナ車40ft"})
        Me.出荷方法1トラック車種Cb.Location = New System.Drawing.Point(190, 58)
        Me.出荷方法1トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷方法1トラック車種Cb.Name = "出荷方法1トラック車種Cb"
        Me.出荷方法1トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.出荷方法1トラック車種Cb.TabIndex = 1
        Me.出荷方法1トラック車種Cb.Text = "2T標準"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(20, 129)
        Me.Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 18)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "出荷方法3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 96)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 18)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "出荷方法2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 63)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 18)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "出荷方法1"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.出荷物量Dgv)
        Me.GroupBox16.Location = New System.Drawing.Point(37, 288)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(735, 226)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "出荷容積/日（単位:ｍ3）"
        '
        '出荷物量Dgv
        '
        Me.出荷物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷物量Dgv.Location = New System.Drawing.Point(5, 27)
        Me.出荷物量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷物量Dgv.Name = "出荷物量Dgv"
        Me.出荷物量Dgv.ReadOnly = True
        Me.出荷物量Dgv.RowHeadersWidth = 62
        Me.出荷物量Dgv.RowTemplate.Height = 21
        Me.出荷物量Dgv.Size = New System.Drawing.Size(720, 190)
        Me.出荷物量Dgv.TabIndex = 18
        '
        '出荷作業スペースTabPage
        '
        Me.出荷作業スペースTabPage.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.出荷作業スペースTabPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.出荷作業スペースTabPage.Controls.Add(Me.スペース区分_ケースバラ区分Tc)
        Me.出荷作業スペースTabPage.Controls.Add(Me.TreeView1)
        Me.出荷作業スペースTabPage.Controls.Add(Me.出荷作業スペース計算Tb)
        Me.出荷作業スペースTabPage.Controls.Add(Me.出荷作業方法と平面積Gb)
        Me.出荷作業スペースTabPage.Controls.Add(Me.GroupBox42)
        Me.出荷作業スペースTabPage.Location = New System.Drawing.Point(4, 28)
        Me.出荷作業スペースTabPage.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペースTabPage.Name = "出荷作業スペースTabPage"
        Me.出荷作業スペースTabPage.Size = New System.Drawing.Size(2397, 1142)
        Me.出荷作業スペースTabPage.TabIndex = 2
        Me.出荷作業スペースTabPage.Text = "出荷作業スペース"
        '
        'スペース区分_ケースバラ区分Tc
        '
        Me.スペース区分_ケースバラ区分Tc.Controls.Add(Me.ケース出荷Tp)
        Me.スペース区分_ケースバラ区分Tc.Controls.Add(Me.バラ出荷Tp)
        Me.スペース区分_ケースバラ区分Tc.Controls.Add(Me.バラ出荷の検品梱包Tp)
        Me.スペース区分_ケースバラ区分Tc.Location = New System.Drawing.Point(17, 537)
        Me.スペース区分_ケースバラ区分Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース区分_ケースバラ区分Tc.Name = "スペース区分_ケースバラ区分Tc"
        Me.スペース区分_ケースバラ区分Tc.SelectedIndex = 0
        Me.スペース区分_ケースバラ区分Tc.Size = New System.Drawing.Size(2357, 554)
        Me.スペース区分_ケースバラ区分Tc.TabIndex = 27
        '
        'ケース出荷Tp
        '
        Me.ケース出荷Tp.Controls.Add(Me.種まき_面積倍率Tb)
        Me.ケース出荷Tp.Controls.Add(Me.Label88)
        Me.ケース出荷Tp.Controls.Add(Me.種まきカゴ台車積載率Tb)
        Me.ケース出荷Tp.Controls.Add(Me.Label86)
        Me.ケース出荷Tp.Controls.Add(Me.ケース単位出荷バッチ数Tb)
        Me.ケース出荷Tp.Controls.Add(Me.Label85)
        Me.ケース出荷Tp.Controls.Add(Me.出荷先別種まきスペース計算結果_再計算Bt)
        Me.ケース出荷Tp.Controls.Add(Me.出荷先別種まきスペース計算Dgv)
        Me.ケース出荷Tp.Controls.Add(Me.種まきカゴ台車選択Cb)
        Me.ケース出荷Tp.Location = New System.Drawing.Point(4, 28)
        Me.ケース出荷Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース出荷Tp.Name = "ケース出荷Tp"
        Me.ケース出荷Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース出荷Tp.Size = New System.Drawing.Size(2349, 522)
        Me.ケース出荷Tp.TabIndex = 0
        Me.ケース出荷Tp.Text = "ケース出荷"
        Me.ケース出荷Tp.UseVisualStyleBackColor = True
        '
        '種まき_面積倍率Tb
        '
        Me.種まき_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.種まき_面積倍率Tb.Location = New System.Drawing.Point(705, 21)
        Me.種まき_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.種まき_面積倍率Tb.Name = "種まき_面積倍率Tb"
        Me.種まき_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.種まき_面積倍率Tb.TabIndex = 37
        Me.種まき_面積倍率Tb.Text = "110"
        Me.種まき_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(620, 28)
        Me.Label88.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(124, 18)
        Me.Label88.TabIndex = 36
        Me.Label88.Text = "面積倍率       %"
        '
        '種まきカゴ台車積載率Tb
        '
        Me.種まきカゴ台車積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.種まきカゴ台車積載率Tb.Location = New System.Drawing.Point(360, 21)
        Me.種まきカゴ台車積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.種まきカゴ台車積載率Tb.Name = "種まきカゴ台車積載率Tb"
        Me.種まきカゴ台車積載率Tb.Size = New System.Drawing.Size(26, 25)
        Me.種まきカゴ台車積載率Tb.TabIndex = 35
        Me.種まきカゴ台車積載率Tb.Text = "80"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(292, 26)
        Me.Label86.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(101, 18)
        Me.Label86.TabIndex = 34
        Me.Label86.Text = "積載率      %"
        '
        'ケース単位出荷バッチ数Tb
        '
        Me.ケース単位出荷バッチ数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ケース単位出荷バッチ数Tb.Location = New System.Drawing.Point(573, 21)
        Me.ケース単位出荷バッチ数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース単位出荷バッチ数Tb.Name = "ケース単位出荷バッチ数Tb"
        Me.ケース単位出荷バッチ数Tb.Size = New System.Drawing.Size(27, 25)
        Me.ケース単位出荷バッチ数Tb.TabIndex = 33
        Me.ケース単位出荷バッチ数Tb.Text = "3"
        Me.ケース単位出荷バッチ数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(417, 27)
        Me.Label85.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(137, 18)
        Me.Label85.TabIndex = 32
        Me.Label85.Text = "出荷作業バッチ数"
        '
        '出荷先別種まきスペース計算結果_再計算Bt
        '
        Me.出荷先別種まきスペース計算結果_再計算Bt.Location = New System.Drawing.Point(775, 20)
        Me.出荷先別種まきスペース計算結果_再計算Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷先別種まきスペース計算結果_再計算Bt.Name = "出荷先別種まきスペース計算結果_再計算Bt"
        Me.出荷先別種まきスペース計算結果_再計算Bt.Size = New System.Drawing.Size(107, 33)
        Me.出荷先別種まきスペース計算結果_再計算Bt.TabIndex = 29
        Me.出荷先別種まきスペース計算結果_再計算Bt.Text = "再計算"
        Me.出荷先別種まきスペース計算結果_再計算Bt.UseVisualStyleBackColor = True
        '
        '出荷先別種まきスペース計算Dgv
        '
        Me.出荷先別種まきスペース計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷先別種まきスペース計算Dgv.Location = New System.Drawing.Point(20, 56)
        Me.出荷先別種まきスペース計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷先別種まきスペース計算Dgv.Name = "出荷先別種まきスペース計算Dgv"
        Me.出荷先別種まきスペース計算Dgv.RowHeadersWidth = 62
        Me.出荷先別種まきスペース計算Dgv.RowTemplate.Height = 21
        Me.出荷先別種まきスペース計算Dgv.Size = New System.Drawing.Size(2295, 326)
        Me.出荷先別種まきスペース計算Dgv.TabIndex = 31
        '
        '種まきカゴ台車選択Cb
        '
        Me.種まきカゴ台車選択Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.種まきカゴ台車選択Cb.FormattingEnabled = True
        Me.種まきカゴ台車選択Cb.Items.AddRange(New Object() {"カゴ台車1100w1100d1700h", "カゴ台車1100w  800d1700h", "カゴ台車  850w  650d1700h"})
        Me.種まきカゴ台車選択Cb.Location = New System.Drawing.Point(20, 20)
        Me.種まきカゴ台車選択Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.種まきカゴ台車選択Cb.Name = "種まきカゴ台車選択Cb"
        Me.種まきカゴ台車選択Cb.Size = New System.Drawing.Size(264, 26)
        Me.種まきカゴ台車選択Cb.TabIndex = 30
        Me.種まきカゴ台車選択Cb.Text = "カゴ台車1100w1100d1700h"
        '
        'バラ出荷Tp
        '
        Me.バラ出荷Tp.Controls.Add(Me.バラ棚集計1Dgv)
        Me.バラ出荷Tp.Controls.Add(Me.Label414)
        Me.バラ出荷Tp.Controls.Add(Me.Label149)
        Me.バラ出荷Tp.Controls.Add(Me.Label566)
        Me.バラ出荷Tp.Controls.Add(Me.出荷作業スペース_棚Tc)
        Me.バラ出荷Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷Tp.Name = "バラ出荷Tp"
        Me.バラ出荷Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷Tp.Size = New System.Drawing.Size(2349, 522)
        Me.バラ出荷Tp.TabIndex = 1
        Me.バラ出荷Tp.Text = "バラ出荷"
        Me.バラ出荷Tp.UseVisualStyleBackColor = True
        '
        'バラ棚集計1Dgv
        '
        Me.バラ棚集計1Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ棚集計1Dgv.Location = New System.Drawing.Point(618, 33)
        Me.バラ棚集計1Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ棚集計1Dgv.Name = "バラ棚集計1Dgv"
        Me.バラ棚集計1Dgv.RowHeadersWidth = 62
        Me.バラ棚集計1Dgv.RowTemplate.Height = 21
        Me.バラ棚集計1Dgv.Size = New System.Drawing.Size(1453, 426)
        Me.バラ棚集計1Dgv.TabIndex = 9
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(1100, 478)
        Me.Label414.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(242, 18)
        Me.Label414.TabIndex = 8
        Me.Label414.Text = "フロー棚有効高さは1800hに制限"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(668, 478)
        Me.Label149.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(346, 18)
        Me.Label149.TabIndex = 8
        Me.Label149.Text = "中量棚有効段数４段は天井板を含め天地５段"
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Location = New System.Drawing.Point(653, 9)
        Me.Label566.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(89, 18)
        Me.Label566.TabIndex = 7
        Me.Label566.Text = "バラ棚集計"
        '
        '出荷作業スペース_棚Tc
        '
        Me.出荷作業スペース_棚Tc.Controls.Add(Me.バラA1スペース計算Tp)
        Me.出荷作業スペース_棚Tc.Controls.Add(Me.バラA2スペース計算Tp)
        Me.出荷作業スペース_棚Tc.Controls.Add(Me.バラBスペース計算Tp)
        Me.出荷作業スペース_棚Tc.Controls.Add(Me.バラCスペース計算Tp)
        Me.出荷作業スペース_棚Tc.Controls.Add(Me.バラDスペース計算Tp)
        Me.出荷作業スペース_棚Tc.Location = New System.Drawing.Point(10, 0)
        Me.出荷作業スペース_棚Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業スペース_棚Tc.Name = "出荷作業スペース_棚Tc"
        Me.出荷作業スペース_棚Tc.SelectedIndex = 0
        Me.出荷作業スペース_棚Tc.Size = New System.Drawing.Size(605, 441)
        Me.出荷作業スペース_棚Tc.TabIndex = 5
        '
        'バラA1スペース計算Tp
        '
        Me.バラA1スペース計算Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.バラA1スペース計算Tp.Controls.Add(Me.A1バラ棚Tc)
        Me.バラA1スペース計算Tp.Controls.Add(Me.A1中量棚Rb)
        Me.バラA1スペース計算Tp.Controls.Add(Me.A1フロー棚Rb)
        Me.バラA1スペース計算Tp.Controls.Add(Me.Label171)
        Me.バラA1スペース計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラA1スペース計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラA1スペース計算Tp.Name = "バラA1スペース計算Tp"
        Me.バラA1スペース計算Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラA1スペース計算Tp.Size = New System.Drawing.Size(597, 409)
        Me.バラA1スペース計算Tp.TabIndex = 1
        Me.バラA1スペース計算Tp.Text = "バラA1計算"
        '
        'A1バラ棚Tc
        '
        Me.A1バラ棚Tc.Controls.Add(Me.A1フロー棚仕様Tp)
        Me.A1バラ棚Tc.Controls.Add(Me.A1中量棚仕様Tp)
        Me.A1バラ棚Tc.Location = New System.Drawing.Point(25, 36)
        Me.A1バラ棚Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1バラ棚Tc.Name = "A1バラ棚Tc"
        Me.A1バラ棚Tc.SelectedIndex = 0
        Me.A1バラ棚Tc.Size = New System.Drawing.Size(535, 357)
        Me.A1バラ棚Tc.TabIndex = 33
        '
        'A1フロー棚仕様Tp
        '
        Me.A1フロー棚仕様Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label415)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_棚当り計算間口数Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_棚当り平面積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label167)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口容積充填率Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_面積倍率Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label166)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label193)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label165)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label164)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口有効容積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label163)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口有効高Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口有効奥行Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label162)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_棚当り計算容積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label168)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口計算容積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.フロー棚_間口有効幅Lb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_間口有効幅Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚_棚当り補充通路面積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚棚当りPic通路面積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label169)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚棚当り面積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label170)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.フロー棚補充通路面積Tb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label161)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label156)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label159)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚幅Cb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚段当り間口数Cb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚奥行Cb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label160)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label157)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚段数Cb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.A1フロー棚高Cb)
        Me.A1フロー棚仕様Tp.Controls.Add(Me.Label158)
        Me.A1フロー棚仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.A1フロー棚仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚仕様Tp.Name = "A1フロー棚仕様Tp"
        Me.A1フロー棚仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚仕様Tp.Size = New System.Drawing.Size(527, 325)
        Me.A1フロー棚仕様Tp.TabIndex = 1
        Me.A1フロー棚仕様Tp.Text = "フロー棚仕様"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(217, 258)
        Me.Label415.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(89, 18)
        Me.Label415.TabIndex = 43
        Me.Label415.Text = "間口数/棚"
        '
        'A1フロー棚_棚当り計算間口数Tb
        '
        Me.A1フロー棚_棚当り計算間口数Tb.Location = New System.Drawing.Point(218, 280)
        Me.A1フロー棚_棚当り計算間口数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_棚当り計算間口数Tb.Name = "A1フロー棚_棚当り計算間口数Tb"
        Me.A1フロー棚_棚当り計算間口数Tb.ReadOnly = True
        Me.A1フロー棚_棚当り計算間口数Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1フロー棚_棚当り計算間口数Tb.TabIndex = 42
        Me.A1フロー棚_棚当り計算間口数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A1フロー棚_棚当り平面積Tb
        '
        Me.A1フロー棚_棚当り平面積Tb.Location = New System.Drawing.Point(403, 118)
        Me.A1フロー棚_棚当り平面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_棚当り平面積Tb.Name = "A1フロー棚_棚当り平面積Tb"
        Me.A1フロー棚_棚当り平面積Tb.ReadOnly = True
        Me.A1フロー棚_棚当り平面積Tb.Size = New System.Drawing.Size(62, 25)
        Me.A1フロー棚_棚当り平面積Tb.TabIndex = 41
        Me.A1フロー棚_棚当り平面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(475, 218)
        Me.Label167.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 18)
        Me.Label167.TabIndex = 40
        Me.Label167.Text = "%"
        '
        'A1フロー棚_間口容積充填率Tb
        '
        Me.A1フロー棚_間口容積充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚_間口容積充填率Tb.Location = New System.Drawing.Point(408, 213)
        Me.A1フロー棚_間口容積充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口容積充填率Tb.Name = "A1フロー棚_間口容積充填率Tb"
        Me.A1フロー棚_間口容積充填率Tb.Size = New System.Drawing.Size(61, 25)
        Me.A1フロー棚_間口容積充填率Tb.TabIndex = 39
        Me.A1フロー棚_間口容積充填率Tb.Text = "75"
        Me.A1フロー棚_間口容積充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A1フロー棚_面積倍率Tb
        '
        Me.A1フロー棚_面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚_面積倍率Tb.Location = New System.Drawing.Point(437, 286)
        Me.A1フロー棚_面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_面積倍率Tb.Name = "A1フロー棚_面積倍率Tb"
        Me.A1フロー棚_面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.A1フロー棚_面積倍率Tb.TabIndex = 30
        Me.A1フロー棚_面積倍率Tb.Text = "110"
        Me.A1フロー棚_面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(400, 190)
        Me.Label166.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(98, 18)
        Me.Label166.TabIndex = 38
        Me.Label166.Text = "間口充填率"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(348, 291)
        Me.Label193.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(124, 18)
        Me.Label193.TabIndex = 29
        Me.Label193.Text = "面積倍率       %"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(302, 190)
        Me.Label165.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(80, 18)
        Me.Label165.TabIndex = 37
        Me.Label165.Text = "間口容積"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(205, 190)
        Me.Label164.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(62, 18)
        Me.Label164.TabIndex = 36
        Me.Label164.Text = "間口高"
        '
        'A1フロー棚_間口有効容積Tb
        '
        Me.A1フロー棚_間口有効容積Tb.Location = New System.Drawing.Point(303, 213)
        Me.A1フロー棚_間口有効容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口有効容積Tb.Name = "A1フロー棚_間口有効容積Tb"
        Me.A1フロー棚_間口有効容積Tb.ReadOnly = True
        Me.A1フロー棚_間口有効容積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚_間口有効容積Tb.TabIndex = 30
        Me.A1フロー棚_間口有効容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(103, 190)
        Me.Label163.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(80, 18)
        Me.Label163.TabIndex = 35
        Me.Label163.Text = "間口奥行"
        '
        'A1フロー棚_間口有効高Tb
        '
        Me.A1フロー棚_間口有効高Tb.Location = New System.Drawing.Point(197, 213)
        Me.A1フロー棚_間口有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口有効高Tb.Name = "A1フロー棚_間口有効高Tb"
        Me.A1フロー棚_間口有効高Tb.ReadOnly = True
        Me.A1フロー棚_間口有効高Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚_間口有効高Tb.TabIndex = 29
        Me.A1フロー棚_間口有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A1フロー棚_間口有効奥行Tb
        '
        Me.A1フロー棚_間口有効奥行Tb.Location = New System.Drawing.Point(103, 213)
        Me.A1フロー棚_間口有効奥行Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口有効奥行Tb.Name = "A1フロー棚_間口有効奥行Tb"
        Me.A1フロー棚_間口有効奥行Tb.ReadOnly = True
        Me.A1フロー棚_間口有効奥行Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚_間口有効奥行Tb.TabIndex = 28
        Me.A1フロー棚_間口有効奥行Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(125, 258)
        Me.Label162.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(71, 18)
        Me.Label162.TabIndex = 34
        Me.Label162.Text = "容積/棚"
        '
        'A1フロー棚_棚当り計算容積Tb
        '
        Me.A1フロー棚_棚当り計算容積Tb.Location = New System.Drawing.Point(127, 280)
        Me.A1フロー棚_棚当り計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_棚当り計算容積Tb.Name = "A1フロー棚_棚当り計算容積Tb"
        Me.A1フロー棚_棚当り計算容積Tb.ReadOnly = True
        Me.A1フロー棚_棚当り計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1フロー棚_棚当り計算容積Tb.TabIndex = 27
        Me.A1フロー棚_棚当り計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(22, 258)
        Me.Label168.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(89, 18)
        Me.Label168.TabIndex = 33
        Me.Label168.Text = "容積/間口"
        '
        'A1フロー棚_間口計算容積Tb
        '
        Me.A1フロー棚_間口計算容積Tb.Location = New System.Drawing.Point(27, 280)
        Me.A1フロー棚_間口計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口計算容積Tb.Name = "A1フロー棚_間口計算容積Tb"
        Me.A1フロー棚_間口計算容積Tb.ReadOnly = True
        Me.A1フロー棚_間口計算容積Tb.Size = New System.Drawing.Size(71, 25)
        Me.A1フロー棚_間口計算容積Tb.TabIndex = 26
        Me.A1フロー棚_間口計算容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'フロー棚_間口有効幅Lb
        '
        Me.フロー棚_間口有効幅Lb.AutoSize = True
        Me.フロー棚_間口有効幅Lb.Location = New System.Drawing.Point(18, 190)
        Me.フロー棚_間口有効幅Lb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.フロー棚_間口有効幅Lb.Name = "フロー棚_間口有効幅Lb"
        Me.フロー棚_間口有効幅Lb.Size = New System.Drawing.Size(62, 18)
        Me.フロー棚_間口有効幅Lb.TabIndex = 32
        Me.フロー棚_間口有効幅Lb.Text = "間口幅"
        '
        'A1フロー棚_間口有効幅Tb
        '
        Me.A1フロー棚_間口有効幅Tb.Location = New System.Drawing.Point(12, 213)
        Me.A1フロー棚_間口有効幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_間口有効幅Tb.Name = "A1フロー棚_間口有効幅Tb"
        Me.A1フロー棚_間口有効幅Tb.ReadOnly = True
        Me.A1フロー棚_間口有効幅Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚_間口有効幅Tb.TabIndex = 31
        Me.A1フロー棚_間口有効幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A1フロー棚_棚当り補充通路面積Tb
        '
        Me.A1フロー棚_棚当り補充通路面積Tb.Location = New System.Drawing.Point(212, 148)
        Me.A1フロー棚_棚当り補充通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚_棚当り補充通路面積Tb.Name = "A1フロー棚_棚当り補充通路面積Tb"
        Me.A1フロー棚_棚当り補充通路面積Tb.ReadOnly = True
        Me.A1フロー棚_棚当り補充通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚_棚当り補充通路面積Tb.TabIndex = 25
        Me.A1フロー棚_棚当り補充通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A1フロー棚棚当りPic通路面積Tb
        '
        Me.A1フロー棚棚当りPic通路面積Tb.Location = New System.Drawing.Point(212, 118)
        Me.A1フロー棚棚当りPic通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚棚当りPic通路面積Tb.Name = "A1フロー棚棚当りPic通路面積Tb"
        Me.A1フロー棚棚当りPic通路面積Tb.ReadOnly = True
        Me.A1フロー棚棚当りPic通路面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚棚当りPic通路面積Tb.TabIndex = 24
        Me.A1フロー棚棚当りPic通路面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(45, 153)
        Me.Label169.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(143, 18)
        Me.Label169.TabIndex = 22
        Me.Label169.Text = "補充通路面積/棚"
        '
        'A1フロー棚棚当り面積Tb
        '
        Me.A1フロー棚棚当り面積Tb.Location = New System.Drawing.Point(212, 88)
        Me.A1フロー棚棚当り面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚棚当り面積Tb.Name = "A1フロー棚棚当り面積Tb"
        Me.A1フロー棚棚当り面積Tb.ReadOnly = True
        Me.A1フロー棚棚当り面積Tb.Size = New System.Drawing.Size(76, 25)
        Me.A1フロー棚棚当り面積Tb.TabIndex = 23
        Me.A1フロー棚棚当り面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(368, 99)
        Me.Label170.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(127, 18)
        Me.Label170.TabIndex = 21
        Me.Label170.Text = "棚当り平面積計"
        '
        'フロー棚補充通路面積Tb
        '
        Me.フロー棚補充通路面積Tb.AutoSize = True
        Me.フロー棚補充通路面積Tb.Location = New System.Drawing.Point(60, 122)
        Me.フロー棚補充通路面積Tb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.フロー棚補充通路面積Tb.Name = "フロー棚補充通路面積Tb"
        Me.フロー棚補充通路面積Tb.Size = New System.Drawing.Size(131, 18)
        Me.フロー棚補充通路面積Tb.TabIndex = 20
        Me.フロー棚補充通路面積Tb.Text = "Pic通路面積/棚"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(23, 92)
        Me.Label161.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(165, 18)
        Me.Label161.TabIndex = 19
        Me.Label161.Text = "フロー棚平面面積/棚"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(38, 20)
        Me.Label156.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(44, 18)
        Me.Label156.TabIndex = 18
        Me.Label156.Text = "棚幅"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(395, 20)
        Me.Label159.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(89, 18)
        Me.Label159.TabIndex = 17
        Me.Label159.Text = "間口数/段"
        '
        'A1フロー棚幅Cb
        '
        Me.A1フロー棚幅Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1フロー棚幅Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚幅Cb.FormattingEnabled = True
        Me.A1フロー棚幅Cb.Items.AddRange(New Object() {"2400", "2100", "1800", "1500", "1200"})
        Me.A1フロー棚幅Cb.Location = New System.Drawing.Point(25, 33)
        Me.A1フロー棚幅Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚幅Cb.Name = "A1フロー棚幅Cb"
        Me.A1フロー棚幅Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1フロー棚幅Cb.TabIndex = 12
        Me.A1フロー棚幅Cb.Text = "2400"
        '
        'A1フロー棚段当り間口数Cb
        '
        Me.A1フロー棚段当り間口数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1フロー棚段当り間口数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚段当り間口数Cb.FormattingEnabled = True
        Me.A1フロー棚段当り間口数Cb.Items.AddRange(New Object() {"6", "5", "4", "3"})
        Me.A1フロー棚段当り間口数Cb.Location = New System.Drawing.Point(422, 33)
        Me.A1フロー棚段当り間口数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚段当り間口数Cb.Name = "A1フロー棚段当り間口数Cb"
        Me.A1フロー棚段当り間口数Cb.Size = New System.Drawing.Size(52, 26)
        Me.A1フロー棚段当り間口数Cb.TabIndex = 11
        Me.A1フロー棚段当り間口数Cb.Text = "5"
        '
        'A1フロー棚奥行Cb
        '
        Me.A1フロー棚奥行Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1フロー棚奥行Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚奥行Cb.FormattingEnabled = True
        Me.A1フロー棚奥行Cb.Items.AddRange(New Object() {"2360", "1960", "1560"})
        Me.A1フロー棚奥行Cb.Location = New System.Drawing.Point(122, 33)
        Me.A1フロー棚奥行Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚奥行Cb.Name = "A1フロー棚奥行Cb"
        Me.A1フロー棚奥行Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1フロー棚奥行Cb.TabIndex = 10
        Me.A1フロー棚奥行Cb.Text = "2050"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(317, 20)
        Me.Label160.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(44, 18)
        Me.Label160.TabIndex = 16
        Me.Label160.Text = "段数"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(123, 20)
        Me.Label157.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(62, 18)
        Me.Label157.TabIndex = 15
        Me.Label157.Text = "棚奥行"
        '
        'A1フロー棚段数Cb
        '
        Me.A1フロー棚段数Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1フロー棚段数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚段数Cb.FormattingEnabled = True
        Me.A1フロー棚段数Cb.Items.AddRange(New Object() {"5", "4", "3", "2"})
        Me.A1フロー棚段数Cb.Location = New System.Drawing.Point(320, 33)
        Me.A1フロー棚段数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚段数Cb.Name = "A1フロー棚段数Cb"
        Me.A1フロー棚段数Cb.Size = New System.Drawing.Size(62, 26)
        Me.A1フロー棚段数Cb.TabIndex = 9
        Me.A1フロー棚段数Cb.Text = "4"
        '
        'A1フロー棚高Cb
        '
        Me.A1フロー棚高Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.A1フロー棚高Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.A1フロー棚高Cb.FormattingEnabled = True
        Me.A1フロー棚高Cb.Items.AddRange(New Object() {"2082", "2114"})
        Me.A1フロー棚高Cb.Location = New System.Drawing.Point(217, 33)
        Me.A1フロー棚高Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.A1フロー棚高Cb.Name = "A1フロー棚高Cb"
        Me.A1フロー棚高Cb.Size = New System.Drawing.Size(76, 26)
        Me.A1フロー棚高Cb.TabIndex = 13
        Me.A1フロー棚高Cb.Text = "2114"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(217, 20)
        Me.Label158.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(44, 18)
        Me.Label158.TabIndex = 14
        Me.Label158.Text = "棚高"
        '
        'A1中量棚仕様Tp
        '
        Me.A1中量棚仕様Tp.CausesValidation = False
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1最上段間口指定無しRb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_全段間口指定Rb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_面積倍率Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label416)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label192)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_棚当り平面積Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label172)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口容積充填率Tb)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label173)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label174)
        Me.A1中量棚仕様Tp.Controls.Add(Me.Label175)
        Me.A1中量棚仕様Tp.Controls.Add(Me.A1中量棚_間口有効容積Tb)
    End Sub
End Class
