' Reads sizing figures for trucks, transport equipment and shipping containers out of master grids
' on the form, and drives the shipping-work-space calculation that those figures feed. Each lookup
' scans column 0 of a grid for a vehicle, equipment or type name and returns one cell from the
' matching row, or 0 when no row matches. Several lookups choose their column from the container
' type currently shown in バラ出荷_コンテナ選択Cb rather than from a parameter, so their results follow that
' combo box. 出荷作業スペース計算 runs a fixed chain of space calculations that ends with 出荷作業スペース計算の集計.
' Tera計算k1 is shared state whose fields are set just before each EiQM表示 call.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Master grid for 段ボールPL化トラック積載容量: vehicle names sit in column 0 of rows 1 to 11, and
    ''' per-vehicle values sit in columns 1 and 5 to 8.
    ''' </summary>
    Friend WithEvents 段ボールPL化トラック積載容量Dgv As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Master grid holding per-vehicle counts by container type in columns 1 to 4 of rows 1 to 11,
    ''' and the matching times 13 rows further down.
    ''' </summary>
    Friend WithEvents 出荷コンテナ直積数Dgv As System.Windows.Forms.DataGridView


#Region "出荷先別種まきエリア計算関数"

    ''' <summary>
    ''' Maps 列名 to a column, for example "計算積付容積/車" to column 5, then returns that cell from the
    ''' first of rows 1 to 11 whose column 0 equals 車種名; 結果 stays 0 when no vehicle matches.
    ''' </summary>
    Private Function 段ボールPL化トラック積載容量(ByVal 車種名 As String, ByVal 列名 As String) As Double

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim 行数 As Integer = 11
        Dim 列数 As Integer = 8
        Dim 結果 As Double = 0

        If 列名 = "PL数/車" Then j = 1
        If 列名 = "計算積付容積/車" Then j = 5
        If 列名 = "実PL面積/車" Then j = 6
        If 列名 = "空PL面積/車" Then j = 7
        If 列名 = "積付時間/車" Then j = 8

        If j = 0 Then Stop

        With 段ボールPL化トラック積載容量Dgv

            For i = 1 To 行数
                ' Value is an Object, so this comparison is late bound; row 0 is never searched
                ' because the loop starts at 1.
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(j, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function


    ''' <summary>
    ''' Same lookup pattern over rows 1 to 8 of 輸送機器仕様Dgv: "内寸容積", "平面積" and "折りたたみm2" select
    ''' columns 8, 9 and 10, and an unknown equipment name returns 0.
    ''' </summary>
    Private Function 輸送機器仕様(ByVal 輸送機器名 As String, ByVal 列名 As String) As Double
        Dim i As Integer
        Dim j As Integer
        Dim 行数 As Integer = 8
        Dim 列数 As Integer = 11
        Dim 結果 As Double


        With 輸送機器仕様Dgv
            'パレットDgvの列数を取得
            If 列名 = "内寸容積" Then j = 8
            If 列名 = "平面積" Then j = 9
            If 列名 = "折りたたみm2" Then j = 10

            'パレットDgvの行数分ループ
            For i = 1 To 行数
                'パレットArt列と同一のケースの場合
                If 輸送機器名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(j, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果

    End Function

    ''' <summary>
    ''' The column comes from the container combo box, for example "51型" selects column 3, so the
    ''' same vehicle can give a different count after the user changes the container type.
    ''' </summary>
    Private Function 出荷コンテナ直積数(ByVal 車種名 As String) As Double
        Dim i, j As Integer
        Dim 輸送機器結果 As Double


        'PL型式をマスタDgvへ変換
        With 出荷コンテナ直積数Dgv

            If バラ出荷_コンテナ選択Cb.Text = "31型" Then j = 1
            If バラ出荷_コンテナ選択Cb.Text = "40型" Then j = 2
            If バラ出荷_コンテナ選択Cb.Text = "51型" Then j = 3
            If バラ出荷_コンテナ選択Cb.Text = "60型" Then j = 4

            '種まきデータ列集計
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(j, i).Value
                    Exit For
                End If
            Next

        End With
        Return 輸送機器結果

    End Function
    ''' <summary>
    ''' Uses the same column choice as 出荷コンテナ直積数 but reads row i + 13, because the time block sits
    ''' 13 rows below the count block; a vehicle found in row 2 returns its time from row 15.
    ''' </summary>
    Private Function 出荷コンテナ直積時間(ByVal 車種名 As String) As Double
        Dim i, j As Integer
        Dim 輸送機器結果 As Double


        'PL型式をマスタDgvへ変換
        With 出荷コンテナ直積数Dgv
            If バラ出荷_コンテナ選択Cb.Text = "31型" Then j = 1
            If バラ出荷_コンテナ選択Cb.Text = "40型" Then j = 2
            If バラ出荷_コンテナ選択Cb.Text = "51型" Then j = 3
            If バラ出荷_コンテナ選択Cb.Text = "60型" Then j = 4

            '種まきデータ列集計
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(j, i + 13).Value
                    Exit For
                End If
            Next

        End With
        Return 輸送機器結果

    End Function
    ''' <summary>
    ''' Unlike the two lookups above, this one ignores the container combo box and always reads
    ''' column 7.
    ''' </summary>
    Private Function 出荷コンテナ仮置面積(ByVal 型式 As String) As Double
        Dim i As Integer
        Dim 輸送機器結果 As Double


        'PL型式をマスタDgvへ変換
        With 出荷コンテナ直積数Dgv
            '種まきデータ列集計
            For i = 1 To 11
                '型式 は車種名: 直積数と同じく列 0 の車種で引き、列 7 (出荷仮置面積m2) を読む
                If 型式 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(7, i).Value
                    Exit For
                End If
            Next

        End With
        Return 輸送機器結果

    End Function

    ''' <summary>
    ''' Reads the same cell as 輸送機器仕様 with "折りたたみm2" and as 空輸送機面積, namely column 10 of the row
    ''' whose name equals 型式 among rows 1 to 8.
    ''' </summary>
    Private Function 出荷コンテナ折りたたみm2(ByVal 型式 As String) As Double
        Dim i As Integer
        Dim 輸送機器結果 As Double


        'PL型式をマスタDgvへ変換
        With 輸送機器仕様Dgv
            '種まきデータ列集計
            For i = 1 To 8
                If 型式 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(10, i).Value
                    Exit For
                End If
            Next

        End With
        Return 輸送機器結果

    End Function
#End Region




    '全て段ボール梱包
    Private Sub 全て段ボール梱包Rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 全て段ボール梱包Rb.CheckedChanged


        ' The two lists differ only in ドーリー台車, which is offered only when 出荷データの区分Rb is checked.
        Dim 段ボールまき直積み用item() As String = {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "ドーリー台車", "両袖台車1260*425", "両袖台車900*600"}
        Dim 種まき直積み用item() As String = {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "両袖台車1260*425", "両袖台車900*600"}

        ' Holds each combo box's previous selection so that it can be restored after the item list
        ' is rebuilt.
        Dim モード As String

        '種まき
        With 出荷方法1輸送機器Cb
            'コンボボックスのドロップダウンを変更
            モード = .Text
            ' With DropDownList the text can only become one of the new items, so restoring モード
            ' takes effect only when that string is still in the rebuilt list.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .FlatStyle = FlatStyle.Flat


            ' The checked radio button chooses the list that includes ドーリー台車; otherwise the
            ' shorter list is loaded.
            If Me.出荷データの区分Rb.Checked Then
                .Items.AddRange(段ボールまき直積み用item)
            Else
                .Items.AddRange(種まき直積み用item)
            End If

            'モードがドーリー台車なら初期表示は「カゴ台車850」から
            If モード = "ドーリー台車" Then
                .Text = "カゴ台車850*650"
            Else
                .Text = モード
            End If

        End With

        '種まき
        With 出荷方法2輸送機器Cb
            'コンボボックスのドロップダウンを変更
            モード = .Text
            ' Repeats the rebuild and restore steps for the second method's combo box, again
            ' replacing a previous ドーリー台車 choice with カゴ台車850*650.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .FlatStyle = FlatStyle.Flat

            If Me.出荷データの区分Rb.Checked Then
                .Items.AddRange(段ボールまき直積み用item)
            Else
                .Items.AddRange(種まき直積み用item)
            End If

            'モードがドーリー台車なら初期表示は「カゴ台車850」から
            If モード = "ドーリー台車" Then
                .Text = "カゴ台車850*650"
            Else
                .Text = モード
            End If

        End With

        '種まき
        With 出荷方法3輸送機器Cb
            'コンボボックスのドロップダウンを変更
            モード = .Text
            ' Same rebuild for the third method's combo box; all three combo boxes end up with the
            ' same item list.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .FlatStyle = FlatStyle.Flat

            If Me.出荷データの区分Rb.Checked Then
                .Items.AddRange(段ボールまき直積み用item)
            Else
                .Items.AddRange(種まき直積み用item)
            End If

            'モードがドーリー台車なら初期表示は「カゴ台車850」から
            If モード = "ドーリー台車" Then
                .Text = "カゴ台車850*650"
            Else
                .Text = モード
            End If
        End With

    End Sub
    ''' <summary>
    ''' Runs the whole space-calculation chain on a click.
    ''' </summary>
    Private Sub 出荷作業スペース計算Tb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 出荷作業スペース計算Tb.Click
        Call 出荷作業スペース計算()
    End Sub

    ''' <summary>
    ''' Also handles clicks on the case/bara tab control, so switching tabs recalculates with the
    ''' newly selected index.
    ''' </summary>
    Private Sub 出荷作業スペース_物量Dgv差表示BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 出荷作業スペース_物量Dgv再表示BT.Click, スペース区分_ケースバラ区分Tc.Click
        Call 出荷作業スペース計算()
    End Sub

    ''' <summary>
    ''' 出荷先別種まきスペース計算 also calls 出荷作業スペース計算の集計 itself, so the total is computed twice in one run,
    ''' and the final call sees every area step's output.
    ''' </summary>
    Private Sub 出荷作業スペース計算()

        出荷作業スペース_物量表示()
        出荷先別種まきスペース計算()
        バラA1スペース計算()
        バラA2スペース計算()
        バラBスペース計算()
        バラCスペース計算()
        バラDスペース計算()
        バラ出荷棚スペース計算()
        検品梱包スペース計算()
        出荷作業スペース計算の集計()

    End Sub

    ''' <summary>
    ''' Tab index 0 selects case data and any other index selects bara data, and the checked radio
    ''' button picks the display unit; if none of the five is checked, 表示単位 keeps its last value,
    ''' which may be "容積換算" left there by 出荷先別種まきスペース計算.
    ''' </summary>
    Private Sub 出荷作業スペース_物量表示()

        Dim Kind = スペース区分_ケースバラ区分Tc.SelectedIndex


        ' These Tera計算k1 fields are overwritten later in the chain, where 出荷先別種まきスペース計算 points Dgv
        ' at its own grid.
        Tera計算k1.出荷日 = Me.出荷日ComB.Text
        Tera計算k1.Dgv = 出荷作業スペース_物量Dgv

        If Kind = 0 Then
            出荷作業スペース_物量区分Label.Text = "ケース単位出荷分物量"
            Tera計算k1.出荷単位 = "ケースデータ"
        Else
            出荷作業スペース_物量区分Label.Text = "バラ単位出荷分物量"
            Tera計算k1.出荷単位 = "バラデータ"
        End If

        If 出荷作業スペース_出庫回数RB.Checked = True Then Tera計算k1.表示単位 = "出庫回数"
        If 出荷作業スペース_バラ換算数RB.Checked = True Then Tera計算k1.表示単位 = "バラ数"
        If 出荷作業スペース_ケース換算数RB.Checked = True Then Tera計算k1.表示単位 = "ケース換算"
        If 出荷作業スペース_PL換算数RB.Checked = True Then Tera計算k1.表示単位 = "PL換算"
        If 出荷作業スペース_容積換算数RB.Checked = True Then Tera計算k1.表示単位 = "容積換算"

        ' The grid is formatted before EiQM表示 is given it.
        Call EIQM_Dgv書式(Tera計算k1.Dgv)

        Call EiQM表示(Tera計算k1.表示単位, Tera計算k1.出荷日, Tera計算k1.出荷単位, Tera計算k1.Dgv)
    End Sub

    ''' <summary>
    ''' Builds a 23-column by 9-row grid in which rows 3 to 7 are E ranks A1 to D and row 8 holds
    ''' totals. It reads destination counts from column 1 and E-rank totals from column 9, then
    ''' derives carts and floor area across columns 11 to 22.
    ''' </summary>
    Private Sub 出荷先別種まきスペース計算()
        Dim Kind = スペース区分_ケースバラ区分Tc.SelectedIndex
        Dim 出荷先数 As Double = 0
        Dim 設置カゴ台車数 As Double = 0
        Dim 面積 As Double = 0
        Dim 必要面積 As Double = 0
        Dim 行, 列 As Integer
        Dim add行 As Integer = 0

        With 出荷先別種まきスペース計算Dgv
            ' Clearing columns and rows lets every run start from the same fresh layout instead of
            ' adding to the previous grid.
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False

            .AllowUserToAddRows = False

            '列幅調整
            For 列 = 0 To 22
                .Columns.Add("test1", "")
                If 列 = 0 Then
                    .Columns.Item(列).Width = 20
                ElseIf 列 = 2 Then
                    .Columns.Item(列).Width = 90
                ElseIf 列 >= 3 And 列 <= 7 Or 列 = 15 Then
                    .Columns.Item(列).Width = 50
                ElseIf 列 = 8 Or 列 = 9 Or 列 = 21 Then
                    .Columns.Item(列).Width = 60
                ElseIf 列 = 10 Or 列 = 12 Or 列 = 17 Then
                    .Columns.Item(列).Width = 5
                Else
                    .Columns.Item(列).Width = 110
                End If
            Next

            For 行 = 0 To 8
                .Rows.Add()
                .Rows.Item(行).ReadOnly = True
            Next


            'データグリッドビュー表示
            Dim style1 As New DataGridViewCellStyle()
            Dim style2 As New DataGridViewCellStyle()
            Dim style3 As New DataGridViewCellStyle()
            Dim style4 As New DataGridViewCellStyle()
            Dim style5 As New DataGridViewCellStyle()

            style1.Alignment = DataGridViewContentAlignment.MiddleCenter
            style2.Alignment = DataGridViewContentAlignment.BottomRight
            style2.Format = "N2"

            style3.Alignment = DataGridViewContentAlignment.BottomRight
            style3.Format = "N2"
            style4.Alignment = DataGridViewContentAlignment.BottomLeft

            For 列 = 0 To 22
                If 列 = 11 Or 列 = 13 Or 列 = 18 Or 列 = 19 Then
                    .Columns.Item(列).DefaultCellStyle = style2
                Else
                    .Columns.Item(列).DefaultCellStyle = style3
                End If
            Next

            'バラ台数を計算するモードを「容積換算」へ
            Tera計算k1.表示単位 = "容積換算"
            Tera計算k1.出荷日 = Me.出荷日ComB.Text
            Dim 出荷単位 = "ケースデータ"
            Tera計算k1.Dgv = 出荷先別種まきスペース計算Dgv
            EiQM表示(Tera計算k1.表示単位, Tera計算k1.出荷日, 出荷単位, Tera計算k1.Dgv)

            ' Row 2 holds the column headings and column 2 the row headings; they are written
            ' after EiQM表示 runs.
            .Item(1, 0).Value = "表示単位"
            .Item(2, 0).Value = "容積換算"
            .Item(3, 2).Value = "I_A1"
            .Item(4, 2).Value = "I_A2"
            .Item(5, 2).Value = "I_B"
            .Item(6, 2).Value = "I_C"
            .Item(7, 2).Value = "I_D"
            .Item(8, 2).Value = "出荷無し"
            .Item(9, 2).Value = "E_ﾗﾝｸ 計"
            .Item(11, 2).Value = "容積／E"
            .Item(12, 2).Value = "必要カゴ台車数／E"
            .Item(13, 2).Value = "E/カゴ台車"
            .Item(14, 2).Value = "設置カゴ台車数➀"
            .Item(15, 2).Value = "バッチ数"
            .Item(16, 2).Value = "➀/バッチ数"
            .Item(18, 2).Value = "平面積/カゴ台車"
            .Item(19, 2).Value = "通路面積/カゴ台車"
            .Item(20, 2).Value = "計算面積"
            .Item(21, 2).Value = "面積倍率%"
            .Item(22, 2).Value = "必要面積"
            .Item(1, 2).Value = "出荷先数"
            .Item(2, 1).Value = "アイテム数"
            .Item(2, 2).Value = "E_ﾗﾝｸ ＼ I_ﾗﾝｸ"
            .Item(2, 3).Value = "E_A1"
            .Item(2, 4).Value = "E_A2"
            .Item(2, 5).Value = "E_B"
            .Item(2, 6).Value = "E_C"
            .Item(2, 7).Value = "E_D"
            .Item(2, 8).Value = "I_ﾗﾝｸ 計"

            ' The text box holds a percentage, for example 80 becomes 0.8.
            Dim カゴ台車積載率 As Double = CDbl(種まきカゴ台車積載率Tb.Text) / 100
            Dim 内寸床面積 As Double = 0
            Dim 平面積 As Double = 0
            Dim 通路面積 As Double = 0

            ' Each cart choice sets its usable floor area times the load rate, its footprint and
            ' its aisle area; for 1100×800 at 80%, 内寸床面積 = 1.232 × 0.8 = 0.9856.
            If 種まきカゴ台車選択Cb.SelectedItem = "カゴ台車1100w1100d1700h" Then
                内寸床面積 = 1.6940000000000002 * カゴ台車積載率
                平面積 = 1.44
                通路面積 = 1.7999999999999998
            End If

            If 種まきカゴ台車選択Cb.SelectedItem = "カゴ台車1100w  800d1700h" Then
                内寸床面積 = 1.232 * カゴ台車積載率
                平面積 = 1.08
                通路面積 = 1.44
            End If

            If 種まきカゴ台車選択Cb.SelectedItem = "カゴ台車  850w  650d1700h" Then
                内寸床面積 = 0.7735 * カゴ台車積載率
                平面積 = 0.7124999999999999
                通路面積 = 1.32
            End If


            ' Column 11 is volume per destination and column 12 is that volume in carts; smaller
            ' loads share a cart, so 0.35 carts falls in the 0.3 to 0.4 band and gives 3
            ' destinations per cart, while anything below 0.2 gives 5.
            For 行 = 3 To 7
                .Item(11, 行).Value = .Item(9, 行).Value / .Item(1, 行).Value
                .Item(12, 行).Value = .Item(11, 行).Value / 内寸床面積
                If .Item(12, 行).Value >= 0.5 Then .Item(13, 行).Value = 1
                If .Item(12, 行).Value < 0.5 And .Item(12, 行).Value >= 0.4 Then .Item(13, 行).Value = 2
                If .Item(12, 行).Value < 0.4 And .Item(12, 行).Value >= 0.3 Then .Item(13, 行).Value = 3
                If .Item(12, 行).Value < 0.3 And .Item(12, 行).Value >= 0.2 Then .Item(13, 行).Value = 4
                If .Item(12, 行).Value < 0.2 Then .Item(13, 行).Value = 5

                ' Worked example: 30 destinations at 3 per cart gives 10 carts, 2 batches gives 5,
                ' (1.08 + 1.44) × 5 = 12.6 m2, and a multiplier of 120 gives 15.12.
                .Item(14, 行).Value = .Item(1, 行).Value / .Item(13, 行).Value
                .Item(15, 行).Value = ケース単位出荷バッチ数Tb.Text
                .Item(16, 行).Value = .Item(14, 行).Value / .Item(15, 行).Value
                .Item(18, 行).Value = 平面積
                .Item(19, 行).Value = 通路面積
                .Item(20, 行).Value = (平面積 + 通路面積) * .Item(16, 行).Value
                .Item(21, 行).Value = 種まき_面積倍率Tb.Text
                .Item(22, 行).Value = (.Item(20, 行).Value * .Item(21, 行).Value) / 100
            Next

            ' The total cells are set to 0 first so that += adds numbers rather than starting from
            ' an empty cell.
            .Item(14, 8).Value = 0
            .Item(16, 8).Value = 0
            .Item(20, 8).Value = 0
            .Item(22, 8).Value = 0
            For 行 = 3 To 7
                .Item(14, 8).Value += .Item(14, 行).Value
                .Item(16, 8).Value += .Item(16, 行).Value
                .Item(20, 8).Value += .Item(20, 行).Value
                .Item(22, 8).Value += .Item(22, 行).Value
            Next

            ' Adding 0.5 before Int rounds half up for positive areas, so 15.12 becomes 15 and
            ' 15.5 becomes 16.
            Me.ケース単位出荷スペース面積Tb.Text = Int(.Item(22, 8).Value + 0.5)

        End With

        出荷作業スペース計算の集計()
    End Sub

    ''' <summary>
    ''' Returns column 3 of the first of rows 1 to 11 matching 車種名 in 出荷コンテナPL化積載数Dgv, or 0.
    ''' </summary>
    Private Function 車載PL数(ByVal 車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 出荷コンテナPL化積載数Dgv


            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(3, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function
    ''' <summary>
    ''' The container combo selects columns 5 to 8, for example "40型" reads column 6.
    ''' </summary>
    Private Function PL出荷コンテナ積載数(ByVal 車種名 As String) As Double
        Dim i, j As Integer
        Dim 結果 As Double

        'PL型式をマスタDgvへ変換
        With 出荷コンテナPL化積載数Dgv

            If バラ出荷_コンテナ選択Cb.Text = "31型" Then j = 5
            If バラ出荷_コンテナ選択Cb.Text = "40型" Then j = 6
            If バラ出荷_コンテナ選択Cb.Text = "51型" Then j = 7
            If バラ出荷_コンテナ選択Cb.Text = "60型" Then j = 8

            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(j, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function

    ''' <summary>
    ''' Reads column 9 of the same grid for the matched vehicle.
    ''' </summary>
    Private Function 空PL面積(ByVal 車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 出荷コンテナPL化積載数Dgv


            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(9, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function
    ''' <summary>
    ''' Reads column 4 of the same grid for the matched vehicle.
    ''' </summary>
    Private Function PL積載時間(ByVal 車種名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 出荷コンテナPL化積載数Dgv


            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(4, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function
    ''' <summary>
    ''' Equipment names map to columns 1 to 8; dolly names must carry their container suffix, for
    ''' example "ドーリー台車40型" maps to column 4.
    ''' </summary>
    Private Function トラック別搬送機器積載数(ByVal 車種名 As String, ByVal 機器名 As String) As Double
        Dim i, j As Integer
        Dim 輸送機器結果 As Double

        '輸送機器名をマスタDgvへ変換
        With トラック別搬送機器積載数Dgv
            If 機器名 = "カゴ台車850*650" Then j = 1
            If 機器名 = "カゴ台車1100*800" Then j = 2
            If 機器名 = "ドーリー台車31型" Then j = 3
            If 機器名 = "ドーリー台車40型" Then j = 4
            If 機器名 = "ドーリー台車51型" Then j = 5
            If 機器名 = "ドーリー台車60型" Then j = 6
            If 機器名 = "両袖台車1260*425" Then j = 7
            If 機器名 = "両袖台車900*600" Then j = 8

            '種まきデータ列集計
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(j, i).Value
                    Exit For
                End If
            Next
        End With
        Return 輸送機器結果

    End Function
    ''' <summary>
    ''' The Double cell value is converted to Integer on return, so a fractional count is rounded.
    ''' </summary>
    Private Function 輸送機別出荷コンテナ積載数(ByVal 輸送機器名 As String, ByVal 型式 As String) As Integer
        Dim i, j As Integer
        Dim 輸送機器結果 As Double

        '輸送機器名をマスタDgvへ変換
        With 輸送機器別出荷コンテナ積載数Dgv
            If 型式 = "31型" Then j = 1
            If 型式 = "40型" Then j = 2
            If 型式 = "51型" Then j = 3
            If 型式 = "60型" Then j = 4
            ' A bare "ドーリー台車" gets the selected container type appended, for example "ドーリー台車51型",
            ' so that it matches a row name in column 0.
            If 輸送機器名 = "ドーリー台車" Then 輸送機器名 += バラ出荷_コンテナ選択Cb.Text

            '種まきデータ列集計
            For i = 1 To 8
                If 輸送機器名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(j, i).Value
                    Exit For
                End If
            Next
        End With
        Return 輸送機器結果

    End Function
    ''' <summary>
    ''' Reads column 9 of 輸送機器仕様Dgv, the same cell 輸送機器仕様 returns for "平面積".
    ''' </summary>
    Private Function 輸送機出荷仮置面積(ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 輸送機器仕様Dgv


            For i = 1 To 8
                If 機器名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(9, i).Value
                    Exit For
                End If
            Next

        End With
        Return 結果

    End Function
    Private Function 空輸送機面積(ByVal 機器名 As String) As Double
        Dim i As Integer
        Dim 結果 As Double

        With 輸送機器仕様Dgv


            For i = 1 To 8
                If 機器名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(10, i).Value
                    Exit For
                End If
            Next

        End With
        ' The area is returned as Double, so fractional areas are kept.
        Return 結果

    End Function

    ''' <summary>
    ''' Uses the same equipment-to-column mapping as トラック別搬送機器積載数 but reads row i + 13, where the
    ''' loading times sit below the counts.
    ''' </summary>
    Private Function トラック別搬送機器積載時間(ByVal 車種名 As String, ByVal 機器名 As String) As Double
        Dim i, j As Integer
        Dim 輸送機器結果 As Double

        '輸送機器名をマスタDgvへ変換
        With トラック別搬送機器積載数Dgv
            If 機器名 = "カゴ台車850*650" Then j = 1
            If 機器名 = "カゴ台車1100*800" Then j = 2
            If 機器名 = "ドーリー台車31型" Then j = 3
            If 機器名 = "ドーリー台車40型" Then j = 4
            If 機器名 = "ドーリー台車51型" Then j = 5
            If 機器名 = "ドーリー台車60型" Then j = 6
            If 機器名 = "両袖台車1260*425" Then j = 7
            If 機器名 = "両袖台車900*600" Then j = 8

            '種まきデータ列集計
            For i = 1 To 11
                If 車種名 = .Item(0, i).Value Then
                    '正常な結果の場合
                    輸送機器結果 = .Item(j, i + 13).Value
                    Exit For
                End If
            Next
        End With
        Return 輸送機器結果

    End Function
    ''' <summary>
    ''' Unlike the other lookups, this one scans rows 0 to 3 and takes its column from the caller.
    ''' </summary>
    Private Function 出荷コンテナ仕様(ByVal 型式 As String, ByVal 列 As Integer) As Double
        Dim i As Integer
        Dim j As Integer = 列
        Dim 行数 As Integer = 11
        Dim 列数 As Integer = 11
        Dim 結果 As Double
        With 出荷コンテナ仕様Dgv
            'パレットDgvの行数分ループ
            For i = 0 To 3
                'パレットArt列と同一のケースの場合
                If 型式 = .Item(0, i).Value Then
                    '正常な結果の場合
                    結果 = .Item(列, i).Value
                    Exit For
                End If
            Next
        End With
        Return 結果

    End Function
End Class
