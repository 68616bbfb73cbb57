' ユーティリティメニュー (Tera計算3_Uty0メニューF) から開かれるが、最初のコミットに中身の無い画面
Public Class T3_1_手計算方法F
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each of these three forms does only one thing when it is created: it sets its window title
    ''' to the class name as text.
    ''' </summary>
    Public Sub New()
        Me.Text = "T3_1_手計算方法F"
    End Sub
End Class

Public Class T3_3出荷梱包物量From
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Me.Text = "T3_3出荷梱包物量From"
    End Sub
End Class

Public Class パレット積付計算と保管PL計算F
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Me.Text = "パレット積付計算と保管PL計算F"
    End Sub
End Class
