' Loads the shipping-space reference tables from named worksheets of one workbook into grids on
' this form, and provides lookups that read a figure by row key and column. トラック及び輸送機器仕様_Excel読込
' fills seven grids through 出荷スペース計算Excel読込1. The lookups index rows and columns directly, so they
' expect those grids to be filled first. Each lookup scans data rows from 1, because row 0 holds
' the sheet's header row, and returns the first match or 0 when no key matches. The file also has
' helpers that save and reload a 5x5 grid of values through a one-sheet workbook, sharing the
' T3_UtilitySoft loop counters and save path.
Imports OfficeOpenXml 'EPPlus
Imports System.IO

Partial Public Class T3_4出荷スペースFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans rows 1 to 11 of トラック仕様Dgv for the first row whose column 0 equals 車種名 and returns the
    ''' cell at the raw column index 列. For example, a vehicle found on row 4 with 列 = 3 returns
    ''' cell (3, 4). An unmatched name returns 0.
    ''' </summary>
    Private Function トラック仕様(ByVal 車種名 As String, ByVal 列 As Integer) As Double
        Dim i As Integer
        Dim Col As Integer = 列
        Dim MaxRow As Integer = 11
        Dim Maxcol As Integer = 11
        Dim 結果 As Double
        With トラック仕様Dgv
            For i = 1 To MaxRow
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Maps a column label to its index in 段ボールPL化トラック積載容量Dgv, which is loaded with columns 0 to 9,
    ''' then reads that column on the vehicle's row among rows 1 to 11.
    ''' </summary>
    Private Function 段ボールPL化トラック積載容量(ByVal 車種名 As String, ByVal 列名 As String) As Double
        Dim i As Integer = 0
        Dim Col As Integer = 0
        Dim MaxRow As Integer = 11
        Dim Maxcol As Integer = 8

        Dim 結果 As Double = 0

        If 列名 = "PL数/車" Then Col = 1
        If 列名 = "計算積付容積/車" Then Col = 5
        If 列名 = "実PL面積/車" Then Col = 6
        If 列名 = "空PL面積/車" Then Col = 7
        If 列名 = "積付時間/車" Then Col = 8
        ' An unrecognized label leaves Col at 0 and reaches Stop, which breaks into an attached
        ' debugger.
        If Col = 0 Then
            Stop
        End If
        With 段ボールPL化トラック積載容量Dgv
            For i = 1 To MaxRow
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Only three labels are recognized. Any other label leaves Col at 0, the key column. The
    ''' equipment grid has data rows 1 to 8 only.
    ''' </summary>
    Private Function 輸送機器仕様(ByVal 輸送機器名 As String, ByVal 列名 As String) As Double
        Dim i As Integer
        Dim Col As Integer
        Dim MaxRow As Integer = 8
        Dim Maxcol As Integer = 11
        Dim 結果 As Double

        With 輸送機器仕様Dgv
            If 列名 = "内寸容積" Then Col = 8
            If 列名 = "平面積" Then Col = 9
            If 列名 = "折りたたみm2" Then Col = 10
            For i = 1 To MaxRow
                If 輸送機器名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Container types 31/40/51/60 map to columns 1 to 4. The lookup reads the count block in rows
    ''' 1 to 11 of 出荷コンテナ直積数Dgv.
    ''' </summary>
    Private Function 出荷コンテナ直積数(ByVal 車種名 As String, ByVal コンテナ型式 As String) As Double
        Dim i As Integer
        Dim Col As Integer

        Dim 結果 As Double

        With 出荷コンテナ直積数Dgv
            If コンテナ型式 = "31型" Then Col = 1
            If コンテナ型式 = "40型" Then Col = 2
            If コンテナ型式 = "51型" Then Col = 3
            If コンテナ型式 = "60型" Then Col = 4

            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Uses the same grid, key rows and type-to-column map as 出荷コンテナ直積数, but reads 13 rows lower,
    ''' where the time block sits. A vehicle matched on row 3 reads row 16. The grid is loaded with
    ''' rows 0 to 24, so i + 13 stays within it.
    ''' </summary>
    Private Function 出荷コンテナ直積時間(ByVal 車種名 As String, ByVal コンテナ型式 As String) As Double
        Dim i As Integer
        Dim Col As Integer

        Dim 結果 As Double

        With 出荷コンテナ直積数Dgv
            If コンテナ型式 = "31型" Then Col = 1
            If コンテナ型式 = "40型" Then Col = 2
            If コンテナ型式 = "51型" Then Col = 3
            If コンテナ型式 = "60型" Then Col = 4

            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i + 13).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Matches 型式 against the row keys of 出荷コンテナ直積数Dgv and returns column 7 of that row.
    ''' </summary>
    Private Function 出荷コンテナ仮置面積(ByVal 型式 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 出荷コンテナ直積数Dgv
            For i = 1 To 11
                If 型式 = .Item(0, i).Value Then
                    結果 = .Item(7, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Reads column 10 of 輸送機器仕様Dgv, the same cell that 輸送機器仕様 returns for "折りたたみm2" and that
    ''' 空輸送機面積 returns.
    ''' </summary>
    Private Function 出荷コンテナ折りたたみm2(ByVal 型式 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 輸送機器仕様Dgv
            For i = 1 To 8
                If 型式 = .Item(0, i).Value Then
                    結果 = .Item(10, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Returns column 3 of the vehicle's row in 出荷コンテナPL化積載数Dgv.
    ''' </summary>
    Private Function 車載PL数(ByVal 車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 出荷コンテナPL化積載数Dgv
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(3, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' The column comes from the shared T3_UtilitySoft.コンテナ型式, not from a parameter, so that value
    ''' must be set before calling. Types 31/40/51/60 map to columns 5 to 8.
    ''' </summary>
    Private Function PL出荷コンテナ積載数(車種名 As String) As Double
        Dim i As Integer
        Dim Col As Integer
        Dim 結果 As Double

        With 出荷コンテナPL化積載数Dgv
            If T3_UtilitySoft.コンテナ型式 = "31型" Then Col = 5
            If T3_UtilitySoft.コンテナ型式 = "40型" Then Col = 6
            If T3_UtilitySoft.コンテナ型式 = "51型" Then Col = 7
            If T3_UtilitySoft.コンテナ型式 = "60型" Then Col = 8

            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Returns column 9 of the vehicle's row in the PL grid.
    ''' </summary>
    Private Function 空PL面積(車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 出荷コンテナPL化積載数Dgv
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(9, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Returns column 4 of the vehicle's row in the PL grid.
    ''' </summary>
    Private Function PL積載時間(ByVal 車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 出荷コンテナPL化積載数Dgv
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(4, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Eight equipment labels map to columns 1 to 8 of the count block in rows 1 to 11. An unlisted
    ''' label leaves Col at 0.
    ''' </summary>
    Private Function トラック別搬送機器積載数(ByVal 車種名 As String, ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim Col As Integer
        Dim 結果 As Double
        With トラック別搬送機器積載数Dgv
            If 機器名 = "カゴ台車850*650" Then Col = 1
            If 機器名 = "カゴ台車1100*800" Then Col = 2
            If 機器名 = "ドーリー台車31型" Then Col = 3
            If 機器名 = "ドーリー台車40型" Then Col = 4
            If 機器名 = "ドーリー台車51型" Then Col = 5 'コンテナ台車は所定の積みつけスペース無
            If 機器名 = "ドーリー台車60型" Then Col = 6 'コンテナ台車は所定の積みつけスペース無
            If 機器名 = "両袖台車1260*425" Then Col = 7
            If 機器名 = "両袖台車900*600" Then Col = 8
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' Looks up the equipment row among rows 1 to 8 and returns the count as an Integer.
    ''' </summary>
    Private Function 輸送機別出荷コンテナ積載数(ByVal 輸送機器名 As String, ByVal 型式 As String) As Integer
        Dim i As Integer
        Dim Col As Integer
        Dim 結果 As Double

        With 輸送機器別出荷コンテナ積載数Dgv
            If 型式 = "31型" Then Col = 1
            If 型式 = "40型" Then Col = 2
            If 型式 = "51型" Then Col = 3
            If 型式 = "60型" Then Col = 4
            ' Dolly rows are keyed by the container type itself, so "ドーリー台車" is replaced by 型式.
            ' For example, 31型 looks up the row whose key is "31型".
            If 輸送機器名 = "ドーリー台車" Then 輸送機器名 = 型式

            For i = 1 To 8
                If 輸送機器名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i).Value
                    Exit For
                End If
            Next
        End With
        ' CInt rounds to the nearest integer and sends halves to the even neighbor, so 2.5 gives 2
        ' and 3.5 gives 4.
        Return CInt(結果)
    End Function
    ''' <summary>
    ''' Returns column 9 of the equipment row, the column that 輸送機器仕様 calls "平面積".
    ''' </summary>
    Private Function 輸送機出荷仮置面積(ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 輸送機器仕様Dgv
            For i = 1 To 8
                If 機器名 = .Item(0, i).Value Then
                    結果 = .Item(9, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    Private Function 空輸送機面積(ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double
        With 輸送機器仕様Dgv
            For i = 1 To 8
                If 機器名 = .Item(0, i).Value Then
                    結果 = .Item(10, i).Value
                    Exit For
                End If
            Next
        End With
        ' Column 10 is the "折りたたみm2" column, kept with its fraction.
        Return 結果
    End Function
    ''' <summary>
    ''' Uses the same column map as トラック別搬送機器積載数, but reads the time block 13 rows below the matched
    ''' vehicle row. A vehicle on row 2 reads row 15.
    ''' </summary>
    Private Function トラック別搬送機器積載時間(ByVal 車種名 As String, ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim Col As Integer
        Dim 結果 As Double

        With トラック別搬送機器積載数Dgv
            If 機器名 = "カゴ台車850*650" Then Col = 1
            If 機器名 = "カゴ台車1100*800" Then Col = 2
            If 機器名 = "ドーリー台車31型" Then Col = 3
            If 機器名 = "ドーリー台車40型" Then Col = 4
            If 機器名 = "ドーリー台車51型" Then Col = 5 'コンテナ台車は所定の積みつけスペース無
            If 機器名 = "ドーリー台車60型" Then Col = 6 'コンテナ台車は所定の積みつけスペース無
            If 機器名 = "両袖台車1260*425" Then Col = 7
            If 機器名 = "両袖台車900*600" Then Col = 8

            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    結果 = .Item(Col, i + 13).Value
                    Exit For
                End If
            Next
        End With
        Return 結果
    End Function
    ''' <summary>
    ''' The arguments are the last column index and then the last row index, each counted beyond the
    ''' key column or header row. For example, (11, 8) gives a grid with columns 0 to 11 and rows 0
    ''' to 8.
    ''' </summary>
    Private Sub トラック及び輸送機器仕様_Excel読込()
        Call 出荷スペース計算Excel読込1(トラック仕様Dgv, 11, 11, "トラック仕様")
        Call 出荷スペース計算Excel読込1(輸送機器仕様Dgv, 11, 8, "輸送機器仕様")
        Call 出荷スペース計算Excel読込1(段ボールPL化トラック積載容量Dgv, 9, 11, "段ボールPL化トラック積載容量")
        Call 出荷スペース計算Excel読込1(出荷コンテナ直積数Dgv, 8, 24, "出荷コンテナ直積数")
        Call 出荷スペース計算Excel読込1(出荷コンテナPL化積載数Dgv, 9, 24, "出荷コンテナPL化積載数")
        Call 出荷スペース計算Excel読込1(トラック別搬送機器積載数Dgv, 9, 24, "トラック別搬送機器積載数")
        Call 出荷スペース計算Excel読込1(輸送機器別出荷コンテナ積載数Dgv, 5, 8, "輸送機器別出荷コンテナ積載数")
    End Sub
    ''' <summary>
    ''' Rebuilds MyDgv as a read-only, unsortable grid with 列数+1 columns and 行数+1 rows, then copies
    ''' the matching top-left block of the named worksheet into it. Calling it again discards the
    ''' previous columns.
    ''' </summary>
    Private Sub 出荷スペース計算Excel読込1(ByVal MyDgv As DataGridView, ByVal 列数 As Integer, ByVal 行数 As Integer, ByVal シート名 As String)
        With MyDgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            'セル整理
            For T3_UtilitySoft.j = 0 To 列数
                .Columns.Add("test1", "")
                If T3_UtilitySoft.j = 0 Or T3_UtilitySoft.j = 列数 Then
                    .Columns(T3_UtilitySoft.j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Else
                    .Columns(T3_UtilitySoft.j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
                .Columns(T3_UtilitySoft.j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For T3_UtilitySoft.i = 0 To 行数
                .Rows.Add()
                .Rows(T3_UtilitySoft.i).ReadOnly = True
            Next
        End With

        ' Every table is read from one workbook under the shared save path. Only the sheet name
        ' differs between calls.
        Dim MyPath As String = T3_UtilitySoft.Dat保存Path & "\SoftData\出荷スペース計算.xlsx"
        Dim MyFile As New System.IO.FileInfo(MyPath)
        Dim ErrorName As String = String.Empty
        Using MyPack As ExcelPackage = New ExcelPackage(MyFile)

            Dim MyWorksheet As ExcelWorksheet = MyPack.Workbook.Worksheets(シート名)
            With MyDgv
                ' Converts the 1-based sheet cells to 0-based grid cells. For トラック仕様, sheet range
                ' A1:L12 fills grid cells (0,0) to (11,11).
                For T3_UtilitySoft.j = 1 To 列数 + 1
                    For T3_UtilitySoft.i = 1 To 行数 + 1
                        .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Value = MyWorksheet.Cells(T3_UtilitySoft.i, T3_UtilitySoft.j).Value
                    Next
                Next
                .AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells

                ' Freezing the key column and the header row keeps both visible while the grid
                ' scrolls.
                .Columns(0).Frozen = True
                .Rows(0).Frozen = True
            End With
            MyWorksheet.Dispose()
        End Using
    End Sub
    Private Sub 余りB容計の計算(ByVal i2 As Integer, ByVal 余りB容計 As Double)
    End Sub
    Private Sub 出荷コンテナ仕様DBインポート()
    End Sub
    Private Sub 段ボール仕様DBインポート()
    End Sub

    Private Sub 全出荷日数と容積最大日()
    End Sub


    Private Sub 出荷データ容積換算集計()
    End Sub
    Private Sub 出荷データ容積換算集計1()

    End Sub

    Private Sub 出荷データ容積換算Dgv表示()
    End Sub
    Private Sub 出荷梱包計算Dgv作成()
    End Sub
    Private Sub 出荷梱包計算Dgv表示()

    End Sub
    Private Sub 出荷コンテナ数と容積()
    End Sub
    Private Sub 段ボール梱包数と容積()
    End Sub
    Private Sub 出荷梱包計算集計Dgv表示()
    End Sub
    Private Sub 出荷梱包計後の容積Dgv表示()
    End Sub
    ''' <summary>
    ''' Writes grid columns 1 to 3, rows 1 to 6, to a fresh Sheet1 in the named workbook, replacing
    ''' any existing file.
    ''' </summary>
    Private Sub Exsel作成(ByVal mydgv As DataGridView, ByVal myExcel As String)
        With mydgv
            Dim MyPath As String = T3_UtilitySoft.Dat保存Path & "\SoftData\" & myExcel & ".xlsx"
            Dim MyFile As New System.IO.FileInfo(MyPath)
            ' Deleting the old file first means the package starts from an empty workbook, so
            ' Sheet1 is added fresh.
            If MyFile.Exists Then
                MyFile.Delete()
            End If
            Using MyPack As ExcelPackage = New ExcelPackage(MyFile)
                'ワークシートの設定
                Dim WS As ExcelWorksheet = MyPack.Workbook.Worksheets.Add("Sheet1")
                Dim m As Integer = 0
                ' m is not reset between columns. Grid column 1 goes to sheet rows 1 to 6 of
                ' column A, column 2 to rows 7 to 12 of column B, and column 3 to rows 13 to 18 of
                ' column C.
                For T3_UtilitySoft.j = 1 To 3
                    For T3_UtilitySoft.i = 1 To 6
                        m = m + 1
                        WS.Cells(m, T3_UtilitySoft.j).Value = .Item(T3_UtilitySoft.j, T3_UtilitySoft.i).Value
                    Next
                Next
                MyPack.Save()
                WS.Dispose()
            End Using
        End With
    End Sub
    ''' <summary>
    ''' Reads back the layout that Exsel書込 writes. Sheet column 3, rows 2 to 26, is read in order
    ''' into grid cells (j, i) for j and i from 1 to 5.
    ''' </summary>
    Private Sub Exsel読込(ByVal mydgv As DataGridView, ByVal myExcel As String)
        With mydgv
            Dim MyPath As String = T3_UtilitySoft.Dat保存Path & "\SoftData\" & myExcel & ".xlsx"
            Dim MyFile As New System.IO.FileInfo(MyPath)
            ' When the file is missing, a message is shown and the grid is left unchanged.
            If MyFile.Exists <> True Then
                MessageBox.Show("ファイルなし")
            Else
                Dim ErrrorName As String = String.Empty

                Dim arow As Integer = 1
                Using MyPack As ExcelPackage = New ExcelPackage(MyFile)
                    'ワークシートの設定
                    Dim WS As ExcelWorksheet = MyPack.Workbook.Worksheets.Item("Sheet1")

                    ' arow = 1 + (j-1)*5 + i. For example, grid cell (2, 3) comes from sheet row
                    ' 9.
                    For T3_UtilitySoft.j = 1 To 5
                        For T3_UtilitySoft.i = 1 To 5
                            arow = arow + 1
                            .Item(T3_UtilitySoft.j, T3_UtilitySoft.i).Value = WS.Cells(arow, 3).Value
                        Next
                    Next
                    WS.Dispose()
                End Using
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves the 5x5 value block with its labels. Sheet rows 2 to 26 each hold one triple of row
    ''' label, column label and value. Any existing file is replaced.
    ''' </summary>
    Private Sub Exsel書込(ByVal mydgv As DataGridView, ByVal myExcel As String)
        With mydgv
            Dim MyPath As String = T3_UtilitySoft.Dat保存Path & "\SoftData\" & myExcel & ".xlsx"
            Dim MyFile As New System.IO.FileInfo(MyPath)
            If MyFile.Exists Then
                MyFile.Delete()
            End If
            Using MyPack As ExcelPackage = New ExcelPackage(MyFile)
                'ワークシートの設定
                Dim WS As ExcelWorksheet = MyPack.Workbook.Worksheets.Add("Sheet1")
                Dim m As Integer = 1
                Dim awork As String
                ' Column 1 repeats the row keys from grid column 0, rows 1 to 5, once for each of
                ' the five value columns.
                WS.Cells(1, 1).Value = "Eランク"
                For T3_UtilitySoft.j = 1 To 5
                    For T3_UtilitySoft.i = 1 To 5
                        m = m + 1
                        WS.Cells(m, 1).Value = .Item(0, T3_UtilitySoft.i).Value
                    Next
                Next
                ' Column 2 repeats each column header from grid row 0, five times in a row, so
                ' each sheet row pairs with the value written in column 3.
                WS.Cells(1, 2).Value = "Iランク"
                m = 1
                For T3_UtilitySoft.j = 1 To 5
                    For T3_UtilitySoft.i = 1 To 5
                        m = m + 1
                        WS.Cells(m, 2).Value = .Item(T3_UtilitySoft.j, 0).Value
                    Next
                Next
                awork = myExcel
                ' The header of the value column is the workbook name passed in.
                WS.Cells(1, 3).Value = awork
                m = 1
                ' Row m = 1 + (j-1)*5 + i, the same mapping that Exsel読込 uses to read the values
                ' back.
                For T3_UtilitySoft.j = 1 To 5
                    For T3_UtilitySoft.i = 1 To 5
                        m = m + 1
                        WS.Cells(m, 3).Value = .Item(T3_UtilitySoft.j, T3_UtilitySoft.i).Value
                    Next
                Next
                MyPack.Save()
                WS.Dispose()
            End Using
        End With
    End Sub
    ''' <summary>
    ''' Returns the tab control T2_2B出荷スペースTc to the メインTp tab.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        T2_2B出荷スペースTc.SelectedTab = メインTp
    End Sub

End Class
