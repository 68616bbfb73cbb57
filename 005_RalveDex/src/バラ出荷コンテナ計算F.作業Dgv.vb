' Runs an SQL query against the database at MyDB, binds the result to 作業Dgv, and then copies 作業Dgv
' into a display grid chosen by the caller. 作業Dgv読込 has to run before the display routine, because
' that routine reads only 作業Dgv's columns and rows. In the display grid, row 0 holds the column
' header texts, the data follows one row lower, and the shaded last row holds the column totals.
Partial Public Class バラ出荷コンテナ計算F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 作業Dgvに指定されたSQLから抽出したデータをバインドする
    ''' </summary>
    Private Sub 作業Dgv読込(MyTable As String, MySQL As String)
        Dim wb As New DataTable
        Dim 接続文字 As New Data.OleDb.OleDbConnectionStringBuilder

        With 接続文字
            .Provider = "Microsoft.ACE.OLEDB.12.0"
            .DataSource = MyDB
        End With

        ' Both Using blocks dispose of the command and the connection even if Fill throws. Fill
        ' opens the closed connection itself and closes it again afterwards.
        Using 接続 As New Data.OleDb.OleDbConnection(接続文字.ConnectionString)
            Using 指示 As New Data.OleDb.OleDbCommand(MySQL, 接続)
                Dim 抽出し As New Data.OleDb.OleDbDataAdapter()
                抽出し.SelectCommand = 指示
                抽出し.Fill(wb)
                作業Dgv.DataSource = wb
            End Using '指示Using
        End Using  '接続Using
        接続文字 = Nothing
        wb.Dispose()
        作業テーブル名Tb.Text = MyTable
    End Sub

    ''' <summary>
    ''' 作業Dgvから画面Dgvへデータを転送する
    ''' </summary>
    Private Sub 作業Dgvから画面Dgv表示(Dgv名 As DataGridView, 集計方法 As String)
        Dim y As Integer
        Dim x As Integer
        Dim hang As Integer
        Dim retu As Integer

        Dim 縦入力値 As Double = 0

        With Dgv名
            .Font = New Font("MS UI Gothic", 9)
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns.Clear()
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            retu = 作業Dgv.Columns.Count

            .ColumnCount = retu
            hang = 作業Dgv.Rows.Count

            ' The extra row is for the header texts. Data row y is placed in row y+1, so the last
            ' index is hang.
            .RowCount = hang + 1

            For x = 0 To retu - 1
                .Item(x, 0).Value = 作業Dgv.Columns(x).HeaderText
                .Columns(x).DefaultCellStyle.Format = "#,0"
                .Columns(x).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
            .Rows(0).DefaultCellStyle.BackColor = Color.Gainsboro
            .Rows(hang).DefaultCellStyle.BackColor = Color.Gainsboro


            For x = 0 To retu - 1
                .Columns(x).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                For y = 0 To hang - 1
                    ' Column 0 and the first data row are only copied. Every other cell is also
                    ' added to the running total for its column.
                    If y < 1 Or x < 1 Then
                        .Item(x, y + 1).Value = 作業Dgv.Item(x, y).Value
                    Else
                        ' Null cells are skipped; CDbl throws if a summed cell is not numeric.
                        .Item(x, y + 1).Value = 作業Dgv.Item(x, y).Value
                        If Not IsDBNull(作業Dgv(x, y).Value) Then 縦入力値 += CDbl(作業Dgv(x, y).Value)
                    End If
                Next

                ' After the inner loop, y equals hang, so the total goes into the last row. For
                ' example, with hang 3, rows 1 and 2 of 作業Dgv are summed into row 3 for each
                ' column after column 0.
                If x > 0 Then
                    .Item(x, y).Value = 縦入力値
                    縦入力値 = 0
                End If
            Next

            ' 集計方法 only decides the label in column 0. The totals are written either way.
            If 集計方法 = "縦計" Then .Item(0, hang).Value = "縦計"

        End With
    End Sub

End Class
