Partial Class T3_4出荷スペースFrom
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.出荷スペース計算開始Btn = New System.Windows.Forms.Button()
        Me.トラック仕様Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷コンテナ直積数Dgv = New System.Windows.Forms.DataGridView()
        Me.トラック別搬送機器積載数Dgv = New System.Windows.Forms.DataGridView()
        Me.輸送機器仕様Dgv = New System.Windows.Forms.DataGridView()
        Me.輸送機器別出荷コンテナ積載数Dgv = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.出荷方法3輸送機器積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法3トラック積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法2輸送機器積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法2トラック積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法1輸送機器積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法1トラック積載率Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法3全体比Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法2全体比Tb = New System.Windows.Forms.TextBox()
        Me.出荷方法1全体比Tb = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.出荷方法3輸送機器Cb = New System.Windows.Forms.ComboBox()
        Me.出荷方法2輸送機器Cb = New System.Windows.Forms.ComboBox()
        Me.出荷方法1輸送機器Cb = New System.Windows.Forms.ComboBox()
        Me.出荷方法3トラック車種Cb = New System.Windows.Forms.ComboBox()
        Me.出荷方法2トラック車種Cb = New System.Windows.Forms.ComboBox()
        Me.出荷方法1トラック車種Cb = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.トラック及び機器の諸元Tbc = New System.Windows.Forms.TabControl()
        Me.目隠し2Tp = New System.Windows.Forms.TabPage()
        Me.出荷スペース計算結果Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷段ボール計算Tp = New System.Windows.Forms.TabPage()
        Me.出荷段ボール計算Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷コンテナ計算Tp = New System.Windows.Forms.TabPage()
        Me.出荷コンテナ計算Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷バース数Tb = New System.Windows.Forms.TextBox()
        Me.出荷スペース面積Tb = New System.Windows.Forms.TextBox()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.出荷面積倍率Tb = New System.Windows.Forms.TextBox()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.T2_2B出荷スペースTc = New System.Windows.Forms.TabControl()
        Me.メインTp = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.指定出荷日Tb = New System.Windows.Forms.TextBox()
        Me.出荷ピーク物量比Tb = New System.Windows.Forms.TextBox()
        Me.指定出荷日L = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.出荷梱包計後の容積Dgv = New System.Windows.Forms.DataGridView()
        Me.出荷作業時間Tb = New System.Windows.Forms.TextBox()
        Me.バックデータTp = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.梱包方法Tb = New System.Windows.Forms.TextBox()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.有効期間L = New System.Windows.Forms.Label()
        Me.全出荷日数Tb = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.直積積載Tp = New System.Windows.Forms.TabPage()
        Me.パレット積載Tp = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.輸送機器積載Tp = New System.Windows.Forms.TabPage()
        Me.出荷コンテナPL化積載数Dgv = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.段ボールPL化トラック積載容量Dgv = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.説明Tp = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.スペース計算1入荷_閉じるTb = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.トラック仕様Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.出荷コンテナ直積数Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.トラック別搬送機器積載数Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.輸送機器仕様Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.輸送機器別出荷コンテナ積載数Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.トラック及び機器の諸元Tbc.SuspendLayout()
        Me.目隠し2Tp.SuspendLayout()
        CType(Me.出荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷段ボール計算Tp.SuspendLayout()
        CType(Me.出荷段ボール計算Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.出荷コンテナ計算Tp.SuspendLayout()
        CType(Me.出荷コンテナ計算Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T2_2B出荷スペースTc.SuspendLayout()
        Me.メインTp.SuspendLayout()
        CType(Me.出荷梱包計後の容積Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.バックデータTp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.直積積載Tp.SuspendLayout()
        Me.パレット積載Tp.SuspendLayout()
        Me.輸送機器積載Tp.SuspendLayout()
        CType(Me.出荷コンテナPL化積載数Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.段ボールPL化トラック積載容量Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.説明Tp.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        '出荷スペース計算開始Btn
        '
        Me.出荷スペース計算開始Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷スペース計算開始Btn.Location = New System.Drawing.Point(783, 610)
        Me.出荷スペース計算開始Btn.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース計算開始Btn.Name = "出荷スペース計算開始Btn"
        Me.出荷スペース計算開始Btn.Size = New System.Drawing.Size(697, 34)
        Me.出荷スペース計算開始Btn.TabIndex = 17
        Me.出荷スペース計算開始Btn.Text = "出荷スペース 再計算"
        Me.出荷スペース計算開始Btn.UseVisualStyleBackColor = False
        '
        'トラック仕様Dgv
        '
        Me.トラック仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック仕様Dgv.Location = New System.Drawing.Point(10, 40)
        Me.トラック仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック仕様Dgv.Name = "トラック仕様Dgv"
        Me.トラック仕様Dgv.ReadOnly = True
        Me.トラック仕様Dgv.RowHeadersWidth = 62
        Me.トラック仕様Dgv.RowTemplate.Height = 21
        Me.トラック仕様Dgv.Size = New System.Drawing.Size(2250, 330)
        Me.トラック仕様Dgv.TabIndex = 0
        '
        '出荷コンテナ直積数Dgv
        '
        Me.出荷コンテナ直積数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナ直積数Dgv.Location = New System.Drawing.Point(10, 420)
        Me.出荷コンテナ直積数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ直積数Dgv.Name = "出荷コンテナ直積数Dgv"
        Me.出荷コンテナ直積数Dgv.RowHeadersWidth = 62
        Me.出荷コンテナ直積数Dgv.RowTemplate.Height = 21
        Me.出荷コンテナ直積数Dgv.Size = New System.Drawing.Size(2250, 560)
        Me.出荷コンテナ直積数Dgv.TabIndex = 0
        '
        'トラック別搬送機器積載数Dgv
        '
        Me.トラック別搬送機器積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック別搬送機器積載数Dgv.Location = New System.Drawing.Point(10, 420)
        Me.トラック別搬送機器積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック別搬送機器積載数Dgv.Name = "トラック別搬送機器積載数Dgv"
        Me.トラック別搬送機器積載数Dgv.ReadOnly = True
        Me.トラック別搬送機器積載数Dgv.RowHeadersWidth = 62
        Me.トラック別搬送機器積載数Dgv.RowTemplate.Height = 21
        Me.トラック別搬送機器積載数Dgv.Size = New System.Drawing.Size(2250, 360)
        Me.トラック別搬送機器積載数Dgv.TabIndex = 0
        '
        '輸送機器仕様Dgv
        '
        Me.輸送機器仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.輸送機器仕様Dgv.Location = New System.Drawing.Point(10, 40)
        Me.輸送機器仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器仕様Dgv.Name = "輸送機器仕様Dgv"
        Me.輸送機器仕様Dgv.ReadOnly = True
        Me.輸送機器仕様Dgv.RowHeadersWidth = 62
        Me.輸送機器仕様Dgv.RowTemplate.Height = 21
        Me.輸送機器仕様Dgv.Size = New System.Drawing.Size(2250, 330)
        Me.輸送機器仕様Dgv.TabIndex = 0
        '
        '輸送機器別出荷コンテナ積載数Dgv
        '
        Me.輸送機器別出荷コンテナ積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.輸送機器別出荷コンテナ積載数Dgv.Location = New System.Drawing.Point(10, 820)
        Me.輸送機器別出荷コンテナ積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器別出荷コンテナ積載数Dgv.Name = "輸送機器別出荷コンテナ積載数Dgv"
        Me.輸送機器別出荷コンテナ積載数Dgv.ReadOnly = True
        Me.輸送機器別出荷コンテナ積載数Dgv.RowHeadersWidth = 62
        Me.輸送機器別出荷コンテナ積載数Dgv.RowTemplate.Height = 21
        Me.輸送機器別出荷コンテナ積載数Dgv.Size = New System.Drawing.Size(2250, 300)
        Me.輸送機器別出荷コンテナ積載数Dgv.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1378, 520)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "面積倍率"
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
        'トラック及び機器の諸元Tbc
        '
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.目隠し2Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷段ボール計算Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷コンテナ計算Tp)
        Me.トラック及び機器の諸元Tbc.Location = New System.Drawing.Point(13, 723)
        Me.トラック及び機器の諸元Tbc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック及び機器の諸元Tbc.Name = "トラック及び機器の諸元Tbc"
        Me.トラック及び機器の諸元Tbc.SelectedIndex = 0
        Me.トラック及び機器の諸元Tbc.Size = New System.Drawing.Size(2332, 408)
        Me.トラック及び機器の諸元Tbc.TabIndex = 26
        '
        '目隠し2Tp
        '
        Me.目隠し2Tp.Controls.Add(Me.出荷スペース計算結果Dgv)
        Me.目隠し2Tp.Location = New System.Drawing.Point(4, 28)
        Me.目隠し2Tp.Name = "目隠し2Tp"
        Me.目隠し2Tp.Size = New System.Drawing.Size(2324, 376)
        Me.目隠し2Tp.Text = "計算結果"
        Me.目隠し2Tp.UseVisualStyleBackColor = True
        '
        '出荷スペース計算結果Dgv
        '
        Me.出荷スペース計算結果Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷スペース計算結果Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷スペース計算結果Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷スペース計算結果Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース計算結果Dgv.Name = "出荷スペース計算結果Dgv"
        Me.出荷スペース計算結果Dgv.RowHeadersWidth = 62
        Me.出荷スペース計算結果Dgv.RowTemplate.Height = 21
        Me.出荷スペース計算結果Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷スペース計算結果Dgv.TabIndex = 0
        '
        '出荷段ボール計算Tp
        '
        Me.出荷段ボール計算Tp.Controls.Add(Me.出荷段ボール計算Dgv)
        Me.出荷段ボール計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷段ボール計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Tp.Name = "出荷段ボール計算Tp"
        Me.出荷段ボール計算Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷段ボール計算Tp.TabIndex = 3
        Me.出荷段ボール計算Tp.Text = "出荷段ボール計算"
        Me.出荷段ボール計算Tp.UseVisualStyleBackColor = True
        '
        '出荷段ボール計算Dgv
        '
        Me.出荷段ボール計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷段ボール計算Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷段ボール計算Dgv.Location = New System.Drawing.Point(5, 4)
        Me.出荷段ボール計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Dgv.Name = "出荷段ボール計算Dgv"
        Me.出荷段ボール計算Dgv.RowHeadersWidth = 62
        Me.出荷段ボール計算Dgv.RowTemplate.Height = 21
        Me.出荷段ボール計算Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.出荷段ボール計算Dgv.TabIndex = 1
        '
        '出荷コンテナ計算Tp
        '
        Me.出荷コンテナ計算Tp.Controls.Add(Me.出荷コンテナ計算Dgv)
        Me.出荷コンテナ計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷コンテナ計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ計算Tp.Name = "出荷コンテナ計算Tp"
        Me.出荷コンテナ計算Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ計算Tp.TabIndex = 8
        Me.出荷コンテナ計算Tp.Text = "出荷コンテナ計算"
        Me.出荷コンテナ計算Tp.UseVisualStyleBackColor = True
        '
        '出荷コンテナ計算Dgv
        '
        Me.出荷コンテナ計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナ計算Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷コンテナ計算Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷コンテナ計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ計算Dgv.Name = "出荷コンテナ計算Dgv"
        Me.出荷コンテナ計算Dgv.RowHeadersWidth = 62
        Me.出荷コンテナ計算Dgv.RowTemplate.Height = 21
        Me.出荷コンテナ計算Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ計算Dgv.TabIndex = 0
        '
        '出荷バース数Tb
        '
        Me.出荷バース数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷バース数Tb.Location = New System.Drawing.Point(538, 616)
        Me.出荷バース数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷バース数Tb.Name = "出荷バース数Tb"
        Me.出荷バース数Tb.ReadOnly = True
        Me.出荷バース数Tb.Size = New System.Drawing.Size(46, 25)
        Me.出荷バース数Tb.TabIndex = 33
        Me.出荷バース数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷スペース面積Tb
        '
        Me.出荷スペース面積Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷スペース面積Tb.Location = New System.Drawing.Point(258, 612)
        Me.出荷スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース面積Tb.Name = "出荷スペース面積Tb"
        Me.出荷スペース面積Tb.ReadOnly = True
        Me.出荷スペース面積Tb.Size = New System.Drawing.Size(81, 25)
        Me.出荷スペース面積Tb.TabIndex = 33
        Me.出荷スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(115, 616)
        Me.Label294.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(127, 18)
        Me.Label294.TabIndex = 32
        Me.Label294.Text = "出荷スペース計"
        '
        '出荷面積倍率Tb
        '
        Me.出荷面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷面積倍率Tb.Location = New System.Drawing.Point(1470, 514)
        Me.出荷面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷面積倍率Tb.Name = "出荷面積倍率Tb"
        Me.出荷面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷面積倍率Tb.TabIndex = 29
        Me.出荷面積倍率Tb.Text = "130"
        Me.出荷面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.ForeColor = System.Drawing.Color.Red
        Me.Label376.Location = New System.Drawing.Point(588, 678)
        Me.Label376.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(800, 18)
        Me.Label376.TabIndex = 2
        Me.Label376.Text = "注：段ボール梱包(ケース)はドーリー台車不可、カゴ台車850*650として計算。出荷コンテナはドーリー台車計算可"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(440, 190)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ピーク時出荷物量（全体の）"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(733, 190)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 18)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(230, 190)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "出荷作業時間"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(342, 618)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "m2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(410, 622)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "出荷バース数"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(1565, 16)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(750, 696)
        Me.TabControl2.TabIndex = 39
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(742, 664)
        Me.TabPage4.Text = "作業1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(742, 664)
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.RowTemplate.Height = 21
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(742, 664)
        Me.TabPage5.Text = "作業2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(742, 664)
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.RowTemplate.Height = 21
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(742, 664)
        Me.TabPage6.Text = "作業3"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(742, 664)
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.RowTemplate.Height = 21
        '
        'T2_2B出荷スペースTc
        '
        Me.T2_2B出荷スペースTc.Controls.Add(Me.メインTp)
        Me.T2_2B出荷スペースTc.Controls.Add(Me.バックデータTp)
        Me.T2_2B出荷スペースTc.Controls.Add(Me.説明Tp)
        Me.T2_2B出荷スペースTc.Location = New System.Drawing.Point(5, 5)
        Me.T2_2B出荷スペースTc.Name = "T2_2B出荷スペースTc"
        Me.T2_2B出荷スペースTc.Size = New System.Drawing.Size(2370, 1220)
        Me.T2_2B出荷スペースTc.SelectedIndex = 0
        '
        'メインTp
        '
        Me.メインTp.Controls.Add(Me.Label1)
        Me.メインTp.Controls.Add(Me.Label34)
        Me.メインTp.Controls.Add(Me.全出荷日数Tb)
        Me.メインTp.Controls.Add(Me.指定出荷日L)
        Me.メインTp.Controls.Add(Me.指定出荷日Tb)
        Me.メインTp.Controls.Add(Me.Label35)
        Me.メインTp.Controls.Add(Me.梱包方法Tb)
        Me.メインTp.Controls.Add(Me.Label4)
        Me.メインTp.Controls.Add(Me.出荷作業時間Tb)
        Me.メインTp.Controls.Add(Me.Label5)
        Me.メインTp.Controls.Add(Me.Label2)
        Me.メインTp.Controls.Add(Me.出荷ピーク物量比Tb)
        Me.メインTp.Controls.Add(Me.Label3)
        Me.メインTp.Controls.Add(Me.GroupBox1)
        Me.メインTp.Controls.Add(Me.GroupBox2)
        Me.メインTp.Controls.Add(Me.TabControl2)
        Me.メインTp.Controls.Add(Me.Label38)
        Me.メインTp.Controls.Add(Me.Label12)
        Me.メインTp.Controls.Add(Me.出荷面積倍率Tb)
        Me.メインTp.Controls.Add(Me.Label36)
        Me.メインTp.Controls.Add(Me.出荷スペース計算開始Btn)
        Me.メインTp.Controls.Add(Me.Label294)
        Me.メインTp.Controls.Add(Me.出荷スペース面積Tb)
        Me.メインTp.Controls.Add(Me.Label6)
        Me.メインTp.Controls.Add(Me.Label7)
        Me.メインTp.Controls.Add(Me.出荷バース数Tb)
        Me.メインTp.Controls.Add(Me.Label376)
        Me.メインTp.Controls.Add(Me.トラック及び機器の諸元Tbc)
        Me.メインTp.Location = New System.Drawing.Point(4, 28)
        Me.メインTp.Name = "メインTp"
        Me.メインTp.Size = New System.Drawing.Size(2362, 1188)
        Me.メインTp.Text = "出荷スペース計算"
        Me.メインTp.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(50, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "全出荷日数"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(50, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "梱包方法"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1515, 520)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "%"
        '
        '指定出荷日Tb
        '
        Me.指定出荷日Tb.Location = New System.Drawing.Point(230, 86)
        Me.指定出荷日Tb.Name = "指定出荷日Tb"
        Me.指定出荷日Tb.Size = New System.Drawing.Size(200, 25)
        Me.指定出荷日Tb.ReadOnly = True
        '
        '出荷ピーク物量比Tb
        '
        Me.出荷ピーク物量比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷ピーク物量比Tb.Location = New System.Drawing.Point(678, 183)
        Me.出荷ピーク物量比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷ピーク物量比Tb.Name = "出荷ピーク物量比Tb"
        Me.出荷ピーク物量比Tb.Size = New System.Drawing.Size(51, 25)
        Me.出荷ピーク物量比Tb.TabIndex = 26
        Me.出荷ピーク物量比Tb.Text = "25"
        Me.出荷ピーク物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '指定出荷日L
        '
        Me.指定出荷日L.AutoSize = True
        Me.指定出荷日L.Location = New System.Drawing.Point(50, 90)
        Me.指定出荷日L.Name = "指定出荷日L"
        Me.指定出荷日L.Text = "指定出荷日"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(1063, 520)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "計算面積計＊面積倍率＝出荷スペース"
        '
        '出荷梱包計後の容積Dgv
        '
        Me.出荷梱包計後の容積Dgv.Location = New System.Drawing.Point(15, 30)
        Me.出荷梱包計後の容積Dgv.Name = "出荷梱包計後の容積Dgv"
        Me.出荷梱包計後の容積Dgv.Size = New System.Drawing.Size(705, 180)
        Me.出荷梱包計後の容積Dgv.ReadOnly = True
        Me.出荷梱包計後の容積Dgv.RowTemplate.Height = 21
        '
        '出荷作業時間Tb
        '
        Me.出荷作業時間Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業時間Tb.Location = New System.Drawing.Point(353, 186)
        Me.出荷作業時間Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業時間Tb.Name = "出荷作業時間Tb"
        Me.出荷作業時間Tb.Size = New System.Drawing.Size(51, 25)
        Me.出荷作業時間Tb.TabIndex = 26
        Me.出荷作業時間Tb.Text = "6"
        Me.出荷作業時間Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バックデータTp
        '
        Me.バックデータTp.Controls.Add(Me.TabControl1)
        Me.バックデータTp.Location = New System.Drawing.Point(4, 28)
        Me.バックデータTp.Name = "バックデータTp"
        Me.バックデータTp.Size = New System.Drawing.Size(2362, 1188)
        Me.バックデータTp.Text = "トラック・輸送機器仕様"
        Me.バックデータTp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.出荷梱包計後の容積Dgv)
        Me.GroupBox1.Location = New System.Drawing.Point(37, 288)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(735, 226)
        Me.GroupBox1.Text = "出荷容積/日（単位:ｍ3）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "出荷梱包物量：SoftData\スペース計算.xlsx（出荷梱包物量）から読込"
        '
        '梱包方法Tb
        '
        Me.梱包方法Tb.Location = New System.Drawing.Point(230, 126)
        Me.梱包方法Tb.Name = "梱包方法Tb"
        Me.梱包方法Tb.Size = New System.Drawing.Size(300, 25)
        Me.梱包方法Tb.ReadOnly = True
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Location = New System.Drawing.Point(20, 1242)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Text = "著作権"
        '
        '有効期間L
        '
        Me.有効期間L.AutoSize = True
        Me.有効期間L.Location = New System.Drawing.Point(600, 1242)
        Me.有効期間L.Name = "有効期間L"
        Me.有効期間L.Text = "有効期間"
        '
        '全出荷日数Tb
        '
        Me.全出荷日数Tb.Location = New System.Drawing.Point(230, 46)
        Me.全出荷日数Tb.Name = "全出荷日数Tb"
        Me.全出荷日数Tb.Size = New System.Drawing.Size(80, 25)
        Me.全出荷日数Tb.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(408, 190)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "H"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.直積積載Tp)
        Me.TabControl1.Controls.Add(Me.パレット積載Tp)
        Me.TabControl1.Controls.Add(Me.輸送機器積載Tp)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(2362, 1188)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        '
        '直積積載Tp
        '
        Me.直積積載Tp.Controls.Add(Me.Label8)
        Me.直積積載Tp.Controls.Add(Me.トラック仕様Dgv)
        Me.直積積載Tp.Controls.Add(Me.Label9)
        Me.直積積載Tp.Controls.Add(Me.出荷コンテナ直積数Dgv)
        Me.直積積載Tp.Location = New System.Drawing.Point(4, 28)
        Me.直積積載Tp.Name = "直積積載Tp"
        Me.直積積載Tp.Size = New System.Drawing.Size(2354, 1156)
        Me.直積積載Tp.Text = "直積積載"
        Me.直積積載Tp.UseVisualStyleBackColor = True
        '
        'パレット積載Tp
        '
        Me.パレット積載Tp.Controls.Add(Me.Label10)
        Me.パレット積載Tp.Controls.Add(Me.段ボールPL化トラック積載容量Dgv)
        Me.パレット積載Tp.Controls.Add(Me.Label11)
        Me.パレット積載Tp.Controls.Add(Me.出荷コンテナPL化積載数Dgv)
        Me.パレット積載Tp.Location = New System.Drawing.Point(4, 28)
        Me.パレット積載Tp.Name = "パレット積載Tp"
        Me.パレット積載Tp.Size = New System.Drawing.Size(2354, 1156)
        Me.パレット積載Tp.Text = "パレット積載"
        Me.パレット積載Tp.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "トラック仕様"
        '
        '輸送機器積載Tp
        '
        Me.輸送機器積載Tp.Controls.Add(Me.Label16)
        Me.輸送機器積載Tp.Controls.Add(Me.輸送機器仕様Dgv)
        Me.輸送機器積載Tp.Controls.Add(Me.Label17)
        Me.輸送機器積載Tp.Controls.Add(Me.トラック別搬送機器積載数Dgv)
        Me.輸送機器積載Tp.Controls.Add(Me.Label18)
        Me.輸送機器積載Tp.Controls.Add(Me.輸送機器別出荷コンテナ積載数Dgv)
        Me.輸送機器積載Tp.Location = New System.Drawing.Point(4, 28)
        Me.輸送機器積載Tp.Name = "輸送機器積載Tp"
        Me.輸送機器積載Tp.Size = New System.Drawing.Size(2354, 1156)
        Me.輸送機器積載Tp.Text = "輸送機器積載"
        Me.輸送機器積載Tp.UseVisualStyleBackColor = True
        '
        '出荷コンテナPL化積載数Dgv
        '
        Me.出荷コンテナPL化積載数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナPL化積載数Dgv.Location = New System.Drawing.Point(10, 420)
        Me.出荷コンテナPL化積載数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナPL化積載数Dgv.Name = "出荷コンテナPL化積載数Dgv"
        Me.出荷コンテナPL化積載数Dgv.ReadOnly = True
        Me.出荷コンテナPL化積載数Dgv.RowHeadersWidth = 62
        Me.出荷コンテナPL化積載数Dgv.RowTemplate.Height = 21
        Me.出荷コンテナPL化積載数Dgv.Size = New System.Drawing.Size(2250, 560)
        Me.出荷コンテナPL化積載数Dgv.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "段ボールPL化トラック積載容量"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "出荷コンテナ直積数"
        '
        '段ボールPL化トラック積載容量Dgv
        '
        Me.段ボールPL化トラック積載容量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.段ボールPL化トラック積載容量Dgv.Location = New System.Drawing.Point(10, 40)
        Me.段ボールPL化トラック積載容量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.段ボールPL化トラック積載容量Dgv.Name = "段ボールPL化トラック積載容量Dgv"
        Me.段ボールPL化トラック積載容量Dgv.RowHeadersWidth = 62
        Me.段ボールPL化トラック積載容量Dgv.RowTemplate.Height = 21
        Me.段ボールPL化トラック積載容量Dgv.Size = New System.Drawing.Size(2250, 330)
        Me.段ボールPL化トラック積載容量Dgv.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 392)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "出荷コンテナPL化積載数"
        '
        '説明Tp
        '
        Me.説明Tp.Controls.Add(Me.Label20)
        Me.説明Tp.Controls.Add(Me.DataGridView4)
        Me.説明Tp.Location = New System.Drawing.Point(4, 28)
        Me.説明Tp.Name = "説明Tp"
        Me.説明Tp.Size = New System.Drawing.Size(2362, 1188)
        Me.説明Tp.Text = "説明"
        Me.説明Tp.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "輸送機器仕様"
        '
        'DataGridView4
        '
        Me.DataGridView4.Location = New System.Drawing.Point(20, 60)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1500, 500)
        Me.DataGridView4.RowTemplate.Height = 21
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "車台数/日 = 容積 / 計算容積/車（コンテナは コンテナ数 / 計算コンテナ数/車）、バース数 = ピーク時台数 × 着床時間(分) / 60、出荷スペース = 計算面積計 × 面積倍率"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 792)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "輸送機器別出荷コンテナ積載数"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 392)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "トラック別搬送機器積載数"
        '
        'スペース計算1入荷_閉じるTb
        '
        Me.スペース計算1入荷_閉じるTb.Location = New System.Drawing.Point(2200, 1232)
        Me.スペース計算1入荷_閉じるTb.Name = "スペース計算1入荷_閉じるTb"
        Me.スペース計算1入荷_閉じるTb.Size = New System.Drawing.Size(160, 40)
        Me.スペース計算1入荷_閉じるTb.Text = "閉じる"
        Me.スペース計算1入荷_閉じるTb.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.出荷方法3輸送機器積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法3トラック積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法2輸送機器積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法2トラック積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法1輸送機器積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法1トラック積載率Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法3全体比Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法2全体比Tb)
        Me.GroupBox2.Controls.Add(Me.出荷方法1全体比Tb)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.出荷方法3輸送機器Cb)
        Me.GroupBox2.Controls.Add(Me.出荷方法2輸送機器Cb)
        Me.GroupBox2.Controls.Add(Me.出荷方法1輸送機器Cb)
        Me.GroupBox2.Controls.Add(Me.出荷方法3トラック車種Cb)
        Me.GroupBox2.Controls.Add(Me.出荷方法2トラック車種Cb)
        Me.GroupBox2.Controls.Add(Me.出荷方法1トラック車種Cb)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(802, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(733, 198)
        Me.GroupBox2.Text = "出荷方法"
        '
        'T3_4出荷スペースFrom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2380, 1280)
        Me.Controls.Add(Me.T2_2B出荷スペースTc)
        Me.Controls.Add(Me.スペース計算1入荷_閉じるTb)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.有効期間L)
        Me.Name = "T3_4出荷スペースFrom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "スペース計算2出荷"
        CType(Me.トラック仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.出荷コンテナ直積数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.トラック別搬送機器積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.輸送機器仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.輸送機器別出荷コンテナ積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.トラック及び機器の諸元Tbc.ResumeLayout(False)
        Me.目隠し2Tp.ResumeLayout(False)
        CType(Me.出荷スペース計算結果Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷段ボール計算Tp.ResumeLayout(False)
        CType(Me.出荷段ボール計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.出荷コンテナ計算Tp.ResumeLayout(False)
        CType(Me.出荷コンテナ計算Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T2_2B出荷スペースTc.ResumeLayout(False)
        Me.メインTp.ResumeLayout(False)
        Me.メインTp.PerformLayout()
        CType(Me.出荷梱包計後の容積Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バックデータTp.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.直積積載Tp.ResumeLayout(False)
        Me.直積積載Tp.PerformLayout()
        Me.パレット積載Tp.ResumeLayout(False)
        Me.パレット積載Tp.PerformLayout()
        Me.輸送機器積載Tp.ResumeLayout(False)
        Me.輸送機器積載Tp.PerformLayout()
        CType(Me.出荷コンテナPL化積載数Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.段ボールPL化トラック積載容量Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.説明Tp.ResumeLayout(False)
        Me.説明Tp.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
