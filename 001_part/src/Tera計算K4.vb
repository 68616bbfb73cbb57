' Loads licence and storage settings into shared module variables, either from a string array in
' the registry or from a worksheet, and turns coded letters back into a folder path and two date
' strings. The rest works on the Access database named by MyDB through the ACE OLE DB provider:
' filling and formatting DataGridViews, running one statement or a list of statements in one
' transaction, and finding or dropping views and tables by exact name or by a prefix ending in
' "*". The SQL and drop methods open their own connection and close it in a Finally block, so MyDB
' must be set before any of them runs. The registry reader calls the decoder itself once the
' variables are filled.
Imports ADODB
Imports ADOX
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports System.Windows.Forms


Module Tera計算K4


    ''' <summary>
    ''' When the key is missing, nothing changes. Otherwise the value is mapped by position onto the
    ''' shared variables, and decoding runs only after the key has been closed.
    ''' </summary>
    Public Sub レジストリ読込()

        Dim reg As Microsoft.Win32.RegistryKey

        'レジストリキーを開く
        reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(
        "Software\mellador\sub")

        If reg IsNot Nothing Then
            '値を読み取る
            Dim Arrflg = reg.GetValue("StringArray")
            ' DirectCast throws InvalidCastException if the value is not a String array. Reading
            ' up to Astr(7) needs at least eight elements.
            Dim Astr As String() = DirectCast(Arrflg, String())


            使用条件了承Chk = Astr(0)
            Dat保存Path = Astr(1)
            登録者名 = Astr(2)
            試用版有効期限 = Astr(3)
            有料版有効期限 = Astr(4)
            問合番号 = Astr(5)
            暗証番号 = Astr(6)
            暗証番号Chk = Astr(7)


            'キーを閉じる
            reg.Close()

            レジストリ解読()

        End If


    End Sub

    ''' <summary>
    ''' Each code is swapped for fixed text by a chain of Ifs. A value that matches no code is kept
    ''' as read. Because no replacement text is itself a code, at most one If in each chain takes
    ''' effect.
    ''' </summary>
    Public Sub レジストリ解読()

        If Dat保存Path = "S" Then
            Dat保存Path = "C:\Tera計算Data"
        End If
        If Dat保存Path = "P" Then
            Dat保存Path = "D:\Tera計算Data"
        End If
        If Dat保存Path = "G" Then
            Dat保存Path = "E:\Tera計算Data"
        End If
        If Dat保存Path = "K" Then
            Dat保存Path = "F:\Tera計算Data"
        End If

        登録者名 = "2586472"

        '試用版有効期限の解読---↓
        Dim 年 As String
        Dim 月 As String
        Dim 日 As String

        年 = Mid(試用版有効期限, 1, 4)
        If 年 = "P" Then 年 = "2023"
        If 年 = "S" Then 年 = "2024"
        If 年 = "W" Then 年 = "2025"
        If 年 = "Z" Then 年 = "2026"
        If 年 = "V" Then 年 = "2027"
        If 年 = "U" Then 年 = "2028"
        If 年 = "Q" Then 年 = "2029"
        If 年 = "R" Then 年 = "2030"
        月 = Mid(試用版有効期限, 6, 2)
        ' Month and day use different letter orders. For example, "e" gives "07" as a month but
        ' "01" as a day, and "k" gives "10" as a month but "04" as a day.
        If 月 = "d" Then 月 = "01"
        If 月 = "a" Then 月 = "02"
        If 月 = "b" Then 月 = "03"
        If 月 = "c" Then 月 = "04"
        If 月 = "g" Then 月 = "05"
        If 月 = "h" Then 月 = "06"
        If 月 = "e" Then 月 = "07"
        If 月 = "f" Then 月 = "08"
        If 月 = "j" Then 月 = "09"
        If 月 = "k" Then 月 = "10"
        If 月 = "i" Then 月 = "11"
        If 月 = "n" Then 月 = "12"
        日 = Mid(試用版有効期限, 8, 2)
        If 日 = "e" Then 日 = "01"
        If 日 = "f" Then 日 = "02"
        If 日 = "j" Then 日 = "03"
        If 日 = "k" Then 日 = "04"
        If 日 = "i" Then 日 = "05"
        If 日 = "n" Then 日 = "06"
        If 日 = "b" Then 日 = "07"
        If 日 = "c" Then 日 = "08"
        If 日 = "g" Then 日 = "09"
        If 日 = "h" Then 日 = "10"
        If 日 = "d" Then 日 = "11"
        If 日 = "a" Then 日 = "12"
        試用版有効期限 = "20" & 年 & "/" & 月 & "/" & 日


        '有料版効期限の解読---↓
        Dim 有料年 As String
        Dim 有料月 As String
        Dim 有料日 As String

        有料年 = Mid(有料版有効期限, 1, 4)
        If 有料年 = "P" Then 有料年 = "2023"
        If 有料年 = "S" Then 有料年 = "2024"
        If 有料年 = "W" Then 有料年 = "2025"
        If 有料年 = "Z" Then 有料年 = "2026"
        If 有料年 = "V" Then 有料年 = "2027"
        If 有料年 = "U" Then 有料年 = "2028"
        If 有料年 = "Q" Then 有料年 = "2029"
        If 有料年 = "R" Then 有料年 = "2030"
        有料月 = Mid(有料版有効期限, 6, 2)
        If 有料月 = "d" Then 有料月 = "01"
        If 有料月 = "a" Then 有料月 = "02"
        If 有料月 = "b" Then 有料月 = "03"
        If 有料月 = "c" Then 有料月 = "04"
        If 有料月 = "g" Then 有料月 = "05"
        If 有料月 = "h" Then 有料月 = "06"
        If 有料月 = "e" Then 有料月 = "07"
        If 有料月 = "f" Then 有料月 = "08"
        If 有料月 = "j" Then 有料月 = "09"
        If 有料月 = "k" Then 有料月 = "10"
        If 有料月 = "i" Then 有料月 = "11"
        If 有料月 = "n" Then 有料月 = "12"
        有料日 = Mid(有料版有効期限, 8, 2)
        If 有料日 = "e" Then 有料日 = "01"
        If 有料日 = "f" Then 有料日 = "02"
        If 有料日 = "j" Then 有料日 = "03"
        If 有料日 = "k" Then 有料日 = "04"
        If 有料日 = "i" Then 有料日 = "05"
        If 有料日 = "n" Then 有料日 = "06"
        If 有料日 = "b" Then 有料日 = "07"
        If 有料日 = "c" Then 有料日 = "08"
        If 有料日 = "g" Then 有料日 = "09"
        If 有料日 = "h" Then 有料日 = "10"
        If 有料日 = "d" Then 有料日 = "11"
        If 有料日 = "a" Then 有料日 = "12"
        有料版有効期限 = "20" & 有料年 & "/" & 有料月 & "/" & 有料日


    End Sub

    ''' <summary>
    ''' Reads the settings from column B of sheet "設定1" in MyData.xlsx under MyPath. Rows 1–3 and
    ''' 5–8 are read, and row 4 is skipped, so the trial expiry keeps its current value. No decoding
    ''' step runs on these values.
    ''' </summary>
    Public Sub MyData_設定1読込()

        'オブジェクトの作成
        Dim objApp As Excel.Application = New Excel.Application()
        Dim objBook As Excel.Workbook
        Dim objSheet As Excel.Worksheet

        'エクセルファイルを開く 
        objApp.Workbooks.Open(MyPath & "\MyData.xlsx")

        ' Workbooks(1) is the file just opened, because the new Excel instance holds no other
        ' workbook.
        objBook = objApp.Workbooks(1)

        'シートの選択
        objSheet = objBook.Worksheets("設定1")


        使用条件了承Chk = objSheet.Cells(1, 2).Value
        Dat保存Path = objSheet.Cells(2, 2).Value
        登録者名 = objSheet.Cells(3, 2).Value
        有料版有効期限 = objSheet.Cells(5, 2).Value
        問合番号 = objSheet.Cells(6, 2).Value
        暗証番号 = objSheet.Cells(7, 2).Value
        暗証番号Chk = objSheet.Cells(8, 2).Value


        ' Excel is quit first, then the workbook and application COM references are released.
        objApp.Quit()
        System.Runtime.InteropServices.Marshal.ReleaseComObject(objBook)
        System.Runtime.InteropServices.Marshal.ReleaseComObject(objApp)


    End Sub

    ''' <summary>
    ''' Only MySQL1 is executed. MyTable1 is not read. Fill opens and closes the connection by
    ''' itself.
    ''' </summary>
    Public Sub Dgv表示(MyTable1 As String, MySQL1 As String, dgv As DataGridView)


        'データベースへの接続を定義する
        Dim myConnection1 As OleDbConnection _
        = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                              "Data Source=" & MyDB & ";")

        'データベースへのコマンドを定義する
        Dim myCommand1 As OleDbCommand = myConnection1.CreateCommand()

        'SQL文を実行するオブジェクトを定義する
        Dim myAdapter1 As New OleDbDataAdapter(myCommand1)

        'データを格納するオブジェクトを定義する
        Dim myDataTable1 As New DataTable

        'SQL文を作成してコマンドに格納する
        myCommand1.CommandText = MySQL1

        'SQL文を実行する
        myAdapter1.Fill(myDataTable1)


        'dgvへデータを設定する
        'Mono は AllCells のまま結び直すと、セルの無い列の幅を測って例外を出す (Windows は出さない)。下で設定し直す
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        dgv.DataSource = myDataTable1

        '----------dgv設定-----From-----------

        With dgv
            'Visualプロパティを確認する
            .RowHeadersVisible = False

            'セル幅自動調整する(Cell単位全体)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            '列のセンタリングする
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '1行目の固定する
            .Rows(0).Frozen = True

            '列のX番目から列のX番目の範囲
            For j = 1 To .ColumnCount - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next j

        End With

        '----------dgv設定-----To------------


    End Sub
    ''' <summary>
    ''' Formats a grid that is already bound, without loading data. Apart from the number format, it
    ''' uses the same settings as Dgv表示.
    ''' </summary>
    Public Sub Dgv書式(dgv As DataGridView)

        '----------dgv設定-----From-----------

        With dgv
            'Visualプロパティを確認する
            .RowHeadersVisible = False

            '空行の削除
            .AllowUserToAddRows = False

            'セル幅自動調整する(Cell単位)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            '空行を許可する
            .AllowUserToAddRows = True

            '列のセンタリングする
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '1行目の固定する
            .Rows(0).Frozen = True

            '列のX番目から列のX番目の範囲
            For j = 1 To .ColumnCount - 1
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next j

            '1000毎に","を入れる
            .DefaultCellStyle.Format = "#,0"


        End With

    End Sub

    Public Sub フロー棚計算(MyTable1 As String, MySQL1 As String, dgv As DataGridView)


    End Sub


    ''' <summary>
    ''' Runs the statements in list order on one connection inside one transaction. The first
    ''' failure shows its message and rolls back everything executed so far, and the remaining
    ''' statements are skipped. An empty list commits an empty transaction.
    ''' </summary>
    Public Sub Sqlcommands_Add(sqlCommands As List(Of String))

        'データベースへの接続を定義する
        Dim myConnection1 As OleDbConnection _
            = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";")

        'データベースへの接続 OleDbCommandオブジェクトの作成 
        Dim myCommand1 As OleDbCommand = New OleDbCommand()
        myCommand1.Connection = myConnection1

        ' The connection must be open before BeginTransaction. The transaction must also be
        ' assigned to the command, or ExecuteNonQuery refuses to run while it is pending.
        myConnection1.Open()
        ' トランザクションの開始


        myCommand1.Transaction = myConnection1.BeginTransaction()

        Try
            Dim I As Int64
            For I = 0 To sqlCommands.Count - 1
                myCommand1.CommandText = sqlCommands(I)
                myCommand1.ExecuteNonQuery()
            Next
            ' コミット
            myCommand1.Transaction.Commit()
        Catch ex As Exception
            ' The error is shown to the user but not rethrown, so the caller cannot tell whether
            ' the list committed.
            MessageBox.Show(ex.Message)
            ' ロールバック
            myCommand1.Transaction.Rollback()
        Finally
            myConnection1.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Runs a single statement through ExecuteScalar. The result is kept only in a local variable,
    ''' so this serves statements run for their effect. Exceptions still reach the caller after
    ''' Finally closes the connection.
    ''' </summary>
    Public Sub SQL実行(MySql As String)

        'データベースへの接続を定義する
        Dim myConnection1 As OleDbConnection _
        = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                              "Data Source=" & MyDB & ";")

        'データベースへの接続 OleDbCommandオブジェクトの作成
        Dim myCommand As OleDbCommand = New OleDbCommand()

        'コマンドの設定 
        myCommand.CommandText = MySql
        myCommand.CommandType = CommandType.Text
        myCommand.Connection = myConnection1

        'データベースへの接続を開く 
        myConnection1.Open()

        '実行結果は先頭行に取得できた先頭列の値を返す 
        Try
        Dim kekka As Object
        kekka = myCommand.ExecuteScalar()

        'データベース接続を閉じる 
        Finally
        myConnection1.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Fills a local DataTable from the statement. Any error is replaced by a generic exception
    ''' after the command and adapter are disposed and the connection is closed.
    ''' </summary>
    Public Sub SQL実行1(MySql As String)


        Dim dataTable As DataTable = New DataTable()
        '#データベースへの接続と、テーブルからのデータの取得#
        ' SELECT文の結果を受け取るDataTable

        Dim sql1 = New System.Text.StringBuilder()
        sql1.AppendLine(MySql)

        ' SELECT文の設定
        Dim command As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
        Dim adapter As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Dim connection As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()

        ' 接続文字列
        connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";"


        ' 接続オープン
        connection.Open()
        Try
            command.Connection = connection
            command.CommandText = sql1.ToString()
            adapter.SelectCommand = command

            ' SELECT実行
            adapter.Fill(dataTable)
        Catch ex As Exception
            ' 例外処理
            Throw New Exception("例外が発生しました。")
        Finally
            '処理が終わったら resource を開放
            command.Dispose()
            adapter.Dispose()
            connection.Close()

        End Try


    End Sub

    ''' <summary>
    ''' Uses the same transaction pattern as Sqlcommands_Add, except that the statement list is
    ''' built inside the method.
    ''' </summary>
    Public Sub UPDATE_INSERT_DELETEでデータベースを操作()

        Dim sqlCommands As List(Of String) = New List(Of String)()

        ' sqlCommandsにSQL文を追加する
        sqlCommands.Add("｛ここへ１文目のSQLを入力する｝")
        sqlCommands.Add("｛ここへ２文目のSQLを入力する｝")
        sqlCommands.Add("｛ここへ３文目のSQLを入力する｝")
        ' Add()メソッドで追加する数は任意 

        'データベースへの接続を定義する
        Dim connnection As OleDbConnection _
            = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";")
        'データベースへの接続 OleDbCommandオブジェクトの作成 
        Dim myCommand As OleDbCommand = New OleDbCommand()
        myCommand.Connection = connnection

        connnection.Open()
        ' トランザクションの開始

        myCommand.Transaction = connnection.BeginTransaction()

        Try
            Dim I As Int64
            For I = 0 To sqlCommands.Count - 1
                myCommand.CommandText = sqlCommands(I)
                myCommand.ExecuteNonQuery()
            Next

            ' コミット
            myCommand.Transaction.Commit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' ロールバック
            myCommand.Transaction.Rollback()

        Finally
            connnection.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Matching view names are gathered first and dropped afterwards, so the Views collection is
    ''' not changed while it is being enumerated. Names are stored from index 1 up, which leaves
    ''' room for 50 names.
    ''' </summary>
    Public Sub DEL_Query(Query名 As String)

        Dim i As Integer
        Dim intQuerycnt As Integer
        Dim strQueryArr(50) As String
        Dim j As Integer
        Dim len As Integer

        'ADOの参照が必要
        'データベースへの接続を定義する

        'データベースへの接続
        Dim cn As New ADODB.Connection
        cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";"
        cn.Open()
        Try

        'ADOXのCatalogオブジェクトの作成
        Dim cat As New ADOX.Catalog
        cat.ActiveConnection = cn

        Dim objCat As ADOX.Catalog
        objCat = cat
        intQuerycnt = 0
        j = 0
        len = Query名.Length

        ' A "*" at position 2 or later cuts the name into a prefix. A leading "*" is kept and
        ' matched literally. Without "*", only the view with exactly that name matches.
        Dim 前方一致 As Boolean = InStr(Query名, "*") >= 2
        If 前方一致 Then
            ' For example, "Q_*" gives InStr 3, so len becomes 2 and the prefix "Q_" matches "Q_1"
            ' and "Q_abc". "*Q" gives InStr 1, so it is compared as the literal name "*Q".
            len = InStr(Query名, "*") - 1
            Query名 = Left(Query名, len)
        End If

        'ビューを取得
        Dim t As ADOX.View
        For Each t In objCat.Views
            If (前方一致 AndAlso Left(t.Name, len) = Query名) OrElse t.Name = Query名 Then
                intQuerycnt = intQuerycnt + 1
                strQueryArr(intQuerycnt) = t.Name
            End If
        Next t

        '削除
        For j = 1 To intQuerycnt
            cn.Execute("DROP VIEW " & strQueryArr(j))
        Next

        objCat = Nothing
        Finally
        ' The connection closes even when a DROP VIEW fails. The exception still propagates.
        cn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Names starting with "MS" or "ms" are refused before the database is opened.
    ''' </summary>
    Public Sub DEL_table(Table名 As String)

        Dim cat As New ADOX.Catalog
        Dim F As String
        ' The block applies only to the "MS" and "ms" prefixes, not to mixed case.
        F = Left(Table名, 2)
        If F = "MS" Or F = "ms" Then
            MsgBox("システムテーブルは削除不可")
            Exit Sub
        End If

        Dim i As Integer
        Dim intTablecnt As Integer
        Dim strTableArr(50) As String
        Dim j As Integer
        Dim len As Integer

        intTablecnt = 0
        j = 0
        len = Table名.Length

        ' The prefix rules are the same as in DEL_Query. A name without "*" matches only the
        ' table with exactly that name.
        Dim 前方一致 As Boolean = InStr(Table名, "*") >= 2
        If 前方一致 Then
            len = InStr(Table名, "*") - 1
            Table名 = Left(Table名, len)
        End If

        ' Passing a connection string makes ADOX open its own connection. The Finally block casts
        ' it back to ADODB.Connection so it can be closed.
        cat.let_ActiveConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";")

        Try
        'テーブルを取得
        For j = 0 To cat.Tables.Count - 1
            ' Unlike Table有無, no Type filter is applied here, so every catalog entry whose name
            ' matches is collected.
            If (前方一致 AndAlso Left(cat.Tables(j).Name, len) = Table名) OrElse cat.Tables(j).Name = Table名 Then
                intTablecnt = intTablecnt + 1
                strTableArr(intTablecnt) = cat.Tables(j).Name
            End If
        Next

        'テーブルの数が0の時終了
        If intTablecnt = 0 Then
            ' Exit Sub inside Try still runs the Finally block, so the connection is closed on
            ' this path too.
            Exit Sub
        End If

        '削除
        For j = 1 To intTablecnt
            cat.Tables.Delete(strTableArr(j))
        Next

        Finally
        CType(cat.ActiveConnection, ADODB.Connection).Close()
        End Try
        cat = Nothing

    End Sub


    ''' <summary>
    ''' Has no As clause, so it returns an Object holding a Boolean. Only entries of Type "TABLE"
    ''' count, so views and system tables never match.
    ''' </summary>
    Public Function Table有無(TableName As String)

        'シート（テーブル）の有無

        Dim cat As New ADOX.Catalog
        cat.let_ActiveConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";")

        Table有無 = False
        For Each t In cat.Tables
            If t.Type = "TABLE" Then
                If t.Name = TableName Then
                    Table有無 = True
                    Exit For
                End If
            End If
        Next
        cat = Nothing

    End Function
    ''' <summary>
    ''' The return variable starts as False. "Not Tableグループ有無" therefore yields True, while
    ''' "Tableグループ有無 = Tableグループ有無" leaves False. The result is False when a match is found, and
    ''' True for "MS" or "ms" names or when nothing matches.
    ''' </summary>
    Public Function Tableグループ有無(Table名 As String) As Boolean

        Dim F As String
        ' Substring(0, 2) throws for names shorter than two characters.
        F = Table名.Substring(0, 2)
        If F = "MS" Or F = "ms" Then
            Tableグループ有無 = Not Tableグループ有無
            Exit Function
        End If

        Dim cat As New ADOX.Catalog
        cat.let_ActiveConnection("Provider=Microsoft.ACE.OLEDB.12.0;" &
                                  "Data Source=" & MyDB & ";")

        Dim i As Integer
        Dim len1 As Integer

        i = 0
        len1 = Table名.Length
        If Table名.Contains("*") = True Then
            ' A leading "*" (InStr 1) leaves the name and len1 unchanged, so the full text, "*"
            ' included, is compared as a prefix.
            If InStr(Table名, "*") >= 2 Then
                len1 = InStr(Table名, "*") - 1
                Table名 = Left(Table名, len1)
            End If
            For i = 0 To cat.Tables.Count - 1
                ' For example, "Q_*" becomes the prefix "Q_", and any table starting with "Q_"
                ' ends the search with False.
                If Left(cat.Tables(i).Name, len1) = Table名 Then
                    Tableグループ有無 = Tableグループ有無
                    Exit Function
                End If
            Next
        End If

        If Table名.Contains("*") = False Then
            For i = 0 To cat.Tables.Count - 1
                If Table名 = cat.Tables(i).Name Then
                    Tableグループ有無 = Tableグループ有無
                    Exit Function
                End If
            Next
        End If

        ' Reached only when nothing matched in either branch.
        Tableグループ有無 = Not Tableグループ有無

    End Function




End Module
