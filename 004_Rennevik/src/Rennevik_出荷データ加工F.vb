' Drives the shipping-data preparation screen. An Excel sheet is imported into an Access database
' and copied into T100_Data. Each row is then split into case and loose-piece figures in T110_区分換算
' before the summaries and the EIQ step. The batch button runs import, table building, conversion
' and classification in a fixed order, ticking a checkbox as each step finishes. Module-level
' values such as Chk1, TpChk1, MyDgv, MySQL and MyTable are shared with helpers like Dgv表示 and
' SQL実行.
Imports System.IO

Partial Public Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On load, MyDB must exist or the method stops with a message. Then the result of
    ''' Tableground有無 for T110_区分換算 decides between showing finished results and preparing the form
    ''' for a fresh batch run.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ヘルプ設定()
        ファイル確認()

        著作権L.Text = 会社及び有効期限
        保存フォルダーTb.Text = Dat保存Path 'データベースのあるフォルダー

        'メニューチエック
        If File.Exists(MyDB) = False Then
            MsgBox("Tera計算.accdbの有無を確認")
            Exit Sub
        End If
        ' A False result selects the finished-state branch: Chk1 becomes 1, every step box is
        ' ticked and the existing tables are loaded into their grids.
        If Tableグループ有無("T110_区分換算") = False Then
            Chk1 = 1
            全テーブル削除済Cb.Checked = True
            出荷データ読込済Cb.Checked = True
            換算計算済Cb.Checked = True
            ケースバラ区分済Cb.Checked = True
            仮集計済Cb.Checked = True
            全テーブル削除許可Cb.Checked = False
            ケース出荷バラ出荷区分Cb.Checked = True
            出荷データ表示()
            仮集計表示()
            ケース出荷バラ出荷区分表示()
            進行状況1Tb.Text = "データ加工は完成してます 「EIQデータ加工へ」をクリックして下さい。" &
                vbCrLf & vbCrLf &
                "全テーブル削除して再加工する場合は" & vbCrLf &
                "1．「全テーブル削除許可」にチエックを入る" & vbCrLf &
                "2．「データ加工1一括処理」をクリック"
        Else
            ' Ticking 全テーブル削除許可Cb here fires its CheckedChanged handler whenever the state
            ' actually changes, and that runs 全テーブル削除 straight away.
            Chk1 = 0
            全テーブル削除許可Cb.Checked = True
            進行状況1Tb.Text = "データ加工1は未完成です" &
                vbCrLf & vbCrLf &
                "1.「データ加工1一括処理Bt」をクリック"
        End If

    End Sub

    ''' <summary>
    ''' Minimize and maximize are turned off because Windows Forms shows the caption Help button
    ''' only when both are disabled.
    ''' </summary>
    Sub ヘルプ設定()
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.HelpButton = True
    End Sub

    Private Sub メニュ画面へBt_Click(sender As Object, e As EventArgs) Handles メニュ画面へBt.Click
        Me.Close()
    End Sub
    Private Sub Tera計算1_出荷データ加工_操作説明Tb_Click(sender As Object, e As EventArgs) Handles Tera計算1_出荷データ加工_操作説明Tb.Click
        EIQデータ加工Tc.SelectTab("Rennevik_説明Tp")
    End Sub
    Private Sub Tera計算1_出荷データ加工_閉じるBt_Click_1(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub
    ''' <summary>
    ''' This handler reacts to every change of the box, but 全テーブル削除 acts only when the box ends up
    ''' ticked. Unticking it, including at the end of データ加工一括処理, deletes nothing.
    ''' </summary>
    Private Sub 全テーブル削除許可Cb_CheckedChanged(sender As Object, e As EventArgs) Handles 全テーブル削除許可Cb.CheckedChanged
        全テーブル削除()
    End Sub

    ''' <summary>
    ''' The totals check runs after the batch, so a mismatch is found only once every table has been
    ''' rebuilt.
    ''' </summary>
    Private Sub データ加工一括処理Bt_Click(sender As Object, e As EventArgs) Handles データ加工一括処理Bt.Click
        データ加工一括処理()
        出荷データチェック()
    End Sub
    Private Sub EIQデータ加工画面へBt_Click_1(sender As Object, e As EventArgs) Handles EIQデータ加工画面へBt.Click
        EIQデータ加工Tc.SelectTab("EIQデータ加工Tp")
        ケースバラ別集計表示()
    End Sub
    Private Sub EIQデータ加工Bt_Click(sender As Object, e As EventArgs) Handles EIQデータ加工Bt.Click
        T200作成_EIQデータ加工()

        EIQ加工データ順位ランク表示()
    End Sub
    Private Sub 出荷データ読込出荷区分Bt_Click(sender As Object, e As EventArgs) Handles 出荷データ読込出荷区分Bt.Click, PictureBox1.Click
        EIQデータ加工Tc.SelectTab("出荷データ読込出荷区分TP")
    End Sub

    Private Sub 加工データ確認Bt_Click(sender As Object, e As EventArgs) Handles 加工データ確認Bt.Click
        EIQデータ加工Tc.SelectTab("加工データ確認Tp")
    End Sub

    Private Sub tera推奨設定リセットBt_Click(sender As Object, e As EventArgs) Handles tera推奨設定リセットBt.Click
        EIQ_tera推奨設定()
    End Sub

    Private Sub EIQ加工データ表示開始Bt_Click(sender As Object, e As EventArgs) Handles EIQ加工データ表示開始Bt.Click
        EIQ加工データ表示()
    End Sub

    ''' <summary>
    ''' TpChk1 stays 0 while the tab controls are switched to fixed-size owner drawing, so
    ''' 色付けTc_DrawItem paints nothing until all of them are set up and TpChk1 returns to 1.
    ''' </summary>
    Sub タブコントロール色付()
        TpChk1 = 0
        データ加工TcSet()
        集計_仮集計TcSet()
        ケースバラ出荷区分集計TcSet()
        全出荷データ集計_出荷作業区分TcSet()
        EIQ前提条件TcSet()
        順位ランクTpSet()
        TpChk1 = 1
    End Sub

    ''' <summary>
    ''' Fixed size mode gives every tab a 230 by 18 pixel face, and owner-draw leaves painting that
    ''' face to the DrawItem handler.
    ''' </summary>
    Sub データ加工TcSet()
        Dim TP As TabControl
        TP = EIQデータ加工Tc

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(230, 18)
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub
    Sub 集計_仮集計TcSet()
        Dim TP As TabControl
        TP = 集計_仮集計Tc

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(230, 18)
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub
    Sub 全出荷データ集計_出荷作業区分TcSet()
        Dim TP As TabControl
        TP = 全出荷データ集計_出荷作業区分Tc

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(230, 18)
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub

    ''' <summary>
    ''' This is the same setup as the other tab controls but with 150-pixel tabs; EIQ前提条件Tc uses
    ''' 200.
    ''' </summary>
    Sub ケースバラ出荷区分集計TcSet()
        Dim TP As TabControl
        TP = ケースバラ出荷区分集計Tc

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(150, 18) 'TCのサイズ
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub

    Sub EIQ前提条件TcSet()
        Dim TP As TabControl
        TP = EIQ前提条件Tc

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(200, 18) 'TCのサイズ
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub

    Sub 順位ランクTpSet()
        Dim TP As TabControl
        TP = 順位ランクTp

        With TP
            .SizeMode = TabSizeMode.Fixed '②
            .ItemSize = New Size(150, 18) 'TCのサイズ
            'OwnerDrawFixedプロパティの設定
            .DrawMode = TabDrawMode.OwnerDrawFixed '①

        End With
    End Sub

    ''' <summary>
    ''' Paints one tab: the selected tab gets black text on light gray, the others gray text on
    ''' white, centred both ways in e.Bounds. The Handles clause names only EIQデータ加工Tc.
    ''' </summary>
    Private Sub 色付けTc_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles EIQデータ加工Tc.DrawItem
        If TpChk1 = 0 Then
            Exit Sub
        End If
        Dim tc As TabControl = DirectCast(sender, TabControl)
        Dim str As String = tc.TabPages(e.Index).Text
        Dim foreColor As Brush
        Dim bgColor As Brush
        ' State is a set of bit flags, so the Selected bit is masked out; a tab that is both
        ' selected and focused still counts as selected.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            '選択されているものか調べ、色を決定する
            foreColor = Brushes.Black
            bgColor = Brushes.LightGray
        Else
            foreColor = Brushes.Gray
            bgColor = Brushes.White
        End If

        'StringFormatを作成
        Dim sf As New StringFormat()
        '中央揃えにする
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        '背景色を塗る
        e.Graphics.FillRectangle(bgColor, e.Bounds)
        '文字を描く
        e.Graphics.DrawString(str, e.Font, foreColor,
        CType(e.Bounds, RectangleF), sf)
    End Sub
    '----------------------------------------------------'
    '関数の区切り

    Private Sub 全テーブル削除()
        ' Nothing happens unless the permission box is ticked. When it is, the patterns T* and My*
        ' go to DEL_table, every result grid loses its columns, the step boxes are unticked and
        ' Chk1 returns to 0.
        If 全テーブル削除許可Cb.Checked = True Then
            Call DEL_table("T*")
            Call DEL_table("My*")
            出荷データDgv.Columns.Clear()
            出荷データ_ケース単位出荷集計Dgv.Columns.Clear()
            出荷データ_バラ単位出荷集計Dgv.Columns.Clear()
            出荷データ_ケースバラ単位出荷集計Dgv.Columns.Clear()
            出荷データ_全出荷EIQ加工データ確認Dgv.Columns.Clear()
            出荷データ_全出荷集計2Dgv.Columns.Clear()
            ケース出荷Dgv.Columns.Clear()
            バラ出荷Dgv.Columns.Clear()

            '作業Dgvクリア
            作業Dgv.Columns.Clear()
            作業テーブル名Tb.Text = ""

            全テーブル削除済Cb.Checked = False
            出荷データ読込済Cb.Checked = False
            換算計算済Cb.Checked = False
            ケースバラ区分済Cb.Checked = False
            仮集計済Cb.Checked = False
            ケース出荷バラ出荷区分Cb.Checked = False
            進行状況1Tb.Text = "Accessの全データ（テーブル）削除しました" &
                    vbCrLf & vbCrLf &
                    "1.「データ加工1 一括処理」をクリック"
            Chk1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Runs the preparation in order: Excel import into T000_出荷データ, copy to T100_Data, creation of
    ''' T110_区分換算, conversion, then classification. Classification must come after conversion
    ''' because 出荷単位区分 reads the Cケ and Bバ values that 各換算計算 writes. The daily summaries and the
    ''' case/loose split follow.
    ''' </summary>
    Private Sub データ加工一括処理()
        ' The tables must already have been wiped through the permission box, because later steps
        ' create T100_Data and T110_区分換算 as new tables.
        If 全テーブル削除許可Cb.Checked = False Then
            MsgBox("「全テーブル削除許可」を先に行ってください")
            Exit Sub
        Else
            全テーブル削除済Cb.Checked = True
        End If

        '１　作業1.出荷データEXCEL読込
        出荷データ読込()
        出荷データ読込済Cb.Checked = True

        'データ加工１　準備

        '2　作業2.T100_Dataテーブル作成（出荷データEXCELから）
        T100_Dataテーブル作成()
        '3　作業3.T110_区分換算テーブル作成
        T110_区分換算テーブル作成()
        '　 作業4.　データ加工1換算計算（スピード比較） T110_Data内
        各換算計算()
        換算計算済Cb.Checked = True

        '４　区分別集計　T110_Data内
        出荷単位区分()
        ケースバラ区分済Cb.Checked = True

        '５　仮集計RP3～８作成
        全集計_日別集計()
        仮集計表示()
        仮集計済Cb.Checked = True

        'ChkBxのチエックはずし
        全テーブル削除許可Cb.Checked = False
        ケース出荷バラ出荷区分()
        ケース出荷バラ出荷区分Cb.Checked = True
        ケース出荷バラ出荷区分表示()
        進行状況1Tb.Text = "全テーブル削除から～仮編集まで再編集が完成" &
                    vbCrLf & vbCrLf &
                    "1.「EIQデータ加工」をクリック"
    End Sub

    ''' <summary>
    ''' Compares the totals held in 出荷先数C, アイテム数C, 行数C and バラ数C with row 0 of the check grid,
    ''' columns 0, 1, 2 and 4; column 3 is not compared. The grid needs at least one row by then, or
    ''' the Item lookup throws. Any mismatch shows a message, then hides and closes the form.
    ''' </summary>
    Private Sub 出荷データチェック()
        Dim VbCheck As Integer = 0
        With 出荷データ_全出荷EIQ加工データ確認Dgv
            If 出荷先数C <> .Item(0, 0).Value Then
                VbCheck = 1
            End If
            If アイテム数C <> .Item(1, 0).Value Then
                VbCheck = 1
            End If
            If 行数C <> .Item(2, 0).Value Then
                VbCheck = 1
            End If
            If バラ数C <> .Item(4, 0).Value Then
                VbCheck = 1
            End If
        End With
        If VbCheck = 1 Then
            MsgBox("添付「出荷データ.xlsx」以外の出荷データは不可です" & vbCrLf & "処理を中止します")
            Me.Hide()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Requires 全テーブル削除済Cb to be unticked. Because fm holds the same path as MyDB, the branch after
    ''' File.Delete clears tables only if the file is still there. Otherwise ADOX.Catalog.Create
    ''' builds an empty database at MyDB.
    ''' </summary>
    Private Sub 新規DB作成()
        If 全テーブル削除済Cb.Checked = True Then
            MsgBox("新規DB作成仮集計済ボタンを外してから再トライ")
            Exit Sub
        End If
        Dim fm As String
        Dim fm_Bak As String
        fm = MyDB
        fm_Bak = Dat保存Path & "\Tera計算_Bak.accdb"
        Call Accessのプロセスを強制終了()
        Call Accessを閉じる()
        ' File.Delete raises no error when the file is already missing, but it throws while the
        ' file is held open elsewhere.
        File.Delete(MyDB)
        '新規作成
        If File.Exists(fm) Then
            Call DEL_table("T*")
            Call DEL_table("My*")
        Else
            Dim cat
            Dim Flg
            cat = CreateObject("ADOX.Catalog")
            ' The connection string names the ACE OLE DB 12.0 provider; Catalog.Create fails if a
            ' file already exists at that path.
            Flg = cat.Create("Provider = Microsoft.ACE.OLEDB.12.0;;" &
                             "Data Source=""" & MyDB & """;")
        End If
    End Sub

    ''' <summary>
    ''' Starts Access through COM automation, opens MyDB, imports the workbook into T000_出荷データ, then
    ''' closes the database and quits before refreshing the grid.
    ''' </summary>
    Private Sub 出荷データ読込()
        Dim app As Object
        Dim XlsFile As String
        Dim TbName As String

        app = CreateObject("Access.Application")
        app.OpenCurrentDatabase(MyDB)


        '★データベース名、シート名、ワークシート名

        TbName = "T000_出荷データ"
        ' TransferSpreadsheet gets 0 (acImport), 10 (acSpreadsheetTypeExcel12Xml) and True, so the
        ' first sheet row supplies the field names. The workbook must be 出荷データ.xlsx in the
        ' Dat保存Path folder.
        XlsFile = Dat保存Path & "\出荷データ.xlsx"

        'TransferSpreadsheet
        'https://msdn.microsoft.com/ja-jp/library/cc512329.aspx
        'ｼｰﾄ　：出荷ファイル（出荷データ）　１番目にある
        'デー出荷データ　：各パーツ改行がある　Xls
        'デー石鹸データ　：各パーツ改行がある　Xls

        app.DoCmd.TransferSpreadsheet(0, 10, TbName, XlsFile, True)
        ' Quit ends the Access instance started above; without it that process would keep running
        ' after the method returns.
        app.CloseCurrentDatabase()
        app.Quit()
        app = Nothing

        出荷データ表示()

    End Sub

    ''' <summary>
    ''' Sets the shared MyDgv, MySQL and MyTable before Dgv表示, which receives the grid and SQL as
    ''' arguments.
    ''' </summary>
    Private Sub 出荷データ表示()
        MyDgv = 出荷データDgv
        MySQL = "SELECT T000_出荷データ.* FROM T000_出荷データ;"
        MyTable = "T000_出荷データ"
        Call Dgv表示(MyDgv, MySQL)
    End Sub
    ''' <summary>
    ''' SELECT ... INTO creates T100_Data as a new table with every column of T000_出荷データ, so
    ''' T100_Data must not exist yet.
    ''' </summary>
    Public Sub T100_Dataテーブル作成()
        'データ加工1
        '出荷データ（T000_出荷データ)を加工
        MySQL = "SELECT T000_出荷データ.* INTO T100_Data FROM T000_出荷データ;"
        Call SQL実行(MySQL)

    End Sub

    ''' <summary>
    ''' T110_区分換算 is created with no columns, then widened by one ALTER statement per column, all
    ''' sent together to Sqlcommands_Add. The C, B and G groups later hold the full-case part, the
    ''' remainder and the total of each shipment row.
    ''' </summary>
    Public Sub T110_区分換算テーブル作成()
        'データテーブル作成
        'T110:区分換算単位
        MySQL = "CREATE Table T110_区分換算;"
        Call SQL実行(MySQL)

        Dim MySQL_List As New List(Of String)
        MySQL_List.Add("ALTER Table T110_区分換算 ADD ダミー TEXT(1)")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD 行連番 int")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD 出荷単位 TEXT(14)")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD C行 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Cバ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Cケ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD CPL FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD C容 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD C重 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD B行 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Bバ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Bケ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD BPL FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD B容 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD B重 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD G行 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Gバ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD Gケ FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD GPL FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD G容 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD G重 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD 保管設備 FLOAT")
        MySQL_List.Add("ALTER Table T110_区分換算 ADD 出荷設備 FLOAT")
        Call Sqlcommands_Add(MySQL_List)

    End Sub

    ''' <summary>
    ''' Combines the statements of 各換算計算 and 出荷単位区分 into one list, with the classification UPDATE
    ''' last because it reads Cケ and Bバ.
    ''' </summary>
    Public Sub 出荷単位区分と各換算計算()
        'T110:区分換算 と集計計算
        '前提（作業3）　T110:区分換算単位テーブルが整備されていること
        Dim MySQL_List As New List(Of String)
        '出荷単位とC行 ,B行,G行 の行数、バラ数　概算　ケース　重量　容積（SQL.vb)
        MySQL_List.Add("INSERT INTO T110_区分換算 ( 行連番 ) Select [T100_Data]![行連番] As 行連番 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 ORDER BY [T100_Data]![行連番];")
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Gバ = [T100_Data]![バラ数], T110_区分換算.Gケ = [T100_Data]![バラ数]/[T100_Data]![ケース入数], T110_区分換算.GPL = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])/[T100_Data]![PLケース積付数], T110_区分換算.G容 = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.G重 = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Cバ = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数], T110_区分換算.Cケ = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数]), T110_区分換算.CPL = (Int([T100_Data]![バラ数]/[T100_Data]![ケース入数]))/[T100_Data]![PLケース積付数], T110_区分換算.C容 = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.C重 = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Bバ = [T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]), T110_区分換算.Bケ = ([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数], T110_区分換算.BPL = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])/[T100_Data]![PLケース積付数], T110_区分換算.B容 = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.B重 = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")
        'IIf([Cケ]>=1 And [Bバ]>=1,1,0) IIf(式, 真のときの値, 偽のときの値)
        MySQL_List.Add("UPDATE T110_区分換算 Set T110_区分換算.C行 = IIf([T110_区分換算]![Cケ]>=1,1,0), T110_区分換算.B行 = IIf([T110_区分換算]![Bバ]>=1,1,0), T110_区分換算.G行 = IIf([T110_区分換算]![Cケ]>=1 And [T110_区分換算]![Bバ]>=1,2,1), T110_区分換算.出荷単位 = IIf([T110_区分換算]![Cケ]>=1 And [T110_区分換算]![Bバ]>=1,""ケースバラ単位出荷"",IIf([T110_区分換算]![Cケ]>=1,""ケース単位出荷"",""バラ単位出荷""));")
        Call Sqlcommands_Add(MySQL_List)

    End Sub

    ''' <summary>
    ''' Fills T110_区分換算 for each T100_Data row, matched on 行連番. The INSERT adds one row per
    ''' T100_Data row; its LEFT JOIN has no filter, so a second call adds a second set. G columns
    ''' hold the whole quantity, C columns the full cases and B columns the remainder, each as
    ''' pieces, cases, pallets, volume and weight.
    ''' </summary>
    Public Sub 各換算計算()
        'T110:区分換算 と集計計算
        '前提（作業3）　T110:区分換算単位テーブルが整備されていること
        Dim MySQL_List As New List(Of String)
        '出荷単位とC行 ,B行,G行 の行数、バラ数　概算　ケース　重量　容積（SQL.vb)
        MySQL_List.Add("INSERT INTO T110_区分換算 ( 行連番 ) Select [T100_Data]![行連番] As 行連番 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 ORDER BY [T100_Data]![行連番];")
        ' Every row needs nonzero ケース入数 and PLケース積付数, since each converted value divides by them.
        ' For example, バラ数 25 with ケース入数 12 gives Gケ of about 2.083.
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Gバ = [T100_Data]![バラ数], T110_区分換算.Gケ = [T100_Data]![バラ数]/[T100_Data]![ケース入数], T110_区分換算.GPL = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])/[T100_Data]![PLケース積付数], T110_区分換算.G容 = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.G重 = ([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")
        ' Int drops the fraction, so バラ数 25 with ケース入数 12 gives Cケ 2 and Cバ 24. CPL, C容 and C重
        ' then scale those 2 cases.
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Cバ = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数], T110_区分換算.Cケ = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数]), T110_区分換算.CPL = (Int([T100_Data]![バラ数]/[T100_Data]![ケース入数]))/[T100_Data]![PLケース積付数], T110_区分換算.C容 = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.C重 = Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")
        ' The B columns take what is left after full cases: 25 − 24 gives Bバ 1 and Bケ 1/12, about
        ' 0.083. A whole-case quantity such as 24 leaves every B column at 0.
        MySQL_List.Add("UPDATE T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 Set T110_区分換算.Bバ = [T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]), T110_区分換算.Bケ = ([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数], T110_区分換算.BPL = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])/[T100_Data]![PLケース積付数], T110_区分換算.B容 = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])*[T100_Data]![ケース容積], T110_区分換算.B重 = (([T100_Data]![バラ数]-(Int([T100_Data]![バラ数]/[T100_Data]![ケース入数])*[T100_Data]![ケース入数]))/[T100_Data]![ケース入数])*[T100_Data]![ケース重量];")

        Call Sqlcommands_Add(MySQL_List)
    End Sub

    ''' <summary>
    ''' Classifies each T110 row from Cケ and Bバ, so it must run after 各換算計算. Cケ 2 with Bバ 1 gives
    ''' ケースバラ単位出荷 with C行 1, B行 1 and G行 2. Cケ 2 with Bバ 0 gives ケース単位出荷 and G行 1. Cケ 0 gives バラ単位出荷
    ''' and G行 1, even when Bバ is also 0.
    ''' </summary>
    Public Sub 出荷単位区分()
        '前提（作業3）　T110:区分換算単位テーブルが整備されていること
        Dim MySQL_List As New List(Of String)
        'IIf([Cケ]>=1 And [Bバ]>=1,1,0) IIf(式, 真のときの値, 偽のときの値)
        MySQL_List.Add("UPDATE T110_区分換算 Set T110_区分換算.C行 = IIf([T110_区分換算]![Cケ]>=1,1,0), T110_区分換算.B行 = IIf([T110_区分換算]![Bバ]>=1,1,0), T110_区分換算.G行 = IIf([T110_区分換算]![Cケ]>=1 And [T110_区分換算]![Bバ]>=1,2,1), T110_区分換算.出荷単位 = IIf([T110_区分換算]![Cケ]>=1 And [T110_区分換算]![Bバ]>=1,""ケースバラ単位出荷"",IIf([T110_区分換算]![Cケ]>=1,""ケース単位出荷"",""バラ単位出荷""));")
        Call Sqlcommands_Add(MySQL_List)
    End Sub


End Class
