' Loads query results from an Access database (path in Tera計算参考K1.MyDB, ACE OLE DB provider) into
' DataGridViews, formats their numeric columns, and saves and reloads analysis settings in the
' My_DATA1 table. Settings move through fields on Tera計算参考K1: My_DATA更新 fills those fields from
' the form's radio buttons and text boxes and writes them in one transaction, and My_DATA読込 reads
' the first row back into the same fields. The extraction display loads each query into 作業Dgv
' through DGV高速表示 and hands Tera計算参考K1.MyTable and a target grid to EIQマトリクス表集計表示. A separate
' routine sums blocks of the bara EIQ matrix into flow-diagram text boxes.
Imports System.Math
Imports System.Data.OleDb
Imports System.Text
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Random


Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports OfficeOpenXml.Drawing

Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the bara side of the flow diagram: a unit label, copies of shelf values, three sums of
    ''' EIQ matrix cells, and a combined case-warehouse intake that is only computed when both
    ''' diagram sides use the same unit.
    ''' </summary>
    Private Sub フロー図作成バラ出荷()
        ' Each test stands alone, so when no unit radio button is checked the label keeps whatever
        ' text it already had.
        If 抽出_行数Rb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "行数"
        End If

        If 抽出_バラRb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "バラ"
        End If

        If 抽出_ケースRb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "ケース換算"
        End If

        If 抽出_PLRb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "PL換算"
        End If

        If 抽出_容積Rb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "容積換算"
        End If

        If 抽出_重量Rb.Checked = True Then
            Frバラ出荷表示単位Tb.Text = "重量換算"
        End If

        Fr電動棚2Tb.Text = 電動棚2Tb.Text
        FrPl固定棚2Tb.Text = PL固定棚2Tb.Text
        Frケース自動倉庫2Tb.Text = ケース自動倉庫2Tb.Text
        Frフロー棚Tb.Text = フロー棚Tb.Text

        ' The three Doubles start at 0, so each sum covers only the cells visited by the loops
        ' below.
        Dim バラ電動棚2フロー棚2 As Double
        Dim バラ電動棚2ケース自動倉庫2 As Double
        Dim バラ固定棚2ケース自動倉庫2 As Double

        With EIQマトリクス_バラEIQM表Dgv
            ' Columns 2 to 6 and rows 0 to 4 give 25 cells, and each one lands in exactly one sum.
            ' Flow shelf gets columns 2 and 3, rows 0 to 2 (6 cells). Case warehouse from powered
            ' shelf gets columns 2 and 3, rows 3 and 4, plus all of column 4 (4 + 5 = 9 cells).
            ' Fixed shelf gets columns 5 and 6 (10 cells).
            For j = 2 To 6
                For i = 0 To 4
                    If j <= 3 Then
                        If i <= 2 Then

                            バラ電動棚2フロー棚2 = バラ電動棚2フロー棚2 + .Item(j, i).Value
                        Else
                            バラ電動棚2ケース自動倉庫2 = バラ電動棚2ケース自動倉庫2 + .Item(j, i).Value

                        End If

                    End If

                    ' Column 4 goes entirely to the powered-shelf-to-case-warehouse sum, whatever
                    ' the row.
                    If j = 4 Then
                        バラ電動棚2ケース自動倉庫2 = バラ電動棚2ケース自動倉庫2 + .Item(j, i).Value

                    End If


                    ' Because j stops at 6, this branch receives only columns 5 and 6.
                    If j >= 5 And j <= 9 Then
                        バラ固定棚2ケース自動倉庫2 = バラ固定棚2ケース自動倉庫2 + .Item(j, i).Value
                    End If

                Next
            Next
        End With

        Fr電動棚2フロー棚Tb.Text = CStr(バラ電動棚2フロー棚2)
        Fr電動棚2ケース自動倉庫2Tb.Text = CStr(バラ電動棚2ケース自動倉庫2)
        Fr固定棚2ケース自動倉庫2Tb.Text = CStr(バラ固定棚2ケース自動倉庫2)

        ' The two intake values are only added when both diagram sides show the same unit text,
        ' for example "バラ" on each; otherwise the total shows a mismatch marker instead of a sum.
        If Frケース出荷表示単位Tb.Text = Frバラ出荷表示単位Tb.Text Then

            ' Each text is implicitly converted to Double, so non-numeric text raises an error.
            ' Int(x * 10 + 0.5) / 10 rounds to one decimal: 12.36 becomes Int(124.1) / 10 = 12.4.
            Frケース自動倉庫全入庫量Tb.Text = Int(Frケース自動倉庫1Tb.Text * 10 + 0.5) / 10 _
                                            + Int(Frケース自動倉庫2Tb.Text * 10 + 0.5) / 10

        Else
            Frケース自動倉庫全入庫量Tb.Text = "単位不一致"
        End If


        フロー棚発送先2Tb.Text = ケース自動倉庫フロー棚荷合せ2Tb.Text
        TextBox8.Text = ケース自動倉庫フロー棚荷合せ2Tb.Text
        TextBox14.Text = ケース自動倉庫フロー棚荷合せ2Tb.Text

        TextBox10.Text = ケース自動倉庫完結発送先Tb.Text

        ケース自動倉庫完結発送先1Tb.Text = ケース自動倉庫完結発送先Tb.Text

        バラ出荷発送先計Tb.Text = EIQマトリクス表_バラE合計発送先数Tb.Text

    End Sub
    ''' <summary>
    ''' Copies the form's settings into the Tera計算参考K1 fields, then writes them to My_DATA1 as one
    ''' parameterized UPDATE inside a transaction.
    ''' </summary>
    Public Sub My_DATA更新()

        ' DB名 is set from MyDB here, and the parameter for DB名 below also reads MyDB, so both
        ' carry the same path.
        Tera計算参考K1.DB名 = Tera計算参考K1.MyDB
        Tera計算参考K1.エクセル名 = "出荷データ.xlsx"  '（今は未使用）
        Tera計算参考K1.エクセルシート名 = "Sheet1!" '上に同じ
        Tera計算参考K1.テーブル名 = "T000_出荷データ"
        Tera計算参考K1.ランク設定対象 = "全データ"

        ' A case target is set only by a checked radio button. If none is checked, the field keeps
        ' its earlier value, and that value is what gets written.
        If EIQ_ケース出荷行数Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "C行"
            Tera計算参考K1.CRK = "ケース出荷の行数"
            Tera計算参考K1.CRK記号 = "C行"
        End If

        If EIQ_ケース出荷バラ数Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "Cバ"
            Tera計算参考K1.CRK = "ケース出荷のバラ換算"
            Tera計算参考K1.CRK記号 = "Cバ"
        End If

        If EIQ_ケース出荷ケース数Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "Cケ"
            Tera計算参考K1.CRK = "ケース出荷のケース数"
            Tera計算参考K1.CRK記号 = "Cケ"
        End If

        If EIQ_ケース出荷PL数Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "CPL"
            Tera計算参考K1.CRK = "ケース出荷のPL換算"
            Tera計算参考K1.CRK記号 = "CPL"
        End If

        If EIQ_ケース出荷容積Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "C容"
            Tera計算参考K1.CRK = "ケース出荷の容積換算"
            Tera計算参考K1.CRK記号 = "C容"
        End If

        If EIQ_ケース出荷重量Rb.Checked = True Then
            Tera計算参考K1.ケース単位出荷対象 = "C重"
            Tera計算参考K1.CRK = "ケース出荷の重量換算"
            Tera計算参考K1.CRK記号 = "C重"
        End If

        If EIQ_バラ出荷行数Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "B行"
            Tera計算参考K1.BRK = "バラ出荷の行数"
            Tera計算参考K1.BRK記号 = "B行"
        End If

        If EIQ_バラ出荷バラ数Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "Bバ"
            Tera計算参考K1.BRK = "バラ出荷のバラ数"
            Tera計算参考K1.BRK記号 = "Bバ"
        End If

        If EIQ_バラ出荷ケース数Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "Bケ"
            Tera計算参考K1.BRK = "バラ出荷のケース数換算"
            Tera計算参考K1.BRK記号 = "Bケ"
        End If

        If EIQ_バラ出荷PL数Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "BPL"
            Tera計算参考K1.BRK = "バラ出荷のPL換算"
            Tera計算参考K1.BRK記号 = "BPL"
        End If

        If EIQ_バラ出荷容積Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "B容"
            Tera計算参考K1.BRK = "バラ出荷の容積換算"
            Tera計算参考K1.BRK記号 = "B容"
        End If

        If EIQ_バラ出荷重量Rb.Checked = True Then
            Tera計算参考K1.バラ単位出荷対象 = "B重"
            Tera計算参考K1.BRK = "バラ出荷の重量換算"
            Tera計算参考K1.BRK記号 = "B重"
        End If

        ' SelectedItem is Nothing when no date is selected. The If(..., "") in the parameters
        ' below turns that into an empty string.
        Dim My_分析日 As String = EIQ分析日Cb.SelectedItem
        Dim My_SK As String = " Is Not Null"
        Dim My_A1 As Integer : Dim My_A2 As Integer : Dim My_B As Integer : Dim My_C As Integer : Dim My_D As Integer
        ' Integer.Parse throws on empty or non-integer text. The parse happens before the
        ' connection opens, so a bad rank box leaves the table unchanged.
        My_A1 = Integer.Parse(EIQ_A1ランクTb.Text)
        My_A2 = Integer.Parse(EIQ_A2ランクTb.Text)
        My_B = Integer.Parse(EIQ_BランクTb.Text)
        My_C = Integer.Parse(EIQ_CランクTb.Text)
        My_D = Integer.Parse(EIQ_DランクTb.Text)

        ' The three ABC values are fixed and total 100; they are written as text regardless of any
        ' form input.
        Dim My_ABC_Arank As Integer = 70
        Dim My_ABC_Brank As Integer = 20
        Dim My_ABC_Crank As Integer = 10

        ' OLE DB matches "?" placeholders by position, not by name, so the AddWithValue calls
        ' below must stay in the same order as these SET lines.
        Dim strSQL1 As New System.Text.StringBuilder
        strSQL1.AppendLine("UPDATE My_DATA1")
        strSQL1.AppendLine("SET DB名 = ?,")
        strSQL1.AppendLine("エクセル名 = ?,")
        strSQL1.AppendLine("エクセルシート名 = ?,")
        strSQL1.AppendLine("テーブル名 = ?,")
        strSQL1.AppendLine("ランク設定対象 = ?,")
        strSQL1.AppendLine("ケース単位出荷対象 = ?,")
        strSQL1.AppendLine("バラ単位出荷対象 = ?,")
        strSQL1.AppendLine("分析日 = ?,")
        strSQL1.AppendLine("ランクA1 = ?,")
        strSQL1.AppendLine("ランクA2 = ?,")
        strSQL1.AppendLine("ランクB = ?,")
        strSQL1.AppendLine("ランクC = ?,")
        strSQL1.AppendLine("ランクD = ?,")
        strSQL1.AppendLine("SK = ?,")
        strSQL1.AppendLine("CRK = ?,")
        strSQL1.AppendLine("BRK = ?,")
        strSQL1.AppendLine("CRK記号 = ?,")
        strSQL1.AppendLine("BRK記号 = ?,")
        strSQL1.AppendLine("EIQ曲線指定日 = ?,")
        strSQL1.AppendLine("ABC分析指定日 = ?,")
        strSQL1.AppendLine("ABC_ARunk = ?,")
        strSQL1.AppendLine("ABC_BRunk = ?,")
        strSQL1.AppendLine("ABC_CRunk = ?")
        ' Only rows whose 設定者 equals this literal are changed. If no row matches, the UPDATE
        ' affects zero rows and raises no error.
        strSQL1.AppendLine("WHERE 設定者 = 'zaltavo'")


        Dim com As New OleDbCommand()
        Dim conn As OleDbConnection = New OleDbConnection With {
            .ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ""
        }
        Dim Tra As OleDbTransaction = Nothing
        ' Tra stays Nothing until BeginTransaction succeeds, so a failed Open skips the rollback
        ' and only rethrows.
        Try
        conn.Open()
        Tra = conn.BeginTransaction
        com.Connection = conn
        com.Transaction = Tra

        com.CommandText = strSQL1.ToString
        ' If(a, "") sends an empty string in place of Nothing, because a Nothing value passed to
        ' AddWithValue would leave the parameter without a usable value.
        com.Parameters.AddWithValue("@DB名", If(Tera計算参考K1.MyDB, ""))
        com.Parameters.AddWithValue("@エクセル名", If(Tera計算参考K1.エクセル名, ""))
        com.Parameters.AddWithValue("@エクセルシート名", If(Tera計算参考K1.エクセルシート名, ""))
        com.Parameters.AddWithValue("@テーブル名", If(Tera計算参考K1.テーブル名, ""))
        com.Parameters.AddWithValue("@ランク設定対象", If(Tera計算参考K1.ランク設定対象, ""))
        com.Parameters.AddWithValue("@ケース単位出荷対象", If(Tera計算参考K1.ケース単位出荷対象, ""))
        com.Parameters.AddWithValue("@バラ単位出荷対象", If(Tera計算参考K1.バラ単位出荷対象, ""))
        com.Parameters.AddWithValue("@分析日", If(My_分析日, ""))
        com.Parameters.AddWithValue("@ランクA1", CStr(My_A1))
        com.Parameters.AddWithValue("@ランクA2", CStr(My_A2))
        com.Parameters.AddWithValue("@ランクB", CStr(My_B))
        com.Parameters.AddWithValue("@ランクC", CStr(My_C))
        com.Parameters.AddWithValue("@ランクD", CStr(My_D))
        com.Parameters.AddWithValue("@SK", My_SK)
        com.Parameters.AddWithValue("@CRK", If(Tera計算参考K1.CRK, ""))
        com.Parameters.AddWithValue("@BRK", If(Tera計算参考K1.BRK, ""))
        com.Parameters.AddWithValue("@CRK記号", If(Tera計算参考K1.CRK記号, ""))
        com.Parameters.AddWithValue("@BRK記号", If(Tera計算参考K1.BRK記号, ""))
        ' The selected analysis date fills three columns: 分析日, EIQ曲線指定日 and ABC分析指定日.
        com.Parameters.AddWithValue("@EIQ曲線指定日", If(My_分析日, ""))
        com.Parameters.AddWithValue("@ABC分析指定日", If(My_分析日, ""))
        com.Parameters.AddWithValue("@ABC_ARunk", CStr(My_ABC_Arank))
        com.Parameters.AddWithValue("@ABC_BRunk", CStr(My_ABC_Brank))
        com.Parameters.AddWithValue("@ABC_CRunk", CStr(My_ABC_Crank))
        com.ExecuteNonQuery()
        Tra.Commit()
        Catch
            ' Any failure undoes the UPDATE and is rethrown to the caller.
            If Tra IsNot Nothing Then Tra.Rollback()
            Throw
        Finally
        ' Runs on success and failure alike, so the command is released and the connection closed
        ' either way.
        strSQL1.Clear()
        com.Dispose()

        conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads My_DATA1 and copies the first returned row into the Tera計算参考K1 fields, the reverse of
    ''' My_DATA更新.
    ''' </summary>
    Public Sub My_DATA読込()


        Dim conn As New OleDbConnection
        Dim cmd As OleDbCommand
        Dim provider As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB
        conn.ConnectionString = provider
        Try
        conn.Open()

        Dim My_Table As New DataTable

        ' There is no WHERE or ORDER BY, so only whichever row the provider returns first is used.
        cmd = New OleDbCommand("SELECT My_DATA1.* FROM My_DATA1;", conn) ' My_DATA1テーブルの抽出
        Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(cmd)
        adapter.Fill(My_Table)

        ' An empty table makes Rows(0) throw. A DBNull column becomes an empty string through
        ' ToString, so the fields never hold Nothing from a null column.
        Tera計算参考K1.設定者 = My_Table.Rows(0).Item("設定者").ToString
        Tera計算参考K1.DB名 = My_Table.Rows(0).Item("DB名").ToString
        Tera計算参考K1.エクセル名 = My_Table.Rows(0).Item("エクセル名").ToString
        Tera計算参考K1.エクセルシート名 = My_Table.Rows(0).Item("エクセルシート名").ToString
        Tera計算参考K1.テーブル名 = My_Table.Rows(0).Item("テーブル名").ToString
        Tera計算参考K1.ランク設定対象 = My_Table.Rows(0).Item("ランク設定対象").ToString
        Tera計算参考K1.ケース単位出荷対象 = My_Table.Rows(0).Item("ケース単位出荷対象").ToString
        Tera計算参考K1.バラ単位出荷対象 = My_Table.Rows(0).Item("バラ単位出荷対象").ToString
        Tera計算参考K1.分析日 = My_Table.Rows(0).Item("分析日").ToString
        Tera計算参考K1.ランクA1 = My_Table.Rows(0).Item("ランクA1").ToString
        Tera計算参考K1.ランクA2 = My_Table.Rows(0).Item("ランクA2").ToString
        Tera計算参考K1.ランクB = My_Table.Rows(0).Item("ランクB").ToString
        Tera計算参考K1.ランクC = My_Table.Rows(0).Item("ランクC").ToString
        Tera計算参考K1.ランクD = My_Table.Rows(0).Item("ランクD").ToString
        Tera計算参考K1.SK = My_Table.Rows(0).Item("SK").ToString
        Tera計算参考K1.CRK = My_Table.Rows(0).Item("CRK").ToString
        Tera計算参考K1.BRK = My_Table.Rows(0).Item("BRK").ToString
        Tera計算参考K1.CRK記号 = My_Table.Rows(0).Item("CRK記号").ToString
        Tera計算参考K1.BRK記号 = My_Table.Rows(0).Item("BRK記号").ToString
        Tera計算参考K1.EIQ曲線指定日 = My_Table.Rows(0).Item("EIQ曲線指定日").ToString
        Tera計算参考K1.ABC分析指定日 = My_Table.Rows(0).Item("ABC分析指定日").ToString
        Tera計算参考K1.ABC_ARunk = My_Table.Rows(0).Item("ABC_ARunk").ToString
        Tera計算参考K1.ABC_BRunk = My_Table.Rows(0).Item("ABC_BRunk").ToString
        Tera計算参考K1.ABC_CRunk = My_Table.Rows(0).Item("ABC_CRunk").ToString

        Finally
        ' Closes the connection even when the read fails; the exception itself still reaches the
        ' caller.
        conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Shows the conventional extraction totals for case shipping when its radio button is checked,
    ''' and for bara shipping otherwise. Each of the two grids is loaded through 作業Dgv and then
    ''' given a vertical total row.
    ''' </summary>
    Public Sub 抽出_従来計算表示()

        If 条件抽出_ケース出荷Rb.Checked = True Then
            抽出_従来計算出荷先Tb.Text = "ケース出荷出荷先集計"
            Tera計算参考K1.MySQL = "SELECT T810_ケース条件抽出出荷先集計2.* FROM T810_ケース条件抽出出荷先集計2;"
            Tera計算参考K1.MyDgv = 作業Dgv
            ' DGV高速表示 loads the query into 作業Dgv under the name in MyTable. That table name and
            ' the target grid are then passed to EIQマトリクス表集計表示, and the target grid is formatted.
            DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = 抽出_従来計算出荷先Dgv
            EIQマトリクス表集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Dgv整形(Tera計算参考K1.MyDgv)

            抽出_従来計算アイテムTb.Text = "ケース出荷アイテム集計"
            Tera計算参考K1.MySQL = "SELECT T810_ケース条件抽出アイテム集計2.* FROM T810_ケース条件抽出アイテム集計2;"
            Tera計算参考K1.MyDgv = 作業Dgv
            DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = 抽出_従来計算アイテムDgv
            EIQマトリクス表集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Dgv整形(Tera計算参考K1.MyDgv)

        Else

            抽出_従来計算出荷先Tb.Text = "バラ出荷出荷先集計"
            Tera計算参考K1.MySQL = "SELECT T820_バラ条件抽出出荷先集計2.* FROM T820_バラ条件抽出出荷先集計2;"
            Tera計算参考K1.MyDgv = 作業Dgv
            DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = 抽出_従来計算出荷先Dgv
            EIQマトリクス表集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Dgv整形(Tera計算参考K1.MyDgv)

            抽出_従来計算アイテムTb.Text = "バラ出荷アイテム集計"
            Tera計算参考K1.MySQL = "SELECT T820_バラ条件抽出アイテム集計2.* FROM T820_バラ条件抽出アイテム集計2;"
            Tera計算参考K1.MyDgv = 作業Dgv
            DGV高速表示(Tera計算参考K1.MyDgv, Tera計算参考K1.MySQL, Tera計算参考K1.MyTable)
            Tera計算参考K1.MyDgv = 抽出_従来計算アイテムDgv
            EIQマトリクス表集計表示(Tera計算参考K1.MyTable, Tera計算参考K1.MyDgv)
            Dgv整形(Tera計算参考K1.MyDgv)

        End If

        抽出_従来計算出荷先Dgv(0, 5).Value = "縦計"
        抽出_従来計算出荷先Dgv(1, 5).Value = 0

        ' += on cell Values is resolved at run time, so each of rows 0 to 4 must hold a value that
        ' can be added to a number.
        For I As Integer = 0 To 4
            抽出_従来計算出荷先Dgv(1, 5).Value += 抽出_従来計算出荷先Dgv(1, I).Value
        Next

        抽出_従来計算出荷先Dgv.Columns(1).Frozen = True   '最初列の固定


        抽出_従来計算アイテムDgv(0, 5).Value = "縦計"
        抽出_従来計算アイテムDgv(1, 5).Value = 0

        For I As Integer = 0 To 4
            抽出_従来計算アイテムDgv(1, 5).Value += 抽出_従来計算アイテムDgv(1, I).Value
        Next
        抽出_従来計算アイテムDgv.Columns(1).Frozen = True   '最初列の固定



        抽出_従来計算出荷先Dgv.Columns.RemoveAt(7)
        抽出_従来計算アイテムDgv.Columns.RemoveAt(7)   'Januaryが残っているので

    End Sub

    ''' <summary>
    ''' Runs a SELECT into a new DataTable, binds it to the given grid, then aligns and formats each
    ''' column from its first-row value.
    ''' </summary>
    Public Sub EIQ_Dgv表示(Dgv名 As DataGridView, MySQL As String, Mytable As String)

        Dim Dtable As DataTable = New DataTable

        Dim ConnectionString As OleDbConnectionStringBuilder = New OleDbConnectionStringBuilder

        ConnectionString.Provider = "Microsoft.ACE.OLEDB.12.0"
        'データベース名にフルパスを指定する
        ConnectionString.DataSource = Tera計算参考K1.MyDB

        Dim dgv As DataGridView = Dgv名
        Using conn As OleDbConnection = New OleDbConnection(ConnectionString.ConnectionString)

            '作成するコマンドのテキストを指定して、com変数にコマンドを作成する
            Using com As OleDbCommand = New OleDbCommand(MySQL, conn)

                'アダプタを用いてデータテーブルにSELECTコマンドの実行結果を貼り付ける
                Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter

                'コマンドオブジェクトをアダプタオブジェクトのSelectCommandプロパティにセットする
                dataAdapter.SelectCommand = com
                ' Fill opens the closed connection itself and closes it again, so there is no
                ' explicit Open.
                dataAdapter.Fill(Dtable)

                'フィールドデータをデータグリッドビューにセットする
                dgv.DataSource = Dtable

            End Using

        End Using

        Dtable.Dispose()

        With Dgv名
            ' Grids with more than 101 columns are bound but left unformatted.
            If .ColumnCount - 1 > 100 Then
                Exit Sub
            End If

            .RowHeadersVisible = False  '行番号の表示の有無
            .AllowUserToAddRows = False   '一番下の新規行の表示は何も入力されていない時はしない
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            Dim WKチェック As Double

            ' Only row 0 decides the style of a whole column. A later row with a different
            ' magnitude or type still gets row 0's format.
            For K As Integer = 0 To .ColumnCount - 1
                ' Any error inside a pass, such as a grid with no rows or a value that cannot
                ' become a string, jumps to L0 and leaves that column unstyled.
                On Error GoTo L0

                ' TryParse sets WKチェック to 0 when parsing fails, so text, zero and negative first
                ' values all end up left-aligned.
                Double.TryParse(.Item(K, 0).Value, WKチェック)
                If WKチェック > 0 Then


                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight

                    ' Smaller positive values get more decimals. For example, 0.05 fails the 0.001
                    ' and 0.01 tests and gets "n2"; 3.7 gets "n0".
                    If WKチェック < 0.001 Then
                        .Columns(K).DefaultCellStyle.Format = "n4"

                    ElseIf WKチェック < 0.01 Then
                        .Columns(K).DefaultCellStyle.Format = "n3"
                    ElseIf WKチェック < 0.1 Then
                        .Columns(K).DefaultCellStyle.Format = "n2"
                    ElseIf WKチェック < 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n1"
                    End If

                    If WKチェック >= 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n0"
                    End If

                Else

                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                End If

