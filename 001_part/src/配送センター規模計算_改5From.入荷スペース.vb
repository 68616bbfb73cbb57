' Works out receiving (inbound) volumes and receiving space for the distribution-centre sizing
' form, using DataGridView tables and text boxes. 入荷物量確定1 sums per-column inbound figures from
' 入荷量計算Dgv into pallet and case totals, scaled by a percentage box. It then overwrites that grid
' and a second grid with a pallet/case/total summary. The button handler runs 入荷スペース計算, which
' copies the daily inbound table, derives average case values and a nominal case size, lays out an
' empty result grid, and loads truck specs from an Excel workbook through EPPlus. After
' 入荷バースと入荷スペース計算 it totals rows 1–6 of the result grid into row 7. All methods share state through
' fields of Tera計算k1, including the loop counters i and j, and grids are cleared and rebuilt on
' each call, so the order of calls decides what each grid shows.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports OfficeOpenXml

Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 入荷物量確定
    ''' </summary>
    Private Sub 入荷物量確定1()

        ' Totals are reset before summing because they are fields on Tera計算k1 that persist between
        ' calls; without this each run would add onto the previous run's figures.
        Tera計算k1.PL入荷アイテム数 = 0.0F
        Tera計算k1.PL入荷数 = 0.0F
        Tera計算k1.PL入荷容積 = 0.0F

        Tera計算k1.ケース入荷アイテム数 = 0.0F
        Tera計算k1.ケース入荷数 = 0.0F
        Tera計算k1.ケース入荷容積 = 0.0F

        With 入荷量計算Dgv

            ' i indexes columns 3–8 of 入荷量計算Dgv (Item takes the column first, then the row); rows
            ' 12, 14, 15, 16 and 20 of each column hold the figures read below.
            For i As Integer = 3 To 8         'データ書き込み

                'PL票の場合
                If .Item(i, 20).Value >= 0.5 Then
                    ' A column whose row-20 value is 0.5 or more counts as pallet receiving,
                    ' anything less as case receiving. Each figure is scaled by 入荷量倍率Tb as a
                    ' percentage, e.g. row 15 = 200 with 150 in the box adds 200 × 1.5 = 300
                    ' pallets. CDbl throws if the box text is not numeric.
                    Tera計算k1.PL入荷アイテム数 = Tera計算k1.PL入荷アイテム数 + .Item(i, 12).Value * (CDbl(入荷量倍率Tb.Text) / 100)
                    Tera計算k1.PL入荷数 = Tera計算k1.PL入荷数 + .Item(i, 15).Value * (CDbl(入荷量倍率Tb.Text) / 100)
                    Tera計算k1.PL入荷容積 = Tera計算k1.PL入荷容積 + .Item(i, 16).Value * (CDbl(入荷量倍率Tb.Text) / 100)

                Else

                    'ケース票の場合
                    Tera計算k1.ケース入荷アイテム数 = Tera計算k1.ケース入荷アイテム数 + .Item(i, 12).Value * (CDbl(入荷量倍率Tb.Text) / 100)
                    ' The case branch takes its count from row 14 rather than row 15, while item
                    ' count (row 12) and volume (row 16) come from the same rows as in the pallet
                    ' branch.
                    Tera計算k1.ケース入荷数 = Tera計算k1.ケース入荷数 + .Item(i, 14).Value * (CDbl(入荷量倍率Tb.Text) / 100)
                    Tera計算k1.ケース入荷容積 = Tera計算k1.ケース入荷容積 + .Item(i, 16).Value * (CDbl(入荷量倍率Tb.Text) / 100)

                End If

            Next

        End With

        ' The grid that was just read is cleared and rebuilt as a 4-column by 5-row summary, so
        ' its source data is gone after this call and the summing loop above cannot be rerun on
        ' it.
        With 入荷量計算Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            For Tera計算k1.j = 0 To 3
                .Columns.Add("test1", "")
                If Tera計算k1.j = 0 Then
                    .Columns(Tera計算k1.j).Width = 100
                Else
                    .Columns(Tera計算k1.j).Width = 60
                End If
            Next

            For i As Integer = 0 To 4
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next


            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle2 As New DataGridViewCellStyle()
            Dim dgvCellStyle3 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle5 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Format = "N0"
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.BottomLeft

            For Tera計算k1.j = 0 To 3

                .Columns(Tera計算k1.j).DefaultCellStyle = dgvCellStyle3

            Next

            ' Column 0 holds the row labels; columns 1–3 are pallet, case and total. Values are
            ' stored as text already rounded by "n0" (thousands separators, no decimals).
            .Item(0, 0).Value = "入荷形態"
            .Item(1, 0).Value = "PL単位"
            .Item(2, 0).Value = "ケース単位"
            .Item(3, 0).Value = "合計"

            .Item(0, 1).Value = "アイテム数"
            .Item(1, 1).Value = Tera計算k1.PL入荷アイテム数.ToString("n0")
            .Item(2, 1).Value = Tera計算k1.ケース入荷アイテム数.ToString("n0")
            .Item(3, 1).Value = (Tera計算k1.PL入荷アイテム数 + Tera計算k1.ケース入荷アイテム数).ToString("n0")

            ' Pallet count has no case-unit value, so column 2 of this row stays empty and the
            ' total equals the pallet figure; the case-count row below mirrors this with column 1
            ' left empty.
            .Item(0, 2).Value = "PL数"
            .Item(1, 2).Value = Tera計算k1.PL入荷数.ToString("n0")
            .Item(3, 2).Value = Tera計算k1.PL入荷数.ToString("n0")

            .Item(0, 3).Value = "ケース数"
            .Item(2, 3).Value = Tera計算k1.ケース入荷数.ToString("n0")
            .Item(3, 3).Value = Tera計算k1.ケース入荷数.ToString("n0")

            .Item(0, 4).Value = "容積換算"
            .Item(1, 4).Value = Tera計算k1.PL入荷容積.ToString("n0")
            .Item(2, 4).Value = Tera計算k1.ケース入荷容積.ToString("n0")
            .Item(3, 4).Value = (Tera計算k1.PL入荷容積 + Tera計算k1.ケース入荷容積).ToString("n0")

        End With

        スペース計算_形態別入荷量Dgv書込()


    End Sub


    ''' <summary>
    ''' Reads the analysed day's totals from column 6, rows 3–6 of 入荷荷姿Dgv, and derives cases per
    ''' pallet, volume per case and pieces per case. It then picks a representative case size and
    ''' shows the pallet and case figures in the text boxes.
    ''' </summary>
    Private Sub PL_平均ケース値計算()

        Tera計算k1.分析日全バラ数 = 入荷荷姿Dgv.Item(6, 3).Value
        Tera計算k1.分析日全ケース換算数 = 入荷荷姿Dgv.Item(6, 4).Value
        Tera計算k1.分析日全PL換算数 = 入荷荷姿Dgv.Item(6, 5).Value
        Tera計算k1.分析日全容積換算数 = 入荷荷姿Dgv.Item(6, 6).Value        '全容積数

        ' VB's / yields a floating-point result, so a zero case or pallet count gives infinity or
        ' NaN here instead of raising an error at the division.
        Tera計算k1.PL平均積付ケース数 = Tera計算k1.分析日全ケース換算数 / Tera計算k1.分析日全PL換算数
        Tera計算k1.平均ケース出荷分容積 = Tera計算k1.分析日全容積換算数 / Tera計算k1.分析日全ケース換算数
        Tera計算k1.平均ケース入数 = Tera計算k1.分析日全バラ数 / Tera計算k1.分析日全ケース換算数

        Dim test As Single = Tera計算k1.平均ケース出荷分容積 * 1000000000.0 '計算用に単位をｍ3からmm3へ計算用
        Dim test2 As Single
        Dim test3 As Single = 1


        ' The case keeps a 4:3:2 width:depth:height ratio, so its volume is 24 × test3³ mm³, and
        ' test3 steps up from 1 until that reaches the target. Example: 0.024 m³ = 24,000,000 mm³
        ' needs test3³ ≥ 1,000,000, so test3 = 100 and the case is 400 × 300 × 200 mm.
        Do
            Tera計算k1.平均ケース幅 = 4 * test3
            Tera計算k1.平均ケース奥行 = 3 * test3
            Tera計算k1.平均ケース高 = 2 * test3
            test2 = Tera計算k1.平均ケース幅 * Tera計算k1.平均ケース奥行 * Tera計算k1.平均ケース高
            ' If the target is never reached, including when it is NaN so the comparison is false,
            ' the loop ends after test3 = 1000 and leaves the last size, 4000 × 3000 × 2000 mm.
            If test2 >= test Then Exit Do
            test3 = test3 + 1
        Loop While test3 <= 1000


        ' Pallet dimensions are not computed here; they are shown as already held in Tera計算k1.
        PL幅TBox.Text = Tera計算k1.PL幅
        PL奥行TBox.Text = Tera計算k1.PL奥行
        PL奥行TBox.Text = Tera計算k1.PL奥行
        PL全高TBox.Text = Tera計算k1.PL全高
        PL高TBox.Text = Tera計算k1.PL高

        平均ケース出荷分容積TBox.Text = Tera計算k1.平均ケース出荷分容積.ToString("n4")
        ケース幅TBox.Text = Tera計算k1.平均ケース幅.ToString("n0")
        ケース奥行TBox.Text = Tera計算k1.平均ケース奥行.ToString("n0")
        ケース高TBox.Text = Tera計算k1.平均ケース高.ToString("n0")
        平均ケース入数TBox.Text = Tera計算k1.平均ケース入数.ToString("n1")

    End Sub

    ''' <summary>
    ''' Writes the same pallet/case/total summary that 入荷物量確定1 builds into スペース計算_日入荷量Dgv. 日当たり入荷量
    ''' clears and rebuilds this grid with a 5×6 layout, so whichever runs last decides what it
    ''' shows.
    ''' </summary>
    Private Sub スペース計算_形態別入荷量Dgv書込()

        With スペース計算_日入荷量Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            For Tera計算k1.j = 0 To 3
                .Columns.Add("test1", "")
                If Tera計算k1.j = 0 Then
                    .Columns(Tera計算k1.j).Width = 100
                Else
                    .Columns(Tera計算k1.j).Width = 60
                End If
            Next

            ' The shared counter Tera計算k1.i is used instead of a local variable, so this must not
            ' be called from inside a loop running on that counter.
            For Tera計算k1.i = 0 To 4
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
            Next


            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle2 As New DataGridViewCellStyle()
            Dim dgvCellStyle3 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle5 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Format = "N0"
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.BottomLeft

            For Tera計算k1.j = 0 To 3

                .Columns(Tera計算k1.j).DefaultCellStyle = dgvCellStyle3

            Next

            .Item(0, 0).Value = "入荷形態"
            .Item(1, 0).Value = "PL単位"
            .Item(2, 0).Value = "ケース単位"
            .Item(3, 0).Value = "合計"

            .Item(0, 1).Value = "アイテム数"
            .Item(1, 1).Value = Tera計算k1.PL入荷アイテム数.ToString("n0")
            .Item(2, 1).Value = Tera計算k1.ケース入荷アイテム数.ToString("n0")
            .Item(3, 1).Value = (Tera計算k1.PL入荷アイテム数 + Tera計算k1.ケース入荷アイテム数).ToString("n0")

            .Item(0, 2).Value = "PL数"
            .Item(1, 2).Value = Tera計算k1.PL入荷数.ToString("n0")
            .Item(3, 2).Value = Tera計算k1.PL入荷数.ToString("n0")

            .Item(0, 3).Value = "ケース数"
            .Item(2, 3).Value = Tera計算k1.ケース入荷数.ToString("n0")
            .Item(3, 3).Value = Tera計算k1.ケース入荷数.ToString("n0")

            .Item(0, 4).Value = "容積換算"
            .Item(1, 4).Value = Tera計算k1.PL入荷容積.ToString("n0")
            .Item(2, 4).Value = Tera計算k1.ケース入荷容積.ToString("n0")
            .Item(3, 4).Value = (Tera計算k1.PL入荷容積 + Tera計算k1.ケース入荷容積).ToString("n0")

        End With


    End Sub
    Private Sub 入荷スペース計算開始BT_Click(sender As Object, e As EventArgs) Handles 入荷スペース計算開始BT.Click

        入荷スペース計算()

    End Sub

    Private Sub 入荷保管フロー図Bt_Click(sender As Object, e As EventArgs)

        ' The flow-chart path is built from Tera計算k1.MyPath, and 1 is passed to 説明図描画 as the work
        ' number.
        Dim ファイルPath As String = Tera計算k1.MyPath & "\_Bak\入庫作業フロー図"
        Dim 作業名 As Integer = 1

        Call 説明図描画(ファイルPath, 作業名)


    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: copy daily volumes, derive case averages, lay out the empty
    ''' result grid, load truck specs, then call 入荷バースと入荷スペース計算 before totalling. The layout step
    ''' clears the result grid, so anything totalled below must be written into it after that step.
    ''' </summary>
    Private Sub 入荷スペース計算()

        日当たり入荷量()           '入荷量計算DgvからスペースDgv

        PL_平均ケース値計算()       '新規表示

        入荷スペース計算結果Dgvひな形表示()   '新規表示

        入荷トラック仕様Dgv表示()

        Call 入荷バースと入荷スペース計算()

        Dim 入荷車両延台数 As Double = 0
        Dim 入荷車両ピーク台数 As Double = 0
        Dim 入荷車両延時間 As Double = 0
        Dim 入荷車両必要台数 As Double = 0
        Dim ACB1受有効面積A_PL As Double = 0
        Dim ACB1受有効面積A_ケース As Double = 0
        Dim ACB1受有効面積A As Double = 0
        Dim スペース必要面積 As Double = 0

        With 入荷スペース計算結果Dgv

            ' Rows 1–6 are summed column by column. Late-bound addition treats an empty cell
            ' (Nothing) as zero, while a cell holding non-numeric text raises an
            ' InvalidCastException.
            For Tera計算k1.i = 1 To 6                    '入荷車両延台数

                入荷車両延台数 = 入荷車両延台数 + .Item(7, Tera計算k1.i).Value
                入荷車両ピーク台数 = 入荷車両ピーク台数 + .Item(15, Tera計算k1.i).Value
                入荷車両延時間 = 入荷車両延時間 + .Item(16, Tera計算k1.i).Value

                入荷車両必要台数 = 入荷車両必要台数 + .Item(17, Tera計算k1.i).Value
                ACB1受有効面積A_PL = ACB1受有効面積A_PL + .Item(19, Tera計算k1.i).Value
                ACB1受有効面積A_ケース = ACB1受有効面積A_ケース + .Item(20, Tera計算k1.i).Value
                ACB1受有効面積A = ACB1受有効面積A + .Item(21, Tera計算k1.i).Value
                スペース必要面積 = スペース必要面積 +  .Item(23, Tera計算k1.i).Value

            Next

            ' Row 7 is the totals row, and each total goes in as N1-formatted text. E.g. column 17
            ' values 1.5, 2, 0.5 and three empty cells sum to 4.0, so an empty row-7 cell ends up
            ' holding "4.0".
            .Item(7, 7).Value += 入荷車両延台数.ToString("N1")
            .Item(15, 7).Value += 入荷車両ピーク台数.ToString("n1")
            .Item(16, 7).Value += 入荷車両延時間.ToString("n1")
            .Item(17, 7).Value += 入荷車両必要台数.ToString("n1")
            .Item(19, 7).Value += ACB1受有効面積A_PL.ToString("n1")
            .Item(20, 7).Value += ACB1受有効面積A_ケース.ToString("n1")
            .Item(21, 7).Value += ACB1受有効面積A.ToString("n1")
            .Item(23, 7).Value += スペース必要面積.ToString("n1")

            ' The required vehicle count and required area are also placed in columns 1 and 2 of
            ' the totals row and in the two summary text boxes.
            .Item(1, 7).Value = 入荷車両必要台数.ToString("n1")
            .Item(2, 7).Value = スペース必要面積.ToString("n1")

            入荷バース計Tb.Text = 入荷車両必要台数.ToString("n1")
            入荷スペース面積Tb.Text = スペース必要面積.ToString("n1")


        End With

    End Sub

    ''' <summary>
    ''' Copies columns 0–4, rows 0–5 of 入荷量計算Dgv into スペース計算_日入荷量Dgv, then shows the case share as
    ''' row 5 column 2 over column 1, rounded half up as a percentage (45 over 120 gives 37.5, shown
    ''' as 38). The source grid needs at least 5 columns and 6 rows; the 4×5 summary that 入荷物量確定1
    ''' leaves there is smaller and would give an out-of-range index.
    ''' </summary>
    Private Sub 日当たり入荷量()

        With スペース計算_日入荷量Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            For Tera計算k1.j = 0 To 4
                .Columns.Add("test1", "")
                If Tera計算k1.j = 0 Then
                    .Columns(Tera計算k1.j).Width = 80
                Else
                    .Columns(Tera計算k1.j).Width = 60
                End If
            Next

            For Tera計算k1.i = 0 To 5
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
                .Item(0, Tera計算k1.i).Value = 入荷量計算Dgv.Item(0, Tera計算k1.i).Value
            Next


            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle2 As New DataGridViewCellStyle()
            Dim dgvCellStyle3 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle5 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle2.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Alignment = DataGridViewContentAlignment.BottomRight
            dgvCellStyle3.Format = "N0"
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.BottomLeft

            ' Column 0 holds labels and keeps the default style; only the numeric columns 1–4 get
            ' right alignment with N0.
            For Tera計算k1.j = 1 To 4
                .Columns(Tera計算k1.j).DefaultCellStyle = dgvCellStyle3
            Next


            For Tera計算k1.j = 0 To 4
                For Tera計算k1.i = 0 To 5
                    ' When j is 0, this branch only rewrites cell (0,0). Column 0 of rows 1–5 was
                    ' already copied while the rows were added above, so the whole block still
                    ' ends up copied.
                    If Tera計算k1.i = 0 Or Tera計算k1.j = 0 Then
                        .Item(Tera計算k1.j, 0).Value = 入荷量計算Dgv.Item(Tera計算k1.j, 0).Value
                    Else
                        .Item(Tera計算k1.j, Tera計算k1.i).Value = 入荷量計算Dgv.Item(Tera計算k1.j, Tera計算k1.i).Value
                    End If
                Next
            Next


            ケース単位入荷物量比Tb.Text = Int(.Item(2, 5).Value / .Item(1, 5).Value * 100 + 0.5)


        End With

    End Sub

    ''' <summary>
    ''' Lays out 入荷スペース計算結果Dgv as an empty, read-only 24-column by 9-row grid whose columns all
    ''' default to right-aligned N1; rows 1–6 and the totals row 7 are the ones 入荷スペース計算 reads and
    ''' writes.
    ''' </summary>
    Private Sub 入荷スペース計算結果Dgvひな形表示()

        With 入荷スペース計算結果Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False

            .ColumnHeadersVisible = False

            .AllowUserToAddRows = False

            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle8 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle4.Format = "N1"
            dgvCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle8.Format = "N3"

            For Tera計算k1.j = 0 To 23

                .Columns.Add("test1", "")
                .Columns(Tera計算k1.j).DefaultCellStyle = dgvCellStyle4

                ' Columns 3, 8 and 18 are 5 pixels wide and act as narrow separators between
                ' groups; label columns 0–2 and column 11 are the widest.
                If Tera計算k1.j <= 2 Or Tera計算k1.j = 11 Then
                    .Columns(Tera計算k1.j).Width = 100
                ElseIf Tera計算k1.j = 3 Or Tera計算k1.j = 8 Or Tera計算k1.j = 18 Then
                    .Columns(Tera計算k1.j).Width = 5
                ElseIf Tera計算k1.j = 10 Or Tera計算k1.j = 14 Or Tera計算k1.j = 20 Or Tera計算k1.j = 21 Then
                    .Columns(Tera計算k1.j).Width = 80
                Else
                    .Columns(Tera計算k1.j).Width = 70
                End If
            Next


            For Tera計算k1.i = 0 To 8

                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True

            Next

        End With

    End Sub


    ''' <summary>
    ''' Builds a read-only 15-column by 12-row grid and fills it from the "トラック仕様" sheet of
    ''' 入荷スペース計算(旧).xlsx under Dat保存Path\SoftData.
    ''' </summary>
    Private Sub 入荷トラック仕様Dgv表示()

        With 入荷トラック仕様Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle8 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle4.Format = "N1"
            dgvCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle8.Format = "N3"

            For Tera計算k1.j = 0 To 14

                .Columns.Add("test1", "")
                .Columns(Tera計算k1.j).DefaultCellStyle = dgvCellStyle1

                If Tera計算k1.j = 1 Or Tera計算k1.j = 11 Then
                    .Columns(Tera計算k1.j).Width = 110
                ElseIf Tera計算k1.j = 0 Then
                    .Columns(Tera計算k1.j).Width = 60
                Else
                    .Columns(Tera計算k1.j).Width = 50
                End If
            Next


            For Tera計算k1.i = 0 To 11

                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
                ' In DataGridView a row's default style takes precedence over a column's, so cells
                ' are right-aligned N1 rather than centred; the per-cell formats set below
                ' override both.
                .Rows(Tera計算k1.i).DefaultCellStyle = dgvCellStyle4

            Next

        End With

        Dim file_name As New FileInfo(Tera計算k1.Dat保存Path & "\SoftData\入荷スペース計算(旧).xlsx")
        Dim ファイル名 As String = String.Empty

        ' The package is only read and never saved, so the workbook is left unchanged, and Using
        ' disposes it at the end.
        Using pac As New ExcelPackage(file_name)
            Dim 読込シ As ExcelWorksheet = pac.Workbook.Worksheets("トラック仕様")

            With 入荷トラック仕様Dgv

                ' EPPlus cells are 1-based (row, column) while the grid is 0-based (column, row),
                ' hence the j−1 and i−1 shift: sheet row 2, column 3 lands in grid column 2, row
                ' 1.
                For Tera計算k1.j = 1 To 15
                    For Tera計算k1.i = 1 To 12

                        ' The first sheet row and column are headers shown with no decimals; sheet
                        ' column 3 shows one decimal, columns 10–11 two, and all others none.
                        If Tera計算k1.j = 1 Or Tera計算k1.i = 1 Then
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Style.Format = "N0"
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Value = 読込シ.Cells(Tera計算k1.i, Tera計算k1.j).Value
                        ElseIf Tera計算k1.j = 3 Then
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Style.Format = "N1"
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Value = 読込シ.Cells(Tera計算k1.i, Tera計算k1.j).Value
                        ElseIf Tera計算k1.j = 10 Or Tera計算k1.j = 11 Then
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Style.Format = "N2"
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Value = 読込シ.Cells(Tera計算k1.i, Tera計算k1.j).Value
                        Else
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Style.Format = "N0"
                            .Item(Tera計算k1.j - 1, Tera計算k1.i - 1).Value = 読込シ.Cells(Tera計算k1.i, Tera計算k1.j).Value

                        End If


                    Next
                Next

                ' Freezing column 1 keeps columns 0 and 1 in view when scrolling sideways, and row
                ' 0 stays at the top.
                .Columns(1).Frozen = True
                .Rows(0).Frozen = True

            End With

            読込シ.Dispose()
        End Using

    End Sub

End Class
