' Runs an EIQ analysis whose calculations happen inside an Access database through COM automation.
' On load, the form fills two grids and then applies the recommended rank settings. The start
' button checks the five rank shares and then runs a fixed chain of Access macros; later tabs read
' the tables those macros produce. Module-level values MySQL, MyTable, MyDgv and MyDB carry the
' query, table, grid and database path into the helpers, so callers set them just before each
' call. Some tab pages do their setup only on the first visit, and curve drawing goes ahead only
' when the curve tables have rows.
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cases 0, 1 and 4 only set a flag to 1 and leave once it is set, so they act on the first
    ''' visit only. Cases 2 and 3 rerun their setup on every selection. Case 5 hides its checkbox
    ''' and uses its Checked state as a done marker, so the condition reload runs once until
    ''' something unchecks it.
    ''' </summary>
    Private Sub EIQTc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EIQTc.SelectedIndexChanged
        Select Case EIQTc.SelectedIndex
            Case 0
                If EIQデータ作成Chk = 1 Then Exit Sub
                EIQデータ作成Chk = 1
            Case 1
                If Tera計算_EIQ曲線図Chk = 1 Then Exit Sub
                Tera計算_EIQ曲線図Chk = 1
            Case 2
                '   散布図
                EIQ散布図初期画面()
            Case 3
                '   表
                EIQ表初期画面設定()
            Case 4
                If Tera計算_EiQマトリクスChk = 1 Then Exit Sub
                Tera計算_EiQマトリクスChk = 1
            Case 5
                '   テーブル確認
                条件抽出_条件データ読込済みCb.Visible = False
                If 条件抽出_条件データ読込済みCb.Checked = True Then Exit Sub
                条件抽出__抽出条件再設定()
                条件抽出_条件データ読込済みCb.Checked = True
            Case 6
        End Select
    End Sub
    ''' <summary>
    ''' Asks each process found under the name "Access.exe" to close its main window, waits up to 10
    ''' seconds per process and reports whether it exited. It then binds to the database file MyDB
    ''' with GetObject and quits the application holding it through DoCmd.Quit.
    ''' </summary>
    Public Sub Assess強制終了1()
        Dim Asece_AP1 As Process()
        Asece_AP1 = Process.GetProcessesByName("Access.exe")
        Dim O_MyDB As Object
        For Each p As Process In Asece_AP1
            p.CloseMainWindow()
            p.WaitForExit(10000)
            If p.HasExited Then
                MsgBox("メモ帳が終了しました。")
            Else
                MsgBox("メモ帳が終了しませんでした。")
            End If
        Next

        O_MyDB = GetObject(MyDB)
        O_MyDB.DoCmd.Quit()  'Accessを終了する

    End Sub
    ''' <summary>
    ''' Starts a new hidden Access instance on MyDB and runs the macro "Access強制終了". This method
    ''' never calls Quit, so ending that instance is left to the macro.
    ''' </summary>
    Public Sub Assess強制終了2()
        Dim Asece_AP1
        Asece_AP1 = CreateObject("Access.Application")  'Dim Asece_AP1 As Object の代わり
        With Asece_AP1
            .OpenCurrentDatabase(MyDB)
            .Visible = False
            .Run("Access強制終了")   '   マクロ実行
        End With
    End Sub

    ''' <summary>
    ''' The order matters: the T670 grid must be filled before EIQ_tera推奨設定, because that method
    ''' builds the analysis-date list and its default from this grid's rows.
    ''' </summary>
    Private Sub Tera計算EIQ_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        '  　マスタデータファイル群    
        'フォルダーチェック、

        Call ファイル確認()
        With EIQ_全集計Dgv
            MySQL = "SELECT T130_全出荷集計.* FROM T130_全出荷集計;"
            MyTable = "T230_日別集計"
            Call EIQ_Dgv表示(EIQ_全集計Dgv, MySQL, MyTable)
        End With
        With T670_EIQ散布図ランクDataDgv
            MySQL = "SELECT T230_日別集計.* FROM T230_日別集計;"
            MyTable = "T230_日別集計"
            Call EIQ_Dgv表示(T670_EIQ散布図ランクDataDgv, MySQL, MyTable)
        End With
        Call EIQ_tera推奨設定()
    End Sub

    Private Sub EIQtera推奨設定リセットBt_Click(sender As Object, e As EventArgs) Handles EIQtera推奨設定リセットBt.Click
        Call EIQ_tera推奨設定()
    End Sub
    Private Sub EIQ_説明へBt_Click(sender As Object, e As EventArgs) Handles EIQ_説明へBt.Click
        EIQデータ作成Tc.SelectedTab = EIQ説明Tp
    End Sub

    Private Sub EIQ説明_開始画面へBt_Click(sender As Object, e As EventArgs) Handles EIQ説明_開始画面へBt.Click
        EIQデータ作成Tc.SelectedTab = EIQ開始画面Tp
    End Sub
    Private Sub EIQ_計算開始Bt_Click(sender As Object, e As EventArgs) Handles EIQ_計算開始Bt.Click

        Dim ランク数 As Integer
        Dim A1値, A2値, B値, C値, D値 As Integer
        ' All five boxes must parse as integers; any blank or non-numeric entry stops here, before
        ' any sum is shown.
        If Not (Integer.TryParse(EIQ_A1ランクTb.Text, A1値) AndAlso Integer.TryParse(EIQ_A2ランクTb.Text, A2値) AndAlso Integer.TryParse(EIQ_BランクTb.Text, B値) AndAlso Integer.TryParse(EIQ_CランクTb.Text, C値) AndAlso Integer.TryParse(EIQ_DランクTb.Text, D値)) Then
            MsgBox("ランク設定確認修正ください")
            Exit Sub
        End If
        ランク数 = A1値 + A2値 + B値 + C値 + D値
        ' The total is written to the box before the check, so the user sees the wrong sum. The
        ' defaults 50+20+15+10+5 give 100 and pass, while 50+20+15+10+10 = 105 is refused.
        EIQ_ランクTb合計Tb.Text = CStr(ランク数)
        If ランク数 <> 100 Then
            MsgBox("ランク設定確認修正ください")
            Exit Sub
        End If
        If EIQ分析日確認Cb.Checked = False Then
            MsgBox("分析日確認、チェックを入れてください")
            Exit Sub

        End If
        ' My_DATA更新 runs first, before the macro chain that deletes and rebuilds the tables.
        Call My_DATA更新()
        Call EIQデータ作成2()
    End Sub

    ''' <summary>
    ''' Restores the default radio choices and the 50/20/15/10/5 rank shares. It then lists every
    ''' date from column 0 of the daily-summary grid and preselects the date whose column 3 value is
    ''' largest.
    ''' </summary>
    Sub EIQ_tera推奨設定()
        Dim EIQ最大日付行数 As Integer
        Dim EIQ最大日付行 As Integer
        EIQデータ全体Rb.Checked = True
        EIQ_ケース出荷ケース数Rb.Checked = True
        EIQ_バラ出荷行数Rb.Checked = True
        EIQ_A1ランクTb.Text = CStr(50)
        EIQ_A2ランクTb.Text = CStr(20)
        EIQ_BランクTb.Text = CStr(15)
        EIQ_CランクTb.Text = CStr(10)
        EIQ_DランクTb.Text = CStr(5)
        EIQ最大日付行数 = 0
        EIQ最大日付行 = 0
        EIQ分析日Cb.Items.Clear()
        With T670_EIQ散布図ランクDataDgv
            For row As Integer = 0 To .Rows.Count - 1
                EIQ分析日Cb.Items.Add(.Item(0, row).Value)
                ' The comparison starts from 0 and uses <=, so ties move to the later row. For
                ' column 3 values 12, 30, 30, row 2 is selected. The cell value is compared
                ' through late-bound conversion.
                If EIQ最大日付行数 <= .Item(3, row).Value Then
                    EIQ最大日付行 = row
                    EIQ最大日付行数 = .Item(3, row).Value

                End If
            Next
            ' 日別集計が空 (計算の前) なら分析日は選ばない
            If .RowCount > 0 Then EIQ分析日Cb.Text = .Item(0, EIQ最大日付行).Value
        End With
    End Sub

    Private Sub EIQ分析日確認Cb_CheckedChanged(sender As Object, e As EventArgs) Handles EIQ分析日確認Cb.CheckedChanged
        If EIQデータ全体Rb.Checked = False Then
            Exit Sub
        End If
    End Sub

    Private Sub EIQメイン画面へ戻るBt_Click(sender As Object, e As EventArgs) Handles EIQメイン画面へ戻るBt.Click
        Exit Sub

    End Sub

    Private Sub EIQデータ確認_Click(sender As Object, e As EventArgs) Handles EIQデータ確認.Click
        EIQTc.SelectedTab = EIQデータ確認Tp
    End Sub
    Private Sub EIQデータ確認_表示Bt_Click(sender As Object, e As EventArgs) Handles EIQデータ確認_表示Bt.Click
        Dim RB1 As RadioButton
        With テーブル名選択G
            ' The first checked radio button wins. If none is checked, MyTable keeps whatever
            ' value was last assigned, and that table is shown.
            For Each RB1 In .Controls
                If RB1.Checked = True Then
                    MyTable = RB1.Text
                    Exit For
                End If
            Next
        End With

        With EIQデータ確認Dgv
            ' The button text becomes the table name in the SQL as it stands, so it must match a
            ' table name exactly.
            MySQL = "SELECT " & MyTable & ".* FROM " & MyTable & ";"

            Call DGV高速表示(EIQデータ確認Dgv, MySQL, MyTable)
            EIQデータ確認_テーブル名L.Text = MyTable

        End With

    End Sub
    ''' <summary>
    ''' Runs the preparation macros one after another in a hidden Access instance, after the
    ''' delete-all macro clears the tables. The progress box shows the last finished step and turns
    ''' pale green at the end. If a macro raises an error, Quit is not reached.
    ''' </summary>
    Sub EIQデータ作成1()
        Dim Asece_AP1
        Asece_AP1 = CreateObject("Access.Application")  'Dim Asece_AP1 As Object の代わり
        With Asece_AP1
            .OpenCurrentDatabase(MyDB)
            .Visible = False
            進行状況Tb.BackColor = SystemColors.Window
            '   クリアー
            .Run("テーブル全削除")   '   マクロ実行
            進行状況Tb.Text = "テーブル全削除"
            .Run("Excel読込")   '   マクロ実行
            進行状況Tb.Text = "Excel読込"
            '   ケース換算PL換算テーブル作成
            .Run("ケース換算PL換算容積換算テーブル作成")   '   マクロ実行
            進行状況Tb.Text = "ケース換算PL換算容積換算"
            .Run("全出荷先集計")   '   マクロ実行
            進行状況Tb.Text = "全出荷先集計"
            .Run("日別全出荷先集計")   '   マクロ実行
            進行状況Tb.Text = "日別全出荷先集計"
            .Run("出荷単位別出荷集計")   '   マクロ実行
            進行状況Tb.Text = "出荷単位別出荷集計"
            進行状況Tb.BackColor = Color.PaleGreen
            .Quit()
        End With
    End Sub
    ''' <summary>
    ''' Runs the same six preparation steps as EIQデータ作成1, then ranking, EIQ analysis, curve data,
    ''' ABC analysis, curve data again, table creation and condition extraction. The curve data is
    ''' therefore built once before and once after the ABC analysis.
    ''' </summary>
    Sub EIQデータ作成2()
        Dim Asece_AP1
        Asece_AP1 = CreateObject("Access.Application")  'Dim Asece_AP1 As Object の代わり
        With Asece_AP1
            .OpenCurrentDatabase(MyDB)
            .Visible = False
            進行状況Tb.BackColor = SystemColors.Window
            '   クリアー
            .Run("テーブル全削除")   '   マクロ実行
            進行状況Tb.Text = "テーブル全削除"
            .Run("Excel読込")   '   マクロ実行
            進行状況Tb.Text = "Excel読込"
            .Run("ケース換算PL換算容積換算テーブル作成")   '   マクロ実行
            進行状況Tb.Text = "ケース換算PL換算容積換算"
            .Run("全出荷先集計")   '   マクロ実行
            進行状況Tb.Text = "全出荷先集計"
            .Run("日別全出荷先集計")   '   マクロ実行
            進行状況Tb.Text = "日別全出荷先集計"
            .Run("出荷単位別出荷集計")   '   マクロ実行
            進行状況Tb.Text = "出荷単位別出荷集計"

            .Run("EIQランク設定開始")   '   マクロ実行
            進行状況Tb.Text = "EIQランク設定開始"
            .Run("EIQ分析計算3")   '   マクロ実行
            進行状況Tb.Text = "EIQ分析計算"
            .Run("EIQ曲線データ作成")   '   マクロ実行
            進行状況Tb.Text = "EIQ曲線データ作成"
            .Run("ABC分析開始")   '   マクロ実行
            進行状況Tb.Text = "ABC分析開始"
            .Run("EIQ曲線データ作成")   '   マクロ実行
            進行状況Tb.Text = "EIQ曲線データ作成"
            .Run("EIQ表作成開始")   '   マクロ実行
            進行状況Tb.Text = "EIQ表作成開始"
            .Run("条件抽出データ作成")   '   マクロ実行
            進行状況Tb.Text = "条件抽出データ作成"
            進行状況Tb.Text = "EIQ分析計算 完了"
            進行状況Tb.BackColor = Color.PaleGreen
            .Quit()
        End With
    End Sub

    Private Sub EIQ曲線_作図開始Tb_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EIQ曲線_作図開始Tb.Click
        '   データ読み込み
        Call Tera計算_EIQ曲線データ読込()
        ' The reader has already shown a message for empty data, so this check only stops the
        ' drawing.
        If TEIQ曲線_アイテムDgv.RowCount = 0 Then Exit Sub  'データなし (読込で知らせた)
        Call EIQ曲線_作図開始()
    End Sub
    ''' <summary>
    ''' Loads the destination and item curve tables into grids, ordered by バラ順位. It then sums them
    ''' per 出荷日 through 作業Dgv to fill the I, IK, GIK, E, EK, GEQ and Q boxes, and sets Chk3 to 1
    ''' only after all boxes are filled.
    ''' </summary>
    Sub Tera計算_EIQ曲線データ読込()

        MySQL = "SELECT TEIQ曲線_出荷先.* FROM TEIQ曲線_出荷先 ORDER BY TEIQ曲線_出荷先.[バラ順位];"
        MyTable = "TEIQ曲線_出荷先"
        MyDgv = TEIQ曲線_出荷先Dgv

        Call EIQデータDgv表示(MyTable, MySQL, MyDgv)
        ' This sets the window caption to the table name.
        Me.Text = "TEIQ曲線_出荷先"

        MySQL = "SELECT TEIQ曲線_アイテム.* FROM TEIQ曲線_アイテム ORDER BY TEIQ曲線_アイテム.[バラ順位];"
        MyTable = "TEIQ曲線_アイテム"
        MyDgv = TEIQ曲線_アイテムDgv
        Call EIQデータDgv表示(MyTable, MySQL, MyDgv)
        TEIQ曲線_アイテムTb.Text = "TEIQ曲線_アイテム"
        ' 曲線の表が空 (EIQ分析計算の前) なら読む行も描く点も無いので、知らせて止める
        If TEIQ曲線_アイテムDgv.RowCount = 0 Then
            MsgBox("EIQ曲線データなし、EIQ分析計算から処理してください")
            Exit Sub
        End If
        '   Q E IK GIKの値を読み込み　テキストボックスに入れる。

        MySQL = "SELECT TEIQ曲線_アイテム.出荷日, Count(TEIQ曲線_アイテム.[アイテム]) AS アイテム数, Sum(TEIQ曲線_アイテム.行数) AS 行数計, Sum(TEIQ曲線_アイテム.[バラ数]) AS バラ数計 From TEIQ曲線_アイテム GROUP BY TEIQ曲線_アイテム.出荷日;"

        MyTable = "TEIQ曲線_アイテム"
        MyDgv = 作業Dgv

        Call DGV高速表示(MyDgv, MySQL, MyTable)

        ' Only the first grouped row is read, so with several 出荷日 values just one date fills the
        ' boxes.
        EIQ曲線_分析日Tb.Text = 作業Dgv.Item(0, 0).Value
        EIQ曲線_ITb.Text = 作業Dgv.Item(1, 0).Value
        EIQ曲線_IKTb.Text = 作業Dgv.Item(2, 0).Value
        EIQ曲線_GIKTb.Text = 作業Dgv.Item(3, 0).Value
        MySQL = "SELECT TEIQ曲線_出荷先.出荷日, Count(TEIQ曲線_出荷先.出荷先) AS 出荷先数, Sum(TEIQ曲線_出荷先.行数) AS 行数計, Sum(TEIQ曲線_出荷先.[バラ数]) AS バラ数計 FROM TEIQ曲線_出荷先 GROUP BY TEIQ曲線_出荷先.出荷日;"
        MyTable = "TEIQ曲線_出荷先"
        MyDgv = 作業Dgv

        Call DGV高速表示(MyDgv, MySQL, MyTable)

        ' Column 1 (count of destinations) goes to E and column 2 (total lines) goes to EK. Column
        ' 3 (total pieces) goes to both GEQ and Q.
        EIQ曲線_ETb.Text = 作業Dgv.Item(1, 0).Value
        EIQ曲線_EKTb.Text = 作業Dgv.Item(2, 0).Value
        EIQ曲線_GEQTb.Text = 作業Dgv.Item(3, 0).Value
        EIQ曲線_QTb.Text = 作業Dgv.Item(3, 0).Value
        Chk3 = 1

        ' Forces a collection and waits for finalizers after the grid rebinds.
        GC.Collect()
        GC.WaitForPendingFinalizers()

    End Sub
    ''' <summary>
    ''' The argument order here is table, SQL, grid, unlike DGV高速表示, which takes grid, SQL, table.
    ''' The grid is bound to a fresh DataTable on each call. Hiding the new-record row keeps
    ''' RowCount equal to the rows returned, which the empty checks in the curve reader rely on.
    ''' </summary>
    Sub EIQデータDgv表示(MyTable As String, MySQL As String, MyDgv As DataGridView)
        Dim DAPT1 As New System.Data.DataTable
        Dim OleDbC As New OleDbConnectionStringBuilder With {
            .Provider = "Microsoft.ACE.OLEDB.12.0",
            .DataSource = MyDB}
        With MyDgv
            Using OleDbC_Connection As New OleDbConnection(OleDbC.ConnectionString)
                Using OleDbC_Command As New OleDbCommand(MySQL, OleDbC_Connection)
                    Dim OleDbC_Adapter As New OleDbDataAdapter With {
                        .SelectCommand = OleDbC_Command}
                    ' Fill opens the closed connection for the query and closes it again; the
                    ' Using blocks then dispose the command and connection.
                    OleDbC_Adapter.Fill(DAPT1)
                    .DataSource = DAPT1
                End Using
            End Using
            .RowHeadersVisible = False 'レコードへッダー部分非表示
            .AllowUserToAddRows = False ' 新しいレコード追加行を表示せず
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
        DAPT1.Dispose()
    End Sub

End Class
