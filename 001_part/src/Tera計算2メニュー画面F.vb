''' <summary>
''' Menu form that runs Tera計算k1.ファイル確認 on load, puts Tera計算k1.会社及び有効期限 into 著作権L, opens each tool
''' form modally, then disposes it.
''' </summary>
Public Class Tera計算2メニュー画面F
    Private Sub Tera計算2開始画面F_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Tera計算k1.ファイル確認()
        著作権L.Text = Tera計算k1.会社及び有効期限
    End Sub

    Private Sub Tera計算2_データ加工Bt_Click(sender As Object, e As EventArgs) Handles Tera計算2_データ加工Bt.Click
        Dim frm As New Tera計算2用データ作成F
        frm.ShowDialog(Me)
        ' ShowDialog blocks until the child form closes, so disposal only happens once the user is
        ' done with it.
        frm.Dispose()
    End Sub

    Private Sub Tera計算2_規模計算Tb_Click(sender As Object, e As EventArgs) Handles Tera計算2_規模計算Tb.Click
        Dim frm As New 配送センター規模計算_改5From
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub

    Private Sub メニュー画面へBt_Click(sender As Object, e As EventArgs) Handles メニュー画面へBt.Click
        Me.Close()
    End Sub
End Class
