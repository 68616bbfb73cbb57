' Renrano のメニューが開く画面: Tera計算参考_EIQFrom の該当タブを開いた状態で表示する
Namespace Global.Tera計算1

    ''' <summary>
    ''' Each class here is the same inherited form and differs only in which page its constructor
    ''' passes to タブ選択; VB runs the base constructor before that call.
    ''' </summary>
    Public Class 出荷データ分析F
        Inherits EIQ参考.Tera計算参考_EIQFrom
        ''' <summary>
        ''' The page is chosen by position, so whichever page comes first in EIQTc is used.
        ''' </summary>
        Public Sub New()
            タブ選択(EIQTc.TabPages(0))
        End Sub
    End Class

    Public Class 設備割付From
        Inherits EIQ参考.Tera計算参考_EIQFrom
        Public Sub New()
            タブ選択(設備機器割付Tp)
        End Sub
    End Class

    Public Class 物流機器設備の必要能力From
        Inherits EIQ参考.Tera計算参考_EIQFrom
        Public Sub New()
            タブ選択(設備割付計算Tp)
        End Sub
    End Class

    Public Class フロー図で確認F
        Inherits EIQ参考.Tera計算参考_EIQFrom
        Public Sub New()
            タブ選択(フロー図作成Tp)
        End Sub
    End Class

End Namespace
