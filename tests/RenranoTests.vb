Imports Xunit
Imports OfficeOpenXml
Imports p0 = Renrano.メニューK1

Public Class RenranoTests

    <Fact>
    Public Sub R1_起動でデータフォルダーと設定を表示する()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            Assert.Equal("C:\Tera計算Data", f.保存フォルダー1Tb.Text)
            Assert.Equal("C:\Tera計算Data\SoftData", p0.SoftDataPath)
            Assert.False(f.使用条件承諾Cb.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub R2_設定の保存で了承と登録者名を書き込み次の起動で読み戻す()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            f.使用条件承諾Cb.Checked = True
            f.登録者名1Tb.Text = "物流太郎"
            押す(f.設定の保存Bt)
        End Using
        Assert.Contains("設定及び使用条件承諾有無が保存されました。", メッセージ)
        Using p As New ExcelPackage(New IO.FileInfo("C:\Tera計算Data\SoftData\設定.xlsx"))
            Assert.Equal(True, p.Workbook.Worksheets("設定1").Cells(1, 2).Value)
        End Using
        p0.使用条件了承Chk = False
        p0.登録者名 = ""
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            Assert.True(f.使用条件承諾Cb.Checked)
            Assert.Equal("物流太郎", f.登録者名Tb.Text)
        End Using
    End Sub

    <Fact>
    Public Sub R3_了承が無いと画面を開かない()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            Dim 開いている画面数 = Application.OpenForms.Count
            押す(f.Rennevik_データ加工Bt)
            Assert.Contains("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください", メッセージ)
            Assert.Equal(開いている画面数, Application.OpenForms.Count)
        End Using
    End Sub

    <Fact>
    Public Sub R4_了承後は各ボタンがその画面を開く()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            f.使用条件承諾Cb.Checked = True
            押す(f.設定の保存Bt)
            モーダル画面を閉じる = True
            Dim ボタンと画面 As New List(Of Tuple(Of Control, String)) From {
                Tuple.Create(Of Control, String)(f.UtilitySoftBt, "RalveDex.Tera計算3_Uty0メニューF"),
                Tuple.Create(Of Control, String)(f.入荷スペースBt, "RalveDex.T3_2入荷From"),
                Tuple.Create(Of Control, String)(f.仕分機面積Bt, "設置面積計算.仕分機F")}
            For Each b In ボタンと画面
                押す(b.Item1)
                Assert.Equal(b.Item2, 開いた画面.Last())
            Next
        End Using
    End Sub

End Class
