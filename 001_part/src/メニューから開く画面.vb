' Renrano のメニューが開く画面: 配送センター規模計算_改5From の該当タブを開いた状態で表示する
Namespace Global.Tera計算1

    ''' <summary>
    ''' Inherits the whole calculation form, so every field and tab page of 配送センター規模計算_改5From comes
    ''' with it, and the menu classes here differ only in the tab passed to タブ選択.
    ''' </summary>
    Public Class 在庫入荷量の推定From
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        ''' <summary>
        ''' The implicit base constructor runs before this body, so タブ選択 is called on a fully
        ''' constructed base form.
        ''' </summary>
        Public Sub New()
            タブ選択(在庫量の推定Tbp)
        End Sub
    End Class

End Namespace

Namespace Global.設置面積計算

    ''' <summary>
    ''' Each of the six classes in this namespace that inherit the calculation form follows the same
    ''' pattern, each with its own tab page.
    ''' </summary>
    Public Class 検品梱包スペースF
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(バラ出荷の検品梱包Tp)
        End Sub
    End Class

    Public Class PL_Ass計算F
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(PL自動倉庫Tp)
        End Sub
    End Class

    Public Class PL固定棚F
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(固定PL棚Tp)
        End Sub
    End Class

    Public Class 電動棚面積計算F
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(PL電動棚１Tp)
        End Sub
    End Class

    Public Class フロー棚計算F
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(A1フロー棚仕様Tp)
        End Sub
    End Class

    Public Class 中量棚計算F
        Inherits 配送センター規模計算.配送センター規模計算_改5From
        Public Sub New()
            タブ選択(A1中量棚仕様Tp)
        End Sub
    End Class

    '対応する画面が無いもの
    Public Class 面積計算メニュー画面F
        Inherits System.Windows.Forms.Form
        Public Sub New()
            ' The constructor sets only the caption, which is the class name itself, and the four
            ' forms below do the same.
            Me.Text = "面積計算メニュー画面F"
        End Sub
    End Class

    Public Class ケース自動倉庫計算F
        Inherits System.Windows.Forms.Form
        Public Sub New()
            Me.Text = "ケース自動倉庫計算F"
        End Sub
    End Class

    Public Class バケット自動倉庫F
        Inherits System.Windows.Forms.Form
        Public Sub New()
            Me.Text = "バケット自動倉庫F"
        End Sub
    End Class

    Public Class 仕分機F
        Inherits System.Windows.Forms.Form
        Public Sub New()
            Me.Text = "仕分機F"
        End Sub
    End Class

    Public Class 手仕分け計算F
        Inherits System.Windows.Forms.Form
        Public Sub New()
            Me.Text = "手仕分け計算F"
        End Sub
    End Class

End Namespace
