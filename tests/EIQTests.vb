Imports Xunit
Imports Mono.Data.Sqlite
Imports OfficeOpenXml

Public Class EIQTests

    ''' <summary>
    ''' Reads the database file directly through SQLite, so the checks do not go through the form
    ''' code. Path.Combine returns the second path when that path is rooted, as on Windows. Under
    ''' Mono on Unix the backslashed text is not rooted, so it names a file under the current
    ''' directory. Fill runs any statement, so the tests also send DELETE and UPDATE through here
    ''' and get an empty table back.
    ''' </summary>
    Private Shared Function 表読込(ByVal sql As String) As DataTable
        Dim t As New DataTable
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(t)
            End Using
        End Using
        Return t
    End Function

    <Fact>
    Public Sub E1_開くと集計を出し推奨設定に戻し計算開始でMy_DATA1を更新する()
        実行フォルダー準備()
        Using f As New EIQ参考.Tera計算参考_EIQFrom()
            表示(f)
            ' Just after opening, the total grid has one row, the scatter rank grid has four rows,
            ' and the date list starts at 20240401.
            Assert.Equal(1, f.EIQ_全集計Dgv.RowCount)
            Assert.Equal(4, f.T670_EIQ散布図ランクDataDgv.RowCount)
            Assert.Equal("20240401", f.EIQ分析日Cb.Text)

            f.EIQ_A1ランクTb.Text = "40"
            f.EIQ_DランクTb.Text = "15"
            f.EIQ_バラ出荷重量Rb.Checked = True
            押す(f.EIQtera推奨設定リセットBt)
            ' The reset restores ranks 50, 20, 15, 10 and 5, which add up to 100, and selects the
            ' line-count basis again. This undoes the three edits above.
            Assert.Equal({"50", "20", "15", "10", "5"}, {f.EIQ_A1ランクTb.Text, f.EIQ_A2ランクTb.Text, f.EIQ_BランクTb.Text, f.EIQ_CランクTb.Text, f.EIQ_DランクTb.Text})
            Assert.True(f.EIQ_バラ出荷行数Rb.Checked)

            ' A blank A1 rank leaves the sum short of 100, so the calculation refuses to start.
            f.EIQ_A1ランクTb.Text = ""
            押す(f.EIQ_計算開始Bt)
            Assert.Contains("ランク設定確認修正ください", メッセージ)

            ' 45 + 25 + 15 + 10 + 5 = 100, so this run is accepted. The case PL basis is saved as
            ' CPL, and index 1 of the date list is 20240402.
            f.EIQ_A1ランクTb.Text = "45"
            f.EIQ_A2ランクTb.Text = "25"
            f.EIQ_ケース出荷PL数Rb.Checked = True
            f.EIQ分析日Cb.SelectedIndex = 1
            f.EIQ分析日確認Cb.Checked = True
            押す(f.EIQ_計算開始Bt)
            Assert.Equal("100", f.EIQ_ランクTb合計Tb.Text)
            Assert.Equal("EIQ分析計算 完了", f.進行状況Tb.Text)
        End Using
        ' The form is disposed first, and the saved settings are then checked in My_DATA1 itself.
        Dim r = 表読込("SELECT * FROM My_DATA1").Rows(0)
        Assert.Equal("45", r("ランクA1"))
        Assert.Equal("25", r("ランクA2"))
        Assert.Equal("CPL", r("ケース単位出荷対象"))
        Assert.Equal("20240402", r("分析日"))
        Assert.Equal("20240402", r("EIQ曲線指定日"))
    End Sub

    <Fact>
    Public Sub E1_ランク合計が100でないか分析日を確認していないと計算しない()
        実行フォルダー準備()
        Using f As New EIQ参考.Tera計算参考_EIQFrom()
            表示(f)
            ' A1 at 60 instead of 50 makes the sum 60 + 20 + 15 + 10 + 5 = 110, so the press is
            ' refused even though the date is confirmed.
            f.EIQ_A1ランクTb.Text = "60"
            f.EIQ分析日確認Cb.Checked = True
            押す(f.EIQ_計算開始Bt)
            Assert.Equal("110", f.EIQ_ランクTb合計Tb.Text)
            Assert.Contains("ランク設定確認修正ください", メッセージ)

            ' The ranks add up to 100 again, but without the date confirmation the press is still
            ' refused, and the progress box stays empty.
            f.EIQ_A1ランクTb.Text = "50"
            f.EIQ分析日確認Cb.Checked = False
            押す(f.EIQ_計算開始Bt)
            Assert.Contains("分析日確認、チェックを入れてください", メッセージ)
            Assert.Equal("", f.進行状況Tb.Text)
        End Using
        ' Neither refused press wrote to My_DATA1, so A1 is still 50 there.
        Assert.Equal("50", 表読込("SELECT ランクA1 FROM My_DATA1").Rows(0)(0))
        ' 日別集計・曲線の表が空 (計算の前) でも開き、曲線は作図せずに知らせる
        表読込("DELETE FROM T230_日別集計")
        表読込("DELETE FROM TEIQ曲線_アイテム")
        Using f As New EIQ参考.Tera計算参考_EIQFrom()
            Assert.Null(処理中の例外(Sub() 表示(f)))
            押す(f.EIQ曲線_作図開始Tb)
            Assert.Contains("EIQ曲線データなし、EIQ分析計算から処理してください", メッセージ)
        End Using
    End Sub

    ''' <summary>EIQ表の各セルが T400 のその出荷先順位・アイテム順位のケース数の合計と一致するか</summary>
    Private Shared Sub EIQ表照合(ByVal f As EIQ参考.Tera計算参考_EIQFrom, ByVal 先頭 As Integer)
        ' Groups the 20240401 rows by customer rank and item rank, leaving out customer ranks of
        ' 0.
        Dim 値 = 表読込("SELECT CケE順位, CケI順位, Sum(ケース出荷のケース数) FROM T400_EIQ加工データ WHERE 出荷日 = '20240401' AND CケE順位 > 0 GROUP BY CケE順位, CケI順位")
        Dim 件数 As Integer = 0
        For Each r As DataRow In 値.Rows
            ' Maps the item rank onto the page. On the page starting at 31, rank 35 goes to column
            ' 5. Ranks outside columns 1 to 30 belong to another page and are skipped. The
            ' customer rank is used as the grid row unchanged, with row 0 as the heading row.
            Dim 列 As Integer = CInt(r(1)) - 先頭 + 1
            If 列 < 1 OrElse 列 > 30 Then Continue For
            Assert.Equal(CDbl(r(2)), CDbl(f.EIQ表1Dgv(列, CInt(r(0))).Value))
            件数 += 1
        Next
        ' Fails when nothing was compared, so an empty query or a page with no matching cell
        ' cannot pass.
        Assert.True(件数 > 0)
    End Sub

    <Fact>
    Public Sub E2_EIQ曲線_散布図_EIQ表の頁送り_EIQマトリクスを出す()
        実行フォルダー準備()
        Using f As New EIQ参考.Tera計算参考_EIQFrom()
            表示(f)
            押す(f.EIQ曲線_作図開始Tb)
            ' Drawing the curve fills the picture box and puts the curve's customer count and item
            ' count into the two boxes.
            Assert.NotNull(f.EIQ曲線Pb.Image)
            Assert.Equal("15", f.EIQ曲線_ETb.Text)
            Assert.Equal("34", f.EIQ曲線_ITb.Text)

            f.EIQTc.SelectedTab = f.Tera計算_EIQ散布図Tp
            押す(f.EIQ散布図開始Bt)
            Assert.Equal(33 + 100, f.散布図Pb.Image.Width)

            f.EIQTc.SelectedTab = f.Tera計算_EIQ表Tp
            ' With 30 item columns per page, the items of the day need two pages.
            Assert.Equal("2", f.EIQ表全ページTb.Text)
            押す(f.EIQ表開始Bt)
            ' Row 0 is the heading row: its first item column shows 1 on page one and 31 after
            ' moving to page two.
            Assert.Equal(1, f.EIQ表1Dgv(1, 0).Value)
            EIQ表照合(f, 1)
            押す(f.EIQ表次へBt)
            Assert.Equal("2", f.EIQ表表示ページTb.Text)
            Assert.Equal(31, f.EIQ表1Dgv(1, 0).Value)
            EIQ表照合(f, 31)
            ' 出荷先順位が決めた行数 (ケースは 438) より大きい日も、その順位まで行を作る
            表読込("UPDATE T400_EIQ加工データ SET CケE順位 = 500 WHERE 出荷日 = '20240401' AND CケE順位 = 15")
            押す(f.EIQ表戻るBt)
            EIQ表照合(f, 1)
            ' Row 0 for the headings plus rows 1 to 500, one for every rank up to the raised one,
            ' gives 501 rows.
            Assert.Equal(501, f.EIQ表1Dgv.RowCount)
            ' 列番号の振り直しは見出し行を作り直して頁の先頭から番号を書く
            f.列No書き換え()
            ' Renumbering writes text with a leading space, whereas loading the page wrote the
            ' integer 1.
            Assert.Equal(" 1", f.EIQ表1Dgv(1, 0).Value)

            f.EIQTc.SelectedTab = f.Tera計算_EiQマトリクスTp
            押す(f.EIQマトリクス_開始Bt)
            ' Adds the five item-rank line counts over every row of the day; this is the figure
            ' expected in the matrix cell at column 7, row 5.
            Dim 合計 = 表読込("SELECT Sum(CケI_A1 + CケI_A2 + CケI_B + CケI_C + CケI_D) FROM [T550_EIQm_ケース出荷の行数] WHERE 出荷日 = '20240401'").Rows(0)(0)
            Assert.Equal(CDbl(合計), CDbl(f.EIQマトリクス_EIQM表Dgv(7, 5).Value))
        End Using
    End Sub

    <Fact>
    Public Sub E3_条件抽出_設備割付ブックの読み書き_設備別入出庫量_表の確認()
        実行フォルダー準備()
        Using f As New EIQ参考.Tera計算参考_EIQFrom()
            表示(f)
            f.EIQTc.SelectedTab = f.Tera計算_EIQ条件抽出Tp
            Assert.Equal("日用品", f.条件抽出_アイテム区分Dgv(1, 0).Value)
            ' The first item category is unticked, bulk is selected and a non-numeric item end
            ' rank is entered, so the press must be refused.
            f.条件抽出_アイテム区分Dgv(0, 0).Value = False
            f.抽出_バラRb.Checked = True
            Dim Iエンド As String = f.条件抽出_I順位エンド1Tb.Text
            f.条件抽出_I順位エンド1Tb.Text = "四十"
            押す(f.条件抽出_計算開始Bt)
            Assert.Contains("E順位・I順位には数値を入れてください", メッセージ)
            ' Restoring the rank and then clearing the messages means the later check for no
            ' messages sees only what follows.
            f.条件抽出_I順位エンド1Tb.Text = Iエンド
            メッセージ.Clear()
            押す(f.条件抽出_計算開始Bt)
            ' E・I の計は T810 の各ランクの和 (先頭のランクの行も足す)
            Assert.Equal(表読込("SELECT * FROM T810_ケース条件抽出出荷先集計2").Rows.Cast(Of DataRow).Sum(Function(r) CDbl(r(1))), CDbl(f.抽出E_計Tb.Text))
            Assert.Equal(表読込("SELECT * FROM T810_ケース条件抽出アイテム集計2").Rows.Cast(Of DataRow).Sum(Function(r) CDbl(r(1))), CDbl(f.抽出I_計Tb.Text))
            ' The unticked category is stored as N. The item end rank stored is the restored 40,
            ' not the rejected text.
            Assert.Equal("N", 表読込("SELECT アイテム抽出 FROM T710_条件抽出アイテム区分マスター WHERE アイテム区分 = '日用品'").Rows(0)(0))
            Assert.Equal("40", 表読込("SELECT Iエンド FROM T710_条件抽出EI順位マスター").Rows(0)(0))
            ' 作業Dgv の行が列より多くても、見出し行と各行と縦計の行 (作業Dgv の新しい行の位置) を写す
            f.作業Dgv.DataSource = Nothing
            ' Four rows hold ranks 1 to 4 with counts 10, 20, 30 and 40. The copy therefore puts
            ' the total row at row 5, with 10 + 20 + 30 + 40 = 100.
            f.作業Dgv.Columns.Clear()
            f.作業Dgv.Columns.Add("順位", "順位")
            f.作業Dgv.Columns.Add("数", "数")
            For k = 1 To 4 : f.作業Dgv.Rows.Add(k, k * 10) : Next
            f.作業Dgvから画面Dgv表示(f.抽出_従来計算アイテムDgv, 1)
            Assert.Equal("縦計", f.抽出_従来計算アイテムDgv.Item(0, 5).Value)
            Assert.Equal(100.0, CDbl(f.抽出_従来計算アイテムDgv.Item(1, 5).Value))
            ' The same copy also sets the matrix labels to the bulk-equivalent unit for case
            ' shipping, and the matrix grid gets six rows.
            Assert.Equal("ケース出荷のバラ換算", f.抽出EIQマトリクス表_出荷区分Tb.Text)
            Assert.Equal(6, f.抽出EIQマトリクス表Dgv.RowCount)
            Assert.Equal("バラ換算", f.Frケース出荷表示単位Tb.Text)

            f.EIQTc.SelectedTab = f.EiQマトリクス表の使用例Tp
            押す(f.S機器設備Excel読込Bt)
            ' Reading the workbooks fills the case and bulk equipment grids. The case grid shows
            ' the item rank in row 0 and its equipment in row 1.
            Assert.Equal("CケI_A1", f.Sケース出荷保管Dgv(1, 0).Value)
            Assert.Equal("PL自動倉庫", f.Sケース出荷保管Dgv(1, 1).Value)
            Assert.Equal("フロー棚", f.Sバラ出荷出荷設備Dgv(1, 1).Value)
            f.Sケース出荷保管Dgv(1, 1).Value = "電動棚1"
            押す(f.S機器設備Excel書込Bt)
            ' The edited cell at column 1, row 1 is written to sheet cell (2, 3), beside the ranks
            ' CケE_A1 and CケI_A1 in the first two columns.
            Using p As New ExcelPackage(New IO.FileInfo("C:\Tera計算Data\SoftData\ケース出荷保管設備.xlsx"))
                Dim ws = p.Workbook.Worksheets("Sheet1")
                Assert.Equal({"CケE_A1", "CケI_A1", "電動棚1"}, {ws.Cells(2, 1).Value, ws.Cells(2, 2).Value, ws.Cells(2, 3).Value})
            End Using

            押す(f.S入出庫量計算開Bt)
            ' The volume calculation carries the edited assignment into T機器設備, which gets one row
            ' for each row of T800.
            Dim 割付 = 表読込("SELECT DISTINCT ケース出荷保管設備 FROM T機器設備 WHERE CケEランク = 'CケE_A1' AND CケIランク = 'CケI_A1'")
            Assert.Equal("電動棚1", 割付.Rows(0)(0))
            Assert.Equal(表読込("SELECT Count(*) FROM T800_条件抽出_EIQ加工データ").Rows(0)(0), 表読込("SELECT Count(*) FROM T機器設備").Rows(0)(0))
            押す(f.T機器設備集計Bt)
            Assert.True(f.T機器設備集計Dgv.RowCount > 0)
            ' ケース＋バラ は設備の対ごとにケースの行とバラの行を合わせる
            Dim 行数の和 = Function() f.T機器設備集計Dgv.Rows.Cast(Of DataGridViewRow).Sum(Function(r) CDbl(r.Cells("行数").Value))
            Dim ケース = 行数の和()
            f.バラRb.Checked = True
            押す(f.T機器設備集計Bt)
            Dim バラ = 行数の和()
            f.ケースバラRb.Checked = True
            押す(f.T機器設備集計Bt)
            Assert.Equal(ケース + バラ, 行数の和())
            ' No message has appeared since the clearing above, so none of these presses warned.
            Assert.Empty(メッセージ)

            f.EIQTc.SelectedTab = f.EIQデータ確認Tp
            f.RadioButton3.Checked = True
            押す(f.EIQデータ確認_表示Bt)
            ' The third option shows T130, whose first row holds the 477 lines of the sample data
            ' in column 2.
            Assert.Equal("T130_全出荷集計", f.EIQデータ確認_テーブル名L.Text)
            Assert.Equal(477L, CLng(f.EIQデータ確認Dgv(2, 0).Value))
        End Using
    End Sub

End Class
