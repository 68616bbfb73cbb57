Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Me.保管設備と平面積計算開始B.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管設備と平面積計算開始B.Name = "保管設備と平面積計算開始B"
        Me.保管設備と平面積計算開始B.Size = New System.Drawing.Size(460, 34)
        Me.保管設備と平面積計算開始B.TabIndex = 1
        Me.保管設備と平面積計算開始B.Text = "計算開始(再)"
        Me.保管設備と平面積計算開始B.UseVisualStyleBackColor = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.機器イメージBt)
        Me.GroupBox15.Controls.Add(Me.保管スペース設備設置計算Tb)
        Me.GroupBox15.Location = New System.Drawing.Point(33, 582)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(1488, 510)
        Me.GroupBox15.TabIndex = 23
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "設備機器諸元"
        '
        '機器イメージBt
        '
        Me.機器イメージBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.機器イメージBt.Location = New System.Drawing.Point(887, 22)
        Me.機器イメージBt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.機器イメージBt.Name = "機器イメージBt"
        Me.機器イメージBt.Size = New System.Drawing.Size(142, 28)
        Me.機器イメージBt.TabIndex = 5
        Me.機器イメージBt.Text = "機器イメージ"
        Me.機器イメージBt.UseVisualStyleBackColor = False
        '
        '保管スペース設備設置計算Tb
        '
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.保管スペースと出荷作業スペース物量振分け計算Tb)
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.固定PL棚Tp)
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.PL電動棚１Tp)
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.PL電動棚2Tp)
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.プッシュバック棚Tp)
        Me.保管スペース設備設置計算Tb.Controls.Add(Me.PL自動倉庫Tp)
        Me.保管スペース設備設置計算Tb.Location = New System.Drawing.Point(8, 24)
        Me.保管スペース設備設置計算Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペース設備設置計算Tb.Name = "保管スペース設備設置計算Tb"
        Me.保管スペース設備設置計算Tb.SelectedIndex = 0
        Me.保管スペース設備設置計算Tb.Size = New System.Drawing.Size(1447, 482)
        Me.保管スペース設備設置計算Tb.TabIndex = 4
        Me.保管スペース設備設置計算Tb.Tag = "0"
        '
        '保管スペースと出荷作業スペース物量振分け計算Tb
        '
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.CausesValidation = False
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.ユーザー設定バラ減Rb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Tera設定バラ減Rb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.ユーザー設定バラ減アイテム数Tb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.バラ棚完結アイテム数Bt)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.バラ棚容積比Tb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.バラDランクバラ棚容積Tb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.バラDランク全アイテム数Tb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.バラDランク全容積Tb)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label306)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label320)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label103)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label102)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label91)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Labele300)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label92)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label81)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label80)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label442)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.Label441)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.PL格納物量Dgv)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Controls.Add(Me.TextBox17)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Location = New System.Drawing.Point(4, 28)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Name = "保管スペースと出荷作業スペース物量振分け計算Tb"
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Size = New System.Drawing.Size(1439, 450)
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.TabIndex = 1
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.Text = "保管物量振分計算"
        Me.保管スペースと出荷作業スペース物量振分け計算Tb.UseVisualStyleBackColor = True
        '
        'ユーザー設定バラ減Rb
        '
        Me.ユーザー設定バラ減Rb.AutoSize = True
        Me.ユーザー設定バラ減Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ユーザー設定バラ減Rb.Location = New System.Drawing.Point(45, 308)
        Me.ユーザー設定バラ減Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ユーザー設定バラ減Rb.Name = "ユーザー設定バラ減Rb"
        Me.ユーザー設定バラ減Rb.Size = New System.Drawing.Size(129, 22)
        Me.ユーザー設定バラ減Rb.TabIndex = 25
        Me.ユーザー設定バラ減Rb.Text = "ユーザー設定"
        Me.ユーザー設定バラ減Rb.UseVisualStyleBackColor = False
        '
        'Tera設定バラ減Rb
        '
        Me.Tera設定バラ減Rb.AutoSize = True
        Me.Tera設定バラ減Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera設定バラ減Rb.Checked = True
        Me.Tera設定バラ減Rb.Location = New System.Drawing.Point(45, 218)
        Me.Tera設定バラ減Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Tera設定バラ減Rb.Name = "Tera設定バラ減Rb"
        Me.Tera設定バラ減Rb.Size = New System.Drawing.Size(104, 22)
        Me.Tera設定バラ減Rb.TabIndex = 24
        Me.Tera設定バラ減Rb.TabStop = True
        Me.Tera設定バラ減Rb.Text = "Tera設定"
        Me.Tera設定バラ減Rb.UseVisualStyleBackColor = False
        '
        'ユーザー設定バラ減アイテム数Tb
        '
        Me.ユーザー設定バラ減アイテム数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ユーザー設定バラ減アイテム数Tb.Location = New System.Drawing.Point(318, 332)
        Me.ユーザー設定バラ減アイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ユーザー設定バラ減アイテム数Tb.Name = "ユーザー設定バラ減アイテム数Tb"
        Me.ユーザー設定バラ減アイテム数Tb.Size = New System.Drawing.Size(102, 25)
        Me.ユーザー設定バラ減アイテム数Tb.TabIndex = 23
        Me.ユーザー設定バラ減アイテム数Tb.Text = "0"
        Me.ユーザー設定バラ減アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ棚完結アイテム数Bt
        '
        Me.バラ棚完結アイテム数Bt.Location = New System.Drawing.Point(318, 242)
        Me.バラ棚完結アイテム数Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ棚完結アイテム数Bt.Name = "バラ棚完結アイテム数Bt"
        Me.バラ棚完結アイテム数Bt.ReadOnly = True
        Me.バラ棚完結アイテム数Bt.Size = New System.Drawing.Size(102, 25)
        Me.バラ棚完結アイテム数Bt.TabIndex = 22
        Me.バラ棚完結アイテム数Bt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ棚容積比Tb
        '
        Me.バラ棚容積比Tb.Location = New System.Drawing.Point(378, 170)
        Me.バラ棚容積比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ棚容積比Tb.Name = "バラ棚容積比Tb"
        Me.バラ棚容積比Tb.ReadOnly = True
        Me.バラ棚容積比Tb.Size = New System.Drawing.Size(54, 25)
        Me.バラ棚容積比Tb.TabIndex = 21
        Me.バラ棚容積比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラDランクバラ棚容積Tb
        '
        Me.バラDランクバラ棚容積Tb.Location = New System.Drawing.Point(263, 170)
        Me.バラDランクバラ棚容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラDランクバラ棚容積Tb.Name = "バラDランクバラ棚容積Tb"
        Me.バラDランクバラ棚容積Tb.ReadOnly = True
        Me.バラDランクバラ棚容積Tb.Size = New System.Drawing.Size(102, 25)
        Me.バラDランクバラ棚容積Tb.TabIndex = 21
        Me.バラDランクバラ棚容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラDランク全アイテム数Tb
        '
        Me.バラDランク全アイテム数Tb.Location = New System.Drawing.Point(265, 100)
        Me.バラDランク全アイテム数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラDランク全アイテム数Tb.Name = "バラDランク全アイテム数Tb"
        Me.バラDランク全アイテム数Tb.ReadOnly = True
        Me.バラDランク全アイテム数Tb.Size = New System.Drawing.Size(102, 25)
        Me.バラDランク全アイテム数Tb.TabIndex = 20
        Me.バラDランク全アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラDランク全容積Tb
        '
        Me.バラDランク全容積Tb.Location = New System.Drawing.Point(263, 138)
        Me.バラDランク全容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラDランク全容積Tb.Name = "バラDランク全容積Tb"
        Me.バラDランク全容積Tb.ReadOnly = True
        Me.バラDランク全容積Tb.Size = New System.Drawing.Size(102, 25)
        Me.バラDランク全容積Tb.TabIndex = 19
        Me.バラDランク全容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(60, 273)
        Me.Label306.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(401, 18)
        Me.Label306.TabIndex = 17
        Me.Label306.Text = "バラDランク全アイテム数＊（バラ棚在庫容積比＊60％）"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(60, 336)
        Me.Label320.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(225, 18)
        Me.Label320.TabIndex = 18
        Me.Label320.Text = "バラ棚で完結するアイテム数＝"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(60, 246)
        Me.Label103.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(225, 18)
        Me.Label103.TabIndex = 16
        Me.Label103.Text = "バラ棚で完結するアイテム数＝"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(60, 105)
        Me.Label102.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(176, 18)
        Me.Label102.TabIndex = 15
        Me.Label102.Text = "バラDランク全アイテム数"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(87, 178)
        Me.Label91.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(125, 18)
        Me.Label91.TabIndex = 14
        Me.Label91.Text = "バラ棚在庫容積"
        '
        'Labele300
        '
        Me.Labele300.AutoSize = True
        Me.Labele300.Location = New System.Drawing.Point(438, 174)
        Me.Labele300.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Labele300.Name = "Labele300"
        Me.Labele300.Size = New System.Drawing.Size(17, 18)
        Me.Labele300.TabIndex = 13
        Me.Labele300.Text = "%"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(375, 142)
        Me.Label92.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(53, 18)
        Me.Label92.TabIndex = 11
        Me.Label92.Text = "100％"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(60, 142)
        Me.Label81.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(174, 18)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "バラDランク全在庫容積"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(28, 75)
        Me.Label80.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(338, 18)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "３．バラ棚で完結するアイテム数（Dランク品）"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.Location = New System.Drawing.Point(28, 46)
        Me.Label442.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(408, 18)
        Me.Label442.TabIndex = 7
        Me.Label442.Text = "２．バラ出荷保管分は出荷作業スペース分を差し引く"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label441.Location = New System.Drawing.Point(28, 18)
        Me.Label441.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(293, 18)
        Me.Label441.TabIndex = 8
        Me.Label441.Text = "１．ケース出荷分は100%保管スペース"
        '
        'PL格納物量Dgv
        '
        Me.PL格納物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PL格納物量Dgv.Location = New System.Drawing.Point(513, 14)
        Me.PL格納物量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL格納物量Dgv.Name = "PL格納物量Dgv"
        Me.PL格納物量Dgv.RowHeadersWidth = 62
        Me.PL格納物量Dgv.RowTemplate.Height = 21
        Me.PL格納物量Dgv.Size = New System.Drawing.Size(665, 388)
        Me.PL格納物量Dgv.TabIndex = 6
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(28, 417)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(971, 22)
        Me.TextBox17.TabIndex = 1
        Me.TextBox17.Text = "このタブページは全在庫から出荷作業スペース物量を差し引き、保管スペースの在庫物量" &
    "を算出してます" &
    ""
        '
        '固定PL棚Tp
        '
        Me.固定PL棚Tp.Controls.Add(Me.Label330)
        Me.固定PL棚Tp.Controls.Add(Me.Label332)
        Me.固定PL棚Tp.Controls.Add(Me.PL固定棚床換算率Rb)
        Me.固定PL棚Tp.Controls.Add(Me.Label305)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚_各階有効高Tb)
        Me.固定PL棚Tp.Controls.Add(Me.GroupBox32)
        Me.固定PL棚Tp.Controls.Add(Me.Label84)
        Me.固定PL棚Tp.Controls.Add(Me.Label87)
        Me.固定PL棚Tp.Controls.Add(Me.ListBox2)
        Me.固定PL棚Tp.Controls.Add(Me.Label101)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚面積倍率Tb)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚最上段保管底面高Tb)
        Me.固定PL棚Tp.Controls.Add(Me.Label208)
        Me.固定PL棚Tp.Controls.Add(Me.Label217)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚必要有効高Tb)
        Me.固定PL棚Tp.Controls.Add(Me.Label218)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚段数Tb)
        Me.固定PL棚Tp.Controls.Add(Me.Label219)
        Me.固定PL棚Tp.Controls.Add(Me.固定PL棚スペース計算Dgv)
        Me.固定PL棚Tp.Location = New System.Drawing.Point(4, 28)
        Me.固定PL棚Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚Tp.Name = "固定PL棚Tp"
        Me.固定PL棚Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚Tp.Size = New System.Drawing.Size(1439, 450)
        Me.固定PL棚Tp.TabIndex = 0
        Me.固定PL棚Tp.Text = "固定PL棚"
        Me.固定PL棚Tp.UseVisualStyleBackColor = True
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(1233, 256)
        Me.Label330.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(26, 18)
        Me.Label330.TabIndex = 80
        Me.Label330.Text = "倍"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(1065, 256)
        Me.Label332.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(80, 18)
        Me.Label332.TabIndex = 79
        Me.Label332.Text = "床換算率"
        '
        'PL固定棚床換算率Rb
        '
        Me.PL固定棚床換算率Rb.Location = New System.Drawing.Point(1158, 249)
        Me.PL固定棚床換算率Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL固定棚床換算率Rb.Name = "PL固定棚床換算率Rb"
        Me.PL固定棚床換算率Rb.ReadOnly = True
        Me.PL固定棚床換算率Rb.Size = New System.Drawing.Size(67, 25)
        Me.PL固定棚床換算率Rb.TabIndex = 78
        Me.PL固定棚床換算率Rb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(1072, 144)
        Me.Label305.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(74, 18)
        Me.Label305.TabIndex = 76
        Me.Label305.Text = "有効高さ"
        '
        '固定PL棚_各階有効高Tb
        '
        Me.固定PL棚_各階有効高Tb.Location = New System.Drawing.Point(1158, 138)
        Me.固定PL棚_各階有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚_各階有効高Tb.Name = "固定PL棚_各階有効高Tb"
        Me.固定PL棚_各階有効高Tb.ReadOnly = True
        Me.固定PL棚_各階有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.固定PL棚_各階有効高Tb.TabIndex = 77
        Me.固定PL棚_各階有効高Tb.Text = "7000"
        Me.固定PL棚_各階有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.固定PL棚補助通路幅Tb)
        Me.GroupBox32.Controls.Add(Me.固定棚補助通路有りRb)
        Me.GroupBox32.Controls.Add(Me.固定棚補助通路無しRb)
        Me.GroupBox32.Controls.Add(Me.Label249)
        Me.GroupBox32.Location = New System.Drawing.Point(973, 284)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox32.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox32.TabIndex = 22
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "補助通路"
        '
        '固定PL棚補助通路幅Tb
        '
        Me.固定PL棚補助通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.固定PL棚補助通路幅Tb.Location = New System.Drawing.Point(190, 22)
        Me.固定PL棚補助通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚補助通路幅Tb.Name = "固定PL棚補助通路幅Tb"
        Me.固定PL棚補助通路幅Tb.Size = New System.Drawing.Size(64, 25)
        Me.固定PL棚補助通路幅Tb.TabIndex = 1
        Me.固定PL棚補助通路幅Tb.Text = "2000"
        Me.固定PL棚補助通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '固定棚補助通路有りRb
        '
        Me.固定棚補助通路有りRb.AutoSize = True
        Me.固定棚補助通路有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.固定棚補助通路有りRb.Location = New System.Drawing.Point(98, 27)
        Me.固定棚補助通路有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定棚補助通路有りRb.Name = "固定棚補助通路有りRb"
        Me.固定棚補助通路有りRb.Size = New System.Drawing.Size(62, 22)
        Me.固定棚補助通路有りRb.TabIndex = 0
        Me.固定棚補助通路有りRb.Text = "有り"
        Me.固定棚補助通路有りRb.UseVisualStyleBackColor = False
        '
        '固定棚補助通路無しRb
        '
        Me.固定棚補助通路無しRb.AutoSize = True
        Me.固定棚補助通路無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.固定棚補助通路無しRb.Checked = True
        Me.固定棚補助通路無しRb.Location = New System.Drawing.Point(17, 28)
        Me.固定棚補助通路無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定棚補助通路無しRb.Name = "固定棚補助通路無しRb"
        Me.固定棚補助通路無しRb.Size = New System.Drawing.Size(64, 22)
        Me.固定棚補助通路無しRb.TabIndex = 0
        Me.固定棚補助通路無しRb.TabStop = True
        Me.固定棚補助通路無しRb.Text = "無し"
        Me.固定棚補助通路無しRb.UseVisualStyleBackColor = False
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(258, 32)
        Me.Label249.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(34, 18)
        Me.Label249.TabIndex = 15
        Me.Label249.Text = "mm"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(1232, 228)
        Me.Label84.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(34, 18)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "mm"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(1232, 196)
        Me.Label87.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(34, 18)
        Me.Label87.TabIndex = 15
        Me.Label87.Text = "mm"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 18
        Me.ListBox2.Items.AddRange(New Object() {"注；最上段保管底面が5000mmを", "     超えると設置計算面積が2倍", "     になります"})
        Me.ListBox2.Location = New System.Drawing.Point(967, 358)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(301, 58)
        Me.ListBox2.TabIndex = 20
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(982, 218)
        Me.Label101.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(152, 18)
        Me.Label101.TabIndex = 16
        Me.Label101.Text = "最上段保管底面高"
        '
        '固定PL棚面積倍率Tb
        '
        Me.固定PL棚面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.固定PL棚面積倍率Tb.Location = New System.Drawing.Point(1158, 40)
        Me.固定PL棚面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚面積倍率Tb.Name = "固定PL棚面積倍率Tb"
        Me.固定PL棚面積倍率Tb.Size = New System.Drawing.Size(44, 25)
        Me.固定PL棚面積倍率Tb.TabIndex = 17
        Me.固定PL棚面積倍率Tb.Text = "120"
        Me.固定PL棚面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '固定PL棚最上段保管底面高Tb
        '
        Me.固定PL棚最上段保管底面高Tb.Location = New System.Drawing.Point(1158, 212)
        Me.固定PL棚最上段保管底面高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚最上段保管底面高Tb.Name = "固定PL棚最上段保管底面高Tb"
        Me.固定PL棚最上段保管底面高Tb.ReadOnly = True
        Me.固定PL棚最上段保管底面高Tb.Size = New System.Drawing.Size(67, 25)
        Me.固定PL棚最上段保管底面高Tb.TabIndex = 9
        Me.固定PL棚最上段保管底面高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(1043, 180)
        Me.Label208.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(98, 18)
        Me.Label208.TabIndex = 18
        Me.Label208.Text = "必要有効高"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(1210, 46)
        Me.Label217.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(17, 18)
        Me.Label217.TabIndex = 19
        Me.Label217.Text = "%"
        '
        '固定PL棚必要有効高Tb
        '
        Me.固定PL棚必要有効高Tb.Location = New System.Drawing.Point(1158, 176)
        Me.固定PL棚必要有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚必要有効高Tb.Name = "固定PL棚必要有効高Tb"
        Me.固定PL棚必要有効高Tb.ReadOnly = True
        Me.固定PL棚必要有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.固定PL棚必要有効高Tb.TabIndex = 10
        Me.固定PL棚必要有効高Tb.Text = "0"
        Me.固定PL棚必要有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(1010, 46)
        Me.Label218.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(116, 18)
        Me.Label218.TabIndex = 11
        Me.Label218.Text = "設備面積倍率"
        '
        '固定PL棚段数Tb
        '
        Me.固定PL棚段数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.固定PL棚段数Tb.Location = New System.Drawing.Point(1158, 81)
        Me.固定PL棚段数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚段数Tb.Name = "固定PL棚段数Tb"
        Me.固定PL棚段数Tb.Size = New System.Drawing.Size(24, 25)
        Me.固定PL棚段数Tb.TabIndex = 12
        Me.固定PL棚段数Tb.Text = "4"
        Me.固定PL棚段数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(1103, 86)
        Me.Label219.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(44, 18)
        Me.Label219.TabIndex = 7
        Me.Label219.Text = "段数"
        '
        '固定PL棚スペース計算Dgv
        '
        Me.固定PL棚スペース計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.固定PL棚スペース計算Dgv.Location = New System.Drawing.Point(12, 6)
        Me.固定PL棚スペース計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.固定PL棚スペース計算Dgv.Name = "固定PL棚スペース計算Dgv"
        Me.固定PL棚スペース計算Dgv.RowHeadersWidth = 62
        Me.固定PL棚スペース計算Dgv.RowTemplate.Height = 21
        Me.固定PL棚スペース計算Dgv.Size = New System.Drawing.Size(815, 405)
        Me.固定PL棚スペース計算Dgv.TabIndex = 0
        '
        'PL電動棚１Tp
        '
        Me.PL電動棚１Tp.Controls.Add(Me.Label328)
        Me.PL電動棚１Tp.Controls.Add(Me.Label329)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1床換算率Rb)
        Me.PL電動棚１Tp.Controls.Add(Me.Label304)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1_各階有効高Tb)
        Me.PL電動棚１Tp.Controls.Add(Me.GroupBox44)
        Me.PL電動棚１Tp.Controls.Add(Me.Label221)
        Me.PL電動棚１Tp.Controls.Add(Me.Label222)
        Me.PL電動棚１Tp.Controls.Add(Me.ListBox3)
        Me.PL電動棚１Tp.Controls.Add(Me.Label223)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1面積倍率Tb)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1最上段保管底面高Tb)
        Me.PL電動棚１Tp.Controls.Add(Me.Label224)
        Me.PL電動棚１Tp.Controls.Add(Me.Label225)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1必要有効高Tb)
        Me.PL電動棚１Tp.Controls.Add(Me.Label226)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1段数Tb)
        Me.PL電動棚１Tp.Controls.Add(Me.Label250)
        Me.PL電動棚１Tp.Controls.Add(Me.PL電動棚1スペース計算Dgv)
        Me.PL電動棚１Tp.Location = New System.Drawing.Point(4, 28)
        Me.PL電動棚１Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚１Tp.Name = "PL電動棚１Tp"
        Me.PL電動棚１Tp.Size = New System.Drawing.Size(1439, 450)
        Me.PL電動棚１Tp.TabIndex = 2
        Me.PL電動棚１Tp.Text = "PL電動棚１"
        Me.PL電動棚１Tp.UseVisualStyleBackColor = True
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(973, 228)
        Me.Label328.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(26, 18)
        Me.Label328.TabIndex = 78
        Me.Label328.Text = "倍"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(805, 228)
        Me.Label329.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(80, 18)
        Me.Label329.TabIndex = 77
        Me.Label329.Text = "床換算率"
        '
        'PL電動棚1床換算率Rb
        '
        Me.PL電動棚1床換算率Rb.Location = New System.Drawing.Point(898, 220)
        Me.PL電動棚1床換算率Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1床換算率Rb.Name = "PL電動棚1床換算率Rb"
        Me.PL電動棚1床換算率Rb.ReadOnly = True
        Me.PL電動棚1床換算率Rb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚1床換算率Rb.TabIndex = 76
        Me.PL電動棚1床換算率Rb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(812, 112)
        Me.Label304.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(74, 18)
        Me.Label304.TabIndex = 74
        Me.Label304.Text = "有効高さ"
        '
        'PL電動棚1_各階有効高Tb
        '
        Me.PL電動棚1_各階有効高Tb.Location = New System.Drawing.Point(898, 106)
        Me.PL電動棚1_各階有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1_各階有効高Tb.Name = "PL電動棚1_各階有効高Tb"
        Me.PL電動棚1_各階有効高Tb.ReadOnly = True
        Me.PL電動棚1_各階有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚1_各階有効高Tb.TabIndex = 75
        Me.PL電動棚1_各階有効高Tb.Text = "7000"
        Me.PL電動棚1_各階有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.PL電動棚1補助通路幅Tb)
        Me.GroupBox44.Controls.Add(Me.PL電動棚1補助通路有りRb)
        Me.GroupBox44.Controls.Add(Me.PL電動棚1補助通路無しRb)
        Me.GroupBox44.Controls.Add(Me.Label220)
        Me.GroupBox44.Location = New System.Drawing.Point(713, 255)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox44.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox44.TabIndex = 37
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "補助通路"
        '
        'PL電動棚1補助通路幅Tb
        '
        Me.PL電動棚1補助通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚1補助通路幅Tb.Location = New System.Drawing.Point(190, 22)
        Me.PL電動棚1補助通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1補助通路幅Tb.Name = "PL電動棚1補助通路幅Tb"
        Me.PL電動棚1補助通路幅Tb.Size = New System.Drawing.Size(64, 25)
        Me.PL電動棚1補助通路幅Tb.TabIndex = 1
        Me.PL電動棚1補助通路幅Tb.Text = "2000"
        Me.PL電動棚1補助通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚1補助通路有りRb
        '
        Me.PL電動棚1補助通路有りRb.AutoSize = True
        Me.PL電動棚1補助通路有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚1補助通路有りRb.Location = New System.Drawing.Point(98, 27)
        Me.PL電動棚1補助通路有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1補助通路有りRb.Name = "PL電動棚1補助通路有りRb"
        Me.PL電動棚1補助通路有りRb.Size = New System.Drawing.Size(62, 22)
        Me.PL電動棚1補助通路有りRb.TabIndex = 0
        Me.PL電動棚1補助通路有りRb.Text = "有り"
        Me.PL電動棚1補助通路有りRb.UseVisualStyleBackColor = False
        '
        'PL電動棚1補助通路無しRb
        '
        Me.PL電動棚1補助通路無しRb.AutoSize = True
        Me.PL電動棚1補助通路無しRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚1補助通路無しRb.Checked = True
        Me.PL電動棚1補助通路無しRb.Location = New System.Drawing.Point(17, 28)
        Me.PL電動棚1補助通路無しRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1補助通路無しRb.Name = "PL電動棚1補助通路無しRb"
        Me.PL電動棚1補助通路無しRb.Size = New System.Drawing.Size(64, 22)
        Me.PL電動棚1補助通路無しRb.TabIndex = 0
        Me.PL電動棚1補助通路無しRb.TabStop = True
        Me.PL電動棚1補助通路無しRb.Text = "無し"
        Me.PL電動棚1補助通路無しRb.UseVisualStyleBackColor = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(258, 32)
        Me.Label220.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(34, 18)
        Me.Label220.TabIndex = 15
        Me.Label220.Text = "mm"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(972, 196)
        Me.Label221.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(34, 18)
        Me.Label221.TabIndex = 29
        Me.Label221.Text = "mm"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(972, 165)
        Me.Label222.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(34, 18)
        Me.Label222.TabIndex = 30
        Me.Label222.Text = "mm"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 18
        Me.ListBox3.Items.AddRange(New Object() {"注；最上段保管底面が5000mmを", "     超えると設置計算面積が2倍", "     になります"})
        Me.ListBox3.Location = New System.Drawing.Point(707, 326)
        Me.ListBox3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(301, 58)
        Me.ListBox3.TabIndex = 35
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(722, 186)
        Me.Label223.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(152, 18)
        Me.Label223.TabIndex = 31
        Me.Label223.Text = "最上段保管底面高"
        '
        'PL電動棚1面積倍率Tb
        '
        Me.PL電動棚1面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚1面積倍率Tb.Location = New System.Drawing.Point(898, 9)
        Me.PL電動棚1面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1面積倍率Tb.Name = "PL電動棚1面積倍率Tb"
        Me.PL電動棚1面積倍率Tb.Size = New System.Drawing.Size(44, 25)
        Me.PL電動棚1面積倍率Tb.TabIndex = 32
        Me.PL電動棚1面積倍率Tb.Text = "120"
        Me.PL電動棚1面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚1最上段保管底面高Tb
        '
        Me.PL電動棚1最上段保管底面高Tb.Location = New System.Drawing.Point(898, 180)
        Me.PL電動棚1最上段保管底面高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1最上段保管底面高Tb.Name = "PL電動棚1最上段保管底面高Tb"
        Me.PL電動棚1最上段保管底面高Tb.ReadOnly = True
        Me.PL電動棚1最上段保管底面高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚1最上段保管底面高Tb.TabIndex = 25
        Me.PL電動棚1最上段保管底面高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(783, 148)
        Me.Label224.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(98, 18)
        Me.Label224.TabIndex = 33
        Me.Label224.Text = "必要有効高"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(950, 15)
        Me.Label225.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(17, 18)
        Me.Label225.TabIndex = 34
        Me.Label225.Text = "%"
        '
        'PL電動棚1必要有効高Tb
        '
        Me.PL電動棚1必要有効高Tb.Location = New System.Drawing.Point(898, 144)
        Me.PL電動棚1必要有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1必要有効高Tb.Name = "PL電動棚1必要有効高Tb"
        Me.PL電動棚1必要有効高Tb.ReadOnly = True
        Me.PL電動棚1必要有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚1必要有効高Tb.TabIndex = 26
        Me.PL電動棚1必要有効高Tb.Text = "0"
        Me.PL電動棚1必要有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(750, 15)
        Me.Label226.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(116, 18)
        Me.Label226.TabIndex = 27
        Me.Label226.Text = "設備面積倍率"
        '
        'PL電動棚1段数Tb
        '
        Me.PL電動棚1段数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚1段数Tb.Location = New System.Drawing.Point(898, 50)
        Me.PL電動棚1段数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1段数Tb.Name = "PL電動棚1段数Tb"
        Me.PL電動棚1段数Tb.Size = New System.Drawing.Size(24, 25)
        Me.PL電動棚1段数Tb.TabIndex = 28
        Me.PL電動棚1段数Tb.Text = "4"
        Me.PL電動棚1段数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(843, 54)
        Me.Label250.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(44, 18)
        Me.Label250.TabIndex = 24
        Me.Label250.Text = "段数"
        '
        'PL電動棚1スペース計算Dgv
        '
        Me.PL電動棚1スペース計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PL電動棚1スペース計算Dgv.Location = New System.Drawing.Point(8, 10)
        Me.PL電動棚1スペース計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚1スペース計算Dgv.Name = "PL電動棚1スペース計算Dgv"
        Me.PL電動棚1スペース計算Dgv.RowHeadersWidth = 62
        Me.PL電動棚1スペース計算Dgv.RowTemplate.Height = 21
        Me.PL電動棚1スペース計算Dgv.Size = New System.Drawing.Size(650, 405)
        Me.PL電動棚1スペース計算Dgv.TabIndex = 23
        '
        'PL電動棚2Tp
        '
        Me.PL電動棚2Tp.Controls.Add(Me.Label326)
        Me.PL電動棚2Tp.Controls.Add(Me.Label327)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2床換算率Rb)
        Me.PL電動棚2Tp.Controls.Add(Me.Label303)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2_各階有効高Tb)
        Me.PL電動棚2Tp.Controls.Add(Me.GroupBox45)
        Me.PL電動棚2Tp.Controls.Add(Me.Label228)
        Me.PL電動棚2Tp.Controls.Add(Me.Label229)
        Me.PL電動棚2Tp.Controls.Add(Me.ListBox4)
        Me.PL電動棚2Tp.Controls.Add(Me.Label230)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2面積倍率Tb)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2最上段保管底面高Tb)
        Me.PL電動棚2Tp.Controls.Add(Me.Label231)
        Me.PL電動棚2Tp.Controls.Add(Me.Label232)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2必要有効高Tb)
        Me.PL電動棚2Tp.Controls.Add(Me.Label233)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2段数Tb)
        Me.PL電動棚2Tp.Controls.Add(Me.Label251)
        Me.PL電動棚2Tp.Controls.Add(Me.PL電動棚2スペース計算Dgv)
        Me.PL電動棚2Tp.Location = New System.Drawing.Point(4, 28)
        Me.PL電動棚2Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2Tp.Name = "PL電動棚2Tp"
        Me.PL電動棚2Tp.Size = New System.Drawing.Size(1439, 450)
        Me.PL電動棚2Tp.TabIndex = 3
        Me.PL電動棚2Tp.Text = "PL電動棚2"
        Me.PL電動棚2Tp.UseVisualStyleBackColor = True
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(1273, 237)
        Me.Label326.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(26, 18)
        Me.Label326.TabIndex = 76
        Me.Label326.Text = "倍"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(1105, 237)
        Me.Label327.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(80, 18)
        Me.Label327.TabIndex = 75
        Me.Label327.Text = "床換算率"
        '
        'PL電動棚2床換算率Rb
        '
        Me.PL電動棚2床換算率Rb.Location = New System.Drawing.Point(1198, 230)
        Me.PL電動棚2床換算率Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2床換算率Rb.Name = "PL電動棚2床換算率Rb"
        Me.PL電動棚2床換算率Rb.ReadOnly = True
        Me.PL電動棚2床換算率Rb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚2床換算率Rb.TabIndex = 74
        Me.PL電動棚2床換算率Rb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(1112, 123)
        Me.Label303.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(74, 18)
        Me.Label303.TabIndex = 72
        Me.Label303.Text = "有効高さ"
        '
        'PL電動棚2_各階有効高Tb
        '
        Me.PL電動棚2_各階有効高Tb.Location = New System.Drawing.Point(1198, 117)
        Me.PL電動棚2_各階有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2_各階有効高Tb.Name = "PL電動棚2_各階有効高Tb"
        Me.PL電動棚2_各階有効高Tb.ReadOnly = True
        Me.PL電動棚2_各階有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚2_各階有効高Tb.TabIndex = 73
        Me.PL電動棚2_各階有効高Tb.Text = "7000"
        Me.PL電動棚2_各階有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.PL電動棚2補助通路幅Tb)
        Me.GroupBox45.Controls.Add(Me.PL電動棚2補助通路有りRb)
        Me.GroupBox45.Controls.Add(Me.RadioButton7)
        Me.GroupBox45.Controls.Add(Me.Label227)
        Me.GroupBox45.Location = New System.Drawing.Point(1010, 266)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox45.Size = New System.Drawing.Size(297, 58)
        Me.GroupBox45.TabIndex = 52
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "補助通路"
        '
        'PL電動棚2補助通路幅Tb
        '
        Me.PL電動棚2補助通路幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚2補助通路幅Tb.Location = New System.Drawing.Point(190, 16)
        Me.PL電動棚2補助通路幅Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2補助通路幅Tb.Name = "PL電動棚2補助通路幅Tb"
        Me.PL電動棚2補助通路幅Tb.Size = New System.Drawing.Size(64, 25)
        Me.PL電動棚2補助通路幅Tb.TabIndex = 1
        Me.PL電動棚2補助通路幅Tb.Text = "2000"
        Me.PL電動棚2補助通路幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚2補助通路有りRb
        '
        Me.PL電動棚2補助通路有りRb.AutoSize = True
        Me.PL電動棚2補助通路有りRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚2補助通路有りRb.Location = New System.Drawing.Point(98, 21)
        Me.PL電動棚2補助通路有りRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2補助通路有りRb.Name = "PL電動棚2補助通路有りRb"
        Me.PL電動棚2補助通路有りRb.Size = New System.Drawing.Size(62, 22)
        Me.PL電動棚2補助通路有りRb.TabIndex = 0
        Me.PL電動棚2補助通路有りRb.Text = "有り"
        Me.PL電動棚2補助通路有りRb.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(17, 22)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(64, 22)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "無し"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(258, 26)
        Me.Label227.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(34, 18)
        Me.Label227.TabIndex = 15
        Me.Label227.Text = "mm"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(1272, 195)
        Me.Label228.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(34, 18)
        Me.Label228.TabIndex = 44
        Me.Label228.Text = "mm"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(1272, 164)
        Me.Label229.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(34, 18)
        Me.Label229.TabIndex = 45
        Me.Label229.Text = "mm"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 18
        Me.ListBox4.Items.AddRange(New Object() {"注；最上段保管底面が5000mmを", "     超えると設置計算面積が2倍", "     になります"})
        Me.ListBox4.Location = New System.Drawing.Point(1007, 338)
        Me.ListBox4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(301, 58)
        Me.ListBox4.TabIndex = 50
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(1022, 195)
        Me.Label230.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(152, 18)
        Me.Label230.TabIndex = 46
        Me.Label230.Text = "最上段保管底面高"
        '
        'PL電動棚2面積倍率Tb
        '
        Me.PL電動棚2面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚2面積倍率Tb.Location = New System.Drawing.Point(1198, 21)
        Me.PL電動棚2面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2面積倍率Tb.Name = "PL電動棚2面積倍率Tb"
        Me.PL電動棚2面積倍率Tb.Size = New System.Drawing.Size(44, 25)
        Me.PL電動棚2面積倍率Tb.TabIndex = 47
        Me.PL電動棚2面積倍率Tb.Text = "120"
        Me.PL電動棚2面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PL電動棚2最上段保管底面高Tb
        '
        Me.PL電動棚2最上段保管底面高Tb.Location = New System.Drawing.Point(1198, 189)
        Me.PL電動棚2最上段保管底面高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2最上段保管底面高Tb.Name = "PL電動棚2最上段保管底面高Tb"
        Me.PL電動棚2最上段保管底面高Tb.ReadOnly = True
        Me.PL電動棚2最上段保管底面高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚2最上段保管底面高Tb.TabIndex = 40
        Me.PL電動棚2最上段保管底面高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(1083, 158)
        Me.Label231.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(98, 18)
        Me.Label231.TabIndex = 48
        Me.Label231.Text = "必要有効高"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(1250, 27)
        Me.Label232.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(17, 18)
        Me.Label232.TabIndex = 49
        Me.Label232.Text = "%"
        '
        'PL電動棚2必要有効高Tb
        '
        Me.PL電動棚2必要有効高Tb.Location = New System.Drawing.Point(1198, 153)
        Me.PL電動棚2必要有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2必要有効高Tb.Name = "PL電動棚2必要有効高Tb"
        Me.PL電動棚2必要有効高Tb.ReadOnly = True
        Me.PL電動棚2必要有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.PL電動棚2必要有効高Tb.TabIndex = 41
        Me.PL電動棚2必要有効高Tb.Text = "0"
        Me.PL電動棚2必要有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(1065, 27)
        Me.Label233.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(116, 18)
        Me.Label233.TabIndex = 42
        Me.Label233.Text = "設備面積倍率"
        '
        'PL電動棚2段数Tb
        '
        Me.PL電動棚2段数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PL電動棚2段数Tb.Location = New System.Drawing.Point(1217, 57)
        Me.PL電動棚2段数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2段数Tb.Name = "PL電動棚2段数Tb"
        Me.PL電動棚2段数Tb.Size = New System.Drawing.Size(24, 25)
        Me.PL電動棚2段数Tb.TabIndex = 43
        Me.PL電動棚2段数Tb.Text = "4"
        Me.PL電動棚2段数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(1143, 62)
        Me.Label251.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(44, 18)
        Me.Label251.TabIndex = 39
        Me.Label251.Text = "段数"
        '
        'PL電動棚2スペース計算Dgv
        '
        Me.PL電動棚2スペース計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PL電動棚2スペース計算Dgv.Location = New System.Drawing.Point(8, 10)
        Me.PL電動棚2スペース計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.PL電動棚2スペース計算Dgv.Name = "PL電動棚2スペース計算Dgv"
        Me.PL電動棚2スペース計算Dgv.RowHeadersWidth = 62
        Me.PL電動棚2スペース計算Dgv.RowTemplate.Height = 21
        Me.PL電動棚2スペース計算Dgv.Size = New System.Drawing.Size(835, 405)
        Me.PL電動棚2スペース計算Dgv.TabIndex = 38
        '
        'プッシュバック棚Tp
        '
        Me.プッシュバック棚Tp.Controls.Add(Me.Label324)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label325)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚床換算率Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label302)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚_各階有効高Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚奥行方向PL数Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label255)
        Me.プッシュバック棚Tp.Controls.Add(Me.GroupBox46)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label235)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label236)
        Me.プッシュバック棚Tp.Controls.Add(Me.ListBox5)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label237)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚面積倍率Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚最上段保管底面高Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label238)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label239)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚必要有効高Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label240)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚段数Tb)
        Me.プッシュバック棚Tp.Controls.Add(Me.Label241)
        Me.プッシュバック棚Tp.Controls.Add(Me.プッシュバック棚スペース計算Dgv)
        Me.プッシュバック棚Tp.Location = New System.Drawing.Point(4, 28)
        Me.プッシュバック棚Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚Tp.Name = "プッシュバック棚Tp"
        Me.プッシュバック棚Tp.Size = New System.Drawing.Size(1439, 450)
        Me.プッシュバック棚Tp.TabIndex = 5
        Me.プッシュバック棚Tp.Text = "プッシュバック棚"
        Me.プッシュバック棚Tp.UseVisualStyleBackColor = True
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(1285, 264)
        Me.Label324.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(26, 18)
        Me.Label324.TabIndex = 75
        Me.Label324.Text = "倍"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(1118, 264)
        Me.Label325.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(80, 18)
        Me.Label325.TabIndex = 74
        Me.Label325.Text = "床換算率"
        '
        'プッシュバック棚床換算率Tb
        '
        Me.プッシュバック棚床換算率Tb.Location = New System.Drawing.Point(1212, 256)
        Me.プッシュバック棚床換算率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚床換算率Tb.Name = "プッシュバック棚床換算率Tb"
        Me.プッシュバック棚床換算率Tb.ReadOnly = True
        Me.プッシュバック棚床換算率Tb.Size = New System.Drawing.Size(67, 25)
        Me.プッシュバック棚床換算率Tb.TabIndex = 73
        Me.プッシュバック棚床換算率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(1127, 148)
        Me.Label302.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(74, 18)
        Me.Label302.TabIndex = 70
        Me.Label302.Text = "有効高さ"
        '
        'プッシュバック棚_各階有効高Tb
        '
        Me.プッシュバック棚_各階有効高Tb.Location = New System.Drawing.Point(1213, 142)
        Me.プッシュバック棚_各階有効高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.プッシュバック棚_各階有効高Tb.Name = "プッシュバック棚_各階有効高Tb"
        Me.プッシュバック棚_各階有効高Tb.ReadOnly = True
        Me.プッシュバック棚_各階有効高Tb.Size = New System.Drawing.Size(67, 25)
        Me.プッシュバック棚_各階有効高Tb.TabIndex = 71
        Me.プッシュバック棚_各階有効高Tb.Text = "7000"
        Me.プッシュバック棚_各階有効高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
    End Sub
End Class
