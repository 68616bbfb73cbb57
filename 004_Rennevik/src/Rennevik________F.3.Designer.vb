Partial Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

End Class
