Imports Xunit
Imports RalveDex

''' <summary>
''' 005_RalveDex のユーティリティ計算 U4 (トラック軌道計算From)、U5 (積付通路幅計算From)、U6 (バラ出荷コンテナ計算F)
''' </summary>
Public Class RalveDexU4U6Tests

    <Fact>
    Public Sub U4_車種を選び計算開始で車体座標とクリアランスと軌跡図を出す()
        実行フォルダー準備()
        Using f As New トラック軌道計算From()
            表示(f)
            ' Both vehicle lists hold nine types, and the first one defaults to the 2T standard
            ' cab.
            Assert.Equal(9, f.車種選択Cb.Items.Count)
            Assert.Equal("2T 標準キャブ 標準ボディ", f.車種選択Cb.Text)
            Assert.Equal(9, f.車種選択2Cb.Items.Count)
            f.車種選択Cb.Text = "4T カーゴ 標準幅 フルキャブ"
            押す(f.計算開始Bt)
            ' The dimensions shown after the press are those of the 4T full-cab cargo chosen
            ' above.
            Assert.Equal("4250", f.直進Tb.Text)
            Assert.Equal("2240", f.車体幅Tb.Text)
            Assert.Equal("8450", f.車体長Tb.Text)
            Assert.Equal("3000", f.車両ピッチ1Tb.Text)
            Assert.Equal("760", f.車間1Tb.Text)
            Assert.Equal("49", f.車間1クリアランスTb.Text)
            Assert.Equal("967", f.車間2クリアランスTb.Text)
            ' Here the required turning width is 500 more than the turning width: 7156 − 6656.
            Assert.Equal("6656", f.旋回幅Tb.Text)
            Assert.Equal("7156", f.必要旋回幅Tb.Text)
            ' There are nine coordinate rows, cell (0,2) of the scale grid holds "Pb", and the
            ' trajectory picture box receives an image.
            Assert.Equal(9, f.トラック車体座標Dgv.RowCount)
            Assert.Equal("Pb", f.トラック縮尺Dgv(0, 2).Value)
            Assert.NotNull(f.トラックの軌跡図Pb.Image)
        End Using
    End Sub

    <Fact>
    Public Sub U4_三角関数の説明は第2象限の点を旋回させ閉じるボタンで閉じる()
        実行フォルダー準備()
        Using f As New トラック軌道計算From()
            表示(f)
            押す(f.三角関数_説明開始Bt)
            ' The sample point (4000, 3000) lies at atan(3000/4000) = 36.87°. Mirrored to (−4000,
            ' 3000) it sits at 180 − 36.87 = 143.13°, 5000 from the origin.
            Assert.Equal("4000", f.xTb.Text)
            Assert.Equal("36.87", f.角度Tb.Text)
            Assert.Equal("-4000", f.x1Tb.Text)
            Assert.Equal("3000", f.y1Tb.Text)
            Assert.Equal("143.13", f.着床時P1角度Bt.Text)
            ' (−3087, 3933) is still about 5000 from the origin, at about 128.13°, i.e. turned 15°
            ' toward the positive y axis.
            Assert.Equal("-3087", f.x2Tb.Text)
            Assert.Equal("3933", f.y2Tb.Text)
            ' (−3500, 3700) and (−2423, 4480) are both about 5093 from the origin, the second
            ' about 15° nearer the positive y axis than the first.
            Assert.Equal("-3500", f.x3Tb.Text)
            Assert.Equal("3700", f.y3Tb.Text)
            Assert.Equal("-2423", f.x4Tb.Text)
            Assert.Equal("4480", f.y4Tb.Text)
            押す(f.トラック軌跡計算_閉じるBt)
            ' After the close press the form is hidden, and the Using block still disposes it.
            Assert.False(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub U5_リーチ型の型式からRを求め再計算は未記入と範囲外を知らせる()
        実行フォルダー準備()
        Using f As New 積付通路幅計算From()
            表示(f)
            ' There are three reach types, and RB10 is the default.
            Assert.Equal(3, f.車種Cbox.Items.Count)
            Assert.Equal("RB10", f.車種Cbox.Text)
            Assert.Equal("390", f.BOTb.Text)
            ' R − R2 is 2858 − 898 = 1960 before and 2939 − 979 = 1960 after PD becomes 1200, so
            ' the change raises R2 and R by the same 81.
            Assert.Equal("898", f.R2Tb.Text)
            Assert.Equal("2858", f.RTb.Text)
            f.PDTb.Text = "1200"
            押す(f.Text再計算Tb)
            Assert.Equal("979", f.R2Tb.Text)
            Assert.Equal("2939", f.RTb.Text)
            ' Three bad clearances are tried in turn: 600, which is out of range, an empty box,
            ' and "2O0" with a letter O. The messages are expected in that order.
            f.CTb.Text = "600"
            押す(f.Text再計算Tb)
            f.CTb.Text = ""
            押す(f.Text再計算Tb)
            f.CTb.Text = "2O0"
            押す(f.Text再計算Tb)
            Assert.Equal({"クリアランス誤記入？", "クリアランス未記入", "クリアランス誤記入？"}, メッセージ)
            ' R keeps the last good result, 2939, through all three refusals.
            Assert.Equal("2939", f.RTb.Text)
            押す(f.リーチ閉じるBt)
        End Using
    End Sub

    <Fact>
    Public Sub U5_閉じてからもう一度開ける()
        実行フォルダー準備()
        Dim f As New 積付通路幅計算From()
        表示(f)
        押す(f.リーチ閉じるBt)
        ' The first instance is disposed before the second is made; the second must open and again
        ' default to RB10.
        f.Dispose()
        Using f2 As New 積付通路幅計算From()
            表示(f2)
            Assert.Equal("RB10", f2.車種Cbox.Text)
            押す(f2.リーチ閉じるBt)
        End Using
    End Sub

    <Fact>
    Public Sub U6_出荷日を選び開始でEランク別コンテナ数とPL換算を出す()
        実行フォルダー準備()
        Using f As New バラ出荷コンテナ計算F()
            表示(f)
            ' There are seven shipping dates; the first is selected and its computed container
            ' volume is shown before starting.
            Assert.Equal(7, f.出荷日Cb.Items.Count)
            Assert.Equal("2023/04/03", f.出荷日Cb.Text)
            Assert.Equal("0.0335", f.出荷コンテナ計算容積Tb.Text)
            押す(f.コンテナ容積計算_開始)
            Assert.Empty(メッセージ)
            Assert.Equal("10", f.K1_I_計Tb.Text)
            Assert.Equal("10", f.K1_E_計Tb.Text)
            ' The label shows 22 by default and 18 after the rounding option is chosen, matching
            ' columns 5 and 4 of row 5.
            Assert.Equal(22.0, CDbl(f.コンテナ容積計算コンテナ数Dgv(5, 5).Value))
            Assert.Equal(18.0, CDbl(f.コンテナ容積計算コンテナ数Dgv(4, 5).Value))
            Assert.Equal("22", f.実コンテナ数L.Text)
            Assert.Equal("0.7", f.実コンテナPL換算L.Text)
            Assert.Equal("0.1", f.空コンテナPL換算L.Text)
            ' Checking the radio button alone updates the label, with no new start press.
            f.バラ出荷容器_四捨五入Rb.Checked = True
            Assert.Equal("18", f.実コンテナ数L.Text)
            ' 充填率を打つ途中の数値でない文字は計算容積を変えない
            Dim 容積 = f.出荷コンテナ計算容積Tb.Text
            ' "8a" is not a number, so the volume must keep its previous value.
            f.出荷コンテナ充填率Tb.Text = "8a"
            Assert.Equal(容積, f.出荷コンテナ計算容積Tb.Text)
            ' その日に I ランク B のアイテムが無くても、他のランクは自分の欄に入り B は 0
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, T3_UtilitySoft.MyDB))
                cn.Open()
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("DELETE FROM T400_EIQ加工データ WHERE 出荷日 = '2023/04/03' AND B行Iランク = 'B'", cn)
                    cmd.ExecuteNonQuery()
                End Using
                ' D's value is captured before the rerun so it can be compared once the B rows are
                ' gone.
                Dim D = f.K1_I_DTb.Text
                押す(f.コンテナ容積計算_開始)
                ' B shows 0 and D keeps its value, so the remaining ranks are not shifted into B's
                ' box.
                Assert.Equal({"0", D}, {f.K1_I_BTb.Text, f.K1_I_DTb.Text})
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub U5_カウンター型も選んだ型式でRを求め再計算と一致しリーチ型は自力入力で再計算できる()
        実行フォルダー準備()
        ' カウンター型の行はリーチ量の欄が空でもよい
        Using p As New OfficeOpenXml.ExcelPackage(New IO.FileInfo("C:\Tera計算Data\フォーク積付通路計算\フォークリフト車種.xlsx"))
            p.Workbook.Worksheets("カタログDat").Cells("K5").Value = Nothing
            p.Save()
        End Using
        Using f As New 積付通路幅計算From()
            表示(f)
            f.カウンター3輪型Rb.Checked = True
            ' Each radio button selects its first model and computes R at once: FB10-3 gives 3130
            ' and FD15 gives 3915.
            Assert.Equal("FB10-3", f.車種Cbox.Text)
            Assert.Equal("1230", f.R2Tb.Text)
            Assert.Equal("3130", f.RTb.Text)
            f.カウンター4輪型Rb.Checked = True
            Assert.Equal("FD15", f.車種Cbox.Text)
            Assert.Equal("3915", f.RTb.Text)
            押す(f.Text再計算Tb)
            ' Recalculating FD15 from its filled fields gives the same 3915, so the catalogue
            ' value and the calculation agree.
            Assert.Equal("3915", f.RTb.Text)
            ' 手で入れたカウンター型 (リーチストロークの欄は空で隠れている)
            押す(f.Text数値クリアBt)
            f.車体全幅Tb.Text = "1100"
            f.R1Tb.Text = "2000"
            f.PWTb.Text = "1100"
            f.PDTb.Text = "1100"
            f.FOTb.Text = "420"
            f.CTb.Text = "200"
            押す(f.Text再計算Tb)
            Assert.Empty(メッセージ)
            ' With every field entered by hand and the reach stroke left empty, the counter type
            ' gives R 3956 and raises no message.
            Assert.Equal("3956", f.RTb.Text)
            f.リーチ型Rb.Checked = True
            押す(f.Text数値クリアBt)
            f.車体全幅Tb.Text = "1090"
            f.R1Tb.Text = "1650"
            f.PWTb.Text = "1200"
            f.PDTb.Text = "1000"
            f.RSTb.Text = "620"
            f.FOTb.Text = "210"
            f.CTb.Text = "250"
            押す(f.Text再計算Tb)
            ' After switching type and clearing again, BO, R2 and R come only from the seven
            ' values entered just above.
            Assert.Equal("410", f.BOTb.Text)
            Assert.Equal("841", f.R2Tb.Text)
            Assert.Equal("2991", f.RTb.Text)
            押す(f.リーチ閉じるBt)
        End Using
    End Sub

End Class
