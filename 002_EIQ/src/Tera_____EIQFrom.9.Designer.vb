Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

End Class
