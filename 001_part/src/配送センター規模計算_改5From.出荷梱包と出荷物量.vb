' Builds the shipping-packing and shipping-volume tables for a distribution-center sizing form.
' 段ボールサイズ表Dgv表示 and 出荷コンテナ仕様Dgv表示 copy box and container specs from sheets of an Excel workbook
' (read with EPPlus) into grids. 出荷梱包計算集計Dgv表示 multiplies the per-type counts in 出荷梱包計算データDgv by
' the unit volumes in those grids, totals them under two packing scenarios and writes the chosen
' scenario into labels. 出荷物量Dgv表示 then adds those label values to the case shipments for the same
' ship date. The spec grids must therefore be loaded before the summary, and the summary must be
' built before the volume table.
Imports System.Math
Imports OfficeOpenXml
Imports OfficeOpenXml.VBA
Imports OfficeOpenXml.ConditionalFormatting
Imports OfficeOpenXml.ConditionalFormatting.Contracts
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When checked, the summary's ship date and the volume-maximum day in 容積最大日Tb drive the bulk
    ''' aggregation; 全データの平均Rb is the alternative.
    ''' </summary>
    Friend WithEvents 出荷容積最大日Rb As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Source rows for the summary: column 3 holds the packing category, column 4 the bulk volume,
    ''' columns 5 to 17 the per-type counts, and cell (0,0) the ship date.
    ''' </summary>
    Friend WithEvents 出荷梱包計算データDgv As System.Windows.Forms.DataGridView
    Friend WithEvents 出荷梱包計算集計Dgv As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Written by 出荷梱包計算集計Dgv表示 and read back as text by 出荷物量Dgv表示.
    ''' </summary>
    Friend WithEvents 段ボール容積計L As System.Windows.Forms.Label
    Friend WithEvents 段ボール数計L As System.Windows.Forms.Label
    ''' <summary>
    ''' Divisor applied to every bulk row when averaging over all shipping days.
    ''' </summary>
    Friend WithEvents 全出荷日数Tb As System.Windows.Forms.TextBox
    Friend WithEvents 容積最大日Tb As System.Windows.Forms.TextBox
    Friend WithEvents 出荷梱包条件L As System.Windows.Forms.Label
    Friend WithEvents TA40_バラデータEQDgv As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' The label only reports which scenario is shown; both scenarios are always computed below.
    ''' </summary>
    Private Sub 出荷梱包計算集計Dgv表示()
        If 出荷データの区分Rb.Checked Then
            出荷梱包条件L.Text = "出荷データの区分"
        Else
            出荷梱包条件L.Text = "全て段ボール梱包"
        End If

        With 出荷梱包計算集計Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = True
            .AllowUserToAddRows = False
            ' DgvS, DgvN1 and DgvN2 are built here but never assigned to a column of this grid.
            Dim DgvS As New DataGridViewCellStyle() : Dim DgvN1 As New DataGridViewCellStyle() : Dim DgvN2 As New DataGridViewCellStyle()

            DgvS.Alignment = DataGridViewContentAlignment.MiddleCenter
            DgvN1.Alignment = DataGridViewContentAlignment.MiddleRight : DgvN2.Alignment = DataGridViewContentAlignment.MiddleRight
            DgvN1.Format = "N0" : DgvN2.Format = "N4"

            Dim R As Integer
            Dim i As Integer, Col As Integer
            ' Sixteen columns: date, category, bulk-volume total, four container types in 3 to 6,
            ' and nine box sizes in 7 to 15.
            For Col = 0 To 15 '列数設定
                .Columns.Add("test1", "")
            Next

            ' Rows 0 to 16 cover unit volumes, counts (1 and 2), volumes (4 and 5), the category
            ' scenario (8 to 11) and the all-cardboard scenario (13 to 16).
            For i = 0 To 16 '行数設定
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next
            .Columns(0).HeaderText = "出荷日"
            .Columns(1).HeaderText = "出荷区分"
            .Columns(2).HeaderText = "B容の合計"
            .Columns(3).HeaderText = "31型"
            .Columns(4).HeaderText = "40型"
            .Columns(5).HeaderText = "51型"
            .Columns(6).HeaderText = "60型"
            .Columns(7).HeaderText = "ゆうパケット"
            .Columns(8).HeaderText = "60サイズ"
            .Columns(9).HeaderText = "80サイズ"
            .Columns(10).HeaderText = "100サイズ"
            .Columns(11).HeaderText = "120サイズ"
            .Columns(12).HeaderText = "140サイズ"
            .Columns(13).HeaderText = "160サイズ"
            .Columns(14).HeaderText = "180サイズ"
            .Columns(15).HeaderText = "200サイズ"
            R = .RowCount - 1
            .Item(0, 0).Value = 出荷梱包計算データDgv.Item(0, 0).Value
            .Item(1, 0).Value = "外容積"
            ' Container unit volumes (spec column 4) fill columns 3 onward, one per spec row; the
            ' spec grid has four rows, so they end at column 6.
            Dim R2 As Integer = 出荷コンテナ仕様Dgv.RowCount - 1
            Col = 3
            For k As Integer = 0 To R2
                .Item(Col, 0).Value = 出荷コンテナ仕様Dgv.Item(4, k).Value
                Col += 1
            Next
            ' Box outer volumes (size-table column 8) fill columns 7 onward; nine size rows reach
            ' column 15.
            R2 = 段ボールサイズ表Dgv.RowCount - 1
            Col = 7
            For k As Integer = 0 To R2
                .Item(Col, 0).Value = 段ボールサイズ表Dgv.Item(8, k).Value
                Col += 1
            Next
            .Item(1, 1).Value = "バラ_出荷コンテナ数量"
            .Item(1, 2).Value = "バラ_段ボール梱包数量"
            R = 出荷梱包計算データDgv.RowCount - 1
            ' Empty cells start as Nothing, and the late-bound += treats them as zero, so each
            ' total starts from zero.
            For i = 0 To R
                If "バラ_出荷コンテナ" = 出荷梱包計算データDgv.Item(3, i).Value Then
                    .Item(2, 1).Value += 出荷梱包計算データDgv.Item(4, i).Value
                Else
                    .Item(2, 2).Value += 出荷梱包計算データDgv.Item(4, i).Value
                End If
                ' Container rows map data columns 5 to 17 onto summary columns 3 to 15, which
                ' includes box sizes. Box rows map only 9 to 17 onto 7 to 15, so their container
                ' columns stay empty.
                If "バラ_出荷コンテナ" = 出荷梱包計算データDgv.Item(3, i).Value Then
                    For Col = 5 To 17
                        .Item(Col - 2, 1).Value += 出荷梱包計算データDgv.Item(Col, i).Value
                    Next
                Else
                    For Col = 9 To 17
                        .Item(Col - 2, 2).Value += 出荷梱包計算データDgv.Item(Col, i).Value
                    Next
                End If
            Next

            .Item(1, 4).Value = "バラ_出荷コンテナ容積"
            .Item(1, 5).Value = "バラ_段ボール梱包容積"
            ' Volume = unit volume × count per column. For example, 0.05 × 12 boxes gives 0.6 in
            ' row 5.
            For Col = 3 To 15
                .Item(Col, 4).Value = .Item(Col, 0).Value * .Item(Col, 1).Value
                .Item(Col, 5).Value = .Item(Col, 0).Value * .Item(Col, 2).Value
            Next

            .Item(3, 8).Value = "個数計"
            .Item(4, 8).Value = "容積計"
            .Item(1, 9).Value = "出荷データの区分"
            .Item(2, 9).Value = "出荷コンテナ" & バラ出荷_コンテナ選択Cb.Text
            .Item(2, 10).Value = "段ボール梱包"
            .Item(2, 11).Value = "合計"
            ' The category scenario takes container counts only from the container row and box
            ' counts only from the box row.
            For Col = 3 To 6
                .Item(3, 9).Value += .Item(Col, 1).Value
                .Item(4, 9).Value += .Item(Col, 4).Value
            Next
            For Col = 7 To 15
                .Item(3, 10).Value += .Item(Col, 2).Value
                .Item(4, 10).Value += .Item(Col, 5).Value
            Next
            .Item(3, 11).Value = .Item(3, 9).Value + .Item(3, 10).Value
            .Item(4, 11).Value = .Item(4, 9).Value + .Item(4, 10).Value

            ' The offset j = 5 places the second scenario in rows 13 to 16, directly below the
            ' first.
            Dim j As Integer = 5
            .Item(3, 8 + j).Value = "個数計"
            .Item(4, 8 + j).Value = "容積計"
            .Item(1, 9 + j).Value = "全て段ボール梱包"
            .Item(2, 9 + j).Value = "出荷コンテナ" & バラ出荷_コンテナ選択Cb.Text
            .Item(2, 10 + j).Value = "段ボール梱包"
            .Item(2, 11 + j).Value = "合計"
            ' With everything boxed, the container count and volume are fixed at zero.
            .Item(3, 9 + j).Value = 0
            .Item(4, 9 + j).Value = 0

            ' Adding rows 1 and 2 over the box columns also counts the box sizes that appear on
            ' container-category rows.
            For Col = 7 To 15
                .Item(3, 10 + j).Value += .Item(Col, 1).Value + .Item(Col, 2).Value
                .Item(4, 10 + j).Value += .Item(Col, 4).Value + .Item(Col, 5).Value
            Next
            .Item(3, 11 + j).Value = .Item(3, 9 + j).Value + .Item(3, 10 + j).Value
            .Item(4, 11 + j).Value = .Item(4, 9 + j).Value + .Item(4, 10 + j).Value

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            .CurrentCell = 出荷梱包計算集計Dgv(2, 10)
            ' Totals are cut to one decimal with Int(x*10)/10. For example, 12.37 becomes
            ' Int(123.7)/10 = 12.3.
            If 出荷データの区分Rb.Checked Then
                出荷コンテナ数計L.Text = .Item(3, 9).Value
                出荷コンテナ容積計L.Text = Int(.Item(4, 9).Value * 10) / 10

                出荷コンテナ数計L.Text = .Item(3, 9).Value
                出荷コンテナ容積計L.Text = Int(.Item(4, 9).Value * 10) / 10
                ' Finds the spec row whose type in column 0 equals the selected container. Its
                ' folded floor area (column 11) is cut to four decimals; if nothing matches, the
                ' label keeps its earlier text.
                For i = 0 To 3
                    If 出荷コンテナ仕様Dgv.Item(0, i).Value = バラ出荷_コンテナ選択Cb.Text Then
                        出荷コンテナ折りたたみm2L.Text = Int(出荷コンテナ仕様Dgv.Item(11, i).Value * 10000) / 10000
                        Exit For
                    End If
                Next
                空出荷コンテナ仮置面積計L.Text = Int(出荷コンテナ折りたたみm2L.Text * 出荷コンテナ数計L.Text * 10) / 10

                段ボール数計L.Text = .Item(3, 10).Value
                段ボール容積計L.Text = Int(.Item(4, 10).Value * 10) / 10
            Else
                出荷コンテナ数計L.Text = 0
                出荷コンテナ容積計L.Text = 0

                出荷コンテナ数計L.Text = 0
                出荷コンテナ容積計L.Text = 0
                出荷コンテナ折りたたみm2L.Text = 0
                空出荷コンテナ仮置面積計L.Text = 0

                段ボール数計L.Text = .Item(3, 15).Value
                段ボール容積計L.Text = Int(.Item(4, 15).Value * 10) / 10
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds one box to row i2 of 出荷梱包計算データDgv for a leftover bulk volume. The box chosen is the
    ''' first size-table row whose outer volume, scaled by the fill rate, exceeds the leftover.
    ''' </summary>
    Private Sub 余りB容計の計算(i2 As Integer, 余りB容計 As Double)
        Dim D_Str As String
        Dim i As Integer
        Dim R As Integer = 段ボールサイズ表Dgv.RowCount - 1

        Dim ChengeRate As String
        Dim Total As Double
        ' The fill-rate text is a percentage. For example, "80" gives 0.8, stored as a string and
        ' converted back to a number in the multiplication.
        ChengeRate = 脱ボール充填率Tb.Text / 100

        ' The scan starts at row 1, so row 0 of the size table is never chosen.
        For i = 1 To R
            ' Effective capacity is outer volume × rate. For example, 0.05 × 0.8 = 0.04, so a
            ' leftover of 0.03 selects that size.
            Total = 段ボールサイズ表Dgv.Item(8, i).Value * ChengeRate
            D_Str = 段ボールサイズ表Dgv.Item(1, i).Value
            ' If no row qualifies, nothing is counted for the leftover.
            If 余りB容計 < Total Then
                出荷梱包計算データDgv.Item(D_Str, i2).Value += 1
                Exit For
            End If
        Next

    End Sub


    ''' <summary>
    ''' Lays out a 3×5 table: row 0 and column 0 hold captions, rows 1 to 4 hold case, container,
    ''' box and grand totals, and column 1 holds counts while column 2 holds volumes.
    ''' </summary>
    Private Sub 出荷物量Dgv表示()
        With 出荷物量Dgv
            .Columns.Clear() : .Rows.Clear()
            .RowHeadersVisible = False : .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            Dim DgvS As New DataGridViewCellStyle '文字の配置
            Dim DgvN1 As New DataGridViewCellStyle() : Dim DgvN2 As New DataGridViewCellStyle()
            DgvS.Alignment = DataGridViewContentAlignment.MiddleCenter '文字の配置
            DgvN1.Alignment = DataGridViewContentAlignment.MiddleRight : DgvN2.Alignment = DataGridViewContentAlignment.MiddleRight
            DgvN1.Format = "N0" : DgvN2.Format = "N1"

            Dim i As Integer = 0, j As Integer = 0
            For j = 0 To 2
                .Columns.Add("test1", "")
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
                If j = 0 Then
                    .Columns(j).Width = 150
                    .Columns(j).DefaultCellStyle = DgvN1
                Else
                    .Columns(j).Width = 90
                    .Columns(j).DefaultCellStyle = If(j = 2, DgvN2, DgvN1)
                End If
            Next

            For i = 0 To 4
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next
            .Columns(0).Frozen = True
            .Rows(0).Frozen = True

            Dim R As Integer
            Dim ExtraB容計 As Double = 0
            Dim Total_B容計 As Double = 0

            .Item(0, 1).Value = "ケース出荷/日"
            .Item(0, 2).Value = "バラ出荷コンテナ/日"
            .Item(0, 3).Value = "バラ出荷段ボール/日"
            .Item(0, 4).Value = "ケース出荷＋バラ出荷/日"
            .Item(1, 0).Value = "出荷梱包数量"
            .Item(2, 0).Value = "出荷梱包容積"
            .Item(1, 1).Value = 0
            .Item(2, 1).Value = 0

            '出荷梱包計算集計×（ケースデータ）で集計
            Dim 出荷日 As Object = 出荷梱包計算集計Dgv.Item(0, 0).Value : R = TA20_ケースデータIQDgv.RowCount - 2
            For i = 0 To R
                If TA20_ケースデータIQDgv.Item(0, i).Value = 出荷日 Then
                    ' Case column 5 is added as the count and column 7 as the volume.
                    .Item(1, 1).Value += TA20_ケースデータIQDgv.Item(5, i).Value
                    .Item(2, 1).Value += TA20_ケースデータIQDgv.Item(7, i).Value
                End If
            Next
            'バラデータ
            Dim Dd_I As Integer = 0
            Dim Db_I As Integer = 0
            Dim 容積最大Dd_I As Integer = 0
            Dim 容積最大Db_I As Integer = 0
            R = TA40_バラデータEQDgv.RowCount - 2
            For i = 0 To R
                If 出荷容積最大日Rb.Checked = True Then '容積最大日から集計
                    If 容積最大日Tb.Text = TA40_バラデータEQDgv.Item(1, i).Value Then
                        If TA40_バラデータEQDgv.Item(0, i).Value = "バラ_出荷コンテナ" Then
                            Dd_I = TA40_バラデータEQDgv.Item(2, i).Value
                            Db_I = TA40_バラデータEQDgv.Item(3, i).Value
                        End If
                        If TA40_バラデータEQDgv.Item(0, i).Value = "バラ_段ボール梱包" Then
                            容積最大Dd_I = TA40_バラデータEQDgv.Item(2, i).Value
                            容積最大Db_I = TA40_バラデータEQDgv.Item(3, i).Value
                        End If
                    End If
                End If
                If 全データの平均Rb.Checked = True Then '全ての出荷日を計算
                    If TA40_バラデータEQDgv.Item(0, i).Value = "バラ_出荷コンテナ" Then
                        Dd_I += TA40_バラデータEQDgv.Item(2, i).Value / 全出荷日数Tb.Text
                        Db_I += TA40_バラデータEQDgv.Item(3, i).Value / 全出荷日数Tb.Text
                    End If
                    If TA40_バラデータEQDgv.Item(0, i).Value = "バラ_段ボール梱包" Then
                        容積最大Dd_I += TA40_バラデータEQDgv.Item(2, i).Value / 全出荷日数Tb.Text
                        容積最大Db_I += TA40_バラデータEQDgv.Item(3, i).Value / 全出荷日数Tb.Text
                    End If
                End If
            Next

            ' Container and box figures come from the label texts that 出荷梱包計算集計Dgv表示 set, not from
            ' its grid.
            .Item(1, 3).Value = 段ボール数計L.Text
            .Item(2, 3).Value = 段ボール容積計L.Text
            .Item(1, 2).Value = 出荷コンテナ数計L.Text
            .Item(2, 2).Value = 出荷コンテナ容積計L.Text

            ' Row 4 adds the three shipment rows column by column, so it is only meaningful after
            ' the summary has filled the labels.
            .Item(1, 4).Value = .Item(1, 1).Value + .Item(1, 2).Value + .Item(1, 3).Value
            .Item(2, 4).Value = .Item(2, 1).Value + .Item(2, 2).Value + .Item(2, 3).Value

        End With
    End Sub

    ''' <summary>
    ''' Uses the shared counters Tera計算k1.i and Tera計算k1.j as loop variables, so other code reading
    ''' them afterwards sees their final values.
    ''' </summary>
    Private Sub 段ボールサイズ表Dgv表示()

        Dim DgvS As New DataGridViewCellStyle '文字の配置
        Dim DgvN1 As New DataGridViewCellStyle() : Dim DgvN2 As New DataGridViewCellStyle()
        With 段ボールサイズ表Dgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = True
            .AllowUserToAddRows = False

            DgvS.Alignment = DataGridViewContentAlignment.MiddleCenter '文字の配置
            DgvN1.Alignment = DataGridViewContentAlignment.MiddleRight : DgvN2.Alignment = DataGridViewContentAlignment.MiddleRight
            DgvN1.Format = "N0" : DgvN2.Format = "N4"

            For Tera計算k1.j = 0 To 9 '列の固定列
                .Columns.Add("test1", "")
                .Columns(Tera計算k1.j).SortMode = DataGridViewColumnSortMode.NotSortable
                If Tera計算k1.j = 0 Or Tera計算k1.j = 1 Or Tera計算k1.j = 3 Then
                    .Columns(Tera計算k1.j).Width = 60
                ElseIf Tera計算k1.j = 2 Then
                    .Columns(Tera計算k1.j).Width = 100
                ElseIf Tera計算k1.j = 7 Then
                    .Columns(Tera計算k1.j).Width = 70
                Else
                    .Columns(Tera計算k1.j).Width = 50
                End If

                ' Columns 0 to 3 are text and centered, column 8 (outer volume) shows four
                ' decimals, and the rest show whole numbers.
                If Tera計算k1.j <= 3 Then
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvS
                ElseIf Tera計算k1.j = 8 Then
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvN2
                Else
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvN1
                End If
            Next

            For Tera計算k1.i = 0 To 8   '行数の決定
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
            Next
            ' The workbook path is built from Tera計算k1.Dat保存Path plus a fixed subfolder and file
            ' name.
            Dim fileInfo = New IO.FileInfo(Tera計算k1.Dat保存Path & "\SoftData\出荷スペース計算.xlsx")
            Dim sheetName As String = String.Empty
            Using pck = New ExcelPackage(fileInfo)
                Dim ws = pck.Workbook.Worksheets("段ボール仕様")
                .Columns(0).HeaderText = "管理連番"
                .Columns(1).HeaderText = "サイズ"
                .Columns(2).HeaderText = "荷物の大きさ"
                .Columns(3).HeaderText = "重さ"
                .Columns(4).HeaderText = "外寸W"
                .Columns(5).HeaderText = "外寸D"
                .Columns(6).HeaderText = "外寸H"
                .Columns(7).HeaderText = "寸法計Cm"
                .Columns(8).HeaderText = "外容積"
                .Columns(9).HeaderText = "重量 Kg"

                ' EPPlus cells are 1-based. Sheet rows 2 to 10 and columns 1 to 10 land in grid
                ' rows 0 to 8 and columns 0 to 9, so sheet row 1 is not copied.
                For Tera計算k1.j = 1 To 10
                    For Tera計算k1.i = 2 To 10
                        .Item(Tera計算k1.j - 1, Tera計算k1.i - 2).Value = ws.Cells(Tera計算k1.i, Tera計算k1.j).Value
                    Next
                Next

                .Columns(2).Frozen = True
                .Rows(0).Frozen = True
                ws.Dispose()
            End Using
        End With

    End Sub
    ''' <summary>
    ''' Container-spec loader feeding the summary: column 0 (type) is matched against the combo box,
    ''' column 4 (outer volume) supplies unit volumes, and column 11 supplies the folded floor area.
    ''' </summary>
    Private Sub 出荷コンテナ仕様Dgv表示()

        Dim DgvS As New DataGridViewCellStyle '文字の配置
        Dim DgvN1 As New DataGridViewCellStyle() : Dim DgvN2 As New DataGridViewCellStyle()
        With 出荷コンテナ仕様Dgv
            .Columns.Clear() : .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = True
            .AllowUserToAddRows = False

            DgvS.Alignment = DataGridViewContentAlignment.MiddleCenter '文字の配置
            DgvN1.Alignment = DataGridViewContentAlignment.MiddleRight : DgvN2.Alignment = DataGridViewContentAlignment.MiddleRight
            DgvN1.Format = "N0" : DgvN2.Format = "N3"

            For Tera計算k1.j = 0 To 11 '列の固定列
                .Columns.Add("test1", "")
                .Columns(Tera計算k1.j).SortMode = DataGridViewColumnSortMode.NotSortable
                If Tera計算k1.j = 0 Then
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvS
                End If
                ' Columns 4, 5, 9 and 11 (volumes and areas) use three decimals.
                If Tera計算k1.j = 4 Or Tera計算k1.j = 5 Or Tera計算k1.j = 9 Or Tera計算k1.j = 11 Then
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvN2
                Else
                    .Columns(Tera計算k1.j).DefaultCellStyle = DgvN1
                End If
            Next

            For Tera計算k1.i = 0 To 3 '行数の決定
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
            Next
        End With

        Dim fileInfo = New IO.FileInfo(Tera計算k1.Dat保存Path & "\SoftData\出荷スペース計算.xlsx")
        Dim sheetName As String = String.Empty
        Using pck = New ExcelPackage(fileInfo)
            Dim ws = pck.Workbook.Worksheets("出荷コンテナ仕様")

            With 出荷コンテナ仕様Dgv
                'ヘッダー
                .Columns(0).HeaderText = "型式"
                .Columns(1).HeaderText = "外寸W"
                .Columns(2).HeaderText = "外寸D"
                .Columns(3).HeaderText = "外寸H"
                .Columns(4).HeaderText = "外寸容積"
                .Columns(5).HeaderText = "外寸面積"
                .Columns(6).HeaderText = "内寸W"
                .Columns(7).HeaderText = "内寸D"
                .Columns(8).HeaderText = "内寸寸H"
                .Columns(9).HeaderText = "内寸容積"
                .Columns(10).HeaderText = "折りたたみ高"
                .Columns(11).HeaderText = "折りたたみm2"
                'データー
                For Tera計算k1.j = 1 To 12
                    ' Sheet rows 2 to 5 fill the four grid rows, which is why the summary's
                    ' container columns stop at column 6.
                    For Tera計算k1.i = 2 To 5
                        .Item(Tera計算k1.j - 1, Tera計算k1.i - 2).Value = ws.Cells(Tera計算k1.i, Tera計算k1.j).Value
                    Next
                Next
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                .Columns(0).Frozen = True
                .Rows(0).Frozen = True
            End With
            ws.Dispose()
        End Using
    End Sub
    ''' <summary>
    ''' Returns the value in column 列 of the first トラック仕様Dgv row, from 1 to 11, whose column 0
    ''' equals 車種名. Row 0 is never matched, and an unknown name returns 0.
    ''' </summary>
    Private Function トラック仕様(車種名 As String, 列 As Integer) As Double

        With トラック仕様Dgv
            Dim i As Integer, j As Integer = 列, R As Integer = 11, C As Integer = 11, Ans As Double
            For i = 1 To R
                If 車種名 = .Item(0, i).Value Then
                    Ans = .Item(j, i).Value
                    Exit For
                End If
            Next
            Return Ans
        End With

    End Function

End Class