L0:
            ' Clears the pending error so that the handler set again at the top of the next pass
            ' can catch that column's error.
            On Error GoTo -1
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With

    End Sub
    ''' <summary>
    ''' Styles an EIQ matrix grid: numeric alignment and decimals come from row 0, and the first
    ''' eight columns get fixed widths.
    ''' </summary>
    Public Sub EIQマトリクス表Dgv整形(Dgv名 As DataGridView)

        With Dgv名
            ' Grids with more than 101 rows are left entirely unstyled, including the widths.
            If .RowCount - 1 > 100 Then
                Exit Sub
            End If

            .RowHeadersVisible = False  '行番号の表示の有無
            .AllowUserToAddRows = False   '一番下の新規行の表示は何も入力されていない時はしない
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            Dim WKチェック As Double

            For K As Integer = 0 To .ColumnCount - 1
                On Error GoTo L0

                Double.TryParse(.Item(K, 0).Value, WKチェック)
                If WKチェック > 0 Then


                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight


                    ' The scale reaches six decimals here. For example, 0.00005 skips the first
                    ' test and gets "n5".
                    If WKチェック < 0.00001 Then
                        .Columns(K).DefaultCellStyle.Format = "n6"

                    ElseIf WKチェック < 0.0001 Then
                        .Columns(K).DefaultCellStyle.Format = "n5"

                    ElseIf WKチェック < 0.001 Then
                        .Columns(K).DefaultCellStyle.Format = "n4"

                    ElseIf WKチェック < 0.01 Then
                        .Columns(K).DefaultCellStyle.Format = "n3"
                    ElseIf WKチェック < 0.1 Then
                        .Columns(K).DefaultCellStyle.Format = "n2"
                    ElseIf WKチェック < 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n1"
                    End If

                    If WKチェック >= 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n0"
                    End If

                Else

                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                End If

