Imports RalveDex.T3_UtilitySoft
Imports System.Data.OleDb
Imports System.Drawing
Imports ADODB
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Partial Public Class Tera計算参考_EIQFrom 'v0014
    Inherits Form


    ''' <summary>
    ''' Binds the whole crosstab table to EIQ表1Dgv through a DataSet, then colours and freezes the
    ''' first column and first row as headers; any load or formatting error is shown in a message
    ''' box instead of propagating.
    ''' </summary>
    Sub EIQ表DTAT読込Dgv表示1(ByVal MyTable As String)
        Dim adoCnt As OleDbConnection = New OleDb.OleDbConnection
        Dim da1 As OleDbDataAdapter
        Dim ds1 As DataSet = New DataSet("TABLEDATA")
        Dim strSQL As String
        adoCnt.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ";Persist Security Info=False"
        strSQL = "Select T650_EIQ表クロス集計VB用.* FROM T650_EIQ表クロス集計VB用;"
        da1 = New OleDb.OleDbDataAdapter(strSQL, adoCnt)
        Try
            da1.Fill(ds1, "TEST")
            With EIQ表1Dgv
                .DataSource = ds1.Tables("TEST")
                .Columns(0).DefaultCellStyle.BackColor = Color.Cyan
                .Rows(0).DefaultCellStyle.BackColor = Color.LightGray
                .Columns(0).Frozen = True
                .Rows(0).Frozen = True
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                .Rows(0).Frozen = True
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '-----------------------------------------------------'Adodのレコードセットを使った位置指定抽出方式
    Sub EIQ表DTAT読込Dgv表示(ByVal MyTable As String)
        ' Writes one page of a single measure into the existing cells of EIQ表1Dgv instead of
        ' rebinding it: each record's E順位 picks the grid row, and its I順位, shifted by the page
        ' start, picks the column. The grid must already have enough rows and columns for the
        ' ranks on the page.
        Dim KADO_CN = New ADODB.Connection
        Dim KADO_RS = New ADODB.Recordset
        Dim MyKomoku As String = ""
        '
        MyKomoku = EIQ表表示項目Cb.SelectedItem

        With KADO_CN
            .Open("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ";")
        End With

        With KADO_RS

            ' The chosen column name is bracketed and stripped of ']' so it cannot close the
            ' bracket early, and it is aliased 数値 so the loop reads one fixed field name whatever
            ' measure is selected.
            Tera計算参考K1.MySQL = "Select " & MyTable & ".E順位, " & MyTable & ".I順位, " & MyTable & ".[" & Replace(MyKomoku, "]", "") & "] As 数値" _
                               & " FROM " & MyTable & ";"

            .Open(Tera計算参考K1.MySQL, KADO_CN)
        End With

        Dim E順位 As Integer
        Dim I順位 As Integer
        ' Text box values are converted to Integer implicitly, so a non-numeric entry throws here.
        Dim INT_MAXO As Integer = EIQ表I列MaxTb.Text
        Dim INT_MAX As Integer = EIQ表E行MaxTb.Text
        Dim Myrank1 As Integer
        Dim Myrank2 As Integer
        Dim MyArr As Double
        Dim MyDgv As DataGridView

        ' Page window in rank numbers, exclusive of Myrank1 and inclusive of Myrank2. With 表示数 = 50
        ' and page 2, ranks 51 through 100 are written.
        Myrank1 = EIQ表表示数Tb.Text * EIQ表表示ページTb.Text - EIQ表表示数Tb.Text   '開始ページのページ最初番号
        Myrank2 = EIQ表表示数Tb.Text * EIQ表表示ページTb.Text    '開始ページのページ最後の番号

        MyDgv = EIQ表1Dgv

        With KADO_RS
            .MoveFirst()
            Do Until .EOF = True
                E順位 = .Fields("E順位").Value
                I順位 = .Fields("I順位").Value

                If I順位 > Myrank1 And I順位 <= Myrank2 Then
                    ' Maps a rank inside the page to a grid column, leaving column 0 for the
                    ' frozen labels. With 表示数 = 50 and page 2, rank 57 goes to column 57 - 50 = 7.
                    I順位 = I順位 - Myrank1
                    ' PL and volume conversions keep two decimals by truncation: 3.1489 becomes
                    ' Int(314.89) / 100 = 3.14. Int floors, so -1.234 becomes -1.24.
                    If MyKomoku = "PL換算" Or MyKomoku = "容積換算" Then
                        MyArr = Int(.Fields("数値").Value * 100) / 100
                    Else
                        ' Every other measure is floored to a whole number, so 7.9 becomes 7.
                        MyArr = Int(.Fields("数値").Value)
                    End If
                    ' E順位 is used directly as the row index, so rank 1 lands in grid row 1 and row
                    ' 0 is never written here.
                    MyDgv.Rows(E順位).Cells(I順位).Value = MyArr
                End If
                .MoveNext()
            Loop
            MyDgv = Nothing
            .Close()
        End With
        KADO_RS = Nothing
        ' The recordset is closed first, then the connection it was opened on.
        KADO_CN.Close()
        KADO_CN = Nothing

    End Sub
    Sub EIQ散布図初期画面()
        ' The flag limits this setup to one run. It is set only at the end, so if any step throws,
        ' the next call repeats the whole setup.
        If Tera計算_EIQ散布図Chk = 1 Then Exit Sub
        Call My_DATA読込()  '共通データの読込
        EIQ散布図_分析日Tb.Text = 分析日
        EIQ散布図ケース出荷Rb.Checked = True    'ケース出荷
        'データに使うテーブル
        MyTable = "T610_EIQ表ケース単位出荷"
        ' The maxima are read before the rank data, and both before any plot, because EIQ散布図表示
        ' sizes its bitmap from these text boxes.
        Call EIQ散布図列数行数表示()
        Call EIQ散布図ランクData読込()
        Tera計算_EIQ散布図Chk = 1
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when this button becomes checked and when it is cleared, so
    ''' switching to either shipment type refreshes the maxima.
    ''' </summary>
    Private Sub EIQ散布図バラ出荷Rb_CheckedChanged(sender As Object, e As EventArgs) Handles EIQ散布図バラ出荷Rb.CheckedChanged
        Call EIQ散布図列数行数表示()
    End Sub

    Private Sub EIQ散布図開始Bt_Click(sender As Object, e As EventArgs) Handles EIQ散布図開始Bt.Click
        Call EIQ散布図表示()
    End Sub
    ''' <summary>
    ''' Copies the row and column counts for the selected shipment type from T600 into the two max
    ''' text boxes. Exit Do means only the first record is read, and an empty table leaves the boxes
    ''' unchanged.
    ''' </summary>
    Sub EIQ散布図列数行数表示()
        Dim KADO_CN = New ADODB.Connection
        Dim KADO_RS = New ADODB.Recordset
        Dim strSQL As String

        With KADO_CN
            .Open("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        End With

        strSQL = "Select T600_EIQ表行列数表.* FROM T600_EIQ表行列数表;"

        With KADO_RS
            .Open(strSQL, KADO_CN)
            Do Until .EOF = True
                If EIQ散布図ケース出荷Rb.Checked = True Then
                    EIQ散布図E行MaxTb.Text = .Fields("ケース出荷行数").Value
                    EIQ散布図I列MaxTb.Text = .Fields("ケース出荷列数").Value
                Else
                    EIQ散布図E行MaxTb.Text = .Fields("バラ出荷行数").Value
                    EIQ散布図I列MaxTb.Text = .Fields("バラ出荷列数").Value
                End If
                Exit Do
            Loop
            .Close()
        End With
        KADO_RS = Nothing
        KADO_CN.Close()
        KADO_CN = Nothing
    End Sub
    Sub EIQ散布図ランクData読込()
        Dim MyDgv As DataGridView
        Dim BB As Integer
        Dim BBBB As String

        MyDgv = T410_Eランク集計_ケース出荷Dgv
        MySQL = ""
        BBBB = ""
        For BB = 1 To 5
            If BB = 1 Then
                MyDgv = T410_Eランク集計_ケース出荷Dgv
                BBBB = "T410_Eランク集計_ケース出荷"
            End If
            If BB = 2 Then
                MyDgv = T410_Iランク集計_ケース出荷Dgv
                BBBB = "T410_Iランク集計_ケース出荷"
            End If
            If BB = 3 Then
                MyDgv = T420_Eランク集計_バラ出荷Dgv
                BBBB = "T420_Eランク集計_バラ出荷"
            End If
            If BB = 4 Then
                MyDgv = T420_Iランク集計_バラ出荷Dgv
                BBBB = "T420_Iランク集計_バラ出荷"
            End If
            If BB = 5 Then
                MyDgv = EIQ散布図ランクDataDgv
                BBBB = "T670_EIQ散布図ランクData"
            End If
            MySQL = "Select " & BBBB & ".* FROM " & BBBB & ";"
            ' Each grid is loaded and then formatted before the next table is chosen.
            Call DGV高速表示(MyDgv, MySQL, Tera計算参考K1.MyTable)
            Call Dgv整形(MyDgv)
        Next

    End Sub
    ''' <summary>
    ''' Runs the query held in Tera計算参考K1.MySQL and converts each row's E順位 and I順位 to integers
    ''' through their string form; a non-numeric value throws.
    ''' </summary>
    Sub EIQ散布図ランクData読込2()
        Dim connectionString As String
        Dim cmd As OleDbCommand
        Dim MyCon As OleDbConnection = New OleDb.OleDbConnection
        Dim i0 As Integer
        Dim i1 As Integer
        Dim i2 As Integer

        '---データベースに接続する
        connectionString =
            "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB
        MyCon.ConnectionString = connectionString
        MyCon.Open()
        'SELECT文を実行
        Dim dt As New DataTable
        cmd = New OleDbCommand(Tera計算参考K1.MySQL, MyCon)
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        'データ件数分ループ
        For i0 = 0 To (dt.Rows.Count - 1)
            i1 = dt.Rows(i0)("E順位").ToString()
            i2 = dt.Rows(i0)("I順位").ToString()
        Next
        'Connectionを閉じる
        MyCon.Close()
        'Connectionオブジェクトを解放
        MyCon.Dispose()
    End Sub

    Sub EIQ散布図表示()
        Dim MyBA As Integer = 50
        Dim MyEA As Integer = 20
        Dim MyI列 As Integer = Int32.Parse(EIQ散布図I列MaxTb.Text)
        Dim MyE行 As Integer = Int32.Parse(EIQ散布図E行MaxTb.Text)
        Dim bmp As New Bitmap(MyI列 + (MyBA * 2), MyE行 + (MyEA * 2))
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim i As Integer
        Dim i0 As Integer
        Dim i1 As Integer
        Dim i2 As Integer
        Dim i11 As Integer
        Dim i22 As Integer
        Dim SytX As Integer
        Dim SytY As Integer
        Dim myfont As Font
        Dim MyDgv As DataGridView
        Dim connectionString As String
        Dim cmd As OleDbCommand
        Dim MyCon As OleDbConnection = New OleDb.OleDbConnection
        Dim DATA1(5) As Integer
        Dim DATA2(5) As Integer
        Dim I_name(5) As String
        Dim E_name(5) As String


        E_name(1) = "E_A1"
        E_name(2) = "E_A2"
        E_name(3) = "E_B"
        E_name(4) = "E_C"
        E_name(5) = "E_D"
        I_name(1) = "I_A1"
        I_name(2) = "I_A2"
        I_name(3) = "I_B"
        I_name(4) = "I_C"
        I_name(5) = "I_D"

        MyDgv = EIQ散布図ランクDataDgv

        '基準線の算出

        If EIQ散布図ケース出荷Rb.Checked = True Then
            ' Case shipments read columns 3 and 6 of the first five rows, and piece shipments read
            ' columns 9 and 12. Index 0 is set explicitly only in this branch; the other branch
            ' keeps the array's initial zero.
            DATA1(0) = 0
            DATA2(0) = 0
            For i = 1 To 5
                ' Int truncates the cell value, so a non-numeric cell throws here.
                DATA1(i) = Int(MyDgv(3, i - 1).Value)
                DATA2(i) = Int(MyDgv(6, i - 1).Value)
            Next
        Else
            For i = 1 To 5
                DATA1(i) = Int(MyDgv(9, i - 1).Value)
                DATA2(i) = Int(MyDgv(12, i - 1).Value)
            Next
        End If
        MyDgv = Nothing

        '最外周線作画
        g.DrawRectangle(Pens.Blue, MyBA, MyEA, DATA2(5), DATA1(5))

        '分割線の表示
        Dim myHalf As Integer

        myfont = New System.Drawing.Font("MS UI Gothic", 18)      '表示するフォントの設定
        For i = 1 To 5
            i11 = DATA2(i)
            i22 = DATA2(i)
            i1 = 0
            i2 = MyE行

            g.DrawLine(Pens.Blue, i11 + MyBA, i1 + MyEA, i22 + MyBA, i2 + MyEA)

            '右軸に表示するタイトル表示
            myHalf = DATA2(i - 1) + Int((DATA2(i) - DATA2(i - 1)) / 2) + 3
            ' The label is centred between the previous and the current boundary, plus 3: with
            ' boundaries 0 and 40 it starts at 0 + 20 + 3 = 23, then 20 further right. Its y is i1
            ' - 5, which is -5, at the top edge of the bitmap.
            g.DrawString(I_name(i), myfont, Brushes.Blue, myHalf + 20, i1 - 5)      '右軸に表示するタイトル
        Next

        '分割線の表示
        For i = 1 To 5
            i11 = 0
            i22 = MyI列
            i1 = DATA1(i)
            i2 = DATA1(i)

            g.DrawLine(Pens.Blue, i11 + MyBA, i1 + MyEA, i22 + MyBA, i2 + MyEA)

            '左軸に表示するタイトル表示
            myHalf = DATA1(i - 1) + Int((DATA1(i) - DATA1(i - 1)) / 2) + 3
            ' E labels are drawn at x = -8 and placed vertically on their class by the same
            ' midpoint rule, shifted 5 pixels down.
            g.DrawString(E_name(i), myfont, Brushes.Blue, i11 - 8, myHalf + 5)
        Next

        '---データベースに接続する
        connectionString =
            "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB
        MyCon.ConnectionString = connectionString
        MyCon.Open()
        'SELECT文を実行
        Dim dt As New DataTable
        ' The points come from the detail table of the selected shipment type, not from the rank
        ' grid that supplied the boundaries.
        If EIQ散布図ケース出荷Rb.Checked = True Then
            Tera計算参考K1.MySQL = "Select T610_EIQ表ケース単位出荷.* FROM T610_EIQ表ケース単位出荷;"
        Else
            Tera計算参考K1.MySQL = "Select T620_EIQ表バラ単位出荷.* FROM T620_EIQ表バラ単位出荷;"
        End If

        cmd = New OleDbCommand(Tera計算参考K1.MySQL, MyCon)
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        'データ件数分ループ
        For i0 = 0 To (dt.Rows.Count - 1)
            ' Each record becomes a small red rectangle at (I順位 + MyBA, E順位 + MyEA), so rank 1 on
            ' both axes lands at (51, 21). Ranks beyond the bitmap edge are clipped by GDI+
            ' without error.
            SytY = dt.Rows(i0)("E順位").ToString() + MyEA
            SytX = dt.Rows(i0)("I順位").ToString() + MyBA

            g.DrawRectangle(Pens.Red, SytX, SytY, 1, 1)
        Next
        'Connectionを閉じる
        MyCon.Close()
        'Connectionオブジェクトを解放
        MyCon.Dispose()


        ' The Graphics and the font are released before the bitmap is handed over, and the old
        ' image is disposed only after the PictureBox refers to the new one.
        g.Dispose()
        myfont.Dispose()
        Dim oldImage As Image = 散布図Pb.Image
        散布図Pb.Image = bmp
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' The summaries are rebuilt before the matrix, which then overwrites 作業Dgv and the shared
    ''' Tera計算参考K1 fields with its own table.
    ''' </summary>
    Private Sub EIQマトリクス_開始Bt_Click(sender As Object, e As EventArgs) Handles EIQマトリクス_開始Bt.Click
        Call EIQマトリクス_EI集計表示()
        Call EIQマトリクス表示()
    End Sub
    Sub EIQマトリクス_EI集計表示()
        Dim MyColumn As Integer
        If EIQマトリクス_ケースRb.Checked = True Then
            EIQマトリクス_Eランク集計L.Text = "T410_Eランク集計_ケース出荷"
            Tera計算参考K1.MySQL = "Select T410_Eランク集計_ケース出荷.* FROM T410_Eランク集計_ケース出荷;"
            Tera計算参考K1.MyTable = "T410_Eランク集計_ケース出荷"
            ' 作業Dgv is only a staging grid: DGV高速表示 fills it and the overload below reads it, so
            ' MyDgv points at it for the load and at the target grid for the copy.
            Tera計算参考K1.MyDgv = 作業Dgv
            Call DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = EIQマトリクス_E集計Dgv
            Call EIQマトリクス_EI集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Call Dgv整形(Tera計算参考K1.MyDgv)

            EIQマトリクス_Iランク集計L.Text = "T410_Iランク集計_ケース出荷"
            Tera計算参考K1.MySQL = "Select T410_Iランク集計_ケース出荷.* FROM T410_Iランク集計_ケース出荷;"
            Tera計算参考K1.MyTable = "T410_Iランク集計_ケース出荷"
            Tera計算参考K1.MyDgv = 作業Dgv
            Call DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = EIQマトリクス_I集計Dgv
            Call EIQマトリクス_EI集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Call Dgv整形(Tera計算参考K1.MyDgv)
            ' The panel colour separates case mode (yellow) from piece mode (cyan).
            Panel2.BackColor = Color.LightYellow
        Else
            EIQマトリクス_Eランク集計L.Text = "T420_Eランク集計_バラ出荷"
            Tera計算参考K1.MyDgv = EIQマトリクス_E集計Dgv
            Tera計算参考K1.MySQL = "Select T420_Eランク集計_バラ出荷.* FROM T420_Eランク集計_バラ出荷;"
            Tera計算参考K1.MyTable = "T420_Eランク集計_バラ出荷"
            Tera計算参考K1.MyDgv = 作業Dgv
            Call DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = EIQマトリクス_E集計Dgv
            Call EIQマトリクス_EI集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Call Dgv整形(Tera計算参考K1.MyDgv)

            EIQマトリクス_Iランク集計L.Text = "T420_Iランク集計_バラ出荷"
            Tera計算参考K1.MyDgv = EIQマトリクス_I集計Dgv
            Tera計算参考K1.MySQL = "Select T420_Iランク集計_バラ出荷.* FROM T420_Iランク集計_バラ出荷;"
            Tera計算参考K1.MyTable = "T420_Iランク集計_バラ出荷"
            Tera計算参考K1.MyDgv = 作業Dgv
            Call DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = EIQマトリクス_I集計Dgv
            Call EIQマトリクス_EI集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Call Dgv整形(Tera計算参考K1.MyDgv)
            Panel2.BackColor = Color.LightCyan
        End If

        '色付け
        If EIQマトリクス_E集計_行数Rb.Checked = True Then MyColumn = 3
        If EIQマトリクス_E集計_バラ数Rb.Checked = True Then MyColumn = 4
        If EIQマトリクス_E集計_ケース数Rb.Checked = True Then MyColumn = 5
        If EIQマトリクス_E集計_PL数Rb.Checked = True Then MyColumn = 6
        If EIQマトリクス_E集計_容積Rb.Checked = True Then MyColumn = 7
        If EIQマトリクス_E集計_重量Rb.Checked = True Then MyColumn = 8

        EIQマトリクス_I集計Dgv.Columns(MyColumn).DefaultCellStyle.BackColor = Color.LightPink
        EIQマトリクス_E集計Dgv.Columns(MyColumn).DefaultCellStyle.BackColor = Color.LightCyan

        ' Row 5 is the totals row written by the overload, and it is marked green in the chosen
        ' column.
        EIQマトリクス_I集計Dgv.Rows(5).Cells(MyColumn).Style.BackColor = Color.LightGreen
        EIQマトリクス_E集計Dgv.Rows(5).Cells(MyColumn).Style.BackColor = Color.LightGreen

        ' Rows 0 to 4 are the A1, A2, B, C and D classes and row 5 is their total; column 2
        ' supplies the count for each text box.
        EIQマトリクス表_IA1アイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 0).Value
        EIQマトリクス表_IA2アイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 1).Value
        EIQマトリクス表_IBアイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 2).Value
        EIQマトリクス表_ICアイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 3).Value
        EIQマトリクス表_IDアイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 4).Value
        EIQマトリクス表_I合計アイテム数Tb.Text = EIQマトリクス_I集計Dgv(2, 5).Value

        EIQマトリクス表_EA1発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 0).Value
        EIQマトリクス表_EA2発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 1).Value
        EIQマトリクス表_EB発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 2).Value
        EIQマトリクス表_EC発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 3).Value
        EIQマトリクス表_ED発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 4).Value
        EIQマトリクス表_E合計発送先数Tb.Text = EIQマトリクス_E集計Dgv(2, 5).Value

    End Sub

    ''' <summary>
    ''' Rebuilds myDgv as an unbound copy of 作業Dgv with the same headers and row count, then
    ''' overwrites row 5 with per-column sums for every column from index 2 on. Row 5 must exist, so
    ''' 作業Dgv must report at least six rows or the totals write throws.
    ''' </summary>
    Sub EIQマトリクス_EI集計表示(ByVal MyTable As String, ByVal myDgv As DataGridView)
        Dim MyDbl As Double
        Dim MyI As Integer
        Dim MyE As Integer
        Dim MyColmax As Integer
        Dim MyRowmax As Integer

        MyColmax = 作業Dgv.ColumnCount
        MyRowmax = 作業Dgv.RowCount

        With myDgv
            .Columns.Clear()
            .Rows.Clear()
            For MyE = 0 To MyColmax - 1
                .Columns.Add("", 作業Dgv.Columns(MyE).HeaderText.ToString)
            Next
            For MyI = 0 To MyRowmax - 1
                .Rows.Add()
            Next

            For MyE = 0 To MyColmax - 1
                MyDbl = 0
                For MyI = 0 To MyRowmax - 1
                    myDgv(MyE, MyI).Value = 作業Dgv(MyE, MyI).Value
                    ' Columns 0 and 1 hold labels, so they are copied but not summed; column 1 of
                    ' row 5 gets the total caption instead.
                    If MyE >= 2 Then
                        ' The sum covers every source row, including index 5 before it is
                        ' replaced. With 10, 20, 30, 40 and 50 in rows 0 to 4 and no other values,
                        ' row 5 gets 150.
                        MyDbl += 作業Dgv(MyE, MyI).Value
                    End If
                Next

                If MyE = 1 Then
                    myDgv(1, 5).Value = "   計"
                End If
                If MyE >= 2 Then
                    myDgv(MyE, 5).Value = MyDbl
                End If

            Next
        End With

    End Sub
    ''' <summary>
    ''' Chooses the T550 matrix table from the shipment type and the measure radio button and shows
    ''' that pair as text. It then stages the table in 作業Dgv and lets EIQマトリクス表集計表示 build the
    ''' visible matrix. If no measure is checked, MySQL and MyTable keep whatever the previous step
    ''' left in them.
    ''' </summary>
    Sub EIQマトリクス表示()
        If EIQマトリクス_ケースRb.Checked = True Then
            If EIQマトリクス_E集計_行数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 行数"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷の行数"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷の行数.* FROM T550_EIQm_ケース出荷の行数;"
            End If
            If EIQマトリクス_E集計_バラ数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 バラ換算"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷のバラ換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷のバラ換算.* FROM T550_EIQm_ケース出荷のバラ換算;"
            End If
            If EIQマトリクス_E集計_ケース数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 ケース数"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷のケース数"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷のケース数.* FROM T550_EIQm_ケース出荷のケース数;"
            End If
            If EIQマトリクス_E集計_PL数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 PL換算"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷のPL換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷のPL換算.* FROM T550_EIQm_ケース出荷のPL換算;"
            End If
            If EIQマトリクス_E集計_容積Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 容積換算"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷の容積換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷の容積換算.* FROM T550_EIQm_ケース出荷の容積換算;"
            End If
            If EIQマトリクス_E集計_重量Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "ケース出荷 重量換算"
                Tera計算参考K1.MyTable = "T550_EIQm_ケース出荷の重量換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_ケース出荷の重量換算.* FROM T550_EIQm_ケース出荷の重量換算;"
            End If
        End If

        ' This branch tests the opposite of the case button, so exactly one of the two branches
        ' runs.
        If EIQマトリクス_ケースRb.Checked = False Then
            If EIQマトリクス_E集計_行数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 行数"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷の行数"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷の行数.* FROM T550_EIQm_バラ出荷の行数;"
            End If
            If EIQマトリクス_E集計_バラ数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 バラ数"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷のバラ数"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷のバラ数.* FROM T550_EIQm_バラ出荷のバラ数;"
            End If
            If EIQマトリクス_E集計_ケース数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 ケース換算"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷のケース換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷のケース換算.* FROM T550_EIQm_バラ出荷のケース換算;"
            End If
            If EIQマトリクス_E集計_PL数Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 PL換算"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷のPL換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷のPL換算.* FROM T550_EIQm_バラ出荷のPL換算;"
            End If
            If EIQマトリクス_E集計_容積Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 容積換算"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷の容積換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷の容積換算.* FROM T550_EIQm_バラ出荷の容積換算;"
            End If
            If EIQマトリクス_E集計_重量Rb.Checked = True Then
                EIQマトリクス表_出荷区分Tb.Text = "バラ出荷 重量換算"
                Tera計算参考K1.MyTable = "T550_EIQm_バラ出荷の重量換算"
                Tera計算参考K1.MySQL = "Select T550_EIQm_バラ出荷の重量換算.* FROM T550_EIQm_バラ出荷の重量換算;"
            End If
        End If

        Tera計算参考K1.MyDgv = 作業Dgv
        Call DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
        Tera計算参考K1.MyDgv = EIQマトリクス_EIQM表Dgv
        Call EIQマトリクス表集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
        Call Dgv整形(Tera計算参考K1.MyDgv)
    End Sub
End Class
