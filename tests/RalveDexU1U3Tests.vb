Imports Xunit

''' <summary>
''' 005_RalveDex のユーティリティ: U1 メニュー、U2 入荷スペース (T3_2入荷From)、U3 出荷スペース (T3_4出荷スペースFrom)
''' </summary>
Public Class RalveDexU1U3Tests

    ''' <summary>トラック軌跡・バラ出荷コンテナ・積付通路幅の 3 画面のボタンは、それぞれの画面の仕事 (U4-U6) のテストで試す</summary>
    <Fact>
    Public Sub U1_ユーティリティメニューの各ボタンがその画面を開く()
        実行フォルダー準備()
        ' With モーダル画面を閉じる set, each press must add exactly one entry to 開いた画面, and that entry must
        ' be the full type name paired with the button.
        Using f As New RalveDex.Tera計算3_Uty0メニューF()
            表示(f)
            モーダル画面を閉じる = True
            ' Pairs each button with the type name of the form it must open; Last is checked after
            ' each press, so the order of the pairs does not matter.
            Dim ボタンと画面 As New List(Of Tuple(Of Control, String)) From {
                Tuple.Create(Of Control, String)(f.手計算方法Bt, "RalveDex.T3_1_手計算方法F"),
                Tuple.Create(Of Control, String)(f.入荷スペースBt, "RalveDex.T3_2入荷From"),
                Tuple.Create(Of Control, String)(f.出荷梱包物量Bt, "RalveDex.T3_3出荷梱包物量From"),
                Tuple.Create(Of Control, String)(f.出荷スペースBt, "RalveDex.T3_4出荷スペースFrom"),
                Tuple.Create(Of Control, String)(f.パレット積付計算と保管PL計算Bt, "RalveDex.パレット積付計算と保管PL計算F")}
            For Each b In ボタンと画面
                押す(b.Item1)
                Assert.Equal(b.Item2, 開いた画面.Last())
            Next
            ' Five entries after five presses means no button opened a second form.
            Assert.Equal(5, 開いた画面.Count)
            ' 出荷梱包物量のファイルが無ければ知らせて閉じ、仕様の読込と計算には進まない
            IO.File.Delete(RalveDex.T3_UtilitySoft.Dat保存Path & "\SoftData\スペース計算.xlsx")
            モーダル画面を閉じる = False
            ' With the spreadsheet deleted and modal closing turned off, the press must end
            ' without an exception and leave exactly the one message checked next.
            Assert.Null(処理中の例外(Sub() 押す(f.出荷スペースBt)))
            Assert.Equal({"ファイルなし スペース計算2A出荷梱包物量から処理、終了します"}, メッセージ)
        End Using
    End Sub

    ''' <summary>入荷量Dgv に日当たりの入荷量 (列 1-3: PL・ケース・バラ単位、行 1-5: アイテム数・バラ数・ケース換算・PL換算・容積換算)</summary>
    Private Sub 入荷量を入れる(ByVal f As RalveDex.T3_2入荷From)
        ' Indexed as (unit, row): the outer index runs over PL, case and bara units and the inner
        ' one over the five quantity rows. 値(c−1, r−1) therefore lands in grid column c and row r,
        ' leaving column 0 and row 0 for labels; e.g. 値(1, 4) = 38 is the case volume.
        Dim 値 As Double(,) = {{50, 28800, 1200, 40, 58}, {200, 9600, 800, 27, 38}, {300, 2400, 200, 7, 10}}
        For c = 1 To 3
            For r = 1 To 5
                ' Cells receive strings, as typed input would.
                f.入荷量Dgv.Item(c, r).Value = 値(c - 1, r - 1).ToString()
            Next
        Next
    End Sub

    <Fact>
    Public Sub U2_入荷スペースとバース数を入荷量と容積換算の切替から計算する()
        実行フォルダー準備()
        Using f As New RalveDex.T3_2入荷From()
            表示(f)
            ' 容積換算Rb はデザイナーで Checked: ひな形ができ、容積の行だけが見える
            Assert.Equal(6, f.入荷量Dgv.RowCount)
            Assert.True(f.入荷量Dgv.Rows(5).Visible)
            Assert.False(f.入荷量Dgv.Rows(3).Visible)
            入荷量を入れる(f)
            f.数量Rb.Checked = True
            Assert.False(f.入荷量Dgv.Rows(5).Visible)
            Assert.True(f.入荷量Dgv.Rows(3).Visible)

            押す(f.入荷スペース計算開始BT)

            ' 横計と平均ケース: 容積 106 m3、ケース 2,200、バラ 40,800 → 入数 18.5、ケース比 38/58 → 66%
            Assert.Equal(106.0, CDbl(f.入荷量Dgv.Item(4, 5).Value))
            ' Worked from the entered values: volume 58+38+10 = 106, cases 1200+800+200 = 2200,
            ' bara 28800+9600+2400 = 40800. Then 40800/2200 ≈ 18.55, shown as 18.5, and 38/58 ≈
            ' 0.655, shown as 66.
            Assert.Equal("18.5", f.平均ケース入数Tb.Text)
            Assert.Equal("66", f.ケース単位入荷物量比Tb.Text)
            ' 3 方法ともケース直積み: 10T スーパー 30%・4Tウイング 50%・2T標準 20%
            Dim g = f.入荷スペース計算結果Dgv
            ' 2.4×9.6×2.5 = 57.6 m3, and ×0.7 gives 40.32.
            Assert.Equal(40.32, CDbl(g.Item(12, 2).Value), 3)   ' 2.4×9.6×2.5 m3 × 70%
            Assert.Equal(80.0, CDbl(g.Item(14, 2).Value), 3)    ' 荷降し 100 分 × 70% + 10
            Assert.Equal("1.7", f.入荷バース計Tb.Text)
            Assert.Equal("154.0", f.入荷スペース面積Tb.Text)
            押す(f.スペース計算1入荷_閉じるTb)
            ' The close button disposes the form, not just hides it.
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub U2_パレット積載は荷台高からパレット厚を引き空PL仮置面積を加える()
        実行フォルダー準備()
        Using f As New RalveDex.T3_2入荷From()
            表示(f)
            入荷量を入れる(f)
            f.入荷方式1Cb.Text = "パレット積載"
            押す(f.入荷スペース計算開始BT)
            Dim g = f.入荷スペース計算結果Dgv
            Assert.Equal("パレット積載", g.Item(5, 1).Value)
            ' 2.5 − 0.3 = 2.2 m, 2.4×9.6×2.2 = 50.688 m3, and ×0.7 gives 35.4816.
            Assert.Equal(35.4816, CDbl(g.Item(12, 1).Value), 4)  ' 2.4×9.6×(2.5−0.3) × 70%
            Assert.Equal(38.0, CDbl(g.Item(14, 1).Value), 3)     ' 40 分 × 70% + 10
            ' 16 × 0.27 / 10 = 0.432, rounded up to 1.
            Assert.Equal(1.0, CDbl(g.Item(20, 1).Value))         ' 16PL × ピーク 0.27 台 / 10 段を切上げ
            ' Switching method 1 to pallets leaves its case row empty.
            Assert.Null(g.Item(12, 2).Value)                     ' 方法1 のケース直積み行は空
        End Using
    End Sub

    <Fact>
    Public Sub U3_出荷スペースとバース数を梱包物量と出荷方法から集計する()
        実行フォルダー準備()
        Using f As New RalveDex.T3_4出荷スペースFrom()
            表示(f)
            ' Nothing is entered here: the form computes from its loaded sample data when opened,
            ' in this case with 20 shipping days.
            Assert.Equal("20", f.全出荷日数Tb.Text)
            Dim g = f.出荷スペース計算結果Dgv
            ' ケース 48 m3・コンテナ 300 個・段ボール 6 m3 を 50/30/20% に分け、車当たりの容積・コンテナ数で割る
            Assert.Equal(24.0, CDbl(g.Item(7, 1).Value), 6)
            Assert.Equal(150.0, CDbl(g.Item(8, 2).Value), 6)
            ' 6 × 0.7735 × 0.9 = 4.1769.
            Assert.Equal(4.1769, CDbl(g.Item(11, 1).Value), 4)   ' カゴ台車850*650 6 台 × 0.7735 m3 × 90%
            ' 16 × 5 × 0.9 = 72.
            Assert.Equal(72.0, CDbl(g.Item(12, 2).Value), 6)     ' ドーリー台車40型 16 台 × 5 個 × 90%
            Assert.Equal(0.927, CDbl(g.Item(16, 10).Value), 3)
            ' 方法3 は 4Tアルミバン の直積み輸送: 仮置面積はそのトラックの行から読む
            Assert.Equal(13.27, CDbl(f.出荷コンテナ計算Dgv.Item(6, 3).Value), 2)
            Assert.Equal(27.231, CDbl(g.Item(23, 10).Value), 2)
            Assert.Equal("1", f.出荷バース数Tb.Text)
            ' 27.231 rounds up to 28, and the berth total of 0.927 likewise rounds up to 1.
            Assert.Equal("28", f.出荷スペース面積Tb.Text)      ' 27.23 m2 を切上げ
            ' 積載率が空なら計算せずに知らせ、前の結果を残す
            f.出荷方法2輸送機器積載率Tb.Text = ""
            押す(f.出荷スペース計算開始Btn)
            ' Only the one message appears and the previous area stays, so the calculation stops
            ' before overwriting any result.
            Assert.Equal({"積載率には数値を入れてください"}, メッセージ)
            Assert.Equal("28", f.出荷スペース面積Tb.Text)
        End Using
    End Sub

    <Fact>
    Public Sub U3_パレット出荷は段ボールPL化とコンテナPL化の表から車当たりの値を読む()
        実行フォルダー準備()
        Using f As New RalveDex.T3_4出荷スペースFrom()
            表示(f)
            f.出荷方法2輸送機器Cb.Text = "パレット1100*1100"
            押す(f.出荷スペース計算開始Btn)
            Dim d = f.出荷段ボール計算Dgv
            Assert.Equal(4.0, CDbl(d.Item(3, 2).Value))              ' 2Tロング 4PL
            ' 8.28 × 0.9 = 7.452.
            Assert.Equal(7.452, CDbl(d.Item(4, 2).Value), 4)         ' 8.28 m3 × 90%
            Assert.Equal(4.84, CDbl(d.Item(6, 2).Value), 4)
            Assert.Equal(1.21, CDbl(d.Item(7, 2).Value), 4)
            Assert.Equal(22.0, CDbl(d.Item(9, 2).Value), 4)          ' 積付 12 分 + 10
            Dim c = f.出荷コンテナ計算Dgv
            ' 168 × 0.9 = 151.2.
            Assert.Equal(151.2, CDbl(c.Item(5, 2).Value), 4)         ' 40型 168 個 × 90%
            Assert.Equal(22.0, CDbl(c.Item(9, 2).Value), 4)
        End Using
    End Sub

End Class