L0:
            Next

            ' Columns 0 to 3 are 82 pixels wide and columns 4 to 7 are 65, so the grid needs at
            ' least eight columns.
            For i As Integer = 0 To 3
                .Columns(i).Width = 82
            Next

            For i As Integer = 4 To 7
                .Columns(i).Width = 65
            Next

        End With

    End Sub

    ''' <summary>
    ''' Fills a DataSet table named by Mytable from MySQL and binds the grid to that table. Unlike
    ''' EIQ_Dgv表示, it reports failures to the user instead of throwing.
    ''' </summary>
    Public Sub DGV高速表示(Dgv名 As DataGridView, MySQL As String, Mytable As String)

        Dim cn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet("TABLEDATA")
        Dim Sql As String
        Dim MyDgv As DataGridView

        cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ";Persist Security Info=False"
        Sql = MySQL
        da = New OleDbDataAdapter(Sql, cn)

        MyDgv = Dgv名

        Try

            ' The adapter opens and closes the connection around Fill, and the new table takes the
            ' name given by Mytable.
            da.Fill(ds, Mytable)

            MyDgv.DataSource = ds.Tables(Mytable)
        Catch e As Exception
            ' The error message is shown and not rethrown. The grid keeps its previous DataSource,
            ' and the caller carries on as if the load had worked.
            MessageBox.Show(e.Message)

        End Try


        ds.Dispose()
        da.Dispose()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Same row-0 numeric styling as EIQマトリクス表Dgv整形 but without fixed widths; columns are
    ''' auto-sized to their content instead.
    ''' </summary>
    Public Sub Dgv整形(Dgv名 As DataGridView)

        With Dgv名


            ' More than 101 rows means no styling at all.
            If .RowCount - 1 > 100 Then
                Exit Sub
            End If

            .RowHeadersVisible = False  '行番号の表示の有無
            .AllowUserToAddRows = False   '一番下の新規行の表示は何も入力されていない時はしない
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


            Dim WKチェック As Double

            For K As Integer = 0 To .ColumnCount - 1
                On Error GoTo L0

                Double.TryParse(.Item(K, 0).Value, WKチェック)
                If WKチェック > 0 Then


                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight


                    If WKチェック < 0.00001 Then
                        .Columns(K).DefaultCellStyle.Format = "n6"

                    ElseIf WKチェック < 0.0001 Then
                        .Columns(K).DefaultCellStyle.Format = "n5"

                    ElseIf WKチェック < 0.001 Then
                        .Columns(K).DefaultCellStyle.Format = "n4"

                    ElseIf WKチェック < 0.01 Then
                        .Columns(K).DefaultCellStyle.Format = "n3"
                    ElseIf WKチェック < 0.1 Then
                        .Columns(K).DefaultCellStyle.Format = "n2"
                    ElseIf WKチェック < 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n1"
                    End If

                    If WKチェック >= 1 Then
                        .Columns(K).DefaultCellStyle.Format = "n0"
                    End If

                Else

                    .Columns(K).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                End If

