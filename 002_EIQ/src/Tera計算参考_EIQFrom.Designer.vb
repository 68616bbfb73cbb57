Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    '続きは InitializeComponentPart2 ～ InitializeComponentPart5 (各部が前の部の続き)。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.EIQTc = New System.Windows.Forms.TabControl()
        Me.Tera計算_EIQ曲線図Tp = New System.Windows.Forms.TabPage()
        Me.Tera計算_EIQ散布図Tp = New System.Windows.Forms.TabPage()
        Me.Tera計算_EiQマトリクスTp = New System.Windows.Forms.TabPage()
        Me.EIQマトリクス_EIQM表Dgv = New System.Windows.Forms.DataGridView()
        Me.EIQマトリクス_I集計Dgv = New System.Windows.Forms.DataGridView()
        Me.EIQマトリクス_E集計Dgv = New System.Windows.Forms.DataGridView()
        Me.作業TgvTp = New System.Windows.Forms.TabPage()
        Me.作業テーブル名Tb = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.作業Dgv = New System.Windows.Forms.DataGridView()
        Me.Tera計算_データ作成Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ作成Tc = New System.Windows.Forms.TabControl()
        Me.EIQ開始画面Tp = New System.Windows.Forms.TabPage()
        Me.EIQメイン画面へ戻るBt = New System.Windows.Forms.Button()
        Me.EIQ_計算開始Bt = New System.Windows.Forms.Button()
        Me.EIQ_説明へBt = New System.Windows.Forms.Button()
        Me.EIQtera推奨設定リセットBt = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.EIQ_バラ出荷ケース数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷行数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷重量Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷容積Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_バラ出荷PL数Rb = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.EIQ_ケース出荷ケース数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷重量Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷容積Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷PL数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷行数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ_ケース出荷バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.EIQ_ランクTb合計Tb = New System.Windows.Forms.TextBox()
        Me.EIQ_DランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.EIQ_CランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.EIQ_A2ランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.EIQ_BランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.EIQ_A1ランクTb = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EIQデータ全体Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ説明Tp = New System.Windows.Forms.TabPage()
        Me.T670_EIQ散布図ランクDataDgv = New System.Windows.Forms.DataGridView()
        Me.EIQ_全集計Dgv = New System.Windows.Forms.DataGridView()
        Me.EIQ分析日確認Cb = New System.Windows.Forms.CheckBox()
        Me.EIQ分析日Cb = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EIQ説明_開始画面へBt = New System.Windows.Forms.Button()
        Me.進行状況Tb = New System.Windows.Forms.TextBox()
        Me.EIQデータ確認Tp = New System.Windows.Forms.TabPage()
        Me.EIQデータ確認 = New System.Windows.Forms.Button()
        Me.テーブル名選択G = New System.Windows.Forms.GroupBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.EIQデータ確認Dgv = New System.Windows.Forms.DataGridView()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.EIQデータ確認_表示Bt = New System.Windows.Forms.Button()
        Me.EIQデータ確認_テーブル名L = New System.Windows.Forms.Label()
        Me.EIQ曲線Tc = New System.Windows.Forms.TabControl()
        Me.EIQ曲線_表示Tp = New System.Windows.Forms.TabPage()
        Me.EIQ曲線_作図開始Tb = New System.Windows.Forms.Button()
        Me.EIQ曲線_Y軸場行数倍率Tb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_Y軸場バラ倍率Tb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_X軸場倍率Tb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_Y軸場行数倍率L = New System.Windows.Forms.Label()
        Me.EIQ曲線_Y軸場バラ倍率L = New System.Windows.Forms.Label()
        Me.EIQ曲線_X軸場倍率L = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EIQ曲線_QTb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_GIKTb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_EKTb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_GEQTb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_IKTb = New System.Windows.Forms.TextBox()
        Me.EIQ曲線_ITb = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.EIQ曲線_ETb = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.EIQ曲線Pb = New System.Windows.Forms.PictureBox()
        Me.EIQ曲線_DATA表Tp = New System.Windows.Forms.TabPage()
        Me.TEIQ曲線_出荷先Dgv = New System.Windows.Forms.DataGridView()
        Me.TEIQ曲線_アイテムTb = New System.Windows.Forms.TextBox()
        Me.TEIQ曲線_出荷先Tb = New System.Windows.Forms.TextBox()
        Me.TEIQ曲線_アイテムDgv = New System.Windows.Forms.DataGridView()
        Me.Tera計算_EIQ表Tp = New System.Windows.Forms.TabPage()
        Me.EIQ表開始Bt = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EIQ表バラ出荷Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ表ケース出荷Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ表表示項目Cb = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EIQ表_分析日Tb = New System.Windows.Forms.TextBox()
        Me.EIQ表I列MaxTb = New System.Windows.Forms.TextBox()
        Me.EIQ表E行MaxTb = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EIQ表1Dgv = New System.Windows.Forms.DataGridView()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EIQ表戻るBt = New System.Windows.Forms.Button()
        Me.EIQ表次へBt = New System.Windows.Forms.Button()
        Me.EIQ表表示数Tb = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EIQ表全ページTb = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EIQ表表示ページTb = New System.Windows.Forms.TextBox()
        Me.EIQ表表示列数変更Bt = New System.Windows.Forms.Button()
        Me.EIQ散布図E行MaxTb = New System.Windows.Forms.TextBox()
        Me.EIQ散布図I列MaxTb = New System.Windows.Forms.TextBox()
        Me.EIQ散布図_分析日Tb = New System.Windows.Forms.TextBox()
        Me.EIQ散布図バラ出荷Rb = New System.Windows.Forms.RadioButton()
        Me.EIQ散布図ケース出荷Rb = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.EIQ散布図開始Bt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EIQ散布図Tc = New System.Windows.Forms.TabControl()
        Me.EIQ散布図Tp = New System.Windows.Forms.TabPage()
        Me.EIQランクデータTp = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.T420_Iランク集計_バラ出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.T410_Iランク集計_ケース出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.T420_Eランク集計_バラ出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.T410_Eランク集計_ケース出荷Dgv = New System.Windows.Forms.DataGridView()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EIQ散布図ランクDataDgv = New System.Windows.Forms.DataGridView()
        Me.EIQマトリクス_Iランク集計L = New System.Windows.Forms.Label()
        Me.EIQマトリクス_Eランク集計L = New System.Windows.Forms.Label()
        Me.EIQマトリクス_バラRb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_ケースRb = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.出荷無しＥＩ数Tp = New System.Windows.Forms.TabPage()
        Me.EIQマトリクス_E集計_重量Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_E集計_容積Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_E集計_PL数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_E集計_ケース数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_E集計_バラ数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_E集計_行数Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス_開始Bt = New System.Windows.Forms.Button()
        Me.EIQマトリクス表_IA1アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_I合計アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_IDアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ICアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_IBアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_IA2アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_E合計発送先数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ED発送先数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_EC発送先数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_EA2発送先数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_EB発送先数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_EA1発送先数Tb = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.EIQマトリクス表_出荷区分Tb = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Tera計算_EIQ条件抽出Tp = New System.Windows.Forms.TabPage()
        Me.条件抽出_出荷区分G = New System.Windows.Forms.GroupBox()
        Me.条件抽出_出荷区分全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_出荷区分全クリアRb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_アイテム区分G = New System.Windows.Forms.GroupBox()
        Me.条件抽出_発送時間全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_発送時間全クリアRb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_発送時間G = New System.Windows.Forms.GroupBox()
        Me.条件抽出_出荷時間全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_出荷時間全クリアRb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_出荷先ルートG = New System.Windows.Forms.GroupBox()
        Me.条件抽出_出荷ルート全選択Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_出荷ルート全クリアRb = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.抽出EIQマトリクス表Dgv = New System.Windows.Forms.DataGridView()
        Me.抽出EIQマトリクス表_出荷区分Tb = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.抽出I_A1Tb = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.抽出I_計Tb = New System.Windows.Forms.TextBox()
        Me.抽出E_A1Tb = New System.Windows.Forms.TextBox()
        Me.抽出I_DTb = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.抽出I_CTb = New System.Windows.Forms.TextBox()
        Me.抽出E_BTb = New System.Windows.Forms.TextBox()
        Me.抽出I_BTb = New System.Windows.Forms.TextBox()
        Me.抽出E_A2Tb = New System.Windows.Forms.TextBox()
        Me.抽出I_A2Tb = New System.Windows.Forms.TextBox()
        Me.抽出E_CTb = New System.Windows.Forms.TextBox()
        Me.抽出E_計Tb = New System.Windows.Forms.TextBox()
        Me.抽出E_DTb = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.抽出_行数Rb = New System.Windows.Forms.RadioButton()
        Me.抽出_バラRb = New System.Windows.Forms.RadioButton()
        Me.抽出_ケースRb = New System.Windows.Forms.RadioButton()
        Me.抽出_PLRb = New System.Windows.Forms.RadioButton()
        Me.抽出_容積Rb = New System.Windows.Forms.RadioButton()
        Me.抽出_重量Rb = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.条件抽出_ケース出荷Rb = New System.Windows.Forms.RadioButton()
        Me.条件抽出_計算開始Bt = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.条件抽出_アイテム区分Dgv = New System.Windows.Forms.DataGridView()
        Me.条件抽出_条件データ読込済みCb = New System.Windows.Forms.CheckBox()
        Me.条件抽出_出荷時間1Dgv = New System.Windows.Forms.DataGridView()
        Me.条件抽出_出荷ルートDgv = New System.Windows.Forms.DataGridView()
        Me.条件抽出_出荷区分Dgv = New System.Windows.Forms.DataGridView()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.抽出_EIQマトリクス表Tp = New System.Windows.Forms.TabPage()
        Me.抽出_従来計算表Tp = New System.Windows.Forms.TabPage()
        Me.抽出_従来計算アイテムTb = New System.Windows.Forms.TextBox()
        Me.抽出_従来計算出荷先Tb = New System.Windows.Forms.TextBox()
        Me.抽出_従来計算アイテムDgv = New System.Windows.Forms.DataGridView()
        Me.抽出_従来計算出荷先Dgv = New System.Windows.Forms.DataGridView()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.散布図Pb = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.EIQ曲線_分析日Tb = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.EIQ表Tc = New System.Windows.Forms.TabControl()
        Me.EIQ表1Tp = New System.Windows.Forms.TabPage()
        Me.EIQ表2Tp = New System.Windows.Forms.TabPage()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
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
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.条件抽出_E順位エンド1Tb = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.条件抽出_E順位スタート1Tb = New System.Windows.Forms.TextBox()
        Me.E順位_全選択Rb = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.バラ出荷E_Max1Tb = New System.Windows.Forms.TextBox()
        Me.ケース出荷E_Max1Tb = New System.Windows.Forms.TextBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.バラ出荷I_Max1Tb = New System.Windows.Forms.TextBox()
        Me.条件抽出_I順位エンド1Tb = New System.Windows.Forms.TextBox()
        Me.ケース出荷I_Max1Tb = New System.Windows.Forms.TextBox()
        Me.条件抽出_I順位スタート1Tb = New System.Windows.Forms.TextBox()
        Me.I順位_全選択Rb = New System.Windows.Forms.RadioButton()
        Me.閉じるBt = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.EIQマトリクス表Tp = New System.Windows.Forms.TabPage()
        Me.EiQマトリクス表の使用例Tp = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.フロー図作成Tp = New System.Windows.Forms.TabPage()
        Me.Fr電動棚1Tb = New System.Windows.Forms.TextBox()
        Me.FrPL自動倉庫仕分機Tb = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Fr電動棚2Tb = New System.Windows.Forms.TextBox()
        Me.FrPL自動倉庫ケース自動倉庫1Tb = New System.Windows.Forms.TextBox()
        Me.Fr電動棚1ケース自動倉庫1Tb = New System.Windows.Forms.TextBox()
        Me.FrPL自動倉庫Tb = New System.Windows.Forms.TextBox()
        Me.Fr電動棚1仕分機Tb = New System.Windows.Forms.TextBox()
        Me.Frフロー棚Tb = New System.Windows.Forms.TextBox()
        Me.Frケース自動倉庫1Tb = New System.Windows.Forms.TextBox()
        Me.Fr仕分機Tb = New System.Windows.Forms.TextBox()
        Me.条件抽出_バラ出荷Rb = New System.Windows.Forms.RadioButton()
        Me.設備割付計算Tp = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.バラ出荷出荷設備Rb = New System.Windows.Forms.RadioButton()
        Me.バラ出荷設備計Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス_バラEIQM表Dgv = New System.Windows.Forms.DataGridView()
        Me.バラ出荷保管設備計Tb = New System.Windows.Forms.TextBox()
        Me.バラ出荷保管設備Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス表_バラ出荷区分Tb = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ケース自動倉庫2Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラIA1アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.フロー棚Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラI合計アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラEA1発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラIDアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラICアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラEB発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラIBアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラEA2発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラIA2アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_バラEC発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラE合計発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_バラED発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EIQマトリクス_ケースEIQM表Dgv = New System.Windows.Forms.DataGridView()
        Me.ケース出荷出荷設備Rb = New System.Windows.Forms.RadioButton()
        Me.ケース出荷設備量計Tb = New System.Windows.Forms.TextBox()
        Me.ケース出荷保管設備計Tb = New System.Windows.Forms.TextBox()
        Me.ケース出荷保管設備Rb = New System.Windows.Forms.RadioButton()
        Me.EIQマトリクス表_ケース出荷区分Tb = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ケース自動倉庫1Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ケースIA1アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.電動棚1Tb = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.仕分機Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ケースI合計アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.PL自動倉庫Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ケースEA1発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースIDアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースICアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.EIQマトリクス表_ケースEB発送先数Tb = New System.Windows.Forms.TextBox()
        Me.ケース自動倉庫出荷量 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースIBアイテム数Tb = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースEA2発送先数Tb = New System.Windows.Forms.TextBox()
        Me.仕分機処理量L = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースIA2アイテム数Tb = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースEC発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースE合計発送先数Tb = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.EIQマトリクス表_ケースED発送先数Tb = New System.Windows.Forms.TextBox()
        Me.PL固定棚1Tb = New System.Windows.Forms.TextBox()
        Me.PL固定棚2Tb = New System.Windows.Forms.TextBox()
        Me.Fr電動棚2フロー棚Tb = New System.Windows.Forms.TextBox()
        Me.Fr電動棚2ケース自動倉庫2Tb = New System.Windows.Forms.TextBox()
        Me.FrPl固定棚2Tb = New System.Windows.Forms.TextBox()
        Me.Frケース出荷表示単位Tb = New System.Windows.Forms.TextBox()
        Me.Fr出荷日Tb = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Frバラ出荷表示単位Tb = New System.Windows.Forms.TextBox()
        Me.FrPL固定棚1Tb = New System.Windows.Forms.TextBox()
        Me.Fr固定棚2ケース自動倉庫2Tb = New System.Windows.Forms.TextBox()
        Me.Fr固定棚1ケース自動倉庫1Tb = New System.Windows.Forms.TextBox()
        Me.電動棚2Tb = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Frケース自動倉庫2Tb = New System.Windows.Forms.TextBox()
        Me.フロー棚発送先2Tb = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.仕分機発送先2Tb = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Frケース自動倉庫全入庫量Tb = New System.Windows.Forms.TextBox()
        Me.ケース自動倉庫完結発送先Tb = New System.Windows.Forms.TextBox()
        Me.ケース自動倉庫仕分機荷合せ1Tb = New System.Windows.Forms.TextBox()
        Me.ケース自動倉庫完結発送先1Tb = New System.Windows.Forms.TextBox()
        Me.フロー棚発送先Tb = New System.Windows.Forms.TextBox()
        Me.ケース自動倉庫フロー棚荷合せ2Tb = New System.Windows.Forms.TextBox()
        Me.仕分機発送先Tb = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.仕分機完結発送先Tb = New System.Windows.Forms.TextBox()
        Me.バラ出荷発送先計L = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.バラ出荷発送先計Tb = New System.Windows.Forms.TextBox()
        Me.ケース出荷発送先計Tb = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.EiQマトリクス表の使用例へBt = New System.Windows.Forms.Button()
        Me.EIQ条件抽出へTp = New System.Windows.Forms.Button()
        Me.設備機器割付表示Tp = New System.Windows.Forms.TabPage()
        Me.設備機器割付Tp = New System.Windows.Forms.TabPage()
        Me.Sバラ出荷出荷設備Dgv = New System.Windows.Forms.DataGridView()
        Me.Sバラ出荷保管Dgv = New System.Windows.Forms.DataGridView()
        Me.Sケース出荷出荷設備Dgv = New System.Windows.Forms.DataGridView()
        Me.Sケース出荷保管Dgv = New System.Windows.Forms.DataGridView()
        Me.S機器設備Excel読込Bt = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.S機器設備Excel書込Bt = New System.Windows.Forms.Button()
        Me.SPL固定棚1Rb = New System.Windows.Forms.RadioButton()
        Me.S電動棚1Rb = New System.Windows.Forms.RadioButton()
        Me.SPL自動倉庫Rb = New System.Windows.Forms.RadioButton()
        Me.S電動棚2RB = New System.Windows.Forms.RadioButton()
        Me.Sケース自動倉庫1Rb = New System.Windows.Forms.RadioButton()
        Me.S仕分機Rb = New System.Windows.Forms.RadioButton()
        Me.Sフロー棚Rb = New System.Windows.Forms.RadioButton()
        Me.SPL固定棚2Rb = New System.Windows.Forms.RadioButton()
        Me.Sケース自動倉庫2Rb = New System.Windows.Forms.RadioButton()
        Me.S入出庫量計算開Bt = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.T機器設備Dgv = New System.Windows.Forms.DataGridView()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.T機器設備集計Dgv = New System.Windows.Forms.DataGridView()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.T機器設備表示Bt = New System.Windows.Forms.Button()
        Me.設備機器割付表示Bt = New System.Windows.Forms.Button()
        Me.T機器設備集計Bt = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.ケースRb = New System.Windows.Forms.RadioButton()
        Me.ケースバラRb = New System.Windows.Forms.RadioButton()
        Me.バラRb = New System.Windows.Forms.RadioButton()
        Me.EIQTc.SuspendLayout()
        Me.Tera計算_EIQ曲線図Tp.SuspendLayout()
        Me.Tera計算_EIQ散布図Tp.SuspendLayout()
        Me.Tera計算_EiQマトリクスTp.SuspendLayout()
        CType(Me.EIQマトリクス_EIQM表Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIQマトリクス_I集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIQマトリクス_E集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.作業TgvTp.SuspendLayout()
        CType(Me.作業Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算_データ作成Tp.SuspendLayout()
        Me.EIQデータ作成Tc.SuspendLayout()
        Me.EIQ開始画面Tp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.EIQ説明Tp.SuspendLayout()
        CType(Me.T670_EIQ散布図ランクDataDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIQ_全集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EIQデータ確認Tp.SuspendLayout()
        Me.テーブル名選択G.SuspendLayout()
        CType(Me.EIQデータ確認Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EIQ曲線Tc.SuspendLayout()
        Me.EIQ曲線_表示Tp.SuspendLayout()
        CType(Me.EIQ曲線Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EIQ曲線_DATA表Tp.SuspendLayout()
        CType(Me.TEIQ曲線_出荷先Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEIQ曲線_アイテムDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tera計算_EIQ表Tp.SuspendLayout()
        CType(Me.EIQ表1Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.EIQ散布図Tc.SuspendLayout()
        Me.EIQ散布図Tp.SuspendLayout()
        Me.EIQランクデータTp.SuspendLayout()
        CType(Me.T420_Iランク集計_バラ出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T410_Iランク集計_ケース出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T420_Eランク集計_バラ出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T410_Eランク集計_ケース出荷Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIQ散布図ランクDataDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Tera計算_EIQ条件抽出Tp.SuspendLayout()
        Me.条件抽出_出荷区分G.SuspendLayout()
        Me.条件抽出_アイテム区分G.SuspendLayout()
        Me.条件抽出_発送時間G.SuspendLayout()
        Me.条件抽出_出荷先ルートG.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.抽出EIQマトリクス表Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.条件抽出_アイテム区分Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.条件抽出_出荷時間1Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.条件抽出_出荷ルートDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.条件抽出_出荷区分Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.抽出_EIQマトリクス表Tp.SuspendLayout()
        Me.抽出_従来計算表Tp.SuspendLayout()
        CType(Me.抽出_従来計算アイテムDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.抽出_従来計算出荷先Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.散布図Pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EIQ表Tc.SuspendLayout()
        Me.EIQ表1Tp.SuspendLayout()
        Me.EIQ表2Tp.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.EIQマトリクス表Tp.SuspendLayout()
        Me.EiQマトリクス表の使用例Tp.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.フロー図作成Tp.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備割付計算Tp.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.EIQマトリクス_バラEIQM表Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.EIQマトリクス_ケースEIQM表Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備機器割付表示Tp.SuspendLayout()
        Me.設備機器割付Tp.SuspendLayout()
        CType(Me.Sバラ出荷出荷設備Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sバラ出荷保管Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sケース出荷出荷設備Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sケース出荷保管Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.T機器設備Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T機器設備集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'EIQTc
        '
        Me.EIQTc.Controls.Add(Me.Tera計算_データ作成Tp)
        Me.EIQTc.Controls.Add(Me.Tera計算_EIQ曲線図Tp)
        Me.EIQTc.Controls.Add(Me.Tera計算_EIQ散布図Tp)
        Me.EIQTc.Controls.Add(Me.Tera計算_EIQ表Tp)
        Me.EIQTc.Controls.Add(Me.Tera計算_EiQマトリクスTp)
        Me.EIQTc.Controls.Add(Me.Tera計算_EIQ条件抽出Tp)
        Me.EIQTc.Controls.Add(Me.EiQマトリクス表の使用例Tp)
        Me.EIQTc.Controls.Add(Me.EIQデータ確認Tp)
        Me.EIQTc.Controls.Add(Me.作業TgvTp)
        Me.EIQTc.Location = New System.Drawing.Point(0, 0)
        Me.EIQTc.Name = "EIQTc"
        Me.EIQTc.SelectedIndex = 0
        Me.EIQTc.Size = New System.Drawing.Size(1959, 1007)
        Me.EIQTc.TabIndex = 0
        '
        'Tera計算_データ作成Tp
        '
        Me.Tera計算_データ作成Tp.Controls.Add(Me.EIQデータ作成Tc)
        Me.Tera計算_データ作成Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_データ作成Tp.Name = "Tera計算_データ作成Tp"
        Me.Tera計算_データ作成Tp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_データ作成Tp.TabIndex = 0
        Me.Tera計算_データ作成Tp.Text = "データ作成"
        Me.Tera計算_データ作成Tp.UseVisualStyleBackColor = True
        '
        'EIQデータ作成Tc
        '
        Me.EIQデータ作成Tc.Controls.Add(Me.EIQ開始画面Tp)
        Me.EIQデータ作成Tc.Controls.Add(Me.EIQ説明Tp)
        Me.EIQデータ作成Tc.Location = New System.Drawing.Point(3, 3)
        Me.EIQデータ作成Tc.Name = "EIQデータ作成Tc"
        Me.EIQデータ作成Tc.SelectedIndex = 0
        Me.EIQデータ作成Tc.Size = New System.Drawing.Size(814, 582)
        Me.EIQデータ作成Tc.TabIndex = 0
        '
        'EIQ開始画面Tp
        '
        Me.EIQ開始画面Tp.Controls.Add(Me.T670_EIQ散布図ランクDataDgv)
        Me.EIQ開始画面Tp.Controls.Add(Me.EIQ_全集計Dgv)
        Me.EIQ開始画面Tp.Controls.Add(Me.Label1)
        Me.EIQ開始画面Tp.Controls.Add(Me.Label3)
        Me.EIQ開始画面Tp.Controls.Add(Me.EIQ_計算開始Bt)
        Me.EIQ開始画面Tp.Controls.Add(Me.進行状況Tb)
        Me.EIQ開始画面Tp.Controls.Add(Me.EIQ_説明へBt)
        Me.EIQ開始画面Tp.Controls.Add(Me.EIQデータ確認)
        Me.EIQ開始画面Tp.Controls.Add(Me.EIQメイン画面へ戻るBt)
        Me.EIQ開始画面Tp.Controls.Add(Me.GroupBox1)
        Me.EIQ開始画面Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ開始画面Tp.Name = "EIQ開始画面Tp"
        Me.EIQ開始画面Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ開始画面Tp.Size = New System.Drawing.Size(806, 556)
        Me.EIQ開始画面Tp.TabIndex = 0
        Me.EIQ開始画面Tp.Text = "EIQ開始画面"
        Me.EIQ開始画面Tp.UseVisualStyleBackColor = True
        '
        'T670_EIQ散布図ランクDataDgv
        '
        Me.T670_EIQ散布図ランクDataDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T670_EIQ散布図ランクDataDgv.Location = New System.Drawing.Point(12, 345)
        Me.T670_EIQ散布図ランクDataDgv.Name = "T670_EIQ散布図ランクDataDgv"
        Me.T670_EIQ散布図ランクDataDgv.RowTemplate.Height = 21
        Me.T670_EIQ散布図ランクDataDgv.Size = New System.Drawing.Size(780, 200)
        Me.T670_EIQ散布図ランクDataDgv.TabIndex = 6
        '
        'EIQ_全集計Dgv
        '
        Me.EIQ_全集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQ_全集計Dgv.Location = New System.Drawing.Point(12, 246)
        Me.EIQ_全集計Dgv.Name = "EIQ_全集計Dgv"
        Me.EIQ_全集計Dgv.RowTemplate.Height = 21
        Me.EIQ_全集計Dgv.Size = New System.Drawing.Size(780, 72)
        Me.EIQ_全集計Dgv.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 230)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "全出荷集計"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 329)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "日別集計"
        '
        'EIQ_計算開始Bt
        '
        Me.EIQ_計算開始Bt.Location = New System.Drawing.Point(592, 24)
        Me.EIQ_計算開始Bt.Name = "EIQ_計算開始Bt"
        Me.EIQ_計算開始Bt.Size = New System.Drawing.Size(180, 32)
        Me.EIQ_計算開始Bt.TabIndex = 1
        Me.EIQ_計算開始Bt.Text = "EIQ分析計算開始"
        Me.EIQ_計算開始Bt.UseVisualStyleBackColor = True
        '
        '進行状況Tb
        '
        Me.進行状況Tb.Location = New System.Drawing.Point(592, 62)
        Me.進行状況Tb.Name = "進行状況Tb"
        Me.進行状況Tb.ReadOnly = True
        Me.進行状況Tb.Size = New System.Drawing.Size(180, 19)
        Me.進行状況Tb.TabIndex = 2
        '
        'EIQ_説明へBt
        '
        Me.EIQ_説明へBt.Location = New System.Drawing.Point(592, 104)
        Me.EIQ_説明へBt.Name = "EIQ_説明へBt"
        Me.EIQ_説明へBt.Size = New System.Drawing.Size(180, 23)
        Me.EIQ_説明へBt.TabIndex = 3
        Me.EIQ_説明へBt.Text = "EIQ説明へ"
        Me.EIQ_説明へBt.UseVisualStyleBackColor = True
        '
        'EIQデータ確認
        '
        Me.EIQデータ確認.Location = New System.Drawing.Point(592, 133)
        Me.EIQデータ確認.Name = "EIQデータ確認"
        Me.EIQデータ確認.Size = New System.Drawing.Size(180, 23)
        Me.EIQデータ確認.TabIndex = 4
        Me.EIQデータ確認.Text = "データ確認"
        Me.EIQデータ確認.UseVisualStyleBackColor = True
        '
        'EIQメイン画面へ戻るBt
        '
        Me.EIQメイン画面へ戻るBt.Location = New System.Drawing.Point(592, 186)
        Me.EIQメイン画面へ戻るBt.Name = "EIQメイン画面へ戻るBt"
        Me.EIQメイン画面へ戻るBt.Size = New System.Drawing.Size(180, 23)
        Me.EIQメイン画面へ戻るBt.TabIndex = 9
        Me.EIQメイン画面へ戻るBt.Text = "メイン画面へ戻る"
        Me.EIQメイン画面へ戻るBt.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.EIQtera推奨設定リセットBt)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.EIQ分析日Cb)
        Me.GroupBox1.Controls.Add(Me.EIQ分析日確認Cb)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 210)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "EIQ分析の設定"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷行数Rb)
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷バラ数Rb)
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷ケース数Rb)
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷PL数Rb)
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷容積Rb)
        Me.GroupBox5.Controls.Add(Me.EIQ_バラ出荷重量Rb)
        Me.GroupBox5.Location = New System.Drawing.Point(430, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 186)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "バラ出荷の順位"
        '
        'EIQ_バラ出荷行数Rb
        '
        Me.EIQ_バラ出荷行数Rb.AutoSize = True
        Me.EIQ_バラ出荷行数Rb.Checked = True
        Me.EIQ_バラ出荷行数Rb.Location = New System.Drawing.Point(12, 24)
        Me.EIQ_バラ出荷行数Rb.Name = "EIQ_バラ出荷行数Rb"
        Me.EIQ_バラ出荷行数Rb.Size = New System.Drawing.Size(47, 16)
        Me.EIQ_バラ出荷行数Rb.TabIndex = 0
        Me.EIQ_バラ出荷行数Rb.TabStop = True
        Me.EIQ_バラ出荷行数Rb.Text = "行数"
        Me.EIQ_バラ出荷行数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_バラ出荷バラ数Rb
        '
        Me.EIQ_バラ出荷バラ数Rb.AutoSize = True
        Me.EIQ_バラ出荷バラ数Rb.Location = New System.Drawing.Point(12, 50)
        Me.EIQ_バラ出荷バラ数Rb.Name = "EIQ_バラ出荷バラ数Rb"
        Me.EIQ_バラ出荷バラ数Rb.Size = New System.Drawing.Size(59, 16)
        Me.EIQ_バラ出荷バラ数Rb.TabIndex = 1
        Me.EIQ_バラ出荷バラ数Rb.Text = "バラ数"
        Me.EIQ_バラ出荷バラ数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_バラ出荷ケース数Rb
        '
        Me.EIQ_バラ出荷ケース数Rb.AutoSize = True
        Me.EIQ_バラ出荷ケース数Rb.Location = New System.Drawing.Point(12, 76)
        Me.EIQ_バラ出荷ケース数Rb.Name = "EIQ_バラ出荷ケース数Rb"
        Me.EIQ_バラ出荷ケース数Rb.Size = New System.Drawing.Size(95, 16)
        Me.EIQ_バラ出荷ケース数Rb.TabIndex = 2
        Me.EIQ_バラ出荷ケース数Rb.Text = "ケース数換算"
        Me.EIQ_バラ出荷ケース数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_バラ出荷PL数Rb
        '
        Me.EIQ_バラ出荷PL数Rb.AutoSize = True
        Me.EIQ_バラ出荷PL数Rb.Location = New System.Drawing.Point(12, 102)
        Me.EIQ_バラ出荷PL数Rb.Name = "EIQ_バラ出荷PL数Rb"
        Me.EIQ_バラ出荷PL数Rb.Size = New System.Drawing.Size(65, 16)
        Me.EIQ_バラ出荷PL数Rb.TabIndex = 3
        Me.EIQ_バラ出荷PL数Rb.Text = "PL換算"
        Me.EIQ_バラ出荷PL数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_バラ出荷容積Rb
        '
        Me.EIQ_バラ出荷容積Rb.AutoSize = True
        Me.EIQ_バラ出荷容積Rb.Location = New System.Drawing.Point(12, 128)
        Me.EIQ_バラ出荷容積Rb.Name = "EIQ_バラ出荷容積Rb"
        Me.EIQ_バラ出荷容積Rb.Size = New System.Drawing.Size(71, 16)
        Me.EIQ_バラ出荷容積Rb.TabIndex = 4
        Me.EIQ_バラ出荷容積Rb.Text = "容積換算"
        Me.EIQ_バラ出荷容積Rb.UseVisualStyleBackColor = True
        '
        'EIQ_バラ出荷重量Rb
        '
        Me.EIQ_バラ出荷重量Rb.AutoSize = True
        Me.EIQ_バラ出荷重量Rb.Location = New System.Drawing.Point(12, 154)
        Me.EIQ_バラ出荷重量Rb.Name = "EIQ_バラ出荷重量Rb"
        Me.EIQ_バラ出荷重量Rb.Size = New System.Drawing.Size(71, 16)
        Me.EIQ_バラ出荷重量Rb.TabIndex = 5
        Me.EIQ_バラ出荷重量Rb.Text = "重量換算"
        Me.EIQ_バラ出荷重量Rb.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷行数Rb)
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷バラ数Rb)
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷ケース数Rb)
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷PL数Rb)
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷容積Rb)
        Me.GroupBox4.Controls.Add(Me.EIQ_ケース出荷重量Rb)
        Me.GroupBox4.Location = New System.Drawing.Point(302, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 186)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ケース出荷の順位"
        '
        'EIQ_ケース出荷行数Rb
        '
        Me.EIQ_ケース出荷行数Rb.AutoSize = True
        Me.EIQ_ケース出荷行数Rb.Location = New System.Drawing.Point(12, 24)
        Me.EIQ_ケース出荷行数Rb.Name = "EIQ_ケース出荷行数Rb"
        Me.EIQ_ケース出荷行数Rb.Size = New System.Drawing.Size(47, 16)
        Me.EIQ_ケース出荷行数Rb.TabIndex = 0
        Me.EIQ_ケース出荷行数Rb.Text = "行数"
        Me.EIQ_ケース出荷行数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_ケース出荷バラ数Rb
        '
        Me.EIQ_ケース出荷バラ数Rb.AutoSize = True
        Me.EIQ_ケース出荷バラ数Rb.Location = New System.Drawing.Point(12, 50)
        Me.EIQ_ケース出荷バラ数Rb.Name = "EIQ_ケース出荷バラ数Rb"
        Me.EIQ_ケース出荷バラ数Rb.Size = New System.Drawing.Size(59, 16)
        Me.EIQ_ケース出荷バラ数Rb.TabIndex = 1
        Me.EIQ_ケース出荷バラ数Rb.Text = "バラ数"
        Me.EIQ_ケース出荷バラ数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_ケース出荷ケース数Rb
        '
        Me.EIQ_ケース出荷ケース数Rb.AutoSize = True
        Me.EIQ_ケース出荷ケース数Rb.Checked = True
        Me.EIQ_ケース出荷ケース数Rb.Location = New System.Drawing.Point(12, 76)
        Me.EIQ_ケース出荷ケース数Rb.Name = "EIQ_ケース出荷ケース数Rb"
        Me.EIQ_ケース出荷ケース数Rb.Size = New System.Drawing.Size(65, 16)
        Me.EIQ_ケース出荷ケース数Rb.TabIndex = 2
        Me.EIQ_ケース出荷ケース数Rb.TabStop = True
        Me.EIQ_ケース出荷ケース数Rb.Text = "ケース数"
        Me.EIQ_ケース出荷ケース数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_ケース出荷PL数Rb
        '
        Me.EIQ_ケース出荷PL数Rb.AutoSize = True
        Me.EIQ_ケース出荷PL数Rb.Location = New System.Drawing.Point(12, 102)
        Me.EIQ_ケース出荷PL数Rb.Name = "EIQ_ケース出荷PL数Rb"
        Me.EIQ_ケース出荷PL数Rb.Size = New System.Drawing.Size(65, 16)
        Me.EIQ_ケース出荷PL数Rb.TabIndex = 3
        Me.EIQ_ケース出荷PL数Rb.Text = "PL換算"
        Me.EIQ_ケース出荷PL数Rb.UseVisualStyleBackColor = True
        '
        'EIQ_ケース出荷容積Rb
        '
        Me.EIQ_ケース出荷容積Rb.AutoSize = True
        Me.EIQ_ケース出荷容積Rb.Location = New System.Drawing.Point(12, 128)
        Me.EIQ_ケース出荷容積Rb.Name = "EIQ_ケース出荷容積Rb"
        Me.EIQ_ケース出荷容積Rb.Size = New System.Drawing.Size(71, 16)
        Me.EIQ_ケース出荷容積Rb.TabIndex = 4
        Me.EIQ_ケース出荷容積Rb.Text = "容積換算"
        Me.EIQ_ケース出荷容積Rb.UseVisualStyleBackColor = True
        '
        'EIQ_ケース出荷重量Rb
        '
        Me.EIQ_ケース出荷重量Rb.AutoSize = True
        Me.EIQ_ケース出荷重量Rb.Location = New System.Drawing.Point(12, 154)
        Me.EIQ_ケース出荷重量Rb.Name = "EIQ_ケース出荷重量Rb"
        Me.EIQ_ケース出荷重量Rb.Size = New System.Drawing.Size(71, 16)
        Me.EIQ_ケース出荷重量Rb.TabIndex = 5
        Me.EIQ_ケース出荷重量Rb.Text = "重量換算"
        Me.EIQ_ケース出荷重量Rb.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.EIQ_ランクTb合計Tb)
        Me.GroupBox3.Controls.Add(Me.EIQ_DランクTb)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.EIQ_CランクTb)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.EIQ_A2ランクTb)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.EIQ_BランクTb)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.EIQ_A1ランクTb)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(166, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 186)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ランク設定 (%)"
        '
        'EIQ_ランクTb合計Tb
        '
        Me.EIQ_ランクTb合計Tb.Location = New System.Drawing.Point(78, 159)
        Me.EIQ_ランクTb合計Tb.Name = "EIQ_ランクTb合計Tb"
        Me.EIQ_ランクTb合計Tb.ReadOnly = True
        Me.EIQ_ランクTb合計Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_ランクTb合計Tb.TabIndex = 0
        Me.EIQ_ランクTb合計Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EIQ_DランクTb
        '
        Me.EIQ_DランクTb.Location = New System.Drawing.Point(78, 134)
        Me.EIQ_DランクTb.Name = "EIQ_DランクTb"
        Me.EIQ_DランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_DランクTb.TabIndex = 0
        Me.EIQ_DランクTb.Text = "5"
        Me.EIQ_DランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(14, 159)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(58, 19)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.Text = "合計"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(14, 134)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(58, 19)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.Text = "D ランク"
        '
        'EIQ_CランクTb
        '
        Me.EIQ_CランクTb.Location = New System.Drawing.Point(78, 109)
        Me.EIQ_CランクTb.Name = "EIQ_CランクTb"
        Me.EIQ_CランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_CランクTb.TabIndex = 0
        Me.EIQ_CランクTb.Text = "10"
        Me.EIQ_CランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(14, 109)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(58, 19)
        Me.TextBox4.TabIndex = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
