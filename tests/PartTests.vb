Imports Xunit
Imports 配送センター規模計算

Public Class PartTests

    <Fact>
    Public Sub 試し_画面を作る()
        実行フォルダー準備()
        Using f As New 配送センター規模計算_改5From()
        End Using
        Using f As New Tera計算2メニュー画面F()
            表示(f)
        End Using
    End Sub

End Class
