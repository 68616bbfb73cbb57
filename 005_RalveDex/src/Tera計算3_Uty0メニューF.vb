''' <summary>
''' Acts as a menu: each button handler creates one calculation form, shows it modally with this
''' form as owner, and disposes it after it closes, so no child outlives its handler. Another button
''' closes the menu, and loading sets a label to fixed text.
''' </summary>
Public Class Tera計算3_Uty0メニューF

    Private Sub 手計算方法Bt_Click(sender As Object, e As EventArgs) Handles 手計算方法Bt.Click
        Dim Fm = New T3_1_手計算方法F
        ' ShowDialog blocks until the child closes, and a form shown modally is only hidden on
        ' close, not disposed, so the following Dispose is what frees it.
        Fm.ShowDialog(Me)
        Fm.Dispose()
    End Sub

    Private Sub 入荷スペースBt_Click(sender As Object, e As EventArgs) Handles 入荷スペースBt.Click
        Dim Fm = New T3_2入荷From
        Fm.ShowDialog(Me)
        Fm.Dispose()
    End Sub

    Private Sub 出荷梱包物量Bt_Click(sender As Object, e As EventArgs) Handles 出荷梱包物量Bt.Click
        Dim Fm = New T3_3出荷梱包物量From
        Fm.ShowDialog(Me)
        Fm.Dispose()

    End Sub

    Private Sub 出荷スペースBt_Click(sender As Object, e As EventArgs) Handles 出荷スペースBt.Click
        Dim Fm = New T3_4出荷スペースFrom
        Fm.ShowDialog(Me)
        Fm.Dispose()

    End Sub

    Private Sub トラック軌跡計算Tb_Click(sender As Object, e As EventArgs) Handles トラック軌跡計算Tb.Click
        Dim Fm = New トラック軌道計算From
        Fm.ShowDialog(Me)
        Fm.Dispose()

    End Sub

    Private Sub バラ出荷コンテナ計算Tb_Click(sender As Object, e As EventArgs) Handles バラ出荷コンテナ計算Tb.Click
        Dim Fm = New バラ出荷コンテナ計算F
        Fm.ShowDialog(Me)
        Fm.Dispose()
    End Sub

    Private Sub パレット積付計算と保管PL計算Bt_Click(sender As Object, e As EventArgs) Handles パレット積付計算と保管PL計算Bt.Click
        Dim Fm = New パレット積付計算と保管PL計算F
        Fm.ShowDialog(Me)
        Fm.Dispose()

    End Sub


    Private Sub 直角積付通路幅計算Bt_Click(sender As Object, e As EventArgs) Handles 直角積付通路幅計算Bt.Click
        Dim Fm = New 積付通路幅計算From
        Fm.ShowDialog(Me)
        Fm.Dispose()
    End Sub

    Private Sub プログラム終了Bt_Click(sender As Object, e As EventArgs) Handles プログラム終了Bt.Click
        ' Closes only this menu; no child can still be open here because each one runs modally.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The label text is a fixed literal set on every load and is not checked against anything.
    ''' </summary>
    Private Sub Tera計算3_Uty0メニューF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        使用期限L.Text = "使用期限 2026/12/31"

    End Sub

End Class
