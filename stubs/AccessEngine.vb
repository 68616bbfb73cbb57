' 代替部品: Access データベースエンジン (ACE OLE DB 12.0) の代わり。
' .accdb はここでは SQLite のファイル (Mono.Data.Sqlite)。コードが送る Access の SQL を SQLite の方言に訳して実行する。
' Extended Properties に Excel とある接続は、ブックの各シートを EPPlus で読み、メモリー上の表「シート名$」にする。
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite
Imports OfficeOpenXml

Namespace Stubs

    Public NotInheritable Class AccessEngine
        Private Sub New()
        End Sub

        Private Shared 関数登録済み As Boolean

        ''' <summary>接続文字列を「キー(小文字)→値」に分ける (値は引用符を外す)</summary>
        Public Shared Function 接続文字列解析(ByVal 接続文字列 As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            Dim s As String = If(接続文字列, "")
            Dim i As Integer = 0
            While i < s.Length
                Dim eq As Integer = s.IndexOf("="c, i)
                If eq < 0 Then Exit While
                Dim キー As String = s.Substring(i, eq - i).Trim().ToLowerInvariant()
                Dim j As Integer = eq + 1
                While j < s.Length AndAlso s(j) = " "c
                    j += 1
                End While
                Dim 値 As String
                If j < s.Length AndAlso (s(j) = """"c OrElse s(j) = "'"c) Then
                    Dim q As Char = s(j)
                    Dim k As Integer = s.IndexOf(q, j + 1)
                    If k < 0 Then k = s.Length
                    値 = s.Substring(j + 1, k - j - 1)
                    i = s.IndexOf(";"c, Math.Min(k + 1, s.Length))
                    If i < 0 Then i = s.Length Else i += 1
                Else
                    Dim k As Integer = s.IndexOf(";"c, j)
                    If k < 0 Then k = s.Length
                    値 = s.Substring(j, k - j).Trim()
                    i = k + 1
                End If
                If キー.StartsWith(";") Then キー = キー.TrimStart(";"c).Trim()
                If キー <> "" Then d(キー) = 値
            End While
            Return d
        End Function

        ''' <summary>接続文字列の Data Source のファイル名 (Windows のパスはここでは一つのファイル名)</summary>
        Public Shared Function ファイル名(ByVal 接続文字列 As String) As String
            Dim d = 接続文字列解析(接続文字列)
            Dim f As String = ""
            If d.ContainsKey("data source") Then f = d("data source")
            Return f.Replace("|DataDirectory|", "")
        End Function

        Private Shared Function 開く(ByVal ファイル As String, ByVal 無ければ作る As Boolean) As SqliteConnection
            関数登録()
            Dim 場所 As String = Path.Combine(Environment.CurrentDirectory, ファイル)
            If Not 無ければ作る AndAlso Not File.Exists(場所) Then
                ' A missing file raises FileNotFoundException here, while the ACE provider reports
                ' it as an OleDbException.
                Throw New FileNotFoundException("ファイル '" & ファイル & "' が見つかりません。", ファイル)
            End If
            Dim conn As New SqliteConnection("Data Source=" & 場所 & ";Version=3")
            conn.Open()
            Return conn
        End Function

        ''' <summary>接続文字列の Data Source のファイルを開く (Excel のブックはメモリー上のデータベースに読み込む)</summary>
        Public Shared Function 接続を開く(ByVal 接続文字列 As String, Optional ByVal 無ければ作る As Boolean = False) As Object
            Dim d = 接続文字列解析(接続文字列)
            ' Only Data Source and Extended Properties are read; Provider, Mode or a database
            ' password in the string have no effect here.
            Dim ファイル As String = ファイル名(接続文字列)
            If d.ContainsKey("extended properties") AndAlso d("extended properties").IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                関数登録()
                ' The sheets exist only in this in-memory database, so statements that change a
                ' sheet$ table never reach the workbook, unlike the ACE provider, which writes to
                ' the file.
                Dim conn As New SqliteConnection("Data Source=:memory:;Version=3")
                conn.Open()
                Dim 列名あり As Boolean = d("extended properties").IndexOf("HDR=NO", StringComparison.OrdinalIgnoreCase) < 0
                ' A workbook that does not exist raises no error here, because EPPlus then opens a
                ' new empty package and the connection simply has no sheet tables; the ACE
                ' provider fails instead.
                Using p As New ExcelPackage(New FileInfo(Path.Combine(Environment.CurrentDirectory, ファイル)))
                    For Each ws As ExcelWorksheet In p.Workbook.Worksheets
                        シートを表に(conn, ws, ws.Name & "$", 列名あり)
                    Next
                End Using
                Return conn
            End If
            Return 開く(ファイル, 無ければ作る)
        End Function

        ''' <summary>開始 (BeginTransaction)</summary>
        Public Shared Function 処理開始(ByVal 接続 As Object) As Object
            Return CType(接続, SqliteConnection).BeginTransaction()
        End Function

        Public Shared Sub 処理確定(ByVal 処理 As Object)
            CType(処理, SqliteTransaction).Commit()
        End Sub

        Public Shared Sub 処理取消(ByVal 処理 As Object)
            CType(処理, SqliteTransaction).Rollback()
        End Sub

        Public Shared Sub 閉じる(ByVal 接続 As Object)
            If 接続 IsNot Nothing Then CType(接続, SqliteConnection).Dispose()
        End Sub

        ''' <summary>更新系の SQL を実行する (戻り値: 影響行数)</summary>
        Public Shared Function 実行(ByVal 接続 As Object, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal 処理 As Object) As Integer
            Dim conn = CType(接続, SqliteConnection), tx = CType(処理, SqliteTransaction)
            Dim 訳 = 翻訳(conn, sql, 引数, tx)
            Dim n As Integer = 0
            If 訳.本文 <> "" Then
                Using cmd = 命令(conn, 訳.本文, 引数, tx)
                    n = cmd.ExecuteNonQuery()
                End Using
            End If
            For Each s In 訳.後処理
                Using cmd = 命令(conn, s, Nothing, tx)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            If 訳.作成表 <> "" Then 重複列を除く(conn, 訳.作成表, tx)
            Return n
        End Function

        ''' <summary>SELECT の結果を DataTable に読み込む (列と行を足せる普通の DataTable)</summary>
        Public Shared Sub 表に読込(ByVal 接続 As Object, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal dt As DataTable, ByVal 処理 As Object)
            Dim conn = CType(接続, SqliteConnection), tx = CType(処理, SqliteTransaction)
            Dim 訳 = 翻訳(conn, sql, 引数, tx)
            If 訳.後処理.Count > 0 OrElse 訳.作成表 <> "" OrElse Not 訳.本文.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                実行(conn, sql, 引数, tx)
                Return
            End If
            Dim 名前 As New List(Of String)
            Dim 行 As New List(Of Object())
            Using cmd = 命令(conn, 訳.本文, 引数, tx)
                Using r = cmd.ExecuteReader()
                    For c As Integer = 0 To r.FieldCount - 1
                        Dim n As String = r.GetName(c)
                        Dim 候補 As String = n
                        Dim k As Integer = 1
                        While 名前.Contains(候補)
                            候補 = n & k
                            k += 1
                        End While
                        名前.Add(候補)
                    Next
                    While r.Read()
                        Dim v(r.FieldCount - 1) As Object
                        For c As Integer = 0 To r.FieldCount - 1
                            v(c) = r.GetValue(c)
                            ' 宣言型 REAL の列は Single で返るので、SQLite の持つ倍精度の値を読み直す
                            If TypeOf v(c) Is Single Then v(c) = r.GetDouble(c)
                        Next
                        行.Add(v)
                    End While
                End Using
            End Using
            Dim 位置(名前.Count - 1) As Integer
            For c As Integer = 0 To 名前.Count - 1
                If Not dt.Columns.Contains(名前(c)) Then
                    dt.Columns.Add(名前(c), 列の型(行, c))
                End If
                位置(c) = dt.Columns.IndexOf(名前(c))
            Next
            dt.BeginLoadData()
            For Each v In 行
                Dim dr = dt.NewRow()
                For c As Integer = 0 To 名前.Count - 1
                    If v(c) Is Nothing OrElse TypeOf v(c) Is DBNull Then
                        dr(位置(c)) = DBNull.Value
                    Else
                        dr(位置(c)) = v(c)
                    End If
                Next
                dt.Rows.Add(dr)
            Next
            dt.EndLoadData()
            dt.AcceptChanges()
        End Sub

        ''' <summary>値から DataTable の列の型を決める (整数だけなら Long、数だけなら Double、他は文字列)</summary>
        Private Shared Function 列の型(ByVal 行 As List(Of Object()), ByVal c As Integer) As Type
            Dim 整数 As Boolean = True, 数 As Boolean = True, 有り As Boolean = False
            For Each v In 行
                Dim x = v(c)
                If x Is Nothing OrElse TypeOf x Is DBNull Then Continue For
                有り = True
                If TypeOf x Is Long OrElse TypeOf x Is Integer OrElse TypeOf x Is Short OrElse TypeOf x Is Byte Then
                ElseIf TypeOf x Is Double OrElse TypeOf x Is Single OrElse TypeOf x Is Decimal Then
                    整数 = False
                Else
                    整数 = False : 数 = False
                End If
            Next
            ' A column with no values at all gets String here, whatever type the field was
            ' declared with.
            If Not 有り Then Return GetType(String)
            ' The type follows the values read, not the declared field type, so whole numbers come
            ' back as Long, while the OLE DB provider fills an Access Long Integer field as Int32.
            If 整数 Then Return GetType(Long)
            If 数 Then Return GetType(Double)
            Dim 型 As Type = Nothing
            For Each v In 行
                Dim x = v(c)
                If x Is Nothing OrElse TypeOf x Is DBNull Then Continue For
                If 型 Is Nothing Then
                    型 = x.GetType()
                ElseIf 型 IsNot x.GetType() Then
                    Return GetType(Object)
                End If
            Next
            Return 型
        End Function

        Private Shared Function 命令(ByVal conn As SqliteConnection, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal tx As SqliteTransaction) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, conn)
            If tx IsNot Nothing Then cmd.Transaction = tx
            If 引数 IsNot Nothing Then
                For i As Integer = 0 To 引数.Count - 1
                    If sql.Contains("@p" & (i + 1)) Then
                        Dim v = 引数(i)
                        If v Is Nothing Then v = DBNull.Value
                        cmd.Parameters.Add(New SqliteParameter("@p" & (i + 1), v))
                    End If
                Next
            End If
            Return cmd
        End Function

        Public Shared Function テーブル一覧(ByVal 接続文字列 As String) As List(Of String)
            Return 名前一覧(接続文字列, "table")
        End Function

        Public Shared Function ビュー一覧(ByVal 接続文字列 As String) As List(Of String)
            Return 名前一覧(接続文字列, "view")
        End Function

        Private Shared Function 名前一覧(ByVal 接続文字列 As String, ByVal 種類 As String) As List(Of String)
            Dim l As New List(Of String)
            Using conn = CType(接続を開く(接続文字列), SqliteConnection)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = @t AND name NOT LIKE 'sqlite_%' ORDER BY name", conn)
                    cmd.Parameters.Add(New SqliteParameter("@t", 種類))
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            l.Add(r.GetString(0))
                        End While
                    End Using
                End Using
            End Using
            Return l
        End Function

        Public Shared Sub テーブル削除(ByVal 接続文字列 As String, ByVal 名前 As String)
            Using conn = CType(接続を開く(接続文字列), SqliteConnection)
                Using cmd As New SqliteCommand("DROP TABLE " & 引用(名前), conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Access の DoCmd.TransferSpreadsheet (取込): ブックの先頭シートを表に入れる。表が無ければ作り、有れば追加する。
        ''' </summary>
        Public Shared Sub シート取込(ByVal DBファイル As String, ByVal テーブル名 As String, ByVal ブック As String, ByVal 先頭行は列名 As Boolean)
            Using conn = 開く(DBファイル, False)
                Using p As New ExcelPackage(New FileInfo(Path.Combine(Environment.CurrentDirectory, ブック)))
                    シートを表に(conn, p.Workbook.Worksheets(1), テーブル名, 先頭行は列名)
                End Using
            End Using
        End Sub

        ''' <summary>シートの値を表に入れる。日付は yyyy/MM/dd、時刻は HH:mm:ss の文字列にする</summary>
        Private Shared Sub シートを表に(ByVal conn As SqliteConnection, ByVal ws As ExcelWorksheet, ByVal テーブル名 As String, ByVal 先頭行は列名 As Boolean)
            If ws.Dimension Is Nothing Then Return
            Dim r0 As Integer = ws.Dimension.Start.Row, c0 As Integer = ws.Dimension.Start.Column
            Dim r1 As Integer = ws.Dimension.End.Row, c1 As Integer = ws.Dimension.End.Column
            Dim 列名 As New List(Of String)
            For c As Integer = c0 To c1
                Dim n As String = If(先頭行は列名, Convert.ToString(ws.Cells(r0, c).Value), "")
                If n = "" Then n = "F" & (c - c0 + 1)
                列名.Add(n)
            Next
            Dim 行 As New List(Of Object())
            For r As Integer = If(先頭行は列名, r0 + 1, r0) To r1
                Dim v(列名.Count - 1) As Object
                Dim 空 As Boolean = True
                For c As Integer = c0 To c1
                    Dim x = セルの値(ws.Cells(r, c))
                    v(c - c0) = x
                    If x IsNot Nothing Then 空 = False
                Next
                If Not 空 Then 行.Add(v)
            Next
            ' 列の型: 数だけの列は数 (整数だけなら INTEGER)、他は TEXT
            Dim 型(列名.Count - 1) As String
            For c As Integer = 0 To 列名.Count - 1
                Dim 整数 As Boolean = True, 数 As Boolean = True
                For Each v In 行
                    If v(c) Is Nothing Then Continue For
                    If TypeOf v(c) Is String Then
                        数 = False
                    ElseIf CDbl(v(c)) <> Math.Floor(CDbl(v(c))) Then
                        整数 = False
                    End If
                Next
                型(c) = If(Not 数, "TEXT", If(整数, "INTEGER", "FLOAT"))
            Next
            Using tx = conn.BeginTransaction()
                Dim 既存 = 列一覧(conn, テーブル名, tx)
                If 既存.Count = 0 Then
                    Dim 定義 As New List(Of String)
                    For c As Integer = 0 To 列名.Count - 1
                        定義.Add(引用(列名(c)) & " " & 型(c))
                    Next
                    Using cmd As New SqliteCommand("CREATE TABLE " & 引用(テーブル名) & " (" & String.Join(", ", 定義) & ")", conn, tx)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                Dim 名 As New List(Of String), 値 As New List(Of String)
                For c As Integer = 0 To 列名.Count - 1
                    名.Add(引用(列名(c)))
                    値.Add("@c" & c)
                Next
                Using cmd As New SqliteCommand("INSERT INTO " & 引用(テーブル名) & " (" & String.Join(", ", 名) & ") VALUES (" & String.Join(", ", 値) & ")", conn, tx)
                    For Each v In 行
                        cmd.Parameters.Clear()
                        For c As Integer = 0 To 列名.Count - 1
                            cmd.Parameters.Add(New SqliteParameter("@c" & c, If(v(c), DBNull.Value)))
                        Next
                        cmd.ExecuteNonQuery()
                    Next
                End Using
                tx.Commit()
            End Using
        End Sub

        Private Shared Function セルの値(ByVal セル As ExcelRange) As Object
            Dim x = セル.Value
            If x Is Nothing Then Return Nothing
            If TypeOf x Is Double AndAlso セル.Style.Numberformat.Format IsNot Nothing Then
                Dim f As String = セル.Style.Numberformat.Format.ToLowerInvariant()
                If (f.Contains("yy") OrElse f.Contains("d") OrElse f.Contains("h:mm")) AndAlso Not f.Contains("0.0") AndAlso f <> "general" Then
                    x = DateTime.FromOADate(CDbl(x))
                End If
            End If
            ' Dates and times are kept as text in the table, while an Access import creates
            ' Date/Time fields for them.
            If TypeOf x Is DateTime Then
                Dim d As DateTime = CDate(x)
                ' Example: a cell holding 0.5 with format h:mm becomes 1899-12-30 12:00, which is
                ' on or before 1900-01-01, so only "12:00:00" is stored.
                If d.Date <= New DateTime(1900, 1, 1) Then Return d.ToString("HH:mm:ss")
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy/MM/dd")
                Return d.ToString("yyyy/MM/dd HH:mm:ss")
            End If
            If TypeOf x Is TimeSpan Then Return CType(x, TimeSpan).ToString("hh\:mm\:ss")
            If TypeOf x Is String Then
                If CStr(x) = "" Then Return Nothing
                Return x
            End If
            If TypeOf x Is Boolean Then Return If(CBool(x), 1, 0)
            If TypeOf x Is Double OrElse TypeOf x Is Integer OrElse TypeOf x Is Long OrElse TypeOf x Is Decimal OrElse TypeOf x Is Single Then
                Dim dv As Double = Convert.ToDouble(x)
                If dv = Math.Floor(dv) AndAlso Math.Abs(dv) < 1.0E+15 Then Return CLng(dv)
                Return dv
            End If
            Return Convert.ToString(x)
        End Function

        Private Shared Function 列一覧(ByVal conn As SqliteConnection, ByVal 表 As String, ByVal tx As SqliteTransaction) As List(Of String)
            Dim l As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA table_info(" & 引用(表) & ")", conn)
                If tx IsNot Nothing Then cmd.Transaction = tx
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        l.Add(Convert.ToString(r("name")))
                    End While
                End Using
            End Using
            Return l
        End Function

        ''' <summary>SELECT t.*, * INTO のように同じ名前の列が二度出ると、SQLite は「名前:1」を作る。Access と同じく初めの列だけ残す</summary>
        Private Shared Sub 重複列を除く(ByVal conn As SqliteConnection, ByVal 表 As String, ByVal tx As SqliteTransaction)
            Dim 列 = 列一覧(conn, 表, tx)
            For Each c In 列
                Dim k As Integer = c.LastIndexOf(":"c)
                If k > 0 AndAlso IsNumeric(c.Substring(k + 1)) AndAlso 列.Contains(c.Substring(0, k)) Then
                    Using cmd As New SqliteCommand("ALTER TABLE " & 引用(表) & " DROP COLUMN " & 引用(c), conn)
                        If tx IsNot Nothing Then cmd.Transaction = tx
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Sub

        Friend Shared Function 引用(ByVal 名前 As String) As String
            Return """" & 名前.Replace("""", """""") & """"
        End Function

        '======================================================================
        ' Access SQL → SQLite の翻訳
        '======================================================================

        Private Class 字句
            Public 種類 As String   ' w 空白, id 名前, br [名前], dq "文字列", sq '文字列', num 数, op 記号, ? 引数
            Public 文字 As String
            Public Sub New(ByVal k As String, ByVal t As String)
                種類 = k : 文字 = t
            End Sub
            Public Function Is語(ByVal w As String) As Boolean
                Return 種類 = "id" AndAlso String.Equals(文字, w, StringComparison.OrdinalIgnoreCase)
            End Function
            Public Function Is記号(ByVal w As String) As Boolean
                Return 種類 = "op" AndAlso 文字 = w
            End Function
            Public ReadOnly Property 名前 As Boolean
                Get
                    Return 種類 = "id" OrElse 種類 = "br"
                End Get
            End Property
        End Class

        Private Class 訳SQL
            Public 本文 As String = ""
            Public 後処理 As New List(Of String)
            Public 作成表 As String = ""
        End Class

        Private Shared Function 名前の文字(ByVal ch As Char) As Boolean
            Return Char.IsLetterOrDigit(ch) OrElse ch = "_"c OrElse (AscW(ch) > 127 AndAlso ch <> ChrW(&H3000))
        End Function

        Private Shared Function 字句に分ける(ByVal s As String) As List(Of 字句)
            Dim l As New List(Of 字句)
            Dim i As Integer = 0
            While i < s.Length
                Dim ch As Char = s(i)
                If Char.IsWhiteSpace(ch) Then
                    Dim j = i
                    While j < s.Length AndAlso Char.IsWhiteSpace(s(j))
                        j += 1
                    End While
                    l.Add(New 字句("w", " "))
                    i = j
                ElseIf ch = "["c Then
                    Dim j = s.IndexOf("]"c, i + 1)
                    If j < 0 Then j = s.Length
                    l.Add(New 字句("br", s.Substring(i + 1, j - i - 1)))
                    i = j + 1
                ElseIf ch = """"c OrElse ch = "'"c Then
                    Dim sb As New StringBuilder
                    Dim j = i + 1
                    While j < s.Length
                        If s(j) = ch Then
                            If j + 1 < s.Length AndAlso s(j + 1) = ch Then
                                sb.Append(ch) : j += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(s(j))
                        j += 1
                    End While
                    l.Add(New 字句(If(ch = """"c, "dq", "sq"), sb.ToString()))
                    i = j + 1
                ElseIf Char.IsDigit(ch) OrElse (ch = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1)) AndAlso (l.Count = 0 OrElse Not l(l.Count - 1).名前)) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < s.Length AndAlso (s(j) = "E"c OrElse s(j) = "e"c) AndAlso j + 1 < s.Length AndAlso (Char.IsDigit(s(j + 1)) OrElse ((s(j + 1) = "-"c OrElse s(j + 1) = "+"c) AndAlso j + 2 < s.Length AndAlso Char.IsDigit(s(j + 2)))) Then
                        j += 2
                        While j < s.Length AndAlso Char.IsDigit(s(j))
                            j += 1
                        End While
                        l.Add(New 字句("num", s.Substring(i, j - i)))
                    ElseIf j < s.Length AndAlso 名前の文字(s(j)) Then
                        ' 31型 のように数字で始まる名前
                        While j < s.Length AndAlso 名前の文字(s(j))
                            j += 1
                        End While
                        l.Add(New 字句("br", s.Substring(i, j - i)))
                    Else
                        l.Add(New 字句("num", s.Substring(i, j - i)))
                    End If
                    i = j
                ElseIf 名前の文字(ch) Then
                    Dim j = i
                    While j < s.Length AndAlso 名前の文字(s(j))
                        j += 1
                    End While
                    l.Add(New 字句("id", s.Substring(i, j - i)))
                    i = j
                ElseIf ch = "?"c Then
                    l.Add(New 字句("?", "?"))
                    i += 1
                Else
                    Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" Then
                        l.Add(New 字句("op", two))
                        i += 2
                    Else
                        l.Add(New 字句("op", ch.ToString()))
                        i += 1
                    End If
                End If
            End While
            Return l
        End Function

        ''' <summary>括弧の外 (深さ 0) にある語の位置</summary>
        Private Shared Function 語の位置(ByVal l As List(Of 字句), ByVal w As String, Optional ByVal 開始 As Integer = 0, Optional ByVal 終了 As Integer = -1) As Integer
            Dim 深さ As Integer = 0
            If 終了 < 0 Then 終了 = l.Count
            For i As Integer = 開始 To 終了 - 1
                If l(i).Is記号("(") Then
                    深さ += 1
                ElseIf l(i).Is記号(")") Then
                    深さ -= 1
                ElseIf 深さ = 0 AndAlso (l(i).Is語(w) OrElse l(i).Is記号(w)) Then
                    Return i
                End If
            Next
            Return -1
        End Function

        ''' <summary>括弧の外の区切り記号で分ける</summary>
        Private Shared Function 分割(ByVal l As List(Of 字句), ByVal 区切り As String) As List(Of List(Of 字句))
            Dim 結果 As New List(Of List(Of 字句))
            Dim 今 As New List(Of 字句)
            Dim 深さ As Integer = 0
            For Each t In l
                If t.Is記号("(") Then 深さ += 1
                If t.Is記号(")") Then 深さ -= 1
                If 深さ = 0 AndAlso t.Is記号(区切り) Then
                    結果.Add(今) : 今 = New List(Of 字句)
                Else
                    今.Add(t)
                End If
            Next
            結果.Add(今)
            Return 結果
        End Function

        Private Shared Function 詰める(ByVal l As List(Of 字句)) As List(Of 字句)
            Dim a As Integer = 0, b As Integer = l.Count
            While a < b AndAlso l(a).種類 = "w"
                a += 1
            End While
            While b > a AndAlso l(b - 1).種類 = "w"
                b -= 1
            End While
            Return l.GetRange(a, b - a)
        End Function

        Private Shared Function 部分(ByVal l As List(Of 字句), ByVal a As Integer, Optional ByVal b As Integer = -1) As List(Of 字句)
            If b < 0 Then b = l.Count
            Return l.GetRange(a, b - a)
        End Function

        Private Shared ReadOnly 区切り語 As String() = {"AND", "OR", "NOT", "SELECT", "SET", "WHERE", "THEN", "ELSE", "WHEN", "END", "AS", "ON", "BY", "HAVING", "FROM", "IS", "LIKE", "BETWEEN", "IN", "CASE"}

        ''' <summary>
        ''' Access の a &amp; b は Null を空文字として繋ぐ。SQLite の || は Null になるので、&amp; の各項を ifnull(項, '') で包む
        ''' (&amp; は算術より弱く、比較・カンマ・キーワードより強い)
        ''' </summary>
        Private Shared Function 連結(ByVal l As List(Of 字句)) As List(Of 字句)
            If Not l.Any(Function(t) t.Is記号("&")) Then Return l
            ' 括弧の組を一つの項目にまとめ (中は再帰で処理)、深さ 0 の項目の並びにする
            Dim 項目 As New List(Of List(Of 字句))
            Dim i As Integer = 0
            While i < l.Count
                If l(i).Is記号("(") Then
                    Dim 深さ As Integer = 0, j As Integer = i
                    For j = i To l.Count - 1
                        If l(j).Is記号("(") Then 深さ += 1
                        If l(j).Is記号(")") Then 深さ -= 1
                        If 深さ = 0 Then Exit For
                    Next
                    If j >= l.Count Then j = l.Count - 1
                    Dim 組 As New List(Of 字句) From {l(i)}
                    組.AddRange(連結(部分(l, i + 1, j)))
                    If l(j).Is記号(")") AndAlso j > i Then 組.Add(l(j))
                    項目.Add(組)
                    i = j + 1
                Else
                    項目.Add(New List(Of 字句) From {l(i)})
                    i += 1
                End If
            End While
            Dim 区切り As Func(Of List(Of 字句), Boolean) =
                Function(x) x.Count = 1 AndAlso ((x(0).種類 = "op" AndAlso x(0).文字 <> "!" AndAlso x(0).文字 <> "." AndAlso x(0).文字 <> "+" AndAlso x(0).文字 <> "-" AndAlso x(0).文字 <> "*" AndAlso x(0).文字 <> "/") OrElse
                                                   (x(0).種類 = "id" AndAlso 区切り語.Any(Function(w) x(0).Is語(w))))
            Dim 結果 As New List(Of 字句)
            Dim 項 As New List(Of 字句)
            Dim 鎖 As New List(Of List(Of 字句))
            Dim 鎖を出す As Action =
                Sub()
                    鎖.Add(項)
                    If 鎖.Count = 1 Then
                        結果.AddRange(項)
                    Else
                        For k As Integer = 0 To 鎖.Count - 1
                            If k > 0 Then 結果.Add(New 字句("op", "&"))
                            結果.Add(New 字句("w", " "))
                            結果.Add(New 字句("id", "ifnull"))
                            結果.Add(New 字句("op", "("))
                            結果.AddRange(詰める(鎖(k)))
                            結果.Add(New 字句("op", ","))
                            結果.Add(New 字句("sq", ""))
                            結果.Add(New 字句("op", ")"))
                            結果.Add(New 字句("w", " "))
                        Next
                    End If
                    鎖 = New List(Of List(Of 字句))
                    項 = New List(Of 字句)
                End Sub
            For Each x In 項目
                If x.Count = 1 AndAlso x(0).Is記号("&") Then
                    鎖.Add(項)
                    項 = New List(Of 字句)
                ElseIf 区切り(x) Then
                    鎖を出す()
                    結果.AddRange(x)
                Else
                    項.AddRange(x)
                End If
            Next
            鎖を出す()
            Return 結果
        End Function

        ''' <summary>字句を SQLite の文に書き出す</summary>
        Private Shared Function 書出し(ByVal 字句列 As List(Of 字句), ByVal 引数名 As List(Of String), ByRef 引数番号 As Integer) As String
            Dim l = 連結(字句列)
            Dim sb As New StringBuilder
            For i As Integer = 0 To l.Count - 1
                Dim t = l(i)
                Dim 次が括弧 As Boolean = False
                For j As Integer = i + 1 To l.Count - 1
                    If l(j).種類 = "w" Then Continue For
                    次が括弧 = l(j).Is記号("(")
                    Exit For
                Next
                Select Case t.種類
                    Case "w"
                        sb.Append(" ")
                    Case "br", "id"
                        ' Only names declared in a PARAMETERS clause become parameters; any other
                        ' unknown name is sent to SQLite as a column, whereas Access would treat
                        ' it as a parameter.
                        Dim k As Integer = If(引数名 Is Nothing, -1, 引数名.FindIndex(Function(n) String.Equals(n, t.文字, StringComparison.OrdinalIgnoreCase)))
                        If k >= 0 Then
                            sb.Append("@p" & (k + 1))
                        ElseIf t.種類 = "id" AndAlso 次が括弧 AndAlso (t.Is語("Int") OrElse t.Is語("Right")) Then
                            sb.Append("Access_" & t.文字)
                        ElseIf t.種類 = "id" Then
                            sb.Append(t.文字)
                        Else
                            sb.Append(引用(t.文字))
                        End If
                    Case "dq", "sq"
                        ' String contents are copied unchanged, so the * and ? wildcards of an
                        ' Access LIKE pattern are not turned into SQLite's % and _.
                        sb.Append("'" & t.文字.Replace("'", "''") & "'")
                    Case "?"
                        引数番号 += 1
                        sb.Append("@p" & 引数番号)
                    Case "op"
                        Select Case t.文字
                            Case "!" : sb.Append(".")
                            Case "&" : sb.Append(" || ")
                            Case "/" : sb.Append("*1.0/")
                            ' Other operators are written as they stand, so Access's \ for integer
                            ' division and its # date delimiters reach SQLite unchanged, and Mod
                            ' arrives as a plain word.
                            Case Else : sb.Append(t.文字)
                        End Select
                    Case Else
                        sb.Append(t.文字)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>名前の字句 (T.c / [T]![c] / c) から最後の名前と修飾を取る</summary>
        Private Shared Sub 名前を分ける(ByVal l As List(Of 字句), ByRef 表 As String, ByRef 列 As String)
            Dim 名 = l.Where(Function(t) t.名前).Select(Function(t) t.文字).ToList()
            列 = If(名.Count > 0, 名(名.Count - 1), "")
            表 = If(名.Count > 1, 名(名.Count - 2), "")
        End Sub

        ''' <summary>DSum("式","表","条件" &amp; [列]) を相関副問合せにする</summary>
        Private Shared Function DSum展開(ByVal l As List(Of 字句)) As List(Of 字句)
            Dim i As Integer = 0
            While i < l.Count
                ' Only DSum is rewritten; other domain functions such as DLookup or DCount reach
                ' SQLite unchanged.
                If l(i).Is語("DSum") Then
                    Dim a As Integer = i + 1
                    While a < l.Count AndAlso l(a).種類 = "w"
                        a += 1
                    End While
                    If a < l.Count AndAlso l(a).Is記号("(") Then
                        Dim 深さ As Integer = 0, b As Integer = a
                        For b = a To l.Count - 1
                            If l(b).Is記号("(") Then 深さ += 1
                            If l(b).Is記号(")") Then 深さ -= 1
                            If 深さ = 0 Then Exit For
                        Next
                        Dim 引数 = 分割(部分(l, a + 1, b), ",")
                        Dim 式 As String = 詰める(引数(0))(0).文字
                        Dim 表 As String = 詰める(引数(1))(0).文字
                        Dim 条件 As New StringBuilder
                        If 引数.Count > 2 Then
                            For Each 片 In 分割(詰める(引数(2)), "&")
                                Dim p = 詰める(片)
                                If p.Count = 1 AndAlso (p(0).種類 = "dq" OrElse p(0).種類 = "sq") Then
                                    条件.Append(p(0).文字)
                                ElseIf p.Count = 1 AndAlso p(0).名前 Then
                                    条件.Append("[" & 表 & "].[" & p(0).文字 & "]")
                                Else
                                    条件.Append("(" & 書出しAccess(p) & ")")
                                End If
                            Next
                        End If
                        ' Example: DSum("x","T","k=" & [k]) becomes (SELECT Sum(x) FROM [T] AS __d
                        ' WHERE k=[T].[k]). Because the domain is aliased __d, [T].[k] points to
                        ' an outer table named T, so it correlates only when the query reads T
                        ' under that name, while Access takes [k] from the current row whatever
                        ' its table.
                        Dim 副 As String = "(SELECT Sum(" & 式 & ") FROM [" & 表 & "] AS __d" & If(条件.Length > 0, " WHERE " & 条件.ToString(), "") & ")"
                        l.RemoveRange(i, b - i + 1)
                        l.InsertRange(i, 字句に分ける(副))
                    End If
                End If
                i += 1
            End While
            Return l
        End Function

        ''' <summary>字句を Access の SQL の文字に戻す</summary>
        Private Shared Function 書出しAccess(ByVal l As List(Of 字句)) As String
            Dim sb As New StringBuilder
            For Each t In l
                Select Case t.種類
                    Case "br" : sb.Append("[" & t.文字 & "]")
                    Case "dq" : sb.Append("""" & t.文字.Replace("""", """""") & """")
                    Case "sq" : sb.Append("'" & t.文字.Replace("'", "''") & "'")
                    Case Else : sb.Append(t.文字)
                End Select
            Next
            Return sb.ToString()
        End Function

        Private Shared Function 翻訳(ByVal conn As SqliteConnection, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal tx As SqliteTransaction) As 訳SQL
            Dim 訳 As New 訳SQL
            Dim s As String = sql.Trim()
            Dim 引数名 As New List(Of String)
            ' PARAMETERS [p] Text(255); の宣言 (宣言の順に ? と同じく位置で結ぶ)
            If s.StartsWith("PARAMETERS", StringComparison.OrdinalIgnoreCase) Then
                Dim k = s.IndexOf(";"c)
                For Each 宣言 In 分割(字句に分ける(s.Substring(10, k - 10)), ",")
                    Dim p = 詰める(宣言)
                    If p.Count > 0 Then 引数名.Add(p(0).文字)
                Next
                s = s.Substring(k + 1).Trim()
            End If
            s = s.TrimEnd(";"c, " "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab)
            Dim l = DSum展開(詰める(字句に分ける(s)))
            Dim 番号 As Integer = 0
            If l.Count = 0 Then Return 訳
            Dim 先頭 = l(0)

            If 先頭.Is語("SELECT") Then
                ' SELECT … INTO t FROM … → CREATE TABLE t AS SELECT … (ORDER BY の順に行が入る)
                Dim k = 語の位置(l, "INTO")
                If k > 0 Then
                    Dim n = k + 1
                    While l(n).種類 = "w"
                        n += 1
                    End While
                    訳.作成表 = l(n).文字
                    Dim 残り = 部分(l, 0, k)
                    残り.AddRange(部分(l, n + 1))
                    訳.本文 = "CREATE TABLE " & 引用(訳.作成表) & " AS " & 書出し(残り, 引数名, 番号)
                    Return 訳
                End If
                訳.本文 = 書出し(l, 引数名, 番号)
            ElseIf 先頭.Is語("TRANSFORM") Then
                訳.本文 = クロス集計(conn, l, 引数名, 引数, tx)
            ElseIf 先頭.Is語("UPDATE") Then
                訳.本文 = 更新(l, 引数名, 番号)
            ElseIf 先頭.Is語("INSERT") Then
                訳.本文 = 追加(conn, l, 引数名, 番号, tx)
            ElseIf 先頭.Is語("CREATE") AndAlso 語の位置(l, "TABLE") > 0 AndAlso Not l.Any(Function(t) t.Is記号("(")) AndAlso 語の位置(l, "AS") < 0 Then
                ' 列の無い CREATE TABLE t → 仮の列で作り、最初の ALTER TABLE ADD で除く
                Dim 名 = 詰める(部分(l, 語の位置(l, "TABLE") + 1))
                訳.本文 = "CREATE TABLE " & 引用(名(0).文字) & " (""__空__"" TEXT)"
            ElseIf 先頭.Is語("ALTER") Then
                Dim 名l = 詰める(部分(l, 語の位置(l, "TABLE") + 1))
                Dim 表 As String = 名l(0).文字
                Dim 追加位置 = 語の位置(l, "ADD")
                If 語の位置(l, "ALTER", 1) > 0 Then
                    ' ALTER COLUMN c NUMBER: SQLite の列は型を問わないので、値を数にするだけ
                    Dim c = 語の位置(l, "COLUMN")
                    Dim 列名 = 詰める(部分(l, c + 1))(0).文字
                    Dim 型 = 詰める(部分(l, c + 1))
                    ' Other target types produce no statement, so the column is left as it is,
                    ' whereas Access converts it; even for numeric types the declared type stays
                    ' and only the stored values become real numbers.
                    If 型.Any(Function(t) t.Is語("NUMBER") OrElse t.Is語("FLOAT") OrElse t.Is語("DOUBLE")) Then
                        訳.本文 = "UPDATE " & 引用(表) & " SET " & 引用(列名) & " = " & 引用(列名) & " * 1.0"
                    End If
                    Return 訳
                End If
                If 追加位置 > 0 Then
                    Dim 定義 = 詰める(部分(l, 追加位置 + 1))
                    If 定義.Count > 0 AndAlso 定義(0).Is語("COLUMN") Then 定義 = 詰める(部分(定義, 1))
                    Dim 列名 As String = 定義(0).文字
                    Dim 型 = 部分(定義, 1)
                    Dim 自動番号 As Boolean = 型.Any(Function(t) t.Is語("COUNTER") OrElse t.Is語("AUTOINCREMENT"))
                    Dim 型文字 As String = If(自動番号, "INTEGER", 書出し(型, Nothing, 番号).Trim())
                    訳.本文 = "ALTER TABLE " & 引用(表) & " ADD COLUMN " & 引用(列名) & " " & 型文字
                    ' Numbers go only to rows already present; the column is a plain INTEGER, so
                    ' rows inserted later get Null, unlike an Access AutoNumber, which numbers
                    ' each new row.
                    If 自動番号 Then
                        ' COUNTER は今ある行に入った順で 1, 2, 3 … と番号を振る
                        訳.後処理.Add("UPDATE " & 引用(表) & " SET " & 引用(列名) & " = (SELECT COUNT(*) FROM " & 引用(表) & " AS __c WHERE __c.rowid <= " & 引用(表) & ".rowid)")
                    End If
                    If 列一覧(conn, 表, tx).Contains("__空__") Then
                        訳.後処理.Add("ALTER TABLE " & 引用(表) & " DROP COLUMN ""__空__""")
                    End If
                    Return 訳
                End If
                訳.本文 = 書出し(l, 引数名, 番号)
            Else
                訳.本文 = 書出し(l, 引数名, 番号)
            End If
            Return 訳
        End Function

        ''' <summary>
        ''' UPDATE。結合 (UPDATE a LEFT JOIN b ON … SET b.x = … / UPDATE a, b SET …) は、
        ''' 更新する表の行ごとに結合から値を引く形にする
        ''' </summary>
        Private Shared Function 更新(ByVal l As List(Of 字句), ByVal 引数名 As List(Of String), ByRef 番号 As Integer) As String
            Dim 設定位置 = 語の位置(l, "SET")
            Dim 条件位置 = 語の位置(l, "WHERE", 設定位置)
            Dim 元 = 詰める(部分(l, 1, 設定位置))
            Dim 設定 = 分割(部分(l, 設定位置 + 1, If(条件位置 < 0, l.Count, 条件位置)), ",")
            Dim 条件 As List(Of 字句) = If(条件位置 < 0, Nothing, 部分(l, 条件位置 + 1))
            Dim 結合 As Boolean = 語の位置(元, "JOIN") >= 0 OrElse 語の位置(元, ",") >= 0
            Dim 対象 As String = ""
            Dim 項目 As New List(Of String)
            For Each a In 設定
                Dim eq = 語の位置(a, "=")
                Dim 表 As String = "", 列 As String = ""
                名前を分ける(部分(a, 0, eq), 表, 列)
                ' Every assignment writes to the table of the first SET target, with its qualifier
                ' dropped, so a later assignment to a column of another joined table lands in that
                ' first table, while Access updates the table each assignment names.
                If 対象 = "" Then 対象 = 表
                Dim 右 = 部分(a, eq + 1)
                If 結合 Then
                    項目.Add(引用(列) & " = (SELECT " & 書出し(右, 引数名, 番号) & " FROM " & 書出し(元, 引数名, 番号) &
                           " WHERE " & If(条件 Is Nothing, "", "(" & 書出し(条件, 引数名, 番号) & ") AND ") & 引用(対象) & ".rowid = __u.rowid LIMIT 1)")
                Else
                    項目.Add(引用(列) & " = " & 書出し(右, 引数名, 番号))
                End If
            Next
            If Not 結合 Then
                Return "UPDATE " & 書出し(元, 引数名, 番号) & " SET " & String.Join(", ", 項目) & If(条件 Is Nothing, "", " WHERE " & 書出し(条件, 引数名, 番号))
            End If
            Return "UPDATE " & 引用(対象) & " AS __u SET " & String.Join(", ", 項目) &
                   " WHERE __u.rowid IN (SELECT " & 引用(対象) & ".rowid FROM " & 書出し(元, 引数名, 番号) & If(条件 Is Nothing, "", " WHERE " & 書出し(条件, 引数名, 番号)) & ")"
        End Function

        ''' <summary>INSERT INTO t SELECT s.* FROM … は Access では列の名前で合わせる</summary>
        Private Shared Function 追加(ByVal conn As SqliteConnection, ByVal l As List(Of 字句), ByVal 引数名 As List(Of String), ByRef 番号 As Integer, ByVal tx As SqliteTransaction) As String
            Dim 選択 = 語の位置(l, "SELECT")
            Dim 取得 = 語の位置(l, "FROM", Math.Max(選択, 0))
            If 選択 > 0 AndAlso 取得 > 0 Then
                Dim 先 = 詰める(部分(l, 語の位置(l, "INTO") + 1, 選択))
                Dim 一覧 = 詰める(部分(l, 選択 + 1, 取得))
                ' Only the qualified s.* form is matched by name; a bare * goes to SQLite, which
                ' fills columns by position, while Access matches a bare * by field name as well.
                If 先.Count = 1 AndAlso 一覧.Count = 3 AndAlso 一覧(0).名前 AndAlso (一覧(1).Is記号(".") OrElse 一覧(1).Is記号("!")) AndAlso 一覧(2).Is記号("*") Then
                    Dim 元列 = 列一覧(conn, 一覧(0).文字, tx)
                    Dim 先列 = 列一覧(conn, 先(0).文字, tx)
                    Dim 共通 = 元列.Where(Function(c) 先列.Contains(c)).ToList()
                    Return "INSERT INTO " & 引用(先(0).文字) & " (" & String.Join(", ", 共通.Select(Function(c) 引用(c))) & ") SELECT " &
                           String.Join(", ", 共通.Select(Function(c) 引用(一覧(0).文字) & "." & 引用(c))) & " " & 書出し(部分(l, 取得), 引数名, 番号)
                End If
            End If
            Return 書出し(l, 引数名, 番号)
        End Function

        ''' <summary>
        ''' TRANSFORM 集計 SELECT … GROUP BY … PIVOT 列: ピボットの値ごとに一列 (値の昇順)。
        ''' PIVOT 列 IN (値, …) なら挙げた値を挙げた順に列にする (データに無い値も空の列になる)
        ''' </summary>
        Private Shared Function クロス集計(ByVal conn As SqliteConnection, ByVal l As List(Of 字句), ByVal 引数名 As List(Of String), ByVal 引数 As IList(Of Object), ByVal tx As SqliteTransaction) As String
            Dim 選択 = 語の位置(l, "SELECT")
            Dim 軸 = 語の位置(l, "PIVOT")
            Dim 集計 = 詰める(部分(l, 1, 選択))
            Dim 列挙 = 語の位置(l, "IN", 軸)
            Dim 軸式 = 詰める(部分(l, 軸 + 1, 列挙))
            Dim 取得 = 語の位置(l, "FROM", 選択)
            Dim 群 = 語の位置(l, "GROUP", 取得)
            Dim 番号 As Integer = 0
            ' ピボットの値
            Dim 値 As New List(Of Object)
            ' Numbers in an IN list are skipped, so their columns are missing, whereas Access
            ' makes a column for each listed value.
            If 列挙 >= 0 Then
                ' コードが挙げるのは文字列の値だけ
                For Each t In 部分(l, 列挙 + 1).Where(Function(x) x.種類 = "dq" OrElse x.種類 = "sq")
                    値.Add(t.文字)
                Next
            Else
                ' DISTINCT and ORDER BY here compare text case-sensitively, so "a" and "A" give
                ' two columns, while Access, whose text comparison ignores case, gives one.
                Dim 値SQL = "SELECT DISTINCT " & 書出し(軸式, 引数名, 番号) & " " & 書出し(部分(l, 取得, If(群 < 0, 軸, 群)), 引数名, 番号) & " ORDER BY 1"
                Using cmd = 命令(conn, 値SQL, 引数, tx)
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            値.Add(r.GetValue(0))
                        End While
                    End Using
                End Using
            End If
            番号 = 0
            Dim 行見出し = 書出し(部分(l, 選択 + 1, 取得), 引数名, 番号)
            Dim 括弧 = 集計.FindIndex(Function(t) t.Is記号("("))
            Dim 閉じ = 括弧, 深さ = 0
            For 閉じ = 括弧 To 集計.Count - 1
                If 集計(閉じ).Is記号("(") Then 深さ += 1
                If 集計(閉じ).Is記号(")") Then 深さ -= 1
                If 深さ = 0 Then Exit For
            Next
            Dim 関数 = 書出し(部分(集計, 0, 括弧), 引数名, 番号)
            Dim 中 = 詰める(部分(集計, 括弧 + 1, 閉じ))
            Dim 列 As New List(Of String)
            For Each v In 値
                Dim 軸文 = 書出し(軸式, 引数名, 0)
                Dim 比較 As String
                Dim 名 As String
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    比較 = 軸文 & " IS NULL" : 名 = "<>"
                ElseIf TypeOf v Is String Then
                    比較 = 軸文 & " = '" & CStr(v).Replace("'", "''") & "'" : 名 = CStr(v)
                Else
                    比較 = 軸文 & " = " & Convert.ToString(v, Globalization.CultureInfo.InvariantCulture) : 名 = Convert.ToString(v)
                End If
                Dim 中文 = If(中.Count = 1 AndAlso 中(0).Is記号("*"), "1", 書出し(中, 引数名, 0))
                列.Add(関数 & "(CASE WHEN " & 比較 & " THEN " & 中文 & " END) AS " & 引用(名))
            Next
            Dim 本文 = "SELECT " & 行見出し & If(列.Count > 0, ", " & String.Join(", ", 列), "") & " " & 書出し(部分(l, 取得, 軸), 引数名, 番号)
            Return 本文
        End Function

        '======================================================================
        ' SQLite に足す Access の関数
        '======================================================================
        Private Shared Sub 関数登録()
            If 関数登録済み Then Return
            SqliteFunction.RegisterFunction(GetType(Int関数))
            SqliteFunction.RegisterFunction(GetType(Right関数))
            関数登録済み = True
        End Sub

    End Class

    ''' <summary>Access の Int(x): x を超えない最大の整数</summary>
    <SqliteFunction(Name:="Access_Int", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class Int関数
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            ' Always gives a Double, so Int(5) comes back as 5.0, while Access's Int keeps the
            ' type of its argument.
            Return Math.Floor(Convert.ToDouble(args(0)))
        End Function
    End Class

    ''' <summary>Access の Right(x, n): 右から n 文字</summary>
    <SqliteFunction(Name:="Access_Right", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class Right関数
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Dim s As String = Convert.ToString(args(0))
            Dim n As Integer = Convert.ToInt32(args(1))
            Return If(n >= s.Length, s, s.Substring(s.Length - n))
        End Function
    End Class

End Namespace
