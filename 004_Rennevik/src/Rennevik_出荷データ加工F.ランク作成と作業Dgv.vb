' Ranks shipment data by cumulative share of a chosen key and moves Access query results into this
' form's DataGridViews. ランク作成2 queues SQL on K1 that totals the key per value of one T100_Data
' column, numbers the rows, builds a running total and its ratio to the grand total, and labels
' each row against cumulative thresholds. T200列追加 joins those ranks and 順位 values onto T200.
' My_DATAテーブル作成 stores the rank thresholds and key choices from the form in My_DATA1, and
' My_DATA読込 copies them back into K1. The grid helpers read through the ACE OLE DB provider, then
' format or total the cells.
Imports ADODB

Partial Public Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' IE names the T100_Data column to group by, and ランクキー names the T110_区分換算 column to sum; the
    ''' key name is also stored as a constant text column. The statements are only added to K1's
    ''' command list here, so their order matters: 順位 must exist before 累計, 累計 before 累計比, and 累計比
    ''' before ランク.
    ''' </summary>
    Private Sub ランク作成2(ByVal 出荷方法 As String, ByVal Mytable1 As String, ByVal IE As String, ByVal ランク記号 As String, ByVal ランクキー As String)

        ' The first statement creates Mytable1 with one row per IE value, selected in descending
        ' order of its summed key; the running total below is ordered by the 順位 COUNTER column
        ' added after it.
        Dim My_SQL3 As New List(Of String)

        '集計SQL
        My_SQL3.Add("SELECT  T100_Data." & IE & ", """ & ランクキー & """ AS ランクキー, Sum([T110_区分換算]![" & ランクキー & "]) AS キー " _
                & "INTO " & Mytable1 & " FROM  T100_Data LEFT JOIN T110_区分換算  ON T100_Data.行連番 = T110_区分換算.行連番 " _
                & "GROUP BY  T100_Data." & IE & ", """ & ランクキー & """  ORDER BY Sum([T110_区分換算]![" & ランクキー & "]) DESC;")

        '順位フィールド追加
        My_SQL3.Add("ALTER TABLE " & Mytable1 & " ADD COLUMN 順位 COUNTER")

        '累計フィールド追加＆更新
        My_SQL3.Add("ALTER Table " & Mytable1 & " Add 累計 FLOAT")
        ' For each row, DSum adds キー over every row whose 順位 is at most its own. Example: keys 60,
        ' 30 and 10 with 順位 1, 2 and 3 give 累計 60, 90 and 100.
        My_SQL3.Add("UPDATE " & Mytable1 & " Set " & Mytable1 & ".累計 = DSum(""キー""," & """" & Mytable1 & """,""順位<="" & [順位])*1;")

        '累計比フィールド追加＆更新
        My_SQL3.Add("ALTER Table " & Mytable1 & " Add 累計比 FLOAT")
        ' The largest 累計 goes into a one-row temporary table T001, which is joined into the update
        ' so that each 累計比 is 累計 divided by that maximum; the example gives 0.6, 0.9 and 1.0.
        My_SQL3.Add("Select Max(" & Mytable1 & ".累計) As 累計の最大 INTO T001 FROM " & Mytable1 & ";")
        My_SQL3.Add("UPDATE " & Mytable1 & ", T001 Set " & Mytable1 & ".累計比 = [" & Mytable1 & "]![累計]/[T001]![累計の最大];")
        ' T001 is dropped so the next call can create it again.
        My_SQL3.Add("Drop table T001")

        ' The K1 values are percentages; each is divided by 100 and added to the previous bound,
        ' which gives cumulative upper bounds. Example: 50, 20, 15, 10 and 5 give 0.5, 0.7, 0.85,
        ' 0.95 and 1.0.
        Dim ランクA1 As Double = Double.Parse(K1.ランクA1) / 100
        Dim ランクA2 As Double = Double.Parse(K1.ランクA2) / 100 + ランクA1
        Dim ランクB As Double = Double.Parse(K1.ランクB) / 100 + ランクA2
        Dim ランクC As Double = Double.Parse(K1.ランクC) / 100 + ランクB
        Dim ランクD As Double = Double.Parse(K1.ランクD) / 100 + ランクC

        'EQのランク付与
        My_SQL3.Add("ALTER Table " & Mytable1 & " Add ランク TEXT(10)")

        ' The nested IIf tests the bounds in ascending order and the first match wins; a ratio
        ' above the ランクC bound becomes D. With the bounds above, the ratios 0.6, 0.9 and 1.0
        ' become GPLE_A2, GPLE_C and GPLE_D. A table with any other name gets the ランク column but
        ' no values.
        If Mytable1 = "T160_全出荷E集計" Then
            My_SQL3.Add("UPDATE " & Mytable1 & " Set " & Mytable1 & ".[ランク] = IIf([" & Mytable1 & "]![累計比]<=" & ランクA1 & ",""GPLE_A1"",IIf([" & Mytable1 & "]![累計比]<=" & ランクA2 & ",""GPLE_A2"",IIf([" & Mytable1 & "]![累計比]<=" & ランクB & ",""GPLE_B"",IIf([" & Mytable1 & "]![累計比]<=" & ランクC & ",""GPLE_C"",""GPLE_D""))));")
        End If

        If Mytable1 = "T160_全出荷I集計" Then
            My_SQL3.Add("UPDATE " & Mytable1 & " Set " & Mytable1 & ".[ランク] = IIf([" & Mytable1 & "]![累計比]<=" & ランクA1 & ",""GPLI_A1"",IIf([" & Mytable1 & "]![累計比]<=" & ランクA2 & ",""GPLI_A2"",IIf([" & Mytable1 & "]![累計比]<=" & ランクB & ",""GPLI_B"",IIf([" & Mytable1 & "]![累計比]<=" & ランクC & ",""GPLI_C"",""GPLI_D""))));")
        End If

        K1.Sqlcommands_Add(My_SQL3)

    End Sub


    Public Sub T200列追加()

        'T160の順位の型がデータによってエラーになるため、文字列から数値に変換
        Dim mysql1 As New List(Of String)
        ' These conversions are queued ahead of the rebuild batch below, so the 順位 columns are
        ' numeric before they are copied into T200.
        mysql1.Add("ALTER TABLE T160_全出荷E集計 ALTER COLUMN 順位 NUMBER")
        mysql1.Add("ALTER TABLE T160_全出荷I集計 ALTER COLUMN 順位 NUMBER")
        K1.Sqlcommands_Add(mysql1)

        'SQLで、T200に追加するフィールドは追加挿入役割を列名でテーブル作成ではなく番号で指定
        Dim My_SQL As New List(Of String)

        Dim MyT As String = "T200"

        ' Removes any table whose name starts with T190 so that SELECT INTO T190 can create it.
        K1.DEL_table("T190*")

        ' The joined copy goes into T190; then T200 is dropped, rebuilt from T190, and T190 is
        ' dropped. T200 ends with its old columns plus GPLE順位, GPLEランク, GPLI順位 and GPLIランク. The
        ' left joins keep every T200 row, and a row with no matching 出荷先 or アイテム gets nulls in
        ' those columns.
        My_SQL.Add("SELECT T200.*, [T160_全出荷E集計]![順位] AS GPLE順位, [T160_全出荷E集計]![ランク] AS GPLEランク, [T160_全出荷I集計]![順位] AS GPLI順位, [T160_全出荷I集計]![ランク] AS GPLIランク INTO T190 " _
                 & "FROM (T200 LEFT JOIN T160_全出荷E集計 ON T200.出荷先 = T160_全出荷E集計.出荷先) LEFT JOIN T160_全出荷I集計 ON T200.[アイテム] = T160_全出荷I集計.[アイテム]; ")

        My_SQL.Add("DROP TABLE T200")
        My_SQL.Add("Select * into T200 from T190")
        My_SQL.Add("DROP TABLE T190")

        K1.Sqlcommands_Add(My_SQL)

    End Sub

    Private Sub 出荷ランクキー設定の更新(ByVal MyExcel As String, ByVal Mysheet As String)

        ' The buttons are tested in turn, and a later checked one overwrites an earlier one; if no
        ' button in a group is checked, the K1 key keeps its previous value.
        If EIQ_ケース出荷行数Rb.Checked = True Then K1.ケース出荷ランクキー = "行"
        If EIQ_ケース出荷バラ数Rb.Checked = True Then K1.ケース出荷ランクキー = "バ"
        If EIQ_ケース出荷ケース数Rb.Checked = True Then K1.ケース出荷ランクキー = "ケ"
        If EIQ_ケース出荷PL数Rb.Checked = True Then K1.ケース出荷ランクキー = "PL"
        If EIQ_ケース出荷容積Rb.Checked = True Then K1.ケース出荷ランクキー = "容"
        If EIQ_ケース出荷重量Rb.Checked = True Then K1.ケース出荷ランクキー = "重"


        If EIQ_バラ出荷行数Rb.Checked = True Then K1.バラ出荷ランクキー = "行"
        If EIQ_バラ出荷バラ数Rb.Checked = True Then K1.バラ出荷ランクキー = "バ"
        If EIQ_バラ出荷ケース数Rb.Checked = True Then K1.バラ出荷ランクキー = "ケ"
        If EIQ_バラ出荷PL数Rb.Checked = True Then K1.バラ出荷ランクキー = "PL"
        If EIQ_バラ出荷容積Rb.Checked = True Then K1.バラ出荷ランクキー = "容"
        If EIQ_バラ出荷重量Rb.Checked = True Then K1.バラ出荷ランクキー = "重"

        ' Writes the bare keys into cells B6 (case) and B7 (bara) of sheet Mysheet; EPPlus Cells
        ' takes row then column. The workbook is saved back to the same file.
        Dim MyFileName As New System.IO.FileInfo(MyExcel)
        Using p As OfficeOpenXml.ExcelPackage = New OfficeOpenXml.ExcelPackage(MyFileName)
            Dim MySheet1 As OfficeOpenXml.ExcelWorksheet = p.Workbook.Worksheets(Mysheet)

            MySheet1.Cells(6, 2).Value = K1.ケース出荷ランクキー
            MySheet1.Cells(7, 2).Value = K1.バラ出荷ランクキー

            p.Save()
        End Using

    End Sub

    ''' <summary>
    ''' Fill opens and closes the connection itself. The result is bound to 作業Dgv, which
    ''' 作業Dgvから画面Dgv表示 later reads as its source; MyTable is used only for the name shown in the
    ''' text box.
    ''' </summary>
    Public Sub 作業Dgv読込(ByVal MyTable As String, ByVal MySQL As String)

        '作業テーブル読込
        Dim dt As New DataTable()
        Dim ocsb As New OleDb.OleDbConnectionStringBuilder
        ocsb.Provider = "Microsoft.ACE.OLEDB.12.0"
        ocsb.DataSource = K1.MyDB

        Using ocn = New OleDb.OleDbConnection(ocsb.ConnectionString)

            Using cmd = New OleDb.OleDbCommand(MySQL, ocn)
                Dim da = New OleDb.OleDbDataAdapter()
                da.SelectCommand = cmd
                da.Fill(dt)
                作業Dgv.DataSource = dt
            End Using
        End Using

        ocsb = Nothing
        dt.Dispose()

        '作業テーブル名Laに作業テーブル名を転記
        作業テーブル名Tb.Text = MyTable

    End Sub

    ''' <summary>
    ''' Same as 作業Dgv読込 except that the result goes to EIQ加工データ確認Dgv, so 作業Dgv is left unchanged.
    ''' </summary>
    Public Sub 作業Dgv読込1(ByVal MyTable As String, ByVal MySQL As String)

        '作業テーブル読込
        Dim dt As New DataTable()
        Dim ocsb As New OleDb.OleDbConnectionStringBuilder
        ocsb.Provider = "Microsoft.ACE.OLEDB.12.0"
        ocsb.DataSource = K1.MyDB

        Using ocn = New OleDb.OleDbConnection(ocsb.ConnectionString)

            Using cmd = New OleDb.OleDbCommand(MySQL, ocn)
                Dim da = New OleDb.OleDbDataAdapter()
                da.SelectCommand = cmd
                da.Fill(dt)
                EIQ加工データ確認Dgv.DataSource = dt
            End Using
        End Using

        ocsb = Nothing
        dt.Dispose()

        '作業テーブル名Laに作業テーブル名を転記
        作業テーブル名Tb.Text = MyTable

    End Sub

    ''' <summary>
    ''' Builds an unbound copy of 作業Dgv in Dgv名. Row 0 holds the column headers, because the real
    ''' header row is hidden, and rows 1 to C hold the data. Row 0 and the last row are shaded.
    ''' </summary>
    Public Sub 作業Dgvから画面Dgv表示(ByVal Dgv名 As System.Windows.Forms.DataGridView, ByVal 集計方法 As String)

        '作業テーブルをDataGridViewに読込

        Dim i As Integer '表の行数のカウント値を入れる変数
        Dim j As Integer '表の列数のカウント値を入れる変数
        Dim C As Integer '表の行数を入れる変数
        Dim r As Integer 'DataGridViewの列数
        Dim d As Double = 0

        With Dgv名

            .Font = New System.Drawing.Font("MS UI Gothic", 9)
            .DefaultCellStyle.ForeColor = System.Drawing.Color.Black

            'DataGridViewをクリア
            .Columns.Clear()
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False         '行ヘッダーを非表示
            .AllowUserToAddRows = False        '行追加禁止
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    '列幅は最長データに追従

            'Dgvの列数＝作業テーブルの列数にする
            r = 作業Dgv.Columns.Count
            .ColumnCount = r
            'データグリッドビューのセル幅を指定するselect文の準備
            C = 作業Dgv.Rows.Count  '作業テーブルの行数を取得
            ' Example: with C = 3 the target gets 4 rows, numbered 0 to 3.
            .RowCount = C + 1       '行数：表の抽出条件のレコード数の総数を指定

            '作業テーブルの見出しをデータグリッドビューの見出しにコピー
            For j = 0 To r - 1
                .Item(j, 0).Value = 作業Dgv.Columns(j).HeaderText   '列見出し転記
                .Columns(j).DefaultCellStyle.Format = "#,0" '3桁マーク付き書式
                .Columns(j).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next

            .Rows(0).DefaultCellStyle.BackColor = Color.Gainsboro
            .Rows(C).DefaultCellStyle.BackColor = Color.Gainsboro

            ''''''''''''''表の中身を転記''''''''''''''''''''''''''''''''''
            '2行目から転記
            For j = 0 To r - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                For i = 0 To C - 1
                    ' Column 0 is copied unchanged and left out of the column totals. The other
                    ' cells are multiplied by 1 to force a numeric value.
                    If j < 1 Then
                        .Item(j, i + 1).Value = 作業Dgv.Item(j, i).Value
                    Else
                        .Item(j, i + 1).Value = 作業Dgv.Item(j, i).Value * 1
                        d = d + 作業Dgv.Item(j, i).Value * 1
                    End If
                Next

                '横計・・・1列目以外縦計を行に転記
                If j > 0 Then
                    ' When the inner loop ends, i equals C, so each total for column 1 onward is
                    ' written into row C, the last row. With column values 2, 3 and 5 and C = 3,
                    ' row 3 shows 10. If C is 0, the totals land in row 0. d is reset so the next
                    ' column starts from zero.
                    .Item(j, i).Value = d
                    d = 0
                End If

            Next

            ' Column 0 of the last row is labelled 縦計 only for that 集計方法; otherwise it keeps the
            ' copied value.
            If 集計方法 = "縦計" Then .Item(0, C).Value = "縦計"

        End With

    End Sub

    ''' <summary>
    ''' Binds the query result to Dgv名; the formatting below applies only when the grid has at most
    ''' 101 columns.
    ''' </summary>
    Public Sub Dgv表示1(ByVal Dgv名 As System.Windows.Forms.DataGridView, ByVal MySQL As String, ByVal Mytable As String)
        Dim dt As New DataTable()
        Dim ocsb As New OleDb.OleDbConnectionStringBuilder
        ocsb.Provider = "Microsoft.ACE.OLEDB.12.0"
        ocsb.DataSource = K1.MyDB

        With Dgv名
            Using ocn = New OleDb.OleDbConnection(ocsb.ConnectionString)

                Using cmd = New OleDb.OleDbCommand(MySQL, ocn)
                    Dim da = New OleDb.OleDbDataAdapter()
                    da.SelectCommand = cmd
                    da.Fill(dt)
                    .DataSource = dt
                End Using
            End Using

            ocsb = Nothing
            dt.Dispose()

            '書式設定
            If .ColumnCount - 1 <= 100 Then

                '行ヘッダーを非表示
                .RowHeadersVisible = False
                '行追加禁止
                .AllowUserToAddRows = False
                '見出しの中央合わせ
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                'データ部書式設定

                Dim X As Double

                ' Each column's format is chosen from its first row only. TryParse leaves X at 0
                ' for text that is not a number, so such columns and non-positive ones are
                ' left-aligned. For positive values, later tests override earlier ones: 0.05
                ' becomes n1 and then n2, 0.5 stays n1, and 3 becomes n0.
                For i As Integer = 0 To .ColumnCount - 1
                    ' Any error while reading or converting the first cell, such as a grid with no
                    ' rows, jumps to L0 and leaves that column unstyled. On Error GoTo -1 clears
                    ' the active error so the handler can fire again for the next column.
                    On Error GoTo L0
                    Double.TryParse(.Item(i, 0).Value, X)

                    If X > 0 Then
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        If X < 1 Then .Columns(i).DefaultCellStyle.Format = "n1"
                        If X < 0.1 Then .Columns(i).DefaultCellStyle.Format = "n2"
                        If X < 0.01 Then .Columns(i).DefaultCellStyle.Format = "n3"
                        If X < 0.001 Then .Columns(i).DefaultCellStyle.Format = "n4"
                        If X >= 1 Then .Columns(i).DefaultCellStyle.Format = "n0"
                    Else
                        .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                    End If
L0:
                    On Error GoTo -1
                Next

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells    '列幅は最長データに追従
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells    '列幅は最長データに追従

            End If

        End With
    End Sub

    Public Sub Dgv表示(ByVal MyDgv As System.Windows.Forms.DataGridView, ByVal MySQL As String)
        ' Existing columns are removed first so columns from a previously bound table do not
        ' remain.
        MyDgv.Columns.Clear()

        MyDgv.RowHeadersVisible = False
        Dim dt As New DataTable()
        Dim ocsb As New OleDb.OleDbConnectionStringBuilder
        ocsb.Provider = "Microsoft.ACE.OLEDB.12.0"
        ocsb.DataSource = K1.MyDB
        Using ocn = New OleDb.OleDbConnection(ocsb.ConnectionString)

            Using cmd = New OleDb.OleDbCommand(MySQL, ocn)
                Dim da = New OleDb.OleDbDataAdapter()
                da.SelectCommand = cmd
                da.Fill(dt)
                MyDgv.DataSource = dt
            End Using
        End Using

        ocsb = Nothing
        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Every column gets the same right-aligned "N0" style object, so values show as whole numbers
    ''' with group separators, and the columns size to their contents.
    ''' </summary>
    Public Sub Dgv_書式(ByVal Dgv名 As System.Windows.Forms.DataGridView)

        With Dgv名
            Dim R3 As Integer '列数（左からスタートしてカウント）
            Dim R4 As Integer '列数（左からスタートしてカウント）
            Dim C5 As Integer 'DataGridViewの行数

            .RowHeadersVisible = False
            '行追加禁止
            .AllowUserToAddRows = False

            'データグリッドビューのセルの書式設定のselect文の準備
            Dim Cells_A As New DataGridViewCellStyle
            Dim Cells_N As New DataGridViewCellStyle
            Dim Cells_P As New DataGridViewCellStyle
            Dim Cells_L As New DataGridViewCellStyle
            Dim Cells_B As New DataGridViewCellStyle
            Cells_A.Alignment = DataGridViewContentAlignment.MiddleCenter
            Cells_N.Alignment = DataGridViewContentAlignment.BottomRight
            Cells_N.Format = "N0"
            Cells_P.Alignment = DataGridViewContentAlignment.BottomRight
            Cells_P.Format = "P1"

            Cells_L.Alignment = DataGridViewContentAlignment.BottomLeft

            R4 = .ColumnCount - 1  'DataGridViewの列数
            C5 = .RowCount 'DataGridViewの行数

            For R3 = 0 To R4
                .Columns(R3).DefaultCellStyle = Cells_N
            Next
            Dgv名.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With
    End Sub

    ''' <summary>
    ''' Deletes My_DATA1 and the QMy queries, then creates a one-row My_DATA1 through K1.SQL実行,
    ''' which runs now instead of being queued. The keys here carry a C or B prefix, such as C行,
    ''' unlike the bare keys written by 出荷ランクキー設定の更新; a key is empty when no button in its group is
    ''' checked.
    ''' </summary>
    Public Sub My_DATAテーブル作成()

        K1.DEL_table("My_DATA1")
        K1.DEL_Query("QMy*")
        Dim 設定者 As String = "Vellerel"
        Dim MyTKey As String = ""
        If EIQ_ケース出荷行数Rb.Checked Then MyTKey = "C行"
        If EIQ_ケース出荷バラ数Rb.Checked Then MyTKey = "Cバ"
        If EIQ_ケース出荷ケース数Rb.Checked Then MyTKey = "Cケ"
        If EIQ_ケース出荷PL数Rb.Checked Then MyTKey = "CPL"
        If EIQ_ケース出荷容積Rb.Checked Then MyTKey = "C容"
        If EIQ_ケース出荷重量Rb.Checked Then MyTKey = "C重"

        Dim MyTKey2 As String = ""
        If EIQ_バラ出荷行数Rb.Checked Then MyTKey2 = "B行"
        If EIQ_バラ出荷バラ数Rb.Checked Then MyTKey2 = "Bバ"
        If EIQ_バラ出荷ケース数Rb.Checked Then MyTKey2 = "Bケ"
        If EIQ_バラ出荷PL数Rb.Checked Then MyTKey2 = "BPL"
        If EIQ_バラ出荷容積Rb.Checked Then MyTKey2 = "B容"
        If EIQ_バラ出荷重量Rb.Checked Then MyTKey2 = "B重"

        ' Double.Parse throws on text that is not a number before any SQL is built. The values
        ' stay as percentages, and ランク作成2 divides them by 100.
        K1.ランクA1 = Double.Parse(EIQ_A1ランクTb.Text) : K1.ランクA2 = Double.Parse(EIQ_A2ランクTb.Text) : K1.ランクB = Double.Parse(EIQ_BランクTb.Text) : K1.ランクC = Double.Parse(EIQ_CランクTb.Text) : K1.ランクD = Double.Parse(EIQ_DランクTb.Text)

        K1.MySQL = ""
        K1.MySQL += "SELECT "
        ' The text values are written as quoted literals; the rank numbers are appended unquoted.
        K1.MySQL = K1.MySQL & """" & 設定者 & """ As 設定者,"
        K1.MySQL = K1.MySQL & """" & K1.分析日 & """ As 分析日,"
        K1.MySQL = K1.MySQL & """" & MyTKey & """ As ケース出荷ランクキー,"
        K1.MySQL = K1.MySQL & """" & MyTKey2 & """ As バラ出荷ランクキー,"

        K1.MySQL = K1.MySQL & K1.ランクA1 & " As ランクA1,"
        K1.MySQL = K1.MySQL & K1.ランクA2 & " As ランクA2,"
        K1.MySQL = K1.MySQL & K1.ランクB & " As ランクB,"
        K1.MySQL = K1.MySQL & K1.ランクC & " As ランクC,"
        K1.MySQL = K1.MySQL & K1.ランクD & " As ランクD "
        K1.MySQL = K1.MySQL & "INTO My_DATA1;"

        K1.SQL実行(K1.MySQL)

    End Sub

    ''' <summary>
    ''' Copies the first row of My_DATA1 into K1, so the table needs at least one row; My_DATAテーブル作成
    ''' creates it. The case and bara keys come back with their C or B prefix. The connection is
    ''' opened here, so the adapter leaves it open until Close.
    ''' </summary>
    Public Sub My_DATA読込()
        Dim myCon As New OleDb.OleDbConnection()
        Dim myCmd As OleDb.OleDbCommand
        Dim My_conect As String = ""
        My_conect = My_conect & "Provider=Microsoft.ACE.OLEDB.12.0;"
        My_conect = My_conect & "Data Source=" & K1.MyDB
        myCon.ConnectionString = My_conect
        myCon.Open()

        Dim Mydt As New DataTable()
        myCmd = New OleDb.OleDbCommand("SELECT My_DATA1.* FROM My_DATA1;", myCon)
        Dim adapter As New OleDb.OleDbDataAdapter(myCmd)
        adapter.Fill(Mydt)

        K1.設定者 = Mydt.Rows(0)("設定者").ToString
        K1.ケース出荷ランクキー = Mydt.Rows(0)("ケース出荷ランクキー").ToString
        K1.バラ出荷ランクキー = Mydt.Rows(0)("バラ出荷ランクキー").ToString
        K1.分析日 = Mydt.Rows(0)("分析日").ToString
        K1.ランクA1 = Mydt.Rows(0)("ランクA1").ToString
        K1.ランクA2 = Mydt.Rows(0)("ランクA2").ToString
        K1.ランクB = Mydt.Rows(0)("ランクB").ToString
        K1.ランクC = Mydt.Rows(0)("ランクC").ToString
        K1.ランクD = Mydt.Rows(0)("ランクD").ToString
        myCon.Close()
        myCon.Dispose()
    End Sub

End Class
