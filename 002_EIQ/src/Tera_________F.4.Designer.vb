Partial Class Tera計算参考_従来計算F
    Inherits System.Windows.Forms.Form

End Class
