' Sizes the shipping floor and the pallet storage volumes from the grids and textboxes filled in
' on other tabs of the same form. 検品梱包スペース計算 sums five consecutive daily rows of piece-shipment
' data starting at the shipping date, then chains per-hour volume, container count, inspection
' seconds and line count into a required area. 出荷作業スペース計算の集計 adds four area textboxes into a
' total. 保管設備と平面積計算 runs a fixed sequence: clear totals, build the storage volume table in
' PL格納物量Dgv, then the per-equipment calculations. Tera計算k1 is shared state: its Dgv, i and j
' fields serve as the current grid and loop counters.
Imports System.Math
Imports OfficeOpenXml

Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the container type and fill percentage from the piece-shipment settings first,
    ''' because every capacity figure below reads them from this tab's textboxes.
    ''' </summary>
    Private Sub 検品梱包スペース計算()
        出荷作業_オリコン型式Tb.Text = バラ出荷_コンテナ選択Cb.Text
        出荷作業_オリコン充填率Tb.Text = CDbl(バラ出荷_バラコンテナ重点率Tb.Text)

        '■■■ バラ単位出荷の検品梱包 TA30データ 出荷日のデータをコピー
        Dim r As Integer
        Dim Aitem数 As Double = 0
        Dim Case換PL As Double = 0
        Dim Value換PL As Double = 0
        Dim Bara換PL As Double = 0
        Dim Y20PL As Double = 0

        ' The grid and the loop counter live on Tera計算k1, so each later Tera計算k1.Dgv(...) reads
        ' TA30_バラデータIQDgv until it is reassigned.
        Tera計算k1.Dgv = TA30_バラデータIQDgv
        For Tera計算k1.i = 0 To Tera計算k1.Dgv.RowCount - 2
            ' r is the first row whose column 0 equals the shipping date; with no match r stays 0
            ' and the sums start at the top row. The loop stops before the grid's last row.
            If Tera計算k1.出荷日 = Tera計算k1.Dgv(0, Tera計算k1.i).Value Then r = Tera計算k1.i : Exit For
        Next

        ' 6 - 2 gives indices 0 to 4, so five consecutive rows from r are summed for each of
        ' columns 3 to 7.
        For Tera計算k1.i = 0 To 6 - 2
            Aitem数 = Aitem数 + Tera計算k1.Dgv(3, Tera計算k1.i + r).Value
            Case換PL = Case換PL + Tera計算k1.Dgv(4, Tera計算k1.i + r).Value
            Value換PL = Value換PL + Tera計算k1.Dgv(5, Tera計算k1.i + r).Value
            Bara換PL = Bara換PL + Tera計算k1.Dgv(6, Tera計算k1.i + r).Value
            Y20PL = Y20PL + Tera計算k1.Dgv(7, Tera計算k1.i + r).Value
        Next

        '■■■集計表示 バラ単位出荷の検品梱包 Dgv
        With バラ単位出荷の検品梱包Dgv
            ' The grid is rebuilt from nothing on each call, so repeated runs never add extra
            ' columns or rows.
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim cStyle1 As New DataGridViewCellStyle      '各列の書式設定　C/中央
            Dim cStyle2 As New DataGridViewCellStyle      '各列の書式設定　R/右寄せ
            Dim cStyle3 As New DataGridViewCellStyle      '各列の書式設定　整数
            Dim cStyle4 As New DataGridViewCellStyle      '各列の書式設定　L/左寄せ
            Dim cStyle5 As New DataGridViewCellStyle      '各列の書式設定　整数
            cStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter 'テキストの配置　C/中央寄せ
            cStyle2.Alignment = DataGridViewContentAlignment.BottomRight '右下寄せ
            cStyle2.Format = "N2"                                         '２桁表示
            cStyle3.Alignment = DataGridViewContentAlignment.BottomRight   '右下/整数表示
            cStyle3.Format = "N0"
            cStyle4.Alignment = DataGridViewContentAlignment.BottomLeft    '左下寄せ
            ' Eleven columns in four groups: columns 0, 3, 6 and 9 hold left-aligned labels, 1, 4,
            ' 7 and 10 hold values, and 2, 5 and 8 end up 5 wide as spacers.
            For Tera計算k1.j = 0 To 10
                .Columns.Add("test1", "")
                If Tera計算k1.j = 0 Or Tera計算k1.j = 3 Or Tera計算k1.j = 9 Then
                    .Columns(Tera計算k1.j).Width = 100
                    .Columns(Tera計算k1.j).DefaultCellStyle = cStyle4
                ElseIf Tera計算k1.j = 6 Then
                    .Columns(Tera計算k1.j).Width = 110
                    .Columns(Tera計算k1.j).DefaultCellStyle = cStyle4
                ElseIf Tera計算k1.j = 1 Or Tera計算k1.j = 4 Or Tera計算k1.j = 7 Or Tera計算k1.j = 10 Then
                    .Columns(Tera計算k1.j).Width = 45
                ElseIf Tera計算k1.j >= 2 Or Tera計算k1.j = 5 Or Tera計算k1.j = 8 Then
                    .Columns(Tera計算k1.j).Width = 5
                End If
            Next

            For Tera計算k1.i = 0 To 7
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
            Next

            .Item(0, 0).Value = "バラ出荷出庫回数"
            .Item(1, 0).Value = Aitem数
            .Item(0, 1).Value = "バラ出荷バラ数"
            .Item(1, 1).Value = Case換PL
            .Item(0, 2).Value = "バラ出荷ケース換算"
            .Item(1, 2).Value = Value換PL
            .Item(0, 3).Value = "バラ出荷PL換算"
            .Item(1, 3).Value = Bara換PL
            .Item(0, 4).Value = "バラ出荷容積換算"
            .Item(1, 4).Value = Y20PL
            .Item(0, 5).Value = "ピーク物量全体の%"
            .Item(1, 5).Value = CDbl(出荷ピーク物量比Tb.Text)
            .Item(0, 6).Value = "処理バラ数/H"
            ' The per-hour count is the summed column 4 times the peak percentage, e.g. 5000 × 20
            ' / 100 = 1000 per hour.
            .Item(1, 6).Value = Case換PL * 出荷ピーク物量比Tb.Text / 100
            .Item(0, 7).Value = "処理容積/H"
            .Item(1, 7).Value = Y20PL * 出荷ピーク物量比Tb.Text / 100
            .Item(3, 0).Value = "オリコン型式"
            .Item(4, 0).Value = 出荷作業_オリコン型式Tb.Text
            .Item(3, 1).Value = "オリコン内容量"
            ' Only these four type strings set a capacity in cubic metres; any other text leaves
            ' the cell empty.
            If 出荷作業_オリコン型式Tb.Text = "31型" Then .Item(4, 1).Value = 0.033
            If 出荷作業_オリコン型式Tb.Text = "40型" Then .Item(4, 1).Value = 0.037
            If 出荷作業_オリコン型式Tb.Text = "51型" Then .Item(4, 1).Value = 0.05
            If 出荷作業_オリコン型式Tb.Text = "60型" Then .Item(4, 1).Value = 0.061
            .Item(3, 2).Value = "オリコン充填率"
            .Item(4, 2).Value = 出荷作業_オリコン充填率Tb.Text / 100
            .Item(3, 3).Value = "オリコン計算内容量"
            ' Usable capacity is nominal capacity times fill rate, e.g. 0.05 × 80 / 100 = 0.04.
            .Item(4, 3).Value = .Item(4, 1).Value * CDbl(出荷作業_オリコン充填率Tb.Text) / 100
            .Item(3, 4).Value = "検品オリコン数"
            ' Hourly volume divided by usable capacity, e.g. 10 × 20 / 100 = 2 and 2 / 0.04 = 50
            ' containers per hour.
            .Item(4, 4).Value = .Item(1, 7).Value / .Item(4, 3).Value
            .Item(3, 5).Value = "バラ数/ オリコン"
            .Item(4, 5).Value = .Item(1, 6).Value / .Item(4, 4).Value
            .Item(6, 0).Value = "検品時間(S)/バラ数"
            .Item(7, 0).Value = CDbl(出荷作業_検品時間Tb.Text)
            .Item(6, 1).Value = "検品延べ時間(S)"
            ' Total inspection seconds per hour, e.g. 1000 pieces × 6 s = 6000 s.
            .Item(7, 1).Value = .Item(1, 6).Value * CDbl(出荷作業_検品時間Tb.Text)
            .Item(6, 3).Value = "検品ライン数"
            ' Dividing by 3600 gives the number of lines needed for one hour of work, e.g. 6000 /
            ' 3600 ≈ 1.67.
            .Item(7, 3).Value = .Item(7, 1).Value / 3600
            .Item(9, 0).Value = "面積/ライン(㎡)"
            .Item(10, 0).Value = CDbl(検品梱包_ライン当り面積Tb.Text)
            .Item(9, 1).Value = "計算面積"
            .Item(10, 1).Value = CDbl(検品梱包_ライン当り面積Tb.Text) * .Item(7, 3).Value

            .Item(9, 2).Value = "面積倍率％"
            .Item(10, 2).Value = CDbl(検品梱包_面積倍率Tb.Text)
            .Item(9, 3).Value = "必要面積"
            ' The multiplier is a percentage, e.g. 20 m² per line × 1.67 × 150 / 100 ≈ 50 m². The
            ' next line rounds this half up to a whole number.
            .Item(10, 3).Value = .Item(10, 1).Value * CDbl(検品梱包_面積倍率Tb.Text) / 100
            バラ単位出荷検品梱包面積Tb.Text = Int(.Item(10, 3).Value + 0.5)
        End With
    End Sub

    ''' <summary>
    '''  出荷作業スペース面積　総面積の計算
    ''' </summary>


    Private Sub 出荷作業スペース計算の集計()
        ' An empty textbox counts as zero; non-numeric text makes CDbl throw.
        Dim a As Double = 0             ' ケース単位出荷
        Dim b As Double = 0             '　バラ単位出荷フロー棚面積
        Dim c As Double = 0             '　バラ単位出荷中量棚面積
        Dim d As Double = 0             '　バラ単位出荷検品梱包面積
        If ケース単位出荷スペース面積Tb.Text <> "" Then a = CDbl(ケース単位出荷スペース面積Tb.Text)
        If バラ単位出荷フロー棚面積Tb.Text <> "" Then b = CDbl(バラ単位出荷フロー棚面積Tb.Text)
        If バラ単位出荷中量棚面積Tb.Text <> "" Then c = CDbl(バラ単位出荷中量棚面積Tb.Text)
        If バラ単位出荷検品梱包面積Tb.Text <> "" Then d = CDbl(バラ単位出荷検品梱包面積Tb.Text)
        出荷作業スペース面積合計Tb.Text = a + b + c + d
    End Sub

    Private Sub 荷作業スペース_設備イメージPBox_Click(sender As Object, e As EventArgs)
        ' The diagram path is built under MyPath's _Bak folder and page 1 is drawn.
        Dim PictureName As String = Tera計算k1.MyPath & "\_Bak\出荷作業スペースフロー図"
        Dim pageNo As Integer = 1
        説明図描画(PictureName, pageNo)
    End Sub


#Region "保管設備とスペース面積計算"

    ''' <summary>
    ''' Button entry point for the whole storage calculation sequence below.
    ''' </summary>
    Private Sub 保管設備と平面積計算B_Click(sender As Object, e As EventArgs) Handles 保管設備と平面積計算開始B.Click
        保管設備と平面積計算()
    End Sub

    ''' <summary>
    '''　　　　小分類A  保管設備とスペース計算
    ''' </summary>
    '''  保管設備の各種面積を計算する。　
    Private Sub 保管設備と平面積計算()
        '■■■集計表示クリア
        集計表示クリア()

        '■■■保管スペース物量
        保管スペース物量()

        '■■■保管機器と平面と保管量「保管量が不足の場合は、必要な面積を計算する処理」
        保管設備と保管量計算()

        '■■■固定ＰＬ棚のスペース
        固定PL棚スペース計算()

        '■■■ＰＬ電動棚１のスペース
        PL電動棚1スペース計算()

        '■■■ＰＬ電動棚２のスペース
        PL電動棚2スペース計算()

        '■■■プッシュバック棚のスペース
        プッシュバック棚スペース計算()

        '■■■PL自動倉庫のスペース
        PL自動倉庫スペース計算()

        '■■■有効高と必要高のチェック
        有効高と必要高のチェック()

        '■■■保管スペース集計
        保管スペース集計()

    End Sub

    ''' <summary>
    ''' Every storage area, area-A and volume total is reset to 0 before recalculation, so no figure
    ''' from an earlier run survives in a box that a later step skips.
    ''' </summary>
    Private Sub 集計表示クリア()
        保管スペース_必要保管量Tb.Text = CInt(0)
        固定PL棚スペース面積Tb.Text = CInt(0)
        PL電動棚1スペース面積Tb.Text = CInt(0)
        PL電動棚2スペース面積Tb.Text = CInt(0)
        プッシュバック棚スペース面積Tb.Text = CInt(0)
        PL自動倉庫スペース面積Tb.Text = CInt(0)
        保管スペース面積計Tb.Text = CInt(0)
        固定PL棚スペース面積ATb.Text = CInt(0)
        PL電動棚1スペース面積ATb.Text = CInt(0)
        PL電動棚2スペース面積ATb.Text = CInt(0)
        プッシュバック棚スペース面積ATb.Text = CInt(0)
        PL自動倉庫スペース面積ATb.Text = CInt(0)
        保管スペース面積A計Tb.Text = CInt(0)
        固定PL棚スペース保管量Tb.Text = CInt(0)
        PL電動棚1スペース保管量Tb.Text = CInt(0)
        PL電動棚2スペース保管量Tb.Text = CInt(0)
        プッシュバック棚スペース保管量Tb.Text = CInt(0)
        PL自動倉庫スペース保管量Tb.Text = CInt(0)
        保管スペース保管量計Tb.Text = CInt(0)

    End Sub

    ''' <summary>
    ''' Rounds three summary cells of バラ棚集計1Dgv column 7 half up. It takes the truncated
    ''' shelf-to-total volume percentage, e.g. 300 / 1200 → 25. The shelf-completed item count is
    ''' all items × percentage × 0.6, e.g. 1000 × 0.25 × 0.6 = 150, capped at the total item count.
    ''' </summary>
    Private Sub 保管スペース物量()
        '■■■バラ棚完結アイテム数を推定する。
        バラDランク全アイテム数Tb.Text = Int(バラ棚集計1Dgv.Item(7, 2).Value + 0.5)  ' 全アイテム数
        バラDランク全容積Tb.Text = Int(バラ棚集計1Dgv.Item(7, 8).Value + 0.5)         ' 全容積
        バラDランクバラ棚容積Tb.Text = Int(バラ棚集計1Dgv.Item(7, 13).Value + 0.5)    'Ｄランクバラ棚容積
        バラ棚容積比Tb.Text = Int((バラDランクバラ棚容積Tb.Text / バラDランク全容積Tb.Text) * 100)   '比較

        バラ棚完結アイテム数Bt.Text = Int((バラDランク全アイテム数Tb.Text * (バラ棚容積比Tb.Text / 100 * 0.6)) + 0.5)

        '棚完結アイテム数をバラＤランクアイテム数の上限にする
        If CDbl(バラ棚完結アイテム数Bt.Text) > CDbl(バラDランク全アイテム数Tb.Text) Then バラ棚完結アイテム数Bt.Text = バラDランク全アイテム数Tb.Text

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        '■■■ 保管アイテム数、保管在庫量、保管在庫日数を集計する

        'PL格納物量Dgvをクリアー
        Dim Kk As Integer = 0
        With PL格納物量Dgv

            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            ' Seven columns: a 95-wide label column, then ranks 1 to 5 and a row total in column
            ' 6.
            For j = 0 To 6
                .Columns.Add("test1", "")

                If j = 0 Then
                    .Columns(j).Width = 95
                Else
                    .Columns(j).Width = 50
                End If
            Next

            For i = 0 To 10
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next

            Dim cStyle11 As New DataGridViewCellStyle      '各列の書式設定　C/中央
            Dim cStyle12 As New DataGridViewCellStyle      '各列の書式設定　R/右寄せ
            Dim cStyle13 As New DataGridViewCellStyle      '各列の書式設定　整数
            Dim cStyle14 As New DataGridViewCellStyle      '各列の書式設定　L/左寄せ
            Dim cStyle15 As New DataGridViewCellStyle      '各列の書式設定　整数
            cStyle11.Alignment = DataGridViewContentAlignment.MiddleCenter 'テキストの配置　C/中央寄せ
            cStyle12.Alignment = DataGridViewContentAlignment.BottomRight '右下寄せ
            cStyle12.Format = "N2"                                         '２桁表示
            cStyle13.Alignment = DataGridViewContentAlignment.BottomRight   '右下/整数表示
            cStyle13.Format = "N0"
            cStyle14.Alignment = DataGridViewContentAlignment.BottomLeft    '左下寄せ

            ' All columns take the N0 format, so values kept to one decimal still display as whole
            ' numbers.
            For j = 0 To 6
                .Columns(j).DefaultCellStyle = cStyle13
            Next

            Dim i_zensuu As Double = 0
            Dim zensuuA As Double = 出荷無しアイテム数Tb.Text
            Tera計算k1.Dgv = 出荷作業スペース_物量Dgv


            .Item(0, 0).Value = "保管スペース物量"
            'I_ランク
            i = 1
            .Item(0, i).Value = "I_ランク"
            For j = 1 To 5
                ' Row 1 copies the rank headers from row 0 of 在庫物量推定Dgv, and row 2 copies item
                ' counts from its row 1.
                .Item(j, i).Value = 在庫物量推定Dgv.Item(j, 0).Value
            Next

            .Item(6, i).Value = "横計"
            '全アイテム数
            i = 2
            .Item(0, i).Value = "全アイテム数"
            For j = 1 To 5
                .Item(j, i).Value = 在庫物量推定Dgv.Item(j, 1).Value
                i_zensuu = i_zensuu + .Item(j, i).Value
            Next
            .Item(6, i).Value = i_zensuu

            'アイテム数減
            i = 3
            .Item(0, i).Value = "アイテム数減"
            For j = 1 To 4
                .Item(j, i).Value = 0
            Next
            ' The reduction applies only to column 5: either the computed shelf-completed count or
            ' a user-entered count, chosen by the radio button.
            If Tera設定バラ減Rb.Checked Then
                .Item(5, i).Value = バラ棚完結アイテム数Bt.Text
            Else
                .Item(5, i).Value = ユーザー設定バラ減アイテム数Tb.Text
            End If
            ' Columns 1 to 4 of this row are zero, so the row total is just column 5.
            .Item(6, i).Value = .Item(5, i).Value

            '保管アイテム数
            i = 4
            Dim i_zensuu_Ba As Double = 0
            .Item(0, i).Value = "保管アイテム数"
            For j = 1 To 5
                ' Stored items per rank are all items minus the reduction. Only column 5 can
                ' differ from row 2.
                .Item(j, i).Value = .Item(j, 2).Value - .Item(j, 3).Value
                i_zensuu_Ba = i_zensuu_Ba + .Item(j, i).Value
            Next
            .Item(6, i).Value = i_zensuu_Ba

            ' 設定在庫日数
            i = 6
            ' Row 5 is left blank. Row 6 holds stocking days per rank, which row 8 multiplies by
            ' row 7.
            .Item(0, i).Value = "設定在庫(日)"
            .Item(1, i).Value = I_A1設定在庫日数Tb.Text
            .Item(2, i).Value = I_A2設定在庫日数Tb.Text
            .Item(3, i).Value = I_B設定在庫日数Tb.Text
            .Item(4, i).Value = I_C設定在庫日数Tb.Text
            .Item(5, i).Value = I_D設定在庫日数Tb.Text


            'TA10に表示されているケース換算は上限バラ数　10倍Up/10
            i = 7
            .Item(0, i).Value = "全出荷PL換算"
            Dim r As Integer = 0
            For rr As Integer = 0 To TA10_ケースバラデータIQDgv.RowCount - 2
                ' Same first-match date search as in TA30; r stays 0 when the date is absent.
                If TA10_ケースバラデータIQDgv(0, rr).Value = Tera計算k1.出荷日 Then
                    r = rr
                    Exit For
                End If
            Next
            i_zensuu_Ba = 0
            For k = 0 To 4
                ' Each displayed value is rounded to one decimal, e.g. 12.34 → Int(123.4 + 0.5) /
                ' 10 = 12.3. The total adds the unrounded values.
                .Item(k + 1, i).Value = Int((TA10_ケースバラデータIQDgv(6, k + r).Value * 10) + 0.5) / 10
                i_zensuu_Ba = i_zensuu_Ba + TA10_ケースバラデータIQDgv(6, k + r).Value
            Next
            .Item(6, i).Value = Int((i_zensuu_Ba * 10) + 0.5) / 10

            ' 全在庫ＰＬ
            i = 8
            i_zensuu_Ba = 0
            .Item(0, i).Value = "全在庫PL"
            For j = 1 To 5
                ' Stocked pallets per rank are days × daily pallets, e.g. 5 × 12.3 = 61.5.
                .Item(j, i).Value = .Item(j, 6).Value * .Item(j, 7).Value
                i_zensuu_Ba = i_zensuu_Ba + .Item(j, i).Value
            Next
            .Item(6, i).Value = Int((i_zensuu_Ba * 10) + 0.5) / 10

            ' バラ棚分PL
            i = 9
            i_zensuu_Ba = 0
            .Item(0, i).Value = "バラ棚分PL"
            For j = 1 To 5
                ' Ranks 1 to 5 read columns 3 to 7 of row 29 of バラ棚集計1Dgv.
                .Item(j, i).Value = Int((バラ棚集計1Dgv.Item(j + 2, 29).Value * 10) + 0.5) / 10
                i_zensuu_Ba = i_zensuu_Ba + バラ棚集計1Dgv.Item(j + 2, 29).Value
            Next

            ' 保管スペースPL
            i = 10
            i_zensuu_Ba = 0
            .Item(0, i).Value = "保管スペースPL"
            For j = 1 To 5
                ' The shelf share is subtracted from total stock and rounded to one decimal. A
                ' positive result is kept and added unrounded to the total.
                If Int(((.Item(j, 8).Value - .Item(j, 9).Value) * 10) + 0.5) / 10 > 0 Then
                    .Item(j, i).Value = Int(((.Item(j, 8).Value - .Item(j, 9).Value) * 10) + 0.5) / 10
                    i_zensuu_Ba = i_zensuu_Ba + .Item(j, 8).Value - .Item(j, 9).Value
                Else
                    ' A zero or negative balance is shown as 0.00001 rather than 0 and is not
                    ' added to the row total.
                    .Item(j, i).Value = 0.00001
                End If
            Next
            .Item(6, i).Value = Int((i_zensuu_Ba * 10) + 0.5) / 10

            ' Freezing the label column keeps the row names visible when the grid scrolls
            ' sideways.
            .Columns(0).Frozen = True
        End With

    End Sub


#End Region
End Class
