Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(配送センター規模計算_改5From))
        '
        'I_A2安定運用時在庫日数Tb
        '
        Me.I_A2安定運用時在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A2安定運用時在庫日数Tb.Location = New System.Drawing.Point(280, 346)
        Me.I_A2安定運用時在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A2安定運用時在庫日数Tb.Name = "I_A2安定運用時在庫日数Tb"
        Me.I_A2安定運用時在庫日数Tb.ReadOnly = True
        Me.I_A2安定運用時在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A2安定運用時在庫日数Tb.TabIndex = 5
        Me.I_A2安定運用時在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A1設定在庫日数Tb
        '
        Me.I_A1設定在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_A1設定在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A1設定在庫日数Tb.Location = New System.Drawing.Point(215, 513)
        Me.I_A1設定在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A1設定在庫日数Tb.Name = "I_A1設定在庫日数Tb"
        Me.I_A1設定在庫日数Tb.ReadOnly = True
        Me.I_A1設定在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A1設定在庫日数Tb.TabIndex = 5
        Me.I_A1設定在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A1安定運用時在庫日数Tb
        '
        Me.I_A1安定運用時在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.I_A1安定運用時在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A1安定運用時在庫日数Tb.Location = New System.Drawing.Point(213, 346)
        Me.I_A1安定運用時在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A1安定運用時在庫日数Tb.Name = "I_A1安定運用時在庫日数Tb"
        Me.I_A1安定運用時在庫日数Tb.ReadOnly = True
        Me.I_A1安定運用時在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A1安定運用時在庫日数Tb.TabIndex = 5
        Me.I_A1安定運用時在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '安定運用時在庫の倍率L
        '
        Me.安定運用時在庫の倍率L.AutoSize = True
        Me.安定運用時在庫の倍率L.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.安定運用時在庫の倍率L.Location = New System.Drawing.Point(292, 446)
        Me.安定運用時在庫の倍率L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.安定運用時在庫の倍率L.Name = "安定運用時在庫の倍率L"
        Me.安定運用時在庫の倍率L.Size = New System.Drawing.Size(241, 20)
        Me.安定運用時在庫の倍率L.TabIndex = 4
        Me.安定運用時在庫の倍率L.Text = "安定運用時在庫の           %"
        '
        'I_D安全在庫日数Tb
        '
        Me.I_D安全在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.I_D安全在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_D安全在庫日数Tb.Location = New System.Drawing.Point(475, 162)
        Me.I_D安全在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_D安全在庫日数Tb.Name = "I_D安全在庫日数Tb"
        Me.I_D安全在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_D安全在庫日数Tb.TabIndex = 1
        Me.I_D安全在庫日数Tb.Text = "5"
        Me.I_D安全在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_C安全在庫日数Tb
        '
        Me.I_C安全在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.I_C安全在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_C安全在庫日数Tb.Location = New System.Drawing.Point(408, 162)
        Me.I_C安全在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_C安全在庫日数Tb.Name = "I_C安全在庫日数Tb"
        Me.I_C安全在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_C安全在庫日数Tb.TabIndex = 1
        Me.I_C安全在庫日数Tb.Text = "4"
        Me.I_C安全在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_D最大在庫日数Tb
        '
        Me.I_D最大在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I_D最大在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_D最大在庫日数Tb.Location = New System.Drawing.Point(478, 76)
        Me.I_D最大在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_D最大在庫日数Tb.Name = "I_D最大在庫日数Tb"
        Me.I_D最大在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_D最大在庫日数Tb.TabIndex = 1
        Me.I_D最大在庫日数Tb.Text = "30"
        Me.I_D最大在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_B安全在庫日数Tb
        '
        Me.I_B安全在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.I_B安全在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_B安全在庫日数Tb.Location = New System.Drawing.Point(342, 162)
        Me.I_B安全在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_B安全在庫日数Tb.Name = "I_B安全在庫日数Tb"
        Me.I_B安全在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_B安全在庫日数Tb.TabIndex = 1
        Me.I_B安全在庫日数Tb.Text = "3"
        Me.I_B安全在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_C最大在庫日数Tb
        '
        Me.I_C最大在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I_C最大在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_C最大在庫日数Tb.Location = New System.Drawing.Point(412, 76)
        Me.I_C最大在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_C最大在庫日数Tb.Name = "I_C最大在庫日数Tb"
        Me.I_C最大在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_C最大在庫日数Tb.TabIndex = 1
        Me.I_C最大在庫日数Tb.Text = "25"
        Me.I_C最大在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A2安全在庫日数Tb
        '
        Me.I_A2安全在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.I_A2安全在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A2安全在庫日数Tb.Location = New System.Drawing.Point(277, 162)
        Me.I_A2安全在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A2安全在庫日数Tb.Name = "I_A2安全在庫日数Tb"
        Me.I_A2安全在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A2安全在庫日数Tb.TabIndex = 1
        Me.I_A2安全在庫日数Tb.Text = "2"
        Me.I_A2安全在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_B最大在庫日数Tb
        '
        Me.I_B最大在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I_B最大在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_B最大在庫日数Tb.Location = New System.Drawing.Point(345, 76)
        Me.I_B最大在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_B最大在庫日数Tb.Name = "I_B最大在庫日数Tb"
        Me.I_B最大在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_B最大在庫日数Tb.TabIndex = 1
        Me.I_B最大在庫日数Tb.Text = "20"
        Me.I_B最大在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'I_A1安全在庫日数Tb
        '
        Me.I_A1安全在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.I_A1安全在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A1安全在庫日数Tb.Location = New System.Drawing.Point(210, 162)
        Me.I_A1安全在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A1安全在庫日数Tb.Name = "I_A1安全在庫日数Tb"
        Me.I_A1安全在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A1安全在庫日数Tb.TabIndex = 1
        Me.I_A1安全在庫日数Tb.Text = "2"
        Me.I_A1安全在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(217, 489)
        Me.Label206.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(287, 20)
        Me.Label206.TabIndex = 0
        Me.Label206.Text = "I_A1     I_A2     I_B      I_C      I_D "
        '
        'I_A2最大在庫日数Tb
        '
        Me.I_A2最大在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I_A2最大在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A2最大在庫日数Tb.Location = New System.Drawing.Point(280, 76)
        Me.I_A2最大在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A2最大在庫日数Tb.Name = "I_A2最大在庫日数Tb"
        Me.I_A2最大在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A2最大在庫日数Tb.TabIndex = 1
        Me.I_A2最大在庫日数Tb.Text = "15"
        Me.I_A2最大在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(217, 324)
        Me.Label204.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(287, 20)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "I_A1     I_A2     I_B      I_C      I_D "
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(218, 138)
        Me.Label130.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(287, 20)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "I_A1     I_A2     I_B      I_C      I_D "
        '
        'I_A1最大在庫日数Tb
        '
        Me.I_A1最大在庫日数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.I_A1最大在庫日数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I_A1最大在庫日数Tb.Location = New System.Drawing.Point(213, 76)
        Me.I_A1最大在庫日数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.I_A1最大在庫日数Tb.Name = "I_A1最大在庫日数Tb"
        Me.I_A1最大在庫日数Tb.Size = New System.Drawing.Size(44, 27)
        Me.I_A1最大在庫日数Tb.TabIndex = 1
        Me.I_A1最大在庫日数Tb.Text = "11"
        Me.I_A1最大在庫日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(218, 52)
        Me.Label131.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(287, 20)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "I_A1     I_A2     I_B      I_C      I_D "
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(1707, 105)
        Me.Label134.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(149, 18)
        Me.Label134.TabIndex = 46
        Me.Label134.Text = "出荷無しアイテム数"
        '
        '在庫計算データ内容Tb
        '
        Me.在庫計算データ内容Tb.Location = New System.Drawing.Point(253, 64)
        Me.在庫計算データ内容Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫計算データ内容Tb.Name = "在庫計算データ内容Tb"
        Me.在庫計算データ内容Tb.Size = New System.Drawing.Size(437, 25)
        Me.在庫計算データ内容Tb.TabIndex = 34
        '
        '出荷Iランク別集計Dgv
        '
        Me.出荷Iランク別集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷Iランク別集計Dgv.Location = New System.Drawing.Point(33, 201)
        Me.出荷Iランク別集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷Iランク別集計Dgv.Name = "出荷Iランク別集計Dgv"
        Me.出荷Iランク別集計Dgv.RowHeadersWidth = 62
        Me.出荷Iランク別集計Dgv.RowTemplate.Height = 21
        Me.出荷Iランク別集計Dgv.Size = New System.Drawing.Size(915, 231)
        Me.出荷Iランク別集計Dgv.TabIndex = 33
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.在庫推定_バラ出荷Rb)
        Me.GroupBox34.Controls.Add(Me.在庫推定_ケース出荷Rb)
        Me.GroupBox34.Controls.Add(Me.在庫推定_全出荷Rb)
        Me.GroupBox34.Location = New System.Drawing.Point(380, 152)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox34.Size = New System.Drawing.Size(550, 38)
        Me.GroupBox34.TabIndex = 22
        Me.GroupBox34.TabStop = False
        '
        '在庫推定_バラ出荷Rb
        '
        Me.在庫推定_バラ出荷Rb.AutoSize = True
        Me.在庫推定_バラ出荷Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_バラ出荷Rb.Location = New System.Drawing.Point(398, 14)
        Me.在庫推定_バラ出荷Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_バラ出荷Rb.Name = "在庫推定_バラ出荷Rb"
        Me.在庫推定_バラ出荷Rb.Size = New System.Drawing.Size(96, 22)
        Me.在庫推定_バラ出荷Rb.TabIndex = 3
        Me.在庫推定_バラ出荷Rb.Text = "バラ出荷"
        Me.在庫推定_バラ出荷Rb.UseVisualStyleBackColor = False
        '
        '在庫推定_ケース出荷Rb
        '
        Me.在庫推定_ケース出荷Rb.AutoSize = True
        Me.在庫推定_ケース出荷Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_ケース出荷Rb.Location = New System.Drawing.Point(252, 14)
        Me.在庫推定_ケース出荷Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_ケース出荷Rb.Name = "在庫推定_ケース出荷Rb"
        Me.在庫推定_ケース出荷Rb.Size = New System.Drawing.Size(112, 22)
        Me.在庫推定_ケース出荷Rb.TabIndex = 4
        Me.在庫推定_ケース出荷Rb.Text = "ケース出荷"
        Me.在庫推定_ケース出荷Rb.UseVisualStyleBackColor = False
        '
        '在庫推定_全出荷Rb
        '
        Me.在庫推定_全出荷Rb.AutoSize = True
        Me.在庫推定_全出荷Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_全出荷Rb.Checked = True
        Me.在庫推定_全出荷Rb.Location = New System.Drawing.Point(18, 14)
        Me.在庫推定_全出荷Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_全出荷Rb.Name = "在庫推定_全出荷Rb"
        Me.在庫推定_全出荷Rb.Size = New System.Drawing.Size(193, 22)
        Me.在庫推定_全出荷Rb.TabIndex = 5
        Me.在庫推定_全出荷Rb.TabStop = True
        Me.在庫推定_全出荷Rb.Text = "全出荷（ケース＋バラ）"
        Me.在庫推定_全出荷Rb.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.在庫推定_容積換算Rb)
        Me.GroupBox8.Controls.Add(Me.在庫推定_PL換算Rb)
        Me.GroupBox8.Controls.Add(Me.在庫推定_ケース換算Rb)
        Me.GroupBox8.Controls.Add(Me.在庫推定_バラ数Rb)
        Me.GroupBox8.Location = New System.Drawing.Point(283, 456)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(633, 38)
        Me.GroupBox8.TabIndex = 22
        Me.GroupBox8.TabStop = False
        '
        '在庫推定_容積換算Rb
        '
        Me.在庫推定_容積換算Rb.AutoSize = True
        Me.在庫推定_容積換算Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_容積換算Rb.Location = New System.Drawing.Point(502, 14)
        Me.在庫推定_容積換算Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_容積換算Rb.Name = "在庫推定_容積換算Rb"
        Me.在庫推定_容積換算Rb.Size = New System.Drawing.Size(105, 22)
        Me.在庫推定_容積換算Rb.TabIndex = 6
        Me.在庫推定_容積換算Rb.Text = "容積換算"
        Me.在庫推定_容積換算Rb.UseVisualStyleBackColor = False
        '
        '在庫推定_PL換算Rb
        '
        Me.在庫推定_PL換算Rb.AutoSize = True
        Me.在庫推定_PL換算Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_PL換算Rb.Checked = True
        Me.在庫推定_PL換算Rb.Location = New System.Drawing.Point(348, 14)
        Me.在庫推定_PL換算Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_PL換算Rb.Name = "在庫推定_PL換算Rb"
        Me.在庫推定_PL換算Rb.Size = New System.Drawing.Size(90, 22)
        Me.在庫推定_PL換算Rb.TabIndex = 3
        Me.在庫推定_PL換算Rb.TabStop = True
        Me.在庫推定_PL換算Rb.Text = "PL換算"
        Me.在庫推定_PL換算Rb.UseVisualStyleBackColor = False
        '
        '在庫推定_ケース換算Rb
        '
        Me.在庫推定_ケース換算Rb.AutoSize = True
        Me.在庫推定_ケース換算Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_ケース換算Rb.Location = New System.Drawing.Point(170, 14)
        Me.在庫推定_ケース換算Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_ケース換算Rb.Name = "在庫推定_ケース換算Rb"
        Me.在庫推定_ケース換算Rb.Size = New System.Drawing.Size(112, 22)
        Me.在庫推定_ケース換算Rb.TabIndex = 4
        Me.在庫推定_ケース換算Rb.Text = "ケース換算"
        Me.在庫推定_ケース換算Rb.UseVisualStyleBackColor = False
        '
        '在庫推定_バラ数Rb
        '
        Me.在庫推定_バラ数Rb.AutoSize = True
        Me.在庫推定_バラ数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫推定_バラ数Rb.Location = New System.Drawing.Point(28, 14)
        Me.在庫推定_バラ数Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫推定_バラ数Rb.Name = "在庫推定_バラ数Rb"
        Me.在庫推定_バラ数Rb.Size = New System.Drawing.Size(78, 22)
        Me.在庫推定_バラ数Rb.TabIndex = 5
        Me.在庫推定_バラ数Rb.Text = "バラ数"
        Me.在庫推定_バラ数Rb.UseVisualStyleBackColor = False
        '
        '在庫量計算Bt
        '
        Me.在庫量計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.在庫量計算Bt.Location = New System.Drawing.Point(1002, 171)
        Me.在庫量計算Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫量計算Bt.Name = "在庫量計算Bt"
        Me.在庫量計算Bt.Size = New System.Drawing.Size(637, 34)
        Me.在庫量計算Bt.TabIndex = 23
        Me.在庫量計算Bt.Text = "在庫量計算（再）"
        Me.在庫量計算Bt.UseVisualStyleBackColor = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(30, 26)
        Me.Label78.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(211, 18)
        Me.Label78.TabIndex = 29
        Me.Label78.Text = "出荷物量から在庫量を推定"
        '
        '在庫物量推定Dgv
        '
        Me.在庫物量推定Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.在庫物量推定Dgv.Location = New System.Drawing.Point(33, 507)
        Me.在庫物量推定Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.在庫物量推定Dgv.Name = "在庫物量推定Dgv"
        Me.在庫物量推定Dgv.RowHeadersWidth = 62
        Me.在庫物量推定Dgv.RowTemplate.Height = 21
        Me.在庫物量推定Dgv.Size = New System.Drawing.Size(915, 476)
        Me.在庫物量推定Dgv.TabIndex = 24
        '
        '入荷量の推定Tp
        '
        Me.入荷量の推定Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.入荷量の推定Tp.Controls.Add(Me.入荷量計算Bt)
        Me.入荷量の推定Tp.Controls.Add(Me.Label146)
        Me.入荷量の推定Tp.Controls.Add(Me.Label145)
        Me.入荷量の推定Tp.Controls.Add(Me.Label142)
        Me.入荷量の推定Tp.Controls.Add(Me.Label141)
        Me.入荷量の推定Tp.Controls.Add(Me.入荷量倍率Tb)
        Me.入荷量の推定Tp.Controls.Add(Me.Label138)
        Me.入荷量の推定Tp.Controls.Add(Me.Label137)
        Me.入荷量の推定Tp.Controls.Add(Me.Label136)
        Me.入荷量の推定Tp.Controls.Add(Me.Label135)
        Me.入荷量の推定Tp.Controls.Add(Me.Label133)
        Me.入荷量の推定Tp.Controls.Add(Me.GroupBox39)
        Me.入荷量の推定Tp.Controls.Add(Me.GroupBox38)
        Me.入荷量の推定Tp.Location = New System.Drawing.Point(4, 28)
        Me.入荷量の推定Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷量の推定Tp.Name = "入荷量の推定Tp"
        Me.入荷量の推定Tp.Size = New System.Drawing.Size(2462, 1195)
        Me.入荷量の推定Tp.TabIndex = 15
        Me.入荷量の推定Tp.Text = "入荷量の推定"
        '
        '入荷量計算Bt
        '
        Me.入荷量計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷量計算Bt.Location = New System.Drawing.Point(1412, 210)
        Me.入荷量計算Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷量計算Bt.Name = "入荷量計算Bt"
        Me.入荷量計算Bt.Size = New System.Drawing.Size(320, 34)
        Me.入荷量計算Bt.TabIndex = 42
        Me.入荷量計算Bt.Text = "入荷量計算（再）"
        Me.入荷量計算Bt.UseVisualStyleBackColor = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(1408, 765)
        Me.Label146.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(349, 18)
        Me.Label146.TabIndex = 41
        Me.Label146.Text = " （トラック積載時のPL荷姿は保管荷姿と異なる）"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(1408, 732)
        Me.Label145.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(385, 18)
        Me.Label145.TabIndex = 40
        Me.Label145.Text = "注：保管ＰＬ荷姿1100Ｗ*1100Ｄ*1300H（PL高150）"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(1728, 268)
        Me.Label142.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(17, 18)
        Me.Label142.TabIndex = 38
        Me.Label142.Text = "%"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(1377, 268)
        Me.Label141.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(231, 18)
        Me.Label141.TabIndex = 37
        Me.Label141.Text = "入荷物量計算値に対する倍率"
        '
        '入荷量倍率Tb
        '
        Me.入荷量倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷量倍率Tb.Location = New System.Drawing.Point(1642, 262)
        Me.入荷量倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷量倍率Tb.Name = "入荷量倍率Tb"
        Me.入荷量倍率Tb.Size = New System.Drawing.Size(79, 25)
        Me.入荷量倍率Tb.TabIndex = 34
        Me.入荷量倍率Tb.Text = "150"
        Me.入荷量倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(63, 1028)
        Me.Label138.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(348, 18)
        Me.Label138.TabIndex = 29
        Me.Label138.Text = "ケース換算/アイテム②/①が0.5以下はバラ入荷"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(63, 954)
        Me.Label137.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(341, 18)
        Me.Label137.TabIndex = 27
        Me.Label137.Text = "PL換算/アイテム③/①が0.5PL以上はPL入荷"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(63, 988)
        Me.Label136.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(342, 18)
        Me.Label136.TabIndex = 24
        Me.Label136.Text = "PL換算/アイテム③/①が0.5以下はケース入荷"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(1393, 304)
        Me.Label135.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(286, 18)
        Me.Label135.TabIndex = 23
        Me.Label135.Text = "出荷は週波動・月波動・季節波動有り"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(70, 918)
        Me.Label133.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(191, 18)
        Me.Label133.TabIndex = 21
        Me.Label133.Text = "出荷物量より入荷を計算"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.入荷荷姿Dgv)
        Me.GroupBox39.Location = New System.Drawing.Point(38, 74)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox39.Size = New System.Drawing.Size(1010, 818)
        Me.GroupBox39.TabIndex = 18
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "T810_全ケースバラデータIQと入荷入荷量"
        '
        '入荷荷姿Dgv
        '
        Me.入荷荷姿Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.入荷荷姿Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入荷荷姿Dgv.Location = New System.Drawing.Point(5, 22)
        Me.入荷荷姿Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷荷姿Dgv.Name = "入荷荷姿Dgv"
        Me.入荷荷姿Dgv.RowHeadersWidth = 62
        Me.入荷荷姿Dgv.RowTemplate.Height = 21
        Me.入荷荷姿Dgv.Size = New System.Drawing.Size(1000, 792)
        Me.入荷荷姿Dgv.TabIndex = 0
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.入荷量計算Dgv)
        Me.GroupBox38.Controls.Add(Me.Label132)
        Me.GroupBox38.Location = New System.Drawing.Point(1358, 412)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox38.Size = New System.Drawing.Size(613, 292)
        Me.GroupBox38.TabIndex = 17
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "入荷物量/日"
        '
        '入荷量計算Dgv
        '
        Me.入荷量計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.入荷量計算Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入荷量計算Dgv.Location = New System.Drawing.Point(5, 22)
        Me.入荷量計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷量計算Dgv.Name = "入荷量計算Dgv"
        Me.入荷量計算Dgv.RowHeadersWidth = 62
        Me.入荷量計算Dgv.RowTemplate.Height = 21
        Me.入荷量計算Dgv.Size = New System.Drawing.Size(603, 266)
        Me.入荷量計算Dgv.TabIndex = 0
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(-32, -76)
        Me.Label132.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(265, 18)
        Me.Label132.TabIndex = 20
        Me.Label132.Text = "出荷数と在庫数及び入荷数の関係"
        '
        'スペース計算Tbp
        '
        Me.スペース計算Tbp.BackColor = System.Drawing.Color.Gray
        Me.スペース計算Tbp.Controls.Add(Me.スペース計算Tbc)
        Me.スペース計算Tbp.Location = New System.Drawing.Point(4, 28)
        Me.スペース計算Tbp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース計算Tbp.Name = "スペース計算Tbp"
        Me.スペース計算Tbp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース計算Tbp.Size = New System.Drawing.Size(2462, 1195)
        Me.スペース計算Tbp.TabIndex = 3
        Me.スペース計算Tbp.Text = "スペース計算"
        '
        'スペース計算Tbc
        '
        Me.スペース計算Tbc.Controls.Add(Me.入荷スペースTabPage)
        Me.スペース計算Tbc.Controls.Add(Me.出荷スペースTabPage)
        Me.スペース計算Tbc.Controls.Add(Me.出荷作業スペースTabPage)
        Me.スペース計算Tbc.Controls.Add(Me.保管スペースTabPage)
        Me.スペース計算Tbc.Controls.Add(Me.事務所福利厚生スペースTabPage3)
        Me.スペース計算Tbc.Controls.Add(Me.物流スペース集計TabPage)
        Me.スペース計算Tbc.Location = New System.Drawing.Point(8, 4)
        Me.スペース計算Tbc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース計算Tbc.Name = "スペース計算Tbc"
        Me.スペース計算Tbc.SelectedIndex = 0
        Me.スペース計算Tbc.Size = New System.Drawing.Size(2405, 1174)
        Me.スペース計算Tbc.TabIndex = 0
        '
        '入荷スペースTabPage
        '
        Me.入荷スペースTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷スペースTabPage.Controls.Add(Me.PictureBox1)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷ピーク時物量比Tb)
        Me.入荷スペースTabPage.Controls.Add(Me.Label94)
        Me.入荷スペースTabPage.Controls.Add(Me.Label269)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷作業時間Tb)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷バース計Tb)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷スペース面積Tb)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷面積倍率Tb)
        Me.入荷スペースTabPage.Controls.Add(Me.Label93)
        Me.入荷スペースTabPage.Controls.Add(Me.Label268)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷トラック及び機器の諸元Tbc)
        Me.入荷スペースTabPage.Controls.Add(Me.GroupBox33)
        Me.入荷スペースTabPage.Controls.Add(Me.Label90)
        Me.入荷スペースTabPage.Controls.Add(Me.GroupBox35)
        Me.入荷スペースTabPage.Controls.Add(Me.GroupBox37)
        Me.入荷スペースTabPage.Controls.Add(Me.入荷スペース計算開始BT)
        Me.入荷スペースTabPage.Controls.Add(Me.Label79)
        Me.入荷スペースTabPage.Controls.Add(Me.Label89)
        Me.入荷スペースTabPage.Location = New System.Drawing.Point(4, 28)
        Me.入荷スペースTabPage.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペースTabPage.Name = "入荷スペースTabPage"
        Me.入荷スペースTabPage.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペースTabPage.Size = New System.Drawing.Size(2397, 1142)
        Me.入荷スペースTabPage.TabIndex = 0
        Me.入荷スペースTabPage.Text = "入荷スペース"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1533, 50)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(803, 742)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        '入荷ピーク時物量比Tb
        '
        Me.入荷ピーク時物量比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷ピーク時物量比Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入荷ピーク時物量比Tb.Location = New System.Drawing.Point(1183, 9)
        Me.入荷ピーク時物量比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷ピーク時物量比Tb.Name = "入荷ピーク時物量比Tb"
        Me.入荷ピーク時物量比Tb.Size = New System.Drawing.Size(36, 25)
        Me.入荷ピーク時物量比Tb.TabIndex = 43
        Me.入荷ピーク時物量比Tb.Text = "30"
        Me.入荷ピーク時物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(887, 15)
        Me.Label94.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(306, 18)
        Me.Label94.TabIndex = 46
        Me.Label94.Text = "ピーク時間帯物量 全物量/日の       %"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(1200, 482)
        Me.Label269.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(32, 18)
        Me.Label269.TabIndex = 49
        Me.Label269.Text = "m2"
        '
        '入荷作業時間Tb
        '
        Me.入荷作業時間Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷作業時間Tb.Location = New System.Drawing.Point(797, 10)
        Me.入荷作業時間Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷作業時間Tb.Name = "入荷作業時間Tb"
        Me.入荷作業時間Tb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.入荷作業時間Tb.Size = New System.Drawing.Size(36, 25)
        Me.入荷作業時間Tb.TabIndex = 44
        Me.入荷作業時間Tb.Text = "6"
        '
        '入荷バース計Tb
        '
        Me.入荷バース計Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入荷バース計Tb.Location = New System.Drawing.Point(847, 474)
        Me.入荷バース計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷バース計Tb.Name = "入荷バース計Tb"
        Me.入荷バース計Tb.ReadOnly = True
        Me.入荷バース計Tb.Size = New System.Drawing.Size(84, 25)
        Me.入荷バース計Tb.TabIndex = 48
        Me.入荷バース計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷スペース面積Tb
        '
        Me.入荷スペース面積Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入荷スペース面積Tb.Location = New System.Drawing.Point(1108, 474)
        Me.入荷スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース面積Tb.Name = "入荷スペース面積Tb"
        Me.入荷スペース面積Tb.ReadOnly = True
        Me.入荷スペース面積Tb.Size = New System.Drawing.Size(87, 25)
        Me.入荷スペース面積Tb.TabIndex = 48
        Me.入荷スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷面積倍率Tb
        '
        Me.入荷面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷面積倍率Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入荷面積倍率Tb.Location = New System.Drawing.Point(1357, 474)
        Me.入荷面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷面積倍率Tb.Name = "入荷面積倍率Tb"
        Me.入荷面積倍率Tb.Size = New System.Drawing.Size(44, 25)
        Me.入荷面積倍率Tb.TabIndex = 39
        Me.入荷面積倍率Tb.Text = "130"
        Me.入荷面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(715, 480)
        Me.Label93.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(112, 18)
        Me.Label93.TabIndex = 47
        Me.Label93.Text = "入荷バース計"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(952, 480)
        Me.Label268.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(146, 18)
        Me.Label268.TabIndex = 47
        Me.Label268.Text = "入荷スペース面積"
        '
        '入荷トラック及び機器の諸元Tbc
        '
        Me.入荷トラック及び機器の諸元Tbc.Controls.Add(Me.入荷計算結果TP)
        Me.入荷トラック及び機器の諸元Tbc.Controls.Add(Me.入荷トラック選択TP)
        Me.入荷トラック及び機器の諸元Tbc.Location = New System.Drawing.Point(17, 612)
        Me.入荷トラック及び機器の諸元Tbc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷トラック及び機器の諸元Tbc.Name = "入荷トラック及び機器の諸元Tbc"
        Me.入荷トラック及び機器の諸元Tbc.SelectedIndex = 0
        Me.入荷トラック及び機器の諸元Tbc.Size = New System.Drawing.Size(1443, 363)
        Me.入荷トラック及び機器の諸元Tbc.TabIndex = 44
        '
        '入荷計算結果TP
        '
        Me.入荷計算結果TP.Controls.Add(Me.入荷スペース計算結果Dgv)
        Me.入荷計算結果TP.Location = New System.Drawing.Point(4, 28)
        Me.入荷計算結果TP.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷計算結果TP.Name = "入荷計算結果TP"
        Me.入荷計算結果TP.Size = New System.Drawing.Size(1435, 331)
        Me.入荷計算結果TP.TabIndex = 7
        Me.入荷計算結果TP.Text = "計算結果"
        Me.入荷計算結果TP.UseVisualStyleBackColor = True
        '
        '入荷スペース計算結果Dgv
        '
        Me.入荷スペース計算結果Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.入荷スペース計算結果Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入荷スペース計算結果Dgv.Location = New System.Drawing.Point(0, 0)
        Me.入荷スペース計算結果Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース計算結果Dgv.Name = "入荷スペース計算結果Dgv"
        Me.入荷スペース計算結果Dgv.RowHeadersWidth = 62
        Me.入荷スペース計算結果Dgv.RowTemplate.Height = 21
        Me.入荷スペース計算結果Dgv.Size = New System.Drawing.Size(1435, 331)
        Me.入荷スペース計算結果Dgv.TabIndex = 0
        '
        '入荷トラック選択TP
        '
        Me.入荷トラック選択TP.Controls.Add(Me.入荷トラック仕様Dgv)
        Me.入荷トラック選択TP.Location = New System.Drawing.Point(4, 28)
        Me.入荷トラック選択TP.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷トラック選択TP.Name = "入荷トラック選択TP"
        Me.入荷トラック選択TP.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷トラック選択TP.Size = New System.Drawing.Size(1435, 331)
        Me.入荷トラック選択TP.TabIndex = 0
        Me.入荷トラック選択TP.Text = "入荷トラック選択"
        Me.入荷トラック選択TP.UseVisualStyleBackColor = True
        '
        '入荷トラック仕様Dgv
        '
        Me.入荷トラック仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.入荷トラック仕様Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入荷トラック仕様Dgv.Location = New System.Drawing.Point(5, 4)
        Me.入荷トラック仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷トラック仕様Dgv.Name = "入荷トラック仕様Dgv"
        Me.入荷トラック仕様Dgv.RowHeadersWidth = 62
        Me.入荷トラック仕様Dgv.RowTemplate.Height = 21
        Me.入荷トラック仕様Dgv.Size = New System.Drawing.Size(1425, 323)
        Me.入荷トラック仕様Dgv.TabIndex = 0
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label126)
        Me.GroupBox33.Controls.Add(Me.平均ケース入数TBox)
        Me.GroupBox33.Controls.Add(Me.ケース高TBox)
        Me.GroupBox33.Controls.Add(Me.ケース奥行TBox)
        Me.GroupBox33.Controls.Add(Me.ケース幅TBox)
        Me.GroupBox33.Controls.Add(Me.Label125)
        Me.GroupBox33.Controls.Add(Me.Label124)
        Me.GroupBox33.Controls.Add(Me.平均ケース出荷分容積TBox)
        Me.GroupBox33.Controls.Add(Me.Label128)
        Me.GroupBox33.Controls.Add(Me.Label127)
        Me.GroupBox33.Controls.Add(Me.Label123)
        Me.GroupBox33.Controls.Add(Me.Label122)
        Me.GroupBox33.Controls.Add(Me.Label120)
        Me.GroupBox33.Controls.Add(Me.Label121)
        Me.GroupBox33.Controls.Add(Me.Label118)
        Me.GroupBox33.Controls.Add(Me.PL高TBox)
        Me.GroupBox33.Controls.Add(Me.PL奥行TBox)
        Me.GroupBox33.Controls.Add(Me.PL全高TBox)
        Me.GroupBox33.Controls.Add(Me.PL幅TBox)
        Me.GroupBox33.Controls.Add(Me.Label119)
        Me.GroupBox33.Location = New System.Drawing.Point(677, 50)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox33.Size = New System.Drawing.Size(753, 220)
        Me.GroupBox33.TabIndex = 42
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "参考"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(42, 170)
        Me.Label126.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(353, 18)
        Me.Label126.TabIndex = 23
        Me.Label126.Text = "入荷トラック台数の計算は容積換算値を使用"
        '
        '平均ケース入数TBox
        '
        Me.平均ケース入数TBox.Location = New System.Drawing.Point(440, 62)
        Me.平均ケース入数TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.平均ケース入数TBox.Name = "平均ケース入数TBox"
        Me.平均ケース入数TBox.ReadOnly = True
        Me.平均ケース入数TBox.Size = New System.Drawing.Size(42, 25)
        Me.平均ケース入数TBox.TabIndex = 22
        Me.平均ケース入数TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース高TBox
        '
        Me.ケース高TBox.Location = New System.Drawing.Point(558, 120)
        Me.ケース高TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース高TBox.Name = "ケース高TBox"
        Me.ケース高TBox.ReadOnly = True
        Me.ケース高TBox.Size = New System.Drawing.Size(42, 25)
        Me.ケース高TBox.TabIndex = 22
        Me.ケース高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース奥行TBox
        '
        Me.ケース奥行TBox.Location = New System.Drawing.Point(373, 120)
        Me.ケース奥行TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース奥行TBox.Name = "ケース奥行TBox"
        Me.ケース奥行TBox.ReadOnly = True
        Me.ケース奥行TBox.Size = New System.Drawing.Size(42, 25)
        Me.ケース奥行TBox.TabIndex = 22
        Me.ケース奥行TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース幅TBox
        '
        Me.ケース幅TBox.Location = New System.Drawing.Point(173, 120)
        Me.ケース幅TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース幅TBox.Name = "ケース幅TBox"
        Me.ケース幅TBox.ReadOnly = True
        Me.ケース幅TBox.Size = New System.Drawing.Size(42, 25)
        Me.ケース幅TBox.TabIndex = 22
        Me.ケース幅TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(58, 124)
        Me.Label125.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(560, 18)
        Me.Label125.TabIndex = 21
        Me.Label125.Text = "平均ケース幅        * 平均ケース奥行         * 平均ケース高         (単位：ｍm)"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(255, 68)
        Me.Label124.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(232, 18)
        Me.Label124.TabIndex = 20
        Me.Label124.Text = "m3   平均ケース入数         バラ"
        '
        '平均ケース出荷分容積TBox
        '
        Me.平均ケース出荷分容積TBox.Location = New System.Drawing.Point(180, 60)
        Me.平均ケース出荷分容積TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.平均ケース出荷分容積TBox.Name = "平均ケース出荷分容積TBox"
        Me.平均ケース出荷分容積TBox.ReadOnly = True
        Me.平均ケース出荷分容積TBox.Size = New System.Drawing.Size(69, 25)
        Me.平均ケース出荷分容積TBox.TabIndex = 19
        Me.平均ケース出荷分容積TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(42, 200)
        Me.Label128.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(344, 18)
        Me.Label128.TabIndex = 18
        Me.Label128.Text = " （入荷PLと保管PLの荷姿が同一とは限らない）"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(42, 98)
        Me.Label127.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(142, 18)
        Me.Label127.TabIndex = 18
        Me.Label127.Text = "ケース寸法イメージ"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(42, 68)
        Me.Label123.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(177, 18)
        Me.Label123.TabIndex = 18
        Me.Label123.Text = "平均ケース出荷分容積"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(555, 32)
        Me.Label122.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(61, 18)
        Me.Label122.TabIndex = 17
        Me.Label122.Text = "ｈ含む）"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(322, 32)
        Me.Label120.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(20, 18)
        Me.Label120.TabIndex = 17
        Me.Label120.Text = "D"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(415, 30)
        Me.Label121.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(78, 18)
        Me.Label121.TabIndex = 17
        Me.Label121.Text = "H  （PL高"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(228, 30)
        Me.Label118.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(21, 18)
        Me.Label118.TabIndex = 17
        Me.Label118.Text = "W"
        '
        'PL高TBox
        '
        Me.PL高TBox.Location = New System.Drawing.Point(502, 26)
        Me.PL高TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL高TBox.Name = "PL高TBox"
        Me.PL高TBox.ReadOnly = True
        Me.PL高TBox.Size = New System.Drawing.Size(47, 25)
        Me.PL高TBox.TabIndex = 16
        Me.PL高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL奥行TBox
        '
        Me.PL奥行TBox.Location = New System.Drawing.Point(253, 26)
        Me.PL奥行TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL奥行TBox.Name = "PL奥行TBox"
        Me.PL奥行TBox.ReadOnly = True
        Me.PL奥行TBox.Size = New System.Drawing.Size(62, 25)
        Me.PL奥行TBox.TabIndex = 16
        Me.PL奥行TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL全高TBox
        '
        Me.PL全高TBox.Location = New System.Drawing.Point(347, 26)
        Me.PL全高TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL全高TBox.Name = "PL全高TBox"
        Me.PL全高TBox.ReadOnly = True
        Me.PL全高TBox.Size = New System.Drawing.Size(62, 25)
        Me.PL全高TBox.TabIndex = 16
        Me.PL全高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL幅TBox
        '
        Me.PL幅TBox.Location = New System.Drawing.Point(160, 24)
        Me.PL幅TBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL幅TBox.Name = "PL幅TBox"
        Me.PL幅TBox.ReadOnly = True
        Me.PL幅TBox.Size = New System.Drawing.Size(62, 25)
        Me.PL幅TBox.TabIndex = 16
        Me.PL幅TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(38, 30)
        Me.Label119.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(104, 18)
        Me.Label119.TabIndex = 15
        Me.Label119.Text = "保管ＰＬ荷姿"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(1265, 480)
        Me.Label90.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(84, 18)
        Me.Label90.TabIndex = 40
        Me.Label90.Text = "面積倍率"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label95)
        Me.GroupBox35.Controls.Add(Me.Label96)
        Me.GroupBox35.Controls.Add(Me.Label105)
        Me.GroupBox35.Controls.Add(Me.Label106)
        Me.GroupBox35.Controls.Add(Me.Label108)
        Me.GroupBox35.Controls.Add(Me.Label109)
        Me.GroupBox35.Controls.Add(Me.入荷方法3トラック積載率Tb)
        Me.GroupBox35.Controls.Add(Me.入荷方法2トラック積載率Tb)
        Me.GroupBox35.Controls.Add(Me.入荷方法1トラック積載率Tb)
        Me.GroupBox35.Controls.Add(Me.入荷方法3全体比Tb)
        Me.GroupBox35.Controls.Add(Me.入荷方法2全体比Tb)
        Me.GroupBox35.Controls.Add(Me.入荷方法1全体比Tb)
        Me.GroupBox35.Controls.Add(Me.Label111)
        Me.GroupBox35.Controls.Add(Me.Label112)
        Me.GroupBox35.Controls.Add(Me.Label113)
        Me.GroupBox35.Controls.Add(Me.Label114)
        Me.GroupBox35.Controls.Add(Me.入荷方式3Cb)
        Me.GroupBox35.Controls.Add(Me.入荷方式2Cb)
        Me.GroupBox35.Controls.Add(Me.入荷方式1Cb)
        Me.GroupBox35.Controls.Add(Me.入荷方法3トラック車種Cb)
        Me.GroupBox35.Controls.Add(Me.入荷方法2トラック車種Cb)
        Me.GroupBox35.Controls.Add(Me.入荷方法1トラック車種Cb)
        Me.GroupBox35.Controls.Add(Me.Label115)
        Me.GroupBox35.Controls.Add(Me.Label116)
        Me.GroupBox35.Controls.Add(Me.Label117)
        Me.GroupBox35.Location = New System.Drawing.Point(17, 372)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox35.Size = New System.Drawing.Size(648, 162)
        Me.GroupBox35.TabIndex = 35
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "入荷方法1"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(413, 126)
        Me.Label95.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(17, 18)
        Me.Label95.TabIndex = 6
        Me.Label95.Text = "%"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(172, 130)
        Me.Label96.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(17, 18)
        Me.Label96.TabIndex = 6
        Me.Label96.Text = "%"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(413, 93)
        Me.Label105.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(17, 18)
        Me.Label105.TabIndex = 6
        Me.Label105.Text = "%"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(172, 98)
        Me.Label106.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(17, 18)
        Me.Label106.TabIndex = 6
        Me.Label106.Text = "%"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(413, 62)
        Me.Label108.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(17, 18)
        Me.Label108.TabIndex = 6
        Me.Label108.Text = "%"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(172, 66)
        Me.Label109.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(17, 18)
        Me.Label109.TabIndex = 6
        Me.Label109.Text = "%"
        '
        '入荷方法3トラック積載率Tb
        '
        Me.入荷方法3トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法3トラック積載率Tb.Location = New System.Drawing.Point(370, 120)
        Me.入荷方法3トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法3トラック積載率Tb.Name = "入荷方法3トラック積載率Tb"
        Me.入荷方法3トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法3トラック積載率Tb.TabIndex = 4
        Me.入荷方法3トラック積載率Tb.Text = "70"
        Me.入荷方法3トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷方法2トラック積載率Tb
        '
        Me.入荷方法2トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法2トラック積載率Tb.Location = New System.Drawing.Point(370, 87)
        Me.入荷方法2トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    End Sub

End Class
