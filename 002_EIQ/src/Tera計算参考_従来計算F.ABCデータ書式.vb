' Formats a DataGridView for ABC data by giving each column an alignment and number format, then
' sizing columns and rows to their contents. A button closes the form, and Dispose releases the
' designer's components before the base form's resources.
Partial Public Class Tera計算参考_従来計算F
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Public Sub Dgv_ABCデータ書式(Dgv名)
        ' The parameter is untyped, so the argument is converted here. Anything other than a
        ' DataGridView throws at this point.
        Dim Dgv As DataGridView = Dgv名
        With Dgv
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
        End With
        ' DataGridViewCellStyle オブジェクトの作成
        Dim dataGridViewCellStyle1 As New DataGridViewCellStyle()
        Dim dataGridViewCellStyle9 As New DataGridViewCellStyle()
        Dim dataGridViewCellStyle2 As New DataGridViewCellStyle()
        Dim dataGridViewCellStyle3 As New DataGridViewCellStyle()
        Dim dataGridViewCellStyle4 As New DataGridViewCellStyle()
        dataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.BottomRight
        dataGridViewCellStyle9.Format = "N0"
        dataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight
        dataGridViewCellStyle2.Format = "P1"
        dataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.BottomLeft
        Dim Cn, Rn As Integer
        ' Cn is the last column index; a grid with no columns gives -1, so the loop below does
        ' nothing.
        Cn = Dgv.ColumnCount - 1
        Rn = Dgv.RowCount

        '見出しは中央
        For c = 0 To Cn
            ' Columns 0 and 5 are centered. Column 3 shows a one-decimal percent (0.1234 becomes
            ' 12.3%). Every other column rounds to a grouped integer (12345.6 becomes 12,346).
            If c = 0 Or c = 5 Then
                Dgv.Columns(c).DefaultCellStyle = dataGridViewCellStyle1
            ElseIf c = 3 Then
                Dgv.Columns(c).DefaultCellStyle = dataGridViewCellStyle2
            Else
                Dgv.Columns(c).DefaultCellStyle = dataGridViewCellStyle9
            End If
        Next

        With Dgv
            '項目サイズを自動調整する
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            '行の高さを自動調整
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
    End Sub


    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Call Close()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
