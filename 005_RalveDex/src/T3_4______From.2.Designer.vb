Partial Class T3_4出荷スペースFrom
    Inherits System.Windows.Forms.Form

End Class
