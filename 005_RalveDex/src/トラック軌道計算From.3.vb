Partial Public Class トラック軌道計算From

    Private Sub トラック寸法読込()
    End Sub

    Private Sub セミトレーラ寸法読込()
    End Sub

    Private Sub トラック寸法読込2()
    End Sub

    Private Sub 車種選択Cb設定2()
    End Sub

    Private Sub トラック車体座標計算()
    End Sub

    Private Sub クリアランス計算()
    End Sub

    Private Sub トラック縮尺寸法()
    End Sub

    Private Sub トラック軌跡図_旋回前の停車位置()
    End Sub

    Private Sub トラック軌跡図_直進旋回()
    End Sub

End Class
