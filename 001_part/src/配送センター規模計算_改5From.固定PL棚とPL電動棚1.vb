' Sizes the storage area for a distribution-center form by filling a chain of DataGridViews from
' one another and writing the results to text boxes. PL格納荷姿設定 rebuilds PL格納物量Dgv. 保管設備と保管量計算 reads
' that grid's rows 4 and 10 into 出荷ランクと保管設備割当Dgv, picks a pallet loading method per rank, and
' totals items and pallets per equipment type in column 6. 固定PL棚スペース計算 and PL電動棚1スペース計算 then read
' those totals and turn pallet counts, tier counts and area percentages into floor areas, heights
' and storage quantities. So these routines must run in that order.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    '***************************************************************************************************
    Private Sub 保管設備と保管量計算()
        '========================================================================================================
        Dim Rc As Integer
        Dim Cc As Integer

        ' The grid is rebuilt from nothing on every call, so every value it held before is
        ' discarded and computed again.
        With 出荷ランクと保管設備割当Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False   '新しい行を追加必要なし

            ' Column 0 holds row labels, columns 1 to 5 the ranks I_A1 to I_D in the same order as
            ' PL格納物量Dgv, and column 6 the row total.
            For Cc = 0 To 6
                .Columns.Add("test1", "")
                If Cc = 0 Then
                    .Columns(Cc).Width = 150
                Else
                    .Columns(Cc).Width = 100
                End If
            Next

            ' Rows 0 to 21 are a fixed layout: rows 0 to 7 hold the per-rank figures, rows 9 to 14
            ' the item matrix and rows 16 to 21 the pallet matrix.
            For Rc = 0 To 21
                .Rows.Add()
                .Rows(Rc).ReadOnly = True
            Next

            Dim D1 As New DataGridViewCellStyle
            Dim D2 As New DataGridViewCellStyle
            Dim D3 As New DataGridViewCellStyle
            Dim D4 As New DataGridViewCellStyle
            Dim D5 As New DataGridViewCellStyle

            D1.Alignment = DataGridViewContentAlignment.MiddleCenter
            D2.Alignment = DataGridViewContentAlignment.BottomRight
            D2.Format = "N2"
            D3.Alignment = DataGridViewContentAlignment.BottomRight
            D3.Format = "N0"
            D4.Alignment = DataGridViewContentAlignment.BottomLeft
            ' Every column, the label column included, gets the two-decimal N2 style; it changes
            ' only how numeric cells are shown, not the stored values.
            For Cc = 0 To 6
                .Columns(Cc).DefaultCellStyle = D2
            Next Cc

            .Rows(0).Frozen = True  ''スクロール表示範囲固定

            .Item(0, 0).Value = "保管アイテムランク"
            .Item(1, 0).Value = "I_A1"
            .Item(2, 0).Value = "I_A2"
            .Item(3, 0).Value = "I_B"
            .Item(4, 0).Value = "I_C"
            .Item(5, 0).Value = "I_D"
            .Item(6, 0).Value = "横計"

            .Item(0, 1).Value = "保管設備"
            ' Row 1 takes the combo box text as is; the matrix loop below compares it against the
            ' five equipment labels exactly.
            .Item(1, 1).Value = 保管スペース_I_A1設備Cb.Text
            .Item(2, 1).Value = 保管スペース_I_A2設備Cb.Text
            .Item(3, 1).Value = 保管スペース_I_B設備Cb.Text
            .Item(4, 1).Value = 保管スペース_I_C設備Cb.Text
            .Item(5, 1).Value = 保管スペース_I_D設備Cb.Text

            .Item(0, 2).Value = "保管アイテム数"
            Dim w As Double = 0
            For Cc = 1 To 5
                ' Row 4 of PL格納物量Dgv supplies the item count per rank; with Option Strict Off the
                ' cell values are added late-bound, so w becomes their numeric sum.
                .Item(Cc, 2).Value = PL格納物量Dgv.Item(Cc, 4).Value
                w = w + PL格納物量Dgv.Item(Cc, 4).Value   '縦計
            Next Cc
            .Item(6, 2).Value = w

            .Item(0, 3).Value = "保管PL数"
            Dim v As Double = 0
            For Cc = 1 To 5
                ' Row 10 of PL格納物量Dgv supplies the pallet count per rank, summed the same way into
                ' column 6.
                .Item(Cc, 3).Value = PL格納物量Dgv.Item(Cc, 10).Value
                v = v + PL格納物量Dgv.Item(Cc, 10).Value   '縦計
            Next Cc
            .Item(6, 3).Value = v

            .Item(0, 5).Value = "アイテム当たりPL数"
            For Cc = 1 To 5
                ' Row 5 is pallets per item. The next loop uses it to choose the loading method.
                .Item(Cc, 5).Value = .Item(Cc, 3).Value / .Item(Cc, 2).Value
            Next Cc

            Dim u As Double = 0
            .Item(0, 6).Value = "PL積付方法"
            .Item(0, 7).Value = "保管スペース計算PL数"
            For Cc = 1 To 5
                ' The ratio picks the loading method from the top down: above 0.5 single load,
                ' above 0.33 two per pallet, above 0.25 three, else four. For example, 10 items on
                ' 4 pallets give 0.4, so 2混載 and 0.5*10 = 5 pallets for the space calculation.
                If .Item(Cc, 5).Value > 0.5 Then
                    .Item(Cc, 6).Value = "単載"
                    ' Int(x + 0.9999) rounds the pallet count up unless its fraction is 0.0001 or
                    ' less: 3.2 pallets give Int(4.1999) = 4, and 12 stays 12.
                    .Item(Cc, 7).Value = Int(.Item(Cc, 3).Value + 0.9999)
                ElseIf .Item(Cc, 5).Value > 0.33 Then
                    .Item(Cc, 6).Value = "２混載"
                    ' For mixed loads the space pallet count comes from the item count, not from
                    ' row 3, so it can be fractional, such as 0.333*10 = 3.33.
                    .Item(Cc, 7).Value = 0.5 * .Item(Cc, 2).Value
                ElseIf .Item(Cc, 5).Value > 0.25 Then
                    .Item(Cc, 6).Value = "３混載"
                    .Item(Cc, 7).Value = 0.333 * .Item(Cc, 2).Value
                Else
                    .Item(Cc, 6).Value = "４混載"
                    .Item(Cc, 7).Value = 0.25 * .Item(Cc, 2).Value
                End If
                ' u sums row 7 across the five ranks; its total drives the required storage
                ' quantity shown below.
                u = u + .Item(Cc, 7).Value    '縦計
            Next Cc
            .Item(6, 7).Value = u

            ' The item rows 10 to 14 and the pallet rows 17 to 21 list the equipment in the same
            ' order, so each pallet row sits exactly 7 below its item row. The assignment and
            ' total loops below depend on that offset.
            Dim Sc As Integer = 0
            Sc = 9 : .Item(0, Sc).Value = "設備割付マトリクス_アイテム"
            Sc = Sc + 1 : .Item(0, Sc).Value = "固定PL棚"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL電動棚1"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL電動棚2"
            Sc = Sc + 1 : .Item(0, Sc).Value = "プッシュバック棚"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL自動倉庫"

            Sc = 16 : .Item(0, Sc).Value = "設備割付マトリクス_PL数"
            Sc = Sc + 1 : .Item(0, Sc).Value = "固定PL棚"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL電動棚1"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL電動棚2"
            Sc = Sc + 1 : .Item(0, Sc).Value = "プッシュバック棚"
            Sc = Sc + 1 : .Item(0, Sc).Value = "PL自動倉庫"

            ' The row is chosen by the equipment name, which must match one of the five labels
            ' exactly. Rc is reset for each column, and a column with no match is skipped.
            For Cc = 1 To 5
                Rc = 0
                If .Item(Cc, 1).Value = "固定PL棚" Then Rc = 10
                If .Item(Cc, 1).Value = "PL電動棚1" Then Rc = 11
                If .Item(Cc, 1).Value = "PL電動棚2" Then Rc = 12
                If .Item(Cc, 1).Value = "プッシュバック棚" Then Rc = 13
                If .Item(Cc, 1).Value = "PL自動倉庫" Then Rc = 14
                If Rc > 0 Then
                    .Item(Cc, Rc).Value = .Item(Cc, 2).Value           '設備割付マトリクス_アイテム
                    .Item(Cc, Rc + 7).Value = .Item(Cc, 7).Value       '設備割付マトリクス_PL数
                End If
            Next
            ' Column 6 of each matrix row starts empty, and each rank cell is added to it in turn.
            ' The result is the per-equipment total that the space routines read from rows 10/17
            ' and 11/18.
            For Rc = 10 To 14
                For Cc = 1 To 5
                    ' If adding one cell throws, the catch discards the error and only that
                    ' addition is skipped; the running total keeps its previous value.
                    Try
                        .Item(6, Rc).Value = .Item(6, Rc).Value + .Item(Cc, Rc).Value  '設備割付マトリクス_アイテム縦計
                        .Item(6, Rc + 7).Value = .Item(6, Rc + 7).Value + .Item(Cc, Rc + 7).Value  '設備割付マトリクス_PL数縦計
                    Catch Ex As Exception
                    End Try
                Next Cc
            Next Rc

            ' Int(x + 0.5) rounds the row 7 total half up for display: 12.4 shows as 12 and 12.5
            ' as 13.
            Me.保管スペース_必要保管量Tb.Text = Int(.Item(6, 7).Value + 0.5)   '小数点表示数値四捨五入整数化

        End With
    End Sub
    '***************************************************************************************************
    Private Sub PL格納荷姿設定()
        '========================================================================================================
        Dim Rc As Integer
        Dim Cc As Integer
        Dim Tc As Integer = 0

        ' Rebuilding clears every cell of PL格納物量Dgv, including rows 4 and 10 that 保管設備と保管量計算
        ' copies from.
        With PL格納物量Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False   '新しい行を追加必要なし

            For Cc = 0 To 7
                .Columns.Add("test1", "")
                If Cc = 0 Then
                    .Columns(Cc).Width = 150
                Else
                    .Columns(Cc).Width = 60
                End If
            Next
            ' 41 read-only rows are created here. Only row 0 gets text in this method: the
            ' shipping date label in column 0 and "出荷ランク" in column 1.
            For Rc = 0 To 40
                .Rows.Add()
                .Rows(Rc).ReadOnly = True
            Next

            Dim D1 As New DataGridViewCellStyle
            Dim D2 As New DataGridViewCellStyle
            Dim D3 As New DataGridViewCellStyle
            Dim D4 As New DataGridViewCellStyle
            Dim D5 As New DataGridViewCellStyle
            D1.Alignment = DataGridViewContentAlignment.MiddleCenter
            D2.Alignment = DataGridViewContentAlignment.BottomRight
            D2.Format = "N2"
            D3.Alignment = DataGridViewContentAlignment.BottomRight
            D3.Format = "N1"
            D4.Alignment = DataGridViewContentAlignment.BottomLeft
            ' All eight columns use the one-decimal N1 format with bottom-right alignment.
            For Cc = 0 To 7
                .Columns(Cc).DefaultCellStyle = D3
            Next Cc

            Dim 出荷日 As String = 出荷日ComB.Text
            Dim HF_PL数 As Double = 0   '半ロットPL数（混載割り付け数）
            Dim FF_PL数 As Double = 0   'フルロットPL数（単載割り付け数）
            Dim Total_Qty As Double = 0   'アイテム出荷量

            Cc = 0                   '第１列

            ' The header reads the selected text of 出荷日ComB as it stands; an empty selection
            ' leaves just the prefix.
            .Item(0, 0).Value = "出荷日：" + 出荷日
            Cc = 1 : .Item(Cc, 0).Value = "出荷ランク"
        End With

    End Sub


    '***************************************************************************************************
    Private Sub 固定PL棚スペース計算()
        '========================================================================================================
        Dim Rc As Integer
        Dim Cc As Integer
        Dim Sc As Integer
        ' The grid holds two tables side by side: columns 0 and 1 are the per-item calculation,
        ' column 2 is a narrow spacer, and columns 3 to 6 describe one rack set.
        With 固定PL棚スペース計算Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False   '新しい行を追加必要なし

            Cc = 0
            Rc = 0
            Sc = 0

            For Cc = 0 To 6
                .Columns.Add("test1", "")
                If Cc = 0 Or Cc = 3 Then
                    .Columns(Cc).Width = 95
                ElseIf Cc = 2 Then
                    ' 列幅の最小は 5 (Windows は 5 に丸め、Mono は小さい値で例外)
                    .Columns(Cc).Width = 5
                Else
                    .Columns(Cc).Width = 45
                End If
            Next

            For Rc = 0 To 11
                .Rows.Add()
                .Rows(Rc).ReadOnly = True
            Next Rc

            Dim D1 As New DataGridViewCellStyle
            Dim D2 As New DataGridViewCellStyle
            Dim D3 As New DataGridViewCellStyle
            Dim D4 As New DataGridViewCellStyle
            Dim D5 As New DataGridViewCellStyle
            D1.Alignment = DataGridViewContentAlignment.MiddleCenter
            D2.Alignment = DataGridViewContentAlignment.BottomRight
            D2.Format = "N2"
            D3.Alignment = DataGridViewContentAlignment.BottomRight
            D3.Format = "N0"
            D4.Alignment = DataGridViewContentAlignment.BottomLeft
            For Cc = 0 To 6
                .Columns(Cc).DefaultCellStyle = D3
            Next Cc

            ' Reads the column-6 totals of the 固定PL棚 rows (10 = items, 17 = pallets), so
            ' 保管設備と保管量計算 must run first. The item count goes through CInt, which rounds to
            ' even; the pallet total keeps its fraction. An empty cell becomes 0.
            Dim FIx_I_PL数 As Integer = CInt(出荷ランクと保管設備割当Dgv.Item(6, 10).Value)
            Dim Fix_Total_PL数 As Double = CDbl(出荷ランクと保管設備割当Dgv.Item(6, 17).Value)
            ' CInt converts the tier count text and rounds a fractional entry to the nearest even
            ' integer, so "2.5" becomes 2 and "3.5" becomes 4.
            Dim D_Rank_Cont As Integer = CInt(固定PL棚段数Tb.Text)

            固定PL棚スペース面積Tb.Text = 0
            固定PL棚スペース保管量Tb.Text = 0

            ' With no pallets assigned to this equipment, the method ends here. The grid keeps its
            ' empty rows and both text boxes show 0.
            If Fix_Total_PL数 <= 0 Then Exit Sub  '品種数ゼロ

            'パレットラック(PL棚)仕様
            Dim Col_Q As Double = 2.0      '列PL数=2PL
            ' One set is 2 columns by 5 bays by 2 pallets, so Set_PL数 is 20 pallets per
            ' floor-level set.
            Dim Row_Q As Double = 5        '連PL数=5PL
            Dim Pl_Q As Double = 2.0       '段PL数=2PL

            'ラック(PL棚)設置必要算出(=表示PL数)
            Dim Set_PL数 As Double = Col_Q * Row_Q * Pl_Q     'セット内ラック設置PL数=20PL

            'ラック設置スペース計算
            Dim Set_Length As Double = 2600 * Row_Q + 100 + 100      '[設備（連方向）長さ]=１PL 2.6M+ラック間400[mm]*4上下間隔+補助フォークリフトスペース500[mm]
            Dim Set_Width As Double = 1250 * Col_Q + 3000            '[設備（列方向）幅]=１PL 1.25M+連間行き幅3.0M
            If 固定棚補助通路有りRb.Checked = True Then
                .Item(3, 2).Value = "補助通路有り"
                .Item(4, 2).Value = CDbl(固定PL棚補助通路幅Tb.Text)
                ' Under Option Strict Off the text is converted to a number before it is added, so
                ' an aisle of 1500 gives 13200 + 1500 = 14700 mm.
                Set_Length = Set_Length + 固定PL棚補助通路幅Tb.Text
            Else
                .Item(3, 2).Value = "補助通路無し"
                .Item(4, 2).Value = 0
            End If

            .Item(3, 0).Value = "セット計算"
            .Item(4, 0).Value = "列"
            .Item(5, 0).Value = "連"
            .Item(6, 0).Value = "PL"
            .Item(3, 1).Value = "平面PL数=20PL"
            .Item(4, 1).Value = Col_Q
            .Item(5, 1).Value = Row_Q
            .Item(6, 1).Value = Pl_Q

            .Item(3, 3).Value = "設備連長"
            .Item(4, 3).Value = Set_Length
            .Item(3, 4).Value = "設備列幅"
            .Item(4, 4).Value = Set_Width
            ' Dividing by 1,000,000 converts mm² to m²: 5500 * 13200 gives a set area of 72.6 m²
            ' without the aisle, or 80.85 m² with a 1500 mm aisle.
            Dim Set_Area As Double = Set_Width * Set_Length / 1000000        'セット面積[m2]
            .Item(3, 5).Value = "セット面積"
            .Item(4, 5).Value = Set_Area

            .Item(0, 0).Value = "保管アイテム数"
            .Item(1, 0).Value = FIx_I_PL数     '保管アイテム数=設備割付マトリクス_アイテム縦計   

            .Item(0, 1).Value = "保管PL数"
            .Item(1, 1).Value = Fix_Total_PL数   'Item数量数[PL]  'I-1
            ' Rounds the pallet total up to a whole multiple of columns times tiers. With 45
            ' pallets and 3 tiers: 45/6 = 7.5, Int(8.499) = 8, 8*6 = 48. A fraction of 0.001 or
            ' less is dropped.
            Dim Modi_PL数 As Double = Int(Fix_Total_PL数 / (Col_Q * D_Rank_Cont) + 0.999) * (Col_Q * D_Rank_Cont)    '段数補正PL数（不足[PL]）=PL数量/（設備単位（１セット）PL数）の小数点切り上げ値）*設備単位（１セット）PL数
            .Item(0, 3).Value = "棚数補正後PL数"
            .Item(1, 3).Value = Modi_PL数
            ' The floor-level pallet count uses the raw pallet total rather than Modi_PL数. With 45
            ' pallets on 3 tiers it is 15, which gives 15/20 = 0.75 sets.
            Dim Set_Q As Double = Fix_Total_PL数 / 固定PL棚段数Tb.Text            '平面PL数[PL]=PL数量/設備単位（１セット）PL数
            ' Occupied area is set area times a fractional set count, so 72.6 * 0.75 = 54.45 m²,
            ' and row 8 later truncates it to 54.
            Dim Set_Q_ As Double = Set_Q / Set_PL数            '必要セット数
            Dim Occupied_Area As Double = Set_Area * Set_Q_     '必要面積（小数）[㎡]=セット面積*セット数

            固定PL棚必要有効高Tb.Text = 1550 * D_Rank_Cont        'PL数1550[mm]
            ' Each tier is 1550 mm, so 3 tiers put the top tier floor at 3100 mm and need 4650 mm
            ' of clear height.
            Dim 固定PL棚最上段保管底面高 As Double = 1550 * (D_Rank_Cont - 1)    '棚最上段底面高[mm]=(段数-1)*1550[mm]
            固定PL棚最上段保管底面高Tb.Text = 固定PL棚最上段保管底面高                            'PL数1550[mm]
            ' The floor factor is 1 below 5000 mm and 2 from 5000 mm up to 9999 mm. For example, 5
            ' tiers give 6200 mm, which yields Int(1.24) + 1 = 2.
            PL固定棚床換算率Rb.Text = Int(固定PL棚最上段保管底面高 / 5000) + 1          '棚最上段底面高 5.0m以上のとき2と計算される。

            .Item(0, 5).Value = "棚段数"            '段数[段]=棚最上段高[mm]/1550[mm]の小数点切り上げ値
            .Item(1, 5).Value = D_Rank_Cont
            .Item(0, 6).Value = "棚平面PL数"      '棚単位平面PL数[PL]=PL数量/棚段数
            .Item(1, 6).Value = Set_Q
            .Item(0, 7).Value = "棚必要セット数"  '棚必要セット数=棚単位平面PL数/セット内ラック設置PL数
            .Item(1, 7).Value = Set_Q_
            .Item(0, 8).Value = "必要計算面積"    '計算面積[m2]=必要面積（小数）[㎡]の少数点切捨て値
            .Item(1, 8).Value = Int(Occupied_Area)
            .Item(0, 9).Value = "面積倍率(%)"   '計算面積[m2]=計算面積*倍率(%)
            .Item(1, 9).Value = CDbl(固定PL棚面積倍率Tb.Text)
            .Item(0, 10).Value = "固定PL棚面積"   '計算面積2[m2]=計算面積*倍率(%)の小数点切捨て値
            ' The area is the truncated area times the percentage, truncated again: 54 m² at 120%
            ' gives Int(64.8) = 64.
            .Item(1, 10).Value = Int(.Item(1, 8).Value * (.Item(1, 9).Value / 100))
            .Item(0, 11).Value = "固定PL棚面積A"   '計算面積2[m2]=計算面積*倍率(%)の小数点切捨て値
            ' The floor factor from the top tier height multiplies row 10, so the same 64 m²
            ' becomes 128 m² once the top tier floor reaches 5000 mm.
            .Item(1, 11).Value = Int(.Item(1, 10).Value * (Int(固定PL棚最上段保管底面高 / 5000) + 1))
            固定PL棚スペース面積Tb.Text = .Item(1, 10).Value
            固定PL棚スペース面積ATb.Text = .Item(1, 11).Value

            固定PL棚スペース保管量Tb.Text = .Item(1, 3).Value   '保管量[PL数]

        End With

    End Sub
    '***************************************************************************************************
    Private Sub PL電動棚1スペース計算()
        '========================================================================================================
        Dim Rc As Integer
        Dim Cc As Integer
        Dim Sc As Integer
        ' Uses the same two-table layout and sequence as 固定PL棚スペース計算, but with a 4-column set. It
        ' reads the PL電動棚1 totals from rows 11 (items) and 18 (pallets) of the assignment grid.
        With PL電動棚1スペース計算Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False   '新しい行を追加必要なし

            Cc = 0
            Rc = 0
            Sc = 0

            For Cc = 0 To 6
                .Columns.Add("test1", "")
                If Cc = 0 Or Cc = 3 Then
                    .Columns(Cc).Width = 95
                ElseIf Cc = 2 Then
                    .Columns(Cc).Width = 5
                Else
                    .Columns(Cc).Width = 45
                End If
            Next

            For Rc = 0 To 11
                .Rows.Add()
                .Rows(Rc).ReadOnly = True
            Next Rc

            Dim D1 As New DataGridViewCellStyle
            Dim D2 As New DataGridViewCellStyle
            Dim D3 As New DataGridViewCellStyle
            Dim D4 As New DataGridViewCellStyle
            Dim D5 As New DataGridViewCellStyle
            D1.Alignment = DataGridViewContentAlignment.MiddleCenter
            D2.Alignment = DataGridViewContentAlignment.BottomRight
            D2.Format = "N2"
            D3.Alignment = DataGridViewContentAlignment.BottomRight
            D3.Format = "N0"
            D4.Alignment = DataGridViewContentAlignment.BottomLeft
            For Cc = 0 To 6
                .Columns(Cc).DefaultCellStyle = D3
            Next Cc

            Dim FIx_I_PL数 As Integer = CInt(出荷ランクと保管設備割当Dgv.Item(6, 11).Value)
            Dim Fix_Total_PL数 As Double = CDbl(出荷ランクと保管設備割当Dgv.Item(6, 18).Value)
            ' CDbl parses the text first, then CInt rounds it to even; the Set_Q division further
            ' down still uses the text value itself.
            Dim D_Rank_Cont As Integer = CInt(CDbl(PL電動棚1段数Tb.Text))

            PL電動棚1スペース面積Tb.Text = 0
            PL電動棚1スペース保管量Tb.Text = 0

            ' Zero or negative pallets end the method after the grid is built and both text boxes
            ' are set to 0.
            If Fix_Total_PL数 <= 0 Then Exit Sub  '品種数ゼロ

            'パレットラック(PL棚)仕様
            Dim Col_Q As Double = 4.0      '列PL数=4PL
            ' One set is 4 columns by 5 bays by 2 pallets, which gives 40 pallets per floor-level
            ' set; the divisor 40 further down repeats this figure.
            Dim Row_Q As Double = 5        '連PL数=5PL
            Dim Pl_Q As Double = 2.0       '段PL数=2PL

            'ラック(PL棚)設置必要算出(=表示PL数)
            Dim Set_PL数 As Double = Col_Q * Row_Q * Pl_Q     'セット内ラック設置PL数=40PL

            'ラック設置スペース計算
            Dim Set_Length As Double = 2600 * Row_Q + 100 + 400      '[設備（連方向）長さ]=１PL 2.6M+ラック間400[mm]*4上下間隔+補助フォークリフトスペース500[mm]
            ' The length is 2600*5 + 100 + 400 = 13500 mm and the width 1250*4 + 3000 = 8000 mm;
            ' an auxiliary aisle adds its text value to the length.
            Dim Set_Width As Double = 1250 * Col_Q + 3000            '[設備（列方向）幅]=１PL 1.25M+連間行き幅3.0M
            If PL電動棚1補助通路有りRb.Checked = True Then
                .Item(3, 2).Value = "補助通路有り"
                .Item(4, 2).Value = CDbl(PL電動棚1補助通路幅Tb.Text)
                Set_Length = Set_Length + PL電動棚1補助通路幅Tb.Text
            Else
                .Item(3, 2).Value = "補助通路無し"
                .Item(4, 2).Value = 0
            End If

            .Item(3, 0).Value = "セット計算"
            .Item(4, 0).Value = "列"
            .Item(5, 0).Value = "連"
            .Item(6, 0).Value = "PL"
            .Item(3, 1).Value = "平面PL数=40PL"
            .Item(4, 1).Value = Col_Q
            .Item(5, 1).Value = Row_Q
            .Item(6, 1).Value = Pl_Q

            .Item(3, 3).Value = "設備連長"
            .Item(4, 3).Value = Set_Length
            .Item(3, 4).Value = "設備列幅"
            .Item(4, 4).Value = Set_Width
            ' Without an aisle the set covers 8000 * 13500 / 1,000,000 = 108 m².
            Dim Set_Area As Double = Set_Width * Set_Length / 1000000        'セット面積[m2]
            .Item(3, 5).Value = "セット面積"
            .Item(4, 5).Value = Set_Area

            .Item(0, 0).Value = "保管アイテム数"
            .Item(1, 0).Value = FIx_I_PL数     '保管アイテム数=設備割付マトリクス_アイテム縦計   

            .Item(0, 1).Value = "保管PL数"
            .Item(1, 1).Value = Fix_Total_PL数   'Item数量数[PL]  'I-1
            ' The pallet total is rounded up to a multiple of 4 columns times tiers. With 100
            ' pallets on 4 tiers: 100/16 = 6.25, Int(7.249) = 7, 7*16 = 112.
            Dim Modi_PL数 As Double = Int(Fix_Total_PL数 / (Col_Q * D_Rank_Cont) + 0.999) * (Col_Q * D_Rank_Cont)    '段数補正PL数（不足[PL]）=PL数量/（設備単位（１セット）PL数）の小数点切り上げ値）*設備単位（１セット）PL数
            .Item(0, 3).Value = "棚数補正後PL数"
            .Item(1, 3).Value = Modi_PL数
            Dim Set_Q As Double = Fix_Total_PL数 / PL電動棚1段数Tb.Text            '平面PL数[PL]=PL数量/設備単位（１セット）PL数
            ' With 100 pallets on 4 tiers, Set_Q is 25 and the set count is 25/40 = 0.625, giving
            ' 108 * 0.625 = 67.5 m², which row 8 truncates to 67.
            Dim Set_Q_ As Double = Set_Q / 40            '必要セット数
            Dim Occupied_Area As Double = Set_Area * Set_Q_     '必要面積（小数）[㎡]=セット面積*セット数

            ' The top tier floor is 1550 mm per tier below the top one, so 4 tiers give 4650 mm.
            ' The floor factor is computed from this value, without the 250 mm added to the
            ' displayed heights.
            Dim PL電動棚1最上段保管底面高 As Double = 1550 * (D_Rank_Cont - 1)    '棚最上段底面高[mm]=(段数-1)*1550[mm]
            PL電動棚1最上段保管底面高Tb.Text = PL電動棚1最上段保管底面高 + 250                           'PL数1550[mm]
            PL電動棚1床換算率Rb.Text = Int(PL電動棚1最上段保管底面高 / 5000) + 1          '棚最上段底面高 5.0m以上のとき2と計算される。

            .Item(0, 5).Value = "棚段数"            '段数[段]=棚最上段高[mm]/1550[mm]の小数点切り上げ値
            .Item(1, 5).Value = D_Rank_Cont
            .Item(0, 6).Value = "棚平面PL数"      '棚単位平面PL数[PL]=PL数量/棚段数
            .Item(1, 6).Value = Set_Q
            .Item(0, 7).Value = "棚必要セット数"  '棚必要セット数=棚単位平面PL数/40
            .Item(1, 7).Value = Set_Q_
            .Item(0, 8).Value = "必要計算面積"    '計算面積[m2]=必要面積（小数）[㎡]の少数点切捨て値
            .Item(1, 8).Value = Int(Occupied_Area)
            .Item(0, 9).Value = "面積倍率(%)"   '計算面積[m2]=計算面積*倍率(%)
            .Item(1, 9).Value = CDbl(PL電動棚1面積倍率Tb.Text)
            .Item(0, 10).Value = "PL電動棚1面積"   '計算面積2[m2]=計算面積*倍率(%)の小数点切捨て値
            .Item(1, 10).Value = Int(.Item(1, 8).Value * (.Item(1, 9).Value / 100))
            .Item(0, 11).Value = "PL電動棚1面積A"   '計算面積2[m2]=計算面積*倍率(%)の小数点切捨て値
            ' As for the fixed racks, the factor doubles the area once the top tier floor reaches
            ' 5000 mm; 5 tiers give 6200 mm and a factor of 2.
            .Item(1, 11).Value = Int(.Item(1, 10).Value * (Int(PL電動棚1最上段保管底面高 / 5000) + 1))

            ' The required clear height includes an extra 250 mm, so 4 tiers need 1550*4 + 250 =
            ' 6450 mm.
            PL電動棚1必要有効高Tb.Text = 1550 * D_Rank_Cont + 250        'PL数1550[mm]
            PL電動棚1最上段保管底面高Tb.Text = PL電動棚1最上段保管底面高                            'PL数1550[mm]
            PL電動棚1スペース面積Tb.Text = .Item(1, 10).Value
            PL電動棚1スペース面積ATb.Text = .Item(1, 11).Value
            ' The storage quantity shown is the rounded-up Modi_PL数 from row 3, such as 112 for
            ' 100 pallets on 4 tiers, not the raw pallet total.
            PL電動棚1スペース保管量Tb.Text = .Item(1, 3).Value   '保管量[PL数]

        End With
    End Sub
    '***************************************************************************************************

End Class
