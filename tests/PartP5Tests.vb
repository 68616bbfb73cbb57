Imports Xunit
Imports OfficeOpenXml
Imports k1 = RalveDex.T3_UtilitySoft

''' <summary>
''' 001 配送センター規模計算 P5: 物流スペース集計、建屋40パターンと Excel 出力、敷地面積。
''' 前段 (P1–P4) が書く面積の欄を直接埋めてから、その仕事のボタンを押す。
''' </summary>
Public Class PartP5Tests

    ''' <summary>P1–P4 が書く面積の欄を埋め、一度きりの初期設定の印を戻す</summary>
    Private Sub 面積を入れる(ByVal f As 配送センター規模計算.配送センター規模計算_改5From)
        ' These flags are shared values, so values left behind by an earlier test would make the
        ' form skip its one-time setup.
        k1.建屋計算条件初期Chk = 0
        k1.敷地面積条件初期Chk = 0
        k1.敷地計算Bt_Chk = 0
        k1.建屋仕様設定_再計算Bt_Chk = 0
        f.出荷スペース面積Tb.Text = "300"
        f.入荷スペース面積Tb.Text = "200"
        f.ケース単位出荷スペース面積Tb.Text = "100"
        f.バラ単位出荷フロー棚面積Tb.Text = "50.2"
        f.バラ単位出荷中量棚面積Tb.Text = "40.3"
        f.バラ単位出荷検品梱包面積Tb.Text = "30"
        f.固定PL棚スペース面積Tb.Text = "400"
        f.PL自動倉庫スペース面積Tb.Text = "100"
        f.保管スペース面積計Tb.Text = "400"
        ' This height sets the floor count of the separate building's virtual floor, which is
        ' checked in the first test.
        f.PL自動倉庫最上段保管底面高Tb.Text = "12000"
    End Sub

    ''' <summary>物流スペース集計から建屋40パターンまで進める</summary>
    Private Sub 建屋40パターンまで(ByVal f As 配送センター規模計算.配送センター規模計算_改5From)
        面積を入れる(f)
        押す(f.物流スペース集計_再計算Bt)
        押す(f.建屋仕様設定_開始Bt)
    End Sub

    ''' <summary>
    ''' CDbl fails on a blank or non-numeric cell, which fails the test at that point.
    ''' </summary>
    Private Function 値(ByVal dgv As DataGridView, ByVal 列 As Integer, ByVal 行 As Integer) As Double
        Return CDbl(dgv.Item(列, 行).Value)
    End Function

    <Fact>
    Public Sub P5_1_物流スペース集計()
        実行フォルダー準備()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            面積を入れる(f)
            押す(f.物流スペース集計_再計算Bt)
            Dim g = f.スペース面積集計Dgv
            Assert.Equal("出荷作業スペース面積", g.Item(0, 4).Value)
            Assert.Equal(221.0, 値(g, 1, 4))       ' Int(100 + 50.2 + 40.3 + 30 + 0.5)
            Assert.Equal(500.0, 値(g, 1, 5))       ' 固定PL棚 400 + PL自動倉庫 100
            Assert.Equal(8.0, 値(g, 1, 8))         ' 資材副資材: 保管スペース面積計 400 の 2%
            Assert.Equal(1579.0, 値(g, 1, 9))
            Assert.Equal(157.0, 値(g, 1, 13))      ' 縦 30 m、列 52.6 × 縦通路 3 m
            Assert.Equal(1836.0, 値(g, 1, 15))     ' 1579 + 157 + 1・2階吹抜けの 100
            Assert.Equal(1479.0, 値(g, 1, 18))     ' 別棟有り: PL自動倉庫を除く
            Assert.Equal(1626.0, 値(g, 1, 20))
            Assert.Equal(300.0, 値(g, 3, 21))      ' 別棟仮想床: 100 × Int(1 + 12000 / 5000)
            ' The row 15 total is also kept in a shared value, and the building patterns without a
            ' separate building start from it.
            Assert.Equal(1836.0, k1.別棟無_母屋物流スペース合計)
        End Using
    End Sub

    <Fact>
    Public Sub P5_1_調整減と3階吹抜けと縦横通路()
        実行フォルダー準備()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            面積を入れる(f)
            f.入荷スペースは出荷スペースと共有Cb.Checked = True
            f.入荷スペース削減比Tb.Text = "50"
            f.ケース仕分けは通路又は出荷スペースで行うCb.Checked = True
            f.ケース単位出荷面積減比Tb.Text = "50"
            f.有効高_1_3階吹抜けRb.Checked = True
            f.通路縦横各1本Rb.Checked = True
            押す(f.物流スペース集計_再計算Bt)
            Dim g = f.スペース面積集計Dgv
            Assert.Equal(-142.0, 値(g, 1, 8))      ' -(200 × 50% + 100 × 50%) + 資材 8
            ' The 150 m2 taken off in row 8 lowers the subtotal from 1579 to 1429.
            Assert.Equal(1429.0, 値(g, 1, 9))
            Assert.Equal(263.0, 値(g, 1, 13))      ' 49.2 × 3 + 縦 29 × 横通路 4
            Assert.Equal(1892.0, 値(g, 1, 15))     ' 1429 + 263 + PL自動倉庫 100 × 2
        End Using
    End Sub

    <Fact>
    Public Sub P5_2_建屋40パターンとExcel出力()
        実行フォルダー準備()
        k1.ファイル確認()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            建屋40パターンまで(f)
            Dim g = f.建屋40パターン計算Dgv
            ' 35 columns, the same number that the workbook's heading row runs to.
            Assert.Equal(35, g.ColumnCount)
            ' 1 行目: 別棟無し 1 階 庇有り 1 面、40 行目: 別棟有り 5 階 組込 2 面
            Assert.Equal({"1", "別棟無し", "1", "有り", "1"}, Enumerable.Range(0, 5).Select(Function(c) CStr(g.Item(c, 0).Value)).ToArray())
            Assert.Equal({"40", "別棟有り", "5", "組込", "2"}, Enumerable.Range(0, 5).Select(Function(c) CStr(g.Item(c, 39).Value)).ToArray())
            Assert.Equal(1836.0, 値(g, 5, 0))
            ' Width 54.4 × depth 35 = 1904, the main building footprint that appears in column 17.
            Assert.Equal(54.4, 値(g, 13, 0))
            Assert.Equal(35.0, 値(g, 14, 0))
            Assert.Equal(1904.0, 値(g, 17, 0))
            Assert.Equal(190.4, 値(g, 24, 0))      ' 庇 54.4 × 7 の半分
            Assert.Equal(2095.0, 値(g, 25, 0))     ' 母屋と庇投影面積計 = Int(1904 + 190.4 + 0.99)
            ' Without a separate building, the total footprint equals the footprint of the main
            ' building with eaves.
            Assert.Equal(2095.0, 値(g, 34, 0))
            Assert.Equal(1626.0, 値(g, 5, 20))     ' 別棟有りは別棟有_母屋物流スペース合計から
            Assert.Equal(1875.0, 値(g, 34, 20))    ' 1869 + 別棟 1.2 × 5
            Assert.Equal("54.4", f.計算母屋横寸法Tb.Text)
            Assert.Equal("1904", f.建屋_母屋投影面積Tb.Text)

            押す(f.建屋40パターンExcel出力Bt)
            Dim 出力 = IO.Directory.GetFiles(".", "C:\Tera計算Data\建屋40パターン*.xlsx")
            ' Exactly one file must match, so a workbook left behind by another run would fail
            ' here.
            Assert.Single(出力)
            Assert.Contains(メッセージ, Function(m) m.EndsWith(".xlsx 出力OK！！"))
            Using p As New ExcelPackage(New IO.FileInfo(出力(0)))
                Dim s = p.Workbook.Worksheets("Sheet1")
                ' Row 1 holds the 35 headings and rows 2 to 41 hold the 40 patterns, so the used
                ' range ends at row 41.
                Assert.Equal("連番", s.Cells(1, 1).Value)
                Assert.Equal("建屋合計投影面積", s.Cells(1, 35).Value)
                Assert.Equal(1.0, CDbl(s.Cells(2, 1).Value))
                Assert.Equal(40.0, CDbl(s.Cells(41, 1).Value))
                Assert.Equal(2095.0, CDbl(s.Cells(2, 35).Value))
                Assert.Equal(41, s.Dimension.End.Row)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub P5_3_敷地面積()
        実行フォルダー準備()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            建屋40パターンまで(f)
            押す(f.敷地寸法変更再表示Bt)
            ' The redisplay needs a site calculation first; 面積を入れる cleared that flag.
            Assert.Contains("敷地計算を先に押してください", メッセージ)

            押す(f.敷地計算Bt)
            Assert.Equal("2095", f.建屋合計投影面積Tb.Text)
            Assert.Equal("190.4", f.庇投影面積換算Tb.Text)
            ' 2095 / 0.6 = 3491.67, which shows as 3491.6 because it is cut to one decimal place.
            Assert.Equal("3491.6", f.敷地面積Tb.Text)      ' 2095 / 60%
            Assert.Equal("75", f.敷地横全寸Tb.Text)         ' 3 : 2 で 75 × 46
            Assert.Equal("46", f.敷地縦全寸Tb.Text)
            Assert.Equal(15.6, CDbl(f.通路XTb.Text), 6)     ' 75 - (54.4 + x1 4 + x2 1)
            Assert.Equal("6", f.通路YTb.Text)               ' 46 - (35 + y1 4 + y2 1)
            Assert.Equal("54.4", f.w1Tb.Text)
            Assert.Equal("60", f.建蔽率Tb.Text)
            Assert.Equal("55", f.容積率Tb.Text)             ' 1904 / 3491.67 = 54.5% を切り上げ

            ' With the depth fixed at 50, the width becomes 3491.6 / 50 = 69.83, shown as 69.8.
            ' The aisles follow as 69.8 - (54.4 + 4 + 1) = 10.4 and 50 - (35 + 4 + 1) = 10.
            f.敷地縦全寸Tb.Text = "50"
            押す(f.敷地寸法変更再表示Bt)
            Assert.Equal("69.8", f.敷地横全寸Tb.Text)
            Assert.Equal(10.4, CDbl(f.通路XTb.Text), 6)
            Assert.Equal("10", f.通路YTb.Text)
        End Using
    End Sub

    <Fact>
    Public Sub P5_3_別棟A組込2面と5階の敷地()
        実行フォルダー準備()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            建屋40パターンまで(f)
            押す(f.敷地計算Bt)
            ' Separate building A, built-in bays on two sides and two floors select pattern 28.
            f.別棟ARb.Checked = True
            f.バース建屋組込Rb.Checked = True
            f.バース縦横２面Rb.Checked = True
            f.F2Rb.Checked = True
            押す(f.敷地計算Bt)
            ' 28 番 (別棟有り 2 階 組込 2 面): 母屋 42.8 × 26、合計投影 1118
            Assert.Equal("1118", f.建屋合計投影面積Tb.Text)
            Assert.Equal("54", f.敷地横全寸Tb.Text)
            Assert.Equal("34", f.敷地縦全寸Tb.Text)
            Assert.Equal("1.2", f.PL自動倉庫wTb.Text)
            Assert.Equal(4.5, CDbl(f.通路XTb.Text), 6)      ' 54 - (42.8 + 4 + 1 + 別棟 1.2 + x4 0.5)
            Assert.Equal("3", f.通路YTb.Text)
            Assert.Equal(11.5, CDbl(f.組込バースXTb.Text), 6)
            Assert.Equal("10", f.組込バースYTb.Text)

            f.別棟無Rb.Checked = True
            f.庇有りRb.Checked = True
            f.バース1面Rb.Checked = True
            f.F5Rb.Checked = True
            押す(f.敷地計算Bt)
            ' 17 番 (別棟無し 5 階 庇 1 面): 延べ 2285、合計投影 558 → 敷地 930
            Assert.Equal("930", f.敷地面積Tb.Text)
            Assert.Equal("246", f.容積率Tb.Text)
            ' With eaves instead of built-in bays, the built-in bay width is 0.
            Assert.Equal("0", f.組込バースXTb.Text)
        End Using
    End Sub

    <Fact>
    Public Sub P5_保管の機器イメージボタンで説明画面を開く()
        実行フォルダー準備()
        Using f As New 配送センター規模計算.配送センター規模計算_改5From()
            押す(f.機器イメージBt)
            ' SingleOrDefault also fails when two such forms are open. Closing the form keeps it
            ' out of later tests.
            Dim 説明 = Application.OpenForms.OfType(Of 配送センター規模計算.Tera計算2_4説明_機器イメージ)().SingleOrDefault()
            Assert.NotNull(説明)
            説明.Close()
        End Using
    End Sub

End Class
