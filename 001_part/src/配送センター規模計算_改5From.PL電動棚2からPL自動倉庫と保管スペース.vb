' Sizes the floor area, storage quantity and required heights for three equipment types (PL電動棚2,
' プッシュバック棚 and PL自動倉庫), taking item and PL counts from column 6 of 出荷ランクと保管設備割当Dgv. The two rack
' methods rebuild a read-only grid that shows each step, then copy the final values into text
' boxes. The PL自動倉庫 method writes its results straight to text boxes. 保管スペース集計 and 有効高と必要高のチェック
' read those text boxes, so their totals and colors reflect the latest figures only after the
' space methods have run. A change in floor height is copied to each rack's text box, and the
' check then colors every required-height box by comparing it with the available height.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each run rebuilds the grid as 7 columns by 12 rows. Column 0 holds labels and column 1 holds
    ''' their values; columns 3 and 4 hold the per-set figures. The result boxes are reset to 0
    ''' first, so a zero PL count leaves them as 0 and the totals still parse.
    ''' </summary>
    Private Sub PL電動棚2スペース計算()
        With PL電動棚2スペース計算Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            Dim ColumnsCount As Integer = 0
            Dim RowsCount As Integer = 0
            Dim i As Integer = 0
            ' Columns 0 and 3 carry the text labels and get 95 width. Column 2 is a 5-wide spacer
            ' between the two label/value blocks.
            For ColumnsCount = 0 To 6
                .Columns.Add("test1", "")
                If ColumnsCount = 0 Or ColumnsCount = 3 Then
                    .Columns(ColumnsCount).Width = 95
                ElseIf ColumnsCount = 2 Then
                    .Columns(ColumnsCount).Width = 5
                Else
                    .Columns(ColumnsCount).Width = 45
                End If
            Next
            ' Twelve rows (0–11) match the highest row index written below, which is row 11 for
            ' 面積A.
            For RowsCount = 0 To 11
                .Rows.Add()
                .Rows(RowsCount).ReadOnly = True
            Next
            Dim LeftAlignCellStyle As New DataGridViewCellStyle
            Dim MiddleLeftAlignCellStyle As New DataGridViewCellStyle
            Dim NumericCellStyle As New DataGridViewCellStyle
            Dim RightAlignCellStyle As New DataGridViewCellStyle
            Dim MiddleAlignCellStyle As New DataGridViewCellStyle
            MiddleAlignCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            MiddleLeftAlignCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            MiddleLeftAlignCellStyle.Format = "N2"
            NumericCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            NumericCellStyle.Format = "N0"
            RightAlignCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
            ' All seven columns use the N0 format, so fractional values such as 棚必要セット数 display
            ' rounded while the cell keeps the full Double.
            For i = 0 To 6
                PL電動棚2スペース計算Dgv.Columns(i).DefaultCellStyle = NumericCellStyle
            Next
            ' Rows 12 and 19 of column 6 hold this equipment's item and PL counts. An empty cell
            ' (Nothing) converts to 0 and skips the calculation.
            Dim 保管アイテム数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 12).Value)
            Dim 保管PL数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 19).Value)
            ' Going through CDbl before CInt accepts decimal text and rounds it to an integer,
            ' with halves going to even. Non-numeric text throws.
            Dim 棚段数 As Integer = CInt(CDbl(PL電動棚2段数Tb.Text))
            PL電動棚2スペース面積Tb.Text = 0
            PL電動棚2スペース保管量Tb.Text = 0
            If 保管PL数 > 0 Then
                ' The set size is fixed at 6 × 5 × 2 = 60 PL, which matches the "平面PL数=60PL" label
                ' written below.
                Dim 平面PL列 As Double = 6
                Dim 平面PL連 As Double = 5
                Dim 平面PL段 As Double = 2
                Dim 平面PL数 As Double = 平面PL列 * 平面PL連 * 平面PL段
                ' Without an auxiliary aisle, 設備連長 = 2600×5+100+400 = 13,500 and 設備列幅 =
                ' 1250×6+3000 = 10,500. That gives セット面積 = 10,500×13,500/1,000,000 = 141.75.
                Dim 設備連長 As Double = 2600 * 平面PL連 + 100 + 400
                Dim 設備列幅 As Double = 1250 * 平面PL列 + 3000
                ' The auxiliary aisle width lengthens only 設備連長. For example, an aisle of 1,500
                ' gives 15,000, and セット面積 becomes 157.5.
                If PL電動棚2補助通路有りRb.Checked = True Then
                    PL電動棚2スペース計算Dgv(3, 2).Value = "補助通路有り"
                    PL電動棚2スペース計算Dgv(4, 2).Value = CDbl(PL電動棚2補助通路幅Tb.Text)
                    '補助通路有りRbがcheckedならば、スペースに補助通路幅を加える
                    設備連長 += CDbl(PL電動棚2補助通路幅Tb.Text)
                Else
                    PL電動棚2スペース計算Dgv(3, 2).Value = "補助通路無し"
                    PL電動棚2スペース計算Dgv(4, 2).Value = 0
                End If
                PL電動棚2スペース計算Dgv(3, 0).Value = "セット計算"
                PL電動棚2スペース計算Dgv(4, 0).Value = "列"
                PL電動棚2スペース計算Dgv(5, 0).Value = "連"
                PL電動棚2スペース計算Dgv(6, 0).Value = "PL"
                PL電動棚2スペース計算Dgv(3, 1).Value = "平面PL数=60PL"
                PL電動棚2スペース計算Dgv(4, 1).Value = 平面PL列
                PL電動棚2スペース計算Dgv(5, 1).Value = 平面PL連
                PL電動棚2スペース計算Dgv(6, 1).Value = 平面PL段
                PL電動棚2スペース計算Dgv(3, 3).Value = "設備連長"
                PL電動棚2スペース計算Dgv(4, 3).Value = 設備連長
                PL電動棚2スペース計算Dgv(3, 4).Value = "設備列幅"
                PL電動棚2スペース計算Dgv(4, 4).Value = 設備列幅
                Dim セット面積 As Double = 設備列幅 * 設備連長 / 1000000
                PL電動棚2スペース計算Dgv(3, 5).Value = "セット面積"
                PL電動棚2スペース計算Dgv(4, 5).Value = セット面積
                PL電動棚2スペース計算Dgv(0, 0).Value = "保管アイテム数"
                PL電動棚2スペース計算Dgv(1, 0).Value = 保管アイテム数
                PL電動棚2スペース計算Dgv(0, 1).Value = "保管PL数"
                PL電動棚2スペース計算Dgv(1, 1).Value = 保管PL数
                ' This rounds the PL count up to a whole multiple of 列×段. With 100 PL and 3 段,
                ' 100/18 = 5.56, plus 0.999 gives 6, so 6×18 = 108. An exact multiple such as 90
                ' stays at 90.
                Dim 棚数補正後PL数 As Double = Int(保管PL数 / (平面PL列 * 棚段数) + 0.999) * (平面PL列 * 棚段数)
                PL電動棚2スペース計算Dgv(0, 3).Value = "棚数補正後PL数"
                PL電動棚2スペース計算Dgv(1, 3).Value = 棚数補正後PL数
                ' This uses the raw PL count rather than the rounded-up one, so 棚必要セット数 is
                ' fractional and area scales linearly. For example, 100/3 = 33.3 and 33.3/60 =
                ' 0.556 sets, so area = 141.75×0.556 = 78.75, truncated to 78.
                Dim 棚平面PL数 As Double = 保管PL数 / CDbl(PL電動棚2段数Tb.Text)
                Dim 棚必要セット数 As Double = 棚平面PL数 / 60

                Dim 必要計算面積 As Double = セット面積 * 棚必要セット数
                ' This is the bottom height of the top tier. For example, 3 段 gives 1550×2+250 =
                ' 3,350. The floor factor Int(h/5000)+1 is 1 below 5,000 and 2 from 5,000 up to
                ' 9,999.
                Dim 棚必要高さ As Double = 1550 * (棚段数 - 1) + 250
                PL電動棚2最上段保管底面高Tb.Text = 棚必要高さ
                PL電動棚2床換算率Rb.Text = Int(棚必要高さ / 5000) + 1
                PL電動棚2スペース計算Dgv(0, 5).Value = "棚段数"
                PL電動棚2スペース計算Dgv(1, 5).Value = 棚段数
                PL電動棚2スペース計算Dgv(0, 6).Value = "棚平面PL数"
                PL電動棚2スペース計算Dgv(1, 6).Value = 棚平面PL数
                PL電動棚2スペース計算Dgv(0, 7).Value = "棚必要セット数"
                PL電動棚2スペース計算Dgv(1, 7).Value = 棚必要セット数
                PL電動棚2スペース計算Dgv(0, 8).Value = "必要計算面積"
                PL電動棚2スペース計算Dgv(1, 8).Value = Int(必要計算面積)
                PL電動棚2スペース計算Dgv(0, 9).Value = "面積倍率(%)"
                PL電動棚2スペース計算Dgv(1, 9).Value = CDbl(PL電動棚2面積倍率Tb.Text)
                PL電動棚2スペース計算Dgv(0, 10).Value = "PL電動棚2面積"
                ' The values are read back from the grid cells as Objects, so the multiplication
                ' is late-bound. With 倍率 120, 78×120/100 = 93.6, truncated to 93.
                PL電動棚2スペース計算Dgv(1, 10).Value = Int(PL電動棚2スペース計算Dgv(1, 8).Value * (PL電動棚2スペース計算Dgv(1, 9).Value / 100))
                PL電動棚2スペース計算Dgv(0, 11).Value = "PL電動棚2面積A"
                PL電動棚2スペース計算Dgv(1, 11).Value = PL電動棚2スペース計算Dgv(1, 10).Value * Int(棚必要高さ / 5000 + 1)

                ' The required effective height counts every tier instead of 段数−1. For example, 3
                ' 段 gives 1550×3+250 = 4,900, against 3,350 for the top-tier bottom.
                PL電動棚2必要有効高Tb.Text = 1550 * (棚段数) + 250
                PL電動棚2最上段保管底面高Tb.Text = 棚必要高さ
                PL電動棚2スペース面積Tb.Text = PL電動棚2スペース計算Dgv(1, 10).Value
                PL電動棚2スペース面積ATb.Text = PL電動棚2スペース計算Dgv(1, 11).Value
                ' The storage quantity reported is the rounded-up 棚数補正後PL数, not the raw 保管PL数.
                PL電動棚2スペース保管量Tb.Text = PL電動棚2スペース計算Dgv(1, 3).Value
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same grid layout and steps as PL電動棚2, but the inputs come from rows 13 and 20. The set count
    ''' divides by 平面PL数, the required height adds 200 instead of 250, and 面積A is truncated with
    ''' Int.
    ''' </summary>
    Private Sub プッシュバック棚スペース計算()
        With プッシュバック棚スペース計算Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            Dim ColumnsCount As Integer = 0
            Dim RowsCount As Integer = 0
            Dim i As Integer = 0
            For ColumnsCount = 0 To 6
                .Columns.Add("test1", "")
                If ColumnsCount = 0 Or ColumnsCount = 3 Then
                    .Columns(ColumnsCount).Width = 95
                ElseIf ColumnsCount = 2 Then
                    .Columns(ColumnsCount).Width = 5
                Else
                    .Columns(ColumnsCount).Width = 45
                End If
            Next
            For RowsCount = 0 To 11
                .Rows.Add()
                .Rows(RowsCount).ReadOnly = True
            Next
            Dim LeftAlignCellStyle As New DataGridViewCellStyle
            Dim MiddleLeftAlignCellStyle As New DataGridViewCellStyle
            Dim NumericCellStyle As New DataGridViewCellStyle
            Dim RightAlignCellStyle As New DataGridViewCellStyle
            Dim MiddleAlignCellStyle As New DataGridViewCellStyle
            MiddleAlignCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            MiddleLeftAlignCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            MiddleLeftAlignCellStyle.Format = "N2"
            NumericCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            NumericCellStyle.Format = "N0"
            RightAlignCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
            For i = 0 To 6
                プッシュバック棚スペース計算Dgv.Columns(i).DefaultCellStyle = NumericCellStyle
            Next
            Dim 保管アイテム数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 13).Value)
            Dim 保管PL数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 20).Value)
            ' CInt is applied directly to the text, so decimal input is rounded with halves to
            ' even, for example "2.5" becomes 2. Non-numeric text throws.
            Dim 棚段数 As Integer = CInt(プッシュバック棚段数Tb.Text)
            プッシュバック棚スペース面積Tb.Text = 0
            プッシュバック棚スペース保管量Tb.Text = 0
            If 保管PL数 > 0 Then
                Dim 平面PL列 As Double = 6
                Dim 平面PL連 As Double = 5
                Dim 平面PL段 As Double = 2
                Dim 平面PL数 As Double = 平面PL列 * 平面PL連 * 平面PL段
                Dim 設備連長 As Double = 2600 * 平面PL連 + 100 + 400
                Dim 設備列幅 As Double = 1250 * 平面PL列 + 3000
                If プッシュバック棚補助通路有りRb.Checked = True Then
                    プッシュバック棚スペース計算Dgv(3, 2).Value = "補助通路有り"
                    プッシュバック棚スペース計算Dgv(4, 2).Value = CDbl(プッシュバック棚補助通路幅Tb.Text)
                    '補助通路有りRbがcheckedならば、スペースに補助通路幅を加える
                    設備連長 += CDbl(プッシュバック棚補助通路幅Tb.Text)
                Else
                    プッシュバック棚スペース計算Dgv(3, 2).Value = "補助通路無し"
                    プッシュバック棚スペース計算Dgv(4, 2).Value = 0
                End If
                プッシュバック棚スペース計算Dgv(3, 0).Value = "セット計算"
                プッシュバック棚スペース計算Dgv(4, 0).Value = "列"
                プッシュバック棚スペース計算Dgv(5, 0).Value = "連"
                プッシュバック棚スペース計算Dgv(6, 0).Value = "PL"
                プッシュバック棚スペース計算Dgv(3, 1).Value = "平面PL数=60PL"
                プッシュバック棚スペース計算Dgv(4, 1).Value = 平面PL列
                プッシュバック棚スペース計算Dgv(5, 1).Value = 平面PL連
                プッシュバック棚スペース計算Dgv(6, 1).Value = 平面PL段
                プッシュバック棚スペース計算Dgv(3, 3).Value = "設備連長"
                プッシュバック棚スペース計算Dgv(4, 3).Value = 設備連長
                プッシュバック棚スペース計算Dgv(3, 4).Value = "設備列幅"
                プッシュバック棚スペース計算Dgv(4, 4).Value = 設備列幅
                Dim セット面積 As Double = 設備列幅 * 設備連長 / 1000000
                プッシュバック棚スペース計算Dgv(3, 5).Value = "セット面積"
                プッシュバック棚スペース計算Dgv(4, 5).Value = セット面積
                プッシュバック棚スペース計算Dgv(0, 0).Value = "保管アイテム数"
                プッシュバック棚スペース計算Dgv(1, 0).Value = 保管アイテム数
                プッシュバック棚スペース計算Dgv(0, 1).Value = "保管PL数"
                プッシュバック棚スペース計算Dgv(1, 1).Value = 保管PL数
                ' Same round-up to a multiple of 列×段 as in PL電動棚2. For example, 100 PL with 3 段
                ' gives 108.
                Dim 棚数補正後PL数 As Double = Int(保管PL数 / (平面PL列 * 棚段数) + 0.999) * (平面PL列 * 棚段数)
                プッシュバック棚スペース計算Dgv(0, 3).Value = "棚数補正後PL数"
                プッシュバック棚スペース計算Dgv(1, 3).Value = 棚数補正後PL数
                Dim 棚平面PL数 As Double = 保管PL数 / CDbl(プッシュバック棚段数Tb.Text)
                ' 平面PL数 is 60 here, so the result equals the fixed /60 used in PL電動棚2.
                Dim 棚必要セット数 As Double = 棚平面PL数 / 平面PL数
                Dim 必要計算面積 As Double = セット面積 * 棚必要セット数
                プッシュバック棚必要有効高Tb.Text = 1550 * 棚段数 + 200
                ' For 3 段, 棚必要高さ = 3,350, while the required effective height written just above
                ' is 1550×3+200 = 4,850.
                Dim 棚必要高さ As Double = 1550 * (棚段数 - 1) + 250
                プッシュバック棚最上段保管底面高Tb.Text = 棚必要高さ
                プッシュバック棚床換算率Tb.Text = Int(棚必要高さ / 5000) + 1
                プッシュバック棚スペース計算Dgv(0, 5).Value = "棚段数"
                プッシュバック棚スペース計算Dgv(1, 5).Value = 棚段数
                プッシュバック棚スペース計算Dgv(0, 6).Value = "棚平面PL数"
                プッシュバック棚スペース計算Dgv(1, 6).Value = 棚平面PL数
                プッシュバック棚スペース計算Dgv(0, 7).Value = "棚必要セット数"
                プッシュバック棚スペース計算Dgv(1, 7).Value = 棚必要セット数
                プッシュバック棚スペース計算Dgv(0, 8).Value = "必要計算面積"
                プッシュバック棚スペース計算Dgv(1, 8).Value = Int(必要計算面積)
                プッシュバック棚スペース計算Dgv(0, 9).Value = "面積倍率(%)"
                プッシュバック棚スペース計算Dgv(1, 9).Value = CDbl(プッシュバック棚面積倍率Tb.Text)
                プッシュバック棚スペース計算Dgv(0, 10).Value = "プッシュバック棚面積"
                プッシュバック棚スペース計算Dgv(1, 10).Value = Int(プッシュバック棚スペース計算Dgv(1, 8).Value * (プッシュバック棚スペース計算Dgv(1, 9).Value / 100))
                プッシュバック棚スペース計算Dgv(0, 11).Value = "プッシュバック棚面積A"
                プッシュバック棚スペース計算Dgv(1, 11).Value = Int(プッシュバック棚スペース計算Dgv(1, 10).Value * Int(棚必要高さ / 5000 + 1))

                プッシュバック棚スペース面積Tb.Text = プッシュバック棚スペース計算Dgv(1, 10).Value
                プッシュバック棚スペース面積ATb.Text = プッシュバック棚スペース計算Dgv(1, 11).Value
                プッシュバック棚スペース保管量Tb.Text = プッシュバック棚スペース計算Dgv(1, 3).Value
            End If
        End With
    End Sub
    ''' <summary>
    ''' This method has no grid. It resets every result box to 0 first, so the totals and height
    ''' checks see numbers even when no PLs are assigned. The inputs come from rows 14 and 21.
    ''' </summary>
    Private Sub PL自動倉庫スペース計算()
        Dim 保管アイテム数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 14).Value)
        Dim 保管PL数 As Integer = CInt(出荷ランクと保管設備割当Dgv(6, 21).Value)

        ' The raw demand is shown even when it is 0. The capacity computed below can be higher,
        ' because 連数 rounds up.
        PL自動倉庫必要アイテム数Tb.Text = 保管アイテム数
        PL自動倉庫必要保管量Tb.Text = 保管PL数
        PL自動倉庫スペース面積Tb.Text = 0
        PL自動倉庫スペース保管量Tb.Text = 0
        自動倉庫必要幅Tb.Text = 0
        自動倉庫必要長Tb.Text = 0
        自動倉庫必要長Tb.BackColor = Color.WhiteSmoke
        自動倉庫必要幅Tb.Text = 0
        PL自動倉庫床換算率Tb.Text = 0
        自動倉庫設置面積Tb.Text = 0
        自動倉庫設置面積ATb.Text = 0
        PL自動倉庫必要有効高Tb.Text = 0
        PL自動倉庫最上段保管底面高Tb.Text = 0

        If 保管PL数 > 0 Then
            ' The combo box text must be numeric, or CDbl throws. Each 基数 serves two columns, so
            ' 基数 2 gives 4 columns.
            Dim 基数 As Double = CDbl(PL自動倉庫基数Cb.Text)

            Dim 列数 As Double = 基数 * 2
            Dim 連数 As Double
            Dim 段数 As Double = CDbl(PL自動倉庫段数Tb.Text)
            PL自動倉庫列数Tb.Text = 列数
            連数 = Int((保管PL数 / (列数 * 段数)) + 0.999)
            PL自動倉庫連数Tb.Text = 連数
            Dim 保管数 As Double = 列数 * 連数 * 段数
            PL自動倉庫保管数Tb.Text = 保管数
            Dim PLピッチ As Double = 1100
            Dim 通路幅 As Double = 1300
            Dim メイン通路幅 As Double = PLピッチ * 2 + 通路幅
            Dim コンベヤ両側フォーク空間 As Double = 200
            Dim 後面通路 As Double = 600
            ' For example, 基数 2 gives (1100×2+1300)×2 + 200×1 + 600 = 7,800.
            Dim 必要幅 As Double = メイン通路幅 * 基数 + コンベヤ両側フォーク空間 * (基数 - 1) + 後面通路
            自動倉庫必要幅Tb.Text = 必要幅
            Dim PL長手方向奥行き As Double = 1100
            Dim コンベヤ幅 As Double = 150
            Dim フォーク旋回幅 As Double = 60
            ' Each 連 adds 1100+150+60 = 1,310 to the length.
            Dim 必要長 As Double = PL長手方向奥行き + コンベヤ幅 + フォーク旋回幅
            Dim PL前面空間 As Double = 1500
            Dim PL後面空間 As Double = 1500

            ' The text is parsed even when the aisle option is off, so it must always hold a
            ' number.
            Dim 補助通路幅 As Double = CDbl(PL自動倉庫補助通路幅Tb.Text)
            Dim 前後空間 As Double = 2500
            Dim 設置面積 As Double
            ' With the aisle, 13 連 and a 2,000 aisle give 17,030+1,500+1,500+2,000 = 22,030.
            ' Without it, the result is 17,030+1,500+2,500 = 21,030. Despite its name, 設置面積 holds
            ' a length and is shown in 自動倉庫必要長Tb.
            If PL自動倉庫補助通路有りRb.Checked Then
                設置面積 = 連数 * 必要長 + PL前面空間 + PL後面空間 + 補助通路幅
                PL自動倉庫備考L.Text = "固定台入出庫となります"
            Else
                設置面積 = 連数 * 必要長 + PL前面空間 + 前後空間
                PL自動倉庫備考L.Text = "コンベヤ入出庫となります"
            End If
            自動倉庫必要長Tb.Text = 設置面積
            Dim 防火管防護空間 As Double = 350
            Dim 最上段積層 As Double = 段数 - 1
            Dim PL棚間空間 As Double = 1500
            Dim 棚連結空間 As Double = 200
            Dim 連結間隔 As Double = 3
            ' A connection space is added for every 3 tiers above the first. For example, 10 段
            ' gives Int(9/3)×200 = 600.
            Dim 棚連結空間計 As Double = Int((段数 - 1) / 連結間隔) * 棚連結空間
            Dim 梁空間 As Double = 1700
            ' For 10 段, 350+9×1,500+600 = 14,450. The effective height is then 16,150, and the
            ' floor factor is Int(14,450/5,000)+1 = 3.
            Dim 小計3 As Double = 防火管防護空間 + 最上段積層 * PL棚間空間 + 棚連結空間計
            Dim PL自動倉庫有効高 As Double = 小計3 + 梁空間
            PL自動倉庫必要有効高Tb.Text = PL自動倉庫有効高
            PL自動倉庫最上段保管底面高Tb.Text = 小計3
            ' For example, Int(21,030×7,800/1,000,000) = Int(164.03) = 164, so 面積A = 164×3 = 492.
            Dim 自動倉庫設置面積 As Double = Int(設置面積 * 必要幅 / 1000000)
            Dim 床換算率 As Double = Int(小計3 / 5000) + 1
            Dim 自動倉庫設置面積A As Double = 自動倉庫設置面積 * 床換算率

            PL自動倉庫床換算率Tb.Text = 床換算率
            自動倉庫設置面積Tb.Text = 自動倉庫設置面積
            自動倉庫設置面積ATb.Text = 自動倉庫設置面積A
            ' The storage quantity is the rounded-up capacity 保管数, not the demand.
            PL自動倉庫スペース面積Tb.Text = 自動倉庫設置面積
            PL自動倉庫スペース保管量Tb.Text = 保管数
            PL自動倉庫スペース面積ATb.Text = 自動倉庫設置面積A
            PL自動倉庫スペース保管量Tb.Text = 保管数

        End If
    End Sub
    ''' <summary>
    ''' The three totals add five equipment types' area, area A and quantity boxes. CDbl throws on
    ''' empty or non-numeric text, so all fifteen boxes must hold numbers.
    ''' </summary>
    Private Sub 保管スペース集計()
        Dim 保管スペース面積 As Double
        Dim 保管スペース面積A As Double
        Dim 保管スペース保管量 As Double
        '面積計
        保管スペース面積 = CDbl(固定PL棚スペース面積Tb.Text) + CDbl(PL電動棚1スペース面積Tb.Text) + CDbl(PL電動棚2スペース面積Tb.Text) + CDbl(プッシュバック棚スペース面積Tb.Text) + CDbl(PL自動倉庫スペース面積Tb.Text)
        保管スペース面積計Tb.Text = 保管スペース面積
        '面積A計
        保管スペース面積A = CDbl(固定PL棚スペース面積ATb.Text) + CDbl(PL電動棚1スペース面積ATb.Text) + CDbl(PL電動棚2スペース面積ATb.Text) + CDbl(プッシュバック棚スペース面積ATb.Text) + CDbl(PL自動倉庫スペース面積ATb.Text)
        保管スペース面積A計Tb.Text = 保管スペース面積A

        '保管量計
        保管スペース保管量 = CDbl(固定PL棚スペース保管量Tb.Text) + CDbl(PL電動棚1スペース保管量Tb.Text) + CDbl(PL電動棚2スペース保管量Tb.Text) + CDbl(プッシュバック棚スペース保管量Tb.Text) + CDbl(PL自動倉庫スペース保管量Tb.Text)
        保管スペース保管量計Tb.Text = 保管スペース保管量
    End Sub
    ''' <summary>
    ''' This handler runs on typing in the height box and on any layout radio button change. Text
    ''' that does not parse exits quietly, so partial input raises no error. A valid value is copied
    ''' to four rack boxes, and then the check runs.
    ''' </summary>
    Private Sub 各階有効高Tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保管スペース_各階有効高Tb.TextChanged, 有効高_1_3階吹抜けRb.CheckedChanged, 有効高_1_2階吹抜けRb.CheckedChanged, 有効高_1階Rb.CheckedChanged, 有効高_別棟Rb.CheckedChanged
        Dim 各階有効高 As Double
        Try
            各階有効高 = CDbl(保管スペース_各階有効高Tb.Text)
        Catch ex As Exception
            Exit Sub
        End Try
        プッシュバック棚_各階有効高Tb.Text = 各階有効高
        PL電動棚2_各階有効高Tb.Text = 各階有効高
        PL電動棚1_各階有効高Tb.Text = 各階有効高
        固定PL棚_各階有効高Tb.Text = 各階有効高
        有効高と必要高のチェック()
    End Sub
    ''' <summary>
    ''' Each required height is compared with the single floor effective height and turns red when
    ''' it is higher. PL自動倉庫 is then rechecked against the available height of the chosen floor
    ''' layout.
    ''' </summary>
    Private Sub 有効高と必要高のチェック()
        Dim 各階有効高 As Double
        Dim 必要高 As Double
        Dim 設備天井厚 As Double
        Dim 設備床ピット As Double
        '有効高と必要高のチェック
        各階有効高 = CDbl(保管スペース_各階有効高Tb.Text)
        必要高 = CDbl(PL自動倉庫必要有効高Tb.Text)

        If 各階有効高 < 必要高 Then
            PL自動倉庫必要有効高Tb.BackColor = Color.Red
        Else
            PL自動倉庫必要有効高Tb.BackColor = Color.White
        End If
        必要高 = CDbl(プッシュバック棚必要有効高Tb.Text)

        If 各階有効高 < 必要高 Then
            プッシュバック棚必要有効高Tb.BackColor = Color.Red
        Else
            プッシュバック棚必要有効高Tb.BackColor = Color.White
        End If
        必要高 = CDbl(PL電動棚2必要有効高Tb.Text)

        If 各階有効高 < 必要高 Then
            PL電動棚2必要有効高Tb.BackColor = Color.Red
        Else
            PL電動棚2必要有効高Tb.BackColor = Color.White
        End If
        必要高 = CDbl(PL電動棚1必要有効高Tb.Text)

        If 各階有効高 < 必要高 Then
            PL電動棚1必要有効高Tb.BackColor = Color.Red
        Else
            PL電動棚1必要有効高Tb.BackColor = Color.White
        End If
        必要高 = CDbl(固定PL棚必要有効高Tb.Text)

        If 各階有効高 < 必要高 Then
            固定PL棚必要有効高Tb.BackColor = Color.Red
        Else
            固定PL棚必要有効高Tb.BackColor = Color.White
        End If
        各階有効高 = CDbl(保管スペース_各階有効高Tb.Text)
        設備天井厚 = CDbl(保管スペース_天井厚Tb.Text)
        設備床ピット = CDbl(保管スペース_床ピットTb.Text)

        ' 別棟 copies the required height as the available height, so that check passes. Otherwise
        ' the available height is the floor pit plus n floors of height plus n−1 ceilings. For
        ' example, with pit 500, height 5,500 and ceiling 300, the 1–2 floor layout gives
        ' 500+11,000+300 = 11,800.
        If 有効高_別棟Rb.Checked = True Then
            Pl自動倉庫_有効高Tb.Text = CDbl(PL自動倉庫必要有効高Tb.Text)
            PL自動倉庫必要有効高Tb.BackColor = Color.White
        ElseIf 有効高_1階Rb.Checked = True Then
            保管スペース_1階Tb.Text = 設備床ピット + 各階有効高
            Pl自動倉庫_有効高Tb.Text = CDbl(保管スペース_1階Tb.Text)
        ElseIf 有効高_1_2階吹抜けRb.Checked = True Then
            保管スペース_1階2階吹抜Tb.Text = 設備床ピット + 各階有効高 * 2 + 設備天井厚 * 1
            Pl自動倉庫_有効高Tb.Text = CDbl(保管スペース_1階2階吹抜Tb.Text)
        ElseIf 有効高_1_3階吹抜けRb.Checked = True Then
            保管スペース_1階3階吹抜Tb.Text = 設備床ピット + 各階有効高 * 3 + 設備天井厚 * 2
            Pl自動倉庫_有効高Tb.Text = CDbl(保管スペース_1階3階吹抜Tb.Text)
        End If
        ' This comparison decides the final color of the PL自動倉庫 box. When the height is enough it
        ' resets to WhiteSmoke, the same color the space method uses.
        If CDbl(Pl自動倉庫_有効高Tb.Text) < CDbl(PL自動倉庫必要有効高Tb.Text) Then
            PL自動倉庫必要有効高Tb.BackColor = Color.Red
        Else
            PL自動倉庫必要有効高Tb.BackColor = Color.WhiteSmoke
        End If
        Dim 自動倉庫必要長 As Double = CDbl(自動倉庫必要長Tb.Text)
        ' A length outside 20,000–50,000 turns yellow. The reset value 0 is below 20,000, so it is
        ' flagged as well.
        If 自動倉庫必要長 > 50000 Or 自動倉庫必要長 < 20000 Then
            自動倉庫必要長Tb.BackColor = Color.Yellow
        Else
            自動倉庫必要長Tb.BackColor = Color.WhiteSmoke
        End If
    End Sub
    Private Sub 事務所_福利厚生面積計Tb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 事務所_福利厚生面積計Tb.TextChanged

    End Sub
    ''' <summary>
    ''' A click recomputes the logistics-space totals through 物流スペース集計.
    ''' </summary>
    Private Sub 物流スペース集計_再計算Bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 物流スペース集計_再計算Bt.Click
        物流スペース集計()
    End Sub

End Class
