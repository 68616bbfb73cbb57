<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 積付通路幅計算From
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(積付通路幅計算From))
        Me.車種Tc = New System.Windows.Forms.TabControl()
        Me.直角積付通路計算Tp = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.TabControl()
        Me.リーチ型Tp = New System.Windows.Forms.TabPage()
        Me.リーチ型Pb = New System.Windows.Forms.PictureBox()
        Me.カウンター3輪Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.カウンター4輪Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.車種Cbox = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.カタログ参照計算Gb = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.車体全幅Tb = New System.Windows.Forms.TextBox()
        Me.車体全長Tb = New System.Windows.Forms.TextBox()
        Me.R1Tb = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.定格荷重Tb = New System.Windows.Forms.TextBox()
        Me.PWTb = New System.Windows.Forms.TextBox()
        Me.型式Tb = New System.Windows.Forms.TextBox()
        Me.変更読込Bt = New System.Windows.Forms.Button()
        Me.PDTb = New System.Windows.Forms.TextBox()
        Me.バックオーバーハングL = New System.Windows.Forms.Label()
        Me.変更日時Tb = New System.Windows.Forms.TextBox()
        Me.変更保存Bt = New System.Windows.Forms.Button()
        Me.Text数値クリアBt = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text再計算Tb = New System.Windows.Forms.Button()
        Me.BOTb = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RSTb = New System.Windows.Forms.TextBox()
        Me.RTb = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.R2Tb = New System.Windows.Forms.TextBox()
        Me.CTb = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FOTb = New System.Windows.Forms.TextBox()
        Me.リーチストロークL = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.車体全長L = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.連番Tb = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.リーチ型Rb = New System.Windows.Forms.RadioButton()
        Me.カウンター4輪型Rb = New System.Windows.Forms.RadioButton()
        Me.カウンター3輪型Rb = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.カタログ参照計算Rb = New System.Windows.Forms.RadioButton()
        Me.自力入力計算Rb = New System.Windows.Forms.RadioButton()
        Me.DATAメンテTp = New System.Windows.Forms.TabPage()
        Me.データ変更保存Bt = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.自力入力Dgv = New System.Windows.Forms.DataGridView()
        Me.カタログ仕様Dgv = New System.Windows.Forms.DataGridView()
        Me.リーチ閉じるBt = New System.Windows.Forms.Button()
        Me.使用期限L = New System.Windows.Forms.Label()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.車種Tc.SuspendLayout()
        Me.直角積付通路計算Tp.SuspendLayout()
        Me.PictureBox1.SuspendLayout()
        Me.リーチ型Tp.SuspendLayout()
        CType(Me.リーチ型Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.カウンター3輪Tp.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.カウンター4輪Tp.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.カタログ参照計算Gb.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.DATAメンテTp.SuspendLayout()
        CType(Me.自力入力Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.カタログ仕様Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '車種Tc
        '
        Me.車種Tc.Controls.Add(Me.直角積付通路計算Tp)
        Me.車種Tc.Controls.Add(Me.DATAメンテTp)
        Me.車種Tc.Location = New System.Drawing.Point(3, 0)
        Me.車種Tc.Name = "車種Tc"
        Me.車種Tc.SelectedIndex = 0
        Me.車種Tc.Size = New System.Drawing.Size(1484, 820)
        Me.車種Tc.TabIndex = 40
        '
        '直角積付通路計算Tp
        '
        Me.直角積付通路計算Tp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.直角積付通路計算Tp.Controls.Add(Me.Label13)
        Me.直角積付通路計算Tp.Controls.Add(Me.PictureBox1)
        Me.直角積付通路計算Tp.Controls.Add(Me.GroupBox4)
        Me.直角積付通路計算Tp.Controls.Add(Me.カタログ参照計算Gb)
        Me.直角積付通路計算Tp.Controls.Add(Me.連番Tb)
        Me.直角積付通路計算Tp.Controls.Add(Me.Label26)
        Me.直角積付通路計算Tp.Controls.Add(Me.GroupBox1)
        Me.直角積付通路計算Tp.Controls.Add(Me.GroupBox3)
        Me.直角積付通路計算Tp.Location = New System.Drawing.Point(4, 22)
        Me.直角積付通路計算Tp.Name = "直角積付通路計算Tp"
        Me.直角積付通路計算Tp.Size = New System.Drawing.Size(1476, 794)
        Me.直角積付通路計算Tp.TabIndex = 2
        Me.直角積付通路計算Tp.Text = "直角積付通路計算"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(305, 686)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(318, 21)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "修正中：画面レイアウト、入力方法"
        '
        'PictureBox1
        '
        Me.PictureBox1.Controls.Add(Me.リーチ型Tp)
        Me.PictureBox1.Controls.Add(Me.カウンター3輪Tp)
        Me.PictureBox1.Controls.Add(Me.カウンター4輪Tp)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.SelectedIndex = 0
        Me.PictureBox1.Size = New System.Drawing.Size(580, 537)
        Me.PictureBox1.TabIndex = 77
        '
        'リーチ型Tp
        '
        Me.リーチ型Tp.Controls.Add(Me.リーチ型Pb)
        Me.リーチ型Tp.Location = New System.Drawing.Point(4, 22)
        Me.リーチ型Tp.Name = "リーチ型Tp"
        Me.リーチ型Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.リーチ型Tp.Size = New System.Drawing.Size(572, 511)
        Me.リーチ型Tp.TabIndex = 0
        Me.リーチ型Tp.Text = "リーチ型"
        Me.リーチ型Tp.UseVisualStyleBackColor = True
        '
        'リーチ型Pb
        '
        Me.リーチ型Pb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.リーチ型Pb.Image = CType(resources.GetObject("リーチ型Pb.Image"), System.Drawing.Image)
        Me.リーチ型Pb.Location = New System.Drawing.Point(3, 3)
        Me.リーチ型Pb.Name = "リーチ型Pb"
        Me.リーチ型Pb.Size = New System.Drawing.Size(566, 505)
        Me.リーチ型Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.リーチ型Pb.TabIndex = 0
        Me.リーチ型Pb.TabStop = False
        '
        'カウンター3輪Tp
        '
        Me.カウンター3輪Tp.Controls.Add(Me.PictureBox2)
        Me.カウンター3輪Tp.Location = New System.Drawing.Point(4, 22)
        Me.カウンター3輪Tp.Name = "カウンター3輪Tp"
        Me.カウンター3輪Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.カウンター3輪Tp.Size = New System.Drawing.Size(572, 511)
        Me.カウンター3輪Tp.TabIndex = 1
        Me.カウンター3輪Tp.Text = "カウンター3輪"
        Me.カウンター3輪Tp.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(566, 505)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'カウンター4輪Tp
        '
        Me.カウンター4輪Tp.Controls.Add(Me.PictureBox3)
        Me.カウンター4輪Tp.Location = New System.Drawing.Point(4, 22)
        Me.カウンター4輪Tp.Name = "カウンター4輪Tp"
        Me.カウンター4輪Tp.Size = New System.Drawing.Size(572, 511)
        Me.カウンター4輪Tp.TabIndex = 2
        Me.カウンター4輪Tp.Text = "カウンター4輪"
        Me.カウンター4輪Tp.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(572, 511)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.車種Cbox)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Location = New System.Drawing.Point(653, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(177, 24)
        Me.GroupBox4.TabIndex = 76
        Me.GroupBox4.TabStop = False
        '
        '車種Cbox
        '
        Me.車種Cbox.BackColor = System.Drawing.Color.Bisque
        Me.車種Cbox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.車種Cbox.FormattingEnabled = True
        Me.車種Cbox.Location = New System.Drawing.Point(39, 2)
        Me.車種Cbox.Name = "車種Cbox"
        Me.車種Cbox.Size = New System.Drawing.Size(121, 20)
        Me.車種Cbox.TabIndex = 65
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = "車種"
        '
        'カタログ参照計算Gb
        '
        Me.カタログ参照計算Gb.BackColor = System.Drawing.Color.Azure
        Me.カタログ参照計算Gb.Controls.Add(Me.Label6)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label5)
        Me.カタログ参照計算Gb.Controls.Add(Me.TextBox1)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label10)
        Me.カタログ参照計算Gb.Controls.Add(Me.車体全幅Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.車体全長Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.R1Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label39)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label9)
        Me.カタログ参照計算Gb.Controls.Add(Me.定格荷重Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.PWTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.型式Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.変更読込Bt)
        Me.カタログ参照計算Gb.Controls.Add(Me.PDTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.バックオーバーハングL)
        Me.カタログ参照計算Gb.Controls.Add(Me.変更日時Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.変更保存Bt)
        Me.カタログ参照計算Gb.Controls.Add(Me.Text数値クリアBt)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label8)
        Me.カタログ参照計算Gb.Controls.Add(Me.Text再計算Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.BOTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label38)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label40)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label37)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label34)
        Me.カタログ参照計算Gb.Controls.Add(Me.RSTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.RTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label11)
        Me.カタログ参照計算Gb.Controls.Add(Me.R2Tb)
        Me.カタログ参照計算Gb.Controls.Add(Me.CTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label7)
        Me.カタログ参照計算Gb.Controls.Add(Me.FOTb)
        Me.カタログ参照計算Gb.Controls.Add(Me.リーチストロークL)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label4)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label2)
        Me.カタログ参照計算Gb.Controls.Add(Me.車体全長L)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label1)
        Me.カタログ参照計算Gb.Controls.Add(Me.Label3)
        Me.カタログ参照計算Gb.Location = New System.Drawing.Point(627, 69)
        Me.カタログ参照計算Gb.Name = "カタログ参照計算Gb"
        Me.カタログ参照計算Gb.Size = New System.Drawing.Size(369, 537)
        Me.カタログ参照計算Gb.TabIndex = 74
        Me.カタログ参照計算Gb.TabStop = False
        Me.カタログ参照計算Gb.Text = "カタログ参照計算の数値変更も保存可"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(46, 254)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 12)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "は入力変更可能"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "計算値"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(17, 248)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(26, 19)
        Me.TextBox1.TabIndex = 74
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(31, 377)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 12)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "最小直角積付通路幅 R"
        '
        '車体全幅Tb
        '
        Me.車体全幅Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車体全幅Tb.Location = New System.Drawing.Point(268, 91)
        Me.車体全幅Tb.Name = "車体全幅Tb"
        Me.車体全幅Tb.Size = New System.Drawing.Size(76, 19)
        Me.車体全幅Tb.TabIndex = 56
        Me.車体全幅Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '車体全長Tb
        '
        Me.車体全長Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.車体全長Tb.Location = New System.Drawing.Point(104, 88)
        Me.車体全長Tb.Name = "車体全長Tb"
        Me.車体全長Tb.Size = New System.Drawing.Size(76, 19)
        Me.車体全長Tb.TabIndex = 56
        Me.車体全長Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R1Tb
        '
        Me.R1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.R1Tb.Location = New System.Drawing.Point(104, 128)
        Me.R1Tb.Name = "R1Tb"
        Me.R1Tb.Size = New System.Drawing.Size(76, 19)
        Me.R1Tb.TabIndex = 56
        Me.R1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(212, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 73
        Me.Label39.Text = "定格荷重"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(47, 340)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 12)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "荷(PL)の旋回半径 R2"
        '
        '定格荷重Tb
        '
        Me.定格荷重Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.定格荷重Tb.Location = New System.Drawing.Point(268, 58)
        Me.定格荷重Tb.Name = "定格荷重Tb"
        Me.定格荷重Tb.Size = New System.Drawing.Size(76, 19)
        Me.定格荷重Tb.TabIndex = 72
        Me.定格荷重Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PWTb
        '
        Me.PWTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PWTb.Location = New System.Drawing.Point(104, 156)
        Me.PWTb.Name = "PWTb"
        Me.PWTb.Size = New System.Drawing.Size(76, 19)
        Me.PWTb.TabIndex = 57
        Me.PWTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '型式Tb
        '
        Me.型式Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.型式Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.型式Tb.Location = New System.Drawing.Point(50, 55)
        Me.型式Tb.Name = "型式Tb"
        Me.型式Tb.Size = New System.Drawing.Size(94, 19)
        Me.型式Tb.TabIndex = 72
        '
        '変更読込Bt
        '
        Me.変更読込Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.変更読込Bt.Location = New System.Drawing.Point(53, 474)
        Me.変更読込Bt.Name = "変更読込Bt"
        Me.変更読込Bt.Size = New System.Drawing.Size(195, 23)
        Me.変更読込Bt.TabIndex = 68
        Me.変更読込Bt.Text = "変更読込（再）"
        Me.変更読込Bt.UseVisualStyleBackColor = False
        '
        'PDTb
        '
        Me.PDTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PDTb.Location = New System.Drawing.Point(268, 156)
        Me.PDTb.Name = "PDTb"
        Me.PDTb.Size = New System.Drawing.Size(76, 19)
        Me.PDTb.TabIndex = 64
        Me.PDTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'バックオーバーハングL
        '
        Me.バックオーバーハングL.AutoSize = True
        Me.バックオーバーハングL.Location = New System.Drawing.Point(44, 307)
        Me.バックオーバーハングL.Name = "バックオーバーハングL"
        Me.バックオーバーハングL.Size = New System.Drawing.Size(117, 12)
        Me.バックオーバーハングL.TabIndex = 52
        Me.バックオーバーハングL.Text = "バックオーバーハング BO"
        '
        '変更日時Tb
        '
        Me.変更日時Tb.BackColor = System.Drawing.Color.Bisque
        Me.変更日時Tb.Location = New System.Drawing.Point(74, 22)
        Me.変更日時Tb.Name = "変更日時Tb"
        Me.変更日時Tb.Size = New System.Drawing.Size(117, 19)
        Me.変更日時Tb.TabIndex = 72
        '
        '変更保存Bt
        '
        Me.変更保存Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.変更保存Bt.Location = New System.Drawing.Point(54, 416)
        Me.変更保存Bt.Name = "変更保存Bt"
        Me.変更保存Bt.Size = New System.Drawing.Size(195, 23)
        Me.変更保存Bt.TabIndex = 67
        Me.変更保存Bt.Text = "変更保存"
        Me.変更保存Bt.UseVisualStyleBackColor = False
        '
        'Text数値クリアBt
        '
        Me.Text数値クリアBt.Location = New System.Drawing.Point(216, 18)
        Me.Text数値クリアBt.Name = "Text数値クリアBt"
        Me.Text数値クリアBt.Size = New System.Drawing.Size(107, 23)
        Me.Text数値クリアBt.TabIndex = 69
        Me.Text数値クリアBt.Text = "数値全クリア"
        Me.Text数値クリアBt.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(58, 500)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(190, 12)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "自力入寮計算削除はDATAメンテで可"
        '
        'Text再計算Tb
        '
        Me.Text再計算Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text再計算Tb.Location = New System.Drawing.Point(234, 254)
        Me.Text再計算Tb.Name = "Text再計算Tb"
        Me.Text再計算Tb.Size = New System.Drawing.Size(112, 23)
        Me.Text再計算Tb.TabIndex = 67
        Me.Text再計算Tb.Text = "再計算"
        Me.Text再計算Tb.UseVisualStyleBackColor = False
        '
        'BOTb
        '
        Me.BOTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BOTb.Location = New System.Drawing.Point(172, 300)
        Me.BOTb.Name = "BOTb"
        Me.BOTb.ReadOnly = True
        Me.BOTb.Size = New System.Drawing.Size(76, 19)
        Me.BOTb.TabIndex = 58
        Me.BOTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(15, 62)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 12)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "型式"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(113, 442)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(127, 12)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "自力入寮計算として保存"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(15, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "変更日時"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(174, 393)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(89, 12)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "クリアランス C含む"
        '
        'RSTb
        '
        Me.RSTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RSTb.Location = New System.Drawing.Point(104, 190)
        Me.RSTb.Name = "RSTb"
        Me.RSTb.Size = New System.Drawing.Size(76, 19)
        Me.RSTb.TabIndex = 61
        Me.RSTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RTb
        '
        Me.RTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RTb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RTb.Location = New System.Drawing.Point(170, 371)
        Me.RTb.Name = "RTb"
        Me.RTb.ReadOnly = True
        Me.RTb.Size = New System.Drawing.Size(76, 19)
        Me.RTb.TabIndex = 60
        Me.RTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(195, 193)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 12)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "クリアランス C"
        '
        'R2Tb
        '
        Me.R2Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.R2Tb.Location = New System.Drawing.Point(170, 337)
        Me.R2Tb.Name = "R2Tb"
        Me.R2Tb.ReadOnly = True
        Me.R2Tb.Size = New System.Drawing.Size(76, 19)
        Me.R2Tb.TabIndex = 59
        Me.R2Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CTb
        '
        Me.CTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CTb.Location = New System.Drawing.Point(268, 190)
        Me.CTb.Name = "CTb"
        Me.CTb.Size = New System.Drawing.Size(76, 19)
        Me.CTb.TabIndex = 62
        Me.CTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 12)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "フロントオーバーハング FO"
        '
        'FOTb
        '
        Me.FOTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FOTb.Location = New System.Drawing.Point(133, 226)
        Me.FOTb.Name = "FOTb"
        Me.FOTb.Size = New System.Drawing.Size(76, 19)
        Me.FOTb.TabIndex = 63
        Me.FOTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'リーチストロークL
        '
        Me.リーチストロークL.AutoSize = True
        Me.リーチストロークL.Location = New System.Drawing.Point(6, 193)
        Me.リーチストロークL.Name = "リーチストロークL"
        Me.リーチストロークL.Size = New System.Drawing.Size(94, 12)
        Me.リーチストロークL.TabIndex = 45
        Me.リーチストロークL.Text = "リーチストローク RS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(187, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 12)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "パレット奥行 PD"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(212, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "車体全幅"
        '
        '車体全長L
        '
        Me.車体全長L.AutoSize = True
        Me.車体全長L.Location = New System.Drawing.Point(47, 91)
        Me.車体全長L.Name = "車体全長L"
        Me.車体全長L.Size = New System.Drawing.Size(53, 12)
        Me.車体全長L.TabIndex = 43
        Me.車体全長L.Text = "車体全長"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 12)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "車体旋回半径 R1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 12)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "パレット横幅 PW"
        '
        '連番Tb
        '
        Me.連番Tb.Location = New System.Drawing.Point(871, 14)
        Me.連番Tb.Name = "連番Tb"
        Me.連番Tb.ReadOnly = True
        Me.連番Tb.Size = New System.Drawing.Size(56, 19)
        Me.連番Tb.TabIndex = 72
        Me.連番Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(836, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 71
        Me.Label26.Text = "連番"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.リーチ型Rb)
        Me.GroupBox1.Controls.Add(Me.カウンター4輪型Rb)
        Me.GroupBox1.Controls.Add(Me.カウンター3輪型Rb)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 22)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "計算方法"
        '
        'リーチ型Rb
        '
        Me.リーチ型Rb.AutoSize = True
        Me.リーチ型Rb.Checked = True
        Me.リーチ型Rb.Location = New System.Drawing.Point(68, 3)
        Me.リーチ型Rb.Name = "リーチ型Rb"
        Me.リーチ型Rb.Size = New System.Drawing.Size(61, 16)
        Me.リーチ型Rb.TabIndex = 6
        Me.リーチ型Rb.TabStop = True
        Me.リーチ型Rb.Text = "リーチ型"
        Me.リーチ型Rb.UseVisualStyleBackColor = True
        '
        'カウンター4輪型Rb
        '
        Me.カウンター4輪型Rb.AutoSize = True
        Me.カウンター4輪型Rb.Location = New System.Drawing.Point(255, 3)
        Me.カウンター4輪型Rb.Name = "カウンター4輪型Rb"
        Me.カウンター4輪型Rb.Size = New System.Drawing.Size(100, 16)
        Me.カウンター4輪型Rb.TabIndex = 6
        Me.カウンター4輪型Rb.Text = "カウンター４輪型"
        Me.カウンター4輪型Rb.UseVisualStyleBackColor = True
        '
        'カウンター3輪型Rb
        '
        Me.カウンター3輪型Rb.AutoSize = True
        Me.カウンター3輪型Rb.Location = New System.Drawing.Point(142, 3)
        Me.カウンター3輪型Rb.Name = "カウンター3輪型Rb"
        Me.カウンター3輪型Rb.Size = New System.Drawing.Size(100, 16)
        Me.カウンター3輪型Rb.TabIndex = 6
        Me.カウンター3輪型Rb.Text = "カウンター３輪型"
        Me.カウンター3輪型Rb.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.カタログ参照計算Rb)
        Me.GroupBox3.Controls.Add(Me.自力入力計算Rb)
        Me.GroupBox3.Location = New System.Drawing.Point(377, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 22)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        '
        'カタログ参照計算Rb
        '
        Me.カタログ参照計算Rb.AutoSize = True
        Me.カタログ参照計算Rb.Checked = True
        Me.カタログ参照計算Rb.Location = New System.Drawing.Point(8, 3)
        Me.カタログ参照計算Rb.Name = "カタログ参照計算Rb"
        Me.カタログ参照計算Rb.Size = New System.Drawing.Size(106, 16)
        Me.カタログ参照計算Rb.TabIndex = 4
        Me.カタログ参照計算Rb.TabStop = True
        Me.カタログ参照計算Rb.Text = "カタログ参照計算"
        Me.カタログ参照計算Rb.UseVisualStyleBackColor = True
        '
        '自力入力計算Rb
        '
        Me.自力入力計算Rb.AutoSize = True
        Me.自力入力計算Rb.Location = New System.Drawing.Point(132, 4)
        Me.自力入力計算Rb.Name = "自力入力計算Rb"
        Me.自力入力計算Rb.Size = New System.Drawing.Size(95, 16)
        Me.自力入力計算Rb.TabIndex = 4
        Me.自力入力計算Rb.Text = "自力入力計算"
        Me.自力入力計算Rb.UseVisualStyleBackColor = True
        '
        'DATAメンテTp
        '
        Me.DATAメンテTp.Controls.Add(Me.データ変更保存Bt)
        Me.DATAメンテTp.Controls.Add(Me.Label41)
        Me.DATAメンテTp.Controls.Add(Me.Label20)
        Me.DATAメンテTp.Controls.Add(Me.Label15)
        Me.DATAメンテTp.Controls.Add(Me.自力入力Dgv)
        Me.DATAメンテTp.Controls.Add(Me.カタログ仕様Dgv)
        Me.DATAメンテTp.Location = New System.Drawing.Point(4, 22)
        Me.DATAメンテTp.Name = "DATAメンテTp"
        Me.DATAメンテTp.Size = New System.Drawing.Size(1476, 794)
        Me.DATAメンテTp.TabIndex = 3
        Me.DATAメンテTp.Text = "DATAメンテ"
        Me.DATAメンテTp.UseVisualStyleBackColor = True
        '
        'データ変更保存Bt
        '
        Me.データ変更保存Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.データ変更保存Bt.Location = New System.Drawing.Point(567, 527)
        Me.データ変更保存Bt.Name = "データ変更保存Bt"
        Me.データ変更保存Bt.Size = New System.Drawing.Size(156, 23)
        Me.データ変更保存Bt.TabIndex = 3
        Me.データ変更保存Bt.Text = "データ変更保存"
        Me.データ変更保存Bt.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(93, 527)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(379, 12)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "連場を消去すると保存時データ削除されます。 セル内容を変更を反映して保存"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 275)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "自力入力Dat（変更可）"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(142, 12)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "カタログ仕様Dat（変更不可）"
        '
        '自力入力Dgv
        '
        Me.自力入力Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.自力入力Dgv.Location = New System.Drawing.Point(8, 294)
        Me.自力入力Dgv.Name = "自力入力Dgv"
        Me.自力入力Dgv.RowTemplate.Height = 21
        Me.自力入力Dgv.Size = New System.Drawing.Size(922, 226)
        Me.自力入力Dgv.TabIndex = 0
        '
        'カタログ仕様Dgv
        '
        Me.カタログ仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.カタログ仕様Dgv.Location = New System.Drawing.Point(8, 27)
        Me.カタログ仕様Dgv.Name = "カタログ仕様Dgv"
        Me.カタログ仕様Dgv.ReadOnly = True
        Me.カタログ仕様Dgv.RowTemplate.Height = 21
        Me.カタログ仕様Dgv.Size = New System.Drawing.Size(922, 226)
        Me.カタログ仕様Dgv.TabIndex = 0
        '
        'リーチ閉じるBt
        '
        Me.リーチ閉じるBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.リーチ閉じるBt.Location = New System.Drawing.Point(295, 826)
        Me.リーチ閉じるBt.Name = "リーチ閉じるBt"
        Me.リーチ閉じるBt.Size = New System.Drawing.Size(200, 23)
        Me.リーチ閉じるBt.TabIndex = 7
        Me.リーチ閉じるBt.Text = "閉じる(メニュー画面に戻る)"
        Me.リーチ閉じるBt.UseVisualStyleBackColor = False
        '
        '使用期限L
        '
        Me.使用期限L.AutoSize = True
        Me.使用期限L.Location = New System.Drawing.Point(891, 831)
        Me.使用期限L.Name = "使用期限L"
        Me.使用期限L.Size = New System.Drawing.Size(123, 12)
        Me.使用期限L.TabIndex = 80
        Me.使用期限L.Text = " 使用期限: 2019/12/31"
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(680, 831)
        Me.著作権L.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(89, 12)
        Me.著作権L.TabIndex = 79
        Me.著作権L.Text = "サンプル商会"
        '
        '積付通路幅計算From
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(1034, 860)
        Me.Controls.Add(Me.使用期限L)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.リーチ閉じるBt)
        Me.Controls.Add(Me.車種Tc)
        Me.Name = "積付通路幅計算From"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "積付通路幅計算"
        Me.車種Tc.ResumeLayout(False)
        Me.直角積付通路計算Tp.ResumeLayout(False)
        Me.直角積付通路計算Tp.PerformLayout()
        Me.PictureBox1.ResumeLayout(False)
        Me.リーチ型Tp.ResumeLayout(False)
        CType(Me.リーチ型Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.カウンター3輪Tp.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.カウンター4輪Tp.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.カタログ参照計算Gb.ResumeLayout(False)
        Me.カタログ参照計算Gb.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.DATAメンテTp.ResumeLayout(False)
        Me.DATAメンテTp.PerformLayout()
        CType(Me.自力入力Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.カタログ仕様Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 車種Tc As TabControl
    Friend WithEvents 直角積付通路計算Tp As TabPage
    Friend WithEvents リーチ閉じるBt As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents カタログ参照計算Rb As RadioButton
    Friend WithEvents 自力入力計算Rb As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents リーチ型Rb As RadioButton
    Friend WithEvents カウンター4輪型Rb As RadioButton
    Friend WithEvents カウンター3輪型Rb As RadioButton
    Friend WithEvents Text数値クリアBt As Button
    Friend WithEvents 変更読込Bt As Button
    Friend WithEvents 変更保存Bt As Button
    Friend WithEvents 車種Cbox As ComboBox
    Friend WithEvents FOTb As TextBox
    Friend WithEvents CTb As TextBox
    Friend WithEvents RSTb As TextBox
    Friend WithEvents RTb As TextBox
    Friend WithEvents R2Tb As TextBox
    Friend WithEvents BOTb As TextBox
    Friend WithEvents PDTb As TextBox
    Friend WithEvents PWTb As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents R1Tb As TextBox
    Friend WithEvents バックオーバーハングL As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents リーチストロークL As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DATAメンテTp As TabPage
    Friend WithEvents カタログ仕様Dgv As DataGridView
    Friend WithEvents Label34 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents 自力入力Dgv As DataGridView
    Friend WithEvents 連番Tb As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents 定格荷重Tb As TextBox
    Friend WithEvents 型式Tb As TextBox
    Friend WithEvents 変更日時Tb As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents データ変更保存Bt As Button
    Friend WithEvents カタログ参照計算Gb As GroupBox
    Friend WithEvents 車体全幅Tb As TextBox
    Friend WithEvents 車体全長Tb As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents 車体全長L As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Text再計算Tb As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox1 As TabControl
    Friend WithEvents リーチ型Tp As TabPage
    Friend WithEvents カウンター3輪Tp As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents カウンター4輪Tp As TabPage
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents リーチ型Pb As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents 使用期限L As Label
    Friend WithEvents 著作権L As Label
End Class
