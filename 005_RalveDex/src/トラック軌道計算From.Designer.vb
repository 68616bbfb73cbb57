Partial Class トラック軌道計算From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(トラック軌道計算From))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.トラック軌跡図Tp = New System.Windows.Forms.TabPage()
        Me.旋回幅Tb = New System.Windows.Forms.TextBox()
        Me.車間2クリアランスTb = New System.Windows.Forms.TextBox()
        Me.車間1クリアランスTb = New System.Windows.Forms.TextBox()
        Me.車間2Tb = New System.Windows.Forms.TextBox()
        Me.車体長Tb = New System.Windows.Forms.TextBox()
        Me.車間1Tb = New System.Windows.Forms.TextBox()
        Me.車体幅Tb = New System.Windows.Forms.TextBox()
        Me.車両ピッチ1Tb = New System.Windows.Forms.TextBox()
        Me.必要旋回幅L = New System.Windows.Forms.Label()
        Me.トラック軌跡計算_閉じるBt = New System.Windows.Forms.Button()
        Me.前方クリアランスL = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.フリー設定Rb = New System.Windows.Forms.RadioButton()
        Me.設定値Rb = New System.Windows.Forms.RadioButton()
        Me.直進Tb = New System.Windows.Forms.TextBox()
        Me.車両ピッチTb = New System.Windows.Forms.TextBox()
        Me.車種選択Cb = New System.Windows.Forms.ComboBox()
        Me.中心座標YTb = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.中心座標XTb = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.倍率Tb = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.トラックの軌跡図Pb = New System.Windows.Forms.PictureBox()
        Me.旋回幅L = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.車体Pb = New System.Windows.Forms.PictureBox()
        Me.計算説明図3Rb = New System.Windows.Forms.RadioButton()
        Me.計算説明図1Rb = New System.Windows.Forms.RadioButton()
        Me.計算説明図2Rb = New System.Windows.Forms.RadioButton()
        Me.車体寸法図Rb = New System.Windows.Forms.RadioButton()
        Me.車間2クリアランスL = New System.Windows.Forms.Label()
        Me.計算開始Bt = New System.Windows.Forms.Button()
        Me.車間1クリアランスL = New System.Windows.Forms.Label()
        Me.必要旋回幅Tb = New System.Windows.Forms.TextBox()
        Me.車間2L = New System.Windows.Forms.Label()
        Me.前方クリアランスTb = New System.Windows.Forms.TextBox()
        Me.車間1L = New System.Windows.Forms.Label()
        Me.車両ピッチL = New System.Windows.Forms.Label()
        Me.車体長L = New System.Windows.Forms.Label()
        Me.車体幅L = New System.Windows.Forms.Label()
        Me.データ一覧Tp = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.トラック寸法Tp = New System.Windows.Forms.TabPage()
        Me.トラック寸法Dgv = New System.Windows.Forms.DataGridView()
        Me.トラック車体座標Tp = New System.Windows.Forms.TabPage()
        Me.トラック車体座標Dgv = New System.Windows.Forms.DataGridView()
        Me.縮尺寸法Tp = New System.Windows.Forms.TabPage()
        Me.トラック縮尺Dgv = New System.Windows.Forms.DataGridView()
        Me.セミトレーラ寸法Tp = New System.Windows.Forms.TabPage()
        Me.セミトレーラ寸法Dgv = New System.Windows.Forms.DataGridView()
        Me.三角関数Tp = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.三角関数計算Tp = New System.Windows.Forms.TabPage()
        Me.y2Tb = New System.Windows.Forms.TextBox()
        Me.x2Tb = New System.Windows.Forms.TextBox()
        Me.y1Tb = New System.Windows.Forms.TextBox()
        Me.x1Tb = New System.Windows.Forms.TextBox()
        Me.三角関数_説明開始Bt = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.y4Tb = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.y3Tb = New System.Windows.Forms.TextBox()
        Me.tanθ_Tb = New System.Windows.Forms.TextBox()
        Me.ysTb = New System.Windows.Forms.TextBox()
        Me.三角関数計算y1Tb = New System.Windows.Forms.TextBox()
        Me.Radi4_Tb = New System.Windows.Forms.TextBox()
        Me.角度4Tb = New System.Windows.Forms.TextBox()
        Me.角度Tb = New System.Windows.Forms.TextBox()
        Me.Radi3_Tb = New System.Windows.Forms.TextBox()
        Me.Radi_Tb = New System.Windows.Forms.TextBox()
        Me.角度3Tb = New System.Windows.Forms.TextBox()
        Me.x4Tb = New System.Windows.Forms.TextBox()
        Me.Radi2_Tb = New System.Windows.Forms.TextBox()
        Me.x3Tb = New System.Windows.Forms.TextBox()
        Me.角度変化Tb = New System.Windows.Forms.TextBox()
        Me.着床時P1角度Bt = New System.Windows.Forms.TextBox()
        Me.xsTb = New System.Windows.Forms.TextBox()
        Me.三角関数計算r1Tb = New System.Windows.Forms.TextBox()
        Me.xTb = New System.Windows.Forms.TextBox()
        Me.yTb = New System.Windows.Forms.TextBox()
        Me.半計rTb = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.三角関数図1Pc = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.説明1Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.説明2Tp = New System.Windows.Forms.TabPage()
        Me.説明2A実行Bt = New System.Windows.Forms.Button()
        Me.Radian4_Tb = New System.Windows.Forms.TextBox()
        Me.Radian3_Tb = New System.Windows.Forms.TextBox()
        Me.y3_Tb = New System.Windows.Forms.TextBox()
        Me.x3_Tb = New System.Windows.Forms.TextBox()
        Me.r3_Tb = New System.Windows.Forms.TextBox()
        Me.angle4Tb = New System.Windows.Forms.TextBox()
        Me.Radian2_Tb = New System.Windows.Forms.TextBox()
        Me.y2_Tb = New System.Windows.Forms.TextBox()
        Me.x2_Tb = New System.Windows.Forms.TextBox()
        Me.r2_Tb = New System.Windows.Forms.TextBox()
        Me.Radian1_Tb = New System.Windows.Forms.TextBox()
        Me.y1_Tb = New System.Windows.Forms.TextBox()
        Me.x1_Tb = New System.Windows.Forms.TextBox()
        Me.r1_Tb = New System.Windows.Forms.TextBox()
        Me.RadianTb = New System.Windows.Forms.TextBox()
        Me.隣辺Tb = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.対辺Tb = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.斜辺Tb = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.説明3Tp = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.計算手順1Tp = New System.Windows.Forms.TabPage()
        Me.説明3計算開始Bt = New System.Windows.Forms.Button()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.車種選択2Cb = New System.Windows.Forms.ComboBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.隣辺XL = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.L2Tb = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.R1Tb = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.計算手順2Tp = New System.Windows.Forms.TabPage()
        Me.計算手順3Tp = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.トラック寸法2Dgv = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.三角関数表Tp = New System.Windows.Forms.TabPage()
        Me.三角関数表_再表示Bt = New System.Windows.Forms.Button()
        Me.三角関数表Dgv = New System.Windows.Forms.DataGridView()
        Me.ステップ30度Rb = New System.Windows.Forms.RadioButton()
        Me.ステップ10度Rb = New System.Windows.Forms.RadioButton()
        Me.ステップ5度Rb = New System.Windows.Forms.RadioButton()
        Me.ステップ1度Rb = New System.Windows.Forms.RadioButton()
        Me.ステップ01度Rb = New System.Windows.Forms.RadioButton()
        Me.三角関数_象限Tp = New System.Windows.Forms.TabPage()
        Me.拡大図Rb = New System.Windows.Forms.RadioButton()
        Me.全体図Rb = New System.Windows.Forms.RadioButton()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.車間2クリアランスBt = New System.Windows.Forms.Button()
        Me.車間ATb = New System.Windows.Forms.TextBox()
        Me.着床時Pb_yTb = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.角度2Tb = New System.Windows.Forms.TextBox()
        Me.角度1Tb = New System.Windows.Forms.TextBox()
        Me.xxTb = New System.Windows.Forms.TextBox()
        Me.ClrTb = New System.Windows.Forms.TextBox()
        Me.P4_yTb = New System.Windows.Forms.TextBox()
        Me.P2_yTb = New System.Windows.Forms.TextBox()
        Me.P1_yTb = New System.Windows.Forms.TextBox()
        Me.直進距離Tb = New System.Windows.Forms.TextBox()
        Me.P3_yTb = New System.Windows.Forms.TextBox()
        Me.rrTb = New System.Windows.Forms.TextBox()
        Me.yyTb = New System.Windows.Forms.TextBox()
        Me.P4_xTb = New System.Windows.Forms.TextBox()
        Me.P2_xTb = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.P1_xTb = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.旋回角度Tb = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.P3_xTb = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.着床時Pb_xTb = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.車間2クリアランスPb = New System.Windows.Forms.PictureBox()
        Me.使用期限L = New System.Windows.Forms.Label()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.閉じるBt = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabControl1.SuspendLayout()
        Me.トラック軌跡図Tp.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.トラックの軌跡図Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.車体Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.データ一覧Tp.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.トラック寸法Tp.SuspendLayout()
        CType(Me.トラック寸法Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.トラック車体座標Tp.SuspendLayout()
        CType(Me.トラック車体座標Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.縮尺寸法Tp.SuspendLayout()
        CType(Me.トラック縮尺Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.セミトレーラ寸法Tp.SuspendLayout()
        CType(Me.セミトレーラ寸法Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.三角関数Tp.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.三角関数計算Tp.SuspendLayout()
        CType(Me.三角関数図1Pc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.説明1Tp.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.説明2Tp.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.説明3Tp.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.計算手順1Tp.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.トラック寸法2Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.三角関数表Tp.SuspendLayout()
        CType(Me.三角関数表Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.三角関数_象限Tp.SuspendLayout()
        CType(Me.車間2クリアランスPb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.トラック軌跡図Tp)
        Me.TabControl1.Controls.Add(Me.データ一覧Tp)
        Me.TabControl1.Controls.Add(Me.三角関数Tp)
        Me.TabControl1.Location = New System.Drawing.Point(6, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1473, 821)
        Me.TabControl1.TabIndex = 8
        '
        'トラック軌跡図Tp
        '
        Me.トラック軌跡図Tp.Controls.Add(Me.GroupBox4)
        Me.トラック軌跡図Tp.Controls.Add(Me.トラック軌跡計算_閉じるBt)
        Me.トラック軌跡図Tp.Controls.Add(Me.GroupBox2)
        Me.トラック軌跡図Tp.Controls.Add(Me.GroupBox1)
        Me.トラック軌跡図Tp.Controls.Add(Me.計算開始Bt)
        Me.トラック軌跡図Tp.Location = New System.Drawing.Point(4, 22)
        Me.トラック軌跡図Tp.Name = "トラック軌跡図Tp"
        Me.トラック軌跡図Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.トラック軌跡図Tp.Size = New System.Drawing.Size(1465, 795)
        Me.トラック軌跡図Tp.TabIndex = 0
        Me.トラック軌跡図Tp.Text = "トラック軌跡図"
        Me.トラック軌跡図Tp.UseVisualStyleBackColor = True
        '
        '旋回幅Tb
        '
        Me.旋回幅Tb.Location = New System.Drawing.Point(117, 193)
        Me.旋回幅Tb.Name = "旋回幅Tb"
        Me.旋回幅Tb.ReadOnly = True
        Me.旋回幅Tb.Size = New System.Drawing.Size(49, 19)
        Me.旋回幅Tb.TabIndex = 10
        Me.旋回幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間2クリアランスTb
        '
        Me.車間2クリアランスTb.Location = New System.Drawing.Point(117, 168)
        Me.車間2クリアランスTb.Name = "車間2クリアランスTb"
        Me.車間2クリアランスTb.ReadOnly = True
        Me.車間2クリアランスTb.Size = New System.Drawing.Size(49, 19)
        Me.車間2クリアランスTb.TabIndex = 10
        Me.車間2クリアランスTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間1クリアランスTb
        '
        Me.車間1クリアランスTb.Location = New System.Drawing.Point(117, 143)
        Me.車間1クリアランスTb.Name = "車間1クリアランスTb"
        Me.車間1クリアランスTb.ReadOnly = True
        Me.車間1クリアランスTb.Size = New System.Drawing.Size(49, 19)
        Me.車間1クリアランスTb.TabIndex = 10
        Me.車間1クリアランスTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間2Tb
        '
        Me.車間2Tb.Location = New System.Drawing.Point(117, 118)
        Me.車間2Tb.Name = "車間2Tb"
        Me.車間2Tb.ReadOnly = True
        Me.車間2Tb.Size = New System.Drawing.Size(49, 19)
        Me.車間2Tb.TabIndex = 10
        Me.車間2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車体長Tb
        '
        Me.車体長Tb.Location = New System.Drawing.Point(117, 68)
        Me.車体長Tb.Name = "車体長Tb"
        Me.車体長Tb.ReadOnly = True
        Me.車体長Tb.Size = New System.Drawing.Size(49, 19)
        Me.車体長Tb.TabIndex = 10
        Me.車体長Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間1Tb
        '
        Me.車間1Tb.Location = New System.Drawing.Point(117, 93)
        Me.車間1Tb.Name = "車間1Tb"
        Me.車間1Tb.ReadOnly = True
        Me.車間1Tb.Size = New System.Drawing.Size(49, 19)
        Me.車間1Tb.TabIndex = 10
        Me.車間1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車体幅Tb
        '
        Me.車体幅Tb.Location = New System.Drawing.Point(117, 43)
        Me.車体幅Tb.Name = "車体幅Tb"
        Me.車体幅Tb.ReadOnly = True
        Me.車体幅Tb.Size = New System.Drawing.Size(49, 19)
        Me.車体幅Tb.TabIndex = 10
        Me.車体幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車両ピッチ1Tb
        '
        Me.車両ピッチ1Tb.Location = New System.Drawing.Point(117, 18)
        Me.車両ピッチ1Tb.Name = "車両ピッチ1Tb"
        Me.車両ピッチ1Tb.ReadOnly = True
        Me.車両ピッチ1Tb.Size = New System.Drawing.Size(49, 19)
        Me.車両ピッチ1Tb.TabIndex = 10
        Me.車両ピッチ1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '必要旋回幅L
        '
        Me.必要旋回幅L.AutoSize = True
        Me.必要旋回幅L.Location = New System.Drawing.Point(46, 246)
        Me.必要旋回幅L.Name = "必要旋回幅L"
        Me.必要旋回幅L.Size = New System.Drawing.Size(65, 12)
        Me.必要旋回幅L.TabIndex = 6
        Me.必要旋回幅L.Text = "必要旋回幅"
        '
        'トラック軌跡計算_閉じるBt
        '
        Me.トラック軌跡計算_閉じるBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.トラック軌跡計算_閉じるBt.Location = New System.Drawing.Point(1250, 446)
        Me.トラック軌跡計算_閉じるBt.Name = "トラック軌跡計算_閉じるBt"
        Me.トラック軌跡計算_閉じるBt.Size = New System.Drawing.Size(197, 23)
        Me.トラック軌跡計算_閉じるBt.TabIndex = 9
        Me.トラック軌跡計算_閉じるBt.Text = "三角関数_説明開始"
        Me.トラック軌跡計算_閉じるBt.UseVisualStyleBackColor = False
        '
        '前方クリアランスL
        '
        Me.前方クリアランスL.AutoSize = True
        Me.前方クリアランスL.Location = New System.Drawing.Point(32, 221)
        Me.前方クリアランスL.Name = "前方クリアランスL"
        Me.前方クリアランスL.Size = New System.Drawing.Size(79, 12)
        Me.前方クリアランスL.TabIndex = 6
        Me.前方クリアランスL.Text = "前方クリアランス"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.フリー設定Rb)
        Me.GroupBox2.Controls.Add(Me.設定値Rb)
        Me.GroupBox2.Controls.Add(Me.直進Tb)
        Me.GroupBox2.Controls.Add(Me.車両ピッチTb)
        Me.GroupBox2.Controls.Add(Me.車種選択Cb)
        Me.GroupBox2.Controls.Add(Me.中心座標YTb)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.中心座標XTb)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.倍率Tb)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.トラックの軌跡図Pb)
        Me.GroupBox2.Location = New System.Drawing.Point(528, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 753)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "トラックの軌跡図"
        '
        'フリー設定Rb
        '
        Me.フリー設定Rb.AutoSize = True
        Me.フリー設定Rb.Location = New System.Drawing.Point(335, 55)
        Me.フリー設定Rb.Name = "フリー設定Rb"
        Me.フリー設定Rb.Size = New System.Drawing.Size(72, 16)
        Me.フリー設定Rb.TabIndex = 4
        Me.フリー設定Rb.Text = "フリー設定"
        Me.フリー設定Rb.UseVisualStyleBackColor = True
        '
        '設定値Rb
        '
        Me.設定値Rb.AutoSize = True
        Me.設定値Rb.Checked = True
        Me.設定値Rb.Location = New System.Drawing.Point(270, 55)
        Me.設定値Rb.Name = "設定値Rb"
        Me.設定値Rb.Size = New System.Drawing.Size(59, 16)
        Me.設定値Rb.TabIndex = 4
        Me.設定値Rb.TabStop = True
        Me.設定値Rb.Text = "設定値"
        Me.設定値Rb.UseVisualStyleBackColor = True
        '
        '直進Tb
        '
        Me.直進Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.直進Tb.Location = New System.Drawing.Point(180, 53)
        Me.直進Tb.Name = "直進Tb"
        Me.直進Tb.Size = New System.Drawing.Size(71, 19)
        Me.直進Tb.TabIndex = 3
        '
        '車両ピッチTb
        '
        Me.車両ピッチTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車両ピッチTb.Location = New System.Drawing.Point(77, 52)
        Me.車両ピッチTb.Name = "車両ピッチTb"
        Me.車両ピッチTb.Size = New System.Drawing.Size(44, 19)
        Me.車両ピッチTb.TabIndex = 3
        '
        '車種選択Cb
        '
        Me.車種選択Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車種選択Cb.FormattingEnabled = True
        Me.車種選択Cb.Location = New System.Drawing.Point(441, 28)
        Me.車種選択Cb.Name = "車種選択Cb"
        Me.車種選択Cb.Size = New System.Drawing.Size(170, 20)
        Me.車種選択Cb.TabIndex = 2
        '
        '中心座標YTb
        '
        Me.中心座標YTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.中心座標YTb.Location = New System.Drawing.Point(299, 28)
        Me.中心座標YTb.Name = "中心座標YTb"
        Me.中心座標YTb.Size = New System.Drawing.Size(56, 19)
        Me.中心座標YTb.TabIndex = 1
        Me.中心座標YTb.Text = "400"
        Me.中心座標YTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(382, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "車種選択"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(237, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "中心座標Y"
        '
        '中心座標XTb
        '
        Me.中心座標XTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.中心座標XTb.Location = New System.Drawing.Point(172, 27)
        Me.中心座標XTb.Name = "中心座標XTb"
        Me.中心座標XTb.Size = New System.Drawing.Size(56, 19)
        Me.中心座標XTb.TabIndex = 1
        Me.中心座標XTb.Text = "300"
        Me.中心座標XTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(109, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "中心座標X"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(145, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "直進"
        '
        '倍率Tb
        '
        Me.倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.倍率Tb.Location = New System.Drawing.Point(48, 27)
        Me.倍率Tb.Name = "倍率Tb"
        Me.倍率Tb.Size = New System.Drawing.Size(56, 19)
        Me.倍率Tb.TabIndex = 1
        Me.倍率Tb.Text = "0.03"
        Me.倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "車両ピッチ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "倍率"
        '
        'トラックの軌跡図Pb
        '
        Me.トラックの軌跡図Pb.Location = New System.Drawing.Point(19, 84)
        Me.トラックの軌跡図Pb.Name = "トラックの軌跡図Pb"
        Me.トラックの軌跡図Pb.Size = New System.Drawing.Size(650, 650)
        Me.トラックの軌跡図Pb.TabIndex = 7
        Me.トラックの軌跡図Pb.TabStop = False
        '
        '旋回幅L
        '
        Me.旋回幅L.AutoSize = True
        Me.旋回幅L.Location = New System.Drawing.Point(70, 196)
        Me.旋回幅L.Name = "旋回幅L"
        Me.旋回幅L.Size = New System.Drawing.Size(41, 12)
        Me.旋回幅L.TabIndex = 6
        Me.旋回幅L.Text = "旋回幅"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.車体Pb)
        Me.GroupBox1.Controls.Add(Me.計算説明図3Rb)
        Me.GroupBox1.Controls.Add(Me.計算説明図1Rb)
        Me.GroupBox1.Controls.Add(Me.計算説明図2Rb)
        Me.GroupBox1.Controls.Add(Me.車体寸法図Rb)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 753)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "トラックの仕様（ハンドル止め）"
        '
        '車体Pb
        '
        Me.車体Pb.Image = CType(resources.GetObject("車体Pb.Image"), System.Drawing.Image)
        Me.車体Pb.Location = New System.Drawing.Point(15, 74)
        Me.車体Pb.Name = "車体Pb"
        Me.車体Pb.Size = New System.Drawing.Size(448, 660)
        Me.車体Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.車体Pb.TabIndex = 1
        Me.車体Pb.TabStop = False
        '
        '計算説明図3Rb
        '
        Me.計算説明図3Rb.AutoSize = True
        Me.計算説明図3Rb.Location = New System.Drawing.Point(96, 52)
        Me.計算説明図3Rb.Name = "計算説明図3Rb"
        Me.計算説明図3Rb.Size = New System.Drawing.Size(89, 16)
        Me.計算説明図3Rb.TabIndex = 0
        Me.計算説明図3Rb.Text = "計算説明図3"
        Me.計算説明図3Rb.UseVisualStyleBackColor = True
        '
        '計算説明図1Rb
        '
        Me.計算説明図1Rb.AutoSize = True
        Me.計算説明図1Rb.Location = New System.Drawing.Point(96, 30)
        Me.計算説明図1Rb.Name = "計算説明図1Rb"
        Me.計算説明図1Rb.Size = New System.Drawing.Size(89, 16)
        Me.計算説明図1Rb.TabIndex = 0
        Me.計算説明図1Rb.Text = "計算説明図1"
        Me.計算説明図1Rb.UseVisualStyleBackColor = True
        '
        '計算説明図2Rb
        '
        Me.計算説明図2Rb.AutoSize = True
        Me.計算説明図2Rb.Location = New System.Drawing.Point(7, 52)
        Me.計算説明図2Rb.Name = "計算説明図2Rb"
        Me.計算説明図2Rb.Size = New System.Drawing.Size(89, 16)
        Me.計算説明図2Rb.TabIndex = 0
        Me.計算説明図2Rb.Text = "計算説明図2"
        Me.計算説明図2Rb.UseVisualStyleBackColor = True
        '
        '車体寸法図Rb
        '
        Me.車体寸法図Rb.AutoSize = True
        Me.車体寸法図Rb.Checked = True
        Me.車体寸法図Rb.Location = New System.Drawing.Point(7, 30)
        Me.車体寸法図Rb.Name = "車体寸法図Rb"
        Me.車体寸法図Rb.Size = New System.Drawing.Size(83, 16)
        Me.車体寸法図Rb.TabIndex = 0
        Me.車体寸法図Rb.TabStop = True
        Me.車体寸法図Rb.Text = "車体寸法図"
        Me.車体寸法図Rb.UseVisualStyleBackColor = True
        '
        '車間2クリアランスL
        '
        Me.車間2クリアランスL.AutoSize = True
        Me.車間2クリアランスL.Location = New System.Drawing.Point(26, 171)
        Me.車間2クリアランスL.Name = "車間2クリアランスL"
        Me.車間2クリアランスL.Size = New System.Drawing.Size(85, 12)
        Me.車間2クリアランスL.TabIndex = 6
        Me.車間2クリアランスL.Text = "車間2クリアランス"
        '
        '計算開始Bt
        '
        Me.計算開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.計算開始Bt.Location = New System.Drawing.Point(1250, 389)
        Me.計算開始Bt.Name = "計算開始Bt"
        Me.計算開始Bt.Size = New System.Drawing.Size(197, 23)
        Me.計算開始Bt.TabIndex = 5
        Me.計算開始Bt.Text = "計算開始"
        Me.計算開始Bt.UseVisualStyleBackColor = False
        '
        '車間1クリアランスL
        '
        Me.車間1クリアランスL.AutoSize = True
        Me.車間1クリアランスL.Location = New System.Drawing.Point(26, 146)
        Me.車間1クリアランスL.Name = "車間1クリアランスL"
        Me.車間1クリアランスL.Size = New System.Drawing.Size(85, 12)
        Me.車間1クリアランスL.TabIndex = 6
        Me.車間1クリアランスL.Text = "車間1クリアランス"
        '
        '必要旋回幅Tb
        '
        Me.必要旋回幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.必要旋回幅Tb.Location = New System.Drawing.Point(117, 243)
        Me.必要旋回幅Tb.Name = "必要旋回幅Tb"
        Me.必要旋回幅Tb.Size = New System.Drawing.Size(49, 19)
        Me.必要旋回幅Tb.TabIndex = 3
        Me.必要旋回幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間2L
        '
        Me.車間2L.AutoSize = True
        Me.車間2L.Location = New System.Drawing.Point(76, 121)
        Me.車間2L.Name = "車間2L"
        Me.車間2L.Size = New System.Drawing.Size(35, 12)
        Me.車間2L.TabIndex = 6
        Me.車間2L.Text = "車間2"
        '
        '前方クリアランスTb
        '
        Me.前方クリアランスTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.前方クリアランスTb.Location = New System.Drawing.Point(117, 218)
        Me.前方クリアランスTb.Name = "前方クリアランスTb"
        Me.前方クリアランスTb.Size = New System.Drawing.Size(49, 19)
        Me.前方クリアランスTb.TabIndex = 3
        Me.前方クリアランスTb.Text = "500"
        Me.前方クリアランスTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車間1L
        '
        Me.車間1L.AutoSize = True
        Me.車間1L.Location = New System.Drawing.Point(76, 96)
        Me.車間1L.Name = "車間1L"
        Me.車間1L.Size = New System.Drawing.Size(35, 12)
        Me.車間1L.TabIndex = 6
        Me.車間1L.Text = "車間1"
        '
        '車両ピッチL
        '
        Me.車両ピッチL.AutoSize = True
        Me.車両ピッチL.Location = New System.Drawing.Point(57, 21)
        Me.車両ピッチL.Name = "車両ピッチL"
        Me.車両ピッチL.Size = New System.Drawing.Size(54, 12)
        Me.車両ピッチL.TabIndex = 6
        Me.車両ピッチL.Text = "車両ピッチ"
        '
        '車体長L
        '
        Me.車体長L.AutoSize = True
        Me.車体長L.Location = New System.Drawing.Point(70, 71)
        Me.車体長L.Name = "車体長L"
        Me.車体長L.Size = New System.Drawing.Size(41, 12)
        Me.車体長L.TabIndex = 6
        Me.車体長L.Text = "車体長"
        '
        '車体幅L
        '
        Me.車体幅L.AutoSize = True
        Me.車体幅L.Location = New System.Drawing.Point(70, 46)
        Me.車体幅L.Name = "車体幅L"
        Me.車体幅L.Size = New System.Drawing.Size(41, 12)
        Me.車体幅L.TabIndex = 6
        Me.車体幅L.Text = "車体幅"
        '
        'データ一覧Tp
        '
        Me.データ一覧Tp.Controls.Add(Me.TabControl2)
        Me.データ一覧Tp.Location = New System.Drawing.Point(4, 22)
        Me.データ一覧Tp.Name = "データ一覧Tp"
        Me.データ一覧Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.データ一覧Tp.Size = New System.Drawing.Size(1465, 795)
        Me.データ一覧Tp.TabIndex = 1
        Me.データ一覧Tp.Text = "データ一覧"
        Me.データ一覧Tp.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.トラック寸法Tp)
        Me.TabControl2.Controls.Add(Me.トラック車体座標Tp)
        Me.TabControl2.Controls.Add(Me.縮尺寸法Tp)
        Me.TabControl2.Controls.Add(Me.セミトレーラ寸法Tp)
        Me.TabControl2.Location = New System.Drawing.Point(7, 4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(970, 591)
        Me.TabControl2.TabIndex = 0
        '
        'トラック寸法Tp
        '
        Me.トラック寸法Tp.Controls.Add(Me.トラック寸法Dgv)
        Me.トラック寸法Tp.Location = New System.Drawing.Point(4, 22)
        Me.トラック寸法Tp.Name = "トラック寸法Tp"
        Me.トラック寸法Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.トラック寸法Tp.Size = New System.Drawing.Size(962, 565)
        Me.トラック寸法Tp.TabIndex = 0
        Me.トラック寸法Tp.Text = "トラック寸法"
        Me.トラック寸法Tp.UseVisualStyleBackColor = True
        '
        'トラック寸法Dgv
        '
        Me.トラック寸法Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック寸法Dgv.Location = New System.Drawing.Point(7, 7)
        Me.トラック寸法Dgv.Name = "トラック寸法Dgv"
        Me.トラック寸法Dgv.RowTemplate.Height = 21
        Me.トラック寸法Dgv.Size = New System.Drawing.Size(949, 552)
        Me.トラック寸法Dgv.TabIndex = 0
        '
        'トラック車体座標Tp
        '
        Me.トラック車体座標Tp.Controls.Add(Me.トラック車体座標Dgv)
        Me.トラック車体座標Tp.Location = New System.Drawing.Point(4, 22)
        Me.トラック車体座標Tp.Name = "トラック車体座標Tp"
        Me.トラック車体座標Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.トラック車体座標Tp.Size = New System.Drawing.Size(962, 565)
        Me.トラック車体座標Tp.TabIndex = 1
        Me.トラック車体座標Tp.Text = "トラック車体座標"
        Me.トラック車体座標Tp.UseVisualStyleBackColor = True
        '
        'トラック車体座標Dgv
        '
        Me.トラック車体座標Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック車体座標Dgv.Location = New System.Drawing.Point(4, 7)
        Me.トラック車体座標Dgv.Name = "トラック車体座標Dgv"
        Me.トラック車体座標Dgv.RowTemplate.Height = 21
        Me.トラック車体座標Dgv.Size = New System.Drawing.Size(664, 552)
        Me.トラック車体座標Dgv.TabIndex = 0
        '
        '縮尺寸法Tp
        '
        Me.縮尺寸法Tp.Controls.Add(Me.トラック縮尺Dgv)
        Me.縮尺寸法Tp.Location = New System.Drawing.Point(4, 22)
        Me.縮尺寸法Tp.Name = "縮尺寸法Tp"
        Me.縮尺寸法Tp.Size = New System.Drawing.Size(962, 565)
        Me.縮尺寸法Tp.TabIndex = 2
        Me.縮尺寸法Tp.Text = "縮尺寸法"
        Me.縮尺寸法Tp.UseVisualStyleBackColor = True
        '
        'トラック縮尺Dgv
        '
        Me.トラック縮尺Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック縮尺Dgv.Location = New System.Drawing.Point(4, 4)
        Me.トラック縮尺Dgv.Name = "トラック縮尺Dgv"
        Me.トラック縮尺Dgv.RowTemplate.Height = 21
        Me.トラック縮尺Dgv.Size = New System.Drawing.Size(653, 558)
        Me.トラック縮尺Dgv.TabIndex = 0
        '
        'セミトレーラ寸法Tp
        '
        Me.セミトレーラ寸法Tp.Controls.Add(Me.セミトレーラ寸法Dgv)
        Me.セミトレーラ寸法Tp.Location = New System.Drawing.Point(4, 22)
        Me.セミトレーラ寸法Tp.Name = "セミトレーラ寸法Tp"
        Me.セミトレーラ寸法Tp.Size = New System.Drawing.Size(962, 565)
        Me.セミトレーラ寸法Tp.TabIndex = 3
        Me.セミトレーラ寸法Tp.Text = "セミトレーラ寸法"
        Me.セミトレーラ寸法Tp.UseVisualStyleBackColor = True
        '
        'セミトレーラ寸法Dgv
        '
        Me.セミトレーラ寸法Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.セミトレーラ寸法Dgv.Location = New System.Drawing.Point(4, 4)
        Me.セミトレーラ寸法Dgv.Name = "セミトレーラ寸法Dgv"
        Me.セミトレーラ寸法Dgv.RowTemplate.Height = 21
        Me.セミトレーラ寸法Dgv.Size = New System.Drawing.Size(954, 558)
        Me.セミトレーラ寸法Dgv.TabIndex = 0
        '
        '三角関数Tp
        '
        Me.三角関数Tp.Controls.Add(Me.TabControl3)
        Me.三角関数Tp.Location = New System.Drawing.Point(4, 22)
        Me.三角関数Tp.Name = "三角関数Tp"
        Me.三角関数Tp.Size = New System.Drawing.Size(1465, 795)
        Me.三角関数Tp.TabIndex = 2
        Me.三角関数Tp.Text = "三角関数"
        Me.三角関数Tp.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.三角関数計算Tp)
        Me.TabControl3.Controls.Add(Me.説明1Tp)
        Me.TabControl3.Controls.Add(Me.説明2Tp)
        Me.TabControl3.Controls.Add(Me.説明3Tp)
        Me.TabControl3.Controls.Add(Me.三角関数表Tp)
        Me.TabControl3.Controls.Add(Me.三角関数_象限Tp)
        Me.TabControl3.Location = New System.Drawing.Point(4, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(970, 600)
        Me.TabControl3.TabIndex = 0
        '
        '三角関数計算Tp
        '
        Me.三角関数計算Tp.Controls.Add(Me.y2Tb)
        Me.三角関数計算Tp.Controls.Add(Me.x2Tb)
        Me.三角関数計算Tp.Controls.Add(Me.y1Tb)
        Me.三角関数計算Tp.Controls.Add(Me.x1Tb)
        Me.三角関数計算Tp.Controls.Add(Me.三角関数_説明開始Bt)
        Me.三角関数計算Tp.Controls.Add(Me.Label21)
        Me.三角関数計算Tp.Controls.Add(Me.y4Tb)
        Me.三角関数計算Tp.Controls.Add(Me.Label15)
        Me.三角関数計算Tp.Controls.Add(Me.y3Tb)
        Me.三角関数計算Tp.Controls.Add(Me.tanθ_Tb)
        Me.三角関数計算Tp.Controls.Add(Me.ysTb)
        Me.三角関数計算Tp.Controls.Add(Me.三角関数計算y1Tb)
        Me.三角関数計算Tp.Controls.Add(Me.Radi4_Tb)
        Me.三角関数計算Tp.Controls.Add(Me.角度4Tb)
        Me.三角関数計算Tp.Controls.Add(Me.角度Tb)
        Me.三角関数計算Tp.Controls.Add(Me.Radi3_Tb)
        Me.三角関数計算Tp.Controls.Add(Me.Radi_Tb)
        Me.三角関数計算Tp.Controls.Add(Me.角度3Tb)
        Me.三角関数計算Tp.Controls.Add(Me.x4Tb)
        Me.三角関数計算Tp.Controls.Add(Me.Radi2_Tb)
        Me.三角関数計算Tp.Controls.Add(Me.x3Tb)
        Me.三角関数計算Tp.Controls.Add(Me.角度変化Tb)
        Me.三角関数計算Tp.Controls.Add(Me.着床時P1角度Bt)
        Me.三角関数計算Tp.Controls.Add(Me.xsTb)
        Me.三角関数計算Tp.Controls.Add(Me.三角関数計算r1Tb)
        Me.三角関数計算Tp.Controls.Add(Me.xTb)
        Me.三角関数計算Tp.Controls.Add(Me.yTb)
        Me.三角関数計算Tp.Controls.Add(Me.半計rTb)
        Me.三角関数計算Tp.Controls.Add(Me.Label9)
        Me.三角関数計算Tp.Controls.Add(Me.Label20)
        Me.三角関数計算Tp.Controls.Add(Me.Label17)
        Me.三角関数計算Tp.Controls.Add(Me.Label24)
        Me.三角関数計算Tp.Controls.Add(Me.Label11)
        Me.三角関数計算Tp.Controls.Add(Me.Label29)
        Me.三角関数計算Tp.Controls.Add(Me.Label14)
        Me.三角関数計算Tp.Controls.Add(Me.Label33)
        Me.三角関数計算Tp.Controls.Add(Me.Label28)
        Me.三角関数計算Tp.Controls.Add(Me.Label27)
        Me.三角関数計算Tp.Controls.Add(Me.Label32)
        Me.三角関数計算Tp.Controls.Add(Me.Label31)
        Me.三角関数計算Tp.Controls.Add(Me.Label26)
        Me.三角関数計算Tp.Controls.Add(Me.Label18)
        Me.三角関数計算Tp.Controls.Add(Me.Label19)
        Me.三角関数計算Tp.Controls.Add(Me.Label16)
        Me.三角関数計算Tp.Controls.Add(Me.Label23)
        Me.三角関数計算Tp.Controls.Add(Me.Label10)
        Me.三角関数計算Tp.Controls.Add(Me.Label13)
        Me.三角関数計算Tp.Controls.Add(Me.Label8)
        Me.三角関数計算Tp.Controls.Add(Me.Label22)
        Me.三角関数計算Tp.Controls.Add(Me.Label12)
        Me.三角関数計算Tp.Controls.Add(Me.Label7)
        Me.三角関数計算Tp.Controls.Add(Me.GroupBox3)
        Me.三角関数計算Tp.Controls.Add(Me.三角関数図1Pc)
        Me.三角関数計算Tp.Controls.Add(Me.Label30)
        Me.三角関数計算Tp.Controls.Add(Me.Label25)
        Me.三角関数計算Tp.Location = New System.Drawing.Point(4, 22)
        Me.三角関数計算Tp.Name = "三角関数計算Tp"
        Me.三角関数計算Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.三角関数計算Tp.Size = New System.Drawing.Size(962, 574)
        Me.三角関数計算Tp.TabIndex = 0
        Me.三角関数計算Tp.Text = "三角関数計算"
        Me.三角関数計算Tp.UseVisualStyleBackColor = True
        '
        'y2Tb
        '
        Me.y2Tb.Location = New System.Drawing.Point(585, 319)
        Me.y2Tb.Name = "y2Tb"
        Me.y2Tb.Size = New System.Drawing.Size(43, 19)
        Me.y2Tb.TabIndex = 4
        Me.y2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x2Tb
        '
        Me.x2Tb.Location = New System.Drawing.Point(526, 319)
        Me.x2Tb.Name = "x2Tb"
        Me.x2Tb.Size = New System.Drawing.Size(43, 19)
        Me.x2Tb.TabIndex = 4
        Me.x2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'y1Tb
        '
        Me.y1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.y1Tb.Location = New System.Drawing.Point(585, 184)
        Me.y1Tb.Name = "y1Tb"
        Me.y1Tb.Size = New System.Drawing.Size(43, 19)
        Me.y1Tb.TabIndex = 4
        Me.y1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x1Tb
        '
        Me.x1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.x1Tb.Location = New System.Drawing.Point(526, 184)
        Me.x1Tb.Name = "x1Tb"
        Me.x1Tb.Size = New System.Drawing.Size(43, 19)
        Me.x1Tb.TabIndex = 4
        Me.x1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '三角関数_説明開始Bt
        '
        Me.三角関数_説明開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.三角関数_説明開始Bt.Location = New System.Drawing.Point(791, 60)
        Me.三角関数_説明開始Bt.Name = "三角関数_説明開始Bt"
        Me.三角関数_説明開始Bt.Size = New System.Drawing.Size(137, 23)
        Me.三角関数_説明開始Bt.TabIndex = 6
        Me.三角関数_説明開始Bt.Text = "三角関数_説明開始"
        Me.三角関数_説明開始Bt.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(501, 322)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 12)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "P2(              ,               )"
        '
        'y4Tb
        '
        Me.y4Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.y4Tb.Location = New System.Drawing.Point(585, 477)
        Me.y4Tb.Name = "y4Tb"
        Me.y4Tb.Size = New System.Drawing.Size(43, 19)
        Me.y4Tb.TabIndex = 4
        Me.y4Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(501, 187)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "P1(              ,               )"
        '
        'y3Tb
        '
        Me.y3Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.y3Tb.Location = New System.Drawing.Point(585, 421)
        Me.y3Tb.Name = "y3Tb"
        Me.y3Tb.Size = New System.Drawing.Size(43, 19)
        Me.y3Tb.TabIndex = 4
        Me.y3Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tanθ_Tb
        '
        Me.tanθ_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tanθ_Tb.Location = New System.Drawing.Point(667, 218)
        Me.tanθ_Tb.Name = "tanθ_Tb"
        Me.tanθ_Tb.Size = New System.Drawing.Size(65, 19)
        Me.tanθ_Tb.TabIndex = 4
        Me.tanθ_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ysTb
        '
        Me.ysTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ysTb.Location = New System.Drawing.Point(643, 387)
        Me.ysTb.Name = "ysTb"
        Me.ysTb.Size = New System.Drawing.Size(65, 19)
        Me.ysTb.TabIndex = 4
        Me.ysTb.Text = "700"
        Me.ysTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '三角関数計算y1Tb
        '
        Me.三角関数計算y1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.三角関数計算y1Tb.Location = New System.Drawing.Point(643, 154)
        Me.三角関数計算y1Tb.Name = "三角関数計算y1Tb"
        Me.三角関数計算y1Tb.Size = New System.Drawing.Size(65, 19)
        Me.三角関数計算y1Tb.TabIndex = 4
        Me.三角関数計算y1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radi4_Tb
        '
        Me.Radi4_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radi4_Tb.Location = New System.Drawing.Point(822, 477)
        Me.Radi4_Tb.Name = "Radi4_Tb"
        Me.Radi4_Tb.Size = New System.Drawing.Size(60, 19)
        Me.Radi4_Tb.TabIndex = 4
        Me.Radi4_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '角度4Tb
        '
        Me.角度4Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.角度4Tb.Location = New System.Drawing.Point(707, 477)
        Me.角度4Tb.Name = "角度4Tb"
        Me.角度4Tb.Size = New System.Drawing.Size(60, 19)
        Me.角度4Tb.TabIndex = 4
        Me.角度4Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '角度Tb
        '
        Me.角度Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.角度Tb.Location = New System.Drawing.Point(685, 93)
        Me.角度Tb.Name = "角度Tb"
        Me.角度Tb.Size = New System.Drawing.Size(60, 19)
        Me.角度Tb.TabIndex = 4
        Me.角度Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radi3_Tb
        '
        Me.Radi3_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radi3_Tb.Location = New System.Drawing.Point(822, 421)
        Me.Radi3_Tb.Name = "Radi3_Tb"
        Me.Radi3_Tb.Size = New System.Drawing.Size(60, 19)
        Me.Radi3_Tb.TabIndex = 4
        Me.Radi3_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radi_Tb
        '
        Me.Radi_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radi_Tb.Location = New System.Drawing.Point(558, 93)
        Me.Radi_Tb.Name = "Radi_Tb"
        Me.Radi_Tb.Size = New System.Drawing.Size(60, 19)
        Me.Radi_Tb.TabIndex = 4
        Me.Radi_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '角度3Tb
        '
        Me.角度3Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.角度3Tb.Location = New System.Drawing.Point(707, 421)
        Me.角度3Tb.Name = "角度3Tb"
        Me.角度3Tb.Size = New System.Drawing.Size(60, 19)
        Me.角度3Tb.TabIndex = 4
        Me.角度3Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x4Tb
        '
        Me.x4Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x4Tb.Location = New System.Drawing.Point(526, 477)
        Me.x4Tb.Name = "x4Tb"
        Me.x4Tb.Size = New System.Drawing.Size(43, 19)
        Me.x4Tb.TabIndex = 4
        Me.x4Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radi2_Tb
        '
        Me.Radi2_Tb.Location = New System.Drawing.Point(528, 290)
        Me.Radi2_Tb.Name = "Radi2_Tb"
        Me.Radi2_Tb.Size = New System.Drawing.Size(60, 19)
        Me.Radi2_Tb.TabIndex = 4
        Me.Radi2_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x3Tb
        '
        Me.x3Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x3Tb.Location = New System.Drawing.Point(526, 421)
        Me.x3Tb.Name = "x3Tb"
        Me.x3Tb.Size = New System.Drawing.Size(43, 19)
        Me.x3Tb.TabIndex = 4
        Me.x3Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '角度変化Tb
        '
        Me.角度変化Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.角度変化Tb.Location = New System.Drawing.Point(515, 260)
        Me.角度変化Tb.Name = "角度変化Tb"
        Me.角度変化Tb.Size = New System.Drawing.Size(33, 19)
        Me.角度変化Tb.TabIndex = 4
        Me.角度変化Tb.Text = "-15"
        Me.角度変化Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '着床時P1角度Bt
        '
        Me.着床時P1角度Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.着床時P1角度Bt.Location = New System.Drawing.Point(534, 218)
        Me.着床時P1角度Bt.Name = "着床時P1角度Bt"
        Me.着床時P1角度Bt.Size = New System.Drawing.Size(65, 19)
        Me.着床時P1角度Bt.TabIndex = 4
        Me.着床時P1角度Bt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'xsTb
        '
        Me.xsTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xsTb.Location = New System.Drawing.Point(534, 387)
        Me.xsTb.Name = "xsTb"
        Me.xsTb.Size = New System.Drawing.Size(65, 19)
        Me.xsTb.TabIndex = 4
        Me.xsTb.Text = "500"
        Me.xsTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '三角関数計算r1Tb
        '
        Me.三角関数計算r1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.三角関数計算r1Tb.Location = New System.Drawing.Point(534, 154)
        Me.三角関数計算r1Tb.Name = "三角関数計算r1Tb"
        Me.三角関数計算r1Tb.Size = New System.Drawing.Size(65, 19)
        Me.三角関数計算r1Tb.TabIndex = 4
        Me.三角関数計算r1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'xTb
        '
        Me.xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xTb.Location = New System.Drawing.Point(594, 68)
        Me.xTb.Name = "xTb"
        Me.xTb.Size = New System.Drawing.Size(65, 19)
        Me.xTb.TabIndex = 4
        Me.xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'yTb
        '
        Me.yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.yTb.Location = New System.Drawing.Point(643, 42)
        Me.yTb.Name = "yTb"
        Me.yTb.Size = New System.Drawing.Size(65, 19)
        Me.yTb.TabIndex = 4
        Me.yTb.Text = "3000"
        Me.yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '半計rTb
        '
        Me.半計rTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.半計rTb.Location = New System.Drawing.Point(528, 42)
        Me.半計rTb.Name = "半計rTb"
        Me.半計rTb.Size = New System.Drawing.Size(65, 19)
        Me.半計rTb.TabIndex = 4
        Me.半計rTb.Text = "5000"
        Me.半計rTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(620, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "ｙ="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(590, 295)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "ラジアン"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(616, 221)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 12)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "ラジアン="
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(616, 390)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "ys"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(665, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 12)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "三平方の定理"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(789, 480)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 12)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "θ ="
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(616, 157)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 12)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "y1="
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(640, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 12)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "θ ="
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(662, 480)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 12)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "θ °="
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(789, 424)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 12)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "θ ="
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(513, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 12)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "θ °="
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(507, 457)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 12)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "旋回角度-15"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(662, 424)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "θ °="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(494, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "３．          度旋回すると"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(501, 293)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 12)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "θ ="
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(494, 221)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 12)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "角度 ="
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(507, 390)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "xs"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(507, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "X =(R²-YL²)^² ="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(507, 157)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 12)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "r1="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(507, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "r="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(493, 361)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(245, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "４．P0時P3の位置の位置である時、P4の位置は？"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(493, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(209, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "２．計算は第2象限であるから、ｘ はマイナス"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(493, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "１．第1象限ｒ及びｙよりｘを算出"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(7, 314)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(443, 254)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        '三角関数図1Pc
        '
        Me.三角関数図1Pc.Image = CType(resources.GetObject("三角関数図1Pc.Image"), System.Drawing.Image)
        Me.三角関数図1Pc.Location = New System.Drawing.Point(3, 6)
        Me.三角関数図1Pc.Name = "三角関数図1Pc"
        Me.三角関数図1Pc.Size = New System.Drawing.Size(446, 294)
        Me.三角関数図1Pc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.三角関数図1Pc.TabIndex = 0
        Me.三角関数図1Pc.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(501, 480)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(144, 12)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "P4(              ,               )"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(501, 424)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(144, 12)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "P3(              ,               )"
        '
        '説明1Tp
        '
        Me.説明1Tp.AutoScroll = True
        Me.説明1Tp.Controls.Add(Me.PictureBox4)
        Me.説明1Tp.Controls.Add(Me.PictureBox3)
        Me.説明1Tp.Controls.Add(Me.PictureBox2)
        Me.説明1Tp.Location = New System.Drawing.Point(4, 22)
        Me.説明1Tp.Name = "説明1Tp"
        Me.説明1Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.説明1Tp.Size = New System.Drawing.Size(962, 574)
        Me.説明1Tp.TabIndex = 1
        Me.説明1Tp.Text = "説明1"
        Me.説明1Tp.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 508)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(665, 222)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 254)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(662, 248)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(659, 241)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        '説明2Tp
        '
        Me.説明2Tp.Controls.Add(Me.説明2A実行Bt)
        Me.説明2Tp.Controls.Add(Me.Radian4_Tb)
        Me.説明2Tp.Controls.Add(Me.Radian3_Tb)
        Me.説明2Tp.Controls.Add(Me.y3_Tb)
        Me.説明2Tp.Controls.Add(Me.x3_Tb)
        Me.説明2Tp.Controls.Add(Me.r3_Tb)
        Me.説明2Tp.Controls.Add(Me.angle4Tb)
        Me.説明2Tp.Controls.Add(Me.Radian2_Tb)
        Me.説明2Tp.Controls.Add(Me.y2_Tb)
        Me.説明2Tp.Controls.Add(Me.x2_Tb)
        Me.説明2Tp.Controls.Add(Me.r2_Tb)
        Me.説明2Tp.Controls.Add(Me.Radian1_Tb)
        Me.説明2Tp.Controls.Add(Me.y1_Tb)
        Me.説明2Tp.Controls.Add(Me.x1_Tb)
        Me.説明2Tp.Controls.Add(Me.r1_Tb)
        Me.説明2Tp.Controls.Add(Me.RadianTb)
        Me.説明2Tp.Controls.Add(Me.隣辺Tb)
        Me.説明2Tp.Controls.Add(Me.Label74)
        Me.説明2Tp.Controls.Add(Me.Label73)
        Me.説明2Tp.Controls.Add(Me.Label58)
        Me.説明2Tp.Controls.Add(Me.Label57)
        Me.説明2Tp.Controls.Add(Me.対辺Tb)
        Me.説明2Tp.Controls.Add(Me.Label56)
        Me.説明2Tp.Controls.Add(Me.Label72)
        Me.説明2Tp.Controls.Add(Me.Label70)
        Me.説明2Tp.Controls.Add(Me.Label67)
        Me.説明2Tp.Controls.Add(Me.Label64)
        Me.説明2Tp.Controls.Add(Me.Label61)
        Me.説明2Tp.Controls.Add(Me.斜辺Tb)
        Me.説明2Tp.Controls.Add(Me.Label71)
        Me.説明2Tp.Controls.Add(Me.Label69)
        Me.説明2Tp.Controls.Add(Me.Label66)
        Me.説明2Tp.Controls.Add(Me.Label63)
        Me.説明2Tp.Controls.Add(Me.Label60)
        Me.説明2Tp.Controls.Add(Me.Label54)
        Me.説明2Tp.Controls.Add(Me.Label68)
        Me.説明2Tp.Controls.Add(Me.Label65)
        Me.説明2Tp.Controls.Add(Me.Label62)
        Me.説明2Tp.Controls.Add(Me.Label59)
        Me.説明2Tp.Controls.Add(Me.Label55)
        Me.説明2Tp.Controls.Add(Me.PictureBox5)
        Me.説明2Tp.Location = New System.Drawing.Point(4, 22)
        Me.説明2Tp.Name = "説明2Tp"
        Me.説明2Tp.Size = New System.Drawing.Size(962, 574)
        Me.説明2Tp.TabIndex = 2
        Me.説明2Tp.Text = "説明2"
        Me.説明2Tp.UseVisualStyleBackColor = True
        '
        '説明2A実行Bt
        '
        Me.説明2A実行Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.説明2A実行Bt.Location = New System.Drawing.Point(728, 110)
        Me.説明2A実行Bt.Name = "説明2A実行Bt"
        Me.説明2A実行Bt.Size = New System.Drawing.Size(136, 23)
        Me.説明2A実行Bt.TabIndex = 9
        Me.説明2A実行Bt.Text = "説明2A実行"
        Me.説明2A実行Bt.UseVisualStyleBackColor = False
        '
        'Radian4_Tb
        '
        Me.Radian4_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radian4_Tb.Location = New System.Drawing.Point(591, 476)
        Me.Radian4_Tb.Name = "Radian4_Tb"
        Me.Radian4_Tb.Size = New System.Drawing.Size(53, 19)
        Me.Radian4_Tb.TabIndex = 7
        Me.Radian4_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radian3_Tb
        '
        Me.Radian3_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radian3_Tb.Location = New System.Drawing.Point(591, 412)
        Me.Radian3_Tb.Name = "Radian3_Tb"
        Me.Radian3_Tb.Size = New System.Drawing.Size(53, 19)
        Me.Radian3_Tb.TabIndex = 7
        Me.Radian3_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'y3_Tb
        '
        Me.y3_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.y3_Tb.Location = New System.Drawing.Point(591, 326)
        Me.y3_Tb.Name = "y3_Tb"
        Me.y3_Tb.Size = New System.Drawing.Size(53, 19)
        Me.y3_Tb.TabIndex = 7
        Me.y3_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x3_Tb
        '
        Me.x3_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x3_Tb.Location = New System.Drawing.Point(591, 242)
        Me.x3_Tb.Name = "x3_Tb"
        Me.x3_Tb.Size = New System.Drawing.Size(53, 19)
        Me.x3_Tb.TabIndex = 7
        Me.x3_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'r3_Tb
        '
        Me.r3_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.r3_Tb.Location = New System.Drawing.Point(591, 157)
        Me.r3_Tb.Name = "r3_Tb"
        Me.r3_Tb.Size = New System.Drawing.Size(53, 19)
        Me.r3_Tb.TabIndex = 7
        Me.r3_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'angle4Tb
        '
        Me.angle4Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.angle4Tb.Location = New System.Drawing.Point(591, 451)
        Me.angle4Tb.Name = "angle4Tb"
        Me.angle4Tb.Size = New System.Drawing.Size(53, 19)
        Me.angle4Tb.TabIndex = 7
        Me.angle4Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radian2_Tb
        '
        Me.Radian2_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radian2_Tb.Location = New System.Drawing.Point(591, 387)
        Me.Radian2_Tb.Name = "Radian2_Tb"
        Me.Radian2_Tb.Size = New System.Drawing.Size(53, 19)
        Me.Radian2_Tb.TabIndex = 7
        Me.Radian2_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'y2_Tb
        '
        Me.y2_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.y2_Tb.Location = New System.Drawing.Point(591, 301)
        Me.y2_Tb.Name = "y2_Tb"
        Me.y2_Tb.Size = New System.Drawing.Size(53, 19)
        Me.y2_Tb.TabIndex = 7
        Me.y2_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x2_Tb
        '
        Me.x2_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x2_Tb.Location = New System.Drawing.Point(591, 217)
        Me.x2_Tb.Name = "x2_Tb"
        Me.x2_Tb.Size = New System.Drawing.Size(53, 19)
        Me.x2_Tb.TabIndex = 7
        Me.x2_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'r2_Tb
        '
        Me.r2_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.r2_Tb.Location = New System.Drawing.Point(591, 132)
        Me.r2_Tb.Name = "r2_Tb"
        Me.r2_Tb.Size = New System.Drawing.Size(53, 19)
        Me.r2_Tb.TabIndex = 7
        Me.r2_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Radian1_Tb
        '
        Me.Radian1_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Radian1_Tb.Location = New System.Drawing.Point(591, 362)
        Me.Radian1_Tb.Name = "Radian1_Tb"
        Me.Radian1_Tb.Size = New System.Drawing.Size(53, 19)
        Me.Radian1_Tb.TabIndex = 7
        Me.Radian1_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'y1_Tb
        '
        Me.y1_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.y1_Tb.Location = New System.Drawing.Point(591, 276)
        Me.y1_Tb.Name = "y1_Tb"
        Me.y1_Tb.Size = New System.Drawing.Size(53, 19)
        Me.y1_Tb.TabIndex = 7
        Me.y1_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'x1_Tb
        '
        Me.x1_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.x1_Tb.Location = New System.Drawing.Point(591, 192)
        Me.x1_Tb.Name = "x1_Tb"
        Me.x1_Tb.Size = New System.Drawing.Size(53, 19)
        Me.x1_Tb.TabIndex = 7
        Me.x1_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'r1_Tb
        '
        Me.r1_Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.r1_Tb.Location = New System.Drawing.Point(591, 107)
        Me.r1_Tb.Name = "r1_Tb"
        Me.r1_Tb.Size = New System.Drawing.Size(53, 19)
        Me.r1_Tb.TabIndex = 7
        Me.r1_Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadianTb
        '
        Me.RadianTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadianTb.Location = New System.Drawing.Point(715, 37)
        Me.RadianTb.Name = "RadianTb"
        Me.RadianTb.Size = New System.Drawing.Size(53, 19)
        Me.RadianTb.TabIndex = 7
        Me.RadianTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '隣辺Tb
        '
        Me.隣辺Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.隣辺Tb.Location = New System.Drawing.Point(624, 37)
        Me.隣辺Tb.Name = "隣辺Tb"
        Me.隣辺Tb.Size = New System.Drawing.Size(53, 19)
        Me.隣辺Tb.TabIndex = 7
        Me.隣辺Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(650, 479)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(41, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "ラジアン"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(650, 454)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 12)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "角度"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(774, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(73, 12)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "角度(ラジアン)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(693, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "θ"
        '
        '対辺Tb
        '
        Me.対辺Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.対辺Tb.Location = New System.Drawing.Point(486, 37)
        Me.対辺Tb.Name = "対辺Tb"
        Me.対辺Tb.Size = New System.Drawing.Size(53, 19)
        Me.対辺Tb.TabIndex = 7
        Me.対辺Tb.Text = "30"
        Me.対辺Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(589, 40)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 12)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "隣辺"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(322, 479)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(217, 12)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "角度からラジアンへ変換  = 角度 / 180 * π"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(322, 415)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(259, 12)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "ラジアン を y と x から求める  ラジアン3＝Atan(y / x)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(322, 329)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(227, 12)
        Me.Label67.TabIndex = 6
        Me.Label67.Text = "y を r と x から求める  y3=√(r ^ 2) - (x ^ 2))"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(322, 245)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(265, 12)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "x を ラジアン と r から求める  x3 =√((r ^ 2) - (y ^ 2))"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(322, 160)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(231, 12)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "r を y と x から求める  r3=√((x ^ 2) + (y ^ 2))"
        '
        '斜辺Tb
        '
        Me.斜辺Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.斜辺Tb.Location = New System.Drawing.Point(382, 37)
        Me.斜辺Tb.Name = "斜辺Tb"
        Me.斜辺Tb.Size = New System.Drawing.Size(52, 19)
        Me.斜辺Tb.TabIndex = 8
        Me.斜辺Tb.Text = "50"
        Me.斜辺Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(322, 454)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(223, 12)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "ラジアンから角度へ変換  =180/ π＊ラジアン "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(322, 390)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(257, 12)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "ラジアン を x と r から求める  ラジアン2＝Acos(x / r)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(322, 304)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(247, 12)
        Me.Label66.TabIndex = 6
        Me.Label66.Text = "y を ラジアン と x から求める  y2=Tan(Radian) * x"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(322, 220)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(244, 12)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "ｘを y と ラジアン から求める  x2= y / Sin(Radian)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(322, 135)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(244, 12)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "r を y と ラジアン から求める  r2= y / Sin(Radian)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(457, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 12)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "対辺"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(322, 365)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(254, 12)
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "ラジアン を y と r から求める  ラジアン1＝Asin(y / r)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(322, 279)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(240, 12)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "y を ラジアン と r から求める  y1=Sin(Radian) * r"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(322, 195)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(244, 12)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "x を ラジアン と r から求める  x1=Cos(Radian) * r"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(322, 110)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(252, 12)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "r を x と ラジアン から求める  r1 = x / Cos(Radian)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(347, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 12)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "斜辺"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(28, 62)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(240, 209)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        '説明3Tp
        '
        Me.説明3Tp.Controls.Add(Me.TabControl5)
        Me.説明3Tp.Controls.Add(Me.TabControl4)
        Me.説明3Tp.Location = New System.Drawing.Point(4, 22)
        Me.説明3Tp.Name = "説明3Tp"
        Me.説明3Tp.Size = New System.Drawing.Size(962, 574)
        Me.説明3Tp.TabIndex = 3
        Me.説明3Tp.Text = "説明3"
        Me.説明3Tp.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.計算手順1Tp)
        Me.TabControl5.Controls.Add(Me.計算手順2Tp)
        Me.TabControl5.Controls.Add(Me.計算手順3Tp)
        Me.TabControl5.Location = New System.Drawing.Point(8, 157)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(941, 417)
        Me.TabControl5.TabIndex = 2
        '
        '計算手順1Tp
        '
        Me.計算手順1Tp.Controls.Add(Me.説明3計算開始Bt)
        Me.計算手順1Tp.Controls.Add(Me.TextBox29)
        Me.計算手順1Tp.Controls.Add(Me.車種選択2Cb)
        Me.計算手順1Tp.Controls.Add(Me.TextBox23)
        Me.計算手順1Tp.Controls.Add(Me.TextBox17)
        Me.計算手順1Tp.Controls.Add(Me.TextBox28)
        Me.計算手順1Tp.Controls.Add(Me.TextBox22)
        Me.計算手順1Tp.Controls.Add(Me.TextBox14)
        Me.計算手順1Tp.Controls.Add(Me.TextBox11)
        Me.計算手順1Tp.Controls.Add(Me.TextBox9)
        Me.計算手順1Tp.Controls.Add(Me.TextBox5)
        Me.計算手順1Tp.Controls.Add(Me.Label100)
        Me.計算手順1Tp.Controls.Add(Me.Label95)
        Me.計算手順1Tp.Controls.Add(Me.Label90)
        Me.計算手順1Tp.Controls.Add(Me.Label99)
        Me.計算手順1Tp.Controls.Add(Me.Label94)
        Me.計算手順1Tp.Controls.Add(Me.Label88)
        Me.計算手順1Tp.Controls.Add(Me.Label86)
        Me.計算手順1Tp.Controls.Add(Me.Label101)
        Me.計算手順1Tp.Controls.Add(Me.Label85)
        Me.計算手順1Tp.Controls.Add(Me.Label81)
        Me.計算手順1Tp.Controls.Add(Me.TextBox27)
        Me.計算手順1Tp.Controls.Add(Me.TextBox21)
        Me.計算手順1Tp.Controls.Add(Me.TextBox16)
        Me.計算手順1Tp.Controls.Add(Me.TextBox26)
        Me.計算手順1Tp.Controls.Add(Me.TextBox20)
        Me.計算手順1Tp.Controls.Add(Me.TextBox13)
        Me.計算手順1Tp.Controls.Add(Me.TextBox10)
        Me.計算手順1Tp.Controls.Add(Me.TextBox8)
        Me.計算手順1Tp.Controls.Add(Me.TextBox4)
        Me.計算手順1Tp.Controls.Add(Me.TextBox25)
        Me.計算手順1Tp.Controls.Add(Me.TextBox19)
        Me.計算手順1Tp.Controls.Add(Me.TextBox15)
        Me.計算手順1Tp.Controls.Add(Me.TextBox24)
        Me.計算手順1Tp.Controls.Add(Me.TextBox18)
        Me.計算手順1Tp.Controls.Add(Me.TextBox12)
        Me.計算手順1Tp.Controls.Add(Me.TextBox6)
        Me.計算手順1Tp.Controls.Add(Me.TextBox7)
        Me.計算手順1Tp.Controls.Add(Me.TextBox2)
        Me.計算手順1Tp.Controls.Add(Me.TextBox1)
        Me.計算手順1Tp.Controls.Add(Me.Label98)
        Me.計算手順1Tp.Controls.Add(Me.Label93)
        Me.計算手順1Tp.Controls.Add(Me.隣辺XL)
        Me.計算手順1Tp.Controls.Add(Me.Label97)
        Me.計算手順1Tp.Controls.Add(Me.Label92)
        Me.計算手順1Tp.Controls.Add(Me.Label89)
        Me.計算手順1Tp.Controls.Add(Me.Label87)
        Me.計算手順1Tp.Controls.Add(Me.L2Tb)
        Me.計算手順1Tp.Controls.Add(Me.Label84)
        Me.計算手順1Tp.Controls.Add(Me.Label80)
        Me.計算手順1Tp.Controls.Add(Me.Label83)
        Me.計算手順1Tp.Controls.Add(Me.Label96)
        Me.計算手順1Tp.Controls.Add(Me.Label91)
        Me.計算手順1Tp.Controls.Add(Me.Label82)
        Me.計算手順1Tp.Controls.Add(Me.Label79)
        Me.計算手順1Tp.Controls.Add(Me.Label76)
        Me.計算手順1Tp.Controls.Add(Me.R1Tb)
        Me.計算手順1Tp.Controls.Add(Me.Label77)
        Me.計算手順1Tp.Controls.Add(Me.Label78)
        Me.計算手順1Tp.Controls.Add(Me.Label75)
        Me.計算手順1Tp.Controls.Add(Me.PictureBox6)
        Me.計算手順1Tp.Location = New System.Drawing.Point(4, 22)
        Me.計算手順1Tp.Name = "計算手順1Tp"
        Me.計算手順1Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.計算手順1Tp.Size = New System.Drawing.Size(933, 391)
        Me.計算手順1Tp.TabIndex = 0
        Me.計算手順1Tp.Text = "計算手順1"
        Me.計算手順1Tp.UseVisualStyleBackColor = True
        '
        '説明3計算開始Bt
        '
        Me.説明3計算開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.説明3計算開始Bt.Location = New System.Drawing.Point(804, 6)
        Me.説明3計算開始Bt.Name = "説明3計算開始Bt"
        Me.説明3計算開始Bt.Size = New System.Drawing.Size(123, 23)
        Me.説明3計算開始Bt.TabIndex = 4
        Me.説明3計算開始Bt.Text = "説明3計算開始"
        Me.説明3計算開始Bt.UseVisualStyleBackColor = False
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox29.Location = New System.Drawing.Point(625, 341)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(53, 19)
        Me.TextBox29.TabIndex = 16
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車種選択2Cb
        '
        Me.車種選択2Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車種選択2Cb.FormattingEnabled = True
        Me.車種選択2Cb.Location = New System.Drawing.Point(648, 6)
        Me.車種選択2Cb.Name = "車種選択2Cb"
        Me.車種選択2Cb.Size = New System.Drawing.Size(132, 20)
        Me.車種選択2Cb.TabIndex = 3
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox23.Location = New System.Drawing.Point(625, 267)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(53, 19)
        Me.TextBox23.TabIndex = 16
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(623, 193)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(53, 19)
        Me.TextBox17.TabIndex = 16
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox28.Location = New System.Drawing.Point(625, 313)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(53, 19)
        Me.TextBox28.TabIndex = 16
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox22.Location = New System.Drawing.Point(625, 239)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(53, 19)
        Me.TextBox22.TabIndex = 16
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox14.Location = New System.Drawing.Point(623, 165)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(53, 19)
        Me.TextBox14.TabIndex = 16
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox11.Location = New System.Drawing.Point(623, 140)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(53, 19)
        Me.TextBox11.TabIndex = 16
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox9.Location = New System.Drawing.Point(623, 115)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(53, 19)
        Me.TextBox9.TabIndex = 16
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(768, 68)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 19)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(597, 344)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(22, 12)
        Me.Label100.TabIndex = 15
        Me.Label100.Text = "Phr"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(597, 270)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(20, 12)
        Me.Label95.TabIndex = 15
        Me.Label95.Text = "Pfr"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(595, 196)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(22, 12)
        Me.Label90.TabIndex = 15
        Me.Label90.Text = "Pdr"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(597, 316)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(22, 12)
        Me.Label99.TabIndex = 15
        Me.Label99.Text = "Pgr"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(597, 242)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(22, 12)
        Me.Label94.TabIndex = 15
        Me.Label94.Text = "Per"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(595, 168)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(22, 12)
        Me.Label88.TabIndex = 15
        Me.Label88.Text = "Pcr"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(595, 143)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 12)
        Me.Label86.TabIndex = 15
        Me.Label86.Text = "Pbr"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(740, 200)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(127, 16)
        Me.Label101.TabIndex = 15
        Me.Label101.Text = "未完（削除予定）"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(595, 118)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(22, 12)
        Me.Label85.TabIndex = 15
        Me.Label85.Text = "Par"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(721, 71)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(41, 12)
        Me.Label81.TabIndex = 15
        Me.Label81.Text = "ラジアン"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox27.Location = New System.Drawing.Point(513, 341)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(53, 19)
        Me.TextBox27.TabIndex = 12
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox21.Location = New System.Drawing.Point(513, 267)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(53, 19)
        Me.TextBox21.TabIndex = 12
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox16.Location = New System.Drawing.Point(511, 193)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(53, 19)
        Me.TextBox16.TabIndex = 12
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox26.Location = New System.Drawing.Point(513, 313)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(53, 19)
        Me.TextBox26.TabIndex = 12
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox20.Location = New System.Drawing.Point(513, 239)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(53, 19)
        Me.TextBox20.TabIndex = 12
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox13.Location = New System.Drawing.Point(511, 165)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(53, 19)
        Me.TextBox13.TabIndex = 12
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox10.Location = New System.Drawing.Point(511, 140)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(53, 19)
        Me.TextBox10.TabIndex = 12
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox8.Location = New System.Drawing.Point(511, 115)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(53, 19)
        Me.TextBox8.TabIndex = 12
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(648, 68)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(53, 19)
        Me.TextBox4.TabIndex = 12
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox25.Location = New System.Drawing.Point(448, 341)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(53, 19)
        Me.TextBox25.TabIndex = 12
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox19.Location = New System.Drawing.Point(448, 267)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(53, 19)
        Me.TextBox19.TabIndex = 12
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox15.Location = New System.Drawing.Point(446, 193)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(53, 19)
        Me.TextBox15.TabIndex = 12
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox24.Location = New System.Drawing.Point(448, 313)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(53, 19)
        Me.TextBox24.TabIndex = 12
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(448, 239)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(53, 19)
        Me.TextBox18.TabIndex = 12
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox12.Location = New System.Drawing.Point(446, 165)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(53, 19)
        Me.TextBox12.TabIndex = 12
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox6.Location = New System.Drawing.Point(446, 140)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(53, 19)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox7.Location = New System.Drawing.Point(446, 115)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(53, 19)
        Me.TextBox7.TabIndex = 12
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(583, 68)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(53, 19)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(451, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(53, 19)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(401, 344)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(176, 12)
        Me.Label98.TabIndex = 9
        Me.Label98.Text = "Ph座標(                ,               )"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(401, 270)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(174, 12)
        Me.Label93.TabIndex = 9
        Me.Label93.Text = "Pf座標(                ,               )"
        '
        '隣辺XL
        '
        Me.隣辺XL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.隣辺XL.Location = New System.Drawing.Point(698, 37)
        Me.隣辺XL.Name = "隣辺XL"
        Me.隣辺XL.Size = New System.Drawing.Size(53, 19)
        Me.隣辺XL.TabIndex = 12
        Me.隣辺XL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(401, 316)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(176, 12)
        Me.Label97.TabIndex = 9
        Me.Label97.Text = "Pg座標(                ,               )"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(401, 242)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(176, 12)
        Me.Label92.TabIndex = 9
        Me.Label92.Text = "Pe座標(                ,               )"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(399, 196)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(176, 12)
        Me.Label89.TabIndex = 9
        Me.Label89.Text = "Pd座標(                ,               )"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(399, 168)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(176, 12)
        Me.Label87.TabIndex = 9
        Me.Label87.Text = "Pc座標(                ,               )"
        '
        'L2Tb
        '
        Me.L2Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.L2Tb.Location = New System.Drawing.Point(563, 37)
        Me.L2Tb.Name = "L2Tb"
        Me.L2Tb.Size = New System.Drawing.Size(53, 19)
        Me.L2Tb.TabIndex = 13
        Me.L2Tb.Text = "30"
        Me.L2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(399, 143)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(176, 12)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "Pb座標(                ,               )"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(518, 71)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(197, 12)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "基点1座標(                ,                )"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(399, 118)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(176, 12)
        Me.Label83.TabIndex = 9
        Me.Label83.Text = "Pa座標(                ,               )"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(399, 298)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(53, 12)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "後輪軸寸"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(399, 224)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(53, 12)
        Me.Label91.TabIndex = 9
        Me.Label91.Text = "前輪軸寸"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(399, 100)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(53, 12)
        Me.Label82.TabIndex = 9
        Me.Label82.Text = "車体外寸"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(399, 71)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 12)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "初角度"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(646, 40)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(46, 12)
        Me.Label76.TabIndex = 9
        Me.Label76.Text = "隣辺 XL"
        '
        'R1Tb
        '
        Me.R1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.R1Tb.Location = New System.Drawing.Point(448, 37)
        Me.R1Tb.Name = "R1Tb"
        Me.R1Tb.Size = New System.Drawing.Size(52, 19)
        Me.R1Tb.TabIndex = 14
        Me.R1Tb.Text = "50"
        Me.R1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(514, 40)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 12)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "対辺 L2"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(404, 40)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(41, 12)
        Me.Label78.TabIndex = 11
        Me.Label78.Text = "斜辺 R"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(387, 17)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(234, 12)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "1.入力値を設定 (データはトラック寸法.xlsx読込)"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(357, 389)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        '計算手順2Tp
        '
        Me.計算手順2Tp.Location = New System.Drawing.Point(4, 22)
        Me.計算手順2Tp.Name = "計算手順2Tp"
        Me.計算手順2Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.計算手順2Tp.Size = New System.Drawing.Size(933, 391)
        Me.計算手順2Tp.TabIndex = 1
        Me.計算手順2Tp.Text = "計算手順2"
        Me.計算手順2Tp.UseVisualStyleBackColor = True
        '
        '計算手順3Tp
        '
        Me.計算手順3Tp.Location = New System.Drawing.Point(4, 22)
        Me.計算手順3Tp.Name = "計算手順3Tp"
        Me.計算手順3Tp.Size = New System.Drawing.Size(933, 391)
        Me.計算手順3Tp.TabIndex = 2
        Me.計算手順3Tp.Text = "計算手順3"
        Me.計算手順3Tp.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage1)
        Me.TabControl4.Controls.Add(Me.TabPage2)
        Me.TabControl4.Location = New System.Drawing.Point(4, 4)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(955, 147)
        Me.TabControl4.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.トラック寸法2Dgv)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(947, 121)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "トラック寸法"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'トラック寸法2Dgv
        '
        Me.トラック寸法2Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック寸法2Dgv.Location = New System.Drawing.Point(4, 4)
        Me.トラック寸法2Dgv.Name = "トラック寸法2Dgv"
        Me.トラック寸法2Dgv.RowTemplate.Height = 21
        Me.トラック寸法2Dgv.Size = New System.Drawing.Size(937, 111)
        Me.トラック寸法2Dgv.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(947, 121)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '三角関数表Tp
        '
        Me.三角関数表Tp.Controls.Add(Me.三角関数表_再表示Bt)
        Me.三角関数表Tp.Controls.Add(Me.三角関数表Dgv)
        Me.三角関数表Tp.Controls.Add(Me.ステップ30度Rb)
        Me.三角関数表Tp.Controls.Add(Me.ステップ10度Rb)
        Me.三角関数表Tp.Controls.Add(Me.ステップ5度Rb)
        Me.三角関数表Tp.Controls.Add(Me.ステップ1度Rb)
        Me.三角関数表Tp.Controls.Add(Me.ステップ01度Rb)
        Me.三角関数表Tp.Location = New System.Drawing.Point(4, 22)
        Me.三角関数表Tp.Name = "三角関数表Tp"
        Me.三角関数表Tp.Size = New System.Drawing.Size(962, 574)
        Me.三角関数表Tp.TabIndex = 4
        Me.三角関数表Tp.Text = "三角関数表"
        Me.三角関数表Tp.UseVisualStyleBackColor = True
        '
        '三角関数表_再表示Bt
        '
        Me.三角関数表_再表示Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.三角関数表_再表示Bt.Location = New System.Drawing.Point(710, 9)
        Me.三角関数表_再表示Bt.Name = "三角関数表_再表示Bt"
        Me.三角関数表_再表示Bt.Size = New System.Drawing.Size(140, 23)
        Me.三角関数表_再表示Bt.TabIndex = 2
        Me.三角関数表_再表示Bt.Text = "再表示"
        Me.三角関数表_再表示Bt.UseVisualStyleBackColor = False
        '
        '三角関数表Dgv
        '
        Me.三角関数表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.三角関数表Dgv.Location = New System.Drawing.Point(17, 40)
        Me.三角関数表Dgv.Name = "三角関数表Dgv"
        Me.三角関数表Dgv.RowTemplate.Height = 21
        Me.三角関数表Dgv.Size = New System.Drawing.Size(942, 517)
        Me.三角関数表Dgv.TabIndex = 1
        '
        'ステップ30度Rb
        '
        Me.ステップ30度Rb.AutoSize = True
        Me.ステップ30度Rb.Location = New System.Drawing.Point(572, 12)
        Me.ステップ30度Rb.Name = "ステップ30度Rb"
        Me.ステップ30度Rb.Size = New System.Drawing.Size(81, 16)
        Me.ステップ30度Rb.TabIndex = 0
        Me.ステップ30度Rb.Text = "ステップ30度"
        Me.ステップ30度Rb.UseVisualStyleBackColor = True
        '
        'ステップ10度Rb
        '
        Me.ステップ10度Rb.AutoSize = True
        Me.ステップ10度Rb.Location = New System.Drawing.Point(485, 12)
        Me.ステップ10度Rb.Name = "ステップ10度Rb"
        Me.ステップ10度Rb.Size = New System.Drawing.Size(81, 16)
        Me.ステップ10度Rb.TabIndex = 0
        Me.ステップ10度Rb.Text = "ステップ10度"
        Me.ステップ10度Rb.UseVisualStyleBackColor = True
        '
        'ステップ5度Rb
        '
        Me.ステップ5度Rb.AutoSize = True
        Me.ステップ5度Rb.Location = New System.Drawing.Point(404, 12)
        Me.ステップ5度Rb.Name = "ステップ5度Rb"
        Me.ステップ5度Rb.Size = New System.Drawing.Size(75, 16)
        Me.ステップ5度Rb.TabIndex = 0
        Me.ステップ5度Rb.Text = "ステップ5度"
        Me.ステップ5度Rb.UseVisualStyleBackColor = True
        '
        'ステップ1度Rb
        '
        Me.ステップ1度Rb.AutoSize = True
        Me.ステップ1度Rb.Checked = True
        Me.ステップ1度Rb.Location = New System.Drawing.Point(323, 12)
        Me.ステップ1度Rb.Name = "ステップ1度Rb"
        Me.ステップ1度Rb.Size = New System.Drawing.Size(75, 16)
        Me.ステップ1度Rb.TabIndex = 0
        Me.ステップ1度Rb.TabStop = True
        Me.ステップ1度Rb.Text = "ステップ1度"
        Me.ステップ1度Rb.UseVisualStyleBackColor = True
        '
        'ステップ01度Rb
        '
        Me.ステップ01度Rb.AutoSize = True
        Me.ステップ01度Rb.Location = New System.Drawing.Point(234, 12)
        Me.ステップ01度Rb.Name = "ステップ01度Rb"
        Me.ステップ01度Rb.Size = New System.Drawing.Size(83, 16)
        Me.ステップ01度Rb.TabIndex = 0
        Me.ステップ01度Rb.Text = "ステップ0.1度"
        Me.ステップ01度Rb.UseVisualStyleBackColor = True
        '
        '三角関数_象限Tp
        '
        Me.三角関数_象限Tp.Controls.Add(Me.拡大図Rb)
        Me.三角関数_象限Tp.Controls.Add(Me.全体図Rb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label102)
        Me.三角関数_象限Tp.Controls.Add(Me.Label53)
        Me.三角関数_象限Tp.Controls.Add(Me.車間2クリアランスBt)
        Me.三角関数_象限Tp.Controls.Add(Me.車間ATb)
        Me.三角関数_象限Tp.Controls.Add(Me.着床時Pb_yTb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label36)
        Me.三角関数_象限Tp.Controls.Add(Me.角度2Tb)
        Me.三角関数_象限Tp.Controls.Add(Me.角度1Tb)
        Me.三角関数_象限Tp.Controls.Add(Me.xxTb)
        Me.三角関数_象限Tp.Controls.Add(Me.ClrTb)
        Me.三角関数_象限Tp.Controls.Add(Me.P4_yTb)
        Me.三角関数_象限Tp.Controls.Add(Me.P2_yTb)
        Me.三角関数_象限Tp.Controls.Add(Me.P1_yTb)
        Me.三角関数_象限Tp.Controls.Add(Me.直進距離Tb)
        Me.三角関数_象限Tp.Controls.Add(Me.P3_yTb)
        Me.三角関数_象限Tp.Controls.Add(Me.rrTb)
        Me.三角関数_象限Tp.Controls.Add(Me.yyTb)
        Me.三角関数_象限Tp.Controls.Add(Me.P4_xTb)
        Me.三角関数_象限Tp.Controls.Add(Me.P2_xTb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label49)
        Me.三角関数_象限Tp.Controls.Add(Me.Label48)
        Me.三角関数_象限Tp.Controls.Add(Me.P1_xTb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label46)
        Me.三角関数_象限Tp.Controls.Add(Me.Label52)
        Me.三角関数_象限Tp.Controls.Add(Me.Label51)
        Me.三角関数_象限Tp.Controls.Add(Me.旋回角度Tb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label44)
        Me.三角関数_象限Tp.Controls.Add(Me.P3_xTb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label42)
        Me.三角関数_象限Tp.Controls.Add(Me.Label47)
        Me.三角関数_象限Tp.Controls.Add(Me.Label40)
        Me.三角関数_象限Tp.Controls.Add(Me.Label45)
        Me.三角関数_象限Tp.Controls.Add(Me.Label50)
        Me.三角関数_象限Tp.Controls.Add(Me.着床時Pb_xTb)
        Me.三角関数_象限Tp.Controls.Add(Me.Label43)
        Me.三角関数_象限Tp.Controls.Add(Me.Label38)
        Me.三角関数_象限Tp.Controls.Add(Me.Label41)
        Me.三角関数_象限Tp.Controls.Add(Me.Label39)
        Me.三角関数_象限Tp.Controls.Add(Me.Label34)
        Me.三角関数_象限Tp.Controls.Add(Me.Label37)
        Me.三角関数_象限Tp.Controls.Add(Me.Label35)
        Me.三角関数_象限Tp.Controls.Add(Me.車間2クリアランスPb)
        Me.三角関数_象限Tp.Location = New System.Drawing.Point(4, 22)
        Me.三角関数_象限Tp.Name = "三角関数_象限Tp"
        Me.三角関数_象限Tp.Size = New System.Drawing.Size(962, 574)
        Me.三角関数_象限Tp.TabIndex = 5
        Me.三角関数_象限Tp.Text = "三角関数_象限"
        Me.三角関数_象限Tp.UseVisualStyleBackColor = True
        '
        '拡大図Rb
        '
        Me.拡大図Rb.AutoSize = True
        Me.拡大図Rb.Location = New System.Drawing.Point(13, 146)
        Me.拡大図Rb.Name = "拡大図Rb"
        Me.拡大図Rb.Size = New System.Drawing.Size(59, 16)
        Me.拡大図Rb.TabIndex = 12
        Me.拡大図Rb.Text = "拡大図"
        Me.拡大図Rb.UseVisualStyleBackColor = True
        '
        '全体図Rb
        '
        Me.全体図Rb.AutoSize = True
        Me.全体図Rb.Checked = True
        Me.全体図Rb.Location = New System.Drawing.Point(13, 124)
        Me.全体図Rb.Name = "全体図Rb"
        Me.全体図Rb.Size = New System.Drawing.Size(59, 16)
        Me.全体図Rb.TabIndex = 12
        Me.全体図Rb.TabStop = True
        Me.全体図Rb.Text = "全体図"
        Me.全体図Rb.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(488, 32)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(174, 12)
        Me.Label102.TabIndex = 11
        Me.Label102.Text = "車間2クリアランス＝Clr を求める"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(604, 330)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(127, 16)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = "未完（削除予定）"
        '
        '車間2クリアランスBt
        '
        Me.車間2クリアランスBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車間2クリアランスBt.Location = New System.Drawing.Point(819, 169)
        Me.車間2クリアランスBt.Name = "車間2クリアランスBt"
        Me.車間2クリアランスBt.Size = New System.Drawing.Size(123, 23)
        Me.車間2クリアランスBt.TabIndex = 9
        Me.車間2クリアランスBt.Text = "車間2クリアランス"
        Me.車間2クリアランスBt.UseVisualStyleBackColor = False
        '
        '車間ATb
        '
        Me.車間ATb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.車間ATb.Location = New System.Drawing.Point(800, 56)
        Me.車間ATb.Name = "車間ATb"
        Me.車間ATb.Size = New System.Drawing.Size(65, 19)
        Me.車間ATb.TabIndex = 7
        Me.車間ATb.Text = "5000"
        Me.車間ATb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '着床時Pb_yTb
        '
        Me.着床時Pb_yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.着床時Pb_yTb.Location = New System.Drawing.Point(685, 56)
        Me.着床時Pb_yTb.Name = "着床時Pb_yTb"
        Me.着床時Pb_yTb.Size = New System.Drawing.Size(44, 19)
        Me.着床時Pb_yTb.TabIndex = 7
        Me.着床時Pb_yTb.Text = "5000"
        Me.着床時Pb_yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(759, 59)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 12)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "車間2"
        '
        '角度2Tb
        '
        Me.角度2Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.角度2Tb.Location = New System.Drawing.Point(538, 271)
        Me.角度2Tb.Name = "角度2Tb"
        Me.角度2Tb.Size = New System.Drawing.Size(46, 19)
        Me.角度2Tb.TabIndex = 8
        Me.角度2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '角度1Tb
        '
        Me.角度1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.角度1Tb.Location = New System.Drawing.Point(823, 226)
        Me.角度1Tb.Name = "角度1Tb"
        Me.角度1Tb.Size = New System.Drawing.Size(46, 19)
        Me.角度1Tb.TabIndex = 8
        Me.角度1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'xxTb
        '
        Me.xxTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xxTb.Location = New System.Drawing.Point(607, 226)
        Me.xxTb.Name = "xxTb"
        Me.xxTb.Size = New System.Drawing.Size(46, 19)
        Me.xxTb.TabIndex = 8
        Me.xxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClrTb
        '
        Me.ClrTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClrTb.Location = New System.Drawing.Point(875, 271)
        Me.ClrTb.Name = "ClrTb"
        Me.ClrTb.Size = New System.Drawing.Size(46, 19)
        Me.ClrTb.TabIndex = 8
        Me.ClrTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P4_yTb
        '
        Me.P4_yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P4_yTb.Location = New System.Drawing.Point(754, 271)
        Me.P4_yTb.Name = "P4_yTb"
        Me.P4_yTb.Size = New System.Drawing.Size(46, 19)
        Me.P4_yTb.TabIndex = 8
        Me.P4_yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P2_yTb
        '
        Me.P2_yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P2_yTb.Location = New System.Drawing.Point(650, 178)
        Me.P2_yTb.Name = "P2_yTb"
        Me.P2_yTb.Size = New System.Drawing.Size(46, 19)
        Me.P2_yTb.TabIndex = 8
        Me.P2_yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P1_yTb
        '
        Me.P1_yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P1_yTb.Location = New System.Drawing.Point(650, 153)
        Me.P1_yTb.Name = "P1_yTb"
        Me.P1_yTb.Size = New System.Drawing.Size(46, 19)
        Me.P1_yTb.TabIndex = 8
        Me.P1_yTb.Text = "5000"
        Me.P1_yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '直進距離Tb
        '
        Me.直進距離Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.直進距離Tb.Location = New System.Drawing.Point(675, 121)
        Me.直進距離Tb.Name = "直進距離Tb"
        Me.直進距離Tb.Size = New System.Drawing.Size(46, 19)
        Me.直進距離Tb.TabIndex = 8
        Me.直進距離Tb.Text = "5000"
        Me.直進距離Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P3_yTb
        '
        Me.P3_yTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P3_yTb.Location = New System.Drawing.Point(624, 87)
        Me.P3_yTb.Name = "P3_yTb"
        Me.P3_yTb.Size = New System.Drawing.Size(46, 19)
        Me.P3_yTb.TabIndex = 8
        Me.P3_yTb.Text = "5000"
        Me.P3_yTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rrTb
        '
        Me.rrTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rrTb.Location = New System.Drawing.Point(702, 226)
        Me.rrTb.Name = "rrTb"
        Me.rrTb.Size = New System.Drawing.Size(46, 19)
        Me.rrTb.TabIndex = 8
        Me.rrTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'yyTb
        '
        Me.yyTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.yyTb.Location = New System.Drawing.Point(518, 226)
        Me.yyTb.Name = "yyTb"
        Me.yyTb.Size = New System.Drawing.Size(46, 19)
        Me.yyTb.TabIndex = 8
        Me.yyTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P4_xTb
        '
        Me.P4_xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P4_xTb.Location = New System.Drawing.Point(639, 271)
        Me.P4_xTb.Name = "P4_xTb"
        Me.P4_xTb.Size = New System.Drawing.Size(46, 19)
        Me.P4_xTb.TabIndex = 8
        Me.P4_xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P2_xTb
        '
        Me.P2_xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P2_xTb.Location = New System.Drawing.Point(535, 178)
        Me.P2_xTb.Name = "P2_xTb"
        Me.P2_xTb.Size = New System.Drawing.Size(46, 19)
        Me.P2_xTb.TabIndex = 8
        Me.P2_xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(500, 274)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 12)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "角度2"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(785, 229)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 12)
        Me.Label48.TabIndex = 6
        Me.Label48.Text = "角度1"
        '
        'P1_xTb
        '
        Me.P1_xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P1_xTb.Location = New System.Drawing.Point(535, 153)
        Me.P1_xTb.Name = "P1_xTb"
        Me.P1_xTb.Size = New System.Drawing.Size(46, 19)
        Me.P1_xTb.TabIndex = 8
        Me.P1_xTb.Text = "5000"
        Me.P1_xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(590, 229)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 12)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "x"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(841, 274)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 12)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "Clr"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(720, 274)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 12)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "P4_y"
        '
        '旋回角度Tb
        '
        Me.旋回角度Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.旋回角度Tb.Location = New System.Drawing.Point(560, 121)
        Me.旋回角度Tb.Name = "旋回角度Tb"
        Me.旋回角度Tb.Size = New System.Drawing.Size(46, 19)
        Me.旋回角度Tb.TabIndex = 8
        Me.旋回角度Tb.Text = "45"
        Me.旋回角度Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(616, 181)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 12)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "P2_y"
        '
        'P3_xTb
        '
        Me.P3_xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.P3_xTb.Location = New System.Drawing.Point(534, 87)
        Me.P3_xTb.Name = "P3_xTb"
        Me.P3_xTb.Size = New System.Drawing.Size(46, 19)
        Me.P3_xTb.TabIndex = 8
        Me.P3_xTb.Text = "5000"
        Me.P3_xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(616, 156)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(28, 12)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "P1_y"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(687, 229)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(9, 12)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "r"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(616, 124)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "直進距離"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(500, 229)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 12)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "y"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(604, 274)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 12)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "P4_x"
        '
        '着床時Pb_xTb
        '
        Me.着床時Pb_xTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.着床時Pb_xTb.Location = New System.Drawing.Point(570, 56)
        Me.着床時Pb_xTb.Name = "着床時Pb_xTb"
        Me.着床時Pb_xTb.Size = New System.Drawing.Size(46, 19)
        Me.着床時Pb_xTb.TabIndex = 8
        Me.着床時Pb_xTb.Text = "5000"
        Me.着床時Pb_xTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(500, 181)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 12)
        Me.Label43.TabIndex = 6
        Me.Label43.Text = "P2_x"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(590, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 12)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "P3_y"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(500, 156)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 12)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "P1_x"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(500, 124)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "旋回角度"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(622, 59)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 12)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "着床時Pb_y"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(500, 90)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 12)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "P3_x"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(500, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 12)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "着床時Pb_x"
        '
        '車間2クリアランスPb
        '
        Me.車間2クリアランスPb.Image = CType(resources.GetObject("車間2クリアランスPb.Image"), System.Drawing.Image)
        Me.車間2クリアランスPb.Location = New System.Drawing.Point(3, 3)
        Me.車間2クリアランスPb.Name = "車間2クリアランスPb"
        Me.車間2クリアランスPb.Size = New System.Drawing.Size(470, 551)
        Me.車間2クリアランスPb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.車間2クリアランスPb.TabIndex = 0
        Me.車間2クリアランスPb.TabStop = False
        '
        '使用期限L
        '
        Me.使用期限L.AutoSize = True
        Me.使用期限L.Location = New System.Drawing.Point(1258, 840)
        Me.使用期限L.Name = "使用期限L"
        Me.使用期限L.Size = New System.Drawing.Size(123, 12)
        Me.使用期限L.TabIndex = 30
        Me.使用期限L.Text = " 使用期限: 2019/12/31"
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(882, 840)
        Me.著作権L.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(89, 12)
        Me.著作権L.TabIndex = 29
        Me.著作権L.Text = "サンプル工房"
        '
        '閉じるBt
        '
        Me.閉じるBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.閉じるBt.Location = New System.Drawing.Point(184, 835)
        Me.閉じるBt.Name = "閉じるBt"
        Me.閉じるBt.Size = New System.Drawing.Size(173, 23)
        Me.閉じるBt.TabIndex = 31
        Me.閉じるBt.Text = "閉じる(メニュー画面に戻る)"
        Me.閉じるBt.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.旋回幅Tb)
        Me.GroupBox4.Controls.Add(Me.車両ピッチ1Tb)
        Me.GroupBox4.Controls.Add(Me.車間2クリアランスTb)
        Me.GroupBox4.Controls.Add(Me.車体幅L)
        Me.GroupBox4.Controls.Add(Me.車間1クリアランスTb)
        Me.GroupBox4.Controls.Add(Me.車体長L)
        Me.GroupBox4.Controls.Add(Me.車間2Tb)
        Me.GroupBox4.Controls.Add(Me.車両ピッチL)
        Me.GroupBox4.Controls.Add(Me.車体長Tb)
        Me.GroupBox4.Controls.Add(Me.車間1L)
        Me.GroupBox4.Controls.Add(Me.車間1Tb)
        Me.GroupBox4.Controls.Add(Me.前方クリアランスTb)
        Me.GroupBox4.Controls.Add(Me.車体幅Tb)
        Me.GroupBox4.Controls.Add(Me.車間2L)
        Me.GroupBox4.Controls.Add(Me.必要旋回幅Tb)
        Me.GroupBox4.Controls.Add(Me.必要旋回幅L)
        Me.GroupBox4.Controls.Add(Me.車間1クリアランスL)
        Me.GroupBox4.Controls.Add(Me.車間2クリアランスL)
        Me.GroupBox4.Controls.Add(Me.前方クリアランスL)
        Me.GroupBox4.Controls.Add(Me.旋回幅L)
        Me.GroupBox4.Location = New System.Drawing.Point(1250, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(197, 282)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        '
        'トラック軌道計算From
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.閉じるBt)
        Me.Controls.Add(Me.使用期限L)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "トラック軌道計算From"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "トラック軌道計算"
        Me.TabControl1.ResumeLayout(False)
        Me.トラック軌跡図Tp.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.トラックの軌跡図Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.車体Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.データ一覧Tp.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.トラック寸法Tp.ResumeLayout(False)
        CType(Me.トラック寸法Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.トラック車体座標Tp.ResumeLayout(False)
        CType(Me.トラック車体座標Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.縮尺寸法Tp.ResumeLayout(False)
        CType(Me.トラック縮尺Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.セミトレーラ寸法Tp.ResumeLayout(False)
        CType(Me.セミトレーラ寸法Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.三角関数Tp.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.三角関数計算Tp.ResumeLayout(False)
        Me.三角関数計算Tp.PerformLayout()
        CType(Me.三角関数図1Pc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.説明1Tp.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.説明2Tp.ResumeLayout(False)
        Me.説明2Tp.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.説明3Tp.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.計算手順1Tp.ResumeLayout(False)
        Me.計算手順1Tp.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.トラック寸法2Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.三角関数表Tp.ResumeLayout(False)
        Me.三角関数表Tp.PerformLayout()
        CType(Me.三角関数表Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.三角関数_象限Tp.ResumeLayout(False)
        Me.三角関数_象限Tp.PerformLayout()
        CType(Me.車間2クリアランスPb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
