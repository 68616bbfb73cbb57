' Fills a 10-column, 9-row EIQ matrix grid for one shipping date from per-date case or bulk
' summary grids. EIQM_Dgv書式 builds the grid whose fixed cell indices EiQM表示 then writes into. The
' class also shows an explanatory picture form and loads an Access table into 作業Dgv through OLE
' DB, optionally cutting it to one date's rows. It drops tables by exact name or by prefix through
' ADOX, and runs SQL text either as a batch in one transaction or one statement at a time. Every
' database call builds its ACE OLE DB connection string from the form's MyDB value.
Imports System.Text
Imports Microsoft.VisualBasic.Logging
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form


    Public Sub EiQM表示(ByVal 表示単位 As String, ByVal 出荷日 As String, ByVal 出荷単位 As String, ByVal dgv As DataGridView)


        ' Source column copied into the block; a 表示単位 not listed leaves EIQ at 0, which is the
        ' source's column 0.
        Dim EIQ As Integer
        If 表示単位 = "出庫回数" Then EIQ = 3
        If 表示単位 = "バラ数" Then EIQ = 4
        If 表示単位 = "ケース換算" Then EIQ = 5
        If 表示単位 = "PL換算" Then EIQ = 6
        If 表示単位 = "容積換算" Then EIQ = 7
        If 表示単位 = "重量換算" Then EIQ = 8


        ' Case-data grids are the default; ケースデータ reassigns the same ones and バラデータ switches to
        ' the bulk-data set.
        Dim EQ As DataGridView = TA20_ケースデータEIQDgv
        Dim IQ As DataGridView = TA20_ケースデータIQDgv
        Dim Q As DataGridView = TA20_ケースデータEQDgv

        ' The last index searched is RowCount - 2, so each source grid's final row is never read.
        Dim EQend As Integer = EQ.RowCount - 2
        Dim IQend As Integer = IQ.RowCount - 2
        Dim Qend As Integer = Q.RowCount - 2

        If 出荷単位 = "全データ" Then

            Stop

        ElseIf 出荷単位 = "ケースデータ" Then

            EQ = TA20_ケースデータEIQDgv
            IQ = TA20_ケースデータIQDgv
            Q = TA20_ケースデータEQDgv

            EQend = EQ.RowCount - 2
            IQend = IQ.RowCount - 2
            Qend = Q.RowCount - 2

        ElseIf 出荷単位 = "バラデータ" Then

            EQ = TA30_バラデータEIQDgv
            IQ = TA30_バラデータIQDgv
            Q = TA30_バラデータEQDgv

            EQend = EQ.RowCount - 2
            IQend = IQ.RowCount - 2
            Qend = Q.RowCount - 2

        End If


        With dgv

            .Item(1, 0).Value = "出荷日"
            .Item(2, 0).Value = 出荷日
            .Item(3, 2).Value = "I_A1"
            .Item(4, 2).Value = "I_A2"
            .Item(5, 2).Value = "I_B"
            .Item(6, 2).Value = "I_C"
            .Item(7, 2).Value = "I_D"
            .Item(8, 2).Value = "出荷無し"
            .Item(8, 0).Value = "  ①  "
            .Item(9, 2).Value = "EQ計"
            .Item(9, 0).Value = "  ②  "

            ' Rows 4-7 of column 0 spell a vertical label, one character per cell.
            .Item(0, 4).Value = "出"
            .Item(0, 5).Value = "荷"
            .Item(0, 6).Value = "先"
            .Item(0, 7).Value = "数"

            .Item(2, 1).Value = "アイテム数"
            .Item(2, 2).Value = "ランク"

            .Item(2, 3).Value = "E_A1"
            .Item(2, 4).Value = "E_A2"
            .Item(2, 5).Value = "E_B"
            .Item(2, 6).Value = "E_C"
            .Item(2, 7).Value = "E_D"
            .Item(2, 8).Value = "IQ計"


            Dim 開始行 As Integer = 0


            ' If no row carries 出荷日, 開始行 stays 0 and the block is read from the grid's first row.
            For i = 0 To EQend
                If EQ.Item(0, i).Value = 出荷日 Then
                    開始行 = i
                    Exit For
                End If
            Next

            For j = 0 To 4
                For i = 0 To 4
                    .Item(i + 3, j + 3).Value = EQ.Item(EIQ, 開始行).Value
                    開始行 += 1
                Next
            Next

            'i=Row   j=col
            Dim 計 As Double = 0
            Dim 総数 As Double = 0
            ' Column sums of the block go to row 8 (IQ計); for example, column 3 gets the sum of
            ' rows 3-7 under I_A1. 総数 accumulates all 25 cells.
            For j = 3 To 7
                計 = 0
                For i = 3 To 7
                    計 += .Item(j, i).Value
                    総数 += .Item(j, i).Value
                Next
                .Item(j, 8).Value = 計
            Next

            .Item(9, 8).Value = 総数

            計 = 0
            総数 = 0

            ' Row sums go to column 9 (EQ計). 総数 is reset and recounted over the same 25 cells, so
            ' the value rewritten at (9, 8) equals the one written above.
            For i = 3 To 7
                計 = 0
                For j = 3 To 7
                    計 += .Item(j, i).Value
                    総数 += .Item(j, i).Value
                Next

                .Item(9, i).Value = 計
            Next

            .Item(9, 8).Value = 総数


            Dim 出荷無しアイテム数 As Double = 0
            ' If no IQ row matches, 開始行 keeps the position left by the block copy above.
            For i = 0 To IQend
                If IQ.Item(0, i).Value = 出荷日 Then
                    開始行 = i
                    Exit For
                End If
            Next

            ' Column 2 of the five rows from the match goes to row 1 under I_A1..I_D, and their
            ' sum builds 出荷無しアイテム数.
            .Item(3, 1).Value = IQ.Item(2, 開始行 + 0).Value
            出荷無しアイテム数 = 出荷無しアイテム数 + IQ.Item(2, 開始行 + 0).Value
            .Item(4, 1).Value = IQ.Item(2, 開始行 + 1).Value
            出荷無しアイテム数 = 出荷無しアイテム数 + IQ.Item(2, 開始行 + 1).Value
            .Item(5, 1).Value = IQ.Item(2, 開始行 + 2).Value
            出荷無しアイテム数 = 出荷無しアイテム数 + IQ.Item(2, 開始行 + 2).Value
            .Item(6, 1).Value = IQ.Item(2, 開始行 + 3).Value
            出荷無しアイテム数 = 出荷無しアイテム数 + IQ.Item(2, 開始行 + 3).Value
            .Item(7, 1).Value = IQ.Item(2, 開始行 + 4).Value
            出荷無しアイテム数 = 出荷無しアイテム数 + IQ.Item(2, 開始行 + 4).Value

            If 出荷単位 = "全データ" Then
                Stop
            End If
            ' For バラデータ the text box value is shown under 出荷無し and added to the total. Adding its
            ' Text to a Double converts the string to a number, so non-numeric text throws here as
            ' it does in CDbl.
            If 出荷単位 = "バラデータ" Then
                .Item(8, 1).Value = CDbl(出荷無しアイテム数Tb.Text)

                .Item(9, 1).Value = 出荷無しアイテム数 + 出荷無しアイテム数Tb.Text
            ElseIf 出荷単位 = "ケースデータ" Then
                ' For ケースデータ, column 8 of row 1 is left as it was and the total covers the five
                ' ranks only.
                .Item(9, 1).Value = 出荷無しアイテム数
            End If


            Dim Q数計 As Integer = 0
            ' Same date lookup on the Q grid; its five column-2 values go down column 1 beside
            ' E_A1..E_D.
            For i = 0 To Qend
                If Q.Item(0, i).Value = 出荷日 Then
                    開始行 = i
                    Exit For
                End If
            Next

            .Item(1, 3).Value = Q.Item(2, 開始行 + 0).Value
            ' Q数計 is Integer, so the running total is rounded to a whole number on each
            ' assignment.
            Q数計 = Q数計 + Q.Item(2, 開始行 + 0).Value
            .Item(1, 4).Value = Q.Item(2, 開始行 + 1).Value
            Q数計 = Q数計 + Q.Item(2, 開始行 + 1).Value
            .Item(1, 5).Value = Q.Item(2, 開始行 + 2).Value
            Q数計 = Q数計 + Q.Item(2, 開始行 + 2).Value
            .Item(1, 6).Value = Q.Item(2, 開始行 + 3).Value
            Q数計 = Q数計 + Q.Item(2, 開始行 + 3).Value
            .Item(1, 7).Value = Q.Item(2, 開始行 + 4).Value
            Q数計 = Q数計 + Q.Item(2, 開始行 + 4).Value


            .Item(1, 8).Value = Q数計

        End With
    End Sub


    ''' <summary>
    ''' Rebuilds Dgv from scratch as a 10-column, 9-row read-only grid with no headers and no
    ''' new-row line, which is the exact shape EiQM表示 addresses by index.
    ''' </summary>
    Private Sub EIQM_Dgv書式(ByVal Dgv As DataGridView)

        Dim col As Integer = 0
        Dim row As Integer

        With Dgv

            .Columns.Clear() '色々あるけど、クリアにした

            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False


            'Columnの追加
            col = 0
            ' The Do...Loop While adds columns 0 through 9, ten in total; column 2 is widest to
            ' fit the rank and item-count labels.
            Do
                .Columns.Add("test1", "")
                If col = 0 Then
                    .Columns(col).Width = 20
                ElseIf col = 2 Then
                    .Columns(col).Width = 80
                ElseIf col = 8 Then
                    .Columns(col).Width = 60
                Else
                    .Columns(col).Width = 50
                End If
                col += 1
            Loop While col <= 9

            row = 0
            ' Adds rows 0 through 8: header rows 0-2, E-rank rows 3-7 and the IQ計 row 8.
            Do
                .Rows.Add()
                .Rows(row).ReadOnly = True    '編集不可
                row += 1
            Loop While row <= 8

            Dim defcellstyle As New DataGridViewCellStyle
            Dim defcellstylef1 As New DataGridViewCellStyle
            Dim defcellstylestr7 As New DataGridViewCellStyle
            Dim defcellstylestr1 As New DataGridViewCellStyle
            Dim defcellstylef7 As New DataGridViewCellStyle

            defcellstyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            defcellstylef1.Alignment = DataGridViewContentAlignment.BottomRight

            defcellstylestr7.Alignment = DataGridViewContentAlignment.BottomRight
            defcellstylestr7.Format = "N1"

            defcellstylestr1.Alignment = DataGridViewContentAlignment.BottomLeft

            defcellstylef7.Format = "N0"

            ' Only defcellstylestr7 is applied, so every column right-aligns and shows numbers
            ' with one decimal (N1), e.g. 1234 as 1,234.0; string labels are not affected by the
            ' format.
            For col = 0 To 9
                .Columns(col).DefaultCellStyle = defcellstylestr7

            Next
        End With
    End Sub


    ''' <summary>
    ''' Shows 説明1From with 図名 as its caption and 図名 &amp; ".jpg" as the picture box background;
    ''' without a path in 図名, the file is looked up relative to the current directory.
    ''' </summary>
    Public Sub 説明図描画(ByVal 図名 As String, ByVal 表示パターン As Integer)
        説明1From.図名Lb.Text = 図名

        With 説明1From.説明図1PBox
            .Image = Nothing
            .BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D       '枠を表示する
            .BackColor = Color.MistyRose
            .Size = New System.Drawing.Size(800, 600)     'PictureBoxのサイズを800x600にする
            .SizeMode = PictureBoxSizeMode.Zoom

            ' The old background is disposed only after the new one is set, so the box never holds
            ' a disposed image. Image.FromFile keeps its file locked until the image is disposed.
            Dim 旧図 As Image = .BackgroundImage
            ' A missing file makes Image.FromFile throw FileNotFoundException before the old image
            ' is touched.
            .BackgroundImage = Image.FromFile(図名 & ".jpg")
            If 旧図 IsNot Nothing Then 旧図.Dispose()

        End With
        説明1From.Show()
    End Sub

    Private Sub 機器イメージBt_Click(sender As Object, e As EventArgs) Handles 機器イメージBt.Click
        Tera計算2_4説明_機器イメージ.Show()
    End Sub

    ''' <summary>
    ''' Loads every row of TableName1 from MyDB into 作業Dgv. With chk = 0 it keeps only rows for the
    ''' form's 出荷日 and removes the first column. It then turns empty cells into "0".
    ''' </summary>
    Private Sub Dgv読込(TableName1 As String, chk As Integer)
        Dim 行 As Integer
        With Me

            Me.作業Pgテーブル名Label.Text = "テーブル名" & TableName1
            DGVClear(作業Dgv)

            Using OLCon As New System.Data.OleDb.OleDbConnection             'OleDbConectionオブジェクトの生成
                Using OLCmd As New System.Data.OleDb.OleDbCommand            'OleDbCommandオブジェクトの生成
                    Using OLAdp As New System.Data.OleDb.OleDbDataAdapter    'DataAdapterオブジェクトの生成
                        Dim DS As New DataSet                                'DataSetオブジェクトの生成

                        Dim DBName As String = MyDB
                        Dim Tbl名 As String = TableName1

                        OLCon.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DBName & ";"
                        Dim SQL文 = "SELECT * from "
                        OLCmd.Connection = OLCon
                        ' The name is bracket-quoted with each ] doubled, so a name containing
                        ' spaces or brackets still forms one identifier.
                        OLCmd.CommandText = SQL文 & "[" & Tbl名.Replace("]", "]]") & "]"
                        OLAdp.SelectCommand = OLCmd
                        ' Fill opens and closes OLCon itself; naming the DataTable after the table
                        ' lets DataMember select it.
                        OLAdp.Fill(DS, Tbl名)
                        作業Dgv.DataSource = DS
                        作業Dgv.DataMember = Tbl名

                    End Using
                End Using
            End Using

            If chk = 0 Then

                行 = 0
                ' Keeps rows whose column 0 equals 出荷日 and removes the others at the same index.
                ' It stops as soon as six rows remain, so rows beyond that point are never
                ' examined.
                Do While 作業Dgv.Rows.Count > 6

                    If 作業Dgv.Item(0, 行).Value = 出荷日 Then
                        行 += 1
                    Else
                        作業Dgv.Rows.RemoveAt(行)
                    End If

                Loop

                作業Dgv.Columns.RemoveAt(0)

            End If

            ' Database NULLs arrive as DBNull, whose ToString is empty, so they are shown as "0";
            ' the last row is skipped by RowCount - 2.
            For j = 0 To 作業Dgv.ColumnCount - 1
                For i = 0 To 作業Dgv.RowCount - 2
                    If String.IsNullOrEmpty(作業Dgv.Item(j, i).Value.ToString) = True Then
                        作業Dgv.Item(j, i).Value = "0"
                    End If

                Next
            Next
        End With
    End Sub
    ''' <summary>
    ''' Unbinds dgv and resets its layout only when it has rows; a grid with no rows is left as it
    ''' is.
    ''' </summary>
    Private Sub DGVClear(ByVal dgv As DataGridView)

        With dgv
            '行がある場合
            If .Rows.Count > 0 Then
                .Columns.Clear()                     '列を削除する
                .DataSource = Nothing                'リンクの解除
                .DefaultCellStyle = Nothing          'データセルの書式
                .RowHeadersDefaultCellStyle = Nothing    '行ヘッダセルの書式
                .RowHeadersVisible = True               '行ヘッダを表示する
                .RowTemplate.Height = 21             '行の高さを初期状態に戻す
                .ColumnHeadersDefaultCellStyle = Nothing     '列ヘッダセルの書式
                .ColumnHeadersVisible = True            '列ヘッダを表示する
                .ColumnHeadersHeight = 23            '列ヘッダの高さを初期状態に戻す
                .TopLeftHeaderCell = Nothing         'タイトルセルを削除する
                .AlternatingRowsDefaultCellStyle = Nothing   '偶数行の書式をクリアする
                'セルの境界線を設定する
                .AdvancedCellBorderStyle.All = DataGridViewAdvancedCellBorderStyle.Single
                'セルの境界線の色を設定する
                .GridColor = SystemColors.ControlDark
                'セルを再描画する
                .Refresh()

            End If

        End With
    End Sub
    ''' <summary>
    ''' 指定したTableをDBから削除する
    ''' Table名は部分指定でも可能　"T*"
    ''' </summary>
    ''' <param name="Table名"></param>
    ''' <remarks></remarks>
    Private Sub DEL_table(ByVal Table名 As String)
        Dim cat As New ADOX.Catalog
        ' Table名 must be at least two characters long. A name whose prefix, once cut at "*", could
        ' begin with "MS" in any case, as Access system tables do, is refused.
        Dim s As String = Table名.Substring(0, 2) 'システムテーブルかどうかの判定目的

        ' Slots 1 to 50 are filled and index 0 stays empty, so a 51st match throws
        ' IndexOutOfRangeException.
        Dim GetTbls(50) As String
        Dim cnt As Integer = 0
        Dim i As Integer = 0
        Dim l As Integer = Table名.Length

        ' Prefix mode needs "*" at position 2 or later. For example, "T1*" gives l = 2 and prefix
        ' "T1", while a leading "*" is kept as part of an exact name.
        Dim 前方一致 As Boolean = InStr(Table名, "*") >= 2
        If 前方一致 Then
            l = InStr(Table名, "*") - 1
            Table名 = Strings.Left(Table名, l)
        End If

        s = Strings.Left(Table名, 2)
        If "MS".StartsWith(s, StringComparison.OrdinalIgnoreCase) Then
            MsgBox("システムテーブルは削除不可")
            Exit Sub
        End If

        cat.let_ActiveConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        ' The Finally block closes the catalog connection on every path, including the Exit Sub
        ' taken when nothing matches.
        Try


        ' Names are gathered first and deleted after the scan, so deleting never shifts the Tables
        ' collection while it is being walked.
        For i = 0 To cat.Tables.Count - 1
            ' Without "*" only the table with exactly that name matches, so "T1" does not match "T10".
            If (前方一致 AndAlso Strings.Left(cat.Tables(i).Name, l) = Table名) OrElse cat.Tables(i).Name = Table名 Then
                cnt = cnt + 1
                GetTbls(cnt) = cat.Tables(i).Name
            End If
        Next

        '対象無しの場合の処理
        If cnt = 0 Then
            Exit Sub
        End If
        '該当処理をすべて実施する
        For i = 1 To cnt
            cat.Tables.Delete(GetTbls(i))
        Next
        Finally
            cat.ActiveConnection.Close()
        End Try
        cat = Nothing

    End Sub


