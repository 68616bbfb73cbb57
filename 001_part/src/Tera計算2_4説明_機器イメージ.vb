''' <summary>
''' Closes itself when 閉じるBｔ is clicked; it holds no other logic.
''' </summary>
Public Class Tera計算2_4説明_機器イメージ

    Private Sub 閉じるBｔ_Click(sender As Object, e As EventArgs) Handles 閉じるBｔ.Click
        Me.Close()
    End Sub
End Class
