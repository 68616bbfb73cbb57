Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Drawing.Chart
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Windows.Forms.DataVisualization.Charting


Imports System.Drawing.Printing
Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies 作業Dgv into Dgv名 as an unbound table. Row 0 holds the source headers as cell values,
    ''' the source rows follow from row 1, and column totals go in the bottom row labelled 縦計.
    ''' Column 0 is copied as is and never summed.
    ''' </summary>
    Sub 作業Dgvから画面Dgv表示(ByVal Dgv名 As DataGridView, ByVal 集計方法 As String)
        Dim ROW, COL, 行数, 列数 As Integer
        Dim TOT As Double = 0


        With Dgv名
            .Font = New Font("MS UI Gothic", 9)
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns.Clear()
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            列数 = 作業Dgv.Columns.Count
            .ColumnCount = 列数
            行数 = 作業Dgv.Rows.Count
            ' Headers need a row of their own because the real column headers are hidden. With 3
            ' source rows the grid gets 4 rows, indexed 0 to 3.
            .RowCount = 行数 + 1
            For COL = 0 To 列数 - 1
                .Item(COL, 0).Value = 作業Dgv.Columns(COL).HeaderText
                ' The "#,0" format affects only numeric cell values, so the header text in row 0
                ' shows unchanged while 1234 shows as 1,234.
                .Columns(COL).DefaultCellStyle.Format = "#,0"
                .Columns(COL).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
            ' Row 0 and row 行数 are shaded to mark them as the header row and the total row.
            .Rows(0).DefaultCellStyle.BackColor = Color.Gainsboro
            .Rows(行数).DefaultCellStyle.BackColor = Color.Gainsboro

            For COL = 0 To 列数 - 1
                .Columns(COL).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                For ROW = 0 To 行数 - 1
                    ' Column 0 holds labels, so it is copied without conversion and kept out of
                    ' TOT.
                    If COL < 1 Then
                        .Item(COL, ROW + 1).Value = 作業Dgv.Item(COL, ROW).Value
                    Else
                        ' Multiplying by 1 makes late binding convert the value to a number, so
                        ' text such as "12" is stored and summed as 12.
                        .Item(COL, ROW + 1).Value = 作業Dgv.Item(COL, ROW).Value * 1
                        TOT += 作業Dgv.Item(COL, ROW).Value * 1
                    End If
                Next

                If COL > 0 Then
                    ' When the inner For ends, ROW equals 行数, so the column total goes into the
                    ' last, shaded row. TOT is then reset for the next column. Example: values 2,
                    ' 3 and 5 give 10.
                    .Item(COL, ROW).Value = TOT
                    TOT = 0
                End If

            Next
            .Item(0, 行数).Value = "縦計"
        End With

    End Sub


    ''' <summary>
    ''' Runs MySQL against the Access file in MyDB and binds the result to Dgv名. It then sets each
    ''' column's alignment and decimal places from that column's row-0 value.
    ''' </summary>
    Sub Dgv表示1(ByVal Dgv名 As DataGridView, ByVal MySQL As String, ByVal Mytable As String)

        Dim DB As OleDbConnectionStringBuilder = New OleDbConnectionStringBuilder
        DB.Provider = "Microsoft.ACE.OLEDB.12.0"
        DB.DataSource = MyDB
        Dim da As New DataTable  'データテーブルオブジェクト作成

        'データベースに接続し、データをデータテーブルに入れる
        Using con As OleDbConnection = New OleDbConnection(DB.ConnectionString)
            'オートコマンドアダプタフィル

            Using com As OleDbCommand = New OleDbCommand(MySQL, con)
                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter
                adapter.SelectCommand = com
                adapter.Fill(da)
                Dgv名.DataSource = da
            End Using
        End Using
        da.Dispose()
        With Dgv名
            ' Formatting is applied only when the grid has at most 101 columns; wider results keep
            ' the default styles.
            If .ColumnCount - 1 <= 100 Then
                .RowHeadersVisible = False
                .AllowUserToAddRows = False

                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Dim wk As Double
                For ＩＴ = 0 To .ColumnCount - 1

                    ' Any error while formatting this column, such as a missing row 0 in an empty
                    ' result, jumps to label 5511. That label clears the error and the loop moves
                    ' on to the next column.
                    On Error GoTo 5511
                    ' TryParse sets wk to 0 when the value is not numeric, so text columns fall
                    ' into the left-aligned branch below.
                    Double.TryParse(.Item(ＩＴ, 0).Value, wk)
                    If wk > 0 Then
                        .Columns(ＩＴ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                        ' The number of decimal places grows as the first value shrinks: 0.0005
                        ' uses n4, 0.005 uses n3, 0.05 uses n2, 0.5 uses n1 and 12 uses n0.
                        If wk < 0.001 Then
                            .Columns(ＩＴ).DefaultCellStyle.Format = "n4"
                        ElseIf wk < 0.01 Then
                            .Columns(ＩＴ).DefaultCellStyle.Format = "n3"
                        ElseIf wk < 0.1 Then
                            .Columns(ＩＴ).DefaultCellStyle.Format = "n2"
                        ElseIf wk < 1 Then
                            .Columns(ＩＴ).DefaultCellStyle.Format = "n1"
                        End If
                        If wk >= 1 Then
                            .Columns(ＩＴ).DefaultCellStyle.Format = "n0"
                        End If
                    Else
                        ' A zero, negative or non-numeric first value gives a left-aligned column
                        ' with no format.
                        .Columns(ＩＴ).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                    End If
5511:           On Error GoTo -1
                Next

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            End If
        End With
    End Sub
    ''' <summary>
    ''' Clears the old columns and binds the result of MySQL to MyDgv, with no formatting applied.
    ''' </summary>
    Public Sub Dgv表示(ByVal MyDgv As DataGridView, ByVal MySQL As String)
        Dim ColY As Integer

        MyDgv.Columns.Clear()
        MyDgv.RowHeadersVisible = False


        Dim da As New DataTable  'データテーブルオブジェクト作成

        Dim DB As OleDbConnectionStringBuilder = New OleDbConnectionStringBuilder
        DB.Provider = "Microsoft.ACE.OLEDB.12.0"
        DB.DataSource = MyDB

        'データベースに接続し、データをデータテーブルに入れる
        Using con As OleDbConnection = New OleDbConnection(DB.ConnectionString)
            'オートコマンドアダプタフィル
            Using com As OleDbCommand = New OleDbCommand(MySQL, con)
                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter
                adapter.SelectCommand = com
                adapter.Fill(da)
                MyDgv.DataSource = da
            End Using
        End Using
        da.Dispose()
    End Sub
    ''' <summary>
    ''' Gives every column right alignment and the N0 thousands format. The parameter is an Object
    ''' and must hold a DataGridView.
    ''' </summary>
    Public Sub Dgv_書式(ByVal Dgv名 As Object)
        Dim dg As DataGridView = Dgv名
        Dim Cn, Rn As Integer

        With dg
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            Dim Crs As New DataGridViewCellStyle
            Dim Drs As New DataGridViewCellStyle
            Dim Prs As New DataGridViewCellStyle
            Dim Lrs As New DataGridViewCellStyle
            Dim Mrs As New DataGridViewCellStyle

            Crs.Alignment = DataGridViewContentAlignment.MiddleCenter
            Drs.Alignment = DataGridViewContentAlignment.BottomRight
            Drs.Format = "N0"
            Prs.Alignment = DataGridViewContentAlignment.BottomRight
            Prs.Format = "P1"
            Lrs.Alignment = DataGridViewContentAlignment.BottomLeft

            Cn = .ColumnCount - 1
            Rn = .RowCount
            For i = 0 To Cn
                ' The same style object is assigned to each column, so changing it later changes
                ' all columns.
                .Columns(i).DefaultCellStyle = Drs
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With
    End Sub

    Private Sub S機器設備Excel読込Bt_Click(sender As Object, e As EventArgs) Handles S機器設備Excel読込Bt.Click
        S機器設備設定開始()
    End Sub
    ''' <summary>
    ''' Each of the four grids is saved to its own workbook in the SoftData folder, named by the
    ''' second argument. 保管出荷設備Excelインポート later imports files with these same names.
    ''' </summary>
    Private Sub S機器設備Excel書込Bt_Click(sender As Object, e As EventArgs) Handles S機器設備Excel書込Bt.Click
        設備Exsel書込(Sケース出荷保管Dgv, "ケース出荷保管設備")
        設備Exsel書込(Sケース出荷出荷設備Dgv, "ケース出荷出荷設備")
        設備Exsel書込(Sバラ出荷保管Dgv, "バラ出荷保管設備")
        設備Exsel書込(Sバラ出荷出荷設備Dgv, "バラ出荷出荷設備")
    End Sub

    ''' <summary>
    ''' Builds the four equipment grids with rank labels prefixed by the key of the checked measure,
    ''' then fills their cells from the saved workbooks. The grids must exist before 設備Exsel読込
    ''' writes into cells 1 to 5.
    ''' </summary>
    Private Sub S機器設備設定開始()
        Dim 保管設備選択KEY As String = ""
        Dim 出荷設備選択KEY As String = ""

        ' Both case grids share 保管設備選択KEY and both bara grids share 出荷設備選択KEY. If several buttons
        ' are checked, the last matching line wins. If none is checked, the key stays empty and
        ' the labels carry no prefix.
        If EIQ_ケース出荷行数Rb.Checked = True Then 保管設備選択KEY = "C行"
        If EIQ_ケース出荷バラ数Rb.Checked = True Then 保管設備選択KEY = "Cバ"
        If EIQ_ケース出荷ケース数Rb.Checked = True Then 保管設備選択KEY = "Cケ"
        If EIQ_ケース出荷PL数Rb.Checked = True Then 保管設備選択KEY = "CPL"
        If EIQ_ケース出荷容積Rb.Checked = True Then 保管設備選択KEY = "C容"
        If EIQ_ケース出荷重量Rb.Checked = True Then 保管設備選択KEY = "C重"

        If EIQ_バラ出荷行数Rb.Checked = True Then 出荷設備選択KEY = "B行"
        If EIQ_バラ出荷バラ数Rb.Checked = True Then 出荷設備選択KEY = "Bバ"
        If EIQ_バラ出荷ケース数Rb.Checked = True Then 出荷設備選択KEY = "Bケ"
        If EIQ_バラ出荷PL数Rb.Checked = True Then 出荷設備選択KEY = "BPL"
        If EIQ_バラ出荷容積Rb.Checked = True Then 出荷設備選択KEY = "B容"
        If EIQ_バラ出荷重量Rb.Checked = True Then 出荷設備選択KEY = "B重"

        設備DGv作成(Sケース出荷保管Dgv, 保管設備選択KEY)
        設備DGv作成(Sケース出荷出荷設備Dgv, 保管設備選択KEY)
        設備DGv作成(Sバラ出荷保管Dgv, 出荷設備選択KEY)
        設備DGv作成(Sバラ出荷出荷設備Dgv, 出荷設備選択KEY)

        設備Exsel読込(Sケース出荷保管Dgv, "ケース出荷保管設備")
        設備Exsel読込(Sケース出荷出荷設備Dgv, "ケース出荷出荷設備")
        設備Exsel読込(Sバラ出荷保管Dgv, "バラ出荷保管設備")
        設備Exsel読込(Sバラ出荷出荷設備Dgv, "バラ出荷出荷設備")

    End Sub
    ''' <summary>
    ''' Rebuilds the grid as a rank matrix. Row 0 holds I-rank labels in columns 1 to 5, column 0
    ''' holds E-rank labels in rows 1 to 5, and the cells where both indexes run from 1 to 5 are
    ''' left for equipment names. Cell (0,0) stays empty.
    ''' </summary>
    Public Sub 設備DGv作成(ByVal Dgv名 As DataGridView, ByVal 選択キー As String)
        Dim ROW, COL, 行数, 列数 As Integer
        Dim TOT As Double = 0

        With Dgv名
            .Font = New Font("MS UI Gothic", 9)
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns.Clear()
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            列数 = 5
            行数 = 5
            ' 0 To 列数 is inclusive, so 6 columns and 6 rows are added.
            For COL = 0 To 列数
                .Columns.Add("", "")
            Next

            For ROW = 0 To 行数
                .Rows.Add()
            Next

            ' Example: the key "C行" gives "C行I_A1" in column 1.
            .Item(1, 0).Value = 選択キー & "I_A1"
            .Item(2, 0).Value = 選択キー & "I_A2"
            .Item(3, 0).Value = 選択キー & "I_B"
            .Item(4, 0).Value = 選択キー & "I_C"
            .Item(5, 0).Value = 選択キー & "I_D"

            .Item(0, 1).Value = 選択キー & "E_A1"
            .Item(0, 2).Value = 選択キー & "E_A2"
            .Item(0, 3).Value = 選択キー & "E_B"
            .Item(0, 4).Value = 選択キー & "E_C"
            .Item(0, 5).Value = 選択キー & "E_D"
        End With

    End Sub
    ''' <summary>
    ''' Writes grid columns 1 to 3 into sheet columns 1 to 3 of a new workbook. CellCnt is not reset
    ''' between columns, so each grid column starts on the sheet row after the previous one ended.
    ''' </summary>
    Public Sub 設備Exsel作成(ByVal mydgv As DataGridView, ByVal myExcel As String)
        Dim dg As DataGridView = mydgv
        Dim Cn, Rn As Integer
        Dim aaa As String
        Dim myExcelPath As String
        myExcelPath = Dat保存Path + "\SoftData\" & myExcel & ".xlsx"

        Dim Finfo As FileInfo = New FileInfo(myExcelPath)
        ' The old file is deleted first, so the package opens empty and adding "Sheet1" does not
        ' meet an existing sheet of that name.
        If Finfo.Exists Then
            Finfo.Delete()
        End If
        Using pkg As ExcelPackage = New ExcelPackage(Finfo)

            Dim wss As ExcelWorksheet = pkg.Workbook.Worksheets.Add("Sheet1")


            Dim CellCnt As Integer
            For COL = 1 To 3
                For ROW = 1 To 6
                    CellCnt = CellCnt + 1
                    wss.Cells(CellCnt, COL).Value = dg.Item(COL, ROW).Value
                Next
            Next

            pkg.Save()
            wss.Dispose()

        End Using
    End Sub
    ''' <summary>
    ''' Reads column 3 of Sheet1 back into the grid cells where both indexes run from 1 to 5, in the
    ''' same order that 設備Exsel書込 wrote them.
    ''' </summary>
    Public Sub 設備Exsel読込(ByVal mydgv As DataGridView, ByVal myExcel As String)
        Dim dg As DataGridView = mydgv
        Dim Cn, Rn As Integer
        Dim aaa, nn As String
        Dim myExcelPath As String
        myExcelPath = Dat保存Path + "\SoftData\" & myExcel & ".xlsx"

        Dim Finfo As FileInfo = New FileInfo(myExcelPath)
        ' Exists is Boolean and False equals 0, so this branch runs when the file is missing. The
        ' grid then keeps only its labels.
        If Finfo.Exists = 0 Then
            MessageBox.Show("ファイルなし")
            Exit Sub
        End If

        nn = String.Empty


        Dim CellCnt As Integer = 1

        Using pkg As ExcelPackage = New ExcelPackage(Finfo)
            Dim wss As ExcelWorksheet = pkg.Workbook.Worksheets("Sheet1")
            ' CellCnt starts at 1, so sheet rows 2 to 26 are read and the header row is skipped.
            ' The sheet row is 1 + (COL - 1) * 5 + ROW; for COL 2 and ROW 3 that is row 9.
            For COL = 1 To 5
                For ROW = 1 To 5
                    CellCnt = CellCnt + 1
                    dg.Item(COL, ROW).Value = wss.Cells(CellCnt, 3).Value
                Next
            Next

            wss.Dispose()

        End Using
    End Sub
    ''' <summary>
    ''' Saves the 5 by 5 equipment cells as a three-column list with one sheet row per cell: E-rank
    ''' label, I-rank label and equipment name. A header row sits on top, and its third heading is
    ''' the file name.
    ''' </summary>
    Public Sub 設備Exsel書込(ByVal mydgv As DataGridView, ByVal myExcel As String)
        Dim dg As DataGridView = mydgv
        Dim Cn, Rn As Integer
        Dim aaa As String
        Dim myExcelPath As String
        myExcelPath = Dat保存Path + "\SoftData\" & myExcel & ".xlsx"

        Dim Finfo As FileInfo = New FileInfo(myExcelPath)
        ' As in 設備Exsel作成, the file is recreated rather than updated.
        If Finfo.Exists Then
            Finfo.Delete()
        End If

        Dim CellCnt As Integer = 1


        Using pkg As ExcelPackage = New ExcelPackage(Finfo)
            Dim wss As ExcelWorksheet = pkg.Workbook.Worksheets.Add("Sheet1")
            CellCnt = 1
            Dim EXCELNAME As String = myExcel
            '1列目
            wss.Cells(1, 1).Value = "Eランク"

            ' Column 1 walks the same COL-then-ROW order as the value column, so each sheet row
            ' repeats the E label of grid row ROW.
            For COL = 1 To 5
                For ROW = 1 To 5
                    CellCnt = CellCnt + 1
                    wss.Cells(CellCnt, 1).Value = dg.Item(0, ROW).Value
                Next
            Next

            '2列目
            wss.Cells(1, 2).Value = "Iランク"
            CellCnt = 1

            For COL = 1 To 5
                For ROW = 1 To 5
                    CellCnt = CellCnt + 1
                    wss.Cells(CellCnt, 2).Value = dg.Item(COL, 0).Value
                Next
            Next
            '3列目
            wss.Cells(1, 3).Value = EXCELNAME

            CellCnt = 1

            ' Example: COL 2 and ROW 2 land in sheet row 1 + 5 + 2 = 8, beside the E_A2 and I_A2
            ' labels written above.
            For COL = 1 To 5
                For ROW = 1 To 5
                    CellCnt = CellCnt + 1
                    wss.Cells(CellCnt, 3).Value = dg.Item(COL, ROW).Value
                Next
            Next

            pkg.Save()
            wss.Dispose()

        End Using
    End Sub


#Region "設備クリック"


    ''SPL自動倉庫、ケース自動倉庫、仕分機がチエック
    Private Sub SPL自動倉庫Rb_CheckedChanged(sender As Object, e As EventArgs) Handles SPL固定棚1Rb.CheckedChanged, S電動棚1Rb.CheckedChanged, SPL自動倉庫Rb.CheckedChanged
        ' This handler is wired to all three case-storage buttons and reads each one, so the name
        ' follows whichever is checked. The cell click handlers later copy ケース出荷保管設備Pac into the
        ' grid. With no button checked, the name is left as it was.
        If SPL自動倉庫Rb.Checked = True Then ケース出荷保管設備Pac = "PL自動倉庫"
        If S電動棚1Rb.Checked = True Then ケース出荷保管設備Pac = "電動棚1"
        If SPL固定棚1Rb.Checked = True Then ケース出荷保管設備Pac = "PL固定棚1"

    End Sub

    ''' <summary>
    ''' Same pattern as above, for the case shipping equipment name read by Sケース出荷出荷設備Dgv_CellClick.
    ''' </summary>
    Private Sub S仕分機Rb_CheckedChanged(sender As Object, e As EventArgs) Handles Sケース自動倉庫1Rb.CheckedChanged, S仕分機Rb.CheckedChanged
        If S仕分機Rb.Checked = True Then ケース出荷出荷設備Pac = "仕分機"
        If Sケース自動倉庫1Rb.Checked = True Then ケース出荷出荷設備Pac = "ケース自動倉庫1"
    End Sub

    Private Sub S電動棚2RB_CheckedChanged_1(sender As Object, e As EventArgs) Handles S電動棚2RB.CheckedChanged, SPL固定棚2Rb.CheckedChanged
        If S電動棚2RB.Checked = True Then バラ出荷保管設備Pac = "電動棚2"
        If SPL固定棚2Rb.Checked = True Then バラ出荷保管設備Pac = "PL固定棚2"
    End Sub

    Private Sub Sフロー棚Rb_CheckedChanged_1(sender As Object, e As EventArgs) Handles Sフロー棚Rb.CheckedChanged, Sケース自動倉庫2Rb.CheckedChanged
        If Sフロー棚Rb.Checked = True Then バラ出荷出荷設備Pac = "フロー棚"
        If Sケース自動倉庫2Rb.Checked = True Then バラ出荷出荷設備Pac = "ケース自動倉庫2"
    End Sub

    '保管設備名クリック
    Private Sub Sケース出荷保管Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sケース出荷保管Dgv.CellClick
        ' A click assigns the currently selected storage name. Cell (0,0) fills all 25 cells, a
        ' row-0 label fills its column, a column-0 label fills its row, and any other cell is set
        ' alone.
        Dim X1, Y1 As Integer
        X1 = e.ColumnIndex
        Y1 = e.RowIndex
        If X1 = 0 And Y1 = 0 Then
            For COL = 1 To 5
                For ROW = 1 To 5
                    Sケース出荷保管Dgv.Item(COL, ROW).Value = ケース出荷保管設備Pac
                Next
            Next
        Else
            If Y1 = 0 Then
                For ROW = 1 To 5
                    Sケース出荷保管Dgv.Item(X1, ROW).Value = ケース出荷保管設備Pac
                Next
            Else
                If X1 = 0 Then
                    For COL = 1 To 5
                        Sケース出荷保管Dgv.Item(COL, Y1).Value = ケース出荷保管設備Pac
                    Next
                Else
                    Sケース出荷保管Dgv.Item(X1, Y1).Value = ケース出荷保管設備Pac
                End If

            End If

        End If
    End Sub

    '出荷設備名
    Private Sub Sケース出荷出荷設備Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sケース出荷出荷設備Dgv.CellClick
        ' Same fill rules as the case storage grid, using ケース出荷出荷設備Pac.
        Dim X1, Y1 As Integer
        X1 = e.ColumnIndex
        Y1 = e.RowIndex
        If X1 = 0 And Y1 = 0 Then
            For COL = 1 To 5
                For ROW = 1 To 5
                    Sケース出荷出荷設備Dgv.Item(COL, ROW).Value = ケース出荷出荷設備Pac
                Next
            Next
        Else
            If Y1 = 0 Then
                For ROW = 1 To 5
                    Sケース出荷出荷設備Dgv.Item(X1, ROW).Value = ケース出荷出荷設備Pac
                Next
            Else
                If X1 = 0 Then
                    For COL = 1 To 5
                        Sケース出荷出荷設備Dgv.Item(COL, Y1).Value = ケース出荷出荷設備Pac
                    Next
                Else
                    Sケース出荷出荷設備Dgv.Item(X1, Y1).Value = ケース出荷出荷設備Pac
                End If

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same fill rules, using バラ出荷保管設備Pac.
    ''' </summary>
    Private Sub Sバラ出荷保管Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sバラ出荷保管Dgv.CellClick
        Dim X1, Y1 As Integer
        X1 = e.ColumnIndex
        Y1 = e.RowIndex
        If X1 = 0 And Y1 = 0 Then
            For COL = 1 To 5
                For ROW = 1 To 5
                    Sバラ出荷保管Dgv.Item(COL, ROW).Value = バラ出荷保管設備Pac
                Next
            Next
        Else
            If Y1 = 0 Then
                For ROW = 1 To 5
                    Sバラ出荷保管Dgv.Item(X1, ROW).Value = バラ出荷保管設備Pac
                Next
            Else
                If X1 = 0 Then
                    For COL = 1 To 5
                        Sバラ出荷保管Dgv.Item(COL, Y1).Value = バラ出荷保管設備Pac
                    Next
                Else
                    Sバラ出荷保管Dgv.Item(X1, Y1).Value = バラ出荷保管設備Pac
                End If

            End If

        End If
    End Sub

    '出荷設備名
    Private Sub Sバラ出荷出荷設備Dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Sバラ出荷出荷設備Dgv.CellClick
        ' Same fill rules, using バラ出荷出荷設備Pac.
        Dim X1, Y1 As Integer
        X1 = e.ColumnIndex
        Y1 = e.RowIndex
        If X1 = 0 And Y1 = 0 Then
            For COL = 1 To 5
                For ROW = 1 To 5
                    Sバラ出荷出荷設備Dgv.Item(COL, ROW).Value = バラ出荷出荷設備Pac
                Next
            Next
        Else
            If Y1 = 0 Then
                For ROW = 1 To 5
                    Sバラ出荷出荷設備Dgv.Item(X1, ROW).Value = バラ出荷出荷設備Pac
                Next
            Else
                If X1 = 0 Then
                    For COL = 1 To 5
                        Sバラ出荷出荷設備Dgv.Item(COL, Y1).Value = バラ出荷出荷設備Pac
                    Next
                Else
                    Sバラ出荷出荷設備Dgv.Item(X1, Y1).Value = バラ出荷出荷設備Pac
                End If

            End If

        End If
    End Sub


#End Region

    ''' <summary>
    ''' Loads the four saved workbooks into Access tables first, then calls T機器設備作成 and T機器設備修正 in
    ''' that order.
    ''' </summary>
    Private Sub S入出庫量計算開Bt_Click(sender As Object, e As EventArgs) Handles S入出庫量計算開Bt.Click

        保管出荷設備Excelインポート()

        T機器設備作成()
        T機器設備修正()

    End Sub

    Private Sub 設備機器割付表示Bt_Click(sender As Object, e As EventArgs) Handles 設備機器割付表示Bt.Click
        TabControl3.SelectTab("設備機器割付表示Tp")

    End Sub

    ''' <summary>
    ''' Drives Access through COM. It opens MyDB, runs DEL_table for the Tケース and Tバラ patterns,
    ''' imports each workbook into the table named T plus the file name, then quits Access.
    ''' </summary>
    Private Sub 保管出荷設備Excelインポート()

        Dim oracc = CreateObject("Access.Application")
        oracc.OpenCurrentDatabase(MyDB)
        DEL_table("Tケース*")
        DEL_table("Tバラ*")
        Dim table, tablePATH As String

        'インポート開始
        table = "Tケース出荷出荷設備"

        tablePATH = Dat保存Path + "\SoftData\ケース出荷出荷設備.xlsx"
        ' In TransferSpreadsheet, 0 is acImport and 10 is the Excel xlsx type. True takes sheet
        ' row 1 as field names, so the table gets the columns Eランク, Iランク and the file name written
        ' by 設備Exsel書込. Importing into a table that already exists appends rows.
        oracc.DoCmd.TransferSpreadsheet(0, 10, table, tablePATH, True)

        table = "Tケース出荷保管設備"
        tablePATH = Dat保存Path + "\SoftData\ケース出荷保管設備.xlsx"
        oracc.DoCmd.TransferSpreadsheet(0, 10, table, tablePATH, True)

        table = "Tバラ出荷保管設備"
        tablePATH = Dat保存Path + "\SoftData\バラ出荷保管設備.xlsx"
        oracc.DoCmd.TransferSpreadsheet(0, 10, table, tablePATH, True)

        table = "Tバラ出荷出荷設備"
        tablePATH = Dat保存Path + "\SoftData\バラ出荷出荷設備.xlsx"
        oracc.DoCmd.TransferSpreadsheet(0, 10, table, tablePATH, True)
        oracc.Quit()


    End Sub
End Class
