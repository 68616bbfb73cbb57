Partial Class バラ出荷コンテナ計算F
    Inherits System.Windows.Forms.Form

End Class
