Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.建屋面積設定Tp.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        CType(Me.縦横面積L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl9.SuspendLayout()
        Me.建屋計算条件及び説明Tp.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.建屋40パターン計算Tp.SuspendLayout()
        CType(Me.建屋40パターン計算Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl5.SuspendLayout()
        Me.母屋平面寸法Tp.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.建屋立面寸法Tp.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.別棟PL自動倉庫Tp.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.敷地面積Tp.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.建屋仕様と投影面積Tp.SuspendLayout()
        CType(Me.建屋仕様と投影面積Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.建屋敷地一覧Tp.SuspendLayout()
        CType(Me.建屋敷地一覧Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.トラック旋回寸法Tp.SuspendLayout()
        CType(Me.トラック旋回寸法Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.建屋と敷地Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業DgvTp.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ケースバラDataTp.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.TA10_ケースバラデータEIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA10_ケースバラデータEQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA10_ケースバラデータIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ケースDataTp.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.TA20_ケースデータEIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA20_ケースデータIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA20_ケースデータEQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.バラDataTp.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.TA30_バラデータEIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA30_バラデータEQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA40_バラデータEQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TA30_バラデータIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設定在庫Tp.SuspendLayout()
        Me.設定在庫Gb.SuspendLayout()
        CType(Me.設定在庫_バラ在庫Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定在庫_ケース在庫Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設定在庫_全在庫Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業Dgv1Tp.SuspendLayout()
        CType(Me.作業Dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.保管設備Noと設備名Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設備の割付_保管設備Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.全物量マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.バラ単位出荷_マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.バラ単位出荷_作業方法Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.バラ単位出荷_出荷作業Noと作業方法名Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ケース単位出荷_マトリクス集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ケース単位出荷_作業方法Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ケース単位出荷_出荷作業Noと作業方法名Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ケース単位出荷_資料PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.設備の割付_資料PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.バラ単位出荷_資料PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '製作者有効期限L
        '
        Me.製作者有効期限L.AutoSize = True
        Me.製作者有効期限L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作者有効期限L.Location = New System.Drawing.Point(1245, 1248)
        Me.製作者有効期限L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.製作者有効期限L.Name = "製作者有効期限L"
        Me.製作者有効期限L.Size = New System.Drawing.Size(134, 18)
        Me.製作者有効期限L.TabIndex = 40
        Me.製作者有効期限L.Text = "サンプル開発室"
        '
        'メニュー画面へBt
        '
        Me.メニュー画面へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.メニュー画面へBt.Location = New System.Drawing.Point(322, 1239)
        Me.メニュー画面へBt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.メニュー画面へBt.Name = "メニュー画面へBt"
        Me.メニュー画面へBt.Size = New System.Drawing.Size(308, 34)
        Me.メニュー画面へBt.TabIndex = 39
        Me.メニュー画面へBt.Text = "メニュー画面へ"
        Me.メニュー画面へBt.UseVisualStyleBackColor = False
        '
        'Tera計算2Tc
        '
        Me.Tera計算2Tc.Controls.Add(Me.全出荷データ集計Tbp)
        Me.Tera計算2Tc.Controls.Add(Me.在庫量の推定Tbp)
        Me.Tera計算2Tc.Controls.Add(Me.入荷量の推定Tp)
        Me.Tera計算2Tc.Controls.Add(Me.スペース計算Tbp)
        Me.Tera計算2Tc.Controls.Add(Me.建屋面積設定Tp)
        Me.Tera計算2Tc.Controls.Add(Me.敷地面積Tp)
        Me.Tera計算2Tc.Controls.Add(Me.作業DgvTp)
        Me.Tera計算2Tc.Location = New System.Drawing.Point(5, 3)
        Me.Tera計算2Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Tera計算2Tc.Name = "Tera計算2Tc"
        Me.Tera計算2Tc.SelectedIndex = 0
        Me.Tera計算2Tc.Size = New System.Drawing.Size(2470, 1227)
        Me.Tera計算2Tc.TabIndex = 38
        '
        '全出荷データ集計Tbp
        '
        Me.全出荷データ集計Tbp.AutoScroll = True
        Me.全出荷データ集計Tbp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.全出荷データ集計Tbp.Controls.Add(Me.全出荷データ集計Tbc)
        Me.全出荷データ集計Tbp.ForeColor = System.Drawing.Color.Black
        Me.全出荷データ集計Tbp.Location = New System.Drawing.Point(4, 28)
        Me.全出荷データ集計Tbp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計Tbp.Name = "全出荷データ集計Tbp"
        Me.全出荷データ集計Tbp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計Tbp.Size = New System.Drawing.Size(2462, 1195)
        Me.全出荷データ集計Tbp.TabIndex = 0
        Me.全出荷データ集計Tbp.Text = "計算開始画面"
        '
        '全出荷データ集計Tbc
        '
        Me.全出荷データ集計Tbc.Controls.Add(Me.出荷日選択Tp)
        Me.全出荷データ集計Tbc.Controls.Add(Me.EIQデータTp)
        Me.全出荷データ集計Tbc.Location = New System.Drawing.Point(10, 14)
        Me.全出荷データ集計Tbc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計Tbc.Name = "全出荷データ集計Tbc"
        Me.全出荷データ集計Tbc.SelectedIndex = 0
        Me.全出荷データ集計Tbc.Size = New System.Drawing.Size(2432, 1166)
        Me.全出荷データ集計Tbc.TabIndex = 11
        '
        '出荷日選択Tp
        '
        Me.出荷日選択Tp.Controls.Add(Me.Label385)
        Me.出荷日選択Tp.Controls.Add(Me.非表示2L)
        Me.出荷日選択Tp.Controls.Add(Me.非表示3L)
        Me.出荷日選択Tp.Controls.Add(Me.非表示1L)
        Me.出荷日選択Tp.Controls.Add(Me.GroupBox76)
        Me.出荷日選択Tp.Controls.Add(Me.正規表示にソートRb)
        Me.出荷日選択Tp.Controls.Add(Me.計算開始説明Tb)
        Me.出荷日選択Tp.Controls.Add(Me.出荷日ComB)
        Me.出荷日選択Tp.Controls.Add(Me.Label342)
        Me.出荷日選択Tp.Controls.Add(Me.Label1)
        Me.出荷日選択Tp.Controls.Add(Me.全計算開始Tb)
        Me.出荷日選択Tp.Controls.Add(Me.GroupBox55)
        Me.出荷日選択Tp.Controls.Add(Me.GroupBox4)
        Me.出荷日選択Tp.Controls.Add(Me.GroupBox2)
        Me.出荷日選択Tp.Controls.Add(Me.全出荷データ集計_出荷作業区分Tp)
        Me.出荷日選択Tp.Controls.Add(Me.GroupBox3)
        Me.出荷日選択Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷日選択Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日選択Tp.Name = "出荷日選択Tp"
        Me.出荷日選択Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日選択Tp.Size = New System.Drawing.Size(2424, 1134)
        Me.出荷日選択Tp.TabIndex = 0
        Me.出荷日選択Tp.Text = "出荷日選択"
        Me.ToolTip1.SetToolTip(Me.出荷日選択Tp, "全計算開始（再）をクリックすと計算開始する")
        Me.出荷日選択Tp.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.Location = New System.Drawing.Point(1712, 723)
        Me.Label385.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(318, 24)
        Me.Label385.TabIndex = 30
        Me.Label385.Text = "全計算開始ボタンを押して下さ"
        '
        '非表示2L
        '
        Me.非表示2L.AutoSize = True
        Me.非表示2L.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.非表示2L.ForeColor = System.Drawing.Color.Red
        Me.非表示2L.Location = New System.Drawing.Point(945, 465)
        Me.非表示2L.Name = "非表示2L"
        Me.非表示2L.Size = New System.Drawing.Size(0, 20)
        Me.非表示2L.TabIndex = 29
        '
        '非表示3L
        '
        Me.非表示3L.AutoSize = True
        Me.非表示3L.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.非表示3L.ForeColor = System.Drawing.Color.Red
        Me.非表示3L.Location = New System.Drawing.Point(945, 495)
        Me.非表示3L.Name = "非表示3L"
        Me.非表示3L.Size = New System.Drawing.Size(0, 20)
        Me.非表示3L.TabIndex = 29
        '
        '非表示1L
        '
        Me.非表示1L.AutoSize = True
        Me.非表示1L.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.非表示1L.ForeColor = System.Drawing.Color.Red
        Me.非表示1L.Location = New System.Drawing.Point(950, 428)
        Me.非表示1L.Name = "非表示1L"
        Me.非表示1L.Size = New System.Drawing.Size(0, 20)
        Me.非表示1L.TabIndex = 29
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.日別物量比率Rb)
        Me.GroupBox76.Controls.Add(Me.日別物量実数Rb)
        Me.GroupBox76.Location = New System.Drawing.Point(62, 270)
        Me.GroupBox76.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox76.Size = New System.Drawing.Size(225, 28)
        Me.GroupBox76.TabIndex = 28
        Me.GroupBox76.TabStop = False
        '
        '日別物量比率Rb
        '
        Me.日別物量比率Rb.AutoSize = True
        Me.日別物量比率Rb.Location = New System.Drawing.Point(115, 4)
        Me.日別物量比率Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.日別物量比率Rb.Name = "日別物量比率Rb"
        Me.日別物量比率Rb.Size = New System.Drawing.Size(78, 22)
        Me.日別物量比率Rb.TabIndex = 0
        Me.日別物量比率Rb.Text = "比率%"
        Me.日別物量比率Rb.UseVisualStyleBackColor = True
        '
        '日別物量実数Rb
        '
        Me.日別物量実数Rb.AutoSize = True
        Me.日別物量実数Rb.Checked = True
        Me.日別物量実数Rb.Location = New System.Drawing.Point(27, 4)
        Me.日別物量実数Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.日別物量実数Rb.Name = "日別物量実数Rb"
        Me.日別物量実数Rb.Size = New System.Drawing.Size(69, 22)
        Me.日別物量実数Rb.TabIndex = 0
        Me.日別物量実数Rb.TabStop = True
        Me.日別物量実数Rb.Text = "実数"
        Me.日別物量実数Rb.UseVisualStyleBackColor = True
        '
        '正規表示にソートRb
        '
        Me.正規表示にソートRb.AutoSize = True
        Me.正規表示にソートRb.Location = New System.Drawing.Point(22, 960)
        Me.正規表示にソートRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.正規表示にソートRb.Name = "正規表示にソートRb"
        Me.正規表示にソートRb.Size = New System.Drawing.Size(161, 22)
        Me.正規表示にソートRb.TabIndex = 26
        Me.正規表示にソートRb.TabStop = True
        Me.正規表示にソートRb.Text = "正規表示にソート"
        Me.正規表示にソートRb.UseVisualStyleBackColor = True
        '
        '計算開始説明Tb
        '
        Me.計算開始説明Tb.BackColor = System.Drawing.Color.LightCyan
        Me.計算開始説明Tb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.計算開始説明Tb.ForeColor = System.Drawing.Color.DarkRed
        Me.計算開始説明Tb.Location = New System.Drawing.Point(1657, 402)
        Me.計算開始説明Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.計算開始説明Tb.Multiline = True
        Me.計算開始説明Tb.Name = "計算開始説明Tb"
        Me.計算開始説明Tb.Size = New System.Drawing.Size(554, 157)
        Me.計算開始説明Tb.TabIndex = 25
        Me.計算開始説明Tb.Text = "模擬計算対象の出荷日確認後" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算開始(再)ボタンを押してください"
        '
        '出荷日ComB
        '
        Me.出荷日ComB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷日ComB.FormattingEnabled = True
        Me.出荷日ComB.Location = New System.Drawing.Point(1868, 141)
        Me.出荷日ComB.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日ComB.Name = "出荷日ComB"
        Me.出荷日ComB.Size = New System.Drawing.Size(144, 26)
        Me.出荷日ComB.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.出荷日ComB, "指定日の計算可。 通常は全出荷データの平均を用いる")
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(1678, 201)
        Me.Label342.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(304, 18)
        Me.Label342.TabIndex = 23
        Me.Label342.Text = "出荷日を変更時は再度上記ボタンを押す"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1662, 147)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "模擬計算対象の出荷日"
        '
        '全計算開始Tb
        '
        Me.全計算開始Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.全計算開始Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.全計算開始Tb.Location = New System.Drawing.Point(1665, 75)
        Me.全計算開始Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全計算開始Tb.Name = "全計算開始Tb"
        Me.全計算開始Tb.Size = New System.Drawing.Size(467, 36)
        Me.全計算開始Tb.TabIndex = 5
        Me.全計算開始Tb.Text = "全計算開始（再）"
        Me.全計算開始Tb.UseVisualStyleBackColor = False
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.自動計算Rb)
        Me.GroupBox55.Controls.Add(Me.手動計算Rb)
        Me.GroupBox55.Location = New System.Drawing.Point(1662, 322)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox55.Size = New System.Drawing.Size(470, 56)
        Me.GroupBox55.TabIndex = 21
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "手動 or 自動計算"
        '
        '自動計算Rb
        '
        Me.自動計算Rb.AutoSize = True
        Me.自動計算Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.自動計算Rb.Checked = True
        Me.自動計算Rb.Location = New System.Drawing.Point(182, 22)
        Me.自動計算Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.自動計算Rb.Name = "自動計算Rb"
        Me.自動計算Rb.Size = New System.Drawing.Size(105, 22)
        Me.自動計算Rb.TabIndex = 0
        Me.自動計算Rb.TabStop = True
        Me.自動計算Rb.Text = "自動計算"
        Me.自動計算Rb.UseVisualStyleBackColor = False
        '
        '手動計算Rb
        '
        Me.手動計算Rb.AutoSize = True
        Me.手動計算Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.手動計算Rb.Location = New System.Drawing.Point(25, 22)
        Me.手動計算Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.手動計算Rb.Name = "手動計算Rb"
        Me.手動計算Rb.Size = New System.Drawing.Size(105, 22)
        Me.手動計算Rb.TabIndex = 0
        Me.手動計算Rb.Text = "手動計算"
        Me.ToolTip1.SetToolTip(Me.手動計算Rb, "使用中止です。")
        Me.手動計算Rb.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.保存フォルダーTb)
        Me.GroupBox4.Controls.Add(Me.ピーク日時L)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.センターフロー図例Bt)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.ピーク時間帯物量比Tb)
        Me.GroupBox4.Controls.Add(Me.出荷作業時間Tb)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(1457, 62)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.TabStop = False
        '
        '保存フォルダーTb
        '
        Me.保存フォルダーTb.Location = New System.Drawing.Point(1028, 20)
        Me.保存フォルダーTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.保存フォルダーTb.Name = "保存フォルダーTb"
        Me.保存フォルダーTb.ReadOnly = True
        Me.保存フォルダーTb.Size = New System.Drawing.Size(164, 25)
        Me.保存フォルダーTb.TabIndex = 20
        '
        'ピーク日時L
        '
        Me.ピーク日時L.AutoSize = True
        Me.ピーク日時L.Location = New System.Drawing.Point(632, 22)
        Me.ピーク日時L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ピーク日時L.Name = "ピーク日時L"
        Me.ピーク日時L.Size = New System.Drawing.Size(84, 18)
        Me.ピーク日時L.TabIndex = 13
        Me.ピーク日時L.Text = "ピーク日時"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(895, 24)
        Me.Label82.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(111, 18)
        Me.Label82.TabIndex = 19
        Me.Label82.Text = "保存フォルダー"
        '
        'センターフロー図例Bt
        '
        Me.センターフロー図例Bt.Location = New System.Drawing.Point(1260, 16)
        Me.センターフロー図例Bt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.センターフロー図例Bt.Name = "センターフロー図例Bt"
        Me.センターフロー図例Bt.Size = New System.Drawing.Size(178, 34)
        Me.センターフロー図例Bt.TabIndex = 12
        Me.センターフロー図例Bt.Text = "センターフロー図例"
        Me.センターフロー図例Bt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(305, 22)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ピーク時出荷物量（全体の）"
        '
        'ピーク時間帯物量比Tb
        '
        Me.ピーク時間帯物量比Tb.BackColor = System.Drawing.SystemColors.Control
        Me.ピーク時間帯物量比Tb.Location = New System.Drawing.Point(538, 18)
        Me.ピーク時間帯物量比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ピーク時間帯物量比Tb.Name = "ピーク時間帯物量比Tb"
        Me.ピーク時間帯物量比Tb.ReadOnly = True
        Me.ピーク時間帯物量比Tb.Size = New System.Drawing.Size(37, 25)
        Me.ピーク時間帯物量比Tb.TabIndex = 8
        Me.ピーク時間帯物量比Tb.Text = "25"
        Me.ピーク時間帯物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷作業時間Tb
        '
        Me.出荷作業時間Tb.BackColor = System.Drawing.SystemColors.Control
        Me.出荷作業時間Tb.Location = New System.Drawing.Point(187, 20)
        Me.出荷作業時間Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業時間Tb.Name = "出荷作業時間Tb"
        Me.出荷作業時間Tb.ReadOnly = True
        Me.出荷作業時間Tb.Size = New System.Drawing.Size(74, 25)
        Me.出荷作業時間Tb.TabIndex = 8
        Me.出荷作業時間Tb.Text = "6"
        Me.出荷作業時間Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "出荷作業時間"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(583, 22)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(265, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "H"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.出荷データ_全出荷集計1Dgv)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 111)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(1450, 112)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "全出荷集計1"
        '
        '出荷データ_全出荷集計1Dgv
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.出荷データ_全出荷集計1Dgv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.出荷データ_全出荷集計1Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_全出荷集計1Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷データ_全出荷集計1Dgv.Location = New System.Drawing.Point(5, 22)
        Me.出荷データ_全出荷集計1Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷データ_全出荷集計1Dgv.Name = "出荷データ_全出荷集計1Dgv"
        Me.出荷データ_全出荷集計1Dgv.RowHeadersWidth = 62
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.出荷データ_全出荷集計1Dgv.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.出荷データ_全出荷集計1Dgv.RowTemplate.Height = 21
        Me.出荷データ_全出荷集計1Dgv.Size = New System.Drawing.Size(1440, 86)
        Me.出荷データ_全出荷集計1Dgv.TabIndex = 0
        '
        '全出荷データ集計_出荷作業区分Tp
        '
        Me.全出荷データ集計_出荷作業区分Tp.Controls.Add(Me.全出荷データ集計_ケース単位出荷TP)
        Me.全出荷データ集計_出荷作業区分Tp.Controls.Add(Me.全出荷データ集計_バラ単位出荷TP)
        Me.全出荷データ集計_出荷作業区分Tp.Controls.Add(Me.稼働時間及びピーク物量Tp)
        Me.全出荷データ集計_出荷作業区分Tp.Location = New System.Drawing.Point(17, 664)
        Me.全出荷データ集計_出荷作業区分Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計_出荷作業区分Tp.Name = "全出荷データ集計_出荷作業区分Tp"
        Me.全出荷データ集計_出荷作業区分Tp.SelectedIndex = 0
        Me.全出荷データ集計_出荷作業区分Tp.Size = New System.Drawing.Size(1462, 286)
        Me.全出荷データ集計_出荷作業区分Tp.TabIndex = 13
        '
        '全出荷データ集計_ケース単位出荷TP
        '
        Me.全出荷データ集計_ケース単位出荷TP.Controls.Add(Me.出荷データ_ケース単位出荷集計Dgv)
        Me.全出荷データ集計_ケース単位出荷TP.Location = New System.Drawing.Point(4, 28)
        Me.全出荷データ集計_ケース単位出荷TP.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計_ケース単位出荷TP.Name = "全出荷データ集計_ケース単位出荷TP"
        Me.全出荷データ集計_ケース単位出荷TP.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計_ケース単位出荷TP.Size = New System.Drawing.Size(1454, 254)
        Me.全出荷データ集計_ケース単位出荷TP.TabIndex = 1
        Me.全出荷データ集計_ケース単位出荷TP.Text = "ケース単位出荷"
        Me.全出荷データ集計_ケース単位出荷TP.UseVisualStyleBackColor = True
        '
        '出荷データ_ケース単位出荷集計Dgv
        '
        Me.出荷データ_ケース単位出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_ケース単位出荷集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷データ_ケース単位出荷集計Dgv.Location = New System.Drawing.Point(5, 4)
        Me.出荷データ_ケース単位出荷集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷データ_ケース単位出荷集計Dgv.Name = "出荷データ_ケース単位出荷集計Dgv"
        Me.出荷データ_ケース単位出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_ケース単位出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_ケース単位出荷集計Dgv.Size = New System.Drawing.Size(1444, 246)
        Me.出荷データ_ケース単位出荷集計Dgv.TabIndex = 0
        '
        '全出荷データ集計_バラ単位出荷TP
        '
        Me.全出荷データ集計_バラ単位出荷TP.Controls.Add(Me.出荷データ_バラ単位出荷集計Dgv)
        Me.全出荷データ集計_バラ単位出荷TP.Location = New System.Drawing.Point(4, 28)
        Me.全出荷データ集計_バラ単位出荷TP.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計_バラ単位出荷TP.Name = "全出荷データ集計_バラ単位出荷TP"
        Me.全出荷データ集計_バラ単位出荷TP.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.全出荷データ集計_バラ単位出荷TP.Size = New System.Drawing.Size(1454, 254)
        Me.全出荷データ集計_バラ単位出荷TP.TabIndex = 0
        Me.全出荷データ集計_バラ単位出荷TP.Text = "バラ単位出荷"
        Me.全出荷データ集計_バラ単位出荷TP.UseVisualStyleBackColor = True
        '
        '出荷データ_バラ単位出荷集計Dgv
        '
        Me.出荷データ_バラ単位出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_バラ単位出荷集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷データ_バラ単位出荷集計Dgv.Location = New System.Drawing.Point(5, 4)
        Me.出荷データ_バラ単位出荷集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷データ_バラ単位出荷集計Dgv.Name = "出荷データ_バラ単位出荷集計Dgv"
        Me.出荷データ_バラ単位出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_バラ単位出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_バラ単位出荷集計Dgv.Size = New System.Drawing.Size(1444, 246)
        Me.出荷データ_バラ単位出荷集計Dgv.TabIndex = 1
        '
        '稼働時間及びピーク物量Tp
        '
        Me.稼働時間及びピーク物量Tp.Controls.Add(Me.稼働時間及びピーク物量Dgv)
        Me.稼働時間及びピーク物量Tp.Location = New System.Drawing.Point(4, 28)
        Me.稼働時間及びピーク物量Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.稼働時間及びピーク物量Tp.Name = "稼働時間及びピーク物量Tp"
        Me.稼働時間及びピーク物量Tp.Size = New System.Drawing.Size(1454, 254)
        Me.稼働時間及びピーク物量Tp.TabIndex = 2
        Me.稼働時間及びピーク物量Tp.Text = "稼働時間及びピーク物量"
        Me.稼働時間及びピーク物量Tp.UseVisualStyleBackColor = True
        '
        '稼働時間及びピーク物量Dgv
        '
        Me.稼働時間及びピーク物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.稼働時間及びピーク物量Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.稼働時間及びピーク物量Dgv.Location = New System.Drawing.Point(0, 0)
        Me.稼働時間及びピーク物量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.稼働時間及びピーク物量Dgv.Name = "稼働時間及びピーク物量Dgv"
        Me.稼働時間及びピーク物量Dgv.RowHeadersWidth = 62
        Me.稼働時間及びピーク物量Dgv.RowTemplate.Height = 21
        Me.稼働時間及びピーク物量Dgv.Size = New System.Drawing.Size(1454, 254)
        Me.稼働時間及びピーク物量Dgv.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.出荷データ_日別全出荷集計Dgv)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 322)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(1450, 273)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "全出荷集計2 日別 （バラ単位出荷＋ケース単位出荷）"
        '
        '出荷データ_日別全出荷集計Dgv
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.出荷データ_日別全出荷集計Dgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.出荷データ_日別全出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_日別全出荷集計Dgv.Location = New System.Drawing.Point(5, 22)
        Me.出荷データ_日別全出荷集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷データ_日別全出荷集計Dgv.Name = "出荷データ_日別全出荷集計Dgv"
        Me.出荷データ_日別全出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_日別全出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_日別全出荷集計Dgv.Size = New System.Drawing.Size(1445, 246)
        Me.出荷データ_日別全出荷集計Dgv.TabIndex = 0
        '
        'EIQデータTp
        '
        Me.EIQデータTp.Controls.Add(Me.TabControl7)
        Me.EIQデータTp.Location = New System.Drawing.Point(4, 28)
        Me.EIQデータTp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQデータTp.Name = "EIQデータTp"
        Me.EIQデータTp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQデータTp.Size = New System.Drawing.Size(2424, 1134)
        Me.EIQデータTp.TabIndex = 1
        Me.EIQデータTp.Text = "EIQデータ"
        Me.EIQデータTp.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.EIQ_Tp)
        Me.TabControl7.Controls.Add(Me.EIQグラフTp)
        Me.TabControl7.Location = New System.Drawing.Point(5, 4)
        Me.TabControl7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(2403, 1118)
        Me.TabControl7.TabIndex = 15
        '
        'EIQ_Tp
        '
        Me.EIQ_Tp.Controls.Add(Me.GroupBox18)
        Me.EIQ_Tp.Controls.Add(Me.GroupBox13)
        Me.EIQ_Tp.Controls.Add(Me.EIQデータ読込Bt)
        Me.EIQ_Tp.Controls.Add(Me.PictureBox8)
        Me.EIQ_Tp.Location = New System.Drawing.Point(4, 28)
        Me.EIQ_Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQ_Tp.Name = "EIQ_Tp"
        Me.EIQ_Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.EIQ_Tp.Size = New System.Drawing.Size(2395, 1086)
        Me.EIQ_Tp.TabIndex = 1
        Me.EIQ_Tp.Text = "EIQ"
        Me.EIQ_Tp.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.補足データ_1gb)
        Me.GroupBox18.Controls.Add(Me.GroupBox24)
        Me.GroupBox18.Controls.Add(Me.GroupBox25)
        Me.GroupBox18.Controls.Add(Me.補足データ_2gb)
        Me.GroupBox18.Location = New System.Drawing.Point(392, 74)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox18.Size = New System.Drawing.Size(1080, 812)
        Me.GroupBox18.TabIndex = 30
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "EIQを補足するデータ"
        '
        '補足データ_1gb
        '
        Me.補足データ_1gb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.補足データ_1gb.Controls.Add(Me.Label383)
        Me.補足データ_1gb.Controls.Add(Me.Label381)
        Me.補足データ_1gb.Controls.Add(Me.TextBox27)
        Me.補足データ_1gb.Controls.Add(Me.TextBox25)
        Me.補足データ_1gb.Controls.Add(Me.発送先件数tb)
        Me.補足データ_1gb.Controls.Add(Me.発送件数Label)
        Me.補足データ_1gb.Controls.Add(Me.TextBox26)
        Me.補足データ_1gb.Controls.Add(Me.TextBox22)
        Me.補足データ_1gb.Controls.Add(Me.Label382)
        Me.補足データ_1gb.Controls.Add(Me.Pic回数tb)
        Me.補足データ_1gb.Controls.Add(Me.Label380)
        Me.補足データ_1gb.Controls.Add(Me.Label35)
        Me.補足データ_1gb.Location = New System.Drawing.Point(17, 40)
        Me.補足データ_1gb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.補足データ_1gb.Name = "補足データ_1gb"
        Me.補足データ_1gb.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.補足データ_1gb.Size = New System.Drawing.Size(338, 306)
        Me.補足データ_1gb.TabIndex = 25
        Me.補足データ_1gb.TabStop = False
        Me.補足データ_1gb.Text = "補足データ_1"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(105, 106)
        Me.Label383.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(87, 18)
        Me.Label383.TabIndex = 2
        Me.Label383.Text = "ケース換算"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(130, 141)
        Me.Label381.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(65, 18)
        Me.Label381.TabIndex = 2
        Me.Label381.Text = "PL換算"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(212, 99)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(77, 25)
        Me.TextBox27.TabIndex = 1
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(212, 135)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(77, 25)
        Me.TextBox25.TabIndex = 1
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '発送先件数tb
        '
        Me.発送先件数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発送先件数tb.Location = New System.Drawing.Point(212, 27)
        Me.発送先件数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.発送先件数tb.Name = "発送先件数tb"
        Me.発送先件数tb.Size = New System.Drawing.Size(77, 25)
        Me.発送先件数tb.TabIndex = 1
        Me.発送先件数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '発送件数Label
        '
        Me.発送件数Label.AutoSize = True
        Me.発送件数Label.Location = New System.Drawing.Point(58, 30)
        Me.発送件数Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.発送件数Label.Name = "発送件数Label"
        Me.発送件数Label.Size = New System.Drawing.Size(126, 18)
        Me.発送件数Label.TabIndex = 0
        Me.発送件数Label.Text = "行数(レコード数)"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.LightBlue
        Me.TextBox26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(212, 207)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(77, 25)
        Me.TextBox26.TabIndex = 1
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.LightBlue
        Me.TextBox22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(212, 171)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(77, 25)
        Me.TextBox22.TabIndex = 1
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(112, 213)
        Me.Label382.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(80, 18)
        Me.Label382.TabIndex = 0
        Me.Label382.Text = "重量換算"
        '
        'Pic回数tb
        '
        Me.Pic回数tb.BackColor = System.Drawing.Color.LightBlue
        Me.Pic回数tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pic回数tb.Location = New System.Drawing.Point(212, 63)
        Me.Pic回数tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Pic回数tb.Name = "Pic回数tb"
        Me.Pic回数tb.Size = New System.Drawing.Size(77, 25)
        Me.Pic回数tb.TabIndex = 1
        Me.Pic回数tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(112, 176)
        Me.Label380.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(80, 18)
        Me.Label380.TabIndex = 0
        Me.Label380.Text = "容積換算"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(75, 66)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 18)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Pic回数 (注1)"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox24.Controls.Add(Me.Label41)
        Me.GroupBox24.Controls.Add(Me.TextBox1)
        Me.GroupBox24.Controls.Add(Me.TextBox2)
        Me.GroupBox24.Controls.Add(Me.Label42)
        Me.GroupBox24.Controls.Add(Me.TextBox3)
        Me.GroupBox24.Controls.Add(Me.TextBox4)
        Me.GroupBox24.Controls.Add(Me.TextBox5)
        Me.GroupBox24.Controls.Add(Me.Label43)
        Me.GroupBox24.Controls.Add(Me.Label44)
        Me.GroupBox24.Controls.Add(Me.Label45)
        Me.GroupBox24.Controls.Add(Me.Label46)
        Me.GroupBox24.Controls.Add(Me.TextBox6)
        Me.GroupBox24.Controls.Add(Me.TextBox7)
        Me.GroupBox24.Controls.Add(Me.Label47)
        Me.GroupBox24.Controls.Add(Me.Label48)
        Me.GroupBox24.Controls.Add(Me.TextBox8)
        Me.GroupBox24.Controls.Add(Me.Label49)
        Me.GroupBox24.Controls.Add(Me.TextBox9)
        Me.GroupBox24.Controls.Add(Me.Label50)
        Me.GroupBox24.Controls.Add(Me.Label51)
        Me.GroupBox24.Location = New System.Drawing.Point(385, 411)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(687, 148)
        Me.GroupBox24.TabIndex = 23
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "補足データ_2"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(25, 108)
        Me.Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(193, 18)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "平均パレット積載ケース数"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(362, 68)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 25)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(362, 30)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 25)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(20, 69)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(132, 18)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "パレット荷姿外寸"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(262, 104)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(52, 25)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(605, 104)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(52, 25)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightSalmon
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(605, 32)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(52, 25)
        Me.TextBox5.TabIndex = 1
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(440, 108)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(136, 18)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Pic当たりケース数"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(463, 36)
        Me.Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(123, 18)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "平均ケース入数"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(423, 74)
        Me.Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(20, 18)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "H"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(423, 36)
        Me.Label46.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 18)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "H"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(280, 66)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(52, 25)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(280, 28)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(52, 25)
        Me.TextBox7.TabIndex = 1
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(338, 72)
        Me.Label47.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 18)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "D"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(338, 34)
        Me.Label48.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 18)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "D"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(187, 64)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(59, 25)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(252, 70)
        Me.Label49.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 18)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "W"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(187, 27)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(59, 25)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(252, 33)
        Me.Label50.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 18)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "W"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(20, 34)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(123, 18)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "平均ケース寸法"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox25.Controls.Add(Me.Label52)
        Me.GroupBox25.Controls.Add(Me.TextBox10)
        Me.GroupBox25.Controls.Add(Me.TextBox11)
        Me.GroupBox25.Controls.Add(Me.TextBox12)
        Me.GroupBox25.Controls.Add(Me.Label53)
        Me.GroupBox25.Controls.Add(Me.Label54)
        Me.GroupBox25.Controls.Add(Me.TextBox13)
        Me.GroupBox25.Controls.Add(Me.Label66)
        Me.GroupBox25.Controls.Add(Me.Label67)
        Me.GroupBox25.Location = New System.Drawing.Point(25, 411)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox25.Size = New System.Drawing.Size(338, 177)
        Me.GroupBox25.TabIndex = 24
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "補足データ_1"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(292, 99)
        Me.Label52.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 18)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "%"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(212, 22)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(77, 25)
        Me.TextBox10.TabIndex = 1
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(212, 134)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(77, 25)
        Me.TextBox11.TabIndex = 1
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Khaki
        Me.TextBox12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(212, 93)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(77, 25)
        Me.TextBox12.TabIndex = 1
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 30)
        Me.Label53.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(162, 18)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "発送件数(伝票枚数)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 141)
        Me.Label54.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(118, 18)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "在庫アイテム数"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.LightBlue
    End Sub

End Class