L0:
            ' Resets the error state so that each column gets its own chance at the L0 handler.
            On Error GoTo -1
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With

    End Sub

    ''' <summary>
    ''' Replaces the grid's contents with a blank Int32 table, using the column count from
    ''' EIQ表I列MaxTb when it parses and 列数Max otherwise.
    ''' </summary>
    Public Sub DGV列行確保(Dgv名 As DataGridView, 列数Max As Integer, 行数Max As Integer)
        Dgv名.Columns.Clear()   '列の削除
        Dgv名.Rows.Clear()   '行の削除

        Dim WK最大列数 As Integer = 列数Max
        Dim I列 As Integer = 0

        ' TryParse overwrites WK最大列数 with 0 on failure, so the fallback assignment restores the
        ' parameter value.
        If Not Integer.TryParse(EIQ表I列MaxTb.Text, WK最大列数) Then
            WK最大列数 = 列数Max
        End If

        Dim newTable As DataTable = New DataTable

        ' Both loops include their upper bound. A maximum of 10 gives 11 columns named "1" to
        ' "11", and 行数Max 5 gives 6 rows.
        For i As Integer = 0 To WK最大列数
            I列 += 1

            newTable.Columns.Add(I列.ToString, System.Type.GetType("System.Int32"))
        Next

        For i As Integer = 0 To 行数Max

            newTable.Rows.Add(newTable.NewRow)

        Next

        Dim UpStart As Date = Now
        Dgv名.DataSource = newTable

        For i As Integer = 0 To WK最大列数
            ' Every column is set to 32 pixels, one per column index just created.
            Dgv名.Columns(i).Width = 32

        Next

        Dim UpEND As Date = Now

    End Sub

    ''' <summary>
    ''' A DataGridView rejects a total FillWeight above 65535. At the default of 100 that caps a
    ''' grid near 655 columns; at 10, about 6553 columns fit.
    ''' </summary>
    Private Sub EIQ表Dgv_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles EIQ表1Dgv.ColumnAdded

        If e.Column.FillWeight <> 10 Then
            e.Column.FillWeight = 10
        End If

    End Sub

    ''' <summary>
    ''' Loads MySQL into 作業Dgv and shows the table name beside it. Errors are not caught here and
    ''' reach the caller.
    ''' </summary>
    Public Sub 作業Dgv読込(MyTable As String, MySQL As String)

        Dim Dtable As DataTable = New DataTable
        'コネクション文字列を指定したOleDbConnectionStringBuilderオブジェクトを作成する
        Dim _connectionString As OleDbConnectionStringBuilder = New OleDbConnectionStringBuilder

        'プロバイダを指定する
        _connectionString.Provider = "Microsoft.ACE.OLEDB.12.0"

        'データベース名にフルパスを指定する
        _connectionString.DataSource = Tera計算参考K1.MyDB


        Using conn As OleDbConnection = New OleDbConnection(_connectionString.ConnectionString)

            '作成するコマンドのテキストを指定して、com変数にコマンドを作成する
            Using com As OleDbCommand = New OleDbCommand(MySQL, conn)

                'アダプタを用いてデータテーブルにSELECTコマンドの実行結果を貼り付ける
                Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter

                'コマンドオブジェクトをアダプタオブジェクトのSelectCommandプロパティにセットする
                dataAdapter.SelectCommand = com
                dataAdapter.Fill(Dtable)

                'フィールドデータをデータグリッドビューにセットする
                Me.作業Dgv.DataSource = Dtable

            End Using
        End Using

        Dtable.Dispose()

        ' The label is set only after a successful load, so it names the table actually shown.
        Me.作業テーブル名Tb.Text = MyTable

    End Sub

End Class
