Partial Public Class T3_4出荷スペースFrom

    Private Sub 出荷スペースとバース数集計()
    End Sub

End Class
