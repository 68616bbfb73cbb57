' Estimates stock volume per item rank and builds the settled-stock sheets for the all, case and
' piece shipment units, all shown in DataGridViews on the form. 在庫物量推定Dgv作成 copies per-rank item
' counts and daily shipment figures from 出荷Iランク別集計Dgv and collects the day settings from text
' boxes. It multiplies daily shipment by the chosen number of days to get a reference stock
' quantity, then fills the item-count text boxes. It ends by calling 設定在庫Dgv保存 once per shipment
' unit. Each call finds the chosen date's five rank rows in a source grid and scales every
' quantity column by the set stock days.
Option Strict Off
Option Explicit On

Partial Public Class 配送センター規模計算_改5From

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the estimate grid from scratch on every call. Column 0 holds row titles, columns 1
    ''' to 5 hold one rank each, and column 6 holds the row total. The three 設定在庫Dgv保存 calls must
    ''' stay after 出荷無しアイテム数Tb is filled, because that method adds the box's value to the D-rank
    ''' item count.
    ''' </summary>
    Private Sub 在庫物量推定Dgv作成()

        Dim 安全在庫 As Double = 0
        Dim 安定運用時在庫 As Double = 0
        Dim 最大在庫 As Double = 0
        Dim 設定在庫 As Double = 0

        With 在庫物量推定Dgv

            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            'セルスタイル設定
            Dim pColCellStyle0 As New DataGridViewCellStyle
            Dim pColCellStyle1 As New DataGridViewCellStyle
            Dim pColCellStyle2 As New DataGridViewCellStyle
            Dim pColCellStyle3 As New DataGridViewCellStyle
            Dim pColCellStyle4 As New DataGridViewCellStyle

            pColCellStyle0.Alignment = DataGridViewContentAlignment.MiddleCenter
            pColCellStyle1.Alignment = DataGridViewContentAlignment.BottomRight
            pColCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight : pColCellStyle2.Format = "N0"
            pColCellStyle3.Alignment = DataGridViewContentAlignment.BottomLeft

            Dim i As Integer
            ' Seven columns: a 170-wide title column, then five rank columns and a total column,
            ' each 60 wide, all right-aligned with N0 format.
            For i = 0 To 6
                .Columns.Add("test1", "")
                If i = 0 Then
                    .Columns(i).Width = 170 : .Columns(i).DefaultCellStyle = pColCellStyle2
                Else
                    .Columns(i).Width = 60 : .Columns(i).DefaultCellStyle = pColCellStyle2
                End If
            Next

            Dim r As Integer
            ' Fourteen read-only rows; rows 3 and 10 are never written and act as blank
            ' separators.
            For r = 0 To 13
                .Rows.Add()
                .Rows(r).ReadOnly = True
            Next

            '------------------------------
            '情報セット
            '------------------------------
            Dim c As Integer
            '行タイトル ロー行数順に指定
            .Item(0, 0).Value = "Iランク"
            .Item(0, 1).Value = "アイテム数"
            .Item(0, 2).Value = "出荷数(日)"

            ' n picks the row of 出荷Iランク別集計Dgv that supplies daily shipment: 3 for pieces, 4 for
            ' cases, 5 for pallets, 6 for volume, matching the checked radio button.
            Dim n As Integer
            If 在庫推定_バラ数Rb.Checked = True Then n = 3
            If 在庫推定_ケース換算Rb.Checked = True Then n = 4
            If 在庫推定_PL換算Rb.Checked = True Then n = 5
            If 在庫推定_容積換算Rb.Checked = True Then n = 6

            ' Only columns 1 to 5 are copied; the source's columns 6 and 7 are handled separately
            ' below.
            For c = 1 To 5
                .Item(c, 0).Value = 出荷Iランク別集計Dgv.Item(c, 0).Value
                .Item(c, 1).Value = 出荷Iランク別集計Dgv.Item(c, 1).Value
                .Item(c, 2).Value = 出荷Iランク別集計Dgv.Item(c, n).Value
            Next

            ' Freezing row 2 keeps the rank, item-count and daily-shipment rows in view while the
            ' lower rows scroll.
            .Rows(2).Frozen = True

            ' The D-rank item count absorbs the source's column 6 count, the same figure later
            ' reported as 出荷無しアイテム数. Column 6 here takes the source's column 7 totals.
            .Item(5, 1).Value = 出荷Iランク別集計Dgv.Item(5, 1).Value + 出荷Iランク別集計Dgv.Item(6, 1).Value
            .Item(6, 0).Value = "横計"
            .Item(6, 1).Value = 出荷Iランク別集計Dgv.Item(7, 1).Value
            .Item(6, 2).Value = 出荷Iランク別集計Dgv.Item(7, n).Value

            Dim r1 As Integer
            Dim c6 As Integer
            r1 = 4
            .Item(0, r1).Value = "最大在庫期間(日)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(255, 225, 224)
            ' CDbl throws an InvalidCastException if a day text box is empty or not numeric, so
            ' every setting box must hold a number before this runs.
            .Item(1, r1).Value = CDbl(I_A1最大在庫日数Tb.Text)
            .Item(2, r1).Value = CDbl(I_A2最大在庫日数Tb.Text)
            .Item(3, r1).Value = CDbl(I_B最大在庫日数Tb.Text)
            .Item(4, r1).Value = CDbl(I_C最大在庫日数Tb.Text)
            .Item(5, r1).Value = CDbl(I_D最大在庫日数Tb.Text)

            r1 = 5
            .Item(0, r1).Value = "安全在庫(日)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(128, 255, 128)
            .Item(1, r1).Value = CDbl(I_A1安全在庫日数Tb.Text)
            .Item(2, r1).Value = CDbl(I_A2安全在庫日数Tb.Text)
            .Item(3, r1).Value = CDbl(I_B安全在庫日数Tb.Text)
            .Item(4, r1).Value = CDbl(I_C安全在庫日数Tb.Text)
            .Item(5, r1).Value = CDbl(I_D安全在庫日数Tb.Text)

            r1 = 6
            .Item(0, r1).Value = "Frozen在庫在庫(日)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(255, 255, 192)
            .Item(1, r1).Value = CDbl(I_A1_Frz在庫日数Tb.Text)
            .Item(2, r1).Value = CDbl(I_A2_Frz在庫日数Tb.Text)
            .Item(3, r1).Value = CDbl(I_B_Frz在庫日数Tb.Text)
            .Item(4, r1).Value = CDbl(I_C_Frz在庫日数Tb.Text)
            .Item(5, r1).Value = CDbl(I_D_Frz在庫日数Tb.Text)

            r1 = 7
            .Item(0, r1).Value = "安定運用時在庫(日)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(128, 255, 255)
            .Item(1, r1).Value = CDbl(I_A1安定運用時在庫日数Tb.Text)
            .Item(2, r1).Value = CDbl(I_A2安定運用時在庫日数Tb.Text)
            .Item(3, r1).Value = CDbl(I_B安定運用時在庫日数Tb.Text)
            .Item(4, r1).Value = CDbl(I_C安定運用時在庫日数Tb.Text)
            .Item(5, r1).Value = CDbl(I_D安定運用時在庫日数Tb.Text)

            r1 = 8
            .Item(0, r1).Value = "安定運用時在庫の倍率(%)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(192, 192, 255)
            .Item(1, r1).Value = CDbl(安定運用時在庫の倍率Tb.Text)
            .Item(2, r1).Value = CDbl(安定運用時在庫の倍率Tb.Text)
            .Item(3, r1).Value = CDbl(安定運用時在庫の倍率Tb.Text)
            .Item(4, r1).Value = CDbl(安定運用時在庫の倍率Tb.Text)
            .Item(5, r1).Value = CDbl(安定運用時在庫の倍率Tb.Text)

            r1 = 9
            .Item(0, r1).Value = "設定在庫(日)"
            在庫物量推定Dgv.Item(0, r1).Style.BackColor = Color.FromArgb(255, 192, 255)
            ' Set days are cut, not rounded, to one decimal: 3.47 becomes Int(34.7) = 34, then
            ' 3.4.
            .Item(1, r1).Style.Format = "N1" : .Item(1, r1).Value = Int(CDbl(I_A1設定在庫日数Tb.Text) * 10) / 10
            .Item(2, r1).Style.Format = "N1" : .Item(2, r1).Value = Int(CDbl(I_A2設定在庫日数Tb.Text) * 10) / 10
            .Item(3, r1).Style.Format = "N1" : .Item(3, r1).Value = Int(CDbl(I_B設定在庫日数Tb.Text) * 10) / 10
            .Item(4, r1).Style.Format = "N1" : .Item(4, r1).Value = Int(CDbl(I_C設定在庫日数Tb.Text) * 10) / 10
            .Item(5, r1).Style.Format = "N1" : .Item(5, r1).Value = Int(CDbl(I_D設定在庫日数Tb.Text) * 10) / 10

            c6 = 0
            Dim h1 As String = ""
            Dim h2 As String = ""
            ' c6 is the row whose day values drive the stock calculation: 4, 5, 6, 7 or 9. Row 8
            ' holds a percentage and is never chosen. When several buttons are checked, the last
            ' matching If wins.
            If 最大在庫Rb.Checked = True Then c6 = 4 : h1 = "最大在庫"
            If 安全在庫Rb.Checked = True Then c6 = 5 : h1 = "安全在庫"
            If frozen在庫Rb.Checked = True Then c6 = 6 : h1 = "frozen在庫"
            If 安定運用時在庫Rb.Checked = True Then c6 = 7 : h1 = "安定運用時在庫"
            If 設定在庫Rb.Checked = True Then c6 = 9 : h1 = "設定在庫"
            If 在庫推定_バラ数Rb.Checked = True Then h2 = ("バラ数")
            If 在庫推定_ケース換算Rb.Checked = True Then h2 = ("ケース換算")
            If 在庫推定_PL換算Rb.Checked = True Then h2 = ("PL換算")
            If 在庫推定_容積換算Rb.Checked = True Then h2 = ("容積換算")
            '------------------------------------------
            Dim h As String
            r1 = 11
            ' Builds a heading such as 安全在庫数(PL換算) from the chosen stock type and shipment unit.
            h = h1 & "数" & "(" & h2 & ")"
            .Item(0, r1).Value = h

            Dim ss As Double
            r1 = 12
            ss = 0
            .Item(0, r1).Value = "在庫数(データ単純加算 参考値)"
            For c = 1 To 5
                ' Stock per rank is daily shipment times the chosen days. For example, 120 per day
                ' over 3 days gives 360. The five products are summed into column 6.
                .Item(c, r1).Value = .Item(c, 2).Value * .Item(c, c6).Value
                ss = ss + .Item(c, r1).Value
            Next
            .Item(6, r1).Value = ss

            r1 = 13
            .Item(0, r1).Value = "在庫数/アイテム"
            For c = 1 To 5
                ' Average stock per item is row 12 divided by the rank's item count in row 1,
                ' shown to one decimal. No total is written for column 6.
                .Item(c, r1).Style.Format = "N1" : .Item(c, r1).Value = .Item(c, 12).Value / .Item(c, 1).Value
            Next

            '------------------------------
            '全在庫アイテム数
            全在庫アイテム数Tb.Text = 出荷Iランク別集計Dgv.Item(7, 1).Value
            '全出荷アイテム数
            全出荷アイテム数Tb.Text = 出荷Iランク別集計Dgv.Item(7, 1).Value - 出荷Iランク別集計Dgv.Item(6, 1).Value
            '出荷無しアイテム数sTr
            出荷無しアイテム数Tb.Text = 出荷Iランク別集計Dgv.Item(6, 1).Value
        End With

        '------------------------------
        '設定在庫シートを作成
        '------------------------------
        設定在庫Dgv保存(在庫量推定_出荷日Tb.Text, "全出荷")       '全出荷
        設定在庫Dgv保存(在庫量推定_出荷日Tb.Text, "ケース出荷")   'ケース出荷
        設定在庫Dgv保存(在庫量推定_出荷日Tb.Text, "バラ出荷")     'バラ出荷

    End Sub

    ''' <summary>
    ''' Fills one settled-stock grid for one shipment unit and date. 出荷単位 selects both the source
    ''' grid and the target grid; any text other than the three known values falls back to the
    ''' all-shipment pair. The group box caption is updated even when the date is not found.
    ''' </summary>
    Private Sub 設定在庫Dgv保存(ByVal 出荷日 As String, 出荷単位 As String)

        設定在庫Gb.Text = "設定在庫 (計算対象出荷日)：" & 出荷日

        Dim 開始行 As Integer = -1
        Dim 在庫関連Dgv As DataGridView
        Dim 設定在庫Dgv As DataGridView

        在庫関連Dgv = TA10_ケースバラデータIQDgv
        設定在庫Dgv = 設定在庫_全在庫Dgv
        If 出荷単位 = "全出荷" Then
            在庫関連Dgv = TA10_ケースバラデータIQDgv
            設定在庫Dgv = 設定在庫_全在庫Dgv
        End If

        If 出荷単位 = "ケース出荷" Then
            在庫関連Dgv = TA20_ケースデータIQDgv
            設定在庫Dgv = 設定在庫_ケース在庫Dgv
        End If

        If 出荷単位 = "バラ出荷" Then
            在庫関連Dgv = TA30_バラデータIQDgv
            設定在庫Dgv = 設定在庫_バラ在庫Dgv
        End If

        '出荷情報から該当日の行番号取得
        Dim i As Integer

        ' 開始行 is the first row carrying the date. If no row matches, it stays -1 and the grid
        ' is left empty.
        For i = 0 To 在庫関連Dgv.RowCount - 1
            ' Column 0 is compared as late-bound text against 出荷日, so the match depends on the
            ' cell value converting to the same string.
            If 出荷日 = 在庫関連Dgv.Item(0, i).Value Then
                開始行 = i
                Exit For
            End If
        Next
        ' Clearing both rows and columns leaves the grid blank rather than showing the previous
        ' date's figures.
        If 開始行 < 0 Then
            設定在庫Dgv.Rows.Clear()
            設定在庫Dgv.Columns.Clear()
            Exit Sub
        End If

        Dim 設定在庫 As Double = 0
        Dim 安定運用時在庫 As Double = 0
        Dim 最大在庫 As Double = 0
        Dim 安全在庫 As Double = 0

        With 設定在庫Dgv

            ' Same layout as the estimate grid but narrower: a 100-wide title column and six
            ' 55-wide columns, eight rows in all.
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False      '左の行ヘッダを表示しない
            .ColumnHeadersVisible = False   '上の列ヘッダを表示しない
            .AllowUserToAddRows = False     '行追加の場合:TRUE	（新しい行を追加する）

            'セルスタイル設定
            Dim pColCellStyle0 As New DataGridViewCellStyle
            Dim pColCellStyle1 As New DataGridViewCellStyle
            Dim pColCellStyle2 As New DataGridViewCellStyle
            Dim pColCellStyle3 As New DataGridViewCellStyle
            Dim pColCellStyle4 As New DataGridViewCellStyle

            pColCellStyle0.Alignment = DataGridViewContentAlignment.MiddleCenter
            pColCellStyle1.Alignment = DataGridViewContentAlignment.BottomRight
            pColCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight : pColCellStyle2.Format = "N0"
            pColCellStyle3.Alignment = DataGridViewContentAlignment.BottomLeft

            Dim c As Integer
            For c = 0 To 6
                .Columns.Add("test1", "")
                If c = 0 Then
                    .Columns(c).Width = 100 : .Columns(c).DefaultCellStyle = pColCellStyle2
                Else
                    .Columns(c).Width = 55 : .Columns(c).DefaultCellStyle = pColCellStyle2
                End If
            Next

            Dim r As Integer
            For r = 0 To 7
                .Rows.Add()
                .Rows(r).ReadOnly = True
            Next

            '------------------------------
            '情報セット
            '------------------------------
            Dim データ As Double = 0

            Dim r1 As Integer = 0
            Dim s1 As Double = 0
            r1 = 0
            s1 = 0
            .Item(0, r1).Value = "Iランク"
            ' The five rows starting at 開始行 must exist and all carry the same date, ordered A1,
            ' A2, B, C, D. Stop breaks into the debugger if any of them has another date. Source
            ' column 1 holds the rank name.
            For c = 0 To 4
                .Item(c + 1, r1).Value = 在庫関連Dgv.Item(1, c + 開始行).Value
                If 在庫関連Dgv.Item(0, c + 開始行).Value <> 出荷日 Then Stop
            Next
            .Item(6, 0).Value = "横計"


            r1 = 1
            s1 = 0
            .Item(0, r1).Value = "アイテム数"
            For c = 0 To 4
                ' For the all and piece units, rank D (c = 4) also counts items with no shipments,
                ' read back from 出荷無しアイテム数Tb. The case unit and the other ranks take source column
                ' 2 unchanged.
                If 出荷単位 = "ケース出荷" Or c <> 4 Then
                    データ = 在庫関連Dgv.Item(2, c + 開始行).Value
                Else
                    データ = (在庫関連Dgv.Item(2, c + 開始行).Value) + Int(出荷無しアイテム数Tb.Text)
                End If
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            .Item(6, 1).Value = s1

            バラ出荷分在庫説明L.Text = "バラ出荷分Dランクに出荷していないアイテム" & Int(出荷無しアイテム数Tb.Text) & "を追加"


            ' Row 2 holds the set stock days per rank, cut to one decimal as in the estimate grid;
            ' rows 3 to 7 multiply by these cells.
            .Item(0, 2).Value = "設定在庫(日)"
            .Item(1, 2).Style.Format = "N1" : .Item(1, 2).Value = Int(CDbl(I_A1設定在庫日数Tb.Text) * 10) / 10
            .Item(2, 2).Style.Format = "N1" : .Item(2, 2).Value = Int(CDbl(I_A2設定在庫日数Tb.Text) * 10) / 10
            .Item(3, 2).Style.Format = "N1" : .Item(3, 2).Value = Int(CDbl(I_B設定在庫日数Tb.Text) * 10) / 10
            .Item(4, 2).Style.Format = "N1" : .Item(4, 2).Value = Int(CDbl(I_C設定在庫日数Tb.Text) * 10) / 10
            .Item(5, 2).Style.Format = "N1" : .Item(5, 2).Value = Int(CDbl(I_D設定在庫日数Tb.Text) * 10) / 10

            r1 = 3
            s1 = 0
            .Item(0, r1).Value = "バラ数"
            For c = 0 To 4
                データ = 在庫関連Dgv.Item(r1 + 1, c + 開始行).Value
                データ = Int(データ * .Item(c + 1, 2).Value * 10) / 10
                ' Each quantity row r1 reads source column r1 + 1, so pieces come from column 4.
                ' Piece stock is truncated to one decimal: 33 × 1.25 = 41.25 gives Int(412.5) / 10
                ' = 41.2.
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            .Item(6, r1).Value = s1

            r1 = 4
            s1 = 0
            .Item(0, r1).Value = "ケース換算"
            For c = 0 To 4
                データ = 在庫関連Dgv.Item(r1 + 1, c + 開始行).Value
                データ = Int(データ * .Item(c + 1, 2).Value * 10 + 0.5) / 10
                ' Case, pallet, volume and weight stock are rounded half up to one decimal by
                ' adding 0.5 before Int. The same 41.25 gives Int(413.0) / 10 = 41.3.
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            ' The total is the sum of the already rounded per-rank values, so it can differ from
            ' rounding the raw sum.
            .Item(6, r1).Value = s1

            r1 = 5
            s1 = 0
            .Item(0, r1).Value = "PL換算"
            For c = 0 To 4
                データ = 在庫関連Dgv.Item(r1 + 1, c + 開始行).Value
                データ = Int(データ * .Item(c + 1, 2).Value * 10 + 0.5) / 10
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            .Item(6, r1).Value = s1

            r1 = 6
            s1 = 0
            .Item(0, r1).Value = "容積換算(㎡)"
            For c = 0 To 4
                データ = 在庫関連Dgv.Item(r1 + 1, c + 開始行).Value
                データ = Int(データ * .Item(c + 1, 2).Value * 10 + 0.5) / 10
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            .Item(6, r1).Value = s1

            r1 = 7
            s1 = 0
            ' Weight comes from source column 8, the last column this method reads.
            .Item(0, r1).Value = "重量換算(Kg)"
            For c = 0 To 4
                データ = 在庫関連Dgv.Item(r1 + 1, c + 開始行).Value
                データ = Int(データ * .Item(c + 1, 2).Value * 10 + 0.5) / 10
                .Item(c + 1, r1).Value = データ
                s1 = s1 + データ
            Next
            .Item(6, r1).Value = s1

        End With
    End Sub

    Private Sub 入荷量計算Bt_Click(sender As Object, e As EventArgs) Handles 入荷量計算Bt.Click
        入荷量計算()
    End Sub

    ''' <summary>
    ''' The packing-form step 入荷荷姿 runs before 入荷物量確定 every time the button is pressed.
    ''' </summary>
    Private Sub 入荷量計算()
        入荷荷姿()
        入荷物量確定()
    End Sub
End Class
