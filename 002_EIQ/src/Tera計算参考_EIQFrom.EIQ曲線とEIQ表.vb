' Draws an EIQ curve into a picture box and builds a paged EIQ table for one analysis date from an
' Access database. The curve puts item ranks to the right of a shared origin and destination ranks
' mirrored to the left; both halves read rank-ordered quantities from two grids and use the item
' grid's scales. For the table, EIQ表列数行数表示 reads the row and column maxima for the date and
' derives the page count. EIQ表作成 runs a crosstab query for the current page into 作業Dgv, and
' EIQ表Dgv表示 copies that result into EIQ表1Dgv with rank headers. The paging buttons change the page
' number text box and rebuild through the same path, so the page size, page number and total page
' text boxes are the state these methods share.
Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form


    Public Sub EIQ曲線_作図開始()


        ' The whole curve is drawn on an off-screen bitmap the size of the picture box and swapped
        ' in at the end.
        Dim Picbitmap As New Bitmap(EIQ曲線Pb.Width, EIQ曲線Pb.Height)
        Dim g As Graphics = Graphics.FromImage(Picbitmap)
        Using g
            '白で塗りつぶす
            g.FillRectangle(Brushes.White, 0, 0, Picbitmap.Width, Picbitmap.Height)

            Dim PBWx As Integer
            Dim PBEx As Integer
            Dim PBWy As Integer
            Dim PBEy As Integer

            ' The origin sits at the horizontal centre and 80% of the way down, so item ranks use
            ' the right half, destination ranks the left half, and quantities grow upward; PBEx
            ' and PBEy are the negated extents used for the far ends of the axes.
            PBWx = Picbitmap.Width * 0.5
            PBEx = -1 * PBWx

            PBWy = Picbitmap.Height * 0.8
            PBEy = -1 * PBWy

            '原点を移動する
            g.TranslateTransform(PBWx, PBWy)

            g.ScaleTransform(1, 1)


            Const Dgv項目Row As Integer = 2
            Const E数量Row As Integer = 4

            Dim rI順位 As Integer


            Dim I順位Max As Integer
            Dim E数量Max As Integer

            Dim I順位Scale As Integer
            Dim E数量Scale As Integer


            Dim F1 As Integer
            Dim F2 As Integer

            Dim temp_f2 As Integer
            Dim E数量 As Integer
            Dim T項目 As Integer
            Dim S項目 As Integer

            Dim 字体 As Font = New Font("MS UI Gothic", 12)

            g.DrawLine(Pens.Blue, PBEx, 0, PBWx, 0)
            g.DrawLine(Pens.Blue, 0, PBEy, 0, PBWy)


            With TEIQ曲線_アイテムDgv
                ' RowCount - 2 is the index of the last data row, which leaves out the grid's
                ' final row.
                I順位Max = .RowCount - 2
                ' Ranks are sampled every I順位Scale rows so the points fit in about 1/1.2 of the
                ' half width; e.g. 1000 ranks on a 400 px half width gives Int(3.0) = 3, about 334
                ' samples. It is forced to at least 1 so the loop step is never zero.
                I順位Scale = Int(I順位Max / PBWx * 1.2)
                If I順位Scale < 1 Then I順位Scale = 1

                ' The vertical scale comes from the column-4 quantity of the last data row; e.g.
                ' 50000 over a 400 px height gives Int(137.5) = 137 units per pixel.
                E数量Max = .Item(E数量Row, I順位Max).Value
                E数量Scale = Int(E数量Max / PBWy * 1.1)
                If E数量Scale < 1 Then E数量Scale = 1

                ' rI順位 is still 0 here, so S項目 comes from the first row's column-2 value times ten
                ' over the negative PBEy; e.g. 50 with PBWy 400 gives Int(500 / -400) = -2,
                ' because Int rounds toward negative infinity.
                T項目 = Int(.Item(Dgv項目Row, rI順位).Value) * 10
                S項目 = Int(T項目 / PBEy)


                For rI順位 = 0 To I順位Max Step I順位Scale

                    ' x starts at the sample count and moves one pixel left per sample, so the
                    ' first row lands farthest right and the last sample reaches 0; e.g. 333 full
                    ' steps start F1 at 334 and F2 at 333.
                    If rI順位 = 0 Then
                        F1 = Int(I順位Max / I順位Scale) + 1
                        F2 = Int(I順位Max / I順位Scale)
                        temp_f2 = 0
                    End If

                    E数量 = Int(.Item(E数量Row, rI順位).Value / E数量Scale)

                    ' Joins the previous sample's height to this one to trace the curve. y values
                    ' are negated because screen y grows downward, and temp_f2 starts at 0 so the
                    ' first segment rises from the axis.
                    g.DrawLine(Pens.Black, F1, (0 - temp_f2), F2, (0 - E数量))

                    T項目 = Int(.Item(Dgv項目Row, rI順位).Value / S項目)
                    ' At each sample a second line runs from the axis to the column-2 value scaled
                    ' by S項目.
                    g.DrawLine(Pens.Black, F1, 0, F2, (0 - T項目))

                    F1 = F2
                    F2 = F2 - 1
                    temp_f2 = E数量
                Next
            End With

            ' The label sits just above the height of the last sampled item point.
            g.DrawString("GEQ=GIQ", 字体, Brushes.Blue, -38, (0 - E数量) - 20)

            ' Destination ranks reuse I順位Scale, E数量Scale and S項目 from the item grid, so both
            ' halves share one scale even when this grid has a different row count.
            With TEIQ曲線_出荷先Dgv
                I順位Max = .RowCount - 2

                For rI順位 = 0 To I順位Max Step I順位Scale

                    If rI順位 = 0 Then
                        ' Mirrors the item loop: x starts at minus the sample count and steps
                        ' right toward 0.
                        F1 = -1 * (Int(I順位Max / I順位Scale) + 1)
                        F2 = -1 * (Int(I順位Max / I順位Scale))
                        temp_f2 = 0
                    End If

                    E数量 = Int(.Item(E数量Row, rI順位).Value / E数量Scale)

                    g.DrawLine(Pens.Black, F1, (0 - temp_f2), F2, (0 - E数量))

                    T項目 = Int(.Item(Dgv項目Row, rI順位).Value / S項目)
                    g.DrawLine(Pens.Black, F1, 0, F2, (0 - T項目))

                    F1 = F2
                    F2 = F2 + 1
                    temp_f2 = E数量
                Next
            End With

            g.DrawString("0", 字体, Brushes.Blue, 0, 0)
            g.DrawString("IK", 字体, Brushes.Blue, PBWx - 20, -20)
            g.DrawString("EK", 字体, Brushes.Blue, PBEx, -20)


            ' A short tick on the vertical axis at the height where a quantity of 500,000 plots
            ' under E数量Scale.
            temp_f2 = Int(500 * 1000 / E数量Scale)
            g.DrawLine(Pens.Black, -10, (0 - temp_f2), +10, (0 - temp_f2))
            字体.Dispose()

            g.Dispose()

        End Using
        g.Dispose()

        EIQ曲線Pb.SizeMode = PictureBoxSizeMode.Zoom
        ' The old image is disposed only after the new one is assigned, so the picture box never
        ' shows a disposed bitmap.
        Dim oldImage As Image = EIQ曲線Pb.Image
        EIQ曲線Pb.Image = Picbitmap
        If oldImage IsNot Nothing Then oldImage.Dispose()
        GC.Collect() : GC.WaitForPendingFinalizers() '後処理

    End Sub


    Private Sub EIQ表開始Bt_Click(sender As Object, e As EventArgs) Handles EIQ表開始Bt.Click
        EIQ表作成()
    End Sub


    ''' <summary>
    ''' Queries matching Q210* are deleted first. The page's rank window runs from e1 to i1; e.g.
    ''' page 3 at 100 per page gives i1 = 300 and e1 = 201.
    ''' </summary>
    Private Sub EIQ表作成()
        DEL_Query("Q210*")
        Dim s分析日 As String
        s分析日 = EIQ分析日Cb.Text
        Dim s数量1 As String = ""
        Dim s数量 As String
        Dim f順位I As String
        Dim f順位 As String = ""
        Dim f順位B As String = ""
        Dim f順位E As String
        Dim s表示数 As Integer = EIQ表表示数Tb.Text
        Dim r1 As Integer = EIQ表表示ページTb.Text
        Dim i1 As Integer = r1 * s表示数
        Dim e1 As Integer = i1 - s表示数 + 1
        s数量 = EIQ表表示項目Cb.Text
        ' The case and piece ranking prefixes are each set from their own radio group; the
        ' shipping-type radio below decides which one is used.
        If EIQ_ケース出荷行数Rb.Checked = True Then f順位 = "C行"
        If EIQ_ケース出荷バラ数Rb.Checked = True Then f順位 = "Cバ"
        If EIQ_ケース出荷ケース数Rb.Checked = True Then f順位 = "Cケ"
        If EIQ_ケース出荷PL数Rb.Checked = True Then f順位 = "CPL"
        If EIQ_ケース出荷容積Rb.Checked = True Then f順位 = "C容"
        If EIQ_ケース出荷重量Rb.Checked = True Then f順位 = "C重"
        If EIQ_バラ出荷行数Rb.Checked = True Then f順位B = "B行"
        If EIQ_バラ出荷バラ数Rb.Checked = True Then f順位B = "Bバ"
        If EIQ_バラ出荷ケース数Rb.Checked = True Then f順位B = "Bケ"
        If EIQ_バラ出荷PL数Rb.Checked = True Then f順位B = "BPL"
        If EIQ_バラ出荷容積Rb.Checked = True Then f順位B = "B容"
        If EIQ_バラ出荷重量Rb.Checked = True Then f順位B = "B重"

        ' s数量1 is the field summed in the crosstab, chosen from the display item and the shipping
        ' type.
        If EIQ表ケース出荷Rb.Checked = True Then
            If s数量 = "行数" Then s数量1 = "ケース出荷の行数"
            If s数量 = "バラ数" Then s数量1 = "ケース出荷のバラ換算"
            If s数量 = "ケース数" Then s数量1 = "ケース出荷のケース数"
            If s数量 = "PL換算" Then s数量1 = "ケース出荷のPL換算"
            If s数量 = "容積換算" Then s数量1 = "ケース出荷の容積換算"
            If s数量 = "重量換算" Then s数量1 = "ケース出荷の重量換算"
            ' f順位I and f順位E name the item-rank and destination-rank columns, e.g. C行I順位 and C行E順位.
            f順位I = f順位 + "I順位"
            f順位E = f順位 + "E順位"
        Else
            If s数量 = "行数" Then s数量1 = "バラ出荷の行数"
            If s数量 = "バラ数" Then s数量1 = "バラ出荷のバラ数"
            If s数量 = "ケース数" Then s数量1 = "バラ出荷のケース換算"
            If s数量 = "PL換算" Then s数量1 = "バラ出荷のPL換算"
            If s数量 = "容積換算" Then s数量1 = "バラ出荷の容積換算"
            If s数量 = "重量換算" Then s数量1 = "バラ出荷の重量換算"
            f順位I = f順位B + "I順位"
            f順位E = f順位B + "E順位"

        End If

        MyDgv = 作業Dgv



        ' Access crosstab with one row per destination rank and one column per item rank in the
        ' page window, each cell summing the chosen field for the analysis date. Destination ranks
        ' of 0 or below are left out, and double quotes in the date are doubled so the literal
        ' stays intact.
        MySQL = "TRANSFORM Sum(T400_EIQ加工データ.[" & s数量1 & "]) AS " & s数量1 & " " &
    "SELECT T400_EIQ加工データ." & f順位E & " " &
    "FROM T400_EIQ加工データ " &
    "WHERE (((T400_EIQ加工データ.出荷日)=""" & s分析日.Replace("""", """""") & """) AND " &
    "((T400_EIQ加工データ." & f順位E & ")>0) AND " &
    "((T400_EIQ加工データ." & f順位I & ")>=" & e1 & " And (T400_EIQ加工データ." & f順位I & ")<=" & i1 & ")) " &
    "GROUP BY T400_EIQ加工データ." & f順位E & " " &
    "PIVOT T400_EIQ加工データ." & f順位I & ";"

        ' The crosstab result lands in 作業Dgv, which EIQ表Dgv表示 then reads. e行Max is passed by
        ' value, so nothing comes back through it.
        DGV高速表示(MyDgv, MySQL, MyTable)
        EIQ表Tc.SelectedTab = EIQ表2Tp
        Dim e行Max As Integer
        Call EIQ表Dgv表示(EIQ表1Dgv, e1, i1, s表示数, e行Max)
        EIQ表Tc.SelectedTab = EIQ表1Tp

    End Sub

    ''' <summary>
    ''' Rebuilds EIQ表1Dgv as a rank matrix: column 0 holds destination ranks, row 0 holds the page's
    ''' item ranks, and each non-null crosstab cell goes to the row of its destination rank and the
    ''' page column of its item rank.
    ''' </summary>
    Private Sub EIQ表Dgv表示(ByVal Dgv名 As DataGridView,
                        ByVal Strt1 As Integer,
                        ByVal End1 As Integer,
                        ByVal 表示列数 As Integer,
                        ByVal Max行 As Integer)

        With EIQ表1Dgv
            .Font = New Font("MS UI Gothic", 9)
            .DefaultCellStyle.ForeColor = Color.Black
            .Columns.Clear()
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            Dim myStyle As New DataGridViewCellStyle
            Dim myStyle0 As New DataGridViewCellStyle
            Dim myStyle2 As New DataGridViewCellStyle
            Dim myStyle3 As New DataGridViewCellStyle
            Dim myStyle99 As New DataGridViewCellStyle

            myStyle.Format = "N0"
            myStyle0.Format = "N2"
            myStyle2.Format = "N3"
            myStyle99.Alignment = DataGridViewContentAlignment.BottomLeft
            If EIQ表ケース出荷Rb.Checked = True Then
                ' A fixed minimum row count for each shipping type, raised below to the largest
                ' destination rank in 作業Dgv.
                Max行 = 438
            Else
                Max行 = 495
            End If
            ' 分析日の出荷先順位がこれより大きいときは、その順位まで行を作る
            For kk As Integer = 0 To 作業Dgv.RowCount - 1
                If 作業Dgv.Item(0, kk).Value > Max行 Then Max行 = 作業Dgv.Item(0, kk).Value
            Next

            Dim f1 As Integer
            Dim g1 As Integer
            Dim 項目 As String
            Dim ii As Integer
            Dim jj As Integer

            ' 表示列数 + 1 columns: column 0 for destination ranks and one for each item rank on the
            ' page.
            For I1 As Integer = 0 To 表示列数
                .Columns.Add("test1", "")
                .Columns.Item(I1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            Next

            ' Row index equals destination rank, so rows go up to the largest rank in 作業Dgv.
            For J1 As Integer = 0 To Max行
                .Rows.Add()
                .Item(0, J1).Value = J1
            Next

            .Columns(0).DefaultCellStyle.BackColor = Color.Cyan
            .Rows(0).DefaultCellStyle.BackColor = Color.Pink

            For I1 As Integer = 0 To 表示列数
                If I1 = 0 Then
                    .Item(I1, 0).Value = "順位"
                Else
                    ' Row 0 shows the page's item ranks, counting up from Strt1.
                    .Item(I1, 0).Value = Strt1 + I1 - 1
                End If
            Next

            .Columns(0).Frozen = True
            .Rows(0).Frozen = True

            f1 = 作業Dgv.ColumnCount - 1
            g1 = 作業Dgv.RowCount - 1
            項目 = EIQ表表示項目Cb.Text
            '項目別に切り分け　→　

            For kk As Integer = 0 To g1
                For ll As Integer = 1 To f1
                    If 作業Dgv.Item(ll, kk).Value Is System.DBNull.Value Then
                        Continue For
                    End If

                    ' The destination rank is used directly as the row index; the rows built above
                    ' reach the largest rank, so that index exists.
                    jj = 作業Dgv.Item(0, kk).Value
                    ' The pivot column header is the item rank, and (rank - 1) Mod 表示列数 + 1 maps
                    ' it onto the page; e.g. rank 205 at 100 per page goes to column 5, whose
                    ' header is 201 + 5 - 1 = 205.
                    ii = 作業Dgv.Columns(ll).HeaderText
                    ii = (ii - 1) Mod 表示列数 + 1

                    If 項目 = "行数" Or 項目 = "バラ数" Then
                        .Item(ii, jj).Value = 作業Dgv.Item(ll, kk).Value
                    Else
                        ' Other items are rounded half up to three decimals; e.g. 1.23456 becomes
                        ' Int(1235.06) / 1000 = 1.235.
                        .Item(ii, jj).Value = Int((作業Dgv.Item(ll, kk).Value * 1000) + 0.5) / 1000
                    End If


                Next
            Next

            For I1 As Integer = 1 To 表示列数
                .Item(I1, 0).Value = Strt1 + I1 - 1
            Next
        End With


        EIQ表1Dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        EIQ表1Dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

    End Sub

    Public Sub EIQ表初期画面設定()

        GC.Collect() : GC.WaitForPendingFinalizers() '後処理

        ' The flag makes the setup run only once; later calls return after the garbage collection.
        If Tera計算_EIQ表Chk = 1 Then
            Exit Sub
        End If

        Call My_DATA読込()

        EIQ表_分析日Tb.Text = 分析日
        EIQ表ケース出荷Rb.Checked = True
        MyTable = "T610_EIQ表ケース単位出荷"
        EIQ表表示項目Cb.Items.Clear()
        With EIQ表表示項目Cb
            .Items.Add("行数")
            .Items.Add("バラ数")
            .Items.Add("ケース数")
            .Items.Add("PL換算")
            .Items.Add("容積換算")
            .Items.Add("重量換算")
            ' Index 2 selects ケース数 as the default display item.
            .SelectedIndex = 2
        End With
        ' The maxima and page count depend on 分析日, which My_DATA読込 loads, so this call must follow
        ' it.
        Call EIQ表列数行数表示()
        Tera計算_EIQ表Chk = 1

    End Sub

    ''' <summary>
    ''' Switching the shipping type reloads that type's maxima and recomputes the page count.
    ''' </summary>
    Private Sub EIQ表バラ出荷Rb_CheckedChanged(sender As Object, e As EventArgs) Handles EIQ表バラ出荷Rb.CheckedChanged
        Call EIQ表列数行数表示()
    End Sub

    Private Sub EIQ表表示列数変更Bt_Click(sender As Object, e As EventArgs) Handles EIQ表表示列数変更Bt.Click
        Dim ii As Integer
        Dim jj As Integer
        Dim kk As Integer
        Dim ll As DialogResult
        ii = EIQ表I列MaxTb.Text
        jj = EIQ表表示数Tb.Text
        ' Above 200 per page the user must confirm; answering No resets the page size to 200 and
        ' computes the pages from that.
        If jj > 200 Then
            ll = MessageBox.Show("表示数/ページが200を超えると時間がかかります。変更しますか？", "確認メッセージ",
    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            If ll = DialogResult.Yes Then
                ' The page count is Int(columns / page size) + 1; e.g. 450 columns at 200 per page
                ' gives 3.
                kk = Int(ii / jj) + 1
                EIQ表全ページTb.Text = kk
            ElseIf ll = DialogResult.No Then
                EIQ表表示数Tb.Text = 200
                EIQ表全ページTb.Text = Int(ii / 200) + 1
            End If
        Else
            kk = Int(ii / jj) + 1
            EIQ表全ページTb.Text = kk
        End If

    End Sub

    Private Sub EIQ表次へBt_Click(sender As Object, e As EventArgs) Handles EIQ表次へBt.Click
        Dim temp1 As Integer
        temp1 = EIQ表表示ページTb.Text

        temp1 += 1
        ' The page number advances only while it stays within the total pages, and the table is
        ' then rebuilt for the new window.
        If temp1 > EIQ表全ページTb.Text Then
        Else
            EIQ表表示ページTb.Text = temp1
            Call EIQ表作成()
        End If
    End Sub

    Private Sub EIQ表戻るBt_Click(sender As Object, e As EventArgs) Handles EIQ表戻るBt.Click
        Dim temp1 As Integer
        temp1 = EIQ表表示ページTb.Text
        temp1 -= 1
        ' Page 1 is the floor; below it nothing is rebuilt.
        If temp1 < 1 Then
            Exit Sub
        Else
            EIQ表表示ページTb.Text = temp1
            Call EIQ表作成()
        End If
    End Sub


    Public Sub 列No書き換え()
        EIQ表1Dgv.Rows.Clear()
        EIQ表1Dgv.Rows.Add()   '行の追加は止めてあるので、番号を書く見出し行を作り直す

        Dim i1 As Integer
        Dim J As Integer
        Dim k As Integer
        ' First rank on the page is page × size − (size − 1); e.g. page 2 at 50 per page gives 51.
        i1 = EIQ表表示ページTb.Text * EIQ表表示数Tb.Text - (EIQ表表示数Tb.Text - 1)
        J = EIQ表表示ページTb.Text * EIQ表表示数Tb.Text
        k = EIQ表表示数Tb.Text

        For kk As Integer = 1 To k
            ' Str puts a leading space before positive numbers, so the headers are text such as "
            ' 51".
            EIQ表1Dgv.Rows(0).Cells(kk).Value = Str(i1)
            i1 += 1
        Next
    End Sub


    Public Sub EIQ表開始()
        If EIQ表バラ出荷Rb.Checked = True Then
            MyTable = "T620_EIQ表バラ単位出荷"
        End If
        If EIQ表ケース出荷Rb.Checked = True Then
            MyTable = "T610_EIQ表ケース単位出荷"
        End If


        ' The grid gets one column for each item rank on the page and one row for each destination
        ' rank up to EIQ表E行MaxTb, plus the header row and column.
        Dim Max列 As Integer = EIQ表表示数Tb.Text

        Dim Max行 As Integer = EIQ表E行MaxTb.Text

        Call EIQ表Dgv書式(EIQ表1Dgv, Max列, Max行)

        Call EIQ表DTAT読込Dgv表示(MyTable)

    End Sub

    ''' <summary>
    ''' Sizes the grid to 列Max + 1 columns and 行Max + 1 rows, writes the page's item ranks across
    ''' row 0 and 1 to 行Max down column 0, and freezes both headers. Dgv名 is typed Object, so its
    ''' members are late bound.
    ''' </summary>
    Public Sub EIQ表Dgv書式(ByVal Dgv名 As Object,
                        ByVal 列Max As Integer,
                        ByVal 行Max As Integer)

        Dim ii As Integer
        Dim jj As Integer
        Dim i1 As Integer
        Dim j1 As Integer

        i1 = EIQ表表示ページTb.Text * EIQ表表示数Tb.Text - (EIQ表表示数Tb.Text - 1)
        j1 = EIQ表表示ページTb.Text * EIQ表表示数Tb.Text


        With Dgv名
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnCount = 列Max + 1
            .RowCount = 行Max + 1

            For ii = 1 To 列Max
                With .Rows(0)
                    .Cells(ii).Value = Str(i1)
                End With
                i1 += 1
            Next

            For jj = 1 To 行Max
                With .Rows(jj)
                    .Cells(0).Value = Str(jj)
                End With
            Next

            .Columns(0).DefaultCellStyle.BackColor = Color.Cyan
            .Rows(0).DefaultCellStyle.BackColor = Color.LightGray
            .Columns(0).Frozen = True
            .Rows(0).Frozen = True



            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells



            .Rows(0).Frozen = True
        End With
    End Sub

    ''' <summary>
    ''' Reads T600 through ADODB with the ACE OLEDB provider and scans it row by row for the first
    ''' record whose 出荷日 equals 分析日.
    ''' </summary>
    Public Sub EIQ表列数行数表示()
        'DBを開く
        Dim 接続 As New ADODB.Connection
        Dim 対象表 As New ADODB.Recordset
        Dim 対象footer As String

        接続.Open("Provider=Microsoft.ACE.OLEDB.12.0;" &
    "Data Source=" & MyDB & ";")

        対象footer = ("Select T600_EIQ表行列数表.* " & "FROM T600_EIQ表行列数表;")
        対象表.Open(対象footer, 接続)
        Do Until 対象表.EOF
            '指定条件に一致するか判定
            If 対象表.Fields("出荷日").Value = 分析日 Then    '分析日
                ' The shipping-type radio picks which pair of maxima fills the text boxes and sets
                ' the default display item: ケース数 for case shipping, 行数 for piece shipping.
                If EIQ表ケース出荷Rb.Checked = True Then
                    EIQ表E行MaxTb.Text = 対象表.Fields("ケース出荷行数").Value
                    EIQ表I列MaxTb.Text = 対象表.Fields("ケース出荷列数").Value
                    EIQ表表示項目Cb.SelectedIndex = 2
                Else
                    EIQ表E行MaxTb.Text = 対象表.Fields("バラ出荷行数").Value
                    EIQ表I列MaxTb.Text = 対象表.Fields("バラ出荷列数").Value
                    EIQ表表示項目Cb.SelectedIndex = 0
                End If
                ' Stops at the first match; if no record matches, the text boxes keep their
                ' earlier values.
                Exit Do
            End If
            対象表.MoveNext()
        Loop

        対象表.Close()
        対象表 = Nothing
        接続.Close()
        接続 = Nothing

        Dim ii As Integer = 0
        Dim jj As Integer = 0
        Dim kk As Integer = 0 '該当ページ数
        ' Pages follow the same Int(columns / page size) + 1 rule as the page-size button.
        ii = CInt(EIQ表I列MaxTb.Text)
        jj = CInt(EIQ表表示数Tb.Text)
        kk = Int(ii / jj) + 1
        EIQ表全ページTb.Text = kk

    End Sub


End Class
