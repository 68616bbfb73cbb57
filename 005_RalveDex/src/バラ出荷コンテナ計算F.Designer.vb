Partial Class バラ出荷コンテナ計算F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(バラ出荷コンテナ計算F))
        Me.バラ出荷コンテナ計算Tc = New System.Windows.Forms.TabControl()
        Me.バラ出荷コンテナ換算Tp = New System.Windows.Forms.TabPage()
        Me.バラ出荷コンテナ計算表示Tc = New System.Windows.Forms.TabControl()
        Me.バラ出荷コンテナ数計算Tp = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.折り畳みイメージRb = New System.Windows.Forms.RadioButton()
        Me.寸法説明Rb = New System.Windows.Forms.RadioButton()
        Me.出荷コンテナPb = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.出荷日Cb = New System.Windows.Forms.ComboBox()
        Me.出荷日別集計Dgv = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.コンテナ容積計算_開始 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.バラ出荷容器_切り捨てRb = New System.Windows.Forms.RadioButton()
        Me.バラ出荷容器_四捨五入Rb = New System.Windows.Forms.RadioButton()
        Me.バラ出荷容器_切り上げRb = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.空コンテナPL積付数Tb = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.空コンテナPL全高Tb = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.空コンテナPL換算L = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.空コンテナ折り畳み高L = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.実コンテナPL積付数Tb = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.実コンテナPL全高Tb = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.実コンテナPL換算L = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.実コンテナ数L = New System.Windows.Forms.Label()
        Me.コンテナ数計算結果Panel = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.コンテナ容積計算コンテナ数Dgv = New System.Windows.Forms.DataGridView()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.K2_E_A1Tb = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.K2_E_BTb = New System.Windows.Forms.TextBox()
        Me.K2_E_A2Tb = New System.Windows.Forms.TextBox()
        Me.K2_E_CTb = New System.Windows.Forms.TextBox()
        Me.K2_E_計Tb = New System.Windows.Forms.TextBox()
        Me.K2_E_DTb = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.コンテナ容積計算EIQDgv = New System.Windows.Forms.DataGridView()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.K1_I_A1Tb = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.K1_I_計Tb = New System.Windows.Forms.TextBox()
        Me.K1_E_A1Tb = New System.Windows.Forms.TextBox()
        Me.K1_I_DTb = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.K1_I_CTb = New System.Windows.Forms.TextBox()
        Me.K1_E_BTb = New System.Windows.Forms.TextBox()
        Me.K1_I_BTb = New System.Windows.Forms.TextBox()
        Me.K1_E_A2Tb = New System.Windows.Forms.TextBox()
        Me.K1_I_A2Tb = New System.Windows.Forms.TextBox()
        Me.K1_E_CTb = New System.Windows.Forms.TextBox()
        Me.K1_E_計Tb = New System.Windows.Forms.TextBox()
        Me.K1_E_DTb = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.出荷コンテナ計算容積Tb = New System.Windows.Forms.TextBox()
        Me.内寸容積Tb = New System.Windows.Forms.TextBox()
        Me.出荷コンテナ充填率Tb = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.バラ出荷_コンテナ選択Cb = New System.Windows.Forms.ComboBox()
        Me.コンテナ寸法表_出荷先単位集計Tp = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.出荷先別_コンテナ数集計Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.指定出荷日_出荷先別バラ容積Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.コンテナ容器Dgv = New System.Windows.Forms.DataGridView()
        Me.作業TgvTp = New System.Windows.Forms.TabPage()
        Me.作業テーブル名Tb = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.作業Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.条件抽出_I順位全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_I順位スタートTb = New System.Windows.Forms.TextBox()
        Me.ケース出荷I_MaxTb = New System.Windows.Forms.TextBox()
        Me.条件抽出_I順位エンドTb = New System.Windows.Forms.TextBox()
        Me.バラ出荷I_MaxTb = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ケース出荷E_MaxTb = New System.Windows.Forms.TextBox()
        Me.バラ出荷E_MaxTb = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.条件抽出_E順位全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_E順位スタートTb = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.条件抽出_E順位エンドTb = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.指定なしRb = New System.Windows.Forms.RadioButton()
        Me.発送先Rb = New System.Windows.Forms.RadioButton()
        Me.アイテムBt = New System.Windows.Forms.RadioButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.閉じるBt = New System.Windows.Forms.Button()
        Me.使用期限L = New System.Windows.Forms.Label()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.バラ出荷コンテナ計算Tc.SuspendLayout()
        Me.バラ出荷コンテナ換算Tp.SuspendLayout()
        Me.バラ出荷コンテナ計算表示Tc.SuspendLayout()
        Me.バラ出荷コンテナ数計算Tp.SuspendLayout()
        CType(Me.出荷コンテナPb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.出荷日別集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.コンテナ数計算結果Panel.SuspendLayout()
        CType(Me.コンテナ容積計算コンテナ数Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.コンテナ容積計算EIQDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.コンテナ寸法表_出荷先単位集計Tp.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.出荷先別_コンテナ数集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.指定出荷日_出荷先別バラ容積Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.コンテナ容器Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業TgvTp.SuspendLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'バラ出荷コンテナ計算Tc
        '
        Me.バラ出荷コンテナ計算Tc.Controls.Add(Me.バラ出荷コンテナ換算Tp)
        Me.バラ出荷コンテナ計算Tc.Controls.Add(Me.作業TgvTp)
        Me.バラ出荷コンテナ計算Tc.Location = New System.Drawing.Point(8, 3)
        Me.バラ出荷コンテナ計算Tc.Name = "バラ出荷コンテナ計算Tc"
        Me.バラ出荷コンテナ計算Tc.SelectedIndex = 0
        Me.バラ出荷コンテナ計算Tc.Size = New System.Drawing.Size(2450, 1228)
        Me.バラ出荷コンテナ計算Tc.TabIndex = 1
        '
        'バラ出荷コンテナ換算Tp
        '
        Me.バラ出荷コンテナ換算Tp.Controls.Add(Me.バラ出荷コンテナ計算表示Tc)
        Me.バラ出荷コンテナ換算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷コンテナ換算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷コンテナ換算Tp.Name = "バラ出荷コンテナ換算Tp"
        Me.バラ出荷コンテナ換算Tp.Size = New System.Drawing.Size(2442, 1196)
        Me.バラ出荷コンテナ換算Tp.TabIndex = 10
        Me.バラ出荷コンテナ換算Tp.Text = "バラ出荷コンテナ換算"
        Me.バラ出荷コンテナ換算Tp.UseVisualStyleBackColor = True
        '
        'バラ出荷コンテナ計算表示Tc
        '
        Me.バラ出荷コンテナ計算表示Tc.Controls.Add(Me.バラ出荷コンテナ数計算Tp)
        Me.バラ出荷コンテナ計算表示Tc.Controls.Add(Me.コンテナ寸法表_出荷先単位集計Tp)
        Me.バラ出荷コンテナ計算表示Tc.Location = New System.Drawing.Point(10, 4)
        Me.バラ出荷コンテナ計算表示Tc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷コンテナ計算表示Tc.Name = "バラ出荷コンテナ計算表示Tc"
        Me.バラ出荷コンテナ計算表示Tc.SelectedIndex = 0
        Me.バラ出荷コンテナ計算表示Tc.Size = New System.Drawing.Size(2422, 1180)
        Me.バラ出荷コンテナ計算表示Tc.TabIndex = 25
        '
        'バラ出荷コンテナ数計算Tp
        '
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.Label8)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.TextBox1)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.折り畳みイメージRb)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.寸法説明Rb)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.出荷コンテナPb)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.GroupBox1)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.出荷日別集計Dgv)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.Label1)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.コンテナ容積計算_開始)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.GroupBox23)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.コンテナ数計算結果Panel)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.Panel4)
        Me.バラ出荷コンテナ数計算Tp.Controls.Add(Me.GroupBox17)
        Me.バラ出荷コンテナ数計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷コンテナ数計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷コンテナ数計算Tp.Name = "バラ出荷コンテナ数計算Tp"
        Me.バラ出荷コンテナ数計算Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷コンテナ数計算Tp.Size = New System.Drawing.Size(2414, 1148)
        Me.バラ出荷コンテナ数計算Tp.TabIndex = 0
        Me.バラ出荷コンテナ数計算Tp.Text = "バラ出荷コンテナ数計算"
        Me.バラ出荷コンテナ数計算Tp.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(470, 50)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(571, 20)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "出荷コンテナ計算は「出荷区分＝バラ_出荷コンテナ」が出荷先対象"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(152, 1080)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(2202, 25)
        Me.TextBox1.TabIndex = 35
        '
        '折り畳みイメージRb
        '
        Me.折り畳みイメージRb.AutoSize = True
        Me.折り畳みイメージRb.Location = New System.Drawing.Point(1347, 464)
        Me.折り畳みイメージRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.折り畳みイメージRb.Name = "折り畳みイメージRb"
        Me.折り畳みイメージRb.Size = New System.Drawing.Size(151, 22)
        Me.折り畳みイメージRb.TabIndex = 34
        Me.折り畳みイメージRb.Text = "折り畳みイメージ"
        Me.折り畳みイメージRb.UseVisualStyleBackColor = True
        '
        '寸法説明Rb
        '
        Me.寸法説明Rb.AutoSize = True
        Me.寸法説明Rb.Checked = True
        Me.寸法説明Rb.Location = New System.Drawing.Point(1218, 464)
        Me.寸法説明Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.寸法説明Rb.Name = "寸法説明Rb"
        Me.寸法説明Rb.Size = New System.Drawing.Size(105, 22)
        Me.寸法説明Rb.TabIndex = 34
        Me.寸法説明Rb.TabStop = True
        Me.寸法説明Rb.Text = "寸法説明"
        Me.寸法説明Rb.UseVisualStyleBackColor = True
        '
        '出荷コンテナPb
        '
        Me.出荷コンテナPb.Image = CType(resources.GetObject("出荷コンテナPb.Image"), System.Drawing.Image)
        Me.出荷コンテナPb.Location = New System.Drawing.Point(1187, 496)
        Me.出荷コンテナPb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナPb.Name = "出荷コンテナPb"
        Me.出荷コンテナPb.Size = New System.Drawing.Size(493, 418)
        Me.出荷コンテナPb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.出荷コンテナPb.TabIndex = 33
        Me.出荷コンテナPb.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.出荷日Cb)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 30)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(418, 46)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(50, 12)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "出荷日を選択"
        '
        '出荷日Cb
        '
        Me.出荷日Cb.BackColor = System.Drawing.Color.White
        Me.出荷日Cb.FormattingEnabled = True
        Me.出荷日Cb.Location = New System.Drawing.Point(190, 8)
        Me.出荷日Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日Cb.Name = "出荷日Cb"
        Me.出荷日Cb.Size = New System.Drawing.Size(199, 26)
        Me.出荷日Cb.TabIndex = 0
        '
        '出荷日別集計Dgv
        '
        Me.出荷日別集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷日別集計Dgv.Location = New System.Drawing.Point(1318, 60)
        Me.出荷日別集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷日別集計Dgv.Name = "出荷日別集計Dgv"
        Me.出荷日別集計Dgv.RowHeadersWidth = 62
        Me.出荷日別集計Dgv.RowTemplate.Height = 21
        Me.出荷日別集計Dgv.Size = New System.Drawing.Size(952, 238)
        Me.出荷日別集計Dgv.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1315, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 18)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "出荷日別集計 (出荷コンテナで出荷する商品)"
        '
        'コンテナ容積計算_開始
        '
        Me.コンテナ容積計算_開始.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.コンテナ容積計算_開始.Location = New System.Drawing.Point(1320, 354)
        Me.コンテナ容積計算_開始.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ容積計算_開始.Name = "コンテナ容積計算_開始"
        Me.コンテナ容積計算_開始.Size = New System.Drawing.Size(958, 34)
        Me.コンテナ容積計算_開始.TabIndex = 23
        Me.コンテナ容積計算_開始.Text = "開  始"
        Me.コンテナ容積計算_開始.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox19)
        Me.GroupBox23.Controls.Add(Me.GroupBox24)
        Me.GroupBox23.Controls.Add(Me.GroupBox25)
        Me.GroupBox23.Controls.Add(Me.Label73)
        Me.GroupBox23.Controls.Add(Me.実コンテナ数L)
        Me.GroupBox23.Location = New System.Drawing.Point(1702, 428)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(587, 594)
        Me.GroupBox23.TabIndex = 28
        Me.GroupBox23.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox19.Controls.Add(Me.バラ出荷容器_切り捨てRb)
        Me.GroupBox19.Controls.Add(Me.バラ出荷容器_四捨五入Rb)
        Me.GroupBox19.Controls.Add(Me.バラ出荷容器_切り上げRb)
        Me.GroupBox19.Location = New System.Drawing.Point(20, 21)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(383, 46)
        Me.GroupBox19.TabIndex = 38
        Me.GroupBox19.TabStop = False
        '
        'バラ出荷容器_切り捨てRb
        '
        Me.バラ出荷容器_切り捨てRb.AutoSize = True
        Me.バラ出荷容器_切り捨てRb.Location = New System.Drawing.Point(18, 14)
        Me.バラ出荷容器_切り捨てRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷容器_切り捨てRb.Name = "バラ出荷容器_切り捨てRb"
        Me.バラ出荷容器_切り捨てRb.Size = New System.Drawing.Size(94, 22)
        Me.バラ出荷容器_切り捨てRb.TabIndex = 27
        Me.バラ出荷容器_切り捨てRb.Text = "切り捨て"
        Me.バラ出荷容器_切り捨てRb.UseVisualStyleBackColor = True
        '
        'バラ出荷容器_四捨五入Rb
        '
        Me.バラ出荷容器_四捨五入Rb.AutoSize = True
        Me.バラ出荷容器_四捨五入Rb.Location = New System.Drawing.Point(132, 15)
        Me.バラ出荷容器_四捨五入Rb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷容器_四捨五入Rb.Name = "バラ出荷容器_四捨五入Rb"
        Me.バラ出荷容器_四捨五入Rb.Size = New System.Drawing.Size(105, 22)
        Me.バラ出荷容器_四捨五入Rb.TabIndex = 26
        Me.バラ出荷容器_四捨五入Rb.Text = "四捨五入"
        Me.バラ出荷容器_四捨五入Rb.UseVisualStyleBackColor = True
        '
        'バラ出荷容器_切り上げRb
        '
        Me.バラ出荷容器_切り上げRb.AutoSize = True
        Me.バラ出荷容器_切り上げRb.Checked = True
        Me.バラ出荷容器_切り上げRb.Location = New System.Drawing.Point(253, 16)
        Me.バラ出荷容器_切り上げRb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷容器_切り上げRb.Name = "バラ出荷容器_切り上げRb"
        Me.バラ出荷容器_切り上げRb.Size = New System.Drawing.Size(95, 22)
        Me.バラ出荷容器_切り上げRb.TabIndex = 25
        Me.バラ出荷容器_切り上げRb.TabStop = True
        Me.バラ出荷容器_切り上げRb.Text = "切り上げ"
        Me.バラ出荷容器_切り上げRb.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.空コンテナPL積付数Tb)
        Me.GroupBox24.Controls.Add(Me.Label61)
        Me.GroupBox24.Controls.Add(Me.空コンテナPL全高Tb)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Controls.Add(Me.空コンテナPL換算L)
        Me.GroupBox24.Controls.Add(Me.Label65)
        Me.GroupBox24.Controls.Add(Me.Label66)
        Me.GroupBox24.Controls.Add(Me.空コンテナ折り畳み高L)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Location = New System.Drawing.Point(10, 360)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox24.Size = New System.Drawing.Size(562, 210)
        Me.GroupBox24.TabIndex = 37
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "空コンテナ折り畳み時"
        '
        '空コンテナPL積付数Tb
        '
        Me.空コンテナPL積付数Tb.Location = New System.Drawing.Point(127, 106)
        Me.空コンテナPL積付数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.空コンテナPL積付数Tb.Name = "空コンテナPL積付数Tb"
        Me.空コンテナPL積付数Tb.ReadOnly = True
        Me.空コンテナPL積付数Tb.Size = New System.Drawing.Size(66, 25)
        Me.空コンテナPL積付数Tb.TabIndex = 39
        Me.空コンテナPL積付数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(73, 160)
        Me.Label61.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(142, 18)
        Me.Label61.TabIndex = 34
        Me.Label61.Text = "コンテナ折り畳み高"
        '
        '空コンテナPL全高Tb
        '
        Me.空コンテナPL全高Tb.Location = New System.Drawing.Point(262, 69)
        Me.空コンテナPL全高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.空コンテナPL全高Tb.Name = "空コンテナPL全高Tb"
        Me.空コンテナPL全高Tb.ReadOnly = True
        Me.空コンテナPL全高Tb.Size = New System.Drawing.Size(66, 25)
        Me.空コンテナPL全高Tb.TabIndex = 40
        Me.空コンテナPL全高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(75, 38)
        Me.Label63.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 18)
        Me.Label63.TabIndex = 37
        Me.Label63.Text = "PL換算"
        '
        '空コンテナPL換算L
        '
        Me.空コンテナPL換算L.AutoSize = True
        Me.空コンテナPL換算L.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.空コンテナPL換算L.ForeColor = System.Drawing.Color.Black
        Me.空コンテナPL換算L.Location = New System.Drawing.Point(148, 38)
        Me.空コンテナPL換算L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.空コンテナPL換算L.Name = "空コンテナPL換算L"
        Me.空コンテナPL換算L.Size = New System.Drawing.Size(57, 18)
        Me.空コンテナPL換算L.TabIndex = 38
        Me.空コンテナPL換算L.Text = "##,###"
        Me.空コンテナPL換算L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(363, 74)
        Me.Label65.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(154, 18)
        Me.Label65.TabIndex = 29
        Me.Label65.Text = "（PL高含125ｈ含む）"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(60, 111)
        Me.Label66.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(147, 18)
        Me.Label66.TabIndex = 29
        Me.Label66.Text = "積付数           /PL"
        '
        '空コンテナ折り畳み高L
        '
        Me.空コンテナ折り畳み高L.AutoSize = True
        Me.空コンテナ折り畳み高L.Location = New System.Drawing.Point(242, 160)
        Me.空コンテナ折り畳み高L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.空コンテナ折り畳み高L.Name = "空コンテナ折り畳み高L"
        Me.空コンテナ折り畳み高L.Size = New System.Drawing.Size(57, 18)
        Me.空コンテナ折り畳み高L.TabIndex = 35
        Me.空コンテナ折り畳み高L.Text = "##,###"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(48, 74)
        Me.Label67.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(264, 18)
        Me.Label67.TabIndex = 29
        Me.Label67.Text = "PL荷姿1100ｗ＊1100ｄ＊           ｈ"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.実コンテナPL積付数Tb)
        Me.GroupBox25.Controls.Add(Me.Label68)
        Me.GroupBox25.Controls.Add(Me.実コンテナPL全高Tb)
        Me.GroupBox25.Controls.Add(Me.Label69)
        Me.GroupBox25.Controls.Add(Me.Label70)
        Me.GroupBox25.Controls.Add(Me.実コンテナPL換算L)
        Me.GroupBox25.Controls.Add(Me.Label71)
        Me.GroupBox25.Location = New System.Drawing.Point(10, 108)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox25.Size = New System.Drawing.Size(567, 218)
        Me.GroupBox25.TabIndex = 34
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "実コンテナPL換算数"
        '
        '実コンテナPL積付数Tb
        '
        Me.実コンテナPL積付数Tb.Location = New System.Drawing.Point(130, 140)
        Me.実コンテナPL積付数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.実コンテナPL積付数Tb.Name = "実コンテナPL積付数Tb"
        Me.実コンテナPL積付数Tb.ReadOnly = True
        Me.実コンテナPL積付数Tb.Size = New System.Drawing.Size(66, 25)
        Me.実コンテナPL積付数Tb.TabIndex = 34
        Me.実コンテナPL積付数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(87, 57)
        Me.Label68.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 18)
        Me.Label68.TabIndex = 29
        Me.Label68.Text = "PL換算"
        '
        '実コンテナPL全高Tb
        '
        Me.実コンテナPL全高Tb.Location = New System.Drawing.Point(273, 94)
        Me.実コンテナPL全高Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.実コンテナPL全高Tb.Name = "実コンテナPL全高Tb"
        Me.実コンテナPL全高Tb.ReadOnly = True
        Me.実コンテナPL全高Tb.Size = New System.Drawing.Size(66, 25)
        Me.実コンテナPL全高Tb.TabIndex = 34
        Me.実コンテナPL全高Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(375, 99)
        Me.Label69.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(154, 18)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "（PL高含125ｈ含む）"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(65, 144)
        Me.Label70.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(147, 18)
        Me.Label70.TabIndex = 29
        Me.Label70.Text = "積付数           /PL"
        '
        '実コンテナPL換算L
        '
        Me.実コンテナPL換算L.AutoSize = True
        Me.実コンテナPL換算L.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.実コンテナPL換算L.ForeColor = System.Drawing.Color.Black
        Me.実コンテナPL換算L.Location = New System.Drawing.Point(170, 57)
        Me.実コンテナPL換算L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.実コンテナPL換算L.Name = "実コンテナPL換算L"
        Me.実コンテナPL換算L.Size = New System.Drawing.Size(57, 18)
        Me.実コンテナPL換算L.TabIndex = 31
        Me.実コンテナPL換算L.Text = "##,###"
        Me.実コンテナPL換算L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(60, 99)
        Me.Label71.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(264, 18)
        Me.Label71.TabIndex = 29
        Me.Label71.Text = "PL荷姿1100ｗ＊1100ｄ＊           ｈ"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(40, 76)
        Me.Label73.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(115, 18)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "必要コンテナ数"
        '
        '実コンテナ数L
        '
        Me.実コンテナ数L.AutoSize = True
        Me.実コンテナ数L.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.実コンテナ数L.ForeColor = System.Drawing.Color.Black
        Me.実コンテナ数L.Location = New System.Drawing.Point(182, 76)
        Me.実コンテナ数L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.実コンテナ数L.Name = "実コンテナ数L"
        Me.実コンテナ数L.Size = New System.Drawing.Size(66, 18)
        Me.実コンテナ数L.TabIndex = 33
        Me.実コンテナ数L.Text = "###,###"
        Me.実コンテナ数L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'コンテナ数計算結果Panel
        '
        Me.コンテナ数計算結果Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.コンテナ数計算結果Panel.Controls.Add(Me.Label52)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.コンテナ容積計算コンテナ数Dgv)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.TextBox52)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_A1Tb)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.TextBox58)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_BTb)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_A2Tb)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_CTb)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_計Tb)
        Me.コンテナ数計算結果Panel.Controls.Add(Me.K2_E_DTb)
        Me.コンテナ数計算結果Panel.Location = New System.Drawing.Point(40, 600)
        Me.コンテナ数計算結果Panel.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ数計算結果Panel.Name = "コンテナ数計算結果Panel"
        Me.コンテナ数計算結果Panel.Size = New System.Drawing.Size(1087, 308)
        Me.コンテナ数計算結果Panel.TabIndex = 25
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(263, 14)
        Me.Label52.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(631, 18)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "店舗単位コンテナ端数の計算方法（1コンテナ以上対象、1コンテナ未満は切り上げ計算）"
        '
        'コンテナ容積計算コンテナ数Dgv
        '
        Me.コンテナ容積計算コンテナ数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.コンテナ容積計算コンテナ数Dgv.Location = New System.Drawing.Point(108, 44)
        Me.コンテナ容積計算コンテナ数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ容積計算コンテナ数Dgv.Name = "コンテナ容積計算コンテナ数Dgv"
        Me.コンテナ容積計算コンテナ数Dgv.RowHeadersWidth = 62
        Me.コンテナ容積計算コンテナ数Dgv.RowTemplate.Height = 21
        Me.コンテナ容積計算コンテナ数Dgv.Size = New System.Drawing.Size(943, 226)
        Me.コンテナ容積計算コンテナ数Dgv.TabIndex = 0
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(20, 9)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(206, 25)
        Me.TextBox52.TabIndex = 16
        Me.TextBox52.Text = "コンテナ数 計算結果"
        '
        'K2_E_A1Tb
        '
        Me.K2_E_A1Tb.Location = New System.Drawing.Point(15, 74)
        Me.K2_E_A1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_A1Tb.Name = "K2_E_A1Tb"
        Me.K2_E_A1Tb.ReadOnly = True
        Me.K2_E_A1Tb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_A1Tb.TabIndex = 13
        Me.K2_E_A1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(17, 40)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(84, 25)
        Me.TextBox58.TabIndex = 13
        Me.TextBox58.Text = "出荷先数"
        '
        'K2_E_BTb
        '
        Me.K2_E_BTb.Location = New System.Drawing.Point(15, 134)
        Me.K2_E_BTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_BTb.Name = "K2_E_BTb"
        Me.K2_E_BTb.ReadOnly = True
        Me.K2_E_BTb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_BTb.TabIndex = 13
        Me.K2_E_BTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2_E_A2Tb
        '
        Me.K2_E_A2Tb.Location = New System.Drawing.Point(15, 104)
        Me.K2_E_A2Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_A2Tb.Name = "K2_E_A2Tb"
        Me.K2_E_A2Tb.ReadOnly = True
        Me.K2_E_A2Tb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_A2Tb.TabIndex = 13
        Me.K2_E_A2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2_E_CTb
        '
        Me.K2_E_CTb.Location = New System.Drawing.Point(15, 164)
        Me.K2_E_CTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_CTb.Name = "K2_E_CTb"
        Me.K2_E_CTb.ReadOnly = True
        Me.K2_E_CTb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_CTb.TabIndex = 13
        Me.K2_E_CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2_E_計Tb
        '
        Me.K2_E_計Tb.Location = New System.Drawing.Point(15, 224)
        Me.K2_E_計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_計Tb.Name = "K2_E_計Tb"
        Me.K2_E_計Tb.ReadOnly = True
        Me.K2_E_計Tb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_計Tb.TabIndex = 13
        Me.K2_E_計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2_E_DTb
        '
        Me.K2_E_DTb.Location = New System.Drawing.Point(15, 194)
        Me.K2_E_DTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K2_E_DTb.Name = "K2_E_DTb"
        Me.K2_E_DTb.ReadOnly = True
        Me.K2_E_DTb.Size = New System.Drawing.Size(84, 25)
        Me.K2_E_DTb.TabIndex = 13
        Me.K2_E_DTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.コンテナ容積計算EIQDgv)
        Me.Panel4.Controls.Add(Me.TextBox37)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.K1_I_A1Tb)
        Me.Panel4.Controls.Add(Me.TextBox39)
        Me.Panel4.Controls.Add(Me.K1_I_計Tb)
        Me.Panel4.Controls.Add(Me.K1_E_A1Tb)
        Me.Panel4.Controls.Add(Me.K1_I_DTb)
        Me.Panel4.Controls.Add(Me.TextBox43)
        Me.Panel4.Controls.Add(Me.K1_I_CTb)
        Me.Panel4.Controls.Add(Me.K1_E_BTb)
        Me.Panel4.Controls.Add(Me.K1_I_BTb)
        Me.Panel4.Controls.Add(Me.K1_E_A2Tb)
        Me.Panel4.Controls.Add(Me.K1_I_A2Tb)
        Me.Panel4.Controls.Add(Me.K1_E_CTb)
        Me.Panel4.Controls.Add(Me.K1_E_計Tb)
        Me.Panel4.Controls.Add(Me.K1_E_DTb)
        Me.Panel4.Location = New System.Drawing.Point(40, 87)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1087, 340)
        Me.Panel4.TabIndex = 21
        '
        'コンテナ容積計算EIQDgv
        '
        Me.コンテナ容積計算EIQDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.コンテナ容積計算EIQDgv.Location = New System.Drawing.Point(112, 90)
        Me.コンテナ容積計算EIQDgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ容積計算EIQDgv.Name = "コンテナ容積計算EIQDgv"
        Me.コンテナ容積計算EIQDgv.RowHeadersWidth = 62
        Me.コンテナ容積計算EIQDgv.RowTemplate.Height = 21
        Me.コンテナ容積計算EIQDgv.Size = New System.Drawing.Size(943, 225)
        Me.コンテナ容積計算EIQDgv.TabIndex = 0
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(20, 52)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(206, 25)
        Me.TextBox37.TabIndex = 16
        Me.TextBox37.Text = "バラ出荷 容積換算"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 21)
        Me.Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(122, 18)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "EIQマトリクス表 "
        '
        'K1_I_A1Tb
        '
        Me.K1_I_A1Tb.Location = New System.Drawing.Point(382, 52)
        Me.K1_I_A1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_A1Tb.Name = "K1_I_A1Tb"
        Me.K1_I_A1Tb.ReadOnly = True
        Me.K1_I_A1Tb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_A1Tb.TabIndex = 13
        Me.K1_I_A1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(270, 52)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(86, 25)
        Me.TextBox39.TabIndex = 13
        Me.TextBox39.Text = "アイテム数"
        '
        'K1_I_計Tb
        '
        Me.K1_I_計Tb.Location = New System.Drawing.Point(932, 52)
        Me.K1_I_計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_計Tb.Name = "K1_I_計Tb"
        Me.K1_I_計Tb.ReadOnly = True
        Me.K1_I_計Tb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_計Tb.TabIndex = 13
        Me.K1_I_計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_A1Tb
        '
        Me.K1_E_A1Tb.Location = New System.Drawing.Point(18, 123)
        Me.K1_E_A1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_A1Tb.Name = "K1_E_A1Tb"
        Me.K1_E_A1Tb.ReadOnly = True
        Me.K1_E_A1Tb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_A1Tb.TabIndex = 13
        Me.K1_E_A1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_I_DTb
        '
        Me.K1_I_DTb.Location = New System.Drawing.Point(822, 52)
        Me.K1_I_DTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_DTb.Name = "K1_I_DTb"
        Me.K1_I_DTb.ReadOnly = True
        Me.K1_I_DTb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_DTb.TabIndex = 13
        Me.K1_I_DTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(20, 93)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(84, 25)
        Me.TextBox43.TabIndex = 13
        Me.TextBox43.Text = "出荷先数"
        '
        'K1_I_CTb
        '
        Me.K1_I_CTb.Location = New System.Drawing.Point(712, 52)
        Me.K1_I_CTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_CTb.Name = "K1_I_CTb"
        Me.K1_I_CTb.ReadOnly = True
        Me.K1_I_CTb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_CTb.TabIndex = 13
        Me.K1_I_CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_BTb
        '
        Me.K1_E_BTb.Location = New System.Drawing.Point(18, 183)
        Me.K1_E_BTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_BTb.Name = "K1_E_BTb"
        Me.K1_E_BTb.ReadOnly = True
        Me.K1_E_BTb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_BTb.TabIndex = 13
        Me.K1_E_BTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_I_BTb
        '
        Me.K1_I_BTb.Location = New System.Drawing.Point(602, 52)
        Me.K1_I_BTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_BTb.Name = "K1_I_BTb"
        Me.K1_I_BTb.ReadOnly = True
        Me.K1_I_BTb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_BTb.TabIndex = 13
        Me.K1_I_BTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_A2Tb
        '
        Me.K1_E_A2Tb.Location = New System.Drawing.Point(18, 153)
        Me.K1_E_A2Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_A2Tb.Name = "K1_E_A2Tb"
        Me.K1_E_A2Tb.ReadOnly = True
        Me.K1_E_A2Tb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_A2Tb.TabIndex = 13
        Me.K1_E_A2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_I_A2Tb
        '
        Me.K1_I_A2Tb.Location = New System.Drawing.Point(492, 52)
        Me.K1_I_A2Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_I_A2Tb.Name = "K1_I_A2Tb"
        Me.K1_I_A2Tb.ReadOnly = True
        Me.K1_I_A2Tb.Size = New System.Drawing.Size(59, 25)
        Me.K1_I_A2Tb.TabIndex = 13
        Me.K1_I_A2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_CTb
        '
        Me.K1_E_CTb.Location = New System.Drawing.Point(18, 213)
        Me.K1_E_CTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_CTb.Name = "K1_E_CTb"
        Me.K1_E_CTb.ReadOnly = True
        Me.K1_E_CTb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_CTb.TabIndex = 13
        Me.K1_E_CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_計Tb
        '
        Me.K1_E_計Tb.Location = New System.Drawing.Point(20, 273)
        Me.K1_E_計Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_計Tb.Name = "K1_E_計Tb"
        Me.K1_E_計Tb.ReadOnly = True
        Me.K1_E_計Tb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_計Tb.TabIndex = 13
        Me.K1_E_計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1_E_DTb
        '
        Me.K1_E_DTb.Location = New System.Drawing.Point(18, 243)
        Me.K1_E_DTb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.K1_E_DTb.Name = "K1_E_DTb"
        Me.K1_E_DTb.ReadOnly = True
        Me.K1_E_DTb.Size = New System.Drawing.Size(84, 25)
        Me.K1_E_DTb.TabIndex = 13
        Me.K1_E_DTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.出荷コンテナ計算容積Tb)
        Me.GroupBox17.Controls.Add(Me.内寸容積Tb)
        Me.GroupBox17.Controls.Add(Me.出荷コンテナ充填率Tb)
        Me.GroupBox17.Controls.Add(Me.Label3)
        Me.GroupBox17.Controls.Add(Me.Label5)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Controls.Add(Me.Label41)
        Me.GroupBox17.Controls.Add(Me.Label53)
        Me.GroupBox17.Controls.Add(Me.Label42)
        Me.GroupBox17.Controls.Add(Me.Label43)
        Me.GroupBox17.Controls.Add(Me.バラ出荷_コンテナ選択Cb)
        Me.GroupBox17.Location = New System.Drawing.Point(40, 492)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(7, 4, 7, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(7, 4, 7, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(1087, 78)
        Me.GroupBox17.TabIndex = 20
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "バラ出荷容器選択"
        '
        '出荷コンテナ計算容積Tb
        '
        Me.出荷コンテナ計算容積Tb.Location = New System.Drawing.Point(932, 34)
        Me.出荷コンテナ計算容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ計算容積Tb.Name = "出荷コンテナ計算容積Tb"
        Me.出荷コンテナ計算容積Tb.ReadOnly = True
        Me.出荷コンテナ計算容積Tb.Size = New System.Drawing.Size(97, 25)
        Me.出荷コンテナ計算容積Tb.TabIndex = 34
        '
        '内寸容積Tb
        '
        Me.内寸容積Tb.Location = New System.Drawing.Point(460, 34)
        Me.内寸容積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.内寸容積Tb.Name = "内寸容積Tb"
        Me.内寸容積Tb.ReadOnly = True
        Me.内寸容積Tb.Size = New System.Drawing.Size(97, 25)
        Me.内寸容積Tb.TabIndex = 34
        '
        '出荷コンテナ充填率Tb
        '
        Me.出荷コンテナ充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷コンテナ充填率Tb.Location = New System.Drawing.Point(673, 34)
        Me.出荷コンテナ充填率Tb.Margin = New System.Windows.Forms.Padding(7, 4, 7, 4)
        Me.出荷コンテナ充填率Tb.Name = "出荷コンテナ充填率Tb"
        Me.出荷コンテナ充填率Tb.Size = New System.Drawing.Size(32, 25)
        Me.出荷コンテナ充填率Tb.TabIndex = 4
        Me.出荷コンテナ充填率Tb.Text = "90"
        Me.出荷コンテナ充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(808, 39)
        Me.Label3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "計算容積(m3)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(767, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "＝"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(570, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "＊"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(715, 39)
        Me.Label41.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(17, 18)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "%"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(350, 39)
        Me.Label53.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(94, 18)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "内容積(m3)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(592, 39)
        Me.Label42.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(62, 18)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "充填率"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(13, 39)
        Me.Label43.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(165, 18)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "バラコンテナ選択 型式"
        '
        'バラ出荷_コンテナ選択Cb
        '
        Me.バラ出荷_コンテナ選択Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.バラ出荷_コンテナ選択Cb.FormattingEnabled = True
        Me.バラ出荷_コンテナ選択Cb.Items.AddRange(New Object() {"31型", "40型", "51型", "60型"})
        Me.バラ出荷_コンテナ選択Cb.Location = New System.Drawing.Point(212, 34)
        Me.バラ出荷_コンテナ選択Cb.Margin = New System.Windows.Forms.Padding(7, 4, 7, 4)
        Me.バラ出荷_コンテナ選択Cb.Name = "バラ出荷_コンテナ選択Cb"
        Me.バラ出荷_コンテナ選択Cb.Size = New System.Drawing.Size(111, 26)
        Me.バラ出荷_コンテナ選択Cb.TabIndex = 0
        Me.バラ出荷_コンテナ選択Cb.Text = "40型"
        '
        'コンテナ寸法表_出荷先単位集計Tp
        '
        Me.コンテナ寸法表_出荷先単位集計Tp.Controls.Add(Me.GroupBox13)
        Me.コンテナ寸法表_出荷先単位集計Tp.Controls.Add(Me.GroupBox15)
        Me.コンテナ寸法表_出荷先単位集計Tp.Controls.Add(Me.GroupBox14)
        Me.コンテナ寸法表_出荷先単位集計Tp.Location = New System.Drawing.Point(4, 28)
        Me.コンテナ寸法表_出荷先単位集計Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ寸法表_出荷先単位集計Tp.Name = "コンテナ寸法表_出荷先単位集計Tp"
        Me.コンテナ寸法表_出荷先単位集計Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ寸法表_出荷先単位集計Tp.Size = New System.Drawing.Size(2414, 1148)
        Me.コンテナ寸法表_出荷先単位集計Tp.TabIndex = 1
        Me.コンテナ寸法表_出荷先単位集計Tp.Text = "コンテナ寸法表・出荷先単位集計"
        Me.コンテナ寸法表_出荷先単位集計Tp.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.出荷先別_コンテナ数集計Dgv)
        Me.GroupBox13.Location = New System.Drawing.Point(27, 556)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(2273, 345)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "出荷先別 コンテナ数計算"
        '
        '出荷先別_コンテナ数集計Dgv
        '
        Me.出荷先別_コンテナ数集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷先別_コンテナ数集計Dgv.Location = New System.Drawing.Point(28, 27)
        Me.出荷先別_コンテナ数集計Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷先別_コンテナ数集計Dgv.Name = "出荷先別_コンテナ数集計Dgv"
        Me.出荷先別_コンテナ数集計Dgv.RowHeadersWidth = 62
        Me.出荷先別_コンテナ数集計Dgv.RowTemplate.Height = 21
        Me.出荷先別_コンテナ数集計Dgv.Size = New System.Drawing.Size(2202, 294)
        Me.出荷先別_コンテナ数集計Dgv.TabIndex = 1
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.指定出荷日_出荷先別バラ容積Dgv)
        Me.GroupBox15.Location = New System.Drawing.Point(27, 264)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(2263, 284)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "出荷先別 バラ容積とコンテナ数"
        '
        '指定出荷日_出荷先別バラ容積Dgv
        '
        Me.指定出荷日_出荷先別バラ容積Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.指定出荷日_出荷先別バラ容積Dgv.Location = New System.Drawing.Point(28, 27)
        Me.指定出荷日_出荷先別バラ容積Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.指定出荷日_出荷先別バラ容積Dgv.Name = "指定出荷日_出荷先別バラ容積Dgv"
        Me.指定出荷日_出荷先別バラ容積Dgv.RowHeadersWidth = 62
        Me.指定出荷日_出荷先別バラ容積Dgv.RowTemplate.Height = 21
        Me.指定出荷日_出荷先別バラ容積Dgv.Size = New System.Drawing.Size(2192, 249)
        Me.指定出荷日_出荷先別バラ容積Dgv.TabIndex = 1
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.コンテナ容器Dgv)
        Me.GroupBox14.Location = New System.Drawing.Point(27, 9)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(2263, 246)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "コンテナ寸法表Dgv"
        '
        'コンテナ容器Dgv
        '
        Me.コンテナ容器Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.コンテナ容器Dgv.Location = New System.Drawing.Point(28, 27)
        Me.コンテナ容器Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.コンテナ容器Dgv.Name = "コンテナ容器Dgv"
        Me.コンテナ容器Dgv.RowHeadersWidth = 62
        Me.コンテナ容器Dgv.RowTemplate.Height = 21
        Me.コンテナ容器Dgv.Size = New System.Drawing.Size(2192, 210)
        Me.コンテナ容器Dgv.TabIndex = 0
        '
        '作業TgvTp
        '
        Me.作業TgvTp.Controls.Add(Me.作業テーブル名Tb)
        Me.作業TgvTp.Controls.Add(Me.Label2)
        Me.作業TgvTp.Controls.Add(Me.作業Dgv)
        Me.作業TgvTp.Location = New System.Drawing.Point(4, 28)
        Me.作業TgvTp.Name = "作業TgvTp"
        Me.作業TgvTp.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.作業TgvTp.Size = New System.Drawing.Size(2442, 1196)
        Me.作業TgvTp.TabIndex = 1
        Me.作業TgvTp.Text = "作業Dgv"
        Me.作業TgvTp.UseVisualStyleBackColor = True
        '
        '作業テーブル名Tb
        '
        Me.作業テーブル名Tb.Location = New System.Drawing.Point(42, 40)
        Me.作業テーブル名Tb.Name = "作業テーブル名Tb"
        Me.作業テーブル名Tb.Size = New System.Drawing.Size(462, 25)
        Me.作業テーブル名Tb.TabIndex = 2
        Me.作業テーブル名Tb.Text = "作業テーブル名："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1282, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "作業Dgv"
        '
        '作業Dgv
        '
        Me.作業Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv.Location = New System.Drawing.Point(72, 80)
        Me.作業Dgv.Name = "作業Dgv"
        Me.作業Dgv.RowHeadersWidth = 62
        Me.作業Dgv.RowTemplate.Height = 27
        Me.作業Dgv.Size = New System.Drawing.Size(1363, 790)
        Me.作業Dgv.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(253, 22)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        '
        '条件抽出_I順位全選択Rb
        '
        Me.条件抽出_I順位全選択Rb.AutoSize = True
        Me.条件抽出_I順位全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_I順位全選択Rb.Name = "条件抽出_I順位全選択Rb"
        Me.条件抽出_I順位全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_I順位全選択Rb.TabIndex = 1
        Me.条件抽出_I順位全選択Rb.Text = "全選択"
        Me.条件抽出_I順位全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_I順位スタートTb
        '
        Me.条件抽出_I順位スタートTb.Location = New System.Drawing.Point(69, 18)
        Me.条件抽出_I順位スタートTb.Name = "条件抽出_I順位スタートTb"
        Me.条件抽出_I順位スタートTb.Size = New System.Drawing.Size(55, 25)
        Me.条件抽出_I順位スタートTb.TabIndex = 3
        Me.条件抽出_I順位スタートTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ケース出荷I_MaxTb
        '
        Me.ケース出荷I_MaxTb.Location = New System.Drawing.Point(144, 44)
        Me.ケース出荷I_MaxTb.Name = "ケース出荷I_MaxTb"
        Me.ケース出荷I_MaxTb.ReadOnly = True
        Me.ケース出荷I_MaxTb.Size = New System.Drawing.Size(55, 25)
        Me.ケース出荷I_MaxTb.TabIndex = 3
        Me.ケース出荷I_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '条件抽出_I順位エンドTb
        '
        Me.条件抽出_I順位エンドTb.Location = New System.Drawing.Point(143, 18)
        Me.条件抽出_I順位エンドTb.Name = "条件抽出_I順位エンドTb"
        Me.条件抽出_I順位エンドTb.Size = New System.Drawing.Size(55, 25)
        Me.条件抽出_I順位エンドTb.TabIndex = 3
        Me.条件抽出_I順位エンドTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷I_MaxTb
        '
        Me.バラ出荷I_MaxTb.Location = New System.Drawing.Point(144, 66)
        Me.バラ出荷I_MaxTb.Name = "バラ出荷I_MaxTb"
        Me.バラ出荷I_MaxTb.ReadOnly = True
        Me.バラ出荷I_MaxTb.Size = New System.Drawing.Size(55, 25)
        Me.バラ出荷I_MaxTb.TabIndex = 3
        Me.バラ出荷I_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(47, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(91, 12)
        Me.Label48.TabIndex = 5
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(125, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 4
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(47, 68)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 12)
        Me.Label54.TabIndex = 5
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(30, 22)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(205, 93)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        '
        'ケース出荷E_MaxTb
        '
        Me.ケース出荷E_MaxTb.Location = New System.Drawing.Point(146, 44)
        Me.ケース出荷E_MaxTb.Name = "ケース出荷E_MaxTb"
        Me.ケース出荷E_MaxTb.ReadOnly = True
        Me.ケース出荷E_MaxTb.Size = New System.Drawing.Size(55, 25)
        Me.ケース出荷E_MaxTb.TabIndex = 3
        Me.ケース出荷E_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バラ出荷E_MaxTb
        '
        Me.バラ出荷E_MaxTb.Location = New System.Drawing.Point(146, 66)
        Me.バラ出荷E_MaxTb.Name = "バラ出荷E_MaxTb"
        Me.バラ出荷E_MaxTb.ReadOnly = True
        Me.バラ出荷E_MaxTb.Size = New System.Drawing.Size(55, 25)
        Me.バラ出荷E_MaxTb.TabIndex = 3
        Me.バラ出荷E_MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(48, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 12)
        Me.Label46.TabIndex = 5
        '
        '条件抽出_E順位全選択Rb
        '
        Me.条件抽出_E順位全選択Rb.AutoSize = True
        Me.条件抽出_E順位全選択Rb.Location = New System.Drawing.Point(6, 18)
        Me.条件抽出_E順位全選択Rb.Name = "条件抽出_E順位全選択Rb"
        Me.条件抽出_E順位全選択Rb.Size = New System.Drawing.Size(59, 16)
        Me.条件抽出_E順位全選択Rb.TabIndex = 1
        Me.条件抽出_E順位全選択Rb.Text = "全選択"
        Me.条件抽出_E順位全選択Rb.UseVisualStyleBackColor = True
        '
        '条件抽出_E順位スタートTb
        '
        Me.条件抽出_E順位スタートTb.Location = New System.Drawing.Point(71, 17)
        Me.条件抽出_E順位スタートTb.Name = "条件抽出_E順位スタートTb"
        Me.条件抽出_E順位スタートTb.Size = New System.Drawing.Size(55, 25)
        Me.条件抽出_E順位スタートTb.TabIndex = 3
        Me.条件抽出_E順位スタートTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(48, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 12)
        Me.Label35.TabIndex = 5
        '
        '条件抽出_E順位エンドTb
        '
        Me.条件抽出_E順位エンドTb.Location = New System.Drawing.Point(145, 17)
        Me.条件抽出_E順位エンドTb.Name = "条件抽出_E順位エンドTb"
        Me.条件抽出_E順位エンドTb.Size = New System.Drawing.Size(55, 25)
        Me.条件抽出_E順位エンドTb.TabIndex = 3
        Me.条件抽出_E順位エンドTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(127, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 12)
        Me.Label49.TabIndex = 4
        '
        '指定なしRb
        '
        Me.指定なしRb.AutoSize = True
        Me.指定なしRb.Checked = True
        Me.指定なしRb.Location = New System.Drawing.Point(6, 68)
        Me.指定なしRb.Name = "指定なしRb"
        Me.指定なしRb.Size = New System.Drawing.Size(66, 16)
        Me.指定なしRb.TabIndex = 1
        Me.指定なしRb.TabStop = True
        Me.指定なしRb.Text = "指定なし"
        Me.指定なしRb.UseVisualStyleBackColor = True
        '
        '発送先Rb
        '
        Me.発送先Rb.AutoSize = True
        Me.発送先Rb.Location = New System.Drawing.Point(8, 22)
        Me.発送先Rb.Name = "発送先Rb"
        Me.発送先Rb.Size = New System.Drawing.Size(59, 16)
        Me.発送先Rb.TabIndex = 2
        Me.発送先Rb.Text = "発送先"
        Me.発送先Rb.UseVisualStyleBackColor = True
        '
        'アイテムBt
        '
        Me.アイテムBt.AutoSize = True
        Me.アイテムBt.Location = New System.Drawing.Point(7, 44)
        Me.アイテムBt.Name = "アイテムBt"
        Me.アイテムBt.Size = New System.Drawing.Size(60, 16)
        Me.アイテムBt.TabIndex = 2
        Me.アイテムBt.Text = "アイテム"
        Me.アイテムBt.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(103, 92)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(175, 26)
        Me.ComboBox1.TabIndex = 3
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 95)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(89, 12)
        Me.Label57.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(103, 22)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(175, 25)
        Me.TextBox6.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(103, 47)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(175, 25)
        Me.TextBox7.TabIndex = 5
        '
        '閉じるBt
        '
        Me.閉じるBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.閉じるBt.Location = New System.Drawing.Point(528, 1239)
        Me.閉じるBt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.閉じるBt.Name = "閉じるBt"
        Me.閉じるBt.Size = New System.Drawing.Size(288, 34)
        Me.閉じるBt.TabIndex = 2
        Me.閉じるBt.Text = "閉じる(メニュー画面に戻る)"
        Me.閉じるBt.UseVisualStyleBackColor = False
        '
        '使用期限L
        '
        Me.使用期限L.AutoSize = True
        Me.使用期限L.Location = New System.Drawing.Point(1915, 1246)
        Me.使用期限L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.使用期限L.Name = "使用期限L"
        Me.使用期限L.Size = New System.Drawing.Size(184, 18)
        Me.使用期限L.TabIndex = 82
        Me.使用期限L.Text = " 使用期限: 2019/12/31"
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(1563, 1246)
        Me.著作権L.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(134, 18)
        Me.著作権L.TabIndex = 81
        Me.著作権L.Text = "サンプル工房"
        '
        'バラ出荷コンテナ計算F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2473, 1292)
        Me.Controls.Add(Me.使用期限L)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.閉じるBt)
        Me.Controls.Add(Me.バラ出荷コンテナ計算Tc)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "バラ出荷コンテナ計算F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バラ出荷コンテナ計算"
        Me.バラ出荷コンテナ計算Tc.ResumeLayout(False)
        Me.バラ出荷コンテナ換算Tp.ResumeLayout(False)
        Me.バラ出荷コンテナ計算表示Tc.ResumeLayout(False)
        Me.バラ出荷コンテナ数計算Tp.ResumeLayout(False)
        Me.バラ出荷コンテナ数計算Tp.PerformLayout()
        CType(Me.出荷コンテナPb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.出荷日別集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.コンテナ数計算結果Panel.ResumeLayout(False)
        Me.コンテナ数計算結果Panel.PerformLayout()
        CType(Me.コンテナ容積計算コンテナ数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.コンテナ容積計算EIQDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.コンテナ寸法表_出荷先単位集計Tp.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.出荷先別_コンテナ数集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.指定出荷日_出荷先別バラ容積Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.コンテナ容器Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業TgvTp.ResumeLayout(False)
        Me.作業TgvTp.PerformLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
