Partial Class Tera計算参考_従来計算F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算参考_従来計算F))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Tera計算1_従来計算Tc = New System.Windows.Forms.TabControl()
        Me.全データ集計Tp = New System.Windows.Forms.TabPage()
        Me.全データ集計_実数比率G = New System.Windows.Forms.GroupBox()
        Me.全データ集計_物量比Rb = New System.Windows.Forms.RadioButton()
        Me.全データ集計_実数Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計Bt = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ABC分析Bt = New System.Windows.Forms.Button()
        Me.Tera計算Bt = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.詳細分析日指定L = New System.Windows.Forms.Label()
        Me.詳細分析日指定Cb = New System.Windows.Forms.ComboBox()
        Me.日別集計Chart表示Gｂ = New System.Windows.Forms.GroupBox()
        Me.日別集計Chart表示3Rb = New System.Windows.Forms.RadioButton()
        Me.日別集計Chart表示2Rb = New System.Windows.Forms.RadioButton()
        Me.日別集計Chart表示1Rb = New System.Windows.Forms.RadioButton()
        Me.日別集計Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.MinH_L = New System.Windows.Forms.Label()
        Me.MaxH_L = New System.Windows.Forms.Label()
        Me.MidH_L = New System.Windows.Forms.Label()
        Me.MinD_L = New System.Windows.Forms.Label()
        Me.MaxD_L = New System.Windows.Forms.Label()
        Me.MidD_L = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MinW_L = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MaxW_L = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MidW_L = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ケース容積イメージPb = New System.Windows.Forms.PictureBox()
        Me.全データ集計から見た特性Dgv = New System.Windows.Forms.DataGridView()
        Me.全アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.全発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T230_日別集計Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷単位別集計Tp = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.出荷単位別集計_ケース単位出荷Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_バラ単位出荷Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_ケースバラ単位出荷Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_表示開始Bt = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.全データ集計から見た特性2Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.出荷単位別集計2_比率Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計2_実数Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計2Dgv = New System.Windows.Forms.DataGridView()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.出荷単位別集計_表示3Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_表示2Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_表示1Rb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.出荷単位SortRb = New System.Windows.Forms.RadioButton()
        Me.日別SortRb = New System.Windows.Forms.RadioButton()
        Me.出荷単位別集計_戻るBt = New System.Windows.Forms.Button()
        Me.出荷単位別集計_ = New System.Windows.Forms.Label()
        Me.出荷単位別集計Dgv = New System.Windows.Forms.DataGridView()
        Me.各区分集計Tp = New System.Windows.Forms.TabPage()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.出荷単位別集計_出荷日Tb = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.区分集計_再計算Bt = New System.Windows.Forms.Button()
        Me.バラ単位出荷Rb = New System.Windows.Forms.RadioButton()
        Me.各区分集計Tc = New System.Windows.Forms.TabControl()
        Me.区分集計Tp = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.時間別区分集計Tp = New System.Windows.Forms.TabPage()
        Me.時間別区分集計Dgv = New System.Windows.Forms.DataGridView()
        Me.ルート別区分集計Tp = New System.Windows.Forms.TabPage()
        Me.アイテム別区分集計2Dgv = New System.Windows.Forms.DataGridView()
        Me.アイテム別区分集計Tp = New System.Windows.Forms.TabPage()
        Me.アイテム別区分集計Dgv = New System.Windows.Forms.DataGridView()
        Me.発送先別区分集計Tp = New System.Windows.Forms.TabPage()
        Me.発送先別区分集計Dgv = New System.Windows.Forms.DataGridView()
        Me.ケース特性Tp = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ケース入数と物量Tp = New System.Windows.Forms.TabPage()
        Me.ケースサイズと物量Tp = New System.Windows.Forms.TabPage()
        Me.PL積付数と物量Tp = New System.Windows.Forms.TabPage()
        Me.ケース容積と物量Tp = New System.Windows.Forms.TabPage()
        Me.ケース重量と物量Tp = New System.Windows.Forms.TabPage()
        Me.相関関係Tp = New System.Windows.Forms.TabPage()
        Me.出荷してない発送先Tp = New System.Windows.Forms.TabPage()
        Me.出荷してないアイテムTp = New System.Windows.Forms.TabPage()
        Me.ケース単位出荷Rb = New System.Windows.Forms.RadioButton()
        Me.全物量Rb = New System.Windows.Forms.RadioButton()
        Me.ABC分析Tp = New System.Windows.Forms.TabPage()
        Me.ABC_X軸名L = New System.Windows.Forms.Label()
        Me.ABC_Y軸名L = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ABCパレートPb = New System.Windows.Forms.PictureBox()
        Me.ABC_分析日Tb = New System.Windows.Forms.TextBox()
        Me.ABC_テーブル名Tb = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ABC_バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.ABC_行数Rb = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TABC010_出荷先集計Rb = New System.Windows.Forms.RadioButton()
        Me.TABC010_アイテム集計Rb = New System.Windows.Forms.RadioButton()
        Me.ABC分析計算開始Rb = New System.Windows.Forms.Button()
        Me.ABCデータDgv = New System.Windows.Forms.DataGridView()
        Me.作業TgvTp = New System.Windows.Forms.TabPage()
        Me.作業テーブル名Tb = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.作業Dgv = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Tera計算1_従来計算Tc.SuspendLayout()
        Me.全データ集計Tp.SuspendLayout()
        Me.全データ集計_実数比率G.SuspendLayout()
        Me.日別集計Chart表示Gｂ.SuspendLayout()
        CType(Me.日別集計Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ケース容積イメージPb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.全データ集計から見た特性Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T230_日別集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷単位別集計Tp.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.全データ集計から見た特性2Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.出荷単位別集計2Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.出荷単位別集計Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.出荷単位別集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.各区分集計Tp.SuspendLayout()
        Me.各区分集計Tc.SuspendLayout()
        Me.区分集計Tp.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.時間別区分集計Tp.SuspendLayout()
        CType(Me.時間別区分集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ルート別区分集計Tp.SuspendLayout()
        CType(Me.アイテム別区分集計2Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.アイテム別区分集計Tp.SuspendLayout()
        CType(Me.アイテム別区分集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.発送先別区分集計Tp.SuspendLayout()
        CType(Me.発送先別区分集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ケース特性Tp.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ABC分析Tp.SuspendLayout()
        CType(Me.ABCパレートPb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ABCデータDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業TgvTp.SuspendLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tera計算1_従来計算Tc
        '
        Me.Tera計算1_従来計算Tc.Controls.Add(Me.全データ集計Tp)
        Me.Tera計算1_従来計算Tc.Controls.Add(Me.出荷単位別集計Tp)
        Me.Tera計算1_従来計算Tc.Controls.Add(Me.各区分集計Tp)
        Me.Tera計算1_従来計算Tc.Controls.Add(Me.ABC分析Tp)
        Me.Tera計算1_従来計算Tc.Controls.Add(Me.作業TgvTp)
        Me.Tera計算1_従来計算Tc.Location = New System.Drawing.Point(7, 4)
        Me.Tera計算1_従来計算Tc.Margin = New System.Windows.Forms.Padding(2)
        Me.Tera計算1_従来計算Tc.Name = "Tera計算1_従来計算Tc"
        Me.Tera計算1_従来計算Tc.SelectedIndex = 0
        Me.Tera計算1_従来計算Tc.Size = New System.Drawing.Size(843, 666)
        Me.Tera計算1_従来計算Tc.TabIndex = 0
        '
        '全データ集計Tp
        '
        Me.全データ集計Tp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.全データ集計Tp.Controls.Add(Me.全データ集計_実数比率G)
        Me.全データ集計Tp.Controls.Add(Me.出荷単位別集計Bt)
        Me.全データ集計Tp.Controls.Add(Me.Button5)
        Me.全データ集計Tp.Controls.Add(Me.ABC分析Bt)
        Me.全データ集計Tp.Controls.Add(Me.Tera計算Bt)
        Me.全データ集計Tp.Controls.Add(Me.CheckBox1)
        Me.全データ集計Tp.Controls.Add(Me.詳細分析日指定L)
        Me.全データ集計Tp.Controls.Add(Me.詳細分析日指定Cb)
        Me.全データ集計Tp.Controls.Add(Me.日別集計Chart表示Gｂ)
        Me.全データ集計Tp.Controls.Add(Me.日別集計Chart)
        Me.全データ集計Tp.Controls.Add(Me.MinH_L)
        Me.全データ集計Tp.Controls.Add(Me.MaxH_L)
        Me.全データ集計Tp.Controls.Add(Me.MidH_L)
        Me.全データ集計Tp.Controls.Add(Me.MinD_L)
        Me.全データ集計Tp.Controls.Add(Me.MaxD_L)
        Me.全データ集計Tp.Controls.Add(Me.MidD_L)
        Me.全データ集計Tp.Controls.Add(Me.Label18)
        Me.全データ集計Tp.Controls.Add(Me.MinW_L)
        Me.全データ集計Tp.Controls.Add(Me.Label17)
        Me.全データ集計Tp.Controls.Add(Me.MaxW_L)
        Me.全データ集計Tp.Controls.Add(Me.Label16)
        Me.全データ集計Tp.Controls.Add(Me.MidW_L)
        Me.全データ集計Tp.Controls.Add(Me.Label6)
        Me.全データ集計Tp.Controls.Add(Me.Label5)
        Me.全データ集計Tp.Controls.Add(Me.ケース容積イメージPb)
        Me.全データ集計Tp.Controls.Add(Me.全データ集計から見た特性Dgv)
        Me.全データ集計Tp.Controls.Add(Me.全アイテム数Tb)
        Me.全データ集計Tp.Controls.Add(Me.全発送先数Tb)
        Me.全データ集計Tp.Controls.Add(Me.Label3)
        Me.全データ集計Tp.Controls.Add(Me.Label4)
        Me.全データ集計Tp.Controls.Add(Me.Label1)
        Me.全データ集計Tp.Controls.Add(Me.T230_日別集計Dgv)
        Me.全データ集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.全データ集計Tp.Margin = New System.Windows.Forms.Padding(2)
        Me.全データ集計Tp.Name = "全データ集計Tp"
        Me.全データ集計Tp.Padding = New System.Windows.Forms.Padding(2)
        Me.全データ集計Tp.Size = New System.Drawing.Size(835, 640)
        Me.全データ集計Tp.TabIndex = 0
        Me.全データ集計Tp.Text = "全データ集計"
        Me.全データ集計Tp.UseVisualStyleBackColor = True
        '
        '全データ集計_実数比率G
        '
        Me.全データ集計_実数比率G.BackColor = System.Drawing.Color.Linen
        Me.全データ集計_実数比率G.Controls.Add(Me.全データ集計_物量比Rb)
        Me.全データ集計_実数比率G.Controls.Add(Me.全データ集計_実数Rb)
        Me.全データ集計_実数比率G.Location = New System.Drawing.Point(96, 0)
        Me.全データ集計_実数比率G.Name = "全データ集計_実数比率G"
        Me.全データ集計_実数比率G.Size = New System.Drawing.Size(144, 28)
        Me.全データ集計_実数比率G.TabIndex = 16
        Me.全データ集計_実数比率G.TabStop = False
        '
        '全データ集計_物量比Rb
        '
        Me.全データ集計_物量比Rb.AutoSize = True
        Me.全データ集計_物量比Rb.Location = New System.Drawing.Point(74, 10)
        Me.全データ集計_物量比Rb.Name = "全データ集計_物量比Rb"
        Me.全データ集計_物量比Rb.Size = New System.Drawing.Size(71, 16)
        Me.全データ集計_物量比Rb.TabIndex = 1
        Me.全データ集計_物量比Rb.Text = "比率（％）"
        Me.全データ集計_物量比Rb.UseVisualStyleBackColor = True
        '
        '全データ集計_実数Rb
        '
        Me.全データ集計_実数Rb.AutoSize = True
        Me.全データ集計_実数Rb.Checked = True
        Me.全データ集計_実数Rb.Location = New System.Drawing.Point(10, 9)
        Me.全データ集計_実数Rb.Name = "全データ集計_実数Rb"
        Me.全データ集計_実数Rb.Size = New System.Drawing.Size(47, 16)
        Me.全データ集計_実数Rb.TabIndex = 0
        Me.全データ集計_実数Rb.TabStop = True
        Me.全データ集計_実数Rb.Text = "実数"
        Me.全データ集計_実数Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計Bt
        '
        Me.出荷単位別集計Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷単位別集計Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷単位別集計Bt.Location = New System.Drawing.Point(121, 602)
        Me.出荷単位別集計Bt.Name = "出荷単位別集計Bt"
        Me.出荷単位別集計Bt.Size = New System.Drawing.Size(145, 23)
        Me.出荷単位別集計Bt.TabIndex = 15
        Me.出荷単位別集計Bt.Text = "出荷単位別集計"
        Me.出荷単位別集計Bt.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(536, 604)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(92, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "説明"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ABC分析Bt
        '
        Me.ABC分析Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ABC分析Bt.Location = New System.Drawing.Point(272, 602)
        Me.ABC分析Bt.Name = "ABC分析Bt"
        Me.ABC分析Bt.Size = New System.Drawing.Size(184, 23)
        Me.ABC分析Bt.TabIndex = 15
        Me.ABC分析Bt.Text = "ABC分析（参考計算）"
        Me.ABC分析Bt.UseVisualStyleBackColor = False
        '
        'Tera計算Bt
        '
        Me.Tera計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算Bt.Location = New System.Drawing.Point(321, 544)
        Me.Tera計算Bt.Name = "Tera計算Bt"
        Me.Tera計算Bt.Size = New System.Drawing.Size(184, 23)
        Me.Tera計算Bt.TabIndex = 15
        Me.Tera計算Bt.Text = "Tera計算"
        Me.Tera計算Bt.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(252, 547)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.Text = "確定"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        '詳細分析日指定L
        '
        Me.詳細分析日指定L.AutoSize = True
        Me.詳細分析日指定L.Location = New System.Drawing.Point(32, 547)
        Me.詳細分析日指定L.Name = "詳細分析日指定L"
        Me.詳細分析日指定L.Size = New System.Drawing.Size(89, 12)
        Me.詳細分析日指定L.TabIndex = 13
        Me.詳細分析日指定L.Text = "詳細分析日指定"
        '
        '詳細分析日指定Cb
        '
        Me.詳細分析日指定Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.詳細分析日指定Cb.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細分析日指定Cb.FormattingEnabled = True
        Me.詳細分析日指定Cb.Location = New System.Drawing.Point(121, 544)
        Me.詳細分析日指定Cb.Name = "詳細分析日指定Cb"
        Me.詳細分析日指定Cb.Size = New System.Drawing.Size(113, 21)
        Me.詳細分析日指定Cb.TabIndex = 12
        '
        '日別集計Chart表示Gｂ
        '
        Me.日別集計Chart表示Gｂ.BackColor = System.Drawing.Color.AntiqueWhite
        Me.日別集計Chart表示Gｂ.Controls.Add(Me.日別集計Chart表示3Rb)
        Me.日別集計Chart表示Gｂ.Controls.Add(Me.日別集計Chart表示2Rb)
        Me.日別集計Chart表示Gｂ.Controls.Add(Me.日別集計Chart表示1Rb)
        Me.日別集計Chart表示Gｂ.Location = New System.Drawing.Point(381, 375)
        Me.日別集計Chart表示Gｂ.Name = "日別集計Chart表示Gｂ"
        Me.日別集計Chart表示Gｂ.Size = New System.Drawing.Size(85, 89)
        Me.日別集計Chart表示Gｂ.TabIndex = 11
        Me.日別集計Chart表示Gｂ.TabStop = False
        Me.日別集計Chart表示Gｂ.Text = "グラフ変更"
        '
        '日別集計Chart表示3Rb
        '
        Me.日別集計Chart表示3Rb.AutoSize = True
        Me.日別集計Chart表示3Rb.Location = New System.Drawing.Point(6, 65)
        Me.日別集計Chart表示3Rb.Name = "日別集計Chart表示3Rb"
        Me.日別集計Chart表示3Rb.Size = New System.Drawing.Size(53, 16)
        Me.日別集計Chart表示3Rb.TabIndex = 0
        Me.日別集計Chart表示3Rb.Text = "表示3"
        Me.日別集計Chart表示3Rb.UseVisualStyleBackColor = True
        '
        '日別集計Chart表示2Rb
        '
        Me.日別集計Chart表示2Rb.AutoSize = True
        Me.日別集計Chart表示2Rb.Location = New System.Drawing.Point(6, 41)
        Me.日別集計Chart表示2Rb.Name = "日別集計Chart表示2Rb"
        Me.日別集計Chart表示2Rb.Size = New System.Drawing.Size(53, 16)
        Me.日別集計Chart表示2Rb.TabIndex = 0
        Me.日別集計Chart表示2Rb.Text = "表示2"
        Me.日別集計Chart表示2Rb.UseVisualStyleBackColor = True
        '
        '日別集計Chart表示1Rb
        '
        Me.日別集計Chart表示1Rb.AutoSize = True
        Me.日別集計Chart表示1Rb.Checked = True
        Me.日別集計Chart表示1Rb.Location = New System.Drawing.Point(7, 19)
        Me.日別集計Chart表示1Rb.Name = "日別集計Chart表示1Rb"
        Me.日別集計Chart表示1Rb.Size = New System.Drawing.Size(53, 16)
        Me.日別集計Chart表示1Rb.TabIndex = 0
        Me.日別集計Chart表示1Rb.TabStop = True
        Me.日別集計Chart表示1Rb.Text = "表示1"
        Me.日別集計Chart表示1Rb.UseVisualStyleBackColor = True
        '
        '日別集計Chart
        '
        ChartArea1.Name = "ChartArea1"
        Me.日別集計Chart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.日別集計Chart.Legends.Add(Legend1)
        Me.日別集計Chart.Location = New System.Drawing.Point(13, 237)
        Me.日別集計Chart.Name = "日別集計Chart"
        Me.日別集計Chart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.SeaGreen
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.日別集計Chart.Series.Add(Series1)
        Me.日別集計Chart.Size = New System.Drawing.Size(471, 300)
        Me.日別集計Chart.TabIndex = 9
        Me.日別集計Chart.Text = "日別集計グラフ"
        '
        'MinH_L
        '
        Me.MinH_L.AutoSize = True
        Me.MinH_L.Location = New System.Drawing.Point(680, 483)
        Me.MinH_L.Name = "MinH_L"
        Me.MinH_L.Size = New System.Drawing.Size(19, 12)
        Me.MinH_L.TabIndex = 8
        Me.MinH_L.Text = "H="
        '
        'MaxH_L
        '
        Me.MaxH_L.AutoSize = True
        Me.MaxH_L.Location = New System.Drawing.Point(680, 447)
        Me.MaxH_L.Name = "MaxH_L"
        Me.MaxH_L.Size = New System.Drawing.Size(19, 12)
        Me.MaxH_L.TabIndex = 8
        Me.MaxH_L.Text = "H="
        '
        'MidH_L
        '
        Me.MidH_L.AutoSize = True
        Me.MidH_L.Location = New System.Drawing.Point(680, 407)
        Me.MidH_L.Name = "MidH_L"
        Me.MidH_L.Size = New System.Drawing.Size(19, 12)
        Me.MidH_L.TabIndex = 8
        Me.MidH_L.Text = "H="
        '
        'MinD_L
        '
        Me.MinD_L.AutoSize = True
        Me.MinD_L.Location = New System.Drawing.Point(626, 483)
        Me.MinD_L.Name = "MinD_L"
        Me.MinD_L.Size = New System.Drawing.Size(19, 12)
        Me.MinD_L.TabIndex = 8
        Me.MinD_L.Text = "D="
        '
        'MaxD_L
        '
        Me.MaxD_L.AutoSize = True
        Me.MaxD_L.Location = New System.Drawing.Point(626, 447)
        Me.MaxD_L.Name = "MaxD_L"
        Me.MaxD_L.Size = New System.Drawing.Size(19, 12)
        Me.MaxD_L.TabIndex = 8
        Me.MaxD_L.Text = "D="
        '
        'MidD_L
        '
        Me.MidD_L.AutoSize = True
        Me.MidD_L.Location = New System.Drawing.Point(626, 407)
        Me.MidD_L.Name = "MidD_L"
        Me.MidD_L.Size = New System.Drawing.Size(19, 12)
        Me.MidD_L.TabIndex = 8
        Me.MidD_L.Text = "D="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(577, 467)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "最小"
        '
        'MinW_L
        '
        Me.MinW_L.AutoSize = True
        Me.MinW_L.Location = New System.Drawing.Point(579, 483)
        Me.MinW_L.Name = "MinW_L"
        Me.MinW_L.Size = New System.Drawing.Size(20, 12)
        Me.MinW_L.TabIndex = 8
        Me.MinW_L.Text = "W="
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(577, 431)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "最大"
        '
        'MaxW_L
        '
        Me.MaxW_L.AutoSize = True
        Me.MaxW_L.Location = New System.Drawing.Point(579, 447)
        Me.MaxW_L.Name = "MaxW_L"
        Me.MaxW_L.Size = New System.Drawing.Size(20, 12)
        Me.MaxW_L.TabIndex = 8
        Me.MaxW_L.Text = "W="
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(577, 393)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "平均"
        '
        'MidW_L
        '
        Me.MidW_L.AutoSize = True
        Me.MidW_L.Location = New System.Drawing.Point(579, 407)
        Me.MidW_L.Name = "MidW_L"
        Me.MidW_L.Size = New System.Drawing.Size(20, 12)
        Me.MidW_L.TabIndex = 8
        Me.MidW_L.Text = "W="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(579, 242)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "幅：奥行：高さ（5：4：3）で計算"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(579, 226)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "ケース容積イメージ(mm)"
        '
        'ケース容積イメージPb
        '
        Me.ケース容積イメージPb.Image = CType(resources.GetObject("ケース容積イメージPb.Image"), System.Drawing.Image)
        Me.ケース容積イメージPb.Location = New System.Drawing.Point(568, 262)
        Me.ケース容積イメージPb.Margin = New System.Windows.Forms.Padding(2)
        Me.ケース容積イメージPb.Name = "ケース容積イメージPb"
        Me.ケース容積イメージPb.Size = New System.Drawing.Size(174, 118)
        Me.ケース容積イメージPb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ケース容積イメージPb.TabIndex = 6
        Me.ケース容積イメージPb.TabStop = False
        '
        '全データ集計から見た特性Dgv
        '
        Me.全データ集計から見た特性Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.全データ集計から見た特性Dgv.Location = New System.Drawing.Point(545, 37)
        Me.全データ集計から見た特性Dgv.Name = "全データ集計から見た特性Dgv"
        Me.全データ集計から見た特性Dgv.RowHeadersWidth = 62
        Me.全データ集計から見た特性Dgv.RowTemplate.Height = 21
        Me.全データ集計から見た特性Dgv.Size = New System.Drawing.Size(197, 171)
        Me.全データ集計から見た特性Dgv.TabIndex = 4
        '
        '全アイテム数Tb
        '
        Me.全アイテム数Tb.Location = New System.Drawing.Point(443, 207)
        Me.全アイテム数Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.全アイテム数Tb.Name = "全アイテム数Tb"
        Me.全アイテム数Tb.ReadOnly = True
        Me.全アイテム数Tb.Size = New System.Drawing.Size(41, 19)
        Me.全アイテム数Tb.TabIndex = 3
        Me.全アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '全発送先数Tb
        '
        Me.全発送先数Tb.Location = New System.Drawing.Point(343, 207)
        Me.全発送先数Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.全発送先数Tb.Name = "全発送先数Tb"
        Me.全発送先数Tb.ReadOnly = True
        Me.全発送先数Tb.Size = New System.Drawing.Size(41, 19)
        Me.全発送先数Tb.TabIndex = 3
        Me.全発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 211)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(423, 11)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "注：上記「発送先」「アイテム」の合計は延べ数 、全データの発送先数                アイテム数"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(548, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "全データ集計から見た特性1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "全データ集計"
        '
        'T230_日別集計Dgv
        '
        Me.T230_日別集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T230_日別集計Dgv.Location = New System.Drawing.Point(13, 31)
        Me.T230_日別集計Dgv.Margin = New System.Windows.Forms.Padding(2)
        Me.T230_日別集計Dgv.Name = "T230_日別集計Dgv"
        Me.T230_日別集計Dgv.RowHeadersWidth = 62
        Me.T230_日別集計Dgv.RowTemplate.Height = 27
        Me.T230_日別集計Dgv.Size = New System.Drawing.Size(504, 171)
        Me.T230_日別集計Dgv.TabIndex = 0
        '
        '出荷単位別集計Tp
        '
        Me.出荷単位別集計Tp.Controls.Add(Me.GroupBox4)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計_表示開始Bt)
        Me.出荷単位別集計Tp.Controls.Add(Me.Label9)
        Me.出荷単位別集計Tp.Controls.Add(Me.全データ集計から見た特性2Dgv)
        Me.出荷単位別集計Tp.Controls.Add(Me.GroupBox3)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計2Dgv)
        Me.出荷単位別集計Tp.Controls.Add(Me.Label8)
        Me.出荷単位別集計Tp.Controls.Add(Me.GroupBox1)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計Chart)
        Me.出荷単位別集計Tp.Controls.Add(Me.Panel1)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計_戻るBt)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計_)
        Me.出荷単位別集計Tp.Controls.Add(Me.出荷単位別集計Dgv)
        Me.出荷単位別集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.出荷単位別集計Tp.Margin = New System.Windows.Forms.Padding(2)
        Me.出荷単位別集計Tp.Name = "出荷単位別集計Tp"
        Me.出荷単位別集計Tp.Size = New System.Drawing.Size(835, 640)
        Me.出荷単位別集計Tp.TabIndex = 2
        Me.出荷単位別集計Tp.Text = "出荷単位別集計"
        Me.出荷単位別集計Tp.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.出荷単位別集計_ケース単位出荷Rb)
        Me.GroupBox4.Controls.Add(Me.出荷単位別集計_バラ単位出荷Rb)
        Me.GroupBox4.Controls.Add(Me.出荷単位別集計_ケースバラ単位出荷Rb)
        Me.GroupBox4.Location = New System.Drawing.Point(51, 307)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(356, 34)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        '
        '出荷単位別集計_ケース単位出荷Rb
        '
        Me.出荷単位別集計_ケース単位出荷Rb.AutoSize = True
        Me.出荷単位別集計_ケース単位出荷Rb.Location = New System.Drawing.Point(137, 12)
        Me.出荷単位別集計_ケース単位出荷Rb.Name = "出荷単位別集計_ケース単位出荷Rb"
        Me.出荷単位別集計_ケース単位出荷Rb.Size = New System.Drawing.Size(99, 16)
        Me.出荷単位別集計_ケース単位出荷Rb.TabIndex = 1
        Me.出荷単位別集計_ケース単位出荷Rb.Text = "ケース単位出荷"
        Me.出荷単位別集計_ケース単位出荷Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_バラ単位出荷Rb
        '
        Me.出荷単位別集計_バラ単位出荷Rb.AutoSize = True
        Me.出荷単位別集計_バラ単位出荷Rb.Location = New System.Drawing.Point(249, 12)
        Me.出荷単位別集計_バラ単位出荷Rb.Name = "出荷単位別集計_バラ単位出荷Rb"
        Me.出荷単位別集計_バラ単位出荷Rb.Size = New System.Drawing.Size(89, 16)
        Me.出荷単位別集計_バラ単位出荷Rb.TabIndex = 1
        Me.出荷単位別集計_バラ単位出荷Rb.Text = "バラ単位出荷"
        Me.出荷単位別集計_バラ単位出荷Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_ケースバラ単位出荷Rb
        '
        Me.出荷単位別集計_ケースバラ単位出荷Rb.AutoSize = True
        Me.出荷単位別集計_ケースバラ単位出荷Rb.Checked = True
        Me.出荷単位別集計_ケースバラ単位出荷Rb.Location = New System.Drawing.Point(7, 12)
        Me.出荷単位別集計_ケースバラ単位出荷Rb.Name = "出荷単位別集計_ケースバラ単位出荷Rb"
        Me.出荷単位別集計_ケースバラ単位出荷Rb.Size = New System.Drawing.Size(117, 16)
        Me.出荷単位別集計_ケースバラ単位出荷Rb.TabIndex = 1
        Me.出荷単位別集計_ケースバラ単位出荷Rb.TabStop = True
        Me.出荷単位別集計_ケースバラ単位出荷Rb.Text = "ケースバラ単位出荷"
        Me.出荷単位別集計_ケースバラ単位出荷Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_表示開始Bt
        '
        Me.出荷単位別集計_表示開始Bt.Location = New System.Drawing.Point(571, 605)
        Me.出荷単位別集計_表示開始Bt.Name = "出荷単位別集計_表示開始Bt"
        Me.出荷単位別集計_表示開始Bt.Size = New System.Drawing.Size(66, 23)
        Me.出荷単位別集計_表示開始Bt.TabIndex = 20
        Me.出荷単位別集計_表示開始Bt.Text = "表示開始"
        Me.出荷単位別集計_表示開始Bt.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(501, 363)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 12)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "全データ集計から見た特性2"
        '
        '全データ集計から見た特性2Dgv
        '
        Me.全データ集計から見た特性2Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.全データ集計から見た特性2Dgv.Location = New System.Drawing.Point(491, 378)
        Me.全データ集計から見た特性2Dgv.Name = "全データ集計から見た特性2Dgv"
        Me.全データ集計から見た特性2Dgv.RowHeadersWidth = 62
        Me.全データ集計から見た特性2Dgv.RowTemplate.Height = 21
        Me.全データ集計から見た特性2Dgv.Size = New System.Drawing.Size(290, 202)
        Me.全データ集計から見た特性2Dgv.TabIndex = 18
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.出荷単位別集計2_比率Rb)
        Me.GroupBox3.Controls.Add(Me.出荷単位別集計2_実数Rb)
        Me.GroupBox3.Location = New System.Drawing.Point(632, 210)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 71)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        '
        '出荷単位別集計2_比率Rb
        '
        Me.出荷単位別集計2_比率Rb.AutoSize = True
        Me.出荷単位別集計2_比率Rb.Location = New System.Drawing.Point(12, 43)
        Me.出荷単位別集計2_比率Rb.Name = "出荷単位別集計2_比率Rb"
        Me.出荷単位別集計2_比率Rb.Size = New System.Drawing.Size(71, 16)
        Me.出荷単位別集計2_比率Rb.TabIndex = 0
        Me.出荷単位別集計2_比率Rb.Text = "比率（％）"
        Me.出荷単位別集計2_比率Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計2_実数Rb
        '
        Me.出荷単位別集計2_実数Rb.AutoSize = True
        Me.出荷単位別集計2_実数Rb.Checked = True
        Me.出荷単位別集計2_実数Rb.Location = New System.Drawing.Point(12, 18)
        Me.出荷単位別集計2_実数Rb.Name = "出荷単位別集計2_実数Rb"
        Me.出荷単位別集計2_実数Rb.Size = New System.Drawing.Size(47, 16)
        Me.出荷単位別集計2_実数Rb.TabIndex = 0
        Me.出荷単位別集計2_実数Rb.TabStop = True
        Me.出荷単位別集計2_実数Rb.Text = "実数"
        Me.出荷単位別集計2_実数Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計2Dgv
        '
        Me.出荷単位別集計2Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷単位別集計2Dgv.Location = New System.Drawing.Point(12, 197)
        Me.出荷単位別集計2Dgv.Name = "出荷単位別集計2Dgv"
        Me.出荷単位別集計2Dgv.RowHeadersWidth = 62
        Me.出荷単位別集計2Dgv.RowTemplate.Height = 21
        Me.出荷単位別集計2Dgv.Size = New System.Drawing.Size(602, 104)
        Me.出荷単位別集計2Dgv.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 207)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 12)
        Me.Label8.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.出荷単位別集計_表示3Rb)
        Me.GroupBox1.Controls.Add(Me.出荷単位別集計_表示2Rb)
        Me.GroupBox1.Controls.Add(Me.出荷単位別集計_表示1Rb)
        Me.GroupBox1.Location = New System.Drawing.Point(348, 447)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(85, 89)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "グラフ変更"
        '
        '出荷単位別集計_表示3Rb
        '
        Me.出荷単位別集計_表示3Rb.AutoSize = True
        Me.出荷単位別集計_表示3Rb.Location = New System.Drawing.Point(6, 65)
        Me.出荷単位別集計_表示3Rb.Name = "出荷単位別集計_表示3Rb"
        Me.出荷単位別集計_表示3Rb.Size = New System.Drawing.Size(53, 16)
        Me.出荷単位別集計_表示3Rb.TabIndex = 0
        Me.出荷単位別集計_表示3Rb.Text = "表示3"
        Me.出荷単位別集計_表示3Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_表示2Rb
        '
        Me.出荷単位別集計_表示2Rb.AutoSize = True
        Me.出荷単位別集計_表示2Rb.Location = New System.Drawing.Point(6, 41)
        Me.出荷単位別集計_表示2Rb.Name = "出荷単位別集計_表示2Rb"
        Me.出荷単位別集計_表示2Rb.Size = New System.Drawing.Size(53, 16)
        Me.出荷単位別集計_表示2Rb.TabIndex = 0
        Me.出荷単位別集計_表示2Rb.Text = "表示2"
        Me.出荷単位別集計_表示2Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_表示1Rb
        '
        Me.出荷単位別集計_表示1Rb.AutoSize = True
        Me.出荷単位別集計_表示1Rb.Checked = True
        Me.出荷単位別集計_表示1Rb.Location = New System.Drawing.Point(7, 19)
        Me.出荷単位別集計_表示1Rb.Name = "出荷単位別集計_表示1Rb"
        Me.出荷単位別集計_表示1Rb.Size = New System.Drawing.Size(53, 16)
        Me.出荷単位別集計_表示1Rb.TabIndex = 0
        Me.出荷単位別集計_表示1Rb.TabStop = True
        Me.出荷単位別集計_表示1Rb.Text = "表示1"
        Me.出荷単位別集計_表示1Rb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計Chart
        '
        ChartArea2.Name = "ChartArea1"
        Me.出荷単位別集計Chart.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.出荷単位別集計Chart.Legends.Add(Legend2)
        Me.出荷単位別集計Chart.Location = New System.Drawing.Point(43, 346)
        Me.出荷単位別集計Chart.Name = "出荷単位別集計Chart"
        Series2.ChartArea = "ChartArea1"
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.出荷単位別集計Chart.Series.Add(Series2)
        Me.出荷単位別集計Chart.Size = New System.Drawing.Size(406, 292)
        Me.出荷単位別集計Chart.TabIndex = 7
        Me.出荷単位別集計Chart.Text = "出荷単位別集計Chart"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.出荷単位SortRb)
        Me.Panel1.Controls.Add(Me.日別SortRb)
        Me.Panel1.Location = New System.Drawing.Point(632, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(126, 74)
        Me.Panel1.TabIndex = 6
        '
        '出荷単位SortRb
        '
        Me.出荷単位SortRb.AutoSize = True
        Me.出荷単位SortRb.Location = New System.Drawing.Point(19, 45)
        Me.出荷単位SortRb.Name = "出荷単位SortRb"
        Me.出荷単位SortRb.Size = New System.Drawing.Size(92, 16)
        Me.出荷単位SortRb.TabIndex = 1
        Me.出荷単位SortRb.Text = "出荷単位Sort"
        Me.出荷単位SortRb.UseVisualStyleBackColor = True
        '
        '日別SortRb
        '
        Me.日別SortRb.AutoSize = True
        Me.日別SortRb.Checked = True
        Me.日別SortRb.Location = New System.Drawing.Point(19, 18)
        Me.日別SortRb.Name = "日別SortRb"
        Me.日別SortRb.Size = New System.Drawing.Size(68, 16)
        Me.日別SortRb.TabIndex = 0
        Me.日別SortRb.TabStop = True
        Me.日別SortRb.Text = "日別Sort"
        Me.日別SortRb.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_戻るBt
        '
        Me.出荷単位別集計_戻るBt.Location = New System.Drawing.Point(720, 605)
        Me.出荷単位別集計_戻るBt.Name = "出荷単位別集計_戻るBt"
        Me.出荷単位別集計_戻るBt.Size = New System.Drawing.Size(75, 23)
        Me.出荷単位別集計_戻るBt.TabIndex = 2
        Me.出荷単位別集計_戻るBt.Text = "戻る"
        Me.出荷単位別集計_戻るBt.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_
        '
        Me.出荷単位別集計_.AutoSize = True
        Me.出荷単位別集計_.Location = New System.Drawing.Point(6, 8)
        Me.出荷単位別集計_.Name = "出荷単位別集計_"
        Me.出荷単位別集計_.Size = New System.Drawing.Size(89, 12)
        Me.出荷単位別集計_.TabIndex = 1
        Me.出荷単位別集計_.Text = "出荷単位別集計"
        '
        '出荷単位別集計Dgv
        '
        Me.出荷単位別集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷単位別集計Dgv.Location = New System.Drawing.Point(12, 24)
        Me.出荷単位別集計Dgv.Name = "出荷単位別集計Dgv"
        Me.出荷単位別集計Dgv.RowHeadersWidth = 62
        Me.出荷単位別集計Dgv.RowTemplate.Height = 21
        Me.出荷単位別集計Dgv.Size = New System.Drawing.Size(602, 168)
        Me.出荷単位別集計Dgv.TabIndex = 0
        '
        '各区分集計Tp
        '
        Me.各区分集計Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.各区分集計Tp.Controls.Add(Me.CheckBox2)
        Me.各区分集計Tp.Controls.Add(Me.出荷単位別集計_出荷日Tb)
        Me.各区分集計Tp.Controls.Add(Me.Label7)
        Me.各区分集計Tp.Controls.Add(Me.区分集計_再計算Bt)
        Me.各区分集計Tp.Controls.Add(Me.バラ単位出荷Rb)
        Me.各区分集計Tp.Controls.Add(Me.各区分集計Tc)
        Me.各区分集計Tp.Controls.Add(Me.ケース単位出荷Rb)
        Me.各区分集計Tp.Controls.Add(Me.全物量Rb)
        Me.各区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.各区分集計Tp.Name = "各区分集計Tp"
        Me.各区分集計Tp.Size = New System.Drawing.Size(835, 640)
        Me.各区分集計Tp.TabIndex = 4
        Me.各区分集計Tp.Text = "各区分集計"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(671, 9)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(82, 16)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        '出荷単位別集計_出荷日Tb
        '
        Me.出荷単位別集計_出荷日Tb.Location = New System.Drawing.Point(72, 9)
        Me.出荷単位別集計_出荷日Tb.Name = "出荷単位別集計_出荷日Tb"
        Me.出荷単位別集計_出荷日Tb.ReadOnly = True
        Me.出荷単位別集計_出荷日Tb.Size = New System.Drawing.Size(100, 19)
        Me.出荷単位別集計_出荷日Tb.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(29, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "出荷日"
        '
        '区分集計_再計算Bt
        '
        Me.区分集計_再計算Bt.Location = New System.Drawing.Point(750, 5)
        Me.区分集計_再計算Bt.Name = "区分集計_再計算Bt"
        Me.区分集計_再計算Bt.Size = New System.Drawing.Size(75, 19)
        Me.区分集計_再計算Bt.TabIndex = 7
        Me.区分集計_再計算Bt.Text = "計算（再）"
        Me.区分集計_再計算Bt.UseVisualStyleBackColor = True
        '
        'バラ単位出荷Rb
        '
        Me.バラ単位出荷Rb.AutoSize = True
        Me.バラ単位出荷Rb.Location = New System.Drawing.Point(574, 11)
        Me.バラ単位出荷Rb.Name = "バラ単位出荷Rb"
        Me.バラ単位出荷Rb.Size = New System.Drawing.Size(89, 16)
        Me.バラ単位出荷Rb.TabIndex = 4
        Me.バラ単位出荷Rb.Text = "バラ単位出荷"
        Me.バラ単位出荷Rb.UseVisualStyleBackColor = True
        '
        '各区分集計Tc
        '
        Me.各区分集計Tc.Controls.Add(Me.区分集計Tp)
        Me.各区分集計Tc.Controls.Add(Me.ケース特性Tp)
        Me.各区分集計Tc.Controls.Add(Me.相関関係Tp)
        Me.各区分集計Tc.Controls.Add(Me.出荷してない発送先Tp)
        Me.各区分集計Tc.Controls.Add(Me.出荷してないアイテムTp)
        Me.各区分集計Tc.Location = New System.Drawing.Point(9, 32)
        Me.各区分集計Tc.Name = "各区分集計Tc"
        Me.各区分集計Tc.SelectedIndex = 0
        Me.各区分集計Tc.Size = New System.Drawing.Size(816, 611)
        Me.各区分集計Tc.TabIndex = 3
        '
        '区分集計Tp
        '
        Me.区分集計Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.区分集計Tp.Controls.Add(Me.TabControl4)
        Me.区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.区分集計Tp.Name = "区分集計Tp"
        Me.区分集計Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.区分集計Tp.Size = New System.Drawing.Size(808, 585)
        Me.区分集計Tp.TabIndex = 0
        Me.区分集計Tp.Text = "区分集計"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.時間別区分集計Tp)
        Me.TabControl4.Controls.Add(Me.ルート別区分集計Tp)
        Me.TabControl4.Controls.Add(Me.アイテム別区分集計Tp)
        Me.TabControl4.Controls.Add(Me.発送先別区分集計Tp)
        Me.TabControl4.Location = New System.Drawing.Point(12, 16)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(784, 553)
        Me.TabControl4.TabIndex = 1
        '
        '時間別区分集計Tp
        '
        Me.時間別区分集計Tp.BackColor = System.Drawing.Color.Transparent
        Me.時間別区分集計Tp.Controls.Add(Me.時間別区分集計Dgv)
        Me.時間別区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.時間別区分集計Tp.Name = "時間別区分集計Tp"
        Me.時間別区分集計Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.時間別区分集計Tp.Size = New System.Drawing.Size(776, 527)
        Me.時間別区分集計Tp.TabIndex = 0
        Me.時間別区分集計Tp.Text = "時間別区分集計"
        '
        '時間別区分集計Dgv
        '
        Me.時間別区分集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.時間別区分集計Dgv.Location = New System.Drawing.Point(28, 29)
        Me.時間別区分集計Dgv.Name = "時間別区分集計Dgv"
        Me.時間別区分集計Dgv.RowHeadersWidth = 62
        Me.時間別区分集計Dgv.RowTemplate.Height = 21
        Me.時間別区分集計Dgv.Size = New System.Drawing.Size(697, 294)
        Me.時間別区分集計Dgv.TabIndex = 0
        '
        'ルート別区分集計Tp
        '
        Me.ルート別区分集計Tp.Controls.Add(Me.アイテム別区分集計2Dgv)
        Me.ルート別区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.ルート別区分集計Tp.Name = "ルート別区分集計Tp"
        Me.ルート別区分集計Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.ルート別区分集計Tp.Size = New System.Drawing.Size(776, 527)
        Me.ルート別区分集計Tp.TabIndex = 1
        Me.ルート別区分集計Tp.Text = "ルート別区分集計"
        Me.ルート別区分集計Tp.UseVisualStyleBackColor = True
        '
        'アイテム別区分集計2Dgv
        '
        Me.アイテム別区分集計2Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.アイテム別区分集計2Dgv.Location = New System.Drawing.Point(77, 51)
        Me.アイテム別区分集計2Dgv.Name = "アイテム別区分集計2Dgv"
        Me.アイテム別区分集計2Dgv.RowHeadersWidth = 62
        Me.アイテム別区分集計2Dgv.RowTemplate.Height = 21
        Me.アイテム別区分集計2Dgv.Size = New System.Drawing.Size(240, 150)
        Me.アイテム別区分集計2Dgv.TabIndex = 0
        '
        'アイテム別区分集計Tp
        '
        Me.アイテム別区分集計Tp.Controls.Add(Me.アイテム別区分集計Dgv)
        Me.アイテム別区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.アイテム別区分集計Tp.Name = "アイテム別区分集計Tp"
        Me.アイテム別区分集計Tp.Size = New System.Drawing.Size(776, 527)
        Me.アイテム別区分集計Tp.TabIndex = 2
        Me.アイテム別区分集計Tp.Text = "アイテム別区分集計"
        Me.アイテム別区分集計Tp.UseVisualStyleBackColor = True
        '
        'アイテム別区分集計Dgv
        '
        Me.アイテム別区分集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.アイテム別区分集計Dgv.Location = New System.Drawing.Point(66, 46)
        Me.アイテム別区分集計Dgv.Name = "アイテム別区分集計Dgv"
        Me.アイテム別区分集計Dgv.RowHeadersWidth = 62
        Me.アイテム別区分集計Dgv.RowTemplate.Height = 21
        Me.アイテム別区分集計Dgv.Size = New System.Drawing.Size(240, 150)
        Me.アイテム別区分集計Dgv.TabIndex = 0
        '
        '発送先別区分集計Tp
        '
        Me.発送先別区分集計Tp.Controls.Add(Me.発送先別区分集計Dgv)
        Me.発送先別区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.発送先別区分集計Tp.Name = "発送先別区分集計Tp"
        Me.発送先別区分集計Tp.Size = New System.Drawing.Size(776, 527)
        Me.発送先別区分集計Tp.TabIndex = 3
        Me.発送先別区分集計Tp.Text = "発送先別区分集計"
        Me.発送先別区分集計Tp.UseVisualStyleBackColor = True
        '
        '発送先別区分集計Dgv
        '
        Me.発送先別区分集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.発送先別区分集計Dgv.Location = New System.Drawing.Point(31, 32)
        Me.発送先別区分集計Dgv.Name = "発送先別区分集計Dgv"
        Me.発送先別区分集計Dgv.RowHeadersWidth = 62
        Me.発送先別区分集計Dgv.RowTemplate.Height = 21
        Me.発送先別区分集計Dgv.Size = New System.Drawing.Size(681, 234)
        Me.発送先別区分集計Dgv.TabIndex = 0
        '
        'ケース特性Tp
        '
        Me.ケース特性Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ケース特性Tp.Controls.Add(Me.TabControl1)
        Me.ケース特性Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース特性Tp.Name = "ケース特性Tp"
        Me.ケース特性Tp.Size = New System.Drawing.Size(808, 585)
        Me.ケース特性Tp.TabIndex = 9
        Me.ケース特性Tp.Text = "ケース特性"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ケース入数と物量Tp)
        Me.TabControl1.Controls.Add(Me.ケースサイズと物量Tp)
        Me.TabControl1.Controls.Add(Me.PL積付数と物量Tp)
        Me.TabControl1.Controls.Add(Me.ケース容積と物量Tp)
        Me.TabControl1.Controls.Add(Me.ケース重量と物量Tp)
        Me.TabControl1.Location = New System.Drawing.Point(17, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(772, 552)
        Me.TabControl1.TabIndex = 0
        '
        'ケース入数と物量Tp
        '
        Me.ケース入数と物量Tp.BackColor = System.Drawing.Color.Transparent
        Me.ケース入数と物量Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース入数と物量Tp.Name = "ケース入数と物量Tp"
        Me.ケース入数と物量Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.ケース入数と物量Tp.Size = New System.Drawing.Size(764, 526)
        Me.ケース入数と物量Tp.TabIndex = 0
        Me.ケース入数と物量Tp.Text = "ケース入数と物量"
        '
        'ケースサイズと物量Tp
        '
        Me.ケースサイズと物量Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケースサイズと物量Tp.Name = "ケースサイズと物量Tp"
        Me.ケースサイズと物量Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.ケースサイズと物量Tp.Size = New System.Drawing.Size(764, 526)
        Me.ケースサイズと物量Tp.TabIndex = 1
        Me.ケースサイズと物量Tp.Text = "ケースサイズと物量"
        Me.ケースサイズと物量Tp.UseVisualStyleBackColor = True
        '
        'PL積付数と物量Tp
        '
        Me.PL積付数と物量Tp.Location = New System.Drawing.Point(4, 22)
        Me.PL積付数と物量Tp.Name = "PL積付数と物量Tp"
        Me.PL積付数と物量Tp.Size = New System.Drawing.Size(764, 526)
        Me.PL積付数と物量Tp.TabIndex = 2
        Me.PL積付数と物量Tp.Text = "PL積付数と物量"
        Me.PL積付数と物量Tp.UseVisualStyleBackColor = True
        '
        'ケース容積と物量Tp
        '
        Me.ケース容積と物量Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース容積と物量Tp.Name = "ケース容積と物量Tp"
        Me.ケース容積と物量Tp.Size = New System.Drawing.Size(764, 526)
        Me.ケース容積と物量Tp.TabIndex = 3
        Me.ケース容積と物量Tp.Text = "ケース容積と物量"
        Me.ケース容積と物量Tp.UseVisualStyleBackColor = True
        '
        'ケース重量と物量Tp
        '
        Me.ケース重量と物量Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース重量と物量Tp.Name = "ケース重量と物量Tp"
        Me.ケース重量と物量Tp.Size = New System.Drawing.Size(764, 526)
        Me.ケース重量と物量Tp.TabIndex = 4
        Me.ケース重量と物量Tp.Text = "ケース重量と物量"
        Me.ケース重量と物量Tp.UseVisualStyleBackColor = True
        '
        '相関関係Tp
        '
        Me.相関関係Tp.Location = New System.Drawing.Point(4, 22)
        Me.相関関係Tp.Name = "相関関係Tp"
        Me.相関関係Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.相関関係Tp.Size = New System.Drawing.Size(808, 585)
        Me.相関関係Tp.TabIndex = 1
        Me.相関関係Tp.Text = "相関関係"
        Me.相関関係Tp.UseVisualStyleBackColor = True
        '
        '出荷してない発送先Tp
        '
        Me.出荷してない発送先Tp.Location = New System.Drawing.Point(4, 22)
        Me.出荷してない発送先Tp.Name = "出荷してない発送先Tp"
        Me.出荷してない発送先Tp.Size = New System.Drawing.Size(808, 585)
        Me.出荷してない発送先Tp.TabIndex = 5
        Me.出荷してない発送先Tp.Text = "出荷してない発送先"
        Me.出荷してない発送先Tp.UseVisualStyleBackColor = True
        '
        '出荷してないアイテムTp
        '
        Me.出荷してないアイテムTp.Location = New System.Drawing.Point(4, 22)
        Me.出荷してないアイテムTp.Name = "出荷してないアイテムTp"
        Me.出荷してないアイテムTp.Size = New System.Drawing.Size(808, 585)
        Me.出荷してないアイテムTp.TabIndex = 6
        Me.出荷してないアイテムTp.Text = "出荷してないアイテム"
        Me.出荷してないアイテムTp.UseVisualStyleBackColor = True
        '
        'ケース単位出荷Rb
        '
        Me.ケース単位出荷Rb.AutoSize = True
        Me.ケース単位出荷Rb.Checked = True
        Me.ケース単位出荷Rb.Location = New System.Drawing.Point(469, 11)
        Me.ケース単位出荷Rb.Name = "ケース単位出荷Rb"
        Me.ケース単位出荷Rb.Size = New System.Drawing.Size(99, 16)
        Me.ケース単位出荷Rb.TabIndex = 5
        Me.ケース単位出荷Rb.TabStop = True
        Me.ケース単位出荷Rb.Text = "ケース単位出荷"
        Me.ケース単位出荷Rb.UseVisualStyleBackColor = True
        '
        '全物量Rb
        '
        Me.全物量Rb.AutoSize = True
        Me.全物量Rb.Location = New System.Drawing.Point(239, 11)
        Me.全物量Rb.Name = "全物量Rb"
        Me.全物量Rb.Size = New System.Drawing.Size(225, 16)
        Me.全物量Rb.TabIndex = 6
        Me.全物量Rb.Text = "全物量 (ケース単位出荷＋バラ単位出荷)"
        Me.全物量Rb.UseVisualStyleBackColor = True
        '
        'ABC分析Tp
        '
        Me.ABC分析Tp.Controls.Add(Me.ABC_X軸名L)
        Me.ABC分析Tp.Controls.Add(Me.ABC_Y軸名L)
        Me.ABC分析Tp.Controls.Add(Me.TextBox1)
        Me.ABC分析Tp.Controls.Add(Me.ABCパレートPb)
        Me.ABC分析Tp.Controls.Add(Me.ABC_分析日Tb)
        Me.ABC分析Tp.Controls.Add(Me.ABC_テーブル名Tb)
        Me.ABC分析Tp.Controls.Add(Me.GroupBox6)
        Me.ABC分析Tp.Controls.Add(Me.GroupBox5)
        Me.ABC分析Tp.Controls.Add(Me.ABC分析計算開始Rb)
        Me.ABC分析Tp.Controls.Add(Me.ABCデータDgv)
        Me.ABC分析Tp.Location = New System.Drawing.Point(4, 22)
        Me.ABC分析Tp.Name = "ABC分析Tp"
        Me.ABC分析Tp.Size = New System.Drawing.Size(835, 640)
        Me.ABC分析Tp.TabIndex = 3
        Me.ABC分析Tp.Text = "ABC分析（参考）"
        Me.ABC分析Tp.UseVisualStyleBackColor = True
        '
        'ABC_X軸名L
        '
        Me.ABC_X軸名L.AutoSize = True
        Me.ABC_X軸名L.Location = New System.Drawing.Point(599, 599)
        Me.ABC_X軸名L.Name = "ABC_X軸名L"
        Me.ABC_X軸名L.Size = New System.Drawing.Size(64, 12)
        Me.ABC_X軸名L.TabIndex = 22
        Me.ABC_X軸名L.Text = "ABC_X軸名"
        '
        'ABC_Y軸名L
        '
        Me.ABC_Y軸名L.AutoSize = True
        Me.ABC_Y軸名L.Location = New System.Drawing.Point(81, 273)
        Me.ABC_Y軸名L.Name = "ABC_Y軸名L"
        Me.ABC_Y軸名L.Size = New System.Drawing.Size(64, 12)
        Me.ABC_Y軸名L.TabIndex = 23
        Me.ABC_Y軸名L.Text = "ABC_Y軸名"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(262, 273)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(113, 19)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Text = "ABC分析 パレート図"
        '
        'ABCパレートPb
        '
        Me.ABCパレートPb.Location = New System.Drawing.Point(36, 264)
        Me.ABCパレートPb.Name = "ABCパレートPb"
        Me.ABCパレートPb.Size = New System.Drawing.Size(629, 373)
        Me.ABCパレートPb.TabIndex = 21
        Me.ABCパレートPb.TabStop = False
        '
        'ABC_分析日Tb
        '
        Me.ABC_分析日Tb.Location = New System.Drawing.Point(289, 11)
        Me.ABC_分析日Tb.Name = "ABC_分析日Tb"
        Me.ABC_分析日Tb.ReadOnly = True
        Me.ABC_分析日Tb.Size = New System.Drawing.Size(130, 19)
        Me.ABC_分析日Tb.TabIndex = 19
        Me.ABC_分析日Tb.Text = "ABC_分析日"
        '
        'ABC_テーブル名Tb
        '
        Me.ABC_テーブル名Tb.Location = New System.Drawing.Point(43, 10)
        Me.ABC_テーブル名Tb.Name = "ABC_テーブル名Tb"
        Me.ABC_テーブル名Tb.ReadOnly = True
        Me.ABC_テーブル名Tb.Size = New System.Drawing.Size(205, 19)
        Me.ABC_テーブル名Tb.TabIndex = 20
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Controls.Add(Me.ABC_バラ数Rb)
        Me.GroupBox6.Controls.Add(Me.ABC_行数Rb)
        Me.GroupBox6.Location = New System.Drawing.Point(697, 103)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(99, 53)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        '
        'ABC_バラ数Rb
        '
        Me.ABC_バラ数Rb.AutoSize = True
        Me.ABC_バラ数Rb.Location = New System.Drawing.Point(18, 31)
        Me.ABC_バラ数Rb.Name = "ABC_バラ数Rb"
        Me.ABC_バラ数Rb.Size = New System.Drawing.Size(53, 16)
        Me.ABC_バラ数Rb.TabIndex = 1
        Me.ABC_バラ数Rb.Text = "バラ数"
        Me.ABC_バラ数Rb.UseVisualStyleBackColor = True
        '
        'ABC_行数Rb
        '
        Me.ABC_行数Rb.AutoSize = True
        Me.ABC_行数Rb.Checked = True
        Me.ABC_行数Rb.Location = New System.Drawing.Point(18, 9)
        Me.ABC_行数Rb.Name = "ABC_行数Rb"
        Me.ABC_行数Rb.Size = New System.Drawing.Size(47, 16)
        Me.ABC_行数Rb.TabIndex = 0
        Me.ABC_行数Rb.TabStop = True
        Me.ABC_行数Rb.Text = "行数"
        Me.ABC_行数Rb.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.TABC010_出荷先集計Rb)
        Me.GroupBox5.Controls.Add(Me.TABC010_アイテム集計Rb)
        Me.GroupBox5.Location = New System.Drawing.Point(472, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(193, 26)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        '
        'TABC010_出荷先集計Rb
        '
        Me.TABC010_出荷先集計Rb.AutoSize = True
        Me.TABC010_出荷先集計Rb.Location = New System.Drawing.Point(14, 5)
        Me.TABC010_出荷先集計Rb.Name = "TABC010_出荷先集計Rb"
        Me.TABC010_出荷先集計Rb.Size = New System.Drawing.Size(83, 16)
        Me.TABC010_出荷先集計Rb.TabIndex = 1
        Me.TABC010_出荷先集計Rb.Text = "出荷先集計"
        Me.TABC010_出荷先集計Rb.UseVisualStyleBackColor = True
        '
        'TABC010_アイテム集計Rb
        '
        Me.TABC010_アイテム集計Rb.AutoSize = True
        Me.TABC010_アイテム集計Rb.Checked = True
        Me.TABC010_アイテム集計Rb.Location = New System.Drawing.Point(101, 5)
        Me.TABC010_アイテム集計Rb.Name = "TABC010_アイテム集計Rb"
        Me.TABC010_アイテム集計Rb.Size = New System.Drawing.Size(84, 16)
        Me.TABC010_アイテム集計Rb.TabIndex = 0
        Me.TABC010_アイテム集計Rb.TabStop = True
        Me.TABC010_アイテム集計Rb.Text = "アイテム集計"
        Me.TABC010_アイテム集計Rb.UseVisualStyleBackColor = True
        '
        'ABC分析計算開始Rb
        '
        Me.ABC分析計算開始Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ABC分析計算開始Rb.Location = New System.Drawing.Point(687, 179)
        Me.ABC分析計算開始Rb.Name = "ABC分析計算開始Rb"
        Me.ABC分析計算開始Rb.Size = New System.Drawing.Size(124, 29)
        Me.ABC分析計算開始Rb.TabIndex = 15
        Me.ABC分析計算開始Rb.Text = "ABC分析計算開始"
        Me.ABC分析計算開始Rb.UseVisualStyleBackColor = False
        '
        'ABCデータDgv
        '
        Me.ABCデータDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ABCデータDgv.Location = New System.Drawing.Point(36, 32)
        Me.ABCデータDgv.Name = "ABCデータDgv"
        Me.ABCデータDgv.RowHeadersWidth = 62
        Me.ABCデータDgv.RowTemplate.Height = 21
        Me.ABCデータDgv.Size = New System.Drawing.Size(629, 212)
        Me.ABCデータDgv.TabIndex = 14
        '
        '作業TgvTp
        '
        Me.作業TgvTp.Controls.Add(Me.作業テーブル名Tb)
        Me.作業TgvTp.Controls.Add(Me.Label2)
        Me.作業TgvTp.Controls.Add(Me.作業Dgv)
        Me.作業TgvTp.Location = New System.Drawing.Point(4, 22)
        Me.作業TgvTp.Margin = New System.Windows.Forms.Padding(2)
        Me.作業TgvTp.Name = "作業TgvTp"
        Me.作業TgvTp.Padding = New System.Windows.Forms.Padding(2)
        Me.作業TgvTp.Size = New System.Drawing.Size(835, 640)
        Me.作業TgvTp.TabIndex = 1
        Me.作業TgvTp.Text = "作業Dgv"
        Me.作業TgvTp.UseVisualStyleBackColor = True
        '
        '作業テーブル名Tb
        '
        Me.作業テーブル名Tb.Location = New System.Drawing.Point(25, 27)
        Me.作業テーブル名Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.作業テーブル名Tb.Name = "作業テーブル名Tb"
        Me.作業テーブル名Tb.Size = New System.Drawing.Size(279, 19)
        Me.作業テーブル名Tb.TabIndex = 2
        Me.作業テーブル名Tb.Text = "作業テーブル名："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(769, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "作業Dgv"
        '
        '作業Dgv
        '
        Me.作業Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv.Location = New System.Drawing.Point(10, 53)
        Me.作業Dgv.Margin = New System.Windows.Forms.Padding(2)
        Me.作業Dgv.Name = "作業Dgv"
        Me.作業Dgv.RowHeadersWidth = 62
        Me.作業Dgv.RowTemplate.Height = 27
        Me.作業Dgv.Size = New System.Drawing.Size(818, 542)
        Me.作業Dgv.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(222, 671)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "閉じる(メニュー画面に戻る)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Tera計算参考_従来計算F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 700)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Tera計算1_従来計算Tc)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Tera計算参考_従来計算F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算参考_従来計算"
        Me.Tera計算1_従来計算Tc.ResumeLayout(False)
        Me.全データ集計Tp.ResumeLayout(False)
        Me.全データ集計Tp.PerformLayout()
        Me.全データ集計_実数比率G.ResumeLayout(False)
        Me.全データ集計_実数比率G.PerformLayout()
        Me.日別集計Chart表示Gｂ.ResumeLayout(False)
        Me.日別集計Chart表示Gｂ.PerformLayout()
        CType(Me.日別集計Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ケース容積イメージPb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.全データ集計から見た特性Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T230_日別集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷単位別集計Tp.ResumeLayout(False)
        Me.出荷単位別集計Tp.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.全データ集計から見た特性2Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.出荷単位別集計2Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.出荷単位別集計Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.出荷単位別集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.各区分集計Tp.ResumeLayout(False)
        Me.各区分集計Tp.PerformLayout()
        Me.各区分集計Tc.ResumeLayout(False)
        Me.区分集計Tp.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.時間別区分集計Tp.ResumeLayout(False)
        CType(Me.時間別区分集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ルート別区分集計Tp.ResumeLayout(False)
        CType(Me.アイテム別区分集計2Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.アイテム別区分集計Tp.ResumeLayout(False)
        CType(Me.アイテム別区分集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.発送先別区分集計Tp.ResumeLayout(False)
        CType(Me.発送先別区分集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ケース特性Tp.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ABC分析Tp.ResumeLayout(False)
        Me.ABC分析Tp.PerformLayout()
        CType(Me.ABCパレートPb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ABCデータDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業TgvTp.ResumeLayout(False)
        Me.作業TgvTp.PerformLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
