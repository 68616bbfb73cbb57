<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tera計算教メニューFrom
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算教メニューFrom))
        Me.閉じるBt = New System.Windows.Forms.Button()
        Me.Tera計算メニュー画面Tc = New System.Windows.Forms.TabControl()
        Me.Tera計算起動Tp = New System.Windows.Forms.TabPage()
        Me.Net接続 = New System.Windows.Forms.Button()
        Me.メニュー1Pb = New System.Windows.Forms.PictureBox()
        Me.Tera計算メニューTp = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.目隠しTp = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Tera計算参考_EIQTb = New System.Windows.Forms.Button()
        Me.Tera計算参考_従来計算Bt = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.検品梱包スペース計算Bt = New System.Windows.Forms.Button()
        Me.機器設備の面積計算Bt = New System.Windows.Forms.Button()
        Me.PL_Ass面積Bt = New System.Windows.Forms.Button()
        Me.バケット_Ass面積Bt = New System.Windows.Forms.Button()
        Me.フロー棚面積Bt = New System.Windows.Forms.Button()
        Me.中量棚面積Bt = New System.Windows.Forms.Button()
        Me.ケース_Ass面積 = New System.Windows.Forms.Button()
        Me.仕分機面積Bt = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.手仕分け面積Bt = New System.Windows.Forms.Button()
        Me.電動棚面積 = New System.Windows.Forms.Button()
        Me.PL固定棚面積Bt = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.UtilitySoftBt = New System.Windows.Forms.Button()
        Me.バラ出荷コンテナ計算Bt = New System.Windows.Forms.Button()
        Me.PL積付と保管量Bt = New System.Windows.Forms.Button()
        Me.トラック軌跡計算Bt = New System.Windows.Forms.Button()
        Me.手計算方法Bt = New System.Windows.Forms.Button()
        Me.入荷スペースBt = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.出荷梱包物量Bt = New System.Windows.Forms.Button()
        Me.フォーク積付通路幅Bt = New System.Windows.Forms.Button()
        Me.出荷スペースBt = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Rennevik_データ加工Bt = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.配送センター規模計算Bt = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Tera計算1_在庫入荷量の推定Bt = New System.Windows.Forms.Button()
        Me.Tera計算1_物流機器の割付Bt = New System.Windows.Forms.Button()
        Me.Tera計算_フロー図で確認Bt = New System.Windows.Forms.Button()
        Me.Tera計算1_出荷データ分析開始Bt = New System.Windows.Forms.Button()
        Me.Tera計算1_物流機器の必要能力Bt = New System.Windows.Forms.Button()
        Me.Tera計算とはTp = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Tera計算特徴Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Tera計算の構成Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Tera計算から何が得られるかTp = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Tera計算から何が得られるか2Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.システム設計とTera計算p = New System.Windows.Forms.TabPage()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Tera計算学習方法Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Tera設定とはTp = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.登録者L = New System.Windows.Forms.Label()
        Me.保存フォルダーTb = New System.Windows.Forms.TextBox()
        Me.登録者名Tb = New System.Windows.Forms.TextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.設定画面Tp = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.保存フォルダー1Tb = New System.Windows.Forms.TextBox()
        Me.設定の保存Bt = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.登録者名1Tb = New System.Windows.Forms.TextBox()
        Me.使用条件承諾Cb = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.設定画面Bt = New System.Windows.Forms.Button()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.メニュー画面へBt = New System.Windows.Forms.Button()
        Me.使用期限L = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Tera計算メニュー画面Tc.SuspendLayout()
        Me.Tera計算起動Tp.SuspendLayout()
        CType(Me.メニュー1Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算メニューTp.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.目隠しTp.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Tera計算とはTp.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算特徴Tp.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算の構成Tp.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算から何が得られるかTp.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算から何が得られるか2Tp.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.システム設計とTera計算p.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算学習方法Tp.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera設定とはTp.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設定画面Tp.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        '閉じるBt
        '
        Me.閉じるBt.BackColor = System.Drawing.Color.YellowGreen
        Me.閉じるBt.Location = New System.Drawing.Point(154, 831)
        Me.閉じるBt.Name = "閉じるBt"
        Me.閉じるBt.Size = New System.Drawing.Size(156, 23)
        Me.閉じるBt.TabIndex = 20
        Me.閉じるBt.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.閉じるBt, "Tera計算を閉じます")
        Me.閉じるBt.UseVisualStyleBackColor = False
        '
        'Tera計算メニュー画面Tc
        '
        Me.Tera計算メニュー画面Tc.Controls.Add(Me.Tera計算起動Tp)
        Me.Tera計算メニュー画面Tc.Controls.Add(Me.Tera計算メニューTp)
        Me.Tera計算メニュー画面Tc.Controls.Add(Me.設定画面Tp)
        Me.Tera計算メニュー画面Tc.Controls.Add(Me.TabPage1)
        Me.Tera計算メニュー画面Tc.Location = New System.Drawing.Point(14, 10)
        Me.Tera計算メニュー画面Tc.Name = "Tera計算メニュー画面Tc"
        Me.Tera計算メニュー画面Tc.SelectedIndex = 0
        Me.Tera計算メニュー画面Tc.Size = New System.Drawing.Size(1438, 805)
        Me.Tera計算メニュー画面Tc.TabIndex = 17
        '
        'Tera計算起動Tp
        '
        Me.Tera計算起動Tp.Controls.Add(Me.Net接続)
        Me.Tera計算起動Tp.Controls.Add(Me.メニュー1Pb)
        Me.Tera計算起動Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算起動Tp.Name = "Tera計算起動Tp"
        Me.Tera計算起動Tp.Size = New System.Drawing.Size(1430, 779)
        Me.Tera計算起動Tp.TabIndex = 2
        Me.Tera計算起動Tp.Text = "Tera計算起動"
        Me.Tera計算起動Tp.UseVisualStyleBackColor = True
        '
        'Net接続
        '
        Me.Net接続.Location = New System.Drawing.Point(1140, 734)
        Me.Net接続.Name = "Net接続"
        Me.Net接続.Size = New System.Drawing.Size(162, 23)
        Me.Net接続.TabIndex = 3
        Me.Net接続.Text = "Net接続"
        Me.Net接続.UseVisualStyleBackColor = True
        '
        'メニュー1Pb
        '
        Me.メニュー1Pb.Image = CType(resources.GetObject("メニュー1Pb.Image"), System.Drawing.Image)
        Me.メニュー1Pb.Location = New System.Drawing.Point(3, 0)
        Me.メニュー1Pb.Name = "メニュー1Pb"
        Me.メニュー1Pb.Size = New System.Drawing.Size(1427, 788)
        Me.メニュー1Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.メニュー1Pb.TabIndex = 0
        Me.メニュー1Pb.TabStop = False
        Me.ToolTip1.SetToolTip(Me.メニュー1Pb, "Tera計算の開始は「メニュー画面へ」ボタンをクリック")
        '
        'Tera計算メニューTp
        '
        Me.Tera計算メニューTp.Controls.Add(Me.TabControl1)
        Me.Tera計算メニューTp.Controls.Add(Me.Label30)
        Me.Tera計算メニューTp.Controls.Add(Me.登録者L)
        Me.Tera計算メニューTp.Controls.Add(Me.保存フォルダーTb)
        Me.Tera計算メニューTp.Controls.Add(Me.登録者名Tb)
        Me.Tera計算メニューTp.Controls.Add(Me.ListBox2)
        Me.Tera計算メニューTp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算メニューTp.Name = "Tera計算メニューTp"
        Me.Tera計算メニューTp.Padding = New System.Windows.Forms.Padding(3)
        Me.Tera計算メニューTp.Size = New System.Drawing.Size(1430, 779)
        Me.Tera計算メニューTp.TabIndex = 0
        Me.Tera計算メニューTp.Text = "Tera計算 メニュー"
        Me.Tera計算メニューTp.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.目隠しTp)
        Me.TabControl1.Controls.Add(Me.Tera計算とはTp)
        Me.TabControl1.Controls.Add(Me.Tera計算特徴Tp)
        Me.TabControl1.Controls.Add(Me.Tera計算の構成Tp)
        Me.TabControl1.Controls.Add(Me.Tera計算から何が得られるかTp)
        Me.TabControl1.Controls.Add(Me.Tera計算から何が得られるか2Tp)
        Me.TabControl1.Controls.Add(Me.システム設計とTera計算p)
        Me.TabControl1.Controls.Add(Me.Tera計算学習方法Tp)
        Me.TabControl1.Controls.Add(Me.Tera設定とはTp)
        Me.TabControl1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(29, 17)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1387, 683)
        Me.TabControl1.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TabControl1, "タグページのタグです")
        '
        '目隠しTp
        '
        Me.目隠しTp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.目隠しTp.Controls.Add(Me.GroupBox3)
        Me.目隠しTp.Controls.Add(Me.GroupBox1)
        Me.目隠しTp.Controls.Add(Me.GroupBox4)
        Me.目隠しTp.Controls.Add(Me.GroupBox5)
        Me.目隠しTp.Controls.Add(Me.GroupBox9)
        Me.目隠しTp.Controls.Add(Me.GroupBox7)
        Me.目隠しTp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.目隠しTp.Location = New System.Drawing.Point(4, 25)
        Me.目隠しTp.Name = "目隠しTp"
        Me.目隠しTp.Size = New System.Drawing.Size(1379, 654)
        Me.目隠しTp.TabIndex = 3
        Me.目隠しTp.Text = "メニュ画面"
        Me.ToolTip1.SetToolTip(Me.目隠しTp, "目隠しにしてます、タグページのタグをクリックしてタグページ移動")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Tera計算参考_EIQTb)
        Me.GroupBox3.Controls.Add(Me.Tera計算参考_従来計算Bt)
        Me.GroupBox3.Location = New System.Drawing.Point(1023, 482)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 118)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tera計算参考"
        '
        'Tera計算参考_EIQTb
        '
        Me.Tera計算参考_EIQTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算参考_EIQTb.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算参考_EIQTb.Location = New System.Drawing.Point(15, 26)
        Me.Tera計算参考_EIQTb.Name = "Tera計算参考_EIQTb"
        Me.Tera計算参考_EIQTb.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算参考_EIQTb.TabIndex = 0
        Me.Tera計算参考_EIQTb.Text = "Tera計算参考_EIQ"
        Me.Tera計算参考_EIQTb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Tera計算参考_EIQTb, "Tera計算の詳細説明へ移動します")
        Me.Tera計算参考_EIQTb.UseVisualStyleBackColor = False
        '
        'Tera計算参考_従来計算Bt
        '
        Me.Tera計算参考_従来計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算参考_従来計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算参考_従来計算Bt.Location = New System.Drawing.Point(15, 68)
        Me.Tera計算参考_従来計算Bt.Name = "Tera計算参考_従来計算Bt"
        Me.Tera計算参考_従来計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算参考_従来計算Bt.TabIndex = 0
        Me.Tera計算参考_従来計算Bt.Text = "Tera計算参考_従来計算"
        Me.Tera計算参考_従来計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Tera計算参考_従来計算Bt, "Tera計算の操作方法を説明へ移動します")
        Me.Tera計算参考_従来計算Bt.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button33)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(1023, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 436)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "今後のソフト開発"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(25, 135)
        Me.Button20.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(221, 34)
        Me.Button20.TabIndex = 37
        Me.Button20.Text = "予測ロケーション移動量"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(25, 173)
        Me.Button10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(221, 34)
        Me.Button10.TabIndex = 36
        Me.Button10.Text = "バラ出荷棚補充"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(25, 97)
        Me.Button8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(221, 34)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "在庫商品の棚割付"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(25, 59)
        Me.Button7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(221, 34)
        Me.Button7.TabIndex = 34
        Me.Button7.Text = "入荷方法と入荷・入庫負荷"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(25, 321)
        Me.Button33.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(221, 34)
        Me.Button33.TabIndex = 19
        Me.Button33.Text = "償却計算"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(25, 283)
        Me.Button32.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(221, 34)
        Me.Button32.TabIndex = 20
        Me.Button32.Text = "リース料計算"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(25, 395)
        Me.Button24.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(221, 34)
        Me.Button24.TabIndex = 18
        Me.Button24.Text = "機器子図自動作成"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(25, 359)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(221, 32)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "費用対効果計算事例"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(25, 211)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(221, 32)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "摘み取りと種まき比較"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(25, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(221, 32)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "EIQVT概略分析"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(25, 247)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(221, 32)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "作業工数計算"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(389, 36)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(581, 560)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tera計算3 手計算"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.検品梱包スペース計算Bt)
        Me.GroupBox2.Controls.Add(Me.機器設備の面積計算Bt)
        Me.GroupBox2.Controls.Add(Me.PL_Ass面積Bt)
        Me.GroupBox2.Controls.Add(Me.バケット_Ass面積Bt)
        Me.GroupBox2.Controls.Add(Me.フロー棚面積Bt)
        Me.GroupBox2.Controls.Add(Me.中量棚面積Bt)
        Me.GroupBox2.Controls.Add(Me.ケース_Ass面積)
        Me.GroupBox2.Controls.Add(Me.仕分機面積Bt)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.手仕分け面積Bt)
        Me.GroupBox2.Controls.Add(Me.電動棚面積)
        Me.GroupBox2.Controls.Add(Me.PL固定棚面積Bt)
        Me.GroupBox2.Location = New System.Drawing.Point(300, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 513)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "機器設備の面積計算"
        '
        '検品梱包スペース計算Bt
        '
        Me.検品梱包スペース計算Bt.BackColor = System.Drawing.Color.White
        Me.検品梱包スペース計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.検品梱包スペース計算Bt.Location = New System.Drawing.Point(16, 435)
        Me.検品梱包スペース計算Bt.Name = "検品梱包スペース計算Bt"
        Me.検品梱包スペース計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.検品梱包スペース計算Bt.TabIndex = 28
        Me.検品梱包スペース計算Bt.Text = "T3_10_検品梱包スペース計算"
        Me.検品梱包スペース計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.検品梱包スペース計算Bt.UseVisualStyleBackColor = False
        '
        '機器設備の面積計算Bt
        '
        Me.機器設備の面積計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.機器設備の面積計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.機器設備の面積計算Bt.Location = New System.Drawing.Point(16, 16)
        Me.機器設備の面積計算Bt.Name = "機器設備の面積計算Bt"
        Me.機器設備の面積計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.機器設備の面積計算Bt.TabIndex = 0
        Me.機器設備の面積計算Bt.Text = "機器設備の面積計算"
        Me.機器設備の面積計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.機器設備の面積計算Bt.UseVisualStyleBackColor = False
        '
        'PL_Ass面積Bt
        '
        Me.PL_Ass面積Bt.BackColor = System.Drawing.Color.White
        Me.PL_Ass面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL_Ass面積Bt.Location = New System.Drawing.Point(16, 61)
        Me.PL_Ass面積Bt.Name = "PL_Ass面積Bt"
        Me.PL_Ass面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.PL_Ass面積Bt.TabIndex = 0
        Me.PL_Ass面積Bt.Text = "T3_1_PL_Ass"
        Me.PL_Ass面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PL_Ass面積Bt.UseVisualStyleBackColor = False
        '
        'バケット_Ass面積Bt
        '
        Me.バケット_Ass面積Bt.BackColor = System.Drawing.Color.White
        Me.バケット_Ass面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.バケット_Ass面積Bt.Location = New System.Drawing.Point(16, 187)
        Me.バケット_Ass面積Bt.Name = "バケット_Ass面積Bt"
        Me.バケット_Ass面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.バケット_Ass面積Bt.TabIndex = 0
        Me.バケット_Ass面積Bt.Text = "T3_4_バケット_ASS"
        Me.バケット_Ass面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.バケット_Ass面積Bt.UseVisualStyleBackColor = False
        '
        'フロー棚面積Bt
        '
        Me.フロー棚面積Bt.BackColor = System.Drawing.Color.White
        Me.フロー棚面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.フロー棚面積Bt.Location = New System.Drawing.Point(16, 271)
        Me.フロー棚面積Bt.Name = "フロー棚面積Bt"
        Me.フロー棚面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.フロー棚面積Bt.TabIndex = 0
        Me.フロー棚面積Bt.Text = "T3_6_フロー棚"
        Me.フロー棚面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.フロー棚面積Bt.UseVisualStyleBackColor = False
        '
        '中量棚面積Bt
        '
        Me.中量棚面積Bt.BackColor = System.Drawing.Color.White
        Me.中量棚面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.中量棚面積Bt.Location = New System.Drawing.Point(16, 313)
        Me.中量棚面積Bt.Name = "中量棚面積Bt"
        Me.中量棚面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.中量棚面積Bt.TabIndex = 0
        Me.中量棚面積Bt.Text = "T3_7_中量棚計算"
        Me.中量棚面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.中量棚面積Bt.UseVisualStyleBackColor = False
        '
        'ケース_Ass面積
        '
        Me.ケース_Ass面積.BackColor = System.Drawing.Color.White
        Me.ケース_Ass面積.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース_Ass面積.Location = New System.Drawing.Point(16, 229)
        Me.ケース_Ass面積.Name = "ケース_Ass面積"
        Me.ケース_Ass面積.Size = New System.Drawing.Size(221, 32)
        Me.ケース_Ass面積.TabIndex = 0
        Me.ケース_Ass面積.Text = "T3_5_ケースASS"
        Me.ケース_Ass面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ケース_Ass面積.UseVisualStyleBackColor = False
        '
        '仕分機面積Bt
        '
        Me.仕分機面積Bt.BackColor = System.Drawing.Color.White
        Me.仕分機面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.仕分機面積Bt.Location = New System.Drawing.Point(16, 355)
        Me.仕分機面積Bt.Name = "仕分機面積Bt"
        Me.仕分機面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.仕分機面積Bt.TabIndex = 0
        Me.仕分機面積Bt.Text = "T3_8_仕分機計算"
        Me.仕分機面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.仕分機面積Bt.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(16, 475)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(221, 32)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "プッシュバック棚(作成中)"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        '手仕分け面積Bt
        '
        Me.手仕分け面積Bt.BackColor = System.Drawing.Color.White
        Me.手仕分け面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.手仕分け面積Bt.Location = New System.Drawing.Point(16, 397)
        Me.手仕分け面積Bt.Name = "手仕分け面積Bt"
        Me.手仕分け面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.手仕分け面積Bt.TabIndex = 0
        Me.手仕分け面積Bt.Text = "T3_9_手仕分け計算"
        Me.手仕分け面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.手仕分け面積Bt.UseVisualStyleBackColor = False
        '
        '電動棚面積
        '
        Me.電動棚面積.BackColor = System.Drawing.Color.White
        Me.電動棚面積.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.電動棚面積.Location = New System.Drawing.Point(16, 145)
        Me.電動棚面積.Name = "電動棚面積"
        Me.電動棚面積.Size = New System.Drawing.Size(221, 32)
        Me.電動棚面積.TabIndex = 0
        Me.電動棚面積.Text = "T3_3_電動棚"
        Me.電動棚面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.電動棚面積.UseVisualStyleBackColor = False
        '
        'PL固定棚面積Bt
        '
        Me.PL固定棚面積Bt.BackColor = System.Drawing.Color.White
        Me.PL固定棚面積Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL固定棚面積Bt.Location = New System.Drawing.Point(16, 103)
        Me.PL固定棚面積Bt.Name = "PL固定棚面積Bt"
        Me.PL固定棚面積Bt.Size = New System.Drawing.Size(221, 32)
        Me.PL固定棚面積Bt.TabIndex = 0
        Me.PL固定棚面積Bt.Text = "T3_2_PL固定棚"
        Me.PL固定棚面積Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PL固定棚面積Bt.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.UtilitySoftBt)
        Me.GroupBox6.Controls.Add(Me.バラ出荷コンテナ計算Bt)
        Me.GroupBox6.Controls.Add(Me.PL積付と保管量Bt)
        Me.GroupBox6.Controls.Add(Me.トラック軌跡計算Bt)
        Me.GroupBox6.Controls.Add(Me.手計算方法Bt)
        Me.GroupBox6.Controls.Add(Me.入荷スペースBt)
        Me.GroupBox6.Controls.Add(Me.Button11)
        Me.GroupBox6.Controls.Add(Me.出荷梱包物量Bt)
        Me.GroupBox6.Controls.Add(Me.フォーク積付通路幅Bt)
        Me.GroupBox6.Controls.Add(Me.出荷スペースBt)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 29)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(251, 499)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        '
        'UtilitySoftBt
        '
        Me.UtilitySoftBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UtilitySoftBt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UtilitySoftBt.Location = New System.Drawing.Point(15, 12)
        Me.UtilitySoftBt.Name = "UtilitySoftBt"
        Me.UtilitySoftBt.Size = New System.Drawing.Size(221, 32)
        Me.UtilitySoftBt.TabIndex = 0
        Me.UtilitySoftBt.Text = "UtilitySoft"
        Me.UtilitySoftBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UtilitySoftBt.UseVisualStyleBackColor = False
        '
        'バラ出荷コンテナ計算Bt
        '
        Me.バラ出荷コンテナ計算Bt.BackColor = System.Drawing.Color.White
        Me.バラ出荷コンテナ計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.バラ出荷コンテナ計算Bt.Location = New System.Drawing.Point(17, 263)
        Me.バラ出荷コンテナ計算Bt.Name = "バラ出荷コンテナ計算Bt"
        Me.バラ出荷コンテナ計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.バラ出荷コンテナ計算Bt.TabIndex = 0
        Me.バラ出荷コンテナ計算Bt.Text = "T3_Uty2_バラ出荷コンテナ計算"
        Me.バラ出荷コンテナ計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.バラ出荷コンテナ計算Bt.UseVisualStyleBackColor = False
        '
        'PL積付と保管量Bt
        '
        Me.PL積付と保管量Bt.BackColor = System.Drawing.Color.White
        Me.PL積付と保管量Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PL積付と保管量Bt.Location = New System.Drawing.Point(17, 305)
        Me.PL積付と保管量Bt.Name = "PL積付と保管量Bt"
        Me.PL積付と保管量Bt.Size = New System.Drawing.Size(221, 32)
        Me.PL積付と保管量Bt.TabIndex = 0
        Me.PL積付と保管量Bt.Text = "T3_Uty3_PL積付と保管規模"
        Me.PL積付と保管量Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PL積付と保管量Bt.UseVisualStyleBackColor = False
        '
        'トラック軌跡計算Bt
        '
        Me.トラック軌跡計算Bt.BackColor = System.Drawing.Color.White
        Me.トラック軌跡計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.トラック軌跡計算Bt.Location = New System.Drawing.Point(17, 221)
        Me.トラック軌跡計算Bt.Name = "トラック軌跡計算Bt"
        Me.トラック軌跡計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.トラック軌跡計算Bt.TabIndex = 0
        Me.トラック軌跡計算Bt.Text = "T3_Uty1_トラック軌跡計算"
        Me.トラック軌跡計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.トラック軌跡計算Bt.UseVisualStyleBackColor = False
        '
        '手計算方法Bt
        '
        Me.手計算方法Bt.BackColor = System.Drawing.Color.White
        Me.手計算方法Bt.Location = New System.Drawing.Point(15, 53)
        Me.手計算方法Bt.Name = "手計算方法Bt"
        Me.手計算方法Bt.Size = New System.Drawing.Size(222, 32)
        Me.手計算方法Bt.TabIndex = 24
        Me.手計算方法Bt.Text = "T2_1_手計算方法"
        Me.手計算方法Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.手計算方法Bt.UseVisualStyleBackColor = False
        '
        '入荷スペースBt
        '
        Me.入荷スペースBt.BackColor = System.Drawing.Color.White
        Me.入荷スペースBt.Location = New System.Drawing.Point(15, 95)
        Me.入荷スペースBt.Name = "入荷スペースBt"
        Me.入荷スペースBt.Size = New System.Drawing.Size(222, 32)
        Me.入荷スペースBt.TabIndex = 24
        Me.入荷スペースBt.Text = "T2_2_入荷スペース"
        Me.入荷スペースBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.入荷スペースBt.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(17, 417)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(221, 32)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "事務所面積(検討中)"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        '出荷梱包物量Bt
        '
        Me.出荷梱包物量Bt.BackColor = System.Drawing.Color.White
        Me.出荷梱包物量Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷梱包物量Bt.Location = New System.Drawing.Point(15, 137)
        Me.出荷梱包物量Bt.Name = "出荷梱包物量Bt"
        Me.出荷梱包物量Bt.Size = New System.Drawing.Size(222, 32)
        Me.出荷梱包物量Bt.TabIndex = 22
        Me.出荷梱包物量Bt.Text = "T2_3_梱包物量"
        Me.出荷梱包物量Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.出荷梱包物量Bt, "Tera計算の数値をもとに、建屋に物流機器をレイアウトします")
        Me.出荷梱包物量Bt.UseVisualStyleBackColor = False
        '
        'フォーク積付通路幅Bt
        '
        Me.フォーク積付通路幅Bt.BackColor = System.Drawing.Color.White
        Me.フォーク積付通路幅Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.フォーク積付通路幅Bt.Location = New System.Drawing.Point(17, 347)
        Me.フォーク積付通路幅Bt.Name = "フォーク積付通路幅Bt"
        Me.フォーク積付通路幅Bt.Size = New System.Drawing.Size(221, 32)
        Me.フォーク積付通路幅Bt.TabIndex = 0
        Me.フォーク積付通路幅Bt.Text = "T3_Uty4_フォーク積付通路幅"
        Me.フォーク積付通路幅Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.フォーク積付通路幅Bt.UseVisualStyleBackColor = False
        '
        '出荷スペースBt
        '
        Me.出荷スペースBt.BackColor = System.Drawing.Color.White
        Me.出荷スペースBt.Cursor = System.Windows.Forms.Cursors.No
        Me.出荷スペースBt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷スペースBt.Location = New System.Drawing.Point(16, 179)
        Me.出荷スペースBt.Name = "出荷スペースBt"
        Me.出荷スペースBt.Size = New System.Drawing.Size(222, 32)
        Me.出荷スペースBt.TabIndex = 0
        Me.出荷スペースBt.Text = "T2_4_出荷スペース"
        Me.出荷スペースBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.出荷スペースBt.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Rennevik_データ加工Bt)
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(66, 36)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(264, 73)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rennevik"
        '
        'Rennevik_データ加工Bt
        '
        Me.Rennevik_データ加工Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rennevik_データ加工Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rennevik_データ加工Bt.Location = New System.Drawing.Point(16, 23)
        Me.Rennevik_データ加工Bt.Name = "Rennevik_データ加工Bt"
        Me.Rennevik_データ加工Bt.Size = New System.Drawing.Size(221, 32)
        Me.Rennevik_データ加工Bt.TabIndex = 0
        Me.Rennevik_データ加工Bt.Text = "T0_データ加工"
        Me.Rennevik_データ加工Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Rennevik_データ加工Bt, "Rennevik_データ加工Proへ移動します、出荷データの新規作成と作成変更を行います")
        Me.Rennevik_データ加工Bt.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button12)
        Me.GroupBox9.Controls.Add(Me.配送センター規模計算Bt)
        Me.GroupBox9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(66, 452)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(264, 144)
        Me.GroupBox9.TabIndex = 23
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tera計算2 自動"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(16, 30)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(221, 32)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "規模計算用データ加工"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        '配送センター規模計算Bt
        '
        Me.配送センター規模計算Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.配送センター規模計算Bt.Location = New System.Drawing.Point(16, 70)
        Me.配送センター規模計算Bt.Name = "配送センター規模計算Bt"
        Me.配送センター規模計算Bt.Size = New System.Drawing.Size(221, 32)
        Me.配送センター規模計算Bt.TabIndex = 0
        Me.配送センター規模計算Bt.Text = "配送センター規模計算"
        Me.配送センター規模計算Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.配送センター規模計算Bt.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Tera計算1_在庫入荷量の推定Bt)
        Me.GroupBox7.Controls.Add(Me.Tera計算1_物流機器の割付Bt)
        Me.GroupBox7.Controls.Add(Me.Tera計算_フロー図で確認Bt)
        Me.GroupBox7.Controls.Add(Me.Tera計算1_出荷データ分析開始Bt)
        Me.GroupBox7.Controls.Add(Me.Tera計算1_物流機器の必要能力Bt)
        Me.GroupBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(66, 115)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(264, 318)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Tera計算1"
        '
        'Tera計算1_在庫入荷量の推定Bt
        '
        Me.Tera計算1_在庫入荷量の推定Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算1_在庫入荷量の推定Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算1_在庫入荷量の推定Bt.Location = New System.Drawing.Point(16, 146)
        Me.Tera計算1_在庫入荷量の推定Bt.Name = "Tera計算1_在庫入荷量の推定Bt"
        Me.Tera計算1_在庫入荷量の推定Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算1_在庫入荷量の推定Bt.TabIndex = 0
        Me.Tera計算1_在庫入荷量の推定Bt.Text = "T1_3_在庫入荷量の推定"
        Me.Tera計算1_在庫入荷量の推定Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tera計算1_在庫入荷量の推定Bt.UseVisualStyleBackColor = False
        '
        'Tera計算1_物流機器の割付Bt
        '
        Me.Tera計算1_物流機器の割付Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算1_物流機器の割付Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算1_物流機器の割付Bt.Location = New System.Drawing.Point(16, 89)
        Me.Tera計算1_物流機器の割付Bt.Name = "Tera計算1_物流機器の割付Bt"
        Me.Tera計算1_物流機器の割付Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算1_物流機器の割付Bt.TabIndex = 19
        Me.Tera計算1_物流機器の割付Bt.Text = "T1_2_物流機器の割付"
        Me.Tera計算1_物流機器の割付Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Tera計算1_物流機器の割付Bt, "EIQマトリクス表に物流機器を割付ます。各物流機器の物量計算するための前処理です")
        Me.Tera計算1_物流機器の割付Bt.UseVisualStyleBackColor = False
        '
        'Tera計算_フロー図で確認Bt
        '
        Me.Tera計算_フロー図で確認Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算_フロー図で確認Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算_フロー図で確認Bt.Location = New System.Drawing.Point(16, 260)
        Me.Tera計算_フロー図で確認Bt.Name = "Tera計算_フロー図で確認Bt"
        Me.Tera計算_フロー図で確認Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算_フロー図で確認Bt.TabIndex = 23
        Me.Tera計算_フロー図で確認Bt.Text = "T1_5_フロー図で確認"
        Me.Tera計算_フロー図で確認Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tera計算_フロー図で確認Bt.UseVisualStyleBackColor = False
        '
        'Tera計算1_出荷データ分析開始Bt
        '
        Me.Tera計算1_出荷データ分析開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算1_出荷データ分析開始Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算1_出荷データ分析開始Bt.Location = New System.Drawing.Point(16, 35)
        Me.Tera計算1_出荷データ分析開始Bt.Name = "Tera計算1_出荷データ分析開始Bt"
        Me.Tera計算1_出荷データ分析開始Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算1_出荷データ分析開始Bt.TabIndex = 0
        Me.Tera計算1_出荷データ分析開始Bt.Text = "T1_1_出荷データ分析"
        Me.Tera計算1_出荷データ分析開始Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Tera計算1_出荷データ分析開始Bt, "EIQマトリクスによる集計画面委移動します。")
        Me.Tera計算1_出荷データ分析開始Bt.UseVisualStyleBackColor = False
        '
        'Tera計算1_物流機器の必要能力Bt
        '
        Me.Tera計算1_物流機器の必要能力Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算1_物流機器の必要能力Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算1_物流機器の必要能力Bt.Location = New System.Drawing.Point(16, 203)
        Me.Tera計算1_物流機器の必要能力Bt.Name = "Tera計算1_物流機器の必要能力Bt"
        Me.Tera計算1_物流機器の必要能力Bt.Size = New System.Drawing.Size(221, 32)
        Me.Tera計算1_物流機器の必要能力Bt.TabIndex = 20
        Me.Tera計算1_物流機器の必要能力Bt.Text = "T1_4_物流機器の必要能力"
        Me.Tera計算1_物流機器の必要能力Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Tera計算1_物流機器の必要能力Bt, "物流機器単位に必要処理能力を計算します")
        Me.Tera計算1_物流機器の必要能力Bt.UseVisualStyleBackColor = False
        '
        'Tera計算とはTp
        '
        Me.Tera計算とはTp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算とはTp.Controls.Add(Me.PictureBox2)
        Me.Tera計算とはTp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tera計算とはTp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算とはTp.Name = "Tera計算とはTp"
        Me.Tera計算とはTp.Padding = New System.Windows.Forms.Padding(3)
        Me.Tera計算とはTp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算とはTp.TabIndex = 0
        Me.Tera計算とはTp.Text = "1.Tera計算とは"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1373, 648)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Tera計算特徴Tp
        '
        Me.Tera計算特徴Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算特徴Tp.Controls.Add(Me.PictureBox4)
        Me.Tera計算特徴Tp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tera計算特徴Tp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算特徴Tp.Name = "Tera計算特徴Tp"
        Me.Tera計算特徴Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.Tera計算特徴Tp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算特徴Tp.TabIndex = 1
        Me.Tera計算特徴Tp.Text = "2.Tera計算特徴"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1373, 648)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Tera計算の構成Tp
        '
        Me.Tera計算の構成Tp.Controls.Add(Me.PictureBox5)
        Me.Tera計算の構成Tp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tera計算の構成Tp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算の構成Tp.Name = "Tera計算の構成Tp"
        Me.Tera計算の構成Tp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算の構成Tp.TabIndex = 4
        Me.Tera計算の構成Tp.Text = "3.Tera計算の構成"
        Me.Tera計算の構成Tp.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1379, 654)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 29
        Me.PictureBox5.TabStop = False
        '
        'Tera計算から何が得られるかTp
        '
        Me.Tera計算から何が得られるかTp.Controls.Add(Me.PictureBox6)
        Me.Tera計算から何が得られるかTp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tera計算から何が得られるかTp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算から何が得られるかTp.Name = "Tera計算から何が得られるかTp"
        Me.Tera計算から何が得られるかTp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算から何が得られるかTp.TabIndex = 5
        Me.Tera計算から何が得られるかTp.Text = "4.何が得られるか1"
        Me.Tera計算から何が得られるかTp.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1379, 654)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Tera計算から何が得られるか2Tp
        '
        Me.Tera計算から何が得られるか2Tp.Controls.Add(Me.PictureBox9)
        Me.Tera計算から何が得られるか2Tp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算から何が得られるか2Tp.Name = "Tera計算から何が得られるか2Tp"
        Me.Tera計算から何が得られるか2Tp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算から何が得られるか2Tp.TabIndex = 7
        Me.Tera計算から何が得られるか2Tp.Text = "5.何が得られるか2"
        Me.Tera計算から何が得られるか2Tp.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1379, 654)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'システム設計とTera計算p
        '
        Me.システム設計とTera計算p.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.システム設計とTera計算p.Controls.Add(Me.PictureBox10)
        Me.システム設計とTera計算p.Location = New System.Drawing.Point(4, 25)
        Me.システム設計とTera計算p.Name = "システム設計とTera計算p"
        Me.システム設計とTera計算p.Size = New System.Drawing.Size(1379, 654)
        Me.システム設計とTera計算p.TabIndex = 8
        Me.システム設計とTera計算p.Text = "6.システム設計とTera計算"
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(1379, 654)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Tera計算学習方法Tp
        '
        Me.Tera計算学習方法Tp.Controls.Add(Me.PictureBox3)
        Me.Tera計算学習方法Tp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tera計算学習方法Tp.Location = New System.Drawing.Point(4, 25)
        Me.Tera計算学習方法Tp.Name = "Tera計算学習方法Tp"
        Me.Tera計算学習方法Tp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera計算学習方法Tp.TabIndex = 2
        Me.Tera計算学習方法Tp.Text = "7.Tera計算学習方法"
        Me.Tera計算学習方法Tp.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(23, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(999, 588)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Tera設定とはTp
        '
        Me.Tera設定とはTp.Controls.Add(Me.PictureBox8)
        Me.Tera設定とはTp.Location = New System.Drawing.Point(4, 25)
        Me.Tera設定とはTp.Name = "Tera設定とはTp"
        Me.Tera設定とはTp.Size = New System.Drawing.Size(1379, 654)
        Me.Tera設定とはTp.TabIndex = 6
        Me.Tera設定とはTp.Text = "8.Tera設定とは"
        Me.Tera設定とはTp.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1379, 654)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(1143, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 12)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "保存フォルダー"
        '
        '登録者L
        '
        Me.登録者L.AutoSize = True
        Me.登録者L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.登録者L.Location = New System.Drawing.Point(950, 20)
        Me.登録者L.Name = "登録者L"
        Me.登録者L.Size = New System.Drawing.Size(53, 12)
        Me.登録者L.TabIndex = 17
        Me.登録者L.Text = "登録者名"
        '
        '保存フォルダーTb
        '
        Me.保存フォルダーTb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保存フォルダーTb.Location = New System.Drawing.Point(1234, 17)
        Me.保存フォルダーTb.Name = "保存フォルダーTb"
        Me.保存フォルダーTb.ReadOnly = True
        Me.保存フォルダーTb.Size = New System.Drawing.Size(118, 19)
        Me.保存フォルダーTb.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.保存フォルダーTb, "Tera計算のデータが保存されているフォルダー名記載、変更不可（ソフトが自動検索）")
        '
        '登録者名Tb
        '
        Me.登録者名Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.登録者名Tb.Location = New System.Drawing.Point(1009, 17)
        Me.登録者名Tb.Name = "登録者名Tb"
        Me.登録者名Tb.ReadOnly = True
        Me.登録者名Tb.Size = New System.Drawing.Size(104, 19)
        Me.登録者名Tb.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.登録者名Tb, "登録者の名前は設定画面で変更できます。未記入でも可")
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.ForeColor = System.Drawing.Color.Red
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Items.AddRange(New Object() {"", "ソフト導入画面の「使用条件承諾」にチックがついてます。 当ソフトの使用条件を承諾できない場合は「使用条件承諾」チックをはずし、ソフトの使用を中止してください。 （出荷データの変更はできません）"})
        Me.ListBox2.Location = New System.Drawing.Point(29, 725)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(1387, 40)
        Me.ListBox2.TabIndex = 13
        '
        '設定画面Tp
        '
        Me.設定画面Tp.Controls.Add(Me.Label24)
        Me.設定画面Tp.Controls.Add(Me.Label23)
        Me.設定画面Tp.Controls.Add(Me.Label22)
        Me.設定画面Tp.Controls.Add(Me.ListBox1)
        Me.設定画面Tp.Controls.Add(Me.保存フォルダー1Tb)
        Me.設定画面Tp.Controls.Add(Me.設定の保存Bt)
        Me.設定画面Tp.Controls.Add(Me.Label25)
        Me.設定画面Tp.Controls.Add(Me.Label26)
        Me.設定画面Tp.Controls.Add(Me.Label21)
        Me.設定画面Tp.Controls.Add(Me.Label20)
        Me.設定画面Tp.Controls.Add(Me.登録者名1Tb)
        Me.設定画面Tp.Controls.Add(Me.使用条件承諾Cb)
        Me.設定画面Tp.Controls.Add(Me.Label2)
        Me.設定画面Tp.Location = New System.Drawing.Point(4, 22)
        Me.設定画面Tp.Name = "設定画面Tp"
        Me.設定画面Tp.Size = New System.Drawing.Size(1430, 779)
        Me.設定画面Tp.TabIndex = 1
        Me.設定画面Tp.Text = "設定画面"
        Me.設定画面Tp.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(289, 659)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(229, 12)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "使用者の名前お入れてください（未登録でも可）"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(289, 620)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(393, 12)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "A B C D E Fドライブ使用可、｢\Tera計算DATA｣フォルダー名の変更はできません"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(289, 599)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(253, 12)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "「Tera計算DATA｣のフォルダーは自動認識されます。"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Items.AddRange(New Object() {"", "当ソフトは物流システムの理解を深めるための教育ソフトです。", "", "下記の項目を了承できるユーザーのみ使用を許可します。 不了承の場合はソフトを閉じてください。", "", "   １．当ソフトの著作権は架空ラボ見本太郎が所有します。  ソフトの改造及び無断流用・無断配布は認めません。  個人PC での使用を前" & _
        "提としてます。 ", "      企業の業務サーバー及業務サーバー端末組込使用は許可しません。 ", "      営利を目的としない学校・研究機関は著作者に指名された代理人が所属するサーバーは許可します。", "", "   ２．当ソフトは配布された人のみが使用でき、使用期限が有ります。", "       版配布は著作者及び著作者に指名された代理人が行います。 ", "", "   ３．教育版" & _
        "は添付されたデータのみを使用し、ファイルの差し替えやデータ変更はできません。 （有料版はユーザのデータ使用可）", "", "   ４．研究・学習を主目的としています。 実務での使用は認めません。 ", "       当ソフト使用によるトラブルの責任は一切負いません、また、当ソフト使用による損害の賠償はしません。", "", "   ５．講習・コンサルティング等の仕事の使用は著作権者の了解が必要です。 学校・研究機関" & _
        "以外は有償とする予定です。 ", "        Tera計算は物流システムの技術向上を目指しいてるもので、原則使用を断ることはありません", "", "   ７．有料版はPC１台のみインストールできます。ユーザー問合せ番号・暗証番号が必要です。  （試用版・有料版の配布は未定です）", "       ソフトインストールに関する問い合わせには応じません。 有料版を購入する前に試用版をインストー" & _
        "ルして作動を確認してください。", "       暗証番号登録後、PC交換やPC改造及びOSの変更するとユーザー問合せ番号が変わり違うPC と判断され、有料版有効期間内でも使用できなくなります。", "       PC(ユーザー問合せ番号)と 暗証番号は一対一で対応してます。 PCによる暗証番号の再発行は一切行いません。 ", "", "＊＊ 上記項目に同意する場合は、「使用条件承諾」にチェックを入れてください。"})
        Me.ListBox1.Location = New System.Drawing.Point(64, 62)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1253, 394)
        Me.ListBox1.TabIndex = 62
        '
        '保存フォルダー1Tb
        '
        Me.保存フォルダー1Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保存フォルダー1Tb.Location = New System.Drawing.Point(149, 596)
        Me.保存フォルダー1Tb.Name = "保存フォルダー1Tb"
        Me.保存フォルダー1Tb.ReadOnly = True
        Me.保存フォルダー1Tb.Size = New System.Drawing.Size(118, 19)
        Me.保存フォルダー1Tb.TabIndex = 61
        '
        '設定の保存Bt
        '
        Me.設定の保存Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.設定の保存Bt.Location = New System.Drawing.Point(1079, 615)
        Me.設定の保存Bt.Name = "設定の保存Bt"
        Me.設定の保存Bt.Size = New System.Drawing.Size(209, 23)
        Me.設定の保存Bt.TabIndex = 60
        Me.設定の保存Bt.Text = "設定の保存"
        Me.ToolTip1.SetToolTip(Me.設定の保存Bt, "使用条件承諾チェックほ状況を保存します")
        Me.設定の保存Bt.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(1031, 538)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(302, 12)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "使用条件承諾にチェックを入れないとシフトは作動しません"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1077, 641)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(211, 12)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "設定の変更時は「設定保存」ボタンをクリック"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(86, 599)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 12)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "データ保存"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(87, 660)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "登録者名"
        '
        '登録者名1Tb
        '
        Me.登録者名1Tb.Location = New System.Drawing.Point(143, 656)
        Me.登録者名1Tb.Name = "登録者名1Tb"
        Me.登録者名1Tb.Size = New System.Drawing.Size(117, 19)
        Me.登録者名1Tb.TabIndex = 58
        Me.登録者名1Tb.Text = "未登録"
        Me.ToolTip1.SetToolTip(Me.登録者名1Tb, "テキストを書き換えることにより変更可能")
        '
        '使用条件承諾Cb
        '
        Me.使用条件承諾Cb.AutoSize = True
        Me.使用条件承諾Cb.Checked = True
        Me.使用条件承諾Cb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.使用条件承諾Cb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.使用条件承諾Cb.ForeColor = System.Drawing.Color.Red
        Me.使用条件承諾Cb.Location = New System.Drawing.Point(1186, 507)
        Me.使用条件承諾Cb.Name = "使用条件承諾Cb"
        Me.使用条件承諾Cb.Size = New System.Drawing.Size(102, 16)
        Me.使用条件承諾Cb.TabIndex = 56
        Me.使用条件承諾Cb.Text = "使用条件承諾"
        Me.ToolTip1.SetToolTip(Me.使用条件承諾Cb, "チックを入れなければTera計算ソフトは起動しません")
        Me.使用条件承諾Cb.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "使用条件"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1430, 779)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(164, 383)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 12)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Tera計算2 自動を参考とする"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(164, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 12)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Tera計算3_UtilitySoftで求める"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(164, 361)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 12)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "総面積を求める方法手順は"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(164, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 12)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "設備機器面積は"
        '
        '設定画面Bt
        '
        Me.設定画面Bt.BackColor = System.Drawing.Color.YellowGreen
        Me.設定画面Bt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定画面Bt.Location = New System.Drawing.Point(636, 831)
        Me.設定画面Bt.Name = "設定画面Bt"
        Me.設定画面Bt.Size = New System.Drawing.Size(156, 23)
        Me.設定画面Bt.TabIndex = 19
        Me.設定画面Bt.Text = "設定画面へ"
        Me.ToolTip1.SetToolTip(Me.設定画面Bt, "設定画面へ移動します。使用条件承諾ほ変更と登録者名変更ができます")
        Me.設定画面Bt.UseVisualStyleBackColor = False
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(924, 836)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(64, 15)
        Me.著作権L.TabIndex = 21
        Me.著作権L.Text = "著作権L"
        '
        'メニュー画面へBt
        '
        Me.メニュー画面へBt.BackColor = System.Drawing.Color.YellowGreen
        Me.メニュー画面へBt.Location = New System.Drawing.Point(395, 831)
        Me.メニュー画面へBt.Name = "メニュー画面へBt"
        Me.メニュー画面へBt.Size = New System.Drawing.Size(156, 23)
        Me.メニュー画面へBt.TabIndex = 20
        Me.メニュー画面へBt.Text = "メニュー画面へ"
        Me.ToolTip1.SetToolTip(Me.メニュー画面へBt, "メニュー画面へ移動します")
        Me.メニュー画面へBt.UseVisualStyleBackColor = False
        '
        '使用期限L
        '
        Me.使用期限L.AutoSize = True
        Me.使用期限L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.使用期限L.Location = New System.Drawing.Point(1249, 836)
        Me.使用期限L.Name = "使用期限L"
        Me.使用期限L.Size = New System.Drawing.Size(71, 15)
        Me.使用期限L.TabIndex = 22
        Me.使用期限L.Text = "使用期限"
        Me.ToolTip1.SetToolTip(Me.使用期限L, "Tera計算の使用期限です")
        '
        'Tera計算教メニューFrom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.設定画面Bt)
        Me.Controls.Add(Me.使用期限L)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.メニュー画面へBt)
        Me.Controls.Add(Me.閉じるBt)
        Me.Controls.Add(Me.Tera計算メニュー画面Tc)
        Me.Name = "Tera計算教メニューFrom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算_メニュー画面"
        Me.Tera計算メニュー画面Tc.ResumeLayout(False)
        Me.Tera計算起動Tp.ResumeLayout(False)
        CType(Me.メニュー1Pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算メニューTp.ResumeLayout(False)
        Me.Tera計算メニューTp.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.目隠しTp.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Tera計算とはTp.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算特徴Tp.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算の構成Tp.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算から何が得られるかTp.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算から何が得られるか2Tp.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.システム設計とTera計算p.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera計算学習方法Tp.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tera設定とはTp.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設定画面Tp.ResumeLayout(False)
        Me.設定画面Tp.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 閉じるBt As Button
    Friend WithEvents Tera計算メニュー画面Tc As TabControl
    Friend WithEvents Tera計算メニューTp As TabPage
    Friend WithEvents Label30 As Label
    Friend WithEvents 登録者L As Label
    Friend WithEvents 保存フォルダーTb As TextBox
    Friend WithEvents 登録者名Tb As TextBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Rennevik_データ加工Bt As Button
    Friend WithEvents Tera計算1_出荷データ分析開始Bt As Button
    Friend WithEvents 設定画面Bt As Button
    Friend WithEvents 設定画面Tp As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents 使用条件承諾Cb As CheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents 登録者名1Tb As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents 設定の保存Bt As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents Tera計算起動Tp As TabPage
    Friend WithEvents メニュー1Pb As PictureBox
    Friend WithEvents 著作権L As Label
    Friend WithEvents メニュー画面へBt As Button
    Friend WithEvents 使用期限L As Label
    Friend WithEvents Tera計算1_物流機器の必要能力Bt As Button
    Friend WithEvents Tera計算1_物流機器の割付Bt As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Tera計算とはTp As TabPage
    Friend WithEvents Tera計算特徴Tp As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Tera計算学習方法Tp As TabPage
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents 目隠しTp As TabPage
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents 保存フォルダー1Tb As TextBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Tera計算の構成Tp As TabPage
    Friend WithEvents Tera計算から何が得られるかTp As TabPage
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Tera設定とはTp As TabPage
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Tera計算から何が得られるか2Tp As TabPage
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents システム設計とTera計算p As TabPage
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Tera計算1_在庫入荷量の推定Bt As Button
    Friend WithEvents Tera計算_フロー図で確認Bt As Button
    Public WithEvents 出荷梱包物量Bt As Button
    Friend WithEvents 出荷スペースBt As Button
    Friend WithEvents 入荷スペースBt As Button
    Friend WithEvents 配送センター規模計算Bt As Button
    Friend WithEvents フォーク積付通路幅Bt As Button
    Friend WithEvents トラック軌跡計算Bt As Button
    Friend WithEvents PL積付と保管量Bt As Button
    Friend WithEvents バラ出荷コンテナ計算Bt As Button
    Friend WithEvents PL_Ass面積Bt As Button
    Friend WithEvents ケース_Ass面積 As Button
    Friend WithEvents 電動棚面積 As Button
    Friend WithEvents PL固定棚面積Bt As Button
    Friend WithEvents 中量棚面積Bt As Button
    Friend WithEvents フロー棚面積Bt As Button
    Friend WithEvents バケット_Ass面積Bt As Button
    Friend WithEvents 手仕分け面積Bt As Button
    Friend WithEvents 仕分機面積Bt As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents UtilitySoftBt As Button
    Friend WithEvents 機器設備の面積計算Bt As Button
    Friend WithEvents 手計算方法Bt As Button
    Friend WithEvents 検品梱包スペース計算Bt As Button
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Tera計算参考_EIQTb As Button
    Friend WithEvents Tera計算参考_従来計算Bt As Button
    Friend WithEvents Net接続 As Button
End Class
