Partial Class T3_2入荷From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T3_2入荷From))
        入荷ピーク時物量比Tb = New System.Windows.Forms.TextBox()
        Label94 = New System.Windows.Forms.Label()
        Label269 = New System.Windows.Forms.Label()
        入荷バース計Tb = New System.Windows.Forms.TextBox()
        入荷スペース面積Tb = New System.Windows.Forms.TextBox()
        入荷面積倍率Tb = New System.Windows.Forms.TextBox()
        Label93 = New System.Windows.Forms.Label()
        Label268 = New System.Windows.Forms.Label()
        入荷トラック及び機器の諸元Tbc = New System.Windows.Forms.TabControl()
        入荷計算結果TP = New System.Windows.Forms.TabPage()
        入荷スペース計算結果Dgv = New System.Windows.Forms.DataGridView()
        入荷トラック仕様TP = New System.Windows.Forms.TabPage()
        入荷トラック仕様Dgv = New System.Windows.Forms.DataGridView()
        GroupBox33 = New System.Windows.Forms.GroupBox()
        PictureBox4 = New System.Windows.Forms.PictureBox()
        PictureBox3 = New System.Windows.Forms.PictureBox()
        平均ケース入数Tb = New System.Windows.Forms.TextBox()
        ケース高TBox = New System.Windows.Forms.TextBox()
        ケース奥行TBox = New System.Windows.Forms.TextBox()
        ケース幅TBox = New System.Windows.Forms.TextBox()
        Label10 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label125 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label124 = New System.Windows.Forms.Label()
        平均ケース出荷分容積TBox = New System.Windows.Forms.TextBox()
        Label127 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label123 = New System.Windows.Forms.Label()
        Label122 = New System.Windows.Forms.Label()
        Label120 = New System.Windows.Forms.Label()
        Label121 = New System.Windows.Forms.Label()
        Label118 = New System.Windows.Forms.Label()
        PL高TBox = New System.Windows.Forms.TextBox()
        PL奥行TBox = New System.Windows.Forms.TextBox()
        PL実積載容積Tb = New System.Windows.Forms.TextBox()
        PL全高TBox = New System.Windows.Forms.TextBox()
        PL積載率Tb = New System.Windows.Forms.TextBox()
        PL積載容積Tb = New System.Windows.Forms.TextBox()
        PL幅TBox = New System.Windows.Forms.TextBox()
        Label119 = New System.Windows.Forms.Label()
        Label126 = New System.Windows.Forms.Label()
        Label90 = New System.Windows.Forms.Label()
        GroupBox35 = New System.Windows.Forms.GroupBox()
        Label95 = New System.Windows.Forms.Label()
        Label96 = New System.Windows.Forms.Label()
        Label105 = New System.Windows.Forms.Label()
        Label106 = New System.Windows.Forms.Label()
        Label108 = New System.Windows.Forms.Label()
        Label109 = New System.Windows.Forms.Label()
        入荷方法3トラック積載率Tb = New System.Windows.Forms.TextBox()
        入荷方法2トラック積載率Tb = New System.Windows.Forms.TextBox()
        入荷方法1トラック積載率Tb = New System.Windows.Forms.TextBox()
        入荷方法3全体比Tb = New System.Windows.Forms.TextBox()
        入荷方法2全体比Tb = New System.Windows.Forms.TextBox()
        入荷方法1全体比Tb = New System.Windows.Forms.TextBox()
        Label111 = New System.Windows.Forms.Label()
        Label112 = New System.Windows.Forms.Label()
        Label113 = New System.Windows.Forms.Label()
        Label114 = New System.Windows.Forms.Label()
        入荷方式3Cb = New System.Windows.Forms.ComboBox()
        入荷方式2Cb = New System.Windows.Forms.ComboBox()
        入荷方式1Cb = New System.Windows.Forms.ComboBox()
        入荷方法3トラック車種Cb = New System.Windows.Forms.ComboBox()
        入荷方法2トラック車種Cb = New System.Windows.Forms.ComboBox()
        入荷方法1トラック車種Cb = New System.Windows.Forms.ComboBox()
        Label115 = New System.Windows.Forms.Label()
        Label116 = New System.Windows.Forms.Label()
        Label117 = New System.Windows.Forms.Label()
        入荷スペース計算開始BT = New System.Windows.Forms.Button()
        Label89 = New System.Windows.Forms.Label()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        GroupBox2 = New System.Windows.Forms.GroupBox()
        数量Rb = New System.Windows.Forms.RadioButton()
        容積換算Rb = New System.Windows.Forms.RadioButton()
        入荷量Dgv = New System.Windows.Forms.DataGridView()
        ケース単位入荷物量比Tb = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        入荷スペースTc = New System.Windows.Forms.TabControl()
        入荷計算Tp = New System.Windows.Forms.TabPage()
        Label17 = New System.Windows.Forms.Label()
        荷降し時間設定Tc = New System.Windows.Forms.TabControl()
        荷降し時間設定_目隠しTp = New System.Windows.Forms.TabPage()
        荷降し時間設定1Tp = New System.Windows.Forms.TabPage()
        Label5 = New System.Windows.Forms.Label()
        テキスト集計Bt = New System.Windows.Forms.Button()
        荷降し時間ユーザ設定_修正保存Bt = New System.Windows.Forms.Button()
        Label9 = New System.Windows.Forms.Label()
        積載方式Cb = New System.Windows.Forms.ComboBox()
        ユーザ設定Rb = New System.Windows.Forms.RadioButton()
        荷降し時間ユーザDgv = New System.Windows.Forms.DataGridView()
        荷降し時間Tera設定Rb = New System.Windows.Forms.RadioButton()
        Label4 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        車種選択Cb = New System.Windows.Forms.ComboBox()
        PictureBox2 = New System.Windows.Forms.PictureBox()
        管理番号Tb = New System.Windows.Forms.TextBox()
        トラック着床Tb = New System.Windows.Forms.TextBox()
        荷降し計Tb = New System.Windows.Forms.TextBox()
        入荷事務Tb = New System.Windows.Forms.TextBox()
        トラック離床Tb = New System.Windows.Forms.TextBox()
        荷降し作業TB = New System.Windows.Forms.TextBox()
        検品事務Bt = New System.Windows.Forms.TextBox()
        荷降し時間設定ExcelTp = New System.Windows.Forms.TabPage()
        荷降し時間Tera設定Dgv = New System.Windows.Forms.DataGridView()
        修正可否L = New System.Windows.Forms.Label()
        作業DgvTP = New System.Windows.Forms.TabPage()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        バラ単位出荷分入荷物量Dgv = New System.Windows.Forms.DataGridView()
        ケース単位出荷分入荷物量Dgv = New System.Windows.Forms.DataGridView()
        入荷スペース計算表紙Tp = New System.Windows.Forms.TabPage()
        PictureBox1 = New System.Windows.Forms.PictureBox()
        ToolTip1 = New System.Windows.Forms.ToolTip(components)
        スペース計算1入荷_閉じるTb = New System.Windows.Forms.Button()
        著作権L = New System.Windows.Forms.Label()
        有効期間L = New System.Windows.Forms.Label()
        GroupBox3 = New System.Windows.Forms.GroupBox()
        入荷トラック及び機器の諸元Tbc.SuspendLayout()
        入荷計算結果TP.SuspendLayout()
        CType(入荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        入荷トラック仕様TP.SuspendLayout()
        CType(入荷トラック仕様Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox33.SuspendLayout()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox35.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(入荷量Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        入荷スペースTc.SuspendLayout()
        入荷計算Tp.SuspendLayout()
        荷降し時間設定Tc.SuspendLayout()
        荷降し時間設定1Tp.SuspendLayout()
        CType(荷降し時間ユーザDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        荷降し時間設定ExcelTp.SuspendLayout()
        CType(荷降し時間Tera設定Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        作業DgvTP.SuspendLayout()
        CType(バラ単位出荷分入荷物量Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ケース単位出荷分入荷物量Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        入荷スペース計算表紙Tp.SuspendLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        SuspendLayout()
        ' 
        ' 入荷ピーク時物量比Tb
        ' 
        入荷ピーク時物量比Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷ピーク時物量比Tb.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        入荷ピーク時物量比Tb.Location = New System.Drawing.Point(234, 279)
        入荷ピーク時物量比Tb.Name = "入荷ピーク時物量比Tb"
        入荷ピーク時物量比Tb.Size = New System.Drawing.Size(23, 19)
        入荷ピーク時物量比Tb.TabIndex = 58
        入荷ピーク時物量比Tb.Text = "30"
        入荷ピーク時物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label94
        ' 
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label94.Location = New System.Drawing.Point(56, 283)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(217, 12)
        Label94.TabIndex = 62
        Label94.Text = "ピーク時間帯物量 全物量/日の       %"
        ' 
        ' Label269
        ' 
        Label269.AutoSize = True
        Label269.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label269.Location = New System.Drawing.Point(312, 21)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(22, 12)
        Label269.TabIndex = 67
        Label269.Text = "m2"
        ' 
        ' 入荷バース計Tb
        ' 
        入荷バース計Tb.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        入荷バース計Tb.Location = New System.Drawing.Point(94, 16)
        入荷バース計Tb.Name = "入荷バース計Tb"
        入荷バース計Tb.ReadOnly = True
        入荷バース計Tb.Size = New System.Drawing.Size(52, 19)
        入荷バース計Tb.TabIndex = 65
        入荷バース計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷スペース面積Tb
        ' 
        入荷スペース面積Tb.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        入荷スペース面積Tb.Location = New System.Drawing.Point(257, 16)
        入荷スペース面積Tb.Name = "入荷スペース面積Tb"
        入荷スペース面積Tb.ReadOnly = True
        入荷スペース面積Tb.Size = New System.Drawing.Size(54, 19)
        入荷スペース面積Tb.TabIndex = 66
        入荷スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷面積倍率Tb
        ' 
        入荷面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷面積倍率Tb.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        入荷面積倍率Tb.Location = New System.Drawing.Point(119, 433)
        入荷面積倍率Tb.Name = "入荷面積倍率Tb"
        入荷面積倍率Tb.Size = New System.Drawing.Size(28, 19)
        入荷面積倍率Tb.TabIndex = 54
        入荷面積倍率Tb.Text = "130"
        入荷面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label93
        ' 
        Label93.AutoSize = True
        Label93.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label93.Location = New System.Drawing.Point(15, 20)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(76, 12)
        Label93.TabIndex = 64
        Label93.Text = "入荷バース計"
        ' 
        ' Label268
        ' 
        Label268.AutoSize = True
        Label268.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label268.Location = New System.Drawing.Point(157, 20)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(99, 12)
        Label268.TabIndex = 63
        Label268.Text = "入荷スペース面積"
        ' 
        ' 入荷トラック及び機器の諸元Tbc
        ' 
        入荷トラック及び機器の諸元Tbc.Controls.Add(入荷計算結果TP)
        入荷トラック及び機器の諸元Tbc.Controls.Add(入荷トラック仕様TP)
        入荷トラック及び機器の諸元Tbc.Location = New System.Drawing.Point(53, 505)
        入荷トラック及び機器の諸元Tbc.Name = "入荷トラック及び機器の諸元Tbc"
        入荷トラック及び機器の諸元Tbc.SelectedIndex = 0
        入荷トラック及び機器の諸元Tbc.Size = New System.Drawing.Size(811, 266)
        入荷トラック及び機器の諸元Tbc.TabIndex = 59
        ' 
        ' 入荷計算結果TP
        ' 
        入荷計算結果TP.Controls.Add(入荷スペース計算結果Dgv)
        入荷計算結果TP.Location = New System.Drawing.Point(4, 22)
        入荷計算結果TP.Name = "入荷計算結果TP"
        入荷計算結果TP.Size = New System.Drawing.Size(803, 240)
        入荷計算結果TP.TabIndex = 7
        入荷計算結果TP.Text = "計算結果"
        入荷計算結果TP.UseVisualStyleBackColor = True
        ' 
        ' 入荷スペース計算結果Dgv
        ' 
        入荷スペース計算結果Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        入荷スペース計算結果Dgv.Location = New System.Drawing.Point(4, 4)
        入荷スペース計算結果Dgv.Name = "入荷スペース計算結果Dgv"
        入荷スペース計算結果Dgv.RowHeadersWidth = 62
        入荷スペース計算結果Dgv.RowTemplate.Height = 21
        入荷スペース計算結果Dgv.Size = New System.Drawing.Size(784, 233)
        入荷スペース計算結果Dgv.TabIndex = 0
        ' 
        ' 入荷トラック仕様TP
        ' 
        入荷トラック仕様TP.Controls.Add(入荷トラック仕様Dgv)
        入荷トラック仕様TP.Location = New System.Drawing.Point(4, 22)
        入荷トラック仕様TP.Name = "入荷トラック仕様TP"
        入荷トラック仕様TP.Padding = New System.Windows.Forms.Padding(3)
        入荷トラック仕様TP.Size = New System.Drawing.Size(803, 240)
        入荷トラック仕様TP.TabIndex = 0
        入荷トラック仕様TP.Text = "入荷トラック仕様"
        入荷トラック仕様TP.UseVisualStyleBackColor = True
        ' 
        ' 入荷トラック仕様Dgv
        ' 
        入荷トラック仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        入荷トラック仕様Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        入荷トラック仕様Dgv.Location = New System.Drawing.Point(3, 3)
        入荷トラック仕様Dgv.Name = "入荷トラック仕様Dgv"
        入荷トラック仕様Dgv.RowHeadersWidth = 62
        入荷トラック仕様Dgv.RowTemplate.Height = 21
        入荷トラック仕様Dgv.Size = New System.Drawing.Size(797, 234)
        入荷トラック仕様Dgv.TabIndex = 0
        ' 
        ' GroupBox33
        ' 
        GroupBox33.Controls.Add(PictureBox4)
        GroupBox33.Controls.Add(PictureBox3)
        GroupBox33.Controls.Add(平均ケース入数Tb)
        GroupBox33.Controls.Add(ケース高TBox)
        GroupBox33.Controls.Add(ケース奥行TBox)
        GroupBox33.Controls.Add(ケース幅TBox)
        GroupBox33.Controls.Add(Label10)
        GroupBox33.Controls.Add(Label8)
        GroupBox33.Controls.Add(Label125)
        GroupBox33.Controls.Add(Label6)
        GroupBox33.Controls.Add(Label124)
        GroupBox33.Controls.Add(平均ケース出荷分容積TBox)
        GroupBox33.Controls.Add(Label127)
        GroupBox33.Controls.Add(Label14)
        GroupBox33.Controls.Add(Label16)
        GroupBox33.Controls.Add(Label13)
        GroupBox33.Controls.Add(Label15)
        GroupBox33.Controls.Add(Label12)
        GroupBox33.Controls.Add(Label11)
        GroupBox33.Controls.Add(Label123)
        GroupBox33.Controls.Add(Label122)
        GroupBox33.Controls.Add(Label120)
        GroupBox33.Controls.Add(Label121)
        GroupBox33.Controls.Add(Label118)
        GroupBox33.Controls.Add(PL高TBox)
        GroupBox33.Controls.Add(PL奥行TBox)
        GroupBox33.Controls.Add(PL実積載容積Tb)
        GroupBox33.Controls.Add(PL全高TBox)
        GroupBox33.Controls.Add(PL積載率Tb)
        GroupBox33.Controls.Add(PL積載容積Tb)
        GroupBox33.Controls.Add(PL幅TBox)
        GroupBox33.Controls.Add(Label119)
        GroupBox33.Location = New System.Drawing.Point(888, 453)
        GroupBox33.Name = "GroupBox33"
        GroupBox33.Size = New System.Drawing.Size(558, 318)
        GroupBox33.TabIndex = 57
        GroupBox33.TabStop = False
        GroupBox33.Text = "参考"
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        PictureBox4.Location = New System.Drawing.Point(363, 135)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New System.Drawing.Size(177, 144)
        PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 23
        PictureBox4.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        PictureBox3.Location = New System.Drawing.Point(25, 44)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(222, 235)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 23
        PictureBox3.TabStop = False
        ' 
        ' 平均ケース入数Tb
        ' 
        平均ケース入数Tb.Location = New System.Drawing.Point(463, 76)
        平均ケース入数Tb.Name = "平均ケース入数Tb"
        平均ケース入数Tb.ReadOnly = True
        平均ケース入数Tb.Size = New System.Drawing.Size(32, 19)
        平均ケース入数Tb.TabIndex = 22
        平均ケース入数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' ケース高TBox
        ' 
        ケース高TBox.Location = New System.Drawing.Point(318, 249)
        ケース高TBox.Name = "ケース高TBox"
        ケース高TBox.ReadOnly = True
        ケース高TBox.Size = New System.Drawing.Size(27, 19)
        ケース高TBox.TabIndex = 22
        ケース高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' ケース奥行TBox
        ' 
        ケース奥行TBox.Location = New System.Drawing.Point(318, 207)
        ケース奥行TBox.Name = "ケース奥行TBox"
        ケース奥行TBox.ReadOnly = True
        ケース奥行TBox.Size = New System.Drawing.Size(27, 19)
        ケース奥行TBox.TabIndex = 22
        ケース奥行TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' ケース幅TBox
        ' 
        ケース幅TBox.Location = New System.Drawing.Point(318, 168)
        ケース幅TBox.Name = "ケース幅TBox"
        ケース幅TBox.ReadOnly = True
        ケース幅TBox.Size = New System.Drawing.Size(27, 19)
        ケース幅TBox.TabIndex = 22
        ケース幅TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(287, 234)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(63, 12)
        Label10.TabIndex = 21
        Label10.Text = "ケース高 H"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(287, 192)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(71, 12)
        Label8.TabIndex = 21
        Label8.Text = "ケース奥行D"
        ' 
        ' Label125
        ' 
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(287, 153)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(64, 12)
        Label125.TabIndex = 21
        Label125.Text = "ケース幅W "
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(361, 79)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(153, 12)
        Label6.TabIndex = 20
        Label6.Text = "平均ケース入数         バラ"
        ' 
        ' Label124
        ' 
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(501, 57)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(22, 12)
        Label124.TabIndex = 20
        Label124.Text = "m3"
        ' 
        ' 平均ケース出荷分容積TBox
        ' 
        平均ケース出荷分容積TBox.Location = New System.Drawing.Point(459, 53)
        平均ケース出荷分容積TBox.Name = "平均ケース出荷分容積TBox"
        平均ケース出荷分容積TBox.ReadOnly = True
        平均ケース出荷分容積TBox.Size = New System.Drawing.Size(36, 19)
        平均ケース出荷分容積TBox.TabIndex = 19
        平均ケース出荷分容積TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label127
        ' 
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(299, 111)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(194, 12)
        Label127.TabIndex = 18
        Label127.Text = "平均ケース寸法イメージ(単位：ｍm)"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(127, 291)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(35, 12)
        Label14.TabIndex = 18
        Label14.Text = "m3＊"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(386, 291)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(22, 12)
        Label16.TabIndex = 18
        Label16.Text = "m3"
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(239, 291)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(24, 12)
        Label13.TabIndex = 18
        Label13.Text = "% ="
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(264, 291)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(85, 12)
        Label15.TabIndex = 18
        Label15.Text = "PL実積載容積"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(152, 291)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(59, 12)
        Label12.TabIndex = 18
        Label12.Text = "PL積載率"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(23, 291)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(72, 12)
        Label11.TabIndex = 18
        Label11.Text = "PL積載容積"
        ' 
        ' Label123
        ' 
        Label123.AutoSize = True
        Label123.Location = New System.Drawing.Point(318, 57)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(127, 12)
        Label123.TabIndex = 18
        Label123.Text = "平均ケース出荷分容積"
        ' 
        ' Label122
        ' 
        Label122.AutoSize = True
        Label122.Location = New System.Drawing.Point(333, 21)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(149, 12)
        Label122.TabIndex = 17
        Label122.Text = "H2含む）  トラック内高考慮"
        ' 
        ' Label120
        ' 
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(193, 21)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(14, 12)
        Label120.TabIndex = 17
        Label120.Text = "D"
        ' 
        ' Label121
        ' 
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(249, 20)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(59, 12)
        Label121.TabIndex = 17
        Label121.Text = "H  （PL高"
        ' 
        ' Label118
        ' 
        Label118.AutoSize = True
        Label118.Location = New System.Drawing.Point(137, 20)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(15, 12)
        Label118.TabIndex = 17
        Label118.Text = "W"
        ' 
        ' PL高TBox
        ' 
        PL高TBox.Location = New System.Drawing.Point(301, 17)
        PL高TBox.Name = "PL高TBox"
        PL高TBox.ReadOnly = True
        PL高TBox.Size = New System.Drawing.Size(30, 19)
        PL高TBox.TabIndex = 16
        PL高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL奥行TBox
        ' 
        PL奥行TBox.Location = New System.Drawing.Point(152, 17)
        PL奥行TBox.Name = "PL奥行TBox"
        PL奥行TBox.ReadOnly = True
        PL奥行TBox.Size = New System.Drawing.Size(39, 19)
        PL奥行TBox.TabIndex = 16
        PL奥行TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL実積載容積Tb
        ' 
        PL実積載容積Tb.BackColor = System.Drawing.Color.LightCyan
        PL実積載容積Tb.Location = New System.Drawing.Point(345, 288)
        PL実積載容積Tb.Name = "PL実積載容積Tb"
        PL実積載容積Tb.ReadOnly = True
        PL実積載容積Tb.Size = New System.Drawing.Size(40, 19)
        PL実積載容積Tb.TabIndex = 16
        PL実積載容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL全高TBox
        ' 
        PL全高TBox.Location = New System.Drawing.Point(208, 17)
        PL全高TBox.Name = "PL全高TBox"
        PL全高TBox.ReadOnly = True
        PL全高TBox.Size = New System.Drawing.Size(39, 19)
        PL全高TBox.TabIndex = 16
        PL全高TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL積載率Tb
        ' 
        PL積載率Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        PL積載率Tb.Location = New System.Drawing.Point(211, 288)
        PL積載率Tb.Name = "PL積載率Tb"
        PL積載率Tb.Size = New System.Drawing.Size(26, 19)
        PL積載率Tb.TabIndex = 16
        PL積載率Tb.Text = "70"
        PL積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL積載容積Tb
        ' 
        PL積載容積Tb.BackColor = System.Drawing.SystemColors.Control
        PL積載容積Tb.Location = New System.Drawing.Point(96, 288)
        PL積載容積Tb.Name = "PL積載容積Tb"
        PL積載容積Tb.ReadOnly = True
        PL積載容積Tb.Size = New System.Drawing.Size(31, 19)
        PL積載容積Tb.TabIndex = 16
        PL積載容積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' PL幅TBox
        ' 
        PL幅TBox.Location = New System.Drawing.Point(96, 16)
        PL幅TBox.Name = "PL幅TBox"
        PL幅TBox.ReadOnly = True
        PL幅TBox.Size = New System.Drawing.Size(39, 19)
        PL幅TBox.TabIndex = 16
        PL幅TBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label119
        ' 
        Label119.AutoSize = True
        Label119.Location = New System.Drawing.Point(23, 20)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(76, 12)
        Label119.TabIndex = 15
        Label119.Text = "保管ＰＬ荷姿"
        ' 
        ' Label126
        ' 
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label126.Location = New System.Drawing.Point(145, 189)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(241, 12)
        Label126.TabIndex = 23
        Label126.Text = "入荷トラック台数の計算は容積換算値を使用"
        ' 
        ' Label90
        ' 
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label90.Location = New System.Drawing.Point(64, 437)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(57, 12)
        Label90.TabIndex = 55
        Label90.Text = "面積倍率"
        ' 
        ' GroupBox35
        ' 
        GroupBox35.Controls.Add(Label95)
        GroupBox35.Controls.Add(Label96)
        GroupBox35.Controls.Add(Label105)
        GroupBox35.Controls.Add(Label106)
        GroupBox35.Controls.Add(Label108)
        GroupBox35.Controls.Add(Label109)
        GroupBox35.Controls.Add(入荷方法3トラック積載率Tb)
        GroupBox35.Controls.Add(入荷方法2トラック積載率Tb)
        GroupBox35.Controls.Add(入荷方法1トラック積載率Tb)
        GroupBox35.Controls.Add(入荷方法3全体比Tb)
        GroupBox35.Controls.Add(入荷方法2全体比Tb)
        GroupBox35.Controls.Add(入荷方法1全体比Tb)
        GroupBox35.Controls.Add(Label111)
        GroupBox35.Controls.Add(Label112)
        GroupBox35.Controls.Add(Label113)
        GroupBox35.Controls.Add(Label114)
        GroupBox35.Controls.Add(入荷方式3Cb)
        GroupBox35.Controls.Add(入荷方式2Cb)
        GroupBox35.Controls.Add(入荷方式1Cb)
        GroupBox35.Controls.Add(入荷方法3トラック車種Cb)
        GroupBox35.Controls.Add(入荷方法2トラック車種Cb)
        GroupBox35.Controls.Add(入荷方法1トラック車種Cb)
        GroupBox35.Controls.Add(Label115)
        GroupBox35.Controls.Add(Label116)
        GroupBox35.Controls.Add(Label117)
        GroupBox35.Location = New System.Drawing.Point(50, 310)
        GroupBox35.Name = "GroupBox35"
        GroupBox35.Size = New System.Drawing.Size(389, 89)
        GroupBox35.TabIndex = 53
        GroupBox35.TabStop = False
        GroupBox35.Text = "入荷方法1"
        ' 
        ' Label95
        ' 
        Label95.AutoSize = True
        Label95.Location = New System.Drawing.Point(248, 66)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(12, 12)
        Label95.TabIndex = 6
        Label95.Text = "%"
        ' 
        ' Label96
        ' 
        Label96.AutoSize = True
        Label96.Location = New System.Drawing.Point(103, 69)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(12, 12)
        Label96.TabIndex = 6
        Label96.Text = "%"
        ' 
        ' Label105
        ' 
        Label105.AutoSize = True
        Label105.Location = New System.Drawing.Point(248, 44)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(12, 12)
        Label105.TabIndex = 6
        Label105.Text = "%"
        ' 
        ' Label106
        ' 
        Label106.AutoSize = True
        Label106.Location = New System.Drawing.Point(103, 47)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(12, 12)
        Label106.TabIndex = 6
        Label106.Text = "%"
        ' 
        ' Label108
        ' 
        Label108.AutoSize = True
        Label108.Location = New System.Drawing.Point(248, 23)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(12, 12)
        Label108.TabIndex = 6
        Label108.Text = "%"
        ' 
        ' Label109
        ' 
        Label109.AutoSize = True
        Label109.Location = New System.Drawing.Point(103, 26)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(12, 12)
        Label109.TabIndex = 6
        Label109.Text = "%"
        ' 
        ' 入荷方法3トラック積載率Tb
        ' 
        入荷方法3トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法3トラック積載率Tb.Location = New System.Drawing.Point(222, 62)
        入荷方法3トラック積載率Tb.Name = "入荷方法3トラック積載率Tb"
        入荷方法3トラック積載率Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法3トラック積載率Tb.TabIndex = 4
        入荷方法3トラック積載率Tb.Text = "60"
        入荷方法3トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷方法2トラック積載率Tb
        ' 
        入荷方法2トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法2トラック積載率Tb.Location = New System.Drawing.Point(222, 40)
        入荷方法2トラック積載率Tb.Name = "入荷方法2トラック積載率Tb"
        入荷方法2トラック積載率Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法2トラック積載率Tb.TabIndex = 4
        入荷方法2トラック積載率Tb.Text = "50"
        入荷方法2トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷方法1トラック積載率Tb
        ' 
        入荷方法1トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法1トラック積載率Tb.Location = New System.Drawing.Point(222, 18)
        入荷方法1トラック積載率Tb.Name = "入荷方法1トラック積載率Tb"
        入荷方法1トラック積載率Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法1トラック積載率Tb.TabIndex = 4
        入荷方法1トラック積載率Tb.Text = "70"
        入荷方法1トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷方法3全体比Tb
        ' 
        入荷方法3全体比Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法3全体比Tb.Location = New System.Drawing.Point(76, 63)
        入荷方法3全体比Tb.Name = "入荷方法3全体比Tb"
        入荷方法3全体比Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法3全体比Tb.TabIndex = 4
        入荷方法3全体比Tb.Text = "20"
        入荷方法3全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷方法2全体比Tb
        ' 
        入荷方法2全体比Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法2全体比Tb.Location = New System.Drawing.Point(76, 41)
        入荷方法2全体比Tb.Name = "入荷方法2全体比Tb"
        入荷方法2全体比Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法2全体比Tb.TabIndex = 4
        入荷方法2全体比Tb.Text = "50"
        入荷方法2全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷方法1全体比Tb
        ' 
        入荷方法1全体比Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法1全体比Tb.Location = New System.Drawing.Point(76, 20)
        入荷方法1全体比Tb.Name = "入荷方法1全体比Tb"
        入荷方法1全体比Tb.Size = New System.Drawing.Size(25, 19)
        入荷方法1全体比Tb.TabIndex = 4
        入荷方法1全体比Tb.Text = "30"
        入荷方法1全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label111
        ' 
        Label111.AutoSize = True
        Label111.Location = New System.Drawing.Point(213, 5)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(64, 12)
        Label111.TabIndex = 3
        Label111.Text = "車積載率%"
        ' 
        ' Label112
        ' 
        Label112.AutoSize = True
        Label112.Location = New System.Drawing.Point(302, 3)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(57, 12)
        Label112.TabIndex = 3
        Label112.Text = "積載方式"
        ' 
        ' Label113
        ' 
        Label113.AutoSize = True
        Label113.Location = New System.Drawing.Point(138, 5)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(66, 12)
        Label113.TabIndex = 3
        Label113.Text = "トラック車種"
        ' 
        ' Label114
        ' 
        Label114.AutoSize = True
        Label114.Location = New System.Drawing.Point(67, 5)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(57, 12)
        Label114.TabIndex = 3
        Label114.Text = "入荷量比"
        ' 
        ' 入荷方式3Cb
        ' 
        入荷方式3Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方式3Cb.FormattingEnabled = True
        入荷方式3Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        入荷方式3Cb.Location = New System.Drawing.Point(262, 62)
        入荷方式3Cb.Name = "入荷方式3Cb"
        入荷方式3Cb.Size = New System.Drawing.Size(120, 20)
        入荷方式3Cb.TabIndex = 2
        入荷方式3Cb.Text = "ケース直積み"
        ' 
        ' 入荷方式2Cb
        ' 
        入荷方式2Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方式2Cb.FormattingEnabled = True
        入荷方式2Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        入荷方式2Cb.Location = New System.Drawing.Point(262, 40)
        入荷方式2Cb.Name = "入荷方式2Cb"
        入荷方式2Cb.Size = New System.Drawing.Size(120, 20)
        入荷方式2Cb.TabIndex = 2
        入荷方式2Cb.Text = "ケース直積み"
        ' 
        ' 入荷方式1Cb
        ' 
        入荷方式1Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方式1Cb.FormattingEnabled = True
        入荷方式1Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        入荷方式1Cb.Location = New System.Drawing.Point(262, 18)
        入荷方式1Cb.Name = "入荷方式1Cb"
        入荷方式1Cb.Size = New System.Drawing.Size(120, 20)
        入荷方式1Cb.TabIndex = 2
        入荷方式1Cb.Text = "ケース直積み"
        ' 
        ' 入荷方法3トラック車種Cb
        ' 
        入荷方法3トラック車種Cb.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        入荷方法3トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法3トラック車種Cb.FormattingEnabled = True
        入荷方法3トラック車種Cb.Items.AddRange(New Object() {"指定しない", "２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        入荷方法3トラック車種Cb.Location = New System.Drawing.Point(120, 61)
        入荷方法3トラック車種Cb.Name = "入荷方法3トラック車種Cb"
        入荷方法3トラック車種Cb.Size = New System.Drawing.Size(103, 20)
        入荷方法3トラック車種Cb.TabIndex = 1
        入荷方法3トラック車種Cb.Text = "２T標準"
        ' 
        ' 入荷方法2トラック車種Cb
        ' 
        入荷方法2トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法2トラック車種Cb.FormattingEnabled = True
        入荷方法2トラック車種Cb.Items.AddRange(New Object() {"指定しない", "２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        入荷方法2トラック車種Cb.Location = New System.Drawing.Point(120, 40)
        入荷方法2トラック車種Cb.Name = "入荷方法2トラック車種Cb"
        入荷方法2トラック車種Cb.Size = New System.Drawing.Size(103, 20)
        入荷方法2トラック車種Cb.TabIndex = 1
        入荷方法2トラック車種Cb.Text = "４Tウイング"
        ' 
        ' 入荷方法1トラック車種Cb
        ' 
        入荷方法1トラック車種Cb.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        入荷方法1トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷方法1トラック車種Cb.FormattingEnabled = True
        入荷方法1トラック車種Cb.Items.AddRange(New Object() {"２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        入荷方法1トラック車種Cb.Location = New System.Drawing.Point(120, 17)
        入荷方法1トラック車種Cb.Name = "入荷方法1トラック車種Cb"
        入荷方法1トラック車種Cb.Size = New System.Drawing.Size(103, 20)
        入荷方法1トラック車種Cb.TabIndex = 1
        入荷方法1トラック車種Cb.Text = "10T スーパー"
        ' 
        ' Label115
        ' 
        Label115.AutoSize = True
        Label115.Location = New System.Drawing.Point(14, 65)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(64, 12)
        Label115.TabIndex = 0
        Label115.Text = "入荷方法3"
        ' 
        ' Label116
        ' 
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(14, 43)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(64, 12)
        Label116.TabIndex = 0
        Label116.Text = "入荷方法2"
        ' 
        ' Label117
        ' 
        Label117.AutoSize = True
        Label117.Location = New System.Drawing.Point(14, 21)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(64, 12)
        Label117.TabIndex = 0
        Label117.Text = "入荷方法1"
        ' 
        ' 入荷スペース計算開始BT
        ' 
        入荷スペース計算開始BT.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(192)), CInt(CByte(255)), CInt(CByte(192)))
        入荷スペース計算開始BT.Location = New System.Drawing.Point(527, 464)
        入荷スペース計算開始BT.Name = "入荷スペース計算開始BT"
        入荷スペース計算開始BT.Size = New System.Drawing.Size(271, 28)
        入荷スペース計算開始BT.TabIndex = 51
        入荷スペース計算開始BT.Text = "入荷スペース計算開始"
        入荷スペース計算開始BT.UseVisualStyleBackColor = False
        ' 
        ' Label89
        ' 
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label89.Location = New System.Drawing.Point(136, 437)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(22, 12)
        Label89.TabIndex = 56
        Label89.Text = "  %"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(GroupBox2)
        GroupBox1.Controls.Add(入荷量Dgv)
        GroupBox1.Controls.Add(Label126)
        GroupBox1.Location = New System.Drawing.Point(53, 27)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(404, 208)
        GroupBox1.TabIndex = 53
        GroupBox1.TabStop = False
        GroupBox1.Text = "全入荷数量/日"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(数量Rb)
        GroupBox2.Controls.Add(容積換算Rb)
        GroupBox2.Location = New System.Drawing.Point(27, 9)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(145, 29)
        GroupBox2.TabIndex = 69
        GroupBox2.TabStop = False
        ' 
        ' 数量Rb
        ' 
        数量Rb.AutoSize = True
        数量Rb.Location = New System.Drawing.Point(90, 11)
        数量Rb.Name = "数量Rb"
        数量Rb.Size = New System.Drawing.Size(49, 16)
        数量Rb.TabIndex = 70
        数量Rb.Text = "数量"
        数量Rb.UseVisualStyleBackColor = True
        ' 
        ' 容積換算Rb
        ' 
        容積換算Rb.AutoSize = True
        容積換算Rb.Checked = True
        容積換算Rb.Location = New System.Drawing.Point(0, 11)
        容積換算Rb.Name = "容積換算Rb"
        容積換算Rb.Size = New System.Drawing.Size(75, 16)
        容積換算Rb.TabIndex = 69
        容積換算Rb.TabStop = True
        容積換算Rb.Text = "容積換算"
        容積換算Rb.UseVisualStyleBackColor = True
        ' 
        ' 入荷量Dgv
        ' 
        入荷量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        入荷量Dgv.Location = New System.Drawing.Point(7, 40)
        入荷量Dgv.Name = "入荷量Dgv"
        入荷量Dgv.RowHeadersWidth = 62
        入荷量Dgv.RowTemplate.Height = 21
        入荷量Dgv.Size = New System.Drawing.Size(379, 146)
        入荷量Dgv.TabIndex = 18
        ' 
        ' ケース単位入荷物量比Tb
        ' 
        ケース単位入荷物量比Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(192)), CInt(CByte(255)))
        ケース単位入荷物量比Tb.BorderStyle = System.Windows.Forms.BorderStyle.None
        ケース単位入荷物量比Tb.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        ケース単位入荷物量比Tb.ForeColor = System.Drawing.Color.Black
        ケース単位入荷物量比Tb.Location = New System.Drawing.Point(307, 237)
        ケース単位入荷物量比Tb.Name = "ケース単位入荷物量比Tb"
        ケース単位入荷物量比Tb.ReadOnly = True
        ケース単位入荷物量比Tb.Size = New System.Drawing.Size(25, 12)
        ケース単位入荷物量比Tb.TabIndex = 46
        ケース単位入荷物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(255)), CInt(CByte(192)))
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label1.Location = New System.Drawing.Point(58, 238)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(336, 12)
        Label1.TabIndex = 45
        Label1.Text = "注：パレット入荷に適さない商品が入荷物量の        % あります"
        ' 
        ' 入荷スペースTc
        ' 
        入荷スペースTc.Controls.Add(入荷計算Tp)
        入荷スペースTc.Controls.Add(作業DgvTP)
        入荷スペースTc.Controls.Add(入荷スペース計算表紙Tp)
        入荷スペースTc.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        入荷スペースTc.Location = New System.Drawing.Point(4, 9)
        入荷スペースTc.Name = "入荷スペースTc"
        入荷スペースTc.SelectedIndex = 0
        入荷スペースTc.Size = New System.Drawing.Size(1479, 821)
        入荷スペースTc.TabIndex = 70
        ' 
        ' 入荷計算Tp
        ' 
        入荷計算Tp.Controls.Add(GroupBox3)
        入荷計算Tp.Controls.Add(Label17)
        入荷計算Tp.Controls.Add(荷降し時間設定Tc)
        入荷計算Tp.Controls.Add(GroupBox1)
        入荷計算Tp.Controls.Add(入荷ピーク時物量比Tb)
        入荷計算Tp.Controls.Add(ケース単位入荷物量比Tb)
        入荷計算Tp.Controls.Add(Label1)
        入荷計算Tp.Controls.Add(Label94)
        入荷計算Tp.Controls.Add(GroupBox33)
        入荷計算Tp.Controls.Add(GroupBox35)
        入荷計算Tp.Controls.Add(入荷面積倍率Tb)
        入荷計算Tp.Controls.Add(Label89)
        入荷計算Tp.Controls.Add(入荷スペース計算開始BT)
        入荷計算Tp.Controls.Add(Label90)
        入荷計算Tp.Controls.Add(入荷トラック及び機器の諸元Tbc)
        入荷計算Tp.Location = New System.Drawing.Point(4, 22)
        入荷計算Tp.Name = "入荷計算Tp"
        入荷計算Tp.Padding = New System.Windows.Forms.Padding(3)
        入荷計算Tp.Size = New System.Drawing.Size(1471, 795)
        入荷計算Tp.TabIndex = 0
        入荷計算Tp.Text = "入荷計算"
        入荷計算Tp.UseVisualStyleBackColor = True
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(58, 406)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(423, 12)
        Label17.TabIndex = 71
        Label17.Text = "注：「パレット積載｝選択時は、積載PL数＊PL実積載容積をトラック内容積とする"
        ' 
        ' 荷降し時間設定Tc
        ' 
        荷降し時間設定Tc.Controls.Add(荷降し時間設定_目隠しTp)
        荷降し時間設定Tc.Controls.Add(荷降し時間設定1Tp)
        荷降し時間設定Tc.Controls.Add(荷降し時間設定ExcelTp)
        荷降し時間設定Tc.Location = New System.Drawing.Point(527, 27)
        荷降し時間設定Tc.Multiline = True
        荷降し時間設定Tc.Name = "荷降し時間設定Tc"
        荷降し時間設定Tc.SelectedIndex = 0
        荷降し時間設定Tc.Size = New System.Drawing.Size(919, 414)
        荷降し時間設定Tc.TabIndex = 70
        ' 
        ' 荷降し時間設定_目隠しTp
        ' 
        荷降し時間設定_目隠しTp.Location = New System.Drawing.Point(4, 22)
        荷降し時間設定_目隠しTp.Name = "荷降し時間設定_目隠しTp"
        荷降し時間設定_目隠しTp.Size = New System.Drawing.Size(911, 388)
        荷降し時間設定_目隠しTp.TabIndex = 2
        荷降し時間設定_目隠しTp.Text = "目隠し"
        荷降し時間設定_目隠しTp.UseVisualStyleBackColor = True
        ' 
        ' 荷降し時間設定1Tp
        ' 
        荷降し時間設定1Tp.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(224)), CInt(CByte(224)), CInt(CByte(224)))
        荷降し時間設定1Tp.Controls.Add(Label5)
        荷降し時間設定1Tp.Controls.Add(テキスト集計Bt)
        荷降し時間設定1Tp.Controls.Add(荷降し時間ユーザ設定_修正保存Bt)
        荷降し時間設定1Tp.Controls.Add(Label9)
        荷降し時間設定1Tp.Controls.Add(積載方式Cb)
        荷降し時間設定1Tp.Controls.Add(ユーザ設定Rb)
        荷降し時間設定1Tp.Controls.Add(荷降し時間ユーザDgv)
        荷降し時間設定1Tp.Controls.Add(荷降し時間Tera設定Rb)
        荷降し時間設定1Tp.Controls.Add(Label4)
        荷降し時間設定1Tp.Controls.Add(Label7)
        荷降し時間設定1Tp.Controls.Add(車種選択Cb)
        荷降し時間設定1Tp.Controls.Add(PictureBox2)
        荷降し時間設定1Tp.Controls.Add(管理番号Tb)
        荷降し時間設定1Tp.Controls.Add(トラック着床Tb)
        荷降し時間設定1Tp.Controls.Add(荷降し計Tb)
        荷降し時間設定1Tp.Controls.Add(入荷事務Tb)
        荷降し時間設定1Tp.Controls.Add(トラック離床Tb)
        荷降し時間設定1Tp.Controls.Add(荷降し作業TB)
        荷降し時間設定1Tp.Controls.Add(検品事務Bt)
        荷降し時間設定1Tp.Location = New System.Drawing.Point(4, 22)
        荷降し時間設定1Tp.Name = "荷降し時間設定1Tp"
        荷降し時間設定1Tp.Padding = New System.Windows.Forms.Padding(3)
        荷降し時間設定1Tp.Size = New System.Drawing.Size(911, 388)
        荷降し時間設定1Tp.TabIndex = 0
        荷降し時間設定1Tp.Text = "荷降し時間設定"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label5.Location = New System.Drawing.Point(282, 32)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(126, 12)
        Label5.TabIndex = 85
        Label5.Text = "荷降し時間ユーザ設定"
        ' 
        ' テキスト集計Bt
        ' 
        テキスト集計Bt.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(192)), CInt(CByte(255)), CInt(CByte(192)))
        テキスト集計Bt.Location = New System.Drawing.Point(218, 311)
        テキスト集計Bt.Name = "テキスト集計Bt"
        テキスト集計Bt.Size = New System.Drawing.Size(44, 19)
        テキスト集計Bt.TabIndex = 84
        テキスト集計Bt.Text = "計"
        テキスト集計Bt.UseVisualStyleBackColor = False
        ' 
        ' 荷降し時間ユーザ設定_修正保存Bt
        ' 
        荷降し時間ユーザ設定_修正保存Bt.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(192)), CInt(CByte(255)), CInt(CByte(192)))
        荷降し時間ユーザ設定_修正保存Bt.Location = New System.Drawing.Point(26, 345)
        荷降し時間ユーザ設定_修正保存Bt.Name = "荷降し時間ユーザ設定_修正保存Bt"
        荷降し時間ユーザ設定_修正保存Bt.Size = New System.Drawing.Size(189, 23)
        荷降し時間ユーザ設定_修正保存Bt.TabIndex = 83
        荷降し時間ユーザ設定_修正保存Bt.Text = "荷降し時間設定 変更保存"
        荷降し時間ユーザ設定_修正保存Bt.UseVisualStyleBackColor = False
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(796, 32)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(51, 12)
        Label9.TabIndex = 82
        Label9.Text = "単位：分"
        ' 
        ' 積載方式Cb
        ' 
        積載方式Cb.FormattingEnabled = True
        積載方式Cb.Items.AddRange(New Object() {"パレット積載", "ケース直済み"})
        積載方式Cb.Location = New System.Drawing.Point(173, 22)
        積載方式Cb.Name = "積載方式Cb"
        積載方式Cb.Size = New System.Drawing.Size(93, 20)
        積載方式Cb.TabIndex = 81
        積載方式Cb.Text = "パレット積載"
        ' 
        ' ユーザ設定Rb
        ' 
        ユーザ設定Rb.AutoSize = True
        ユーザ設定Rb.Checked = True
        ユーザ設定Rb.Location = New System.Drawing.Point(532, 23)
        ユーザ設定Rb.Name = "ユーザ設定Rb"
        ユーザ設定Rb.Size = New System.Drawing.Size(82, 16)
        ユーザ設定Rb.TabIndex = 80
        ユーザ設定Rb.TabStop = True
        ユーザ設定Rb.Text = "ユーザ設定"
        ユーザ設定Rb.UseVisualStyleBackColor = True
        ' 
        ' 荷降し時間ユーザDgv
        ' 
        荷降し時間ユーザDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        荷降し時間ユーザDgv.Location = New System.Drawing.Point(275, 45)
        荷降し時間ユーザDgv.Name = "荷降し時間ユーザDgv"
        荷降し時間ユーザDgv.RowTemplate.Height = 21
        荷降し時間ユーザDgv.Size = New System.Drawing.Size(630, 262)
        荷降し時間ユーザDgv.TabIndex = 76
        ' 
        ' 荷降し時間Tera設定Rb
        ' 
        荷降し時間Tera設定Rb.AutoSize = True
        荷降し時間Tera設定Rb.Location = New System.Drawing.Point(422, 23)
        荷降し時間Tera設定Rb.Name = "荷降し時間Tera設定Rb"
        荷降し時間Tera設定Rb.Size = New System.Drawing.Size(110, 16)
        荷降し時間Tera設定Rb.TabIndex = 74
        荷降し時間Tera設定Rb.Text = "Tera設定に戻す"
        荷降し時間Tera設定Rb.UseVisualStyleBackColor = True
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(14, 26)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(57, 12)
        Label4.TabIndex = 69
        Label4.Text = "車種選択"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(128))
        Label7.Location = New System.Drawing.Point(221, 356)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(276, 12)
        Label7.TabIndex = 73
        Label7.Text = "ユーザー設定として保存されます、以後この値を使用"
        ' 
        ' 車種選択Cb
        ' 
        車種選択Cb.FormattingEnabled = True
        車種選択Cb.Items.AddRange(New Object() {"２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        車種選択Cb.Location = New System.Drawing.Point(69, 22)
        車種選択Cb.Name = "車種選択Cb"
        車種選択Cb.Size = New System.Drawing.Size(98, 20)
        車種選択Cb.TabIndex = 68
        車種選択Cb.Text = "４Tアルミトラック"
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        PictureBox2.Location = New System.Drawing.Point(26, 54)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(114, 282)
        PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 70
        PictureBox2.TabStop = False
        ' 
        ' 管理番号Tb
        ' 
        管理番号Tb.Location = New System.Drawing.Point(156, 67)
        管理番号Tb.Name = "管理番号Tb"
        管理番号Tb.ReadOnly = True
        管理番号Tb.Size = New System.Drawing.Size(59, 19)
        管理番号Tb.TabIndex = 71
        管理番号Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' トラック着床Tb
        ' 
        トラック着床Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        トラック着床Tb.Location = New System.Drawing.Point(156, 103)
        トラック着床Tb.Name = "トラック着床Tb"
        トラック着床Tb.Size = New System.Drawing.Size(59, 19)
        トラック着床Tb.TabIndex = 71
        トラック着床Tb.Text = "0"
        トラック着床Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 荷降し計Tb
        ' 
        荷降し計Tb.Location = New System.Drawing.Point(156, 312)
        荷降し計Tb.Name = "荷降し計Tb"
        荷降し計Tb.ReadOnly = True
        荷降し計Tb.Size = New System.Drawing.Size(59, 19)
        荷降し計Tb.TabIndex = 71
        荷降し計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 入荷事務Tb
        ' 
        入荷事務Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        入荷事務Tb.Location = New System.Drawing.Point(156, 143)
        入荷事務Tb.Name = "入荷事務Tb"
        入荷事務Tb.Size = New System.Drawing.Size(59, 19)
        入荷事務Tb.TabIndex = 71
        入荷事務Tb.Text = "0"
        入荷事務Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' トラック離床Tb
        ' 
        トラック離床Tb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        トラック離床Tb.Location = New System.Drawing.Point(156, 269)
        トラック離床Tb.Name = "トラック離床Tb"
        トラック離床Tb.Size = New System.Drawing.Size(59, 19)
        トラック離床Tb.TabIndex = 71
        トラック離床Tb.Text = "0"
        トラック離床Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 荷降し作業TB
        ' 
        荷降し作業TB.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        荷降し作業TB.Location = New System.Drawing.Point(156, 187)
        荷降し作業TB.Name = "荷降し作業TB"
        荷降し作業TB.Size = New System.Drawing.Size(59, 19)
        荷降し作業TB.TabIndex = 71
        荷降し作業TB.Text = "0"
        荷降し作業TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 検品事務Bt
        ' 
        検品事務Bt.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(224)), CInt(CByte(192)))
        検品事務Bt.Location = New System.Drawing.Point(156, 230)
        検品事務Bt.Name = "検品事務Bt"
        検品事務Bt.Size = New System.Drawing.Size(59, 19)
        検品事務Bt.TabIndex = 71
        検品事務Bt.Text = "0"
        検品事務Bt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' 
        ' 荷降し時間設定ExcelTp
        ' 
        荷降し時間設定ExcelTp.Controls.Add(荷降し時間Tera設定Dgv)
        荷降し時間設定ExcelTp.Controls.Add(修正可否L)
        荷降し時間設定ExcelTp.Location = New System.Drawing.Point(4, 22)
        荷降し時間設定ExcelTp.Name = "荷降し時間設定ExcelTp"
        荷降し時間設定ExcelTp.Padding = New System.Windows.Forms.Padding(3)
        荷降し時間設定ExcelTp.Size = New System.Drawing.Size(911, 388)
        荷降し時間設定ExcelTp.TabIndex = 1
        荷降し時間設定ExcelTp.Text = "Tera設定（参考）"
        荷降し時間設定ExcelTp.UseVisualStyleBackColor = True
        ' 
        ' 荷降し時間Tera設定Dgv
        ' 
        荷降し時間Tera設定Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        荷降し時間Tera設定Dgv.Location = New System.Drawing.Point(15, 18)
        荷降し時間Tera設定Dgv.Name = "荷降し時間Tera設定Dgv"
        荷降し時間Tera設定Dgv.ReadOnly = True
        荷降し時間Tera設定Dgv.RowTemplate.Height = 21
        荷降し時間Tera設定Dgv.Size = New System.Drawing.Size(890, 351)
        荷降し時間Tera設定Dgv.TabIndex = 79
        ' 
        ' 修正可否L
        ' 
        修正可否L.AutoSize = True
        修正可否L.Location = New System.Drawing.Point(87, 372)
        修正可否L.Name = "修正可否L"
        修正可否L.Size = New System.Drawing.Size(121, 12)
        修正可否L.TabIndex = 78
        修正可否L.Text = "Tera設定は修正不可"
        ' 
        ' 作業DgvTP
        ' 
        作業DgvTP.Controls.Add(Label3)
        作業DgvTP.Controls.Add(Label2)
        作業DgvTP.Controls.Add(バラ単位出荷分入荷物量Dgv)
        作業DgvTP.Controls.Add(ケース単位出荷分入荷物量Dgv)
        作業DgvTP.Location = New System.Drawing.Point(4, 22)
        作業DgvTP.Name = "作業DgvTP"
        作業DgvTP.Padding = New System.Windows.Forms.Padding(3)
        作業DgvTP.Size = New System.Drawing.Size(1471, 795)
        作業DgvTP.TabIndex = 1
        作業DgvTP.Text = "作業Dgv（Soft用）"
        作業DgvTP.UseVisualStyleBackColor = True
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(17, 13)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(176, 12)
        Label3.TabIndex = 1
        Label3.Text = "ケース単位出荷分入荷物量Dgv"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(551, 13)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(165, 12)
        Label2.TabIndex = 1
        Label2.Text = "バラ単位出荷分入荷物量Dgv"
        ' 
        ' バラ単位出荷分入荷物量Dgv
        ' 
        バラ単位出荷分入荷物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        バラ単位出荷分入荷物量Dgv.Location = New System.Drawing.Point(553, 28)
        バラ単位出荷分入荷物量Dgv.Name = "バラ単位出荷分入荷物量Dgv"
        バラ単位出荷分入荷物量Dgv.RowTemplate.Height = 21
        バラ単位出荷分入荷物量Dgv.Size = New System.Drawing.Size(490, 721)
        バラ単位出荷分入荷物量Dgv.TabIndex = 0
        ' 
        ' ケース単位出荷分入荷物量Dgv
        ' 
        ケース単位出荷分入荷物量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        ケース単位出荷分入荷物量Dgv.Location = New System.Drawing.Point(19, 28)
        ケース単位出荷分入荷物量Dgv.Name = "ケース単位出荷分入荷物量Dgv"
        ケース単位出荷分入荷物量Dgv.RowTemplate.Height = 21
        ケース単位出荷分入荷物量Dgv.Size = New System.Drawing.Size(490, 721)
        ケース単位出荷分入荷物量Dgv.TabIndex = 0
        ' 
        ' 入荷スペース計算表紙Tp
        ' 
        入荷スペース計算表紙Tp.Controls.Add(PictureBox1)
        入荷スペース計算表紙Tp.Location = New System.Drawing.Point(4, 22)
        入荷スペース計算表紙Tp.Name = "入荷スペース計算表紙Tp"
        入荷スペース計算表紙Tp.Size = New System.Drawing.Size(1471, 795)
        入荷スペース計算表紙Tp.TabIndex = 2
        入荷スペース計算表紙Tp.Text = "表紙"
        入荷スペース計算表紙Tp.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(0, 0)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(1471, 795)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' スペース計算1入荷_閉じるTb
        ' 
        スペース計算1入荷_閉じるTb.BackColor = System.Drawing.Color.FromArgb(CInt(CByte(192)), CInt(CByte(255)), CInt(CByte(192)))
        スペース計算1入荷_閉じるTb.Location = New System.Drawing.Point(88, 834)
        スペース計算1入荷_閉じるTb.Name = "スペース計算1入荷_閉じるTb"
        スペース計算1入荷_閉じるTb.Size = New System.Drawing.Size(263, 23)
        スペース計算1入荷_閉じるTb.TabIndex = 71
        スペース計算1入荷_閉じるTb.Text = "閉じる"
        スペース計算1入荷_閉じるTb.UseVisualStyleBackColor = False
        ' 
        ' 著作権L
        ' 
        著作権L.AutoSize = True
        著作権L.Location = New System.Drawing.Point(762, 837)
        著作権L.Name = "著作権L"
        著作権L.Size = New System.Drawing.Size(44, 12)
        著作権L.TabIndex = 72
        著作権L.Text = "Label18"
        ' 
        ' 有効期間L
        ' 
        有効期間L.AutoSize = True
        有効期間L.Location = New System.Drawing.Point(1135, 840)
        有効期間L.Name = "有効期間L"
        有効期間L.Size = New System.Drawing.Size(44, 12)
        有効期間L.TabIndex = 72
        有効期間L.Text = "Label18"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(入荷バース計Tb)
        GroupBox3.Controls.Add(Label268)
        GroupBox3.Controls.Add(Label93)
        GroupBox3.Controls.Add(入荷スペース面積Tb)
        GroupBox3.Controls.Add(Label269)
        GroupBox3.Location = New System.Drawing.Point(92, 459)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(347, 40)
        GroupBox3.TabIndex = 72
        GroupBox3.TabStop = False
        ' 
        ' T3_2入荷From
        ' 
        AutoScaleDimensions = New System.Drawing.SizeF(6F, 12F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1484, 861)
        Controls.Add(有効期間L)
        Controls.Add(著作権L)
        Controls.Add(スペース計算1入荷_閉じるTb)
        Controls.Add(入荷スペースTc)
        Name = "T3_2入荷From"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "スペース計算1入荷"
        入荷トラック及び機器の諸元Tbc.ResumeLayout(False)
        入荷計算結果TP.ResumeLayout(False)
        CType(入荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        入荷トラック仕様TP.ResumeLayout(False)
        CType(入荷トラック仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox33.ResumeLayout(False)
        GroupBox33.PerformLayout()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox35.ResumeLayout(False)
        GroupBox35.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(入荷量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        入荷スペースTc.ResumeLayout(False)
        入荷計算Tp.ResumeLayout(False)
        入荷計算Tp.PerformLayout()
        荷降し時間設定Tc.ResumeLayout(False)
        荷降し時間設定1Tp.ResumeLayout(False)
        荷降し時間設定1Tp.PerformLayout()
        CType(荷降し時間ユーザDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        荷降し時間設定ExcelTp.ResumeLayout(False)
        荷降し時間設定ExcelTp.PerformLayout()
        CType(荷降し時間Tera設定Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        作業DgvTP.ResumeLayout(False)
        作業DgvTP.PerformLayout()
        CType(バラ単位出荷分入荷物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ケース単位出荷分入荷物量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        入荷スペース計算表紙Tp.ResumeLayout(False)
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
