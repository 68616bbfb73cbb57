Partial Public Class T3_4出荷スペースFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load runs the full calculation once, so the form opens already showing results. A click on
    ''' 出荷スペース計算開始Btn repeats the calculation with any edited inputs.
    ''' </summary>
    Private Sub スペース計算2B出荷スペース_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dgv表示_チェック = 0
        ファイル確認()

        著作権L.Text = "著作権 " & 会社 & 著作権
        有効期間L.Text = "有効期間 " & 試用版有効期限

        スペース計算2A計算結果_Excel読込()
        ' ファイルなしで閉じたとき (梱包物量の表が作られていない) は、仕様の読込と計算をしない
        If 出荷梱包計後の容積Dgv.ColumnCount = 0 Then Exit Sub

        トラック及び輸送機器仕様_Excel読込()

        出荷スペースとバース数計算()


    End Sub

    ''' <summary>
    ''' Each click recalculates and then flips GroupBox2 between LightYellow and PowderBlue, using
    ''' 計算開始_Chk2 as a 0/1 flag. Consecutive runs are therefore visibly distinct even when the
    ''' figures do not change.
    ''' </summary>
    Private Sub 出荷スペース計算開始Btn_Click_1(sender As Object, e As EventArgs) Handles 出荷スペース計算開始Btn.Click
        Call 出荷スペースとバース数計算()

        If 計算開始_Chk2 = 0 Then
            GroupBox2.BackColor = Color.LightYellow
            計算開始_Chk2 = 1
        Else
            GroupBox2.BackColor = Color.PowderBlue
            計算開始_Chk2 = 0
        End If

    End Sub

    Private Sub スペース計算1入荷_閉じるTb_Click(sender As Object, e As EventArgs) Handles スペース計算1入荷_閉じるTb.Click
        Me.Close()
    End Sub
    Private Sub 出荷スペースとバース数計算()
        ' 積載率が空か数値でないと段ボール・コンテナの計算が途中で止まるので、計算せずに知らせる
        For Each 積載率Tb In {出荷方法1トラック積載率Tb, 出荷方法1輸送機器積載率Tb, 出荷方法2トラック積載率Tb, 出荷方法2輸送機器積載率Tb, 出荷方法3トラック積載率Tb, 出荷方法3輸送機器積載率Tb}
            ' All six loading-rate boxes are checked before any calculation starts, so a bad entry
            ' leaves every result grid as it was.
            If Not IsNumeric(積載率Tb.Text) Then
                MsgBox("積載率には数値を入れてください")
                Exit Sub
            End If
        Next
        ' 出荷段ボール計算 divides the rate texts directly, which is why the check above must come first.
        Call 出荷段ボール計算()              '段ボールの計算
        Call 出荷コンテナ計算()               '出荷スペースの計算
        Call 出荷スペースとバース数集計()   '出荷スペースの集計及びコンテナPL化後の積載数表示
    End Sub

    ''' <summary>
    ''' Reads sheet 出荷梱包物量 of スペース計算.xlsx under Dat保存Path\SoftData. A1:C5 goes into 出荷梱包計後の容積Dgv, B8
    ''' to B10 into text boxes, and B11 to B16, B18 and B19 into shared fields. MyExcel and MyDgv
    ''' are also set here.
    ''' </summary>
    Private Sub スペース計算2A計算結果_Excel読込()
        MyExcel = "スペース計算"
        Dim myTabName As String = "出荷梱包物量"
        MyDgv = 出荷梱包計後の容積Dgv

        Dim Myfile As String = "" '検索Excelファイル名
        Myfile = Dat保存Path & "\SoftData\" & MyExcel & ".xlsx"
        Dim MyFi = New System.IO.FileInfo(Myfile)
        ' Without the file, the method closes the form and stops before touching the grid.
        If MyFi.Exists = False Then
            System.Windows.Forms.MessageBox.Show("ファイルなし スペース計算2A出荷梱包物量から処理、終了します")
            Me.Close()
            Exit Sub
        End If

        '年月日抽出処理 2022.5.25所長に確認　以下要らないと判断
        Dim MyYMD As String = ""
        Dim i3 As Integer = 1
        Using Mypackage = New OfficeOpenXml.ExcelPackage(MyFi)

            Dim Myws = Mypackage.Workbook.Worksheets(myTabName)

            'MyDgvデーターグリッド表示
            With MyDgv
                .Columns.Clear()
                .RowHeadersVisible = False
                .ColumnHeadersVisible = False                   '見出し無し
                .AllowUserToAddRows = False
            End With

            Dim styleC As New DataGridViewCellStyle
            Dim styleR As New DataGridViewCellStyle
            Dim styleM As New DataGridViewCellStyle
            styleC.Alignment = DataGridViewContentAlignment.MiddleCenter
            styleR.Alignment = DataGridViewContentAlignment.MiddleRight
            styleR.Format = "N1"
            styleM.Alignment = DataGridViewContentAlignment.MiddleRight
            styleM.Format = "N3"

            For j = 0 To 2
                MyDgv.Columns.Add("test1", "")
                MyDgv.Columns(j).DefaultCellStyle = styleR
            Next

            For i = 0 To 4
                MyDgv.Rows.Add()
            Next

            '枠作成
            MyDgv(1, 0).Value = "出荷梱包数量"
            MyDgv(2, 0).Value = "出荷梱包容積"

            ' Sheet cell (row i+1, column j+1) lands in grid item (j, i), so A1:C5 fills the 3 x 5
            ' grid.
            For j = 0 To 2
                For i = 0 To 4
                    MyDgv(j, i).Value = Myws.Cells(i + 1, j + 1).Value
                Next
            Next

            MyDgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

            全出荷日数Tb.Text = Myws.Cells(8, 2).Value
            指定出荷日Tb.Text = Myws.Cells(9, 2).Value
            梱包方法Tb.Text = Myws.Cells(10, 2).Value

            コンテナ型式 = Myws.Cells(11, 2).Value
            出荷コンテナ充填率 = Myws.Cells(12, 2).Value
            出荷コンテナ数計 = Myws.Cells(13, 2).Value
            出荷コンテナ容積計 = Myws.Cells(14, 2).Value
            コンテナ平面積 = Myws.Cells(15, 2).Value
            空出荷コンテナ仮置面積計 = Myws.Cells(16, 2).Value

            脱ボール充填率 = Myws.Cells(18, 2).Value
            段ボール数計 = Myws.Cells(19, 2).Value
            ' In column B, rows 8 to 16 and rows 18 and 19 hold single values; row 17 is not read.
            Myws.Dispose()
        End Using
    End Sub
    ''' <summary>
    ''' Rebuilds the item lists of the three 輸送機器 combo boxes. The seven-item list with ドーリー台車 is
    ''' used only when 梱包方法Tb reads 出荷データの区分; otherwise the six-item list is used. Each box is given
    ''' back its previous text, except that ドーリー台車 becomes カゴ台車850*650.
    ''' </summary>
    Private Sub 全て段ボール梱包()
        Dim da As String() = {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "ドーリー台車", "両袖台車1260*425", "両袖台車900*600"}
        Dim de As String() = {"直積み輸送", "パレット1100*1100", "カゴ台車850*650", "カゴ台車1100*800", "両袖台車1260*425", "両袖台車900*600"}

        Dim tempC As ComboBox = 出荷方法1輸送機器Cb
        Dim myText As String = tempC.Text

        tempC.DropDownStyle = ComboBoxStyle.DropDownList
        tempC.Items.Clear()
        tempC.FlatStyle = FlatStyle.Flat
        If 梱包方法Tb.Text = "出荷データの区分" Then
            tempC.Items.AddRange(da)
        Else
            tempC.Items.AddRange(de)
        End If
        If myText = "ドーリー台車" Then
            tempC.Text = "カゴ台車850*650"
        Else
            tempC.Text = myText
        End If
        tempC = Nothing

        With 出荷方法2輸送機器Cb

            myText = .Text
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .FlatStyle = FlatStyle.Flat
            If 梱包方法Tb.Text = "出荷データの区分" Then
                .Items.AddRange(da)
            Else
                .Items.AddRange(de)
            End If
            If myText = "ドーリー台車" Then
                .Text = "カゴ台車850*650"
            Else
                .Text = myText
            End If

        End With

        With 出荷方法3輸送機器Cb

            myText = .Text
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .FlatStyle = FlatStyle.Flat
            If 梱包方法Tb.Text = "出荷データの区分" Then
                .Items.AddRange(da)
            Else
                .Items.AddRange(de)
            End If
            If myText = "ドーリー台車" Then
                .Text = "カゴ台車850*650"
            Else
                .Text = myText
            End If

        End With

    End Sub
    ''' <summary>
    ''' Rebuilds a 10 x 4 grid with labels in row 0 and one 出荷方法 in each of rows 1 to 3. Each
    ''' method's equipment choice picks one of three ways to fill equipment count (column 3),
    ''' capacity (column 4), areas (columns 6 and 7) and docking time (column 9). Every docking time
    ''' gets 10 minutes added.
    ''' </summary>
    Private Sub 出荷段ボール計算()

        '段ボールの計算
        With 出荷段ボール計算Dgv
            .Columns.Clear()
            .RowHeadersVisible = False 'データーグリット表示行の先頭列を表示しない
            .ColumnHeadersVisible = False                       '見出し無し
            .AllowUserToAddRows = False
            Dim styleC As New DataGridViewCellStyle
            Dim styleR As New DataGridViewCellStyle
            Dim styleM As New DataGridViewCellStyle
            styleC.Alignment = DataGridViewContentAlignment.MiddleCenter
            styleR.Alignment = DataGridViewContentAlignment.MiddleRight
            styleR.Format = "N1"
            styleM.Alignment = DataGridViewContentAlignment.MiddleRight
            styleM.Format = "N3"

            For j = 0 To 9
                .Columns.Add("test1", "")
                .Columns(j).DefaultCellStyle = styleM
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            For i = 0 To 3
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next
            Dim d1 As String = "" '出荷1,2,3
            Dim d2 As String = "" '車種名
            Dim d3 As Double = 0 '積載率
            Dim f1 As String = "" '輸送機器
            Dim f2 As Double = 0 '輸送機器積載率
            Dim K4 As Double
            Dim k5 As Double
            Dim K6 As Double
            Dim K7 As Double
            Dim K8 As Double
            Dim K9 As Double


            .Item(0, 0).Value = "出荷方法"
            .Item(1, 0).Value = "車種"
            .Item(2, 0).Value = "輸送機名"
            .Item(3, 0).Value = "車載輸送機数"
            .Item(4, 0).Value = "積計算容/車"
            .Item(5, 0).Value = "計算出荷コンテナ数/車"
            .Item(6, 0).Value = "出荷仮置き面積/車"
            .Item(7, 0).Value = "空輸送機器面積/ 車"
            .Item(8, 0).Value = "空コンテナ面積/車"
            .Item(9, 0).Value = "着床時間/車"

            Dim f14 As Double = 0 '輸送機器数
            Dim f15 As Double = 0 '輸送機器積載数/台
            Dim K3 As Double    '輸送機器積載容量
            Dim k11 As Double
            Dim k12 As Double
            Dim k13 As Double

            For j As Integer = 1 To 3
                If j = 1 Then
                    d1 = "出荷方法1"
                    d2 = 出荷方法1トラック車種Cb.Text
                    ' The rate text was already checked with IsNumeric in 出荷スペースとバース数計算. It is
                    ' converted here as it is divided, so "80" gives 0.8.
                    d3 = (出荷方法1トラック積載率Tb.Text) / 100
                    f1 = 出荷方法1輸送機器Cb.Text
                    ' ドーリー台車 is calculated as カゴ台車850*650, matching what 全て段ボール梱包 substitutes in
                    ' the combo boxes.
                    If f1 = "ドーリー台車" Then
                        f1 = "カゴ台車850*650"
                    End If
                    f2 = (出荷方法1輸送機器積載率Tb.Text) / 100
                End If
                If j = 2 Then
                    d1 = "出荷方法2"
                    d2 = 出荷方法2トラック車種Cb.Text
                    d3 = (出荷方法2トラック積載率Tb.Text) / 100
                    f1 = 出荷方法2輸送機器Cb.Text
                    If f1 = "ドーリー台車" Then
                        f1 = "カゴ台車850*650"
                    End If
                    f2 = (出荷方法2輸送機器積載率Tb.Text) / 100
                End If
                If j = 3 Then
                    d1 = "出荷方法3"
                    d2 = 出荷方法3トラック車種Cb.Text
                    d3 = (出荷方法3トラック積載率Tb.Text) / 100
                    f1 = 出荷方法3輸送機器Cb.Text
                    If f1 = "ドーリー台車" Then
                        f1 = "カゴ台車850*650"
                    End If
                    f2 = (出荷方法3輸送機器積載率Tb.Text) / 100
                End If
                '-----------
                .Item(0, j).Value = d1
                .Item(1, j).Value = d2
                .Item(2, j).Value = f1

                ' Direct loading uses the truck spec alone: column 8 scaled by the truck rate,
                ' column 9 as the area, and column 10 plus 10 as the time. Columns 3 and 7 stay
                ' empty for this case.
                If f1 = "直積み輸送" Then
                    K4 = トラック仕様(d2, 8) * d3
                    K6 = トラック仕様(d2, 9)
                    K9 = トラック仕様(d2, 10) + 10

                    .Item(4, j).Value = K4
                    .Item(6, j).Value = K6
                    .Item(9, j).Value = K9
                End If
                If f1 = "パレット1100*1100" Then
                    k11 = 段ボールPL化トラック積載容量(d2, "PL数/車")
                    .Item(3, j).Value = k11
                    ' For pallets, the capacity is scaled by the equipment rate f2, and the truck
                    ' rate d3 is not applied.
                    K4 = 段ボールPL化トラック積載容量(d2, "計算積付容積/車") * f2
                    K6 = 段ボールPL化トラック積載容量(d2, "実PL面積/車")
                    K7 = 段ボールPL化トラック積載容量(d2, "空PL面積/車")
                    K9 = 段ボールPL化トラック積載容量(d2, "積付時間/車") + 10

                    .Item(4, j).Value = K4
                    .Item(6, j).Value = K6
                    .Item(7, j).Value = K7
                    .Item(9, j).Value = K9

                End If

                ' The empty Then makes this the branch for every other equipment choice. Example:
                ' 12 carts of 1.2 m3 inner volume at 80% give 12 x 1.2 x 0.8 = 11.52 m3 per truck,
                ' and both areas are 12 times the cart's footprint or folded area.
                If f1 = "直積み輸送" Or f1 = "パレット1100*1100" Then
                Else
                    If f1 = "ドーリー台車" Then
                        f1 = "カゴ台車850*650"
                    End If
                    k12 = トラック別搬送機器積載数(d2, f1)
                    k11 = 輸送機器仕様(f1, "内寸容積")
                    K3 = k12 * k11 * f2
                    K6 = k12 * 輸送機器仕様(f1, "平面積")
                    K7 = k12 * 輸送機器仕様(f1, "折りたたみm2")
                    k13 = トラック別搬送機器積載時間(d2, f1)

                    .Item(3, j).Value = k12
                    .Item(4, j).Value = K3
                    .Item(6, j).Value = K6
                    .Item(7, j).Value = K7
                    .Item(9, j).Value = k13 + 10

                End If
            Next j

            ' Columns are sized after all values are written, so each width follows the longest
            ' label or value in that column.
            .AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells

        End With
    End Sub

End Class
