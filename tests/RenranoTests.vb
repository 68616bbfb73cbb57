Imports Xunit
Imports OfficeOpenXml
Imports p0 = Renrano.メニューK1

''' <summary>
''' Classes in the same xUnit collection run one after another and share the Part入力 fixture, which
''' xUnit passes to the constructor.
''' </summary>
<Collection("001の入力")>
Public Class RenranoTests

    ''' <summary>
    ''' Provides the path of the database as it stands after the data-creation step.
    ''' </summary>
    Private ReadOnly 入力 As Part入力

    Public Sub New(ByVal 入力 As Part入力)
        Me.入力 = 入力
    End Sub

    <Fact>
    Public Sub R1_起動でデータフォルダーと設定を表示する()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            Assert.Equal("C:\Tera計算Data", f.保存フォルダー1Tb.Text)
            ' SoftDataPath is shared module state in メニューK1 and is set when the menu loads.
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
            ' Cell B1 of 設定1 holds the agreement flag as a Boolean.
            Assert.Equal(True, p.Workbook.Worksheets("設定1").Cells(1, 2).Value)
        End Using
        ' The shared values are reset so the next form has to read them back from the workbook,
        ' not from memory.
        p0.使用条件了承Chk = False
        p0.登録者名 = ""
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            Assert.True(f.使用条件承諾Cb.Checked)
            ' The name typed into 登録者名1Tb comes back in 登録者名Tb.
            Assert.Equal("物流太郎", f.登録者名Tb.Text)
        End Using
    End Sub

    <Fact>
    Public Sub R3_了承が無いと画面を開かない()
        実行フォルダー準備()
        Using f As New Renrano.Tera計算教メニューFrom()
            表示(f)
            ' If the number of open forms is the same before and after the click, nothing was
            ' opened.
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
            'ボタン名 と 開く画面の型。002 の画面は見本のテーブルを読み、001 の画面は Load で T610 などを読むので、
            '途中で Rennevik と データ作成 の後のデータベースに置き換える (Rennevik は開くと T*/My* テーブルを消すので最後)
            Dim ボタンと画面() As String = {
                "Tera計算1_出荷データ分析開始Bt Tera計算1.出荷データ分析F",
                "Tera計算1_物流機器の割付Bt Tera計算1.設備割付From",
                "Tera計算1_物流機器の必要能力Bt Tera計算1.物流機器設備の必要能力From",
                "Tera計算_フロー図で確認Bt Tera計算1.フロー図で確認F",
                "Tera計算参考_EIQTb EIQ参考.Tera計算参考_EIQFrom",
                "Tera計算参考_従来計算Bt EIQ参考.Tera計算参考_従来計算F",
                "UtilitySoftBt RalveDex.Tera計算3_Uty0メニューF",
                "手計算方法Bt RalveDex.T3_1_手計算方法F",
                "入荷スペースBt RalveDex.T3_2入荷From",
                "出荷梱包物量Bt RalveDex.T3_3出荷梱包物量From",
                "出荷スペースBt RalveDex.T3_4出荷スペースFrom",
                "PL積付と保管量Bt RalveDex.パレット積付計算と保管PL計算F",
                "トラック軌跡計算Bt RalveDex.トラック軌道計算From",
                "バラ出荷コンテナ計算Bt RalveDex.バラ出荷コンテナ計算F",
                "フォーク積付通路幅Bt RalveDex.積付通路幅計算From",
                "機器設備の面積計算Bt 設置面積計算.面積計算メニュー画面F",
                "ケース_Ass面積 設置面積計算.ケース自動倉庫計算F",
                "バケット_Ass面積Bt 設置面積計算.バケット自動倉庫F",
                "仕分機面積Bt 設置面積計算.仕分機F",
                "手仕分け面積Bt 設置面積計算.手仕分け計算F",
                "データ作成後",
                "配送センター規模計算Bt 配送センター規模計算.Tera計算2メニュー画面F",
                "Tera計算1_在庫入荷量の推定Bt Tera計算1.在庫入荷量の推定From",
                "検品梱包スペース計算Bt 設置面積計算.検品梱包スペースF",
                "PL_Ass面積Bt 設置面積計算.PL_Ass計算F",
                "PL固定棚面積Bt 設置面積計算.PL固定棚F",
                "電動棚面積 設置面積計算.電動棚面積計算F",
                "フロー棚面積Bt 設置面積計算.フロー棚計算F",
                "中量棚面積Bt 設置面積計算.中量棚計算F",
                "Rennevik_データ加工Bt Rennevik.Rennevik_出荷データ加工F"}
            ' Entries run in order, and the marker entry swaps the database partway through.
            For Each b In ボタンと画面
                If b = "データ作成後" Then
                    ' Overwriting is allowed, so every later form reads the post-creation
                    ' database.
                    IO.File.Copy(入力.データ作成後, PartTests.DB, True)
                    Continue For
                End If
                ' The text before the single space is the button property; the text after it is
                ' the full type name of the form.
                Dim 名前() As String = b.Split(" "c)
                押す(CType(f.GetType().GetProperty(名前(0), Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Control))
                ' The timer records a modal form's full type name before closing it, so the last
                ' entry must be the form this button opened.
                Assert.Equal(名前(1), 開いた画面.Last())
            Next
        End Using
    End Sub

End Class