#Region "add-sql文の実行１"
    'プラント・ロケーション・作業パターン・成約データをSQLで追加する

    '=========================================
    Public Sub Sqlcommands_Add(ByVal sqlCommands As List(Of String))

        ' Runs every statement in sqlCommands, in list order, inside one transaction. Either all
        ' take effect, or on the first exception the message is shown and all earlier statements
        ' are rolled back. An empty list commits an empty transaction.
        Dim connection As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = connection
        connection.Open()
        ' cmd must carry the transaction, because OLE DB refuses to execute a command on a
        ' connection with a pending local transaction unless the command is enlisted in it.
        cmd.Transaction = connection.BeginTransaction()

        Try
            Dim i As Long
            Dim max As Long = sqlCommands.Count - 1

            For i = 0 To max
                cmd.CommandText = sqlCommands(i)
                cmd.ExecuteNonQuery()
            Next
            cmd.Transaction.Commit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            cmd.Transaction.Rollback()
        Finally
            connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Executes MySql with ExecuteScalar and discards the result, so it serves statements run for
    ''' their effect; the connection is closed even when execution throws.
    ''' </summary>
    Private Sub SQL実行(ByVal MySql As String)
        Dim Cn As String
        ' This Data Source is |DataDirectory| followed by MyDB, unlike Dgv読込, DEL_table and
        ' Sqlcommands_Add, which pass MyDB alone.
        Cn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|" & MyDB & ""
        Dim OleDBConnection1 As New OleDbConnection(Cn)
        Dim Com As New System.Data.OleDb.OleDbCommand

        Com.CommandText = MySql
        Com.CommandType = CommandType.Text
        Com.Connection = OleDBConnection1

        OleDBConnection1.Open()

        Try
            Dim result As Object = Com.ExecuteScalar()
        Finally
            OleDBConnection1.Close()
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Runs MySql as a query into a local DataTable that is dropped when the method returns. Any
    ''' failure is rethrown as a new Exception with a fixed message and no inner exception, and the
    ''' Finally block still releases the command, adapter and connection.
    ''' </summary>
    Private Sub SQL実行1(ByVal MySql As String)
        Dim table As New DataTable()
        Dim sql = New System.Text.StringBuilder()
        sql.AppendLine(MySql)
        Dim command As New OleDbCommand()
        Dim adapter As New OleDbDataAdapter()

        Dim connection As New OleDbConnection()
        connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|" & MyDB & ""
        connection.Open()

        Try
            command.Connection = connection
            command.CommandText = sql.ToString
            adapter.SelectCommand = command
            adapter.Fill(table)
        Catch ex As Exception
            Throw New Exception("例外が発生しました。")
        Finally
            command.Dispose()
            adapter.Dispose()
            connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Closes this form.
    ''' </summary>
    Private Sub メニュー画面へBt_Click(sender As Object, e As EventArgs) Handles メニュー画面へBt.Click
        Me.Close()

    End Sub

End Class
