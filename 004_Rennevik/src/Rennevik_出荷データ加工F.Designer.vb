Partial Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rennevik_出荷データ加工F))
        Me.EIQデータ加工Tc = New System.Windows.Forms.TabControl()
        Me.データ加工_表紙 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.出荷データ読込出荷区分TP = New System.Windows.Forms.TabPage()
        Me.EIQデータ加工画面へBt = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.保存フォルダーTb = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.出荷データ_全出荷EIQ加工データ確認Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.出荷データ_全出荷集計2Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.全テーブル削除許可Cb = New System.Windows.Forms.CheckBox()
        Me.データ加工一括処理Bt = New System.Windows.Forms.Button()
        Me.進行状況1Tb = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ケース出荷バラ出荷区分Cb = New System.Windows.Forms.CheckBox()
        Me.仮集計済Cb = New System.Windows.Forms.CheckBox()
        Me.全テーブル削除Tb = New System.Windows.Forms.Button()
        Me.出荷データ読込Bt = New System.Windows.Forms.Button()
        Me.ケースバラ区分済Cb = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.仮集計 = New System.Windows.Forms.Button()
        Me.換算計算Bt = New System.Windows.Forms.Button()
        Me.換算計算済Cb = New System.Windows.Forms.CheckBox()
        Me.ケースバラ区分Bt = New System.Windows.Forms.Button()
        Me.全テーブル削除済Cb = New System.Windows.Forms.CheckBox()
        Me.出荷データ読込済Cb = New System.Windows.Forms.CheckBox()
        Me.EIQデータ加工Tp = New System.Windows.Forms.TabPage()
        Me.EIQ前提条件Tc = New System.Windows.Forms.TabControl()
        Me.EIQ分析条件設定Tp = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.加工データ確認Bt = New System.Windows.Forms.Button()
        Me.進行状況2Tb = New System.Windows.Forms.TextBox()
        Me.物件名Tb = New System.Windows.Forms.TextBox()
        Me.設定者Tb = New System.Windows.Forms.TextBox()
        Me.集計確認と分析日指定の説明Tb = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.分析条件設定Gb = New System.Windows.Forms.GroupBox()
        Me.バラ出荷ランクキーGb = New System.Windows.Forms.GroupBox()
        Me.EIQ_バラ出荷ケース数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷行数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷重量Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷容積Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷PL数Rb = New System.Windows.Forms.RadioButton()
        Me.ケース単位出荷ランクキーGb = New System.Windows.Forms.GroupBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.EIQ_ケース出荷ケース数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷重量Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷容積Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷PL数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷行数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.ランク比率Gb = New System.Windows.Forms.GroupBox()
        Me.EIQ_ランクTb合計Tb = New System.Windows.Forms.TextBox()
        Me.EIQ_DランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.EIQ_CランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.EIQ_A2ランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.EIQ_BランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.EIQ_A1ランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.tera推奨設定リセットBt = New System.Windows.Forms.Button()
        Me.EIQデータ加工Bt = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.T120_ケース出荷集計Dgv = New System.Windows.Forms.DataGridView()
        Me.順位ランクTp = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ケース単位出荷先順位Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ加工_ケース単位出荷先集計Dgv = New System.Windows.Forms.DataGridView()
        Me.ケース単位アイテム順位Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ加工_ケース単位アイテム集計Dgv = New System.Windows.Forms.DataGridView()
        Me.バラ単位出荷先順位Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ加工_バラ単位出荷先集計Dgv = New System.Windows.Forms.DataGridView()
        Me.バラ単位アイテム順位Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ加工_バラ単位アイテム集計Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.T120_バラ出荷集計Dgv = New System.Windows.Forms.DataGridView()
        Me.作業DgvTp = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.集計_仮集計Tc = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ケース出荷バラ出荷区分集計Tp = New System.Windows.Forms.TabPage()
        Me.ケースバラ出荷区分集計Tc = New System.Windows.Forms.TabControl()
        Me.データ加工_ケース出荷Tp = New System.Windows.Forms.TabPage()
        Me.ケース出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.データ加工_バラ出荷Tp = New System.Windows.Forms.TabPage()
        Me.バラ出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.作業Dgv1 = New System.Windows.Forms.TabPage()
        Me.作業テーブル名Tb = New System.Windows.Forms.TextBox()
        Me.作業Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷データの内容Tp = New System.Windows.Forms.TabPage()
        Me.全出荷データ集計_出荷作業区分Tc = New System.Windows.Forms.TabControl()
        Me.出荷データTp = New System.Windows.Forms.TabPage()
        Me.出荷データDgv = New System.Windows.Forms.DataGridView()
        Me.全出荷データ集計_ケース単位出荷Tp = New System.Windows.Forms.TabPage()
        Me.出荷データ_ケース単位出荷集計Dgv = New System.Windows.Forms.DataGridView()
        Me.全出荷データ集計_バラ単位出荷Tp = New System.Windows.Forms.TabPage()
        Me.出荷データ_バラ単位出荷集計Dgv = New System.Windows.Forms.DataGridView()
        Me.全出荷データ集計_ケースバラ混在出荷Tp = New System.Windows.Forms.TabPage()
        Me.出荷データ_ケースバラ単位出荷集計Dgv = New System.Windows.Forms.DataGridView()
        Me.加工データ確認Tp = New System.Windows.Forms.TabPage()
        Me.T200説明L = New System.Windows.Forms.Label()
        Me.EIQ加工データ表示開始Bt = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T200_EIQ加工データRb = New System.Windows.Forms.RadioButton()
        Me.T180_EIQランクRb = New System.Windows.Forms.RadioButton()
        Me.T110_区分換算Rb = New System.Windows.Forms.RadioButton()
        Me.T000_出荷データRb = New System.Windows.Forms.RadioButton()
        Me.加工データ説明Tb = New System.Windows.Forms.TextBox()
        Me.テーブル名1Tb = New System.Windows.Forms.TextBox()
        Me.EIQ加工データ確認Dgv = New System.Windows.Forms.DataGridView()
        Me.Rennevik_説明Tp = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Rennevikの役割Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.T200加工データ構造Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.出荷データってなにTp = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.出荷データ読込出荷区分Bt = New System.Windows.Forms.Button()
        Me.Tera計算1_出荷データ加工_操作説明Tb = New System.Windows.Forms.Button()
        Me.メニュ画面へBt = New System.Windows.Forms.Button()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.EIQデータ加工Tc.SuspendLayout()
        Me.データ加工_表紙.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷データ読込出荷区分TP.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.出荷データ_全出荷EIQ加工データ確認Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.出荷データ_全出荷集計2Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.EIQデータ加工Tp.SuspendLayout()
        Me.EIQ前提条件Tc.SuspendLayout()
        Me.EIQ分析条件設定Tp.SuspendLayout()
        Me.分析条件設定Gb.SuspendLayout()
        Me.バラ出荷ランクキーGb.SuspendLayout()
        Me.ケース単位出荷ランクキーGb.SuspendLayout()
        Me.ランク比率Gb.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.T120_ケース出荷集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.順位ランクTp.SuspendLayout()
        Me.ケース単位出荷先順位Tp.SuspendLayout()
        CType(Me.EIQデータ加工_ケース単位出荷先集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ケース単位アイテム順位Tp.SuspendLayout()
        CType(Me.EIQデータ加工_ケース単位アイテム集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.バラ単位出荷先順位Tp.SuspendLayout()
        CType(Me.EIQデータ加工_バラ単位出荷先集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.バラ単位アイテム順位Tp.SuspendLayout()
        CType(Me.EIQデータ加工_バラ単位アイテム集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.T120_バラ出荷集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業DgvTp.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.集計_仮集計Tc.SuspendLayout()
        Me.ケース出荷バラ出荷区分集計Tp.SuspendLayout()
        Me.ケースバラ出荷区分集計Tc.SuspendLayout()
        Me.データ加工_ケース出荷Tp.SuspendLayout()
        CType(Me.ケース出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.データ加工_バラ出荷Tp.SuspendLayout()
        CType(Me.バラ出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業Dgv1.SuspendLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷データの内容Tp.SuspendLayout()
        Me.全出荷データ集計_出荷作業区分Tc.SuspendLayout()
        Me.出荷データTp.SuspendLayout()
        CType(Me.出荷データDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.全出荷データ集計_ケース単位出荷Tp.SuspendLayout()
        CType(Me.出荷データ_ケース単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.全出荷データ集計_バラ単位出荷Tp.SuspendLayout()
        CType(Me.出荷データ_バラ単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.全出荷データ集計_ケースバラ混在出荷Tp.SuspendLayout()
        CType(Me.出荷データ_ケースバラ単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.加工データ確認Tp.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.EIQ加工データ確認Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Rennevik_説明Tp.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Rennevikの役割Tp.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T200加工データ構造Tp.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷データってなにTp.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EIQデータ加工Tc
        '
        Me.EIQデータ加工Tc.Controls.Add(Me.データ加工_表紙)
        Me.EIQデータ加工Tc.Controls.Add(Me.出荷データ読込出荷区分TP)
        Me.EIQデータ加工Tc.Controls.Add(Me.EIQデータ加工Tp)
        Me.EIQデータ加工Tc.Controls.Add(Me.加工データ確認Tp)
        Me.EIQデータ加工Tc.Controls.Add(Me.Rennevik_説明Tp)
        Me.EIQデータ加工Tc.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EIQデータ加工Tc.Location = New System.Drawing.Point(1, 2)
        Me.EIQデータ加工Tc.Name = "EIQデータ加工Tc"
        Me.EIQデータ加工Tc.SelectedIndex = 0
        Me.EIQデータ加工Tc.Size = New System.Drawing.Size(1481, 824)
        Me.EIQデータ加工Tc.TabIndex = 0
        '
        'データ加工_表紙
        '
        Me.データ加工_表紙.Controls.Add(Me.PictureBox1)
        Me.データ加工_表紙.Location = New System.Drawing.Point(4, 22)
        Me.データ加工_表紙.Name = "データ加工_表紙"
        Me.データ加工_表紙.Size = New System.Drawing.Size(1473, 798)
        Me.データ加工_表紙.TabIndex = 2
        Me.データ加工_表紙.Text = "データ加工_表紙"
        Me.データ加工_表紙.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1473, 798)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "クリックしてください、出荷データ読込・出荷区分へ移動します")
        '
        '出荷データ読込出荷区分TP
        '
        Me.出荷データ読込出荷区分TP.BackColor = System.Drawing.Color.LightGray
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.RichTextBox1)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.EIQデータ加工画面へBt)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.Label3)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.保存フォルダーTb)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.Label12)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.Label11)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.Label2)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.GroupBox3)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.GroupBox5)
        Me.出荷データ読込出荷区分TP.Controls.Add(Me.GroupBox2)
        Me.出荷データ読込出荷区分TP.Location = New System.Drawing.Point(4, 22)
        Me.出荷データ読込出荷区分TP.Name = "出荷データ読込出荷区分TP"
        Me.出荷データ読込出荷区分TP.Padding = New System.Windows.Forms.Padding(3)
        Me.出荷データ読込出荷区分TP.Size = New System.Drawing.Size(1473, 798)
        Me.出荷データ読込出荷区分TP.TabIndex = 0
        Me.出荷データ読込出荷区分TP.Text = "出荷データ読込・出荷区分"
        '
        'EIQデータ加工画面へBt
        '
        Me.EIQデータ加工画面へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.EIQデータ加工画面へBt, "EIQ分析を行うためのデータ加工処理に移動します")
        Me.EIQデータ加工画面へBt.Location = New System.Drawing.Point(23, 429)
        Me.EIQデータ加工画面へBt.Name = "EIQデータ加工画面へBt"
        Me.HelpProvider1.SetShowHelp(Me.EIQデータ加工画面へBt, True)
        Me.EIQデータ加工画面へBt.Size = New System.Drawing.Size(453, 29)
        Me.EIQデータ加工画面へBt.TabIndex = 117
        Me.EIQデータ加工画面へBt.Text = "EIQデータ加工へ"
        Me.ToolTip1.SetToolTip(Me.EIQデータ加工画面へBt, "EIQ分析を行うためのデータ加工処理に移動します")
        Me.EIQデータ加工画面へBt.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Location = New System.Drawing.Point(1149, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 12)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "＊＊仮集計は分析に使用しない  （ソフト内チェック用）"
        '
        '保存フォルダーTb
        '
        Me.保存フォルダーTb.Cursor = System.Windows.Forms.Cursors.Default
        Me.保存フォルダーTb.Location = New System.Drawing.Point(684, 10)
        Me.保存フォルダーTb.Name = "保存フォルダーTb"
        Me.保存フォルダーTb.ReadOnly = True
        Me.保存フォルダーTb.Size = New System.Drawing.Size(100, 19)
        Me.保存フォルダーTb.TabIndex = 119
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Location = New System.Drawing.Point(623, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(412, 12)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "注：「Tera計算.accdb」閲覧後は、Accessを必ず閉じてください（エラーになる）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Location = New System.Drawing.Point(623, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(336, 12)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "保存フォルダーの「Tera計算.accdb」のテーブルを公開してます。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Location = New System.Drawing.Point(604, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 12)
        Me.Label2.TabIndex = 118
        Me.Label2.Text = "保存フォルダー"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.出荷データ_全出荷EIQ加工データ確認Dgv)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox3.Location = New System.Drawing.Point(606, 107)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(834, 80)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "全出荷集計（仮集計）"
        '
        '出荷データ_全出荷EIQ加工データ確認Dgv
        '
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.Location = New System.Drawing.Point(3, 15)
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.Name = "出荷データ_全出荷EIQ加工データ確認Dgv"
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.RowHeadersWidth = 62
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.RowTemplate.Height = 21
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.Size = New System.Drawing.Size(828, 62)
        Me.出荷データ_全出荷EIQ加工データ確認Dgv.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.出荷データ_全出荷集計2Dgv)
        Me.GroupBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox5.Location = New System.Drawing.Point(606, 193)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(838, 206)
        Me.GroupBox5.TabIndex = 110
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "全出荷集計2 日別（仮集計）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(308, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = " （バラ単位出荷＋ケース単位出荷＋ケースバラ混在出荷）"
        '
        '出荷データ_全出荷集計2Dgv
        '
        Me.出荷データ_全出荷集計2Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_全出荷集計2Dgv.Location = New System.Drawing.Point(-1, 32)
        Me.出荷データ_全出荷集計2Dgv.Name = "出荷データ_全出荷集計2Dgv"
        Me.出荷データ_全出荷集計2Dgv.RowHeadersWidth = 62
        Me.出荷データ_全出荷集計2Dgv.RowTemplate.Height = 21
        Me.出荷データ_全出荷集計2Dgv.Size = New System.Drawing.Size(832, 167)
        Me.出荷データ_全出荷集計2Dgv.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.データ加工一括処理Bt)
        Me.GroupBox2.Controls.Add(Me.進行状況1Tb)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox2.Location = New System.Drawing.Point(23, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(471, 420)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "一括操作"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 293)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 12)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "DB（Access）の状態"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 12)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "出荷データ加工 1-6の処理をします"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(286, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 12)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Tera計算DBを初期化します"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.全テーブル削除許可Cb)
        Me.GroupBox4.Location = New System.Drawing.Point(282, 164)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(152, 30)
        Me.GroupBox4.TabIndex = 90
        Me.GroupBox4.TabStop = False
        '
        '全テーブル削除許可Cb
        '
        Me.全テーブル削除許可Cb.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.全テーブル削除許可Cb, "Tera計算の再計算を行うために、DB(Access)テーブルを全削除")
        Me.全テーブル削除許可Cb.Location = New System.Drawing.Point(6, 8)
        Me.全テーブル削除許可Cb.Name = "全テーブル削除許可Cb"
        Me.HelpProvider1.SetShowHelp(Me.全テーブル削除許可Cb, True)
        Me.全テーブル削除許可Cb.Size = New System.Drawing.Size(131, 16)
        Me.全テーブル削除許可Cb.TabIndex = 83
        Me.全テーブル削除許可Cb.Text = "全テーブル削除許可"
        Me.ToolTip1.SetToolTip(Me.全テーブル削除許可Cb, "Accessの全テーブルを削除してDB初期化します")
        Me.全テーブル削除許可Cb.UseVisualStyleBackColor = True
        '
        'データ加工一括処理Bt
        '
        Me.データ加工一括処理Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.データ加工一括処理Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HelpProvider1.SetHelpString(Me.データ加工一括処理Bt, "Tera計算のスタート(再スタート)ボタンです。再スタートは全テーブル削除後に行う")
        Me.データ加工一括処理Bt.Location = New System.Drawing.Point(7, 16)
        Me.データ加工一括処理Bt.Name = "データ加工一括処理Bt"
        Me.HelpProvider1.SetShowHelp(Me.データ加工一括処理Bt, True)
        Me.データ加工一括処理Bt.Size = New System.Drawing.Size(446, 29)
        Me.データ加工一括処理Bt.TabIndex = 0
        Me.データ加工一括処理Bt.Text = "出荷データ加工一括処理"
        Me.ToolTip1.SetToolTip(Me.データ加工一括処理Bt, "Tera計算のスタート(再スタート)ボタンです。再スタートは全テーブル削除後に行う")
        Me.データ加工一括処理Bt.UseVisualStyleBackColor = False
        '
        '進行状況1Tb
        '
        Me.進行状況1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.進行状況1Tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.進行状況1Tb.Location = New System.Drawing.Point(6, 308)
        Me.進行状況1Tb.Multiline = True
        Me.進行状況1Tb.Name = "進行状況1Tb"
        Me.進行状況1Tb.Size = New System.Drawing.Size(459, 77)
        Me.進行状況1Tb.TabIndex = 112
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.ケース出荷バラ出荷区分Cb)
        Me.GroupBox1.Controls.Add(Me.仮集計済Cb)
        Me.GroupBox1.Controls.Add(Me.全テーブル削除Tb)
        Me.GroupBox1.Controls.Add(Me.出荷データ読込Bt)
        Me.GroupBox1.Controls.Add(Me.ケースバラ区分済Cb)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.仮集計)
        Me.GroupBox1.Controls.Add(Me.換算計算Bt)
        Me.GroupBox1.Controls.Add(Me.換算計算済Cb)
        Me.GroupBox1.Controls.Add(Me.ケースバラ区分Bt)
        Me.GroupBox1.Controls.Add(Me.全テーブル削除済Cb)
        Me.GroupBox1.Controls.Add(Me.出荷データ読込済Cb)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 198)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "出荷データ加工 ステップ確認"
        '
        'ケース出荷バラ出荷区分Cb
        '
        Me.ケース出荷バラ出荷区分Cb.AutoSize = True
        Me.ケース出荷バラ出荷区分Cb.Location = New System.Drawing.Point(223, 174)
        Me.ケース出荷バラ出荷区分Cb.Name = "ケース出荷バラ出荷区分Cb"
        Me.ケース出荷バラ出荷区分Cb.Size = New System.Drawing.Size(15, 14)
        Me.ケース出荷バラ出荷区分Cb.TabIndex = 82
        Me.ケース出荷バラ出荷区分Cb.UseVisualStyleBackColor = True
        '
        '仮集計済Cb
        '
        Me.仮集計済Cb.AutoSize = True
        Me.仮集計済Cb.Location = New System.Drawing.Point(223, 144)
        Me.仮集計済Cb.Name = "仮集計済Cb"
        Me.仮集計済Cb.Size = New System.Drawing.Size(15, 14)
        Me.仮集計済Cb.TabIndex = 82
        Me.仮集計済Cb.UseVisualStyleBackColor = True
        '
        '全テーブル削除Tb
        '
        Me.全テーブル削除Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.全テーブル削除Tb.Location = New System.Drawing.Point(11, 23)
        Me.全テーブル削除Tb.Name = "全テーブル削除Tb"
        Me.全テーブル削除Tb.Size = New System.Drawing.Size(206, 23)
        Me.全テーブル削除Tb.TabIndex = 81
        Me.全テーブル削除Tb.Text = "1. 全Accessテーブル削除"
        Me.全テーブル削除Tb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.全テーブル削除Tb.UseVisualStyleBackColor = True
        '
        '出荷データ読込Bt
        '
        Me.出荷データ読込Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷データ読込Bt.Location = New System.Drawing.Point(11, 52)
        Me.出荷データ読込Bt.Name = "出荷データ読込Bt"
        Me.出荷データ読込Bt.Size = New System.Drawing.Size(206, 23)
        Me.出荷データ読込Bt.TabIndex = 81
        Me.出荷データ読込Bt.Text = "2 出荷データをAccessに読込"
        Me.出荷データ読込Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.出荷データ読込Bt.UseVisualStyleBackColor = True
        '
        'ケースバラ区分済Cb
        '
        Me.ケースバラ区分済Cb.AutoSize = True
        Me.ケースバラ区分済Cb.Location = New System.Drawing.Point(223, 115)
        Me.ケースバラ区分済Cb.Name = "ケースバラ区分済Cb"
        Me.ケースバラ区分済Cb.Size = New System.Drawing.Size(15, 14)
        Me.ケースバラ区分済Cb.TabIndex = 82
        Me.ケースバラ区分済Cb.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(11, 169)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(206, 23)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "6 ケース出荷・バラ出荷 区分"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        '仮集計
        '
        Me.仮集計.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仮集計.Location = New System.Drawing.Point(11, 139)
        Me.仮集計.Name = "仮集計"
        Me.仮集計.Size = New System.Drawing.Size(206, 23)
        Me.仮集計.TabIndex = 81
        Me.仮集計.Text = "5 仮集計する"
        Me.仮集計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.仮集計.UseVisualStyleBackColor = True
        '
        '換算計算Bt
        '
        Me.換算計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.換算計算Bt.Location = New System.Drawing.Point(11, 81)
        Me.換算計算Bt.Name = "換算計算Bt"
        Me.換算計算Bt.Size = New System.Drawing.Size(206, 23)
        Me.換算計算Bt.TabIndex = 81
        Me.換算計算Bt.Text = "3 バラ数から各換算を計算"
        Me.換算計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.換算計算Bt.UseVisualStyleBackColor = True
        '
        '換算計算済Cb
        '
        Me.換算計算済Cb.AutoSize = True
        Me.換算計算済Cb.Location = New System.Drawing.Point(223, 90)
        Me.換算計算済Cb.Name = "換算計算済Cb"
        Me.換算計算済Cb.Size = New System.Drawing.Size(15, 14)
        Me.換算計算済Cb.TabIndex = 82
        Me.換算計算済Cb.UseVisualStyleBackColor = True
        '
        'ケースバラ区分Bt
        '
        Me.ケースバラ区分Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケースバラ区分Bt.Location = New System.Drawing.Point(11, 110)
        Me.ケースバラ区分Bt.Name = "ケースバラ区分Bt"
        Me.ケースバラ区分Bt.Size = New System.Drawing.Size(206, 23)
        Me.ケースバラ区分Bt.TabIndex = 81
        Me.ケースバラ区分Bt.Text = "4 ケース出荷とバラ出荷を区分"
        Me.ケースバラ区分Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ケースバラ区分Bt.UseVisualStyleBackColor = True
        '
        '全テーブル削除済Cb
        '
        Me.全テーブル削除済Cb.AutoSize = True
        Me.全テーブル削除済Cb.Location = New System.Drawing.Point(223, 28)
        Me.全テーブル削除済Cb.Name = "全テーブル削除済Cb"
        Me.全テーブル削除済Cb.Size = New System.Drawing.Size(15, 14)
        Me.全テーブル削除済Cb.TabIndex = 82
        Me.全テーブル削除済Cb.UseVisualStyleBackColor = True
        '
        '出荷データ読込済Cb
        '
        Me.出荷データ読込済Cb.AutoSize = True
        Me.出荷データ読込済Cb.Location = New System.Drawing.Point(223, 57)
        Me.出荷データ読込済Cb.Name = "出荷データ読込済Cb"
        Me.出荷データ読込済Cb.Size = New System.Drawing.Size(15, 14)
        Me.出荷データ読込済Cb.TabIndex = 82
        Me.出荷データ読込済Cb.UseVisualStyleBackColor = True
        '
        'EIQデータ加工Tp
        '
        Me.EIQデータ加工Tp.Controls.Add(Me.EIQ前提条件Tc)
        Me.EIQデータ加工Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQデータ加工Tp.Name = "EIQデータ加工Tp"
        Me.EIQデータ加工Tp.Size = New System.Drawing.Size(1473, 798)
        Me.EIQデータ加工Tp.TabIndex = 5
        Me.EIQデータ加工Tp.Text = "EIQデータ加工"
        Me.EIQデータ加工Tp.UseVisualStyleBackColor = True
        '
        'EIQ前提条件Tc
        '
        Me.EIQ前提条件Tc.Controls.Add(Me.EIQ分析条件設定Tp)
        Me.EIQ前提条件Tc.Controls.Add(Me.作業DgvTp)
        Me.EIQ前提条件Tc.Location = New System.Drawing.Point(9, 6)
        Me.EIQ前提条件Tc.Name = "EIQ前提条件Tc"
        Me.EIQ前提条件Tc.SelectedIndex = 0
        Me.EIQ前提条件Tc.Size = New System.Drawing.Size(1454, 779)
        Me.EIQ前提条件Tc.TabIndex = 111
        '
        'EIQ分析条件設定Tp
        '
        Me.EIQ分析条件設定Tp.Controls.Add(Me.TextBox2)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.加工データ確認Bt)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.進行状況2Tb)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.物件名Tb)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.設定者Tb)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.集計確認と分析日指定の説明Tb)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.Label6)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.Label4)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.Label5)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.Label10)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.分析条件設定Gb)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.EIQデータ加工Bt)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.GroupBox6)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.順位ランクTp)
        Me.EIQ分析条件設定Tp.Controls.Add(Me.GroupBox7)
        Me.EIQ分析条件設定Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ分析条件設定Tp.Name = "EIQ分析条件設定Tp"
        Me.EIQ分析条件設定Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ分析条件設定Tp.Size = New System.Drawing.Size(1446, 753)
        Me.EIQ分析条件設定Tp.TabIndex = 1
        Me.EIQ分析条件設定Tp.Text = "EIQ分析条件設定"
        Me.EIQ分析条件設定Tp.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(659, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(753, 19)
        Me.TextBox2.TabIndex = 101
        '
        '加工データ確認Bt
        '
        Me.加工データ確認Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.加工データ確認Bt.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.加工データ確認Bt, "EIQデータ加工結果を確認する画面に移動します")
        Me.加工データ確認Bt.Location = New System.Drawing.Point(17, 416)
        Me.加工データ確認Bt.Name = "加工データ確認Bt"
        Me.HelpProvider1.SetShowHelp(Me.加工データ確認Bt, True)
        Me.加工データ確認Bt.Size = New System.Drawing.Size(405, 31)
        Me.加工データ確認Bt.TabIndex = 100
        Me.加工データ確認Bt.Text = "加工データ確認へ"
        Me.ToolTip1.SetToolTip(Me.加工データ確認Bt, "EIQデータ加工結果を確認する画面に移動します")
        Me.加工データ確認Bt.UseVisualStyleBackColor = False
        Me.加工データ確認Bt.UseWaitCursor = True
        '
        '進行状況2Tb
        '
        Me.進行状況2Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.進行状況2Tb.Location = New System.Drawing.Point(94, 362)
        Me.進行状況2Tb.Name = "進行状況2Tb"
        Me.進行状況2Tb.Size = New System.Drawing.Size(288, 19)
        Me.進行状況2Tb.TabIndex = 99
        Me.進行状況2Tb.UseWaitCursor = True
        '
        '物件名Tb
        '
        Me.物件名Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.物件名Tb.Location = New System.Drawing.Point(962, 18)
        Me.物件名Tb.Name = "物件名Tb"
        Me.物件名Tb.Size = New System.Drawing.Size(125, 19)
        Me.物件名Tb.TabIndex = 95
        Me.物件名Tb.Text = "AA"
        Me.物件名Tb.UseWaitCursor = True
        '
        '設定者Tb
        '
        Me.設定者Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.設定者Tb.Location = New System.Drawing.Point(741, 17)
        Me.設定者Tb.Name = "設定者Tb"
        Me.設定者Tb.Size = New System.Drawing.Size(125, 19)
        Me.設定者Tb.TabIndex = 96
        Me.設定者Tb.Text = "Vellerel"
        Me.設定者Tb.UseWaitCursor = True
        '
        '集計確認と分析日指定の説明Tb
        '
        Me.集計確認と分析日指定の説明Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.集計確認と分析日指定の説明Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.集計確認と分析日指定の説明Tb.Location = New System.Drawing.Point(17, 274)
        Me.集計確認と分析日指定の説明Tb.Name = "集計確認と分析日指定の説明Tb"
        Me.集計確認と分析日指定の説明Tb.ReadOnly = True
        Me.集計確認と分析日指定の説明Tb.Size = New System.Drawing.Size(24, 19)
        Me.集計確認と分析日指定の説明Tb.TabIndex = 92
        Me.集計確認と分析日指定の説明Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.集計確認と分析日指定の説明Tb.UseWaitCursor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label6.Location = New System.Drawing.Point(917, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 12)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "物件名"
        Me.Label6.UseWaitCursor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label4.Location = New System.Drawing.Point(694, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 12)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "作成者"
        Me.Label4.UseWaitCursor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label5.Location = New System.Drawing.Point(35, 365)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 12)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "進行状況"
        Me.Label5.UseWaitCursor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label10.Location = New System.Drawing.Point(41, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(224, 12)
        Me.Label10.TabIndex = 93
        Me.Label10.Text = "部は変更可能、集計結果を参照して設定"
        Me.Label10.UseWaitCursor = True
        '
        '分析条件設定Gb
        '
        Me.分析条件設定Gb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.分析条件設定Gb.Controls.Add(Me.バラ出荷ランクキーGb)
        Me.分析条件設定Gb.Controls.Add(Me.ケース単位出荷ランクキーGb)
        Me.分析条件設定Gb.Controls.Add(Me.ランク比率Gb)
        Me.分析条件設定Gb.Controls.Add(Me.tera推奨設定リセットBt)
        Me.分析条件設定Gb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.分析条件設定Gb.Location = New System.Drawing.Point(15, 15)
        Me.分析条件設定Gb.Name = "分析条件設定Gb"
        Me.分析条件設定Gb.Size = New System.Drawing.Size(489, 255)
        Me.分析条件設定Gb.TabIndex = 87
        Me.分析条件設定Gb.TabStop = False
        Me.分析条件設定Gb.Text = "分析条件設定"
        Me.分析条件設定Gb.UseWaitCursor = True
        '
        'バラ出荷ランクキーGb
        '
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷ケース数Rb)
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷行数Rb)
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷重量Rb)
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷バラ数Rb)
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷容積Rb)
        Me.バラ出荷ランクキーGb.Controls.Add(Me.EIQ_バラ出荷PL数Rb)
        Me.バラ出荷ランクキーGb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.バラ出荷ランクキーGb, "バラ出荷のランク比率に使用する項目(キー)を指定")
        Me.バラ出荷ランクキーGb.Location = New System.Drawing.Point(348, 24)
        Me.バラ出荷ランクキーGb.Name = "バラ出荷ランクキーGb"
        Me.HelpProvider1.SetShowHelp(Me.バラ出荷ランクキーGb, True)
        Me.バラ出荷ランクキーGb.Size = New System.Drawing.Size(115, 188)
        Me.バラ出荷ランクキーGb.TabIndex = 16
        Me.バラ出荷ランクキーGb.TabStop = False
        Me.バラ出荷ランクキーGb.Text = "バラ出荷ランクキー"
        Me.ToolTip1.SetToolTip(Me.バラ出荷ランクキーGb, "バラ出荷のランク分けに使用する項目(キー)を設定する")
        Me.バラ出荷ランクキーGb.UseWaitCursor = True
        '
        'EIQ_バラ出荷ケース数Rb
        '
        Me.EIQ_バラ出荷ケース数Rb.AutoSize = True
        Me.EIQ_バラ出荷ケース数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷ケース数Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷ケース数Rb.Location = New System.Drawing.Point(18, 81)
        Me.EIQ_バラ出荷ケース数Rb.Name = "EIQ_バラ出荷ケース数Rb"
        Me.EIQ_バラ出荷ケース数Rb.Size = New System.Drawing.Size(67, 16)
        Me.EIQ_バラ出荷ケース数Rb.TabIndex = 0
        Me.EIQ_バラ出荷ケース数Rb.Text = "ケース数"
        Me.EIQ_バラ出荷ケース数Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷ケース数Rb.UseWaitCursor = True
        '
        'EIQ_バラ出荷行数Rb
        '
        Me.EIQ_バラ出荷行数Rb.AutoSize = True
        Me.EIQ_バラ出荷行数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷行数Rb.Checked = True
        Me.EIQ_バラ出荷行数Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷行数Rb.Location = New System.Drawing.Point(18, 37)
        Me.EIQ_バラ出荷行数Rb.Name = "EIQ_バラ出荷行数Rb"
        Me.EIQ_バラ出荷行数Rb.Size = New System.Drawing.Size(49, 16)
        Me.EIQ_バラ出荷行数Rb.TabIndex = 0
        Me.EIQ_バラ出荷行数Rb.TabStop = True
        Me.EIQ_バラ出荷行数Rb.Text = "行数"
        Me.EIQ_バラ出荷行数Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷行数Rb.UseWaitCursor = True
        '
        'EIQ_バラ出荷重量Rb
        '
        Me.EIQ_バラ出荷重量Rb.AutoSize = True
        Me.EIQ_バラ出荷重量Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷重量Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷重量Rb.Location = New System.Drawing.Point(18, 147)
        Me.EIQ_バラ出荷重量Rb.Name = "EIQ_バラ出荷重量Rb"
        Me.EIQ_バラ出荷重量Rb.Size = New System.Drawing.Size(49, 16)
        Me.EIQ_バラ出荷重量Rb.TabIndex = 0
        Me.EIQ_バラ出荷重量Rb.Text = "重量"
        Me.EIQ_バラ出荷重量Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷重量Rb.UseWaitCursor = True
        '
        'EIQ_バラ出荷バラ数Rb
        '
        Me.EIQ_バラ出荷バラ数Rb.AutoSize = True
        Me.EIQ_バラ出荷バラ数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷バラ数Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷バラ数Rb.Location = New System.Drawing.Point(18, 59)
        Me.EIQ_バラ出荷バラ数Rb.Name = "EIQ_バラ出荷バラ数Rb"
        Me.EIQ_バラ出荷バラ数Rb.Size = New System.Drawing.Size(56, 16)
        Me.EIQ_バラ出荷バラ数Rb.TabIndex = 0
        Me.EIQ_バラ出荷バラ数Rb.Text = "バラ数"
        Me.EIQ_バラ出荷バラ数Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷バラ数Rb.UseWaitCursor = True
        '
        'EIQ_バラ出荷容積Rb
        '
        Me.EIQ_バラ出荷容積Rb.AutoSize = True
        Me.EIQ_バラ出荷容積Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷容積Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷容積Rb.Location = New System.Drawing.Point(18, 125)
        Me.EIQ_バラ出荷容積Rb.Name = "EIQ_バラ出荷容積Rb"
        Me.EIQ_バラ出荷容積Rb.Size = New System.Drawing.Size(62, 16)
        Me.EIQ_バラ出荷容積Rb.TabIndex = 0
        Me.EIQ_バラ出荷容積Rb.Text = "容積数"
        Me.EIQ_バラ出荷容積Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷容積Rb.UseWaitCursor = True
        '
        'EIQ_バラ出荷PL数Rb
        '
        Me.EIQ_バラ出荷PL数Rb.AutoSize = True
        Me.EIQ_バラ出荷PL数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_バラ出荷PL数Rb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ_バラ出荷PL数Rb.Location = New System.Drawing.Point(18, 103)
        Me.EIQ_バラ出荷PL数Rb.Name = "EIQ_バラ出荷PL数Rb"
        Me.EIQ_バラ出荷PL数Rb.Size = New System.Drawing.Size(51, 16)
        Me.EIQ_バラ出荷PL数Rb.TabIndex = 0
        Me.EIQ_バラ出荷PL数Rb.Text = "PL数"
        Me.EIQ_バラ出荷PL数Rb.UseVisualStyleBackColor = False
        Me.EIQ_バラ出荷PL数Rb.UseWaitCursor = True
        '
        'ケース単位出荷ランクキーGb
        '
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.WebBrowser1)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷ケース数Rb)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷重量Rb)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷容積Rb)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷PL数Rb)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷行数Rb)
        Me.ケース単位出荷ランクキーGb.Controls.Add(Me.EIQ_ケース出荷バラ数Rb)
        Me.ケース単位出荷ランクキーGb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.ケース単位出荷ランクキーGb, "ケース出荷のランク比率に使用する項目(キー)を指定")
        Me.ケース単位出荷ランクキーGb.Location = New System.Drawing.Point(195, 24)
        Me.ケース単位出荷ランクキーGb.Name = "ケース単位出荷ランクキーGb"
        Me.HelpProvider1.SetShowHelp(Me.ケース単位出荷ランクキーGb, True)
        Me.ケース単位出荷ランクキーGb.Size = New System.Drawing.Size(128, 188)
        Me.ケース単位出荷ランクキーGb.TabIndex = 15
        Me.ケース単位出荷ランクキーGb.TabStop = False
        Me.ケース単位出荷ランクキーGb.Text = "ケース出荷ランクキー"
        Me.ToolTip1.SetToolTip(Me.ケース単位出荷ランクキーGb, "ケース出荷のランク分けに使用する項目(キー)を設定する")
        Me.ケース単位出荷ランクキーGb.UseWaitCursor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(87, 15)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(250, 250)
        Me.WebBrowser1.TabIndex = 1
        '
        'EIQ_ケース出荷ケース数Rb
        '
        Me.EIQ_ケース出荷ケース数Rb.AutoSize = True
        Me.EIQ_ケース出荷ケース数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷ケース数Rb.Checked = True
        Me.EIQ_ケース出荷ケース数Rb.Location = New System.Drawing.Point(20, 78)
        Me.EIQ_ケース出荷ケース数Rb.Name = "EIQ_ケース出荷ケース数Rb"
        Me.EIQ_ケース出荷ケース数Rb.Size = New System.Drawing.Size(67, 16)
        Me.EIQ_ケース出荷ケース数Rb.TabIndex = 0
        Me.EIQ_ケース出荷ケース数Rb.TabStop = True
        Me.EIQ_ケース出荷ケース数Rb.Text = "ケース数"
        Me.EIQ_ケース出荷ケース数Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷ケース数Rb.UseWaitCursor = True
        '
        'EIQ_ケース出荷重量Rb
        '
        Me.EIQ_ケース出荷重量Rb.AutoSize = True
        Me.EIQ_ケース出荷重量Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷重量Rb.Location = New System.Drawing.Point(20, 144)
        Me.EIQ_ケース出荷重量Rb.Name = "EIQ_ケース出荷重量Rb"
        Me.EIQ_ケース出荷重量Rb.Size = New System.Drawing.Size(49, 16)
        Me.EIQ_ケース出荷重量Rb.TabIndex = 0
        Me.EIQ_ケース出荷重量Rb.Text = "重量"
        Me.EIQ_ケース出荷重量Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷重量Rb.UseWaitCursor = True
        '
        'EIQ_ケース出荷容積Rb
        '
        Me.EIQ_ケース出荷容積Rb.AutoSize = True
        Me.EIQ_ケース出荷容積Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷容積Rb.Location = New System.Drawing.Point(20, 122)
        Me.EIQ_ケース出荷容積Rb.Name = "EIQ_ケース出荷容積Rb"
        Me.EIQ_ケース出荷容積Rb.Size = New System.Drawing.Size(49, 16)
        Me.EIQ_ケース出荷容積Rb.TabIndex = 0
        Me.EIQ_ケース出荷容積Rb.Text = "容積"
        Me.EIQ_ケース出荷容積Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷容積Rb.UseWaitCursor = True
        '
        'EIQ_ケース出荷PL数Rb
        '
        Me.EIQ_ケース出荷PL数Rb.AutoSize = True
        Me.EIQ_ケース出荷PL数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷PL数Rb.Location = New System.Drawing.Point(20, 100)
        Me.EIQ_ケース出荷PL数Rb.Name = "EIQ_ケース出荷PL数Rb"
        Me.EIQ_ケース出荷PL数Rb.Size = New System.Drawing.Size(51, 16)
        Me.EIQ_ケース出荷PL数Rb.TabIndex = 0
        Me.EIQ_ケース出荷PL数Rb.Text = "PL数"
        Me.EIQ_ケース出荷PL数Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷PL数Rb.UseWaitCursor = True
        '
        'EIQ_ケース出荷行数Rb
        '
        Me.EIQ_ケース出荷行数Rb.AutoSize = True
        Me.EIQ_ケース出荷行数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷行数Rb.Location = New System.Drawing.Point(20, 34)
        Me.EIQ_ケース出荷行数Rb.Name = "EIQ_ケース出荷行数Rb"
        Me.EIQ_ケース出荷行数Rb.Size = New System.Drawing.Size(49, 16)
        Me.EIQ_ケース出荷行数Rb.TabIndex = 0
        Me.EIQ_ケース出荷行数Rb.Text = "行数"
        Me.EIQ_ケース出荷行数Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷行数Rb.UseWaitCursor = True
        '
        'EIQ_ケース出荷バラ数Rb
        '
        Me.EIQ_ケース出荷バラ数Rb.AutoSize = True
        Me.EIQ_ケース出荷バラ数Rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_ケース出荷バラ数Rb.Location = New System.Drawing.Point(20, 56)
        Me.EIQ_ケース出荷バラ数Rb.Name = "EIQ_ケース出荷バラ数Rb"
        Me.EIQ_ケース出荷バラ数Rb.Size = New System.Drawing.Size(56, 16)
        Me.EIQ_ケース出荷バラ数Rb.TabIndex = 0
        Me.EIQ_ケース出荷バラ数Rb.Text = "バラ数"
        Me.EIQ_ケース出荷バラ数Rb.UseVisualStyleBackColor = False
        Me.EIQ_ケース出荷バラ数Rb.UseWaitCursor = True
        '
        'ランク比率Gb
        '
        Me.ランク比率Gb.Controls.Add(Me.EIQ_ランクTb合計Tb)
        Me.ランク比率Gb.Controls.Add(Me.EIQ_DランクTb)
        Me.ランク比率Gb.Controls.Add(Me.TextBox8)
        Me.ランク比率Gb.Controls.Add(Me.TextBox9)
        Me.ランク比率Gb.Controls.Add(Me.EIQ_CランクTb)
        Me.ランク比率Gb.Controls.Add(Me.TextBox12)
        Me.ランク比率Gb.Controls.Add(Me.EIQ_A2ランクTb)
        Me.ランク比率Gb.Controls.Add(Me.TextBox14)
        Me.ランク比率Gb.Controls.Add(Me.EIQ_BランクTb)
        Me.ランク比率Gb.Controls.Add(Me.TextBox16)
        Me.ランク比率Gb.Controls.Add(Me.EIQ_A1ランクTb)
        Me.ランク比率Gb.Controls.Add(Me.TextBox18)
        Me.ランク比率Gb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.ランク比率Gb, "キーとなった物量をグループ化する比率を設定")
        Me.ランク比率Gb.Location = New System.Drawing.Point(16, 24)
        Me.ランク比率Gb.Name = "ランク比率Gb"
        Me.HelpProvider1.SetShowHelp(Me.ランク比率Gb, True)
        Me.ランク比率Gb.Size = New System.Drawing.Size(153, 188)
        Me.ランク比率Gb.TabIndex = 14
        Me.ランク比率Gb.TabStop = False
        Me.ランク比率Gb.Text = "ランク比率(単位：％)"
        Me.ToolTip1.SetToolTip(Me.ランク比率Gb, "ランク５区分の比率を設定")
        Me.ランク比率Gb.UseWaitCursor = True
        '
        'EIQ_ランクTb合計Tb
        '
        Me.EIQ_ランクTb合計Tb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EIQ_ランクTb合計Tb.Location = New System.Drawing.Point(75, 159)
        Me.EIQ_ランクTb合計Tb.Name = "EIQ_ランクTb合計Tb"
        Me.EIQ_ランクTb合計Tb.ReadOnly = True
        Me.EIQ_ランクTb合計Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_ランクTb合計Tb.TabIndex = 0
        Me.EIQ_ランクTb合計Tb.Text = "100"
        Me.EIQ_ランクTb合計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_ランクTb合計Tb.UseWaitCursor = True
        '
        'EIQ_DランクTb
        '
        Me.EIQ_DランクTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_DランクTb.Location = New System.Drawing.Point(75, 134)
        Me.EIQ_DランクTb.Name = "EIQ_DランクTb"
        Me.EIQ_DランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_DランクTb.TabIndex = 0
        Me.EIQ_DランクTb.Text = "5"
        Me.EIQ_DランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_DランクTb.UseWaitCursor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(11, 159)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(58, 19)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.Text = "合計"
        Me.TextBox8.UseWaitCursor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(11, 134)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(58, 19)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = "D ランク"
        Me.TextBox9.UseWaitCursor = True
        '
        'EIQ_CランクTb
        '
        Me.EIQ_CランクTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_CランクTb.Location = New System.Drawing.Point(75, 109)
        Me.EIQ_CランクTb.Name = "EIQ_CランクTb"
        Me.EIQ_CランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_CランクTb.TabIndex = 0
        Me.EIQ_CランクTb.Text = "10"
        Me.EIQ_CランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_CランクTb.UseWaitCursor = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(11, 109)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(58, 19)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Text = "C ランク"
        Me.TextBox12.UseWaitCursor = True
        '
        'EIQ_A2ランクTb
        '
        Me.EIQ_A2ランクTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_A2ランクTb.Location = New System.Drawing.Point(75, 59)
        Me.EIQ_A2ランクTb.Name = "EIQ_A2ランクTb"
        Me.EIQ_A2ランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_A2ランクTb.TabIndex = 0
        Me.EIQ_A2ランクTb.Text = "20"
        Me.EIQ_A2ランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_A2ランクTb.UseWaitCursor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(11, 59)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(58, 19)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.Text = "A2ランク"
        Me.TextBox14.UseWaitCursor = True
        '
        'EIQ_BランクTb
        '
        Me.EIQ_BランクTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_BランクTb.Location = New System.Drawing.Point(75, 84)
        Me.EIQ_BランクTb.Name = "EIQ_BランクTb"
        Me.EIQ_BランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_BランクTb.TabIndex = 0
        Me.EIQ_BランクTb.Text = "15"
        Me.EIQ_BランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_BランクTb.UseWaitCursor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(11, 84)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(58, 19)
        Me.TextBox16.TabIndex = 0
        Me.TextBox16.Text = "B ランク"
        Me.TextBox16.UseWaitCursor = True
        '
        'EIQ_A1ランクTb
        '
        Me.EIQ_A1ランクTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ_A1ランクTb.Location = New System.Drawing.Point(75, 34)
        Me.EIQ_A1ランクTb.Name = "EIQ_A1ランクTb"
        Me.EIQ_A1ランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_A1ランクTb.TabIndex = 0
        Me.EIQ_A1ランクTb.Text = "50"
        Me.EIQ_A1ランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ_A1ランクTb.UseWaitCursor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(11, 34)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(58, 19)
        Me.TextBox18.TabIndex = 0
        Me.TextBox18.Text = "A１ランク"
        Me.TextBox18.UseWaitCursor = True
        '
        'tera推奨設定リセットBt
        '
        Me.tera推奨設定リセットBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tera推奨設定リセットBt.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.tera推奨設定リセットBt, "ランク比率及びケース出荷・バラ出荷のキーを初期値(Tera設定)に戻す")
        Me.tera推奨設定リセットBt.Location = New System.Drawing.Point(6, 218)
        Me.tera推奨設定リセットBt.Name = "tera推奨設定リセットBt"
        Me.HelpProvider1.SetShowHelp(Me.tera推奨設定リセットBt, True)
        Me.tera推奨設定リセットBt.Size = New System.Drawing.Size(381, 31)
        Me.tera推奨設定リセットBt.TabIndex = 1
        Me.tera推奨設定リセットBt.Text = "Tera設定に戻す"
        Me.ToolTip1.SetToolTip(Me.tera推奨設定リセットBt, "ソフトが指定した規定値(Tera設定)に戻す")
        Me.tera推奨設定リセットBt.UseVisualStyleBackColor = False
        Me.tera推奨設定リセットBt.UseWaitCursor = True
        '
        'EIQデータ加工Bt
        '
        Me.EIQデータ加工Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQデータ加工Bt.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.EIQデータ加工Bt, "EIQデータ加工（再設定）を開始、分析条件を変更したときに使用")
        Me.EIQデータ加工Bt.Location = New System.Drawing.Point(15, 318)
        Me.EIQデータ加工Bt.Name = "EIQデータ加工Bt"
        Me.HelpProvider1.SetShowHelp(Me.EIQデータ加工Bt, True)
        Me.EIQデータ加工Bt.Size = New System.Drawing.Size(405, 31)
        Me.EIQデータ加工Bt.TabIndex = 91
        Me.EIQデータ加工Bt.Text = "EIQデータ加工（再設定）"
        Me.ToolTip1.SetToolTip(Me.EIQデータ加工Bt, "EIQデータ加工（再設定）を開始、分析条件を変更したときに使用")
        Me.EIQデータ加工Bt.UseVisualStyleBackColor = False
        Me.EIQデータ加工Bt.UseWaitCursor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.T120_ケース出荷集計Dgv)
        Me.GroupBox6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.GroupBox6.Location = New System.Drawing.Point(659, 93)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(756, 177)
        Me.GroupBox6.TabIndex = 90
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "T120_ケース出荷集計"
        Me.ToolTip1.SetToolTip(Me.GroupBox6, "ケース出荷ランクキーを決めるための参考とする表")
        Me.GroupBox6.UseWaitCursor = True
        '
        'T120_ケース出荷集計Dgv
        '
        Me.T120_ケース出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T120_ケース出荷集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T120_ケース出荷集計Dgv.Location = New System.Drawing.Point(3, 15)
        Me.T120_ケース出荷集計Dgv.Name = "T120_ケース出荷集計Dgv"
        Me.T120_ケース出荷集計Dgv.RowHeadersWidth = 62
        Me.T120_ケース出荷集計Dgv.RowTemplate.Height = 21
        Me.T120_ケース出荷集計Dgv.Size = New System.Drawing.Size(750, 159)
        Me.T120_ケース出荷集計Dgv.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.T120_ケース出荷集計Dgv, "ケース出荷ランクキーを決めるための参考とする表")
        Me.T120_ケース出荷集計Dgv.UseWaitCursor = True
        '
        '順位ランクTp
        '
        Me.順位ランクTp.Controls.Add(Me.TabPage2)
        Me.順位ランクTp.Controls.Add(Me.ケース単位出荷先順位Tp)
        Me.順位ランクTp.Controls.Add(Me.ケース単位アイテム順位Tp)
        Me.順位ランクTp.Controls.Add(Me.バラ単位出荷先順位Tp)
        Me.順位ランクTp.Controls.Add(Me.バラ単位アイテム順位Tp)
        Me.順位ランクTp.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.順位ランクTp.Location = New System.Drawing.Point(15, 527)
        Me.順位ランクTp.Name = "順位ランクTp"
        Me.順位ランクTp.SelectedIndex = 0
        Me.順位ランクTp.Size = New System.Drawing.Size(1417, 220)
        Me.順位ランクTp.TabIndex = 89
        Me.順位ランクTp.UseWaitCursor = True
        '
        'TabPage2
        '
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1409, 194)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "目隠し"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.UseWaitCursor = True
        '
        'ケース単位出荷先順位Tp
        '
        Me.ケース単位出荷先順位Tp.BackColor = System.Drawing.Color.LightGray
        Me.ケース単位出荷先順位Tp.Controls.Add(Me.EIQデータ加工_ケース単位出荷先集計Dgv)
        Me.ケース単位出荷先順位Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース単位出荷先順位Tp.Name = "ケース単位出荷先順位Tp"
        Me.ケース単位出荷先順位Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.ケース単位出荷先順位Tp.Size = New System.Drawing.Size(1409, 194)
        Me.ケース単位出荷先順位Tp.TabIndex = 1
        Me.ケース単位出荷先順位Tp.Text = "ケース単位 出荷先順位"
        Me.ケース単位出荷先順位Tp.UseWaitCursor = True
        '
        'EIQデータ加工_ケース単位出荷先集計Dgv
        '
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.Location = New System.Drawing.Point(3, 3)
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.Name = "EIQデータ加工_ケース単位出荷先集計Dgv"
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.RowHeadersWidth = 62
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.RowTemplate.Height = 21
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.Size = New System.Drawing.Size(1403, 188)
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.TabIndex = 0
        Me.EIQデータ加工_ケース単位出荷先集計Dgv.UseWaitCursor = True
        '
        'ケース単位アイテム順位Tp
        '
        Me.ケース単位アイテム順位Tp.BackColor = System.Drawing.Color.LightGray
        Me.ケース単位アイテム順位Tp.Controls.Add(Me.EIQデータ加工_ケース単位アイテム集計Dgv)
        Me.ケース単位アイテム順位Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース単位アイテム順位Tp.Name = "ケース単位アイテム順位Tp"
        Me.ケース単位アイテム順位Tp.Size = New System.Drawing.Size(1409, 194)
        Me.ケース単位アイテム順位Tp.TabIndex = 2
        Me.ケース単位アイテム順位Tp.Text = "ケース単位 アイテム順位"
        Me.ケース単位アイテム順位Tp.UseWaitCursor = True
        '
        'EIQデータ加工_ケース単位アイテム集計Dgv
        '
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.Location = New System.Drawing.Point(0, 0)
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.Name = "EIQデータ加工_ケース単位アイテム集計Dgv"
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.RowHeadersWidth = 62
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.RowTemplate.Height = 21
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.Size = New System.Drawing.Size(1409, 194)
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.TabIndex = 0
        Me.EIQデータ加工_ケース単位アイテム集計Dgv.UseWaitCursor = True
        '
        'バラ単位出荷先順位Tp
        '
        Me.バラ単位出荷先順位Tp.BackColor = System.Drawing.Color.LightGray
        Me.バラ単位出荷先順位Tp.Controls.Add(Me.EIQデータ加工_バラ単位出荷先集計Dgv)
        Me.バラ単位出荷先順位Tp.Location = New System.Drawing.Point(4, 22)
        Me.バラ単位出荷先順位Tp.Name = "バラ単位出荷先順位Tp"
        Me.バラ単位出荷先順位Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.バラ単位出荷先順位Tp.Size = New System.Drawing.Size(1409, 194)
        Me.バラ単位出荷先順位Tp.TabIndex = 0
        Me.バラ単位出荷先順位Tp.Text = "バラ単位 出荷先順位"
        Me.バラ単位出荷先順位Tp.UseWaitCursor = True
        '
        'EIQデータ加工_バラ単位出荷先集計Dgv
        '
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.Location = New System.Drawing.Point(3, 3)
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.Name = "EIQデータ加工_バラ単位出荷先集計Dgv"
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.RowHeadersWidth = 62
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.RowTemplate.Height = 21
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.Size = New System.Drawing.Size(1403, 188)
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.TabIndex = 1
        Me.EIQデータ加工_バラ単位出荷先集計Dgv.UseWaitCursor = True
        '
        'バラ単位アイテム順位Tp
        '
        Me.バラ単位アイテム順位Tp.BackColor = System.Drawing.Color.LightGray
        Me.バラ単位アイテム順位Tp.Controls.Add(Me.EIQデータ加工_バラ単位アイテム集計Dgv)
        Me.バラ単位アイテム順位Tp.Location = New System.Drawing.Point(4, 22)
        Me.バラ単位アイテム順位Tp.Name = "バラ単位アイテム順位Tp"
        Me.バラ単位アイテム順位Tp.Size = New System.Drawing.Size(1409, 194)
        Me.バラ単位アイテム順位Tp.TabIndex = 3
        Me.バラ単位アイテム順位Tp.Text = "バラ単位 アイテム順位"
        Me.バラ単位アイテム順位Tp.UseWaitCursor = True
        '
        'EIQデータ加工_バラ単位アイテム集計Dgv
        '
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.Location = New System.Drawing.Point(0, 0)
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.Name = "EIQデータ加工_バラ単位アイテム集計Dgv"
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.RowHeadersWidth = 62
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.RowTemplate.Height = 21
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.Size = New System.Drawing.Size(1409, 194)
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.TabIndex = 0
        Me.EIQデータ加工_バラ単位アイテム集計Dgv.UseWaitCursor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.T120_バラ出荷集計Dgv)
        Me.GroupBox7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.GroupBox7.Location = New System.Drawing.Point(659, 286)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(759, 178)
        Me.GroupBox7.TabIndex = 88
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "T120_バラ出荷集計"
        Me.ToolTip1.SetToolTip(Me.GroupBox7, "バラ出荷ランクキーを決めるための参考とする表")
        Me.GroupBox7.UseWaitCursor = True
        '
        'T120_バラ出荷集計Dgv
        '
        Me.T120_バラ出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T120_バラ出荷集計Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T120_バラ出荷集計Dgv.Location = New System.Drawing.Point(3, 15)
        Me.T120_バラ出荷集計Dgv.Name = "T120_バラ出荷集計Dgv"
        Me.T120_バラ出荷集計Dgv.RowHeadersWidth = 62
        Me.T120_バラ出荷集計Dgv.RowTemplate.Height = 21
        Me.T120_バラ出荷集計Dgv.Size = New System.Drawing.Size(753, 160)
        Me.T120_バラ出荷集計Dgv.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.T120_バラ出荷集計Dgv, "バラ出荷ランクキーを決めるための参考とする表")
        Me.T120_バラ出荷集計Dgv.UseWaitCursor = True
        '
        '作業DgvTp
        '
        Me.作業DgvTp.Controls.Add(Me.DataGridView6)
        Me.作業DgvTp.Controls.Add(Me.TextBox1)
        Me.作業DgvTp.Controls.Add(Me.集計_仮集計Tc)
        Me.作業DgvTp.Location = New System.Drawing.Point(4, 22)
        Me.作業DgvTp.Name = "作業DgvTp"
        Me.作業DgvTp.Padding = New System.Windows.Forms.Padding(3)
        Me.作業DgvTp.Size = New System.Drawing.Size(1446, 753)
        Me.作業DgvTp.TabIndex = 0
        Me.作業DgvTp.Text = "作業Dgv"
        Me.作業DgvTp.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.DataGridView6.Location = New System.Drawing.Point(109, 39)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersWidth = 62
        Me.DataGridView6.RowTemplate.Height = 21
        Me.DataGridView6.Size = New System.Drawing.Size(729, 336)
        Me.DataGridView6.TabIndex = 109
        Me.DataGridView6.UseWaitCursor = True
        '
        'TextBox1
        '
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.TextBox1.Location = New System.Drawing.Point(109, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(166, 19)
        Me.TextBox1.TabIndex = 110
        Me.TextBox1.Text = "作業テーブル名"
        Me.TextBox1.UseWaitCursor = True
        '
        '集計_仮集計Tc
        '
        Me.集計_仮集計Tc.Controls.Add(Me.TabPage1)
        Me.集計_仮集計Tc.Controls.Add(Me.ケース出荷バラ出荷区分集計Tp)
        Me.集計_仮集計Tc.Controls.Add(Me.出荷データの内容Tp)
        Me.集計_仮集計Tc.Cursor = System.Windows.Forms.Cursors.Default
        Me.集計_仮集計Tc.Location = New System.Drawing.Point(7, 427)
        Me.集計_仮集計Tc.Name = "集計_仮集計Tc"
        Me.集計_仮集計Tc.SelectedIndex = 0
        Me.集計_仮集計Tc.Size = New System.Drawing.Size(1438, 296)
        Me.集計_仮集計Tc.TabIndex = 108
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1430, 270)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "目隠し"
        Me.ToolTip1.SetToolTip(Me.TabPage1, "目隠しにしてます、タグページのタグをクリックしてタグページ移動")
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ケース出荷バラ出荷区分集計Tp
        '
        Me.ケース出荷バラ出荷区分集計Tp.BackColor = System.Drawing.Color.LightGray
        Me.ケース出荷バラ出荷区分集計Tp.Controls.Add(Me.ケースバラ出荷区分集計Tc)
        Me.ケース出荷バラ出荷区分集計Tp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース出荷バラ出荷区分集計Tp.ForeColor = System.Drawing.Color.Blue
        Me.ケース出荷バラ出荷区分集計Tp.Location = New System.Drawing.Point(4, 22)
        Me.ケース出荷バラ出荷区分集計Tp.Name = "ケース出荷バラ出荷区分集計Tp"
        Me.ケース出荷バラ出荷区分集計Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.ケース出荷バラ出荷区分集計Tp.Size = New System.Drawing.Size(1430, 270)
        Me.ケース出荷バラ出荷区分集計Tp.TabIndex = 1
        Me.ケース出荷バラ出荷区分集計Tp.Text = "ケース出荷・バラ出荷 区分集計"
        '
        'ケースバラ出荷区分集計Tc
        '
        Me.ケースバラ出荷区分集計Tc.Controls.Add(Me.データ加工_ケース出荷Tp)
        Me.ケースバラ出荷区分集計Tc.Controls.Add(Me.データ加工_バラ出荷Tp)
        Me.ケースバラ出荷区分集計Tc.Controls.Add(Me.作業Dgv1)
        Me.ケースバラ出荷区分集計Tc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ケースバラ出荷区分集計Tc.Location = New System.Drawing.Point(3, 1)
        Me.ケースバラ出荷区分集計Tc.Name = "ケースバラ出荷区分集計Tc"
        Me.ケースバラ出荷区分集計Tc.SelectedIndex = 0
        Me.ケースバラ出荷区分集計Tc.Size = New System.Drawing.Size(1421, 257)
        Me.ケースバラ出荷区分集計Tc.TabIndex = 3
        '
        'データ加工_ケース出荷Tp
        '
        Me.データ加工_ケース出荷Tp.BackColor = System.Drawing.Color.LightGray
        Me.データ加工_ケース出荷Tp.Controls.Add(Me.ケース出荷Dgv)
        Me.データ加工_ケース出荷Tp.Location = New System.Drawing.Point(4, 22)
        Me.データ加工_ケース出荷Tp.Name = "データ加工_ケース出荷Tp"
        Me.データ加工_ケース出荷Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.データ加工_ケース出荷Tp.Size = New System.Drawing.Size(1413, 231)
        Me.データ加工_ケース出荷Tp.TabIndex = 1
        Me.データ加工_ケース出荷Tp.Text = "ケース出荷"
        '
        'ケース出荷Dgv
        '
        Me.ケース出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ケース出荷Dgv.Location = New System.Drawing.Point(18, 17)
        Me.ケース出荷Dgv.Name = "ケース出荷Dgv"
        Me.ケース出荷Dgv.RowHeadersWidth = 62
        Me.ケース出荷Dgv.RowTemplate.Height = 21
        Me.ケース出荷Dgv.Size = New System.Drawing.Size(908, 199)
        Me.ケース出荷Dgv.TabIndex = 0
        '
        'データ加工_バラ出荷Tp
        '
        Me.データ加工_バラ出荷Tp.BackColor = System.Drawing.Color.LightGray
        Me.データ加工_バラ出荷Tp.Controls.Add(Me.バラ出荷Dgv)
        Me.データ加工_バラ出荷Tp.Location = New System.Drawing.Point(4, 22)
        Me.データ加工_バラ出荷Tp.Name = "データ加工_バラ出荷Tp"
        Me.データ加工_バラ出荷Tp.Size = New System.Drawing.Size(1413, 231)
        Me.データ加工_バラ出荷Tp.TabIndex = 2
        Me.データ加工_バラ出荷Tp.Text = "バラ出荷"
        '
        'バラ出荷Dgv
        '
        Me.バラ出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.バラ出荷Dgv.Location = New System.Drawing.Point(20, 21)
        Me.バラ出荷Dgv.Name = "バラ出荷Dgv"
        Me.バラ出荷Dgv.RowHeadersWidth = 62
        Me.バラ出荷Dgv.RowTemplate.Height = 21
        Me.バラ出荷Dgv.Size = New System.Drawing.Size(909, 185)
        Me.バラ出荷Dgv.TabIndex = 0
        '
        '作業Dgv1
        '
        Me.作業Dgv1.Controls.Add(Me.作業テーブル名Tb)
        Me.作業Dgv1.Controls.Add(Me.作業Dgv)
        Me.作業Dgv1.Location = New System.Drawing.Point(4, 22)
        Me.作業Dgv1.Name = "作業Dgv1"
        Me.作業Dgv1.Padding = New System.Windows.Forms.Padding(3)
        Me.作業Dgv1.Size = New System.Drawing.Size(1413, 231)
        Me.作業Dgv1.TabIndex = 0
        Me.作業Dgv1.Text = "作業Dgv(softが使用)"
        Me.作業Dgv1.UseVisualStyleBackColor = True
        '
        '作業テーブル名Tb
        '
        Me.作業テーブル名Tb.Location = New System.Drawing.Point(6, 10)
        Me.作業テーブル名Tb.Name = "作業テーブル名Tb"
        Me.作業テーブル名Tb.Size = New System.Drawing.Size(202, 19)
        Me.作業テーブル名Tb.TabIndex = 3
        '
        '作業Dgv
        '
        Me.作業Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv.Location = New System.Drawing.Point(6, 33)
        Me.作業Dgv.Name = "作業Dgv"
        Me.作業Dgv.RowHeadersWidth = 62
        Me.作業Dgv.RowTemplate.Height = 21
        Me.作業Dgv.Size = New System.Drawing.Size(1093, 181)
        Me.作業Dgv.TabIndex = 2
        '
        '出荷データの内容Tp
        '
        Me.出荷データの内容Tp.BackColor = System.Drawing.Color.LightGray
        Me.出荷データの内容Tp.Controls.Add(Me.全出荷データ集計_出荷作業区分Tc)
        Me.出荷データの内容Tp.Location = New System.Drawing.Point(4, 22)
        Me.出荷データの内容Tp.Name = "出荷データの内容Tp"
        Me.出荷データの内容Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.出荷データの内容Tp.Size = New System.Drawing.Size(1430, 270)
        Me.出荷データの内容Tp.TabIndex = 0
        Me.出荷データの内容Tp.Text = "出荷データ集計 （仮集計 参考）"
        '
        '全出荷データ集計_出荷作業区分Tc
        '
        Me.全出荷データ集計_出荷作業区分Tc.Controls.Add(Me.出荷データTp)
        Me.全出荷データ集計_出荷作業区分Tc.Controls.Add(Me.全出荷データ集計_ケース単位出荷Tp)
        Me.全出荷データ集計_出荷作業区分Tc.Controls.Add(Me.全出荷データ集計_バラ単位出荷Tp)
        Me.全出荷データ集計_出荷作業区分Tc.Controls.Add(Me.全出荷データ集計_ケースバラ混在出荷Tp)
        Me.全出荷データ集計_出荷作業区分Tc.Location = New System.Drawing.Point(8, 6)
        Me.全出荷データ集計_出荷作業区分Tc.Name = "全出荷データ集計_出荷作業区分Tc"
        Me.全出荷データ集計_出荷作業区分Tc.SelectedIndex = 0
        Me.全出荷データ集計_出荷作業区分Tc.Size = New System.Drawing.Size(1390, 258)
        Me.全出荷データ集計_出荷作業区分Tc.TabIndex = 98
        '
        '出荷データTp
        '
        Me.出荷データTp.BackColor = System.Drawing.Color.LightGray
        Me.出荷データTp.Controls.Add(Me.出荷データDgv)
        Me.出荷データTp.Location = New System.Drawing.Point(4, 22)
        Me.出荷データTp.Name = "出荷データTp"
        Me.出荷データTp.Size = New System.Drawing.Size(1382, 232)
        Me.出荷データTp.TabIndex = 3
        Me.出荷データTp.Text = "出荷データ"
        '
        '出荷データDgv
        '
        Me.出荷データDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データDgv.Location = New System.Drawing.Point(13, 11)
        Me.出荷データDgv.Name = "出荷データDgv"
        Me.出荷データDgv.RowHeadersWidth = 62
        Me.出荷データDgv.RowTemplate.Height = 21
        Me.出荷データDgv.Size = New System.Drawing.Size(1326, 206)
        Me.出荷データDgv.TabIndex = 0
        '
        '全出荷データ集計_ケース単位出荷Tp
        '
        Me.全出荷データ集計_ケース単位出荷Tp.BackColor = System.Drawing.Color.LightGray
        Me.全出荷データ集計_ケース単位出荷Tp.Controls.Add(Me.出荷データ_ケース単位出荷集計Dgv)
        Me.全出荷データ集計_ケース単位出荷Tp.Location = New System.Drawing.Point(4, 22)
        Me.全出荷データ集計_ケース単位出荷Tp.Name = "全出荷データ集計_ケース単位出荷Tp"
        Me.全出荷データ集計_ケース単位出荷Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.全出荷データ集計_ケース単位出荷Tp.Size = New System.Drawing.Size(1382, 232)
        Me.全出荷データ集計_ケース単位出荷Tp.TabIndex = 1
        Me.全出荷データ集計_ケース単位出荷Tp.Text = "ケース単位出荷（仮集計）"
        '
        '出荷データ_ケース単位出荷集計Dgv
        '
        Me.出荷データ_ケース単位出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_ケース単位出荷集計Dgv.Location = New System.Drawing.Point(7, 8)
        Me.出荷データ_ケース単位出荷集計Dgv.Name = "出荷データ_ケース単位出荷集計Dgv"
        Me.出荷データ_ケース単位出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_ケース単位出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_ケース単位出荷集計Dgv.Size = New System.Drawing.Size(927, 209)
        Me.出荷データ_ケース単位出荷集計Dgv.TabIndex = 0
        '
        '全出荷データ集計_バラ単位出荷Tp
        '
        Me.全出荷データ集計_バラ単位出荷Tp.BackColor = System.Drawing.Color.LightGray
        Me.全出荷データ集計_バラ単位出荷Tp.Controls.Add(Me.出荷データ_バラ単位出荷集計Dgv)
        Me.全出荷データ集計_バラ単位出荷Tp.Location = New System.Drawing.Point(4, 22)
        Me.全出荷データ集計_バラ単位出荷Tp.Name = "全出荷データ集計_バラ単位出荷Tp"
        Me.全出荷データ集計_バラ単位出荷Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.全出荷データ集計_バラ単位出荷Tp.Size = New System.Drawing.Size(1382, 232)
        Me.全出荷データ集計_バラ単位出荷Tp.TabIndex = 0
        Me.全出荷データ集計_バラ単位出荷Tp.Text = "バラ単位出荷（仮集計）"
        '
        '出荷データ_バラ単位出荷集計Dgv
        '
        Me.出荷データ_バラ単位出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_バラ単位出荷集計Dgv.Location = New System.Drawing.Point(8, 7)
        Me.出荷データ_バラ単位出荷集計Dgv.Name = "出荷データ_バラ単位出荷集計Dgv"
        Me.出荷データ_バラ単位出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_バラ単位出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_バラ単位出荷集計Dgv.Size = New System.Drawing.Size(926, 216)
        Me.出荷データ_バラ単位出荷集計Dgv.TabIndex = 1
        '
        '全出荷データ集計_ケースバラ混在出荷Tp
        '
        Me.全出荷データ集計_ケースバラ混在出荷Tp.BackColor = System.Drawing.Color.LightGray
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Controls.Add(Me.出荷データ_ケースバラ単位出荷集計Dgv)
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Location = New System.Drawing.Point(4, 22)
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Name = "全出荷データ集計_ケースバラ混在出荷Tp"
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Size = New System.Drawing.Size(1382, 232)
        Me.全出荷データ集計_ケースバラ混在出荷Tp.TabIndex = 2
        Me.全出荷データ集計_ケースバラ混在出荷Tp.Text = "ケースバラ混在出荷（仮集計）"
        '
        '出荷データ_ケースバラ単位出荷集計Dgv
        '
        Me.出荷データ_ケースバラ単位出荷集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷データ_ケースバラ単位出荷集計Dgv.Location = New System.Drawing.Point(10, 11)
        Me.出荷データ_ケースバラ単位出荷集計Dgv.Name = "出荷データ_ケースバラ単位出荷集計Dgv"
        Me.出荷データ_ケースバラ単位出荷集計Dgv.RowHeadersWidth = 62
        Me.出荷データ_ケースバラ単位出荷集計Dgv.RowTemplate.Height = 21
        Me.出荷データ_ケースバラ単位出荷集計Dgv.Size = New System.Drawing.Size(924, 215)
        Me.出荷データ_ケースバラ単位出荷集計Dgv.TabIndex = 1
        '
        '加工データ確認Tp
        '
        Me.加工データ確認Tp.Controls.Add(Me.T200説明L)
        Me.加工データ確認Tp.Controls.Add(Me.EIQ加工データ表示開始Bt)
        Me.加工データ確認Tp.Controls.Add(Me.GroupBox8)
        Me.加工データ確認Tp.Controls.Add(Me.加工データ説明Tb)
        Me.加工データ確認Tp.Controls.Add(Me.テーブル名1Tb)
        Me.加工データ確認Tp.Controls.Add(Me.EIQ加工データ確認Dgv)
        Me.加工データ確認Tp.Location = New System.Drawing.Point(4, 22)
        Me.加工データ確認Tp.Name = "加工データ確認Tp"
        Me.加工データ確認Tp.Size = New System.Drawing.Size(1473, 798)
        Me.加工データ確認Tp.TabIndex = 4
        Me.加工データ確認Tp.Text = "加工データ確認"
        Me.加工データ確認Tp.UseVisualStyleBackColor = True
        '
        'T200説明L
        '
        Me.T200説明L.AutoSize = True
        Me.T200説明L.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.T200説明L.Location = New System.Drawing.Point(795, 769)
        Me.T200説明L.Name = "T200説明L"
        Me.T200説明L.Size = New System.Drawing.Size(60, 12)
        Me.T200説明L.TabIndex = 18
        Me.T200説明L.Text = "T200説明"
        Me.T200説明L.UseWaitCursor = True
        '
        'EIQ加工データ表示開始Bt
        '
        Me.EIQ加工データ表示開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ加工データ表示開始Bt.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.EIQ加工データ表示開始Bt, "ラジオボタンで指定された処理を開始する")
        Me.EIQ加工データ表示開始Bt.Location = New System.Drawing.Point(934, 28)
        Me.EIQ加工データ表示開始Bt.Name = "EIQ加工データ表示開始Bt"
        Me.HelpProvider1.SetShowHelp(Me.EIQ加工データ表示開始Bt, True)
        Me.EIQ加工データ表示開始Bt.Size = New System.Drawing.Size(506, 23)
        Me.EIQ加工データ表示開始Bt.TabIndex = 17
        Me.EIQ加工データ表示開始Bt.Text = "開始"
        Me.EIQ加工データ表示開始Bt.UseVisualStyleBackColor = False
        Me.EIQ加工データ表示開始Bt.UseWaitCursor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.T200_EIQ加工データRb)
        Me.GroupBox8.Controls.Add(Me.T180_EIQランクRb)
        Me.GroupBox8.Controls.Add(Me.T110_区分換算Rb)
        Me.GroupBox8.Controls.Add(Me.T000_出荷データRb)
        Me.GroupBox8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.GroupBox8.Location = New System.Drawing.Point(241, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(535, 55)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.UseWaitCursor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(40, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 12)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "上記ラジオボタンで閲覧したいデータを指定する"
        Me.Label13.UseWaitCursor = True
        '
        'T200_EIQ加工データRb
        '
        Me.T200_EIQ加工データRb.AutoSize = True
        Me.T200_EIQ加工データRb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpProvider1.SetHelpString(Me.T200_EIQ加工データRb, "出荷データと区分換算データ及びEIQランク分けデータを統合した「T200」を閲覧。レコード単位に加工されている点に注視")
        Me.T200_EIQ加工データRb.Location = New System.Drawing.Point(394, 9)
        Me.T200_EIQ加工データRb.Name = "T200_EIQ加工データRb"
        Me.HelpProvider1.SetShowHelp(Me.T200_EIQ加工データRb, True)
        Me.T200_EIQ加工データRb.Size = New System.Drawing.Size(135, 16)
        Me.T200_EIQ加工データRb.TabIndex = 3
        Me.T200_EIQ加工データRb.Text = "T200_EIQ加工データ"
        Me.ToolTip1.SetToolTip(Me.T200_EIQ加工データRb, "左記３データを統合したデータです。Tera計算1で使用します")
        Me.T200_EIQ加工データRb.UseVisualStyleBackColor = False
        Me.T200_EIQ加工データRb.UseWaitCursor = True
        '
        'T180_EIQランクRb
        '
        Me.T180_EIQランクRb.AutoSize = True
        Me.T180_EIQランクRb.BackColor = System.Drawing.Color.GreenYellow
        Me.HelpProvider1.SetHelpString(Me.T180_EIQランクRb, "EIQランク分けされたデータを閲覧")
        Me.T180_EIQランクRb.Location = New System.Drawing.Point(274, 9)
        Me.T180_EIQランクRb.Name = "T180_EIQランクRb"
        Me.HelpProvider1.SetShowHelp(Me.T180_EIQランクRb, True)
        Me.T180_EIQランクRb.Size = New System.Drawing.Size(106, 16)
        Me.T180_EIQランクRb.TabIndex = 2
        Me.T180_EIQランクRb.Text = "T180_EIQランク"
        Me.ToolTip1.SetToolTip(Me.T180_EIQランクRb, "「EIQデータ加工」で作成したデータです")
        Me.T180_EIQランクRb.UseVisualStyleBackColor = False
        Me.T180_EIQランクRb.UseWaitCursor = True
        '
        'T110_区分換算Rb
        '
        Me.T110_区分換算Rb.AutoSize = True
        Me.T110_区分換算Rb.BackColor = System.Drawing.Color.LightCyan
        Me.HelpProvider1.SetHelpString(Me.T110_区分換算Rb, "ケース出荷・バラ出荷の区分及び各単位に変換されデータを閲覧")
        Me.T110_区分換算Rb.Location = New System.Drawing.Point(151, 9)
        Me.T110_区分換算Rb.Name = "T110_区分換算Rb"
        Me.HelpProvider1.SetShowHelp(Me.T110_区分換算Rb, True)
        Me.T110_区分換算Rb.Size = New System.Drawing.Size(109, 16)
        Me.T110_区分換算Rb.TabIndex = 1
        Me.T110_区分換算Rb.Text = "T110_区分換算"
        Me.ToolTip1.SetToolTip(Me.T110_区分換算Rb, "「出荷データ読込・出荷区分」で作成したデータです")
        Me.T110_区分換算Rb.UseVisualStyleBackColor = False
        Me.T110_区分換算Rb.UseWaitCursor = True
        '
        'T000_出荷データRb
        '
        Me.T000_出荷データRb.AutoSize = True
        Me.T000_出荷データRb.BackColor = System.Drawing.Color.Pink
        Me.T000_出荷データRb.Checked = True
        Me.HelpProvider1.SetHelpString(Me.T000_出荷データRb, "DBに読み込んだ出荷データを閲覧")
        Me.T000_出荷データRb.Location = New System.Drawing.Point(19, 9)
        Me.T000_出荷データRb.Name = "T000_出荷データRb"
        Me.HelpProvider1.SetShowHelp(Me.T000_出荷データRb, True)
        Me.T000_出荷データRb.Size = New System.Drawing.Size(114, 16)
        Me.T000_出荷データRb.TabIndex = 0
        Me.T000_出荷データRb.TabStop = True
        Me.T000_出荷データRb.Text = "T000_出荷データ"
        Me.ToolTip1.SetToolTip(Me.T000_出荷データRb, "DBに取り込んだ出荷データです")
        Me.T000_出荷データRb.UseVisualStyleBackColor = False
        Me.T000_出荷データRb.UseWaitCursor = True
        '
        '加工データ説明Tb
        '
        Me.加工データ説明Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.加工データ説明Tb.Location = New System.Drawing.Point(934, 63)
        Me.加工データ説明Tb.Name = "加工データ説明Tb"
        Me.加工データ説明Tb.ReadOnly = True
        Me.加工データ説明Tb.Size = New System.Drawing.Size(506, 19)
        Me.加工データ説明Tb.TabIndex = 14
        Me.加工データ説明Tb.UseWaitCursor = True
        '
        'テーブル名1Tb
        '
        Me.テーブル名1Tb.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.テーブル名1Tb.Location = New System.Drawing.Point(32, 60)
        Me.テーブル名1Tb.Name = "テーブル名1Tb"
        Me.テーブル名1Tb.ReadOnly = True
        Me.テーブル名1Tb.Size = New System.Drawing.Size(183, 19)
        Me.テーブル名1Tb.TabIndex = 15
        Me.テーブル名1Tb.Text = "テーブル名"
        Me.ToolTip1.SetToolTip(Me.テーブル名1Tb, "DBに保存されているテーブル名です")
        Me.テーブル名1Tb.UseWaitCursor = True
        '
        'EIQ加工データ確認Dgv
        '
        Me.EIQ加工データ確認Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQ加工データ確認Dgv.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.EIQ加工データ確認Dgv.Location = New System.Drawing.Point(32, 85)
        Me.EIQ加工データ確認Dgv.Name = "EIQ加工データ確認Dgv"
        Me.EIQ加工データ確認Dgv.RowHeadersWidth = 62
        Me.EIQ加工データ確認Dgv.RowTemplate.Height = 21
        Me.EIQ加工データ確認Dgv.Size = New System.Drawing.Size(1408, 681)
        Me.EIQ加工データ確認Dgv.TabIndex = 13
        Me.EIQ加工データ確認Dgv.UseWaitCursor = True
        '
        'Rennevik_説明Tp
        '
        Me.Rennevik_説明Tp.Controls.Add(Me.TabControl1)
        Me.Rennevik_説明Tp.Location = New System.Drawing.Point(4, 22)
        Me.Rennevik_説明Tp.Name = "Rennevik_説明Tp"
        Me.Rennevik_説明Tp.Size = New System.Drawing.Size(1473, 798)
        Me.Rennevik_説明Tp.TabIndex = 3
        Me.Rennevik_説明Tp.Text = "Rennevik_説明"
        Me.Rennevik_説明Tp.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Rennevikの役割Tp)
        Me.TabControl1.Controls.Add(Me.T200加工データ構造Tp)
        Me.TabControl1.Controls.Add(Me.出荷データってなにTp)
        Me.TabControl1.Location = New System.Drawing.Point(7, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1460, 777)
        Me.TabControl1.TabIndex = 1
        '
        'Rennevikの役割Tp
        '
        Me.Rennevikの役割Tp.Controls.Add(Me.PictureBox2)
        Me.Rennevikの役割Tp.Location = New System.Drawing.Point(4, 22)
        Me.Rennevikの役割Tp.Name = "Rennevikの役割Tp"
        Me.Rennevikの役割Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.Rennevikの役割Tp.Size = New System.Drawing.Size(1452, 751)
        Me.Rennevikの役割Tp.TabIndex = 0
        Me.Rennevikの役割Tp.Text = "Rennevikの役割"
        Me.Rennevikの役割Tp.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(31, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1403, 737)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'T200加工データ構造Tp
        '
        Me.T200加工データ構造Tp.Controls.Add(Me.PictureBox4)
        Me.T200加工データ構造Tp.Location = New System.Drawing.Point(4, 22)
        Me.T200加工データ構造Tp.Name = "T200加工データ構造Tp"
        Me.T200加工データ構造Tp.Size = New System.Drawing.Size(1452, 751)
        Me.T200加工データ構造Tp.TabIndex = 2
        Me.T200加工データ構造Tp.Text = "「T200」 加工データ構造"
        Me.T200加工データ構造Tp.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1452, 751)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        '出荷データってなにTp
        '
        Me.出荷データってなにTp.Controls.Add(Me.PictureBox3)
        Me.出荷データってなにTp.Location = New System.Drawing.Point(4, 22)
        Me.出荷データってなにTp.Name = "出荷データってなにTp"
        Me.出荷データってなにTp.Padding = New System.Windows.Forms.Padding(3)
        Me.出荷データってなにTp.Size = New System.Drawing.Size(1452, 751)
        Me.出荷データってなにTp.TabIndex = 1
        Me.出荷データってなにTp.Text = "「 出荷データ 」ってなに？"
        Me.出荷データってなにTp.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(33, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1401, 720)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        '出荷データ読込出荷区分Bt
        '
        Me.出荷データ読込出荷区分Bt.BackColor = System.Drawing.Color.YellowGreen
        Me.出荷データ読込出荷区分Bt.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.HelpProvider1.SetHelpString(Me.出荷データ読込出荷区分Bt, "データ読込・出荷区分へ、Tera計算を初めからやり直すときに仕様")
        Me.出荷データ読込出荷区分Bt.Location = New System.Drawing.Point(731, 832)
        Me.出荷データ読込出荷区分Bt.Name = "出荷データ読込出荷区分Bt"
        Me.HelpProvider1.SetShowHelp(Me.出荷データ読込出荷区分Bt, True)
        Me.出荷データ読込出荷区分Bt.Size = New System.Drawing.Size(200, 23)
        Me.出荷データ読込出荷区分Bt.TabIndex = 85
        Me.出荷データ読込出荷区分Bt.Text = "データ読込・出荷区分へ"
        Me.ToolTip1.SetToolTip(Me.出荷データ読込出荷区分Bt, "データ読込・出荷区分へ、Tera計算を初めからやり直すときに仕様")
        Me.出荷データ読込出荷区分Bt.UseVisualStyleBackColor = False
        Me.出荷データ読込出荷区分Bt.UseWaitCursor = True
        '
        'Tera計算1_出荷データ加工_操作説明Tb
        '
        Me.Tera計算1_出荷データ加工_操作説明Tb.BackColor = System.Drawing.Color.YellowGreen
        Me.Tera計算1_出荷データ加工_操作説明Tb.Location = New System.Drawing.Point(448, 832)
        Me.Tera計算1_出荷データ加工_操作説明Tb.Name = "Tera計算1_出荷データ加工_操作説明Tb"
        Me.Tera計算1_出荷データ加工_操作説明Tb.Size = New System.Drawing.Size(226, 23)
        Me.Tera計算1_出荷データ加工_操作説明Tb.TabIndex = 115
        Me.Tera計算1_出荷データ加工_操作説明Tb.Text = "データ加工_説明"
        Me.Tera計算1_出荷データ加工_操作説明Tb.UseVisualStyleBackColor = False
        '
        'メニュ画面へBt
        '
        Me.メニュ画面へBt.BackColor = System.Drawing.Color.YellowGreen
        Me.メニュ画面へBt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.メニュ画面へBt.Location = New System.Drawing.Point(135, 832)
        Me.メニュ画面へBt.Name = "メニュ画面へBt"
        Me.メニュ画面へBt.Size = New System.Drawing.Size(282, 23)
        Me.メニュ画面へBt.TabIndex = 84
        Me.メニュ画面へBt.Text = "メニュ画面へ"
        Me.ToolTip1.SetToolTip(Me.メニュ画面へBt, "Tera計算のメニュー画面に戻ります")
        Me.メニュ画面へBt.UseVisualStyleBackColor = False
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Location = New System.Drawing.Point(1174, 843)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(276, 12)
        Me.著作権L.TabIndex = 91
        Me.著作権L.Text = "著作権：サンプル開発室  ソフト有効期間 2024/06/30"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(311, 521)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(637, 96)
        Me.RichTextBox1.TabIndex = 122
        Me.RichTextBox1.Text = "注：Tera計算1・2操作時、操作を途中でやめるなどのアクシデントで、" & Global.Microsoft.VisualBasic.ChrW(10) & "        Access（DB）" & _
    "データ破損が起り、Tera計算1・2のソフト停止がおこることがある。" & Global.Microsoft.VisualBasic.ChrW(10) & "        対応策として、" & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
    "        1.当ページから新たにデータを新たに作る方法と" & Global.Microsoft.VisualBasic.ChrW(10) & "           2.ソフト提供者が用意した「Tera計算Data」を再" & _
    "度コピーアンドペーストする方法がる。"
        '
        'Rennevik_出荷データ加工F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.EIQデータ加工Tc)
        Me.Controls.Add(Me.Tera計算1_出荷データ加工_操作説明Tb)
        Me.Controls.Add(Me.メニュ画面へBt)
        Me.Controls.Add(Me.出荷データ読込出荷区分Bt)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rennevik_出荷データ加工F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Rennevik_出荷データ加工"
        Me.ToolTip1.SetToolTip(Me, "画面をクリックしてください。処理をかいしします")
        Me.EIQデータ加工Tc.ResumeLayout(False)
        Me.データ加工_表紙.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷データ読込出荷区分TP.ResumeLayout(False)
        Me.出荷データ読込出荷区分TP.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.出荷データ_全出荷EIQ加工データ確認Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.出荷データ_全出荷集計2Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.EIQデータ加工Tp.ResumeLayout(False)
        Me.EIQ前提条件Tc.ResumeLayout(False)
        Me.EIQ分析条件設定Tp.ResumeLayout(False)
        Me.EIQ分析条件設定Tp.PerformLayout()
        Me.分析条件設定Gb.ResumeLayout(False)
        Me.バラ出荷ランクキーGb.ResumeLayout(False)
        Me.バラ出荷ランクキーGb.PerformLayout()
        Me.ケース単位出荷ランクキーGb.ResumeLayout(False)
        Me.ケース単位出荷ランクキーGb.PerformLayout()
        Me.ランク比率Gb.ResumeLayout(False)
        Me.ランク比率Gb.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.T120_ケース出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.順位ランクTp.ResumeLayout(False)
        Me.ケース単位出荷先順位Tp.ResumeLayout(False)
        CType(Me.EIQデータ加工_ケース単位出荷先集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ケース単位アイテム順位Tp.ResumeLayout(False)
        CType(Me.EIQデータ加工_ケース単位アイテム集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バラ単位出荷先順位Tp.ResumeLayout(False)
        CType(Me.EIQデータ加工_バラ単位出荷先集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バラ単位アイテム順位Tp.ResumeLayout(False)
        CType(Me.EIQデータ加工_バラ単位アイテム集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.T120_バラ出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業DgvTp.ResumeLayout(False)
        Me.作業DgvTp.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.集計_仮集計Tc.ResumeLayout(False)
        Me.ケース出荷バラ出荷区分集計Tp.ResumeLayout(False)
        Me.ケースバラ出荷区分集計Tc.ResumeLayout(False)
        Me.データ加工_ケース出荷Tp.ResumeLayout(False)
        CType(Me.ケース出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.データ加工_バラ出荷Tp.ResumeLayout(False)
        CType(Me.バラ出荷Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.作業Dgv1.ResumeLayout(False)
        Me.作業Dgv1.PerformLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷データの内容Tp.ResumeLayout(False)
        Me.全出荷データ集計_出荷作業区分Tc.ResumeLayout(False)
        Me.出荷データTp.ResumeLayout(False)
        CType(Me.出荷データDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.全出荷データ集計_ケース単位出荷Tp.ResumeLayout(False)
        CType(Me.出荷データ_ケース単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.全出荷データ集計_バラ単位出荷Tp.ResumeLayout(False)
        CType(Me.出荷データ_バラ単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.全出荷データ集計_ケースバラ混在出荷Tp.ResumeLayout(False)
        CType(Me.出荷データ_ケースバラ単位出荷集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.加工データ確認Tp.ResumeLayout(False)
        Me.加工データ確認Tp.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.EIQ加工データ確認Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Rennevik_説明Tp.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Rennevikの役割Tp.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T200加工データ構造Tp.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷データってなにTp.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
