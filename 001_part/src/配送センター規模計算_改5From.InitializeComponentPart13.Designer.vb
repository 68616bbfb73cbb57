Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.プッシュバック棚奥行方向PL数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚奥行方向PL数Tb.Location = New System.Drawing.Point(1213, 56)
        Me.プッシュバック棚奥行方向PL数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚奥行方向PL数Tb.Name = "プッシュバック棚奥行方向PL数Tb"
        Me.プッシュバック棚奥行方向PL数Tb.Size = New System.Drawing.Size(24, 25)
        Me.プッシュバック棚奥行方向PL数Tb.TabIndex = 69
        Me.プッシュバック棚奥行方向PL数Tb.Text = "3"
        Me.プッシュバック棚奥行方向PL数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(1158, 99)
        Me.Label255.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(44, 18)
        Me.Label255.TabIndex = 68
        Me.Label255.Text = "段数"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.プッシュバック棚補助通路幅Tb)
        Me.GroupBox46.Controls.Add(Me.プッシュバック棚補助通路有りRb)
        Me.GroupBox46.Controls.Add(Me.プッシュバック棚補助通路無しRb)
        Me.GroupBox46.Controls.Add(Me.Label234)
        Me.GroupBox46.Location = New System.Drawing.Point(1027, 291)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox46.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox46.TabIndex = 67
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "補助通路"
        '
        'プッシュバック棚補助通路幅Tb
        '
        Me.プッシュバック棚補助通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚補助通路幅Tb.Location = New System.Drawing.Point(190, 22)
        Me.プッシュバック棚補助通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚補助通路幅Tb.Name = "プッシュバック棚補助通路幅Tb"
        Me.プッシュバック棚補助通路幅Tb.Size = New System.Drawing.Size(64, 25)
        Me.プッシュバック棚補助通路幅Tb.TabIndex = 1
        Me.プッシュバック棚補助通路幅Tb.Text = "2000"
        Me.プッシュバック棚補助通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'プッシュバック棚補助通路有りRb
        '
        Me.プッシュバック棚補助通路有りRb.AutoSize = True
        Me.プッシュバック棚補助通路有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚補助通路有りRb.Location = New System.Drawing.Point(98, 27)
        Me.プッシュバック棚補助通路有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚補助通路有りRb.Name = "プッシュバック棚補助通路有りRb"
        Me.プッシュバック棚補助通路有りRb.Size = New System.Drawing.Size(62, 22)
        Me.プッシュバック棚補助通路有りRb.TabIndex = 0
        Me.プッシュバック棚補助通路有りRb.Text = "有り"
        Me.プッシュバック棚補助通路有りRb.UseVisualStyleBackColor = False
        '
        'プッシュバック棚補助通路無しRb
        '
        Me.プッシュバック棚補助通路無しRb.AutoSize = True
        Me.プッシュバック棚補助通路無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚補助通路無しRb.Checked = True
        Me.プッシュバック棚補助通路無しRb.Location = New System.Drawing.Point(17, 28)
        Me.プッシュバック棚補助通路無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚補助通路無しRb.Name = "プッシュバック棚補助通路無しRb"
        Me.プッシュバック棚補助通路無しRb.Size = New System.Drawing.Size(64, 22)
        Me.プッシュバック棚補助通路無しRb.TabIndex = 0
        Me.プッシュバック棚補助通路無しRb.TabStop = True
        Me.プッシュバック棚補助通路無しRb.Text = "無し"
        Me.プッシュバック棚補助通路無しRb.UseVisualStyleBackColor = False
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(258, 32)
        Me.Label234.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(34, 18)
        Me.Label234.TabIndex = 15
        Me.Label234.Text = "mm"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(1285, 222)
        Me.Label235.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(34, 18)
        Me.Label235.TabIndex = 59
        Me.Label235.Text = "mm"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(1285, 190)
        Me.Label236.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(34, 18)
        Me.Label236.TabIndex = 60
        Me.Label236.Text = "mm"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 18
        Me.ListBox5.Items.AddRange(New Object() {"注；最上段保管底面が5000mmを", "     超えると設置計算面積が2倍", "     になります"})
        Me.ListBox5.Location = New System.Drawing.Point(1020, 356)
        Me.ListBox5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(301, 58)
        Me.ListBox5.TabIndex = 65
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(1035, 222)
        Me.Label237.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(152, 18)
        Me.Label237.TabIndex = 61
        Me.Label237.Text = "最上段保管底面高"
        '
        'プッシュバック棚面積倍率Tb
        '
        Me.プッシュバック棚面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚面積倍率Tb.Location = New System.Drawing.Point(1213, 21)
        Me.プッシュバック棚面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚面積倍率Tb.Name = "プッシュバック棚面積倍率Tb"
        Me.プッシュバック棚面積倍率Tb.Size = New System.Drawing.Size(44, 25)
        Me.プッシュバック棚面積倍率Tb.TabIndex = 62
        Me.プッシュバック棚面積倍率Tb.Text = "120"
        Me.プッシュバック棚面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'プッシュバック棚最上段保管底面高Tb
        '
        Me.プッシュバック棚最上段保管底面高Tb.Location = New System.Drawing.Point(1212, 216)
        Me.プッシュバック棚最上段保管底面高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚最上段保管底面高Tb.Name = "プッシュバック棚最上段保管底面高Tb"
        Me.プッシュバック棚最上段保管底面高Tb.ReadOnly = True
        Me.プッシュバック棚最上段保管底面高Tb.Size = New System.Drawing.Size(67, 25)
        Me.プッシュバック棚最上段保管底面高Tb.TabIndex = 55
        Me.プッシュバック棚最上段保管底面高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(1097, 184)
        Me.Label238.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(98, 18)
        Me.Label238.TabIndex = 63
        Me.Label238.Text = "必要有効高"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(1265, 27)
        Me.Label239.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(17, 18)
        Me.Label239.TabIndex = 64
        Me.Label239.Text = "%"
        '
        'プッシュバック棚必要有効高Tb
        '
        Me.プッシュバック棚必要有効高Tb.Location = New System.Drawing.Point(1212, 180)
        Me.プッシュバック棚必要有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚必要有効高Tb.Name = "プッシュバック棚必要有効高Tb"
        Me.プッシュバック棚必要有効高Tb.ReadOnly = True
        Me.プッシュバック棚必要有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.プッシュバック棚必要有効高Tb.TabIndex = 56
        Me.プッシュバック棚必要有効高Tb.Text = "0"
        Me.プッシュバック棚必要有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(1065, 27)
        Me.Label240.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(116, 18)
        Me.Label240.TabIndex = 57
        Me.Label240.Text = "設備面積倍率"
        '
        'プッシュバック棚段数Tb
        '
        Me.プッシュバック棚段数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プッシュバック棚段数Tb.Location = New System.Drawing.Point(1213, 94)
        Me.プッシュバック棚段数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚段数Tb.Name = "プッシュバック棚段数Tb"
        Me.プッシュバック棚段数Tb.Size = New System.Drawing.Size(24, 25)
        Me.プッシュバック棚段数Tb.TabIndex = 58
        Me.プッシュバック棚段数Tb.Text = "4"
        Me.プッシュバック棚段数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(1078, 60)
        Me.Label241.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(119, 18)
        Me.Label241.TabIndex = 54
        Me.Label241.Text = "奥行方向PL数"
        '
        'プッシュバック棚スペース計算Dgv
        '
        Me.プッシュバック棚スペース計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.プッシュバック棚スペース計算Dgv.Location = New System.Drawing.Point(8, 10)
        Me.プッシュバック棚スペース計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚スペース計算Dgv.Name = "プッシュバック棚スペース計算Dgv"
        Me.プッシュバック棚スペース計算Dgv.RowHeadersWidth = 62
        Me.プッシュバック棚スペース計算Dgv.RowTemplate.Height = 21
        Me.プッシュバック棚スペース計算Dgv.Size = New System.Drawing.Size(847, 405)
        Me.プッシュバック棚スペース計算Dgv.TabIndex = 53
        '
        'PL自動倉庫Tp
        '
        Me.PL自動倉庫Tp.Controls.Add(Me.TextBox18)
        Me.PL自動倉庫Tp.Controls.Add(Me.保管スペース_床ピットTb)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label308)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label300)
        Me.PL自動倉庫Tp.Controls.Add(Me.保管スペース_自動倉庫の取り扱い)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label263)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label262)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label261)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label248)
        Me.PL自動倉庫Tp.Controls.Add(Me.Pl自動倉庫_有効高Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫連数Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫段数Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫基数Cb)
        Me.PL自動倉庫Tp.Controls.Add(Me.GroupBox47)
        Me.PL自動倉庫Tp.Controls.Add(Me.ListBox6)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label245)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫必要アイテム数Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫必要保管量Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.自動倉庫設置面積ATb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫床換算率Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫最上段保管底面高Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label243A)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label244)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label243)
        Me.PL自動倉庫Tp.Controls.Add(Me.自動倉庫必要幅Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.自動倉庫設置面積Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label246)
        Me.PL自動倉庫Tp.Controls.Add(Me.自動倉庫必要長Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫必要有効高Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label260)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label259)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫保管数Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.PL自動倉庫列数Tb)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label256)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label257)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label247)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label258)
        Me.PL自動倉庫Tp.Controls.Add(Me.Label254)
        Me.PL自動倉庫Tp.Location = New System.Drawing.Point(4, 28)
        Me.PL自動倉庫Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫Tp.Name = "PL自動倉庫Tp"
        Me.PL自動倉庫Tp.Size = New System.Drawing.Size(1439, 450)
        Me.PL自動倉庫Tp.TabIndex = 6
        Me.PL自動倉庫Tp.Text = "PL自動倉庫"
        Me.PL自動倉庫Tp.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(45, 344)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(337, 42)
        Me.TextBox18.TabIndex = 78
        Me.TextBox18.Text = "＊＊自動倉庫は基数高さにより部材が大きく変わります（メーカに確認ください）"
        '
        '保管スペース_床ピットTb
        '
        Me.保管スペース_床ピットTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_床ピットTb.Location = New System.Drawing.Point(247, 292)
        Me.保管スペース_床ピットTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_床ピットTb.Name = "保管スペース_床ピットTb"
        Me.保管スペース_床ピットTb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース_床ピットTb.TabIndex = 77
        Me.保管スペース_床ピットTb.Text = "0"
        Me.保管スペース_床ピットTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(140, 298)
        Me.Label308.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(88, 18)
        Me.Label308.TabIndex = 76
        Me.Label308.Text = "床掘り下げ"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(857, 177)
        Me.Label300.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(74, 18)
        Me.Label300.TabIndex = 5
        Me.Label300.Text = "有効高さ"
        '
        '保管スペース_自動倉庫の取り扱い
        '
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.有効高_1階Rb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.保管スペース_1階3階吹抜Tb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.有効高_1_2階吹抜けRb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.有効高_1_3階吹抜けRb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.保管スペース_1階2階吹抜Tb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.有効高_別棟Rb)
        Me.保管スペース_自動倉庫の取り扱い.Controls.Add(Me.保管スペース_1階Tb)
        Me.保管スペース_自動倉庫の取り扱い.Location = New System.Drawing.Point(25, 111)
        Me.保管スペース_自動倉庫の取り扱い.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_自動倉庫の取り扱い.Name = "保管スペース_自動倉庫の取り扱い"
        Me.保管スペース_自動倉庫の取り扱い.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_自動倉庫の取り扱い.Size = New System.Drawing.Size(353, 178)
        Me.保管スペース_自動倉庫の取り扱い.TabIndex = 74
        Me.保管スペース_自動倉庫の取り扱い.TabStop = False
        Me.保管スペース_自動倉庫の取り扱い.Text = "PL自動倉庫の取り扱い"
        '
        '有効高_1階Rb
        '
        Me.有効高_1階Rb.AutoSize = True
        Me.有効高_1階Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.有効高_1階Rb.Location = New System.Drawing.Point(13, 63)
        Me.有効高_1階Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.有効高_1階Rb.Name = "有効高_1階Rb"
        Me.有効高_1階Rb.Size = New System.Drawing.Size(126, 22)
        Me.有効高_1階Rb.TabIndex = 75
        Me.有効高_1階Rb.Text = "1階有効高さ"
        Me.有効高_1階Rb.UseVisualStyleBackColor = False
        '
        '保管スペース_1階3階吹抜Tb
        '
        Me.保管スペース_1階3階吹抜Tb.Location = New System.Drawing.Point(225, 134)
        Me.保管スペース_1階3階吹抜Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_1階3階吹抜Tb.Name = "保管スペース_1階3階吹抜Tb"
        Me.保管スペース_1階3階吹抜Tb.ReadOnly = True
        Me.保管スペース_1階3階吹抜Tb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース_1階3階吹抜Tb.TabIndex = 69
        Me.保管スペース_1階3階吹抜Tb.Text = "0"
        Me.保管スペース_1階3階吹抜Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '有効高_1_2階吹抜けRb
        '
        Me.有効高_1_2階吹抜けRb.AutoSize = True
        Me.有効高_1_2階吹抜けRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.有効高_1_2階吹抜けRb.Checked = True
        Me.有効高_1_2階吹抜けRb.Location = New System.Drawing.Point(13, 99)
        Me.有効高_1_2階吹抜けRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.有効高_1_2階吹抜けRb.Name = "有効高_1_2階吹抜けRb"
        Me.有効高_1_2階吹抜けRb.Size = New System.Drawing.Size(189, 22)
        Me.有効高_1_2階吹抜けRb.TabIndex = 1
        Me.有効高_1_2階吹抜けRb.TabStop = True
        Me.有効高_1_2階吹抜けRb.Text = "1階2階吹抜有効高さ"
        Me.有効高_1_2階吹抜けRb.UseVisualStyleBackColor = False
        '
        '有効高_1_3階吹抜けRb
        '
        Me.有効高_1_3階吹抜けRb.AutoSize = True
        Me.有効高_1_3階吹抜けRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.有効高_1_3階吹抜けRb.Location = New System.Drawing.Point(13, 135)
        Me.有効高_1_3階吹抜けRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.有効高_1_3階吹抜けRb.Name = "有効高_1_3階吹抜けRb"
        Me.有効高_1_3階吹抜けRb.Size = New System.Drawing.Size(189, 22)
        Me.有効高_1_3階吹抜けRb.TabIndex = 1
        Me.有効高_1_3階吹抜けRb.Text = "1階3階吹抜有効高さ"
        Me.有効高_1_3階吹抜けRb.UseVisualStyleBackColor = False
        '
        '保管スペース_1階2階吹抜Tb
        '
        Me.保管スペース_1階2階吹抜Tb.Location = New System.Drawing.Point(225, 98)
        Me.保管スペース_1階2階吹抜Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_1階2階吹抜Tb.Name = "保管スペース_1階2階吹抜Tb"
        Me.保管スペース_1階2階吹抜Tb.ReadOnly = True
        Me.保管スペース_1階2階吹抜Tb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース_1階2階吹抜Tb.TabIndex = 69
        Me.保管スペース_1階2階吹抜Tb.Text = "0"
        Me.保管スペース_1階2階吹抜Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '有効高_別棟Rb
        '
        Me.有効高_別棟Rb.AutoSize = True
        Me.有効高_別棟Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.有効高_別棟Rb.Location = New System.Drawing.Point(13, 32)
        Me.有効高_別棟Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.有効高_別棟Rb.Name = "有効高_別棟Rb"
        Me.有効高_別棟Rb.Size = New System.Drawing.Size(176, 22)
        Me.有効高_別棟Rb.TabIndex = 0
        Me.有効高_別棟Rb.Text = "別棟  高さ制限28M"
        Me.有効高_別棟Rb.UseVisualStyleBackColor = False
        '
        '保管スペース_1階Tb
        '
        Me.保管スペース_1階Tb.Location = New System.Drawing.Point(225, 62)
        Me.保管スペース_1階Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_1階Tb.Name = "保管スペース_1階Tb"
        Me.保管スペース_1階Tb.ReadOnly = True
        Me.保管スペース_1階Tb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース_1階Tb.TabIndex = 69
        Me.保管スペース_1階Tb.Text = "0"
        Me.保管スペース_1階Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(595, 332)
        Me.Label263.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(163, 18)
        Me.Label263.TabIndex = 73
        Me.Label263.Text = "自動倉庫設置面積A"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(1018, 291)
        Me.Label262.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(26, 18)
        Me.Label262.TabIndex = 72
        Me.Label262.Text = "倍"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(850, 291)
        Me.Label261.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(80, 18)
        Me.Label261.TabIndex = 71
        Me.Label261.Text = "床換算率"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(865, 332)
        Me.Label248.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(30, 18)
        Me.Label248.TabIndex = 70
        Me.Label248.Text = "m2"
        '
        'Pl自動倉庫_有効高Tb
        '
        Me.Pl自動倉庫_有効高Tb.Location = New System.Drawing.Point(943, 172)
        Me.Pl自動倉庫_有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Pl自動倉庫_有効高Tb.Name = "Pl自動倉庫_有効高Tb"
        Me.Pl自動倉庫_有効高Tb.ReadOnly = True
        Me.Pl自動倉庫_有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.Pl自動倉庫_有効高Tb.TabIndex = 69
        Me.Pl自動倉庫_有効高Tb.Text = "0"
        Me.Pl自動倉庫_有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫連数Tb
        '
        Me.PL自動倉庫連数Tb.Location = New System.Drawing.Point(825, 36)
        Me.PL自動倉庫連数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫連数Tb.Name = "PL自動倉庫連数Tb"
        Me.PL自動倉庫連数Tb.ReadOnly = True
        Me.PL自動倉庫連数Tb.Size = New System.Drawing.Size(34, 25)
        Me.PL自動倉庫連数Tb.TabIndex = 69
        '
        'PL自動倉庫段数Tb
        '
        Me.PL自動倉庫段数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL自動倉庫段数Tb.Location = New System.Drawing.Point(700, 36)
        Me.PL自動倉庫段数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫段数Tb.Name = "PL自動倉庫段数Tb"
        Me.PL自動倉庫段数Tb.Size = New System.Drawing.Size(34, 25)
        Me.PL自動倉庫段数Tb.TabIndex = 69
        Me.PL自動倉庫段数Tb.Text = "7"
        Me.PL自動倉庫段数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫基数Cb
        '
        Me.PL自動倉庫基数Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL自動倉庫基数Cb.FormattingEnabled = True
        Me.PL自動倉庫基数Cb.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.PL自動倉庫基数Cb.Location = New System.Drawing.Point(567, 38)
        Me.PL自動倉庫基数Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫基数Cb.Name = "PL自動倉庫基数Cb"
        Me.PL自動倉庫基数Cb.Size = New System.Drawing.Size(52, 26)
        Me.PL自動倉庫基数Cb.TabIndex = 68
        Me.PL自動倉庫基数Cb.Text = "1"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.PL自動倉庫備考L)
        Me.GroupBox47.Controls.Add(Me.PL自動倉庫補助通路幅Tb)
        Me.GroupBox47.Controls.Add(Me.PL自動倉庫補助通路有りRb)
        Me.GroupBox47.Controls.Add(Me.PL自動倉庫補助通路無しRb)
        Me.GroupBox47.Controls.Add(Me.Label242)
        Me.GroupBox47.Location = New System.Drawing.Point(510, 112)
        Me.GroupBox47.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox47.Size = New System.Drawing.Size(332, 56)
        Me.GroupBox47.TabIndex = 67
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "入出庫通路"
        '
        'PL自動倉庫備考L
        '
        Me.PL自動倉庫備考L.AutoSize = True
        Me.PL自動倉庫備考L.Location = New System.Drawing.Point(28, 60)
        Me.PL自動倉庫備考L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.PL自動倉庫備考L.Name = "PL自動倉庫備考L"
        Me.PL自動倉庫備考L.Size = New System.Drawing.Size(0, 18)
        Me.PL自動倉庫備考L.TabIndex = 16
        '
        'PL自動倉庫補助通路幅Tb
        '
        Me.PL自動倉庫補助通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL自動倉庫補助通路幅Tb.Location = New System.Drawing.Point(190, 16)
        Me.PL自動倉庫補助通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫補助通路幅Tb.Name = "PL自動倉庫補助通路幅Tb"
        Me.PL自動倉庫補助通路幅Tb.Size = New System.Drawing.Size(64, 25)
        Me.PL自動倉庫補助通路幅Tb.TabIndex = 1
        Me.PL自動倉庫補助通路幅Tb.Text = "3000"
        Me.PL自動倉庫補助通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫補助通路有りRb
        '
        Me.PL自動倉庫補助通路有りRb.AutoSize = True
        Me.PL自動倉庫補助通路有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL自動倉庫補助通路有りRb.Location = New System.Drawing.Point(98, 21)
        Me.PL自動倉庫補助通路有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫補助通路有りRb.Name = "PL自動倉庫補助通路有りRb"
        Me.PL自動倉庫補助通路有りRb.Size = New System.Drawing.Size(62, 22)
        Me.PL自動倉庫補助通路有りRb.TabIndex = 0
        Me.PL自動倉庫補助通路有りRb.Text = "有り"
        Me.PL自動倉庫補助通路有りRb.UseVisualStyleBackColor = False
        '
        'PL自動倉庫補助通路無しRb
        '
        Me.PL自動倉庫補助通路無しRb.AutoSize = True
        Me.PL自動倉庫補助通路無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL自動倉庫補助通路無しRb.Checked = True
        Me.PL自動倉庫補助通路無しRb.Location = New System.Drawing.Point(17, 20)
        Me.PL自動倉庫補助通路無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫補助通路無しRb.Name = "PL自動倉庫補助通路無しRb"
        Me.PL自動倉庫補助通路無しRb.Size = New System.Drawing.Size(64, 22)
        Me.PL自動倉庫補助通路無しRb.TabIndex = 0
        Me.PL自動倉庫補助通路無しRb.TabStop = True
        Me.PL自動倉庫補助通路無しRb.Text = "無し"
        Me.PL自動倉庫補助通路無しRb.UseVisualStyleBackColor = False
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(258, 26)
        Me.Label242.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(34, 18)
        Me.Label242.TabIndex = 15
        Me.Label242.Text = "mm"
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 18
        Me.ListBox6.Items.AddRange(New Object() {"注；最上段保管底面が5000mmを超えると設置計算面積", "    が2倍になります （5000mmピッチで階層カウント）"})
        Me.ListBox6.Location = New System.Drawing.Point(552, 369)
        Me.ListBox6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(479, 58)
        Me.ListBox6.TabIndex = 65
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(768, 249)
        Me.Label245.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 18)
        Me.Label245.TabIndex = 61
        Me.Label245.Text = "最上段保管底面高"
        '
        'PL自動倉庫必要アイテム数Tb
        '
        Me.PL自動倉庫必要アイテム数Tb.Location = New System.Drawing.Point(158, 15)
        Me.PL自動倉庫必要アイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫必要アイテム数Tb.Name = "PL自動倉庫必要アイテム数Tb"
        Me.PL自動倉庫必要アイテム数Tb.ReadOnly = True
        Me.PL自動倉庫必要アイテム数Tb.Size = New System.Drawing.Size(71, 25)
        Me.PL自動倉庫必要アイテム数Tb.TabIndex = 62
        Me.PL自動倉庫必要アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫必要保管量Tb
        '
        Me.PL自動倉庫必要保管量Tb.Location = New System.Drawing.Point(158, 52)
        Me.PL自動倉庫必要保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫必要保管量Tb.Name = "PL自動倉庫必要保管量Tb"
        Me.PL自動倉庫必要保管量Tb.ReadOnly = True
        Me.PL自動倉庫必要保管量Tb.Size = New System.Drawing.Size(71, 25)
        Me.PL自動倉庫必要保管量Tb.TabIndex = 62
        Me.PL自動倉庫必要保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '自動倉庫設置面積ATb
        '
        Me.自動倉庫設置面積ATb.Location = New System.Drawing.Point(780, 324)
        Me.自動倉庫設置面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.自動倉庫設置面積ATb.Name = "自動倉庫設置面積ATb"
        Me.自動倉庫設置面積ATb.ReadOnly = True
        Me.自動倉庫設置面積ATb.Size = New System.Drawing.Size(79, 25)
        Me.自動倉庫設置面積ATb.TabIndex = 55
        Me.自動倉庫設置面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫床換算率Tb
        '
        Me.PL自動倉庫床換算率Tb.Location = New System.Drawing.Point(943, 284)
        Me.PL自動倉庫床換算率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫床換算率Tb.Name = "PL自動倉庫床換算率Tb"
        Me.PL自動倉庫床換算率Tb.ReadOnly = True
        Me.PL自動倉庫床換算率Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL自動倉庫床換算率Tb.TabIndex = 55
        Me.PL自動倉庫床換算率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫最上段保管底面高Tb
        '
        Me.PL自動倉庫最上段保管底面高Tb.Location = New System.Drawing.Point(943, 243)
        Me.PL自動倉庫最上段保管底面高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫最上段保管底面高Tb.Name = "PL自動倉庫最上段保管底面高Tb"
        Me.PL自動倉庫最上段保管底面高Tb.ReadOnly = True
        Me.PL自動倉庫最上段保管底面高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL自動倉庫最上段保管底面高Tb.TabIndex = 55
        Me.PL自動倉庫最上段保管底面高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label243A
        '
        Me.Label243A.AutoSize = True
        Me.Label243A.Location = New System.Drawing.Point(493, 213)
        Me.Label243A.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label243A.Name = "Label243A"
        Me.Label243A.Size = New System.Drawing.Size(134, 18)
        Me.Label243A.TabIndex = 63
        Me.Label243A.Text = "自動倉庫必要幅"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(477, 291)
        Me.Label244.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(152, 18)
        Me.Label244.TabIndex = 63
        Me.Label244.Text = "自動倉庫設置面積"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(493, 246)
        Me.Label243.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(134, 18)
        Me.Label243.TabIndex = 63
        Me.Label243.Text = "自動倉庫必要長"
        '
        '自動倉庫必要幅Tb
        '
        Me.自動倉庫必要幅Tb.Location = New System.Drawing.Point(648, 208)
        Me.自動倉庫必要幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.自動倉庫必要幅Tb.Name = "自動倉庫必要幅Tb"
        Me.自動倉庫必要幅Tb.ReadOnly = True
        Me.自動倉庫必要幅Tb.Size = New System.Drawing.Size(67, 25)
        Me.自動倉庫必要幅Tb.TabIndex = 56
        Me.自動倉庫必要幅Tb.Text = "0"
        Me.自動倉庫必要幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '自動倉庫設置面積Tb
        '
        Me.自動倉庫設置面積Tb.Location = New System.Drawing.Point(647, 284)
        Me.自動倉庫設置面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.自動倉庫設置面積Tb.Name = "自動倉庫設置面積Tb"
        Me.自動倉庫設置面積Tb.ReadOnly = True
        Me.自動倉庫設置面積Tb.Size = New System.Drawing.Size(67, 25)
        Me.自動倉庫設置面積Tb.TabIndex = 56
        Me.自動倉庫設置面積Tb.Text = "0"
        Me.自動倉庫設置面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(830, 213)
        Me.Label246.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(98, 18)
        Me.Label246.TabIndex = 63
        Me.Label246.Text = "必要有効高"
        '
        '自動倉庫必要長Tb
        '
        Me.自動倉庫必要長Tb.Location = New System.Drawing.Point(648, 242)
        Me.自動倉庫必要長Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.自動倉庫必要長Tb.Name = "自動倉庫必要長Tb"
        Me.自動倉庫必要長Tb.ReadOnly = True
        Me.自動倉庫必要長Tb.Size = New System.Drawing.Size(67, 25)
        Me.自動倉庫必要長Tb.TabIndex = 56
        Me.自動倉庫必要長Tb.Text = "0"
        Me.自動倉庫必要長Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫必要有効高Tb
        '
        Me.PL自動倉庫必要有効高Tb.Location = New System.Drawing.Point(943, 208)
        Me.PL自動倉庫必要有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫必要有効高Tb.Name = "PL自動倉庫必要有効高Tb"
        Me.PL自動倉庫必要有効高Tb.ReadOnly = True
        Me.PL自動倉庫必要有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL自動倉庫必要有効高Tb.TabIndex = 56
        Me.PL自動倉庫必要有効高Tb.Text = "0"
        Me.PL自動倉庫必要有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(22, 22)
        Me.Label260.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(118, 18)
        Me.Label260.TabIndex = 57
        Me.Label260.Text = "保管アイテム数"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(8, 60)
        Me.Label259.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(129, 18)
        Me.Label259.TabIndex = 57
        Me.Label259.Text = "必要保管量(PL)"
        '
        'PL自動倉庫保管数Tb
        '
        Me.PL自動倉庫保管数Tb.Location = New System.Drawing.Point(800, 75)
        Me.PL自動倉庫保管数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫保管数Tb.Name = "PL自動倉庫保管数Tb"
        Me.PL自動倉庫保管数Tb.ReadOnly = True
        Me.PL自動倉庫保管数Tb.Size = New System.Drawing.Size(109, 25)
        Me.PL自動倉庫保管数Tb.TabIndex = 58
        Me.PL自動倉庫保管数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫列数Tb
        '
        Me.PL自動倉庫列数Tb.Location = New System.Drawing.Point(570, 75)
        Me.PL自動倉庫列数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫列数Tb.Name = "PL自動倉庫列数Tb"
        Me.PL自動倉庫列数Tb.ReadOnly = True
        Me.PL自動倉庫列数Tb.Size = New System.Drawing.Size(24, 25)
        Me.PL自動倉庫列数Tb.TabIndex = 58
        Me.PL自動倉庫列数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(515, 42)
        Me.Label256.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(44, 18)
        Me.Label256.TabIndex = 54
        Me.Label256.Text = "基数"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(645, 42)
        Me.Label257.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(44, 18)
        Me.Label257.TabIndex = 54
        Me.Label257.Text = "段数"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(645, 82)
        Me.Label247.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(134, 18)
        Me.Label247.TabIndex = 54
        Me.Label247.Text = "自動倉庫保管数"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(515, 82)
        Me.Label258.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(44, 18)
        Me.Label258.TabIndex = 54
        Me.Label258.Text = "列数"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(770, 42)
        Me.Label254.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(44, 18)
        Me.Label254.TabIndex = 54
        Me.Label254.Text = "連数"
        '
        '出荷ランクと保管設備割当G
        '
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.出荷ランクと保管設備割当Dgv)
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.保管スペース_I_D設備Cb)
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.保管スペース_I_B設備Cb)
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.保管スペース_I_C設備Cb)
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.保管スペース_I_A2設備Cb)
        Me.出荷ランクと保管設備割当G.Controls.Add(Me.保管スペース_I_A1設備Cb)
        Me.出荷ランクと保管設備割当G.Location = New System.Drawing.Point(33, 51)
        Me.出荷ランクと保管設備割当G.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷ランクと保管設備割当G.Name = "出荷ランクと保管設備割当G"
        Me.出荷ランクと保管設備割当G.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷ランクと保管設備割当G.Size = New System.Drawing.Size(1470, 496)
        Me.出荷ランクと保管設備割当G.TabIndex = 22
        Me.出荷ランクと保管設備割当G.TabStop = False
        Me.出荷ランクと保管設備割当G.Text = "出荷ランクと保管設備割付"
        '
        '出荷ランクと保管設備割当Dgv
        '
        Me.出荷ランクと保管設備割当Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷ランクと保管設備割当Dgv.Location = New System.Drawing.Point(7, 48)
        Me.出荷ランクと保管設備割当Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷ランクと保管設備割当Dgv.Name = "出荷ランクと保管設備割当Dgv"
        Me.出荷ランクと保管設備割当Dgv.RowHeadersWidth = 62
        Me.出荷ランクと保管設備割当Dgv.RowTemplate.Height = 21
        Me.出荷ランクと保管設備割当Dgv.Size = New System.Drawing.Size(1458, 440)
        Me.出荷ランクと保管設備割当Dgv.TabIndex = 2
        '
        '保管スペース_I_D設備Cb
        '
        Me.保管スペース_I_D設備Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_I_D設備Cb.FormattingEnabled = True
        Me.保管スペース_I_D設備Cb.Items.AddRange(New Object() {"固定PL棚", "PL電動棚1", "PL電動棚2", "プッシュバック棚", "PL自動倉庫"})
        Me.保管スペース_I_D設備Cb.Location = New System.Drawing.Point(923, 16)
        Me.保管スペース_I_D設備Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_I_D設備Cb.Name = "保管スペース_I_D設備Cb"
        Me.保管スペース_I_D設備Cb.Size = New System.Drawing.Size(156, 26)
        Me.保管スペース_I_D設備Cb.TabIndex = 0
        Me.保管スペース_I_D設備Cb.Text = "固定PL棚"
        '
        '保管スペース_I_B設備Cb
        '
        Me.保管スペース_I_B設備Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_I_B設備Cb.FormattingEnabled = True
        Me.保管スペース_I_B設備Cb.Items.AddRange(New Object() {"固定PL棚", "PL電動棚1", "PL電動棚2", "プッシュバック棚", "PL自動倉庫"})
        Me.保管スペース_I_B設備Cb.Location = New System.Drawing.Point(588, 16)
        Me.保管スペース_I_B設備Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_I_B設備Cb.Name = "保管スペース_I_B設備Cb"
        Me.保管スペース_I_B設備Cb.Size = New System.Drawing.Size(156, 26)
        Me.保管スペース_I_B設備Cb.TabIndex = 0
        Me.保管スペース_I_B設備Cb.Text = "PL電動棚2"
        '
        '保管スペース_I_C設備Cb
        '
        Me.保管スペース_I_C設備Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_I_C設備Cb.FormattingEnabled = True
        Me.保管スペース_I_C設備Cb.Items.AddRange(New Object() {"固定PL棚", "PL電動棚1", "PL電動棚2", "プッシュバック棚", "PL自動倉庫"})
        Me.保管スペース_I_C設備Cb.Location = New System.Drawing.Point(757, 16)
        Me.保管スペース_I_C設備Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_I_C設備Cb.Name = "保管スペース_I_C設備Cb"
        Me.保管スペース_I_C設備Cb.Size = New System.Drawing.Size(156, 26)
        Me.保管スペース_I_C設備Cb.TabIndex = 0
        Me.保管スペース_I_C設備Cb.Text = "固定PL棚"
        '
        '保管スペース_I_A2設備Cb
        '
        Me.保管スペース_I_A2設備Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_I_A2設備Cb.FormattingEnabled = True
        Me.保管スペース_I_A2設備Cb.Items.AddRange(New Object() {"直積み", "固定PL棚", "PL電動棚1", "PL電動棚2", "プッシュバック棚", "PL自動倉庫"})
        Me.保管スペース_I_A2設備Cb.Location = New System.Drawing.Point(422, 16)
        Me.保管スペース_I_A2設備Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_I_A2設備Cb.Name = "保管スペース_I_A2設備Cb"
        Me.保管スペース_I_A2設備Cb.Size = New System.Drawing.Size(156, 26)
        Me.保管スペース_I_A2設備Cb.TabIndex = 0
        Me.保管スペース_I_A2設備Cb.Text = "PL電動棚1"
        '
        '保管スペース_I_A1設備Cb
        '
        Me.保管スペース_I_A1設備Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_I_A1設備Cb.FormattingEnabled = True
        Me.保管スペース_I_A1設備Cb.Items.AddRange(New Object() {"直積み", "固定PL棚", "PL電動棚1", "PL電動棚2", "プッシュバック棚", "PL自動倉庫"})
        Me.保管スペース_I_A1設備Cb.Location = New System.Drawing.Point(257, 16)
        Me.保管スペース_I_A1設備Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_I_A1設備Cb.Name = "保管スペース_I_A1設備Cb"
        Me.保管スペース_I_A1設備Cb.Size = New System.Drawing.Size(156, 26)
        Me.保管スペース_I_A1設備Cb.TabIndex = 0
        Me.保管スペース_I_A1設備Cb.Text = "PL自動倉庫"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label301)
        Me.GroupBox1.Controls.Add(Me.Label287)
        Me.GroupBox1.Controls.Add(Me.保管スペース_1階床高Tb)
        Me.GroupBox1.Controls.Add(Me.保管スペース_天井厚Tb)
        Me.GroupBox1.Controls.Add(Me.Label253)
        Me.GroupBox1.Controls.Add(Me.Label216)
        Me.GroupBox1.Controls.Add(Me.Label310)
        Me.GroupBox1.Controls.Add(Me.Label307)
        Me.GroupBox1.Controls.Add(Me.Label215)
        Me.GroupBox1.Controls.Add(Me.Label212)
        Me.GroupBox1.Controls.Add(Me.保管スペース_各階有効高Tb)
        Me.GroupBox1.Controls.Add(Me.Label210)
        Me.GroupBox1.Controls.Add(Me.Label214)
        Me.GroupBox1.Controls.Add(Me.Label211)
        Me.GroupBox1.Controls.Add(Me.保管スペース保管量計Tb)
        Me.GroupBox1.Controls.Add(Me.保管スペース面積A計Tb)
        Me.GroupBox1.Controls.Add(Me.保管スペース面積計Tb)
        Me.GroupBox1.Controls.Add(Me.Label252)
        Me.GroupBox1.Controls.Add(Me.Label286)
        Me.GroupBox1.Controls.Add(Me.Label213)
        Me.GroupBox1.Controls.Add(Me.PL自動倉庫スペース面積ATb)
        Me.GroupBox1.Controls.Add(Me.PL自動倉庫スペース保管量Tb)
        Me.GroupBox1.Controls.Add(Me.PL自動倉庫スペース面積Tb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚2スペース面積ATb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚2スペース保管量Tb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚2スペース面積Tb)
        Me.GroupBox1.Controls.Add(Me.プッシュバック棚スペース面積ATb)
        Me.GroupBox1.Controls.Add(Me.プッシュバック棚スペース保管量Tb)
        Me.GroupBox1.Controls.Add(Me.プッシュバック棚スペース面積Tb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚1スペース面積ATb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚1スペース保管量Tb)
        Me.GroupBox1.Controls.Add(Me.PL電動棚1スペース面積Tb)
        Me.GroupBox1.Controls.Add(Me.固定PL棚スペース面積ATb)
        Me.GroupBox1.Controls.Add(Me.固定PL棚スペース保管量Tb)
        Me.GroupBox1.Controls.Add(Me.固定PL棚スペース面積Tb)
        Me.GroupBox1.Controls.Add(Me.保管スペース_必要保管量Tb)
        Me.GroupBox1.Location = New System.Drawing.Point(1720, 644)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(468, 444)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "保管設備と面積"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(68, 72)
        Me.Label301.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(110, 18)
        Me.Label301.TabIndex = 5
        Me.Label301.Text = "各階有効高さ"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(63, 416)
        Me.Label287.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(327, 18)
        Me.Label287.TabIndex = 4
        Me.Label287.Text = "面積Aは、容積換算面積で容積計算に必要"
        '
        '保管スペース_1階床高Tb
        '
        Me.保管スペース_1階床高Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_1階床高Tb.Location = New System.Drawing.Point(153, 28)
        Me.保管スペース_1階床高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_1階床高Tb.Name = "保管スペース_1階床高Tb"
        Me.保管スペース_1階床高Tb.Size = New System.Drawing.Size(49, 25)
        Me.保管スペース_1階床高Tb.TabIndex = 77
        Me.保管スペース_1階床高Tb.Text = "1000"
        Me.保管スペース_1階床高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '保管スペース_天井厚Tb
        '
        Me.保管スペース_天井厚Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_天井厚Tb.Location = New System.Drawing.Point(372, 66)
        Me.保管スペース_天井厚Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_天井厚Tb.Name = "保管スペース_天井厚Tb"
        Me.保管スペース_天井厚Tb.Size = New System.Drawing.Size(49, 25)
        Me.保管スペース_天井厚Tb.TabIndex = 77
        Me.保管スペース_天井厚Tb.Text = "1000"
        Me.保管スペース_天井厚Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(52, 108)
        Me.Label253.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(223, 18)
        Me.Label253.TabIndex = 3
        Me.Label253.Text = "保管スペース必要保管量(PL)"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(38, 346)
        Me.Label216.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(120, 18)
        Me.Label216.TabIndex = 1
        Me.Label216.Text = "保管スペース計"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(62, 34)
        Me.Label310.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(257, 18)
        Me.Label310.TabIndex = 76
        Me.Label310.Text = "一階床高           (プラットホーム高)"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(300, 72)
        Me.Label307.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(62, 18)
        Me.Label307.TabIndex = 76
        Me.Label307.Text = "天井厚"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(58, 302)
        Me.Label215.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(101, 18)
        Me.Label215.TabIndex = 1
        Me.Label215.Text = "PL自動倉庫"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(68, 238)
        Me.Label212.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(92, 18)
        Me.Label212.TabIndex = 1
        Me.Label212.Text = "PL電動棚2"
        '
        '保管スペース_各階有効高Tb
        '
        Me.保管スペース_各階有効高Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.保管スペース_各階有効高Tb.Location = New System.Drawing.Point(193, 68)
        Me.保管スペース_各階有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース_各階有効高Tb.Name = "保管スペース_各階有効高Tb"
        Me.保管スペース_各階有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース_各階有効高Tb.TabIndex = 69
        Me.保管スペース_各階有効高Tb.Text = "7000"
        Me.保管スペース_各階有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(78, 174)
        Me.Label210.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(83, 18)
        Me.Label210.TabIndex = 1
        Me.Label210.Text = "固定PL棚"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(42, 270)
        Me.Label214.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(114, 18)
        Me.Label214.TabIndex = 1
        Me.Label214.Text = "プッシュバック棚"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(68, 207)
        Me.Label211.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(92, 18)
        Me.Label211.TabIndex = 1
        Me.Label211.Text = "PL電動棚1"
        '
        '保管スペース保管量計Tb
        '
        Me.保管スペース保管量計Tb.Location = New System.Drawing.Point(352, 340)
        Me.保管スペース保管量計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース保管量計Tb.Name = "保管スペース保管量計Tb"
        Me.保管スペース保管量計Tb.ReadOnly = True
        Me.保管スペース保管量計Tb.Size = New System.Drawing.Size(67, 25)
        Me.保管スペース保管量計Tb.TabIndex = 2
        Me.保管スペース保管量計Tb.Text = "0"
        Me.保管スペース保管量計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '保管スペース面積A計Tb
        '
        Me.保管スペース面積A計Tb.Location = New System.Drawing.Point(258, 340)
        Me.保管スペース面積A計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース面積A計Tb.Name = "保管スペース面積A計Tb"
        Me.保管スペース面積A計Tb.ReadOnly = True
        Me.保管スペース面積A計Tb.Size = New System.Drawing.Size(62, 25)
        Me.保管スペース面積A計Tb.TabIndex = 2
        Me.保管スペース面積A計Tb.Text = "0"
        Me.保管スペース面積A計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '保管スペース面積計Tb
        '
        Me.保管スペース面積計Tb.Location = New System.Drawing.Point(175, 340)
        Me.保管スペース面積計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース面積計Tb.Name = "保管スペース面積計Tb"
        Me.保管スペース面積計Tb.ReadOnly = True
        Me.保管スペース面積計Tb.Size = New System.Drawing.Size(62, 25)
        Me.保管スペース面積計Tb.TabIndex = 2
        Me.保管スペース面積計Tb.Text = "0"
        Me.保管スペース面積計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(337, 144)
        Me.Label252.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(93, 18)
        Me.Label252.TabIndex = 1
        Me.Label252.Text = "保管量(PL)"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(258, 144)
        Me.Label286.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(55, 18)
        Me.Label286.TabIndex = 1
        Me.Label286.Text = "面積A"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(183, 144)
        Me.Label213.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(44, 18)
        Me.Label213.TabIndex = 1
        Me.Label213.Text = "面積"
        '
        'PL自動倉庫スペース面積ATb
        '
        Me.PL自動倉庫スペース面積ATb.Location = New System.Drawing.Point(258, 296)
        Me.PL自動倉庫スペース面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫スペース面積ATb.Name = "PL自動倉庫スペース面積ATb"
        Me.PL自動倉庫スペース面積ATb.ReadOnly = True
        Me.PL自動倉庫スペース面積ATb.Size = New System.Drawing.Size(62, 25)
        Me.PL自動倉庫スペース面積ATb.TabIndex = 2
        Me.PL自動倉庫スペース面積ATb.Text = "0"
        Me.PL自動倉庫スペース面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫スペース保管量Tb
        '
        Me.PL自動倉庫スペース保管量Tb.Location = New System.Drawing.Point(352, 296)
        Me.PL自動倉庫スペース保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫スペース保管量Tb.Name = "PL自動倉庫スペース保管量Tb"
        Me.PL自動倉庫スペース保管量Tb.ReadOnly = True
        Me.PL自動倉庫スペース保管量Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL自動倉庫スペース保管量Tb.TabIndex = 2
        Me.PL自動倉庫スペース保管量Tb.Text = "0"
        Me.PL自動倉庫スペース保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL自動倉庫スペース面積Tb
        '
        Me.PL自動倉庫スペース面積Tb.Location = New System.Drawing.Point(175, 296)
        Me.PL自動倉庫スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL自動倉庫スペース面積Tb.Name = "PL自動倉庫スペース面積Tb"
        Me.PL自動倉庫スペース面積Tb.ReadOnly = True
        Me.PL自動倉庫スペース面積Tb.Size = New System.Drawing.Size(62, 25)
        Me.PL自動倉庫スペース面積Tb.TabIndex = 2
        Me.PL自動倉庫スペース面積Tb.Text = "0"
        Me.PL自動倉庫スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚2スペース面積ATb
        '
        Me.PL電動棚2スペース面積ATb.Location = New System.Drawing.Point(258, 232)
        Me.PL電動棚2スペース面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2スペース面積ATb.Name = "PL電動棚2スペース面積ATb"
        Me.PL電動棚2スペース面積ATb.ReadOnly = True
        Me.PL電動棚2スペース面積ATb.Size = New System.Drawing.Size(62, 25)
        Me.PL電動棚2スペース面積ATb.TabIndex = 2
        Me.PL電動棚2スペース面積ATb.Text = "0"
        Me.PL電動棚2スペース面積ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚2スペース保管量Tb
        '
        Me.PL電動棚2スペース保管量Tb.Location = New System.Drawing.Point(352, 232)
        Me.PL電動棚2スペース保管量Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2スペース保管量Tb.Name = "PL電動棚2スペース保管量Tb"
        Me.PL電動棚2スペース保管量Tb.ReadOnly = True
        Me.PL電動棚2スペース保管量Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚2スペース保管量Tb.TabIndex = 2
        Me.PL電動棚2スペース保管量Tb.Text = "0"
        Me.PL電動棚2スペース保管量Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚2スペース面積Tb
        '
        Me.PL電動棚2スペース面積Tb.Location = New System.Drawing.Point(175, 232)
        Me.PL電動棚2スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2スペース面積Tb.Name = "PL電動棚2スペース面積Tb"
        Me.PL電動棚2スペース面積Tb.ReadOnly = True
        Me.PL電動棚2スペース面積Tb.Size = New System.Drawing.Size(62, 25)
        Me.PL電動棚2スペース面積Tb.TabIndex = 2
        Me.PL電動棚2スペース面積Tb.Text = "0"
        Me.PL電動棚2スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'プッシュバック棚スペース面積ATb
        '
        Me.プッシュバック棚スペース面積ATb.Location = New System.Drawing.Point(258, 264)
        Me.プッシュバック棚スペース面積ATb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚スペース面積ATb.Name = "プッシュバック棚スペース面積ATb"
        Me.プッシュバック棚スペース面積ATb.ReadOnly = True
        Me.プッシュバック棚スペース面積ATb.Size = New System.Drawing.Size(62, 25)
        Me.プッシュバック棚スペース面積ATb.TabIndex = 2
    End Sub

End Class
