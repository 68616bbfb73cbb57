Option Explicit On
Imports System.Data.OleDb
Imports Ts = RalveDex.T3_UtilitySoft
Partial Public Class 配送センター規模計算_改5From : Inherits System.Windows.Forms.Form

    Private Sub 入荷バースと入荷スペース計算()

        ' Fills a grid that must already exist with at least 24 columns and 8 rows, because
        ' nothing here adds columns or rows. Rows 0 to 6 of columns 0 to 2 hold the overall
        ' inputs. Columns 4 to 23 hold one row for each receiving method and load type.
        With 入荷スペース計算結果Dgv

            .Item(0, 0).Value = "全体物量m3"
            ' The three volumes come from row 5 of 入荷量計算Dgv: column 4 is the whole, column 1 the
            ' pallet part and column 2 the case part.
            .Item(0, 1).Value = 入荷量計算Dgv.Item(4, 5).Value

            .Item(1, 0).Value = "PL単位物量m3"
            .Item(1, 1).Value = 入荷量計算Dgv.Item(1, 5).Value

            .Item(2, 0).Value = "ケース単位物量m3"
            .Item(2, 1).Value = 入荷量計算Dgv.Item(2, 5).Value

            .Item(0, 2).Value = "入荷作業時間"
            ' Both values are stored as text. The percentage in cell (1, 3) is converted only when
            ' the next calculation does arithmetic with it.
            .Item(0, 3).Value = 入荷作業時間Tb.Text

            .Item(1, 2).Value = "ピーク時物量比%"
            .Item(1, 3).Value = 入荷ピーク時物量比Tb.Text

            .Item(2, 2).Value = "ピーク時物量m3"
            ' Peak volume is total volume times the peak percentage: 200 m3 at 30 gives 60 m3.
            .Item(2, 3).Value = .Item(0, 1).Value * (.Item(1, 3).Value / 100)

            .Item(0, 4).Value = "ケース平均寸法"
            ' Each dimension goes through CDbl, so text that is not a number throws. 400, 300 and
            ' 250 give "400w 300d 250h".
            .Item(1, 4).Value = CDbl(ケース幅TBox.Text) & "w " & CDbl(ケース奥行TBox.Text) & "d " & CDbl(ケース高TBox.Text) & "h"

            .Item(1, 6).Value = "入荷バース計"
            .Item(2, 6).Value = "入荷スペース面積計"

            .Item(4, 0).Value = "入荷方法"
            .Item(5, 0).Value = "入荷区分"

            ' Rows 1 to 6 pair each method with a load type. Method 1 uses rows 1 and 2, method 2
            ' rows 3 and 4, and method 3 rows 5 and 6, with pallet loading on the odd row.
            .Item(4, 1).Value = "入荷方法1"
            .Item(5, 1).Value = "パレット積載"

            .Item(4, 2).Value = "入荷方法1"
            .Item(5, 2).Value = "ケース直積み"

            .Item(4, 3).Value = "入荷方法2"
            .Item(5, 3).Value = "パレット積載"

            .Item(4, 4).Value = "入荷方法2"
            .Item(5, 4).Value = "ケース直積み"

            .Item(4, 5).Value = "入荷方法3"
            .Item(5, 5).Value = "パレット積載"

            .Item(4, 6).Value = "入荷方法3"
            .Item(5, 6).Value = "ケース直積み"

            .Item(4, 7).Value = "縦計"

            ' Row 0 of columns 6 to 23 labels the per-method result fields that the loop below
            ' fills by column index.
            .Item(6, 0).Value = "物量比%"
            .Item(7, 0).Value = "物量m3"
            .Item(8, 0).Value = ""
            .Item(9, 0).Value = "トラック車種"
            .Item(10, 0).Value = "トラック内容積"
            .Item(11, 0).Value = "トラック積載率%"
            .Item(12, 0).Value = "積載容積"
            .Item(13, 0).Value = ""
            .Item(14, 0).Value = "着床時間(分)"
            .Item(15, 0).Value = "日当り台数"
            .Item(16, 0).Value = "ピーク時台数"
            .Item(17, 0).Value = " バース数"
            .Item(18, 0).Value = ""
            .Item(19, 0).Value = "待機面積"
            .Item(20, 0).Value = "空PL仮置面積"
            .Item(21, 0).Value = "計算面積計"
            .Item(22, 0).Value = "面積倍率"
            .Item(23, 0).Value = "入荷スペース"

            ' No is the result row chosen for the current method. 型式仕様 is the truck type name
            ' looked up in 入荷トラック仕様Dgv.
            Dim No As Integer
            Dim 型式仕様 As String = ""

            ' The loop counter is a member of Ts rather than a local, as are Ts.i and Ts.j below.
            For Ts.n = 1 To 3

                If Ts.n = 1 Then
                    ' Any text other than exactly "パレット積載" selects the case row. Only one of a
                    ' method's two rows is written on each run, and the other keeps whatever it
                    ' held before.
                    If 入荷方式1Cb.Text = "パレット積載" Then
                        No = 1
                    Else
                        No = 2
                    End If

                    型式仕様 = 入荷方法1トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法1全体比Tb.Text
                    ' A method's volume is the total times its share: 200 m3 at 40 gives 80 m3.
                    ' The share text from the line above is converted here.
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)

                    .Item(11, No).Value = 入荷方法1トラック積載率Tb.Text
                End If

                If Ts.n = 2 Then
                    If 入荷方式2Cb.Text = "パレット積載" Then
                        No = 3
                    Else
                        No = 4
                    End If

                    型式仕様 = 入荷方法2トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法2全体比Tb.Text
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)
                    .Item(11, No).Value = 入荷方法2トラック積載率Tb.Text
                End If

                If Ts.n = 3 Then
                    If 入荷方式3Cb.Text = "パレット積載" Then
                        No = 5
                    Else
                        No = 6
                    End If

                    型式仕様 = 入荷方法3トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法3全体比Tb.Text
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)
                    .Item(11, No).Value = 入荷方法3トラック積載率Tb.Text
                End If

                ' Scans rows 1 to 11 of the truck table for a name in column 1. Each match
                ' overwrites row No, so the last match wins. With no match, columns 9 to 23 of
                ' that row are left unchanged.
                For Ts.i = 1 To 11

                    If 入荷トラック仕様Dgv.Item(1, Ts.i).Value = 型式仕様 Then

                        ' The number in column 0 is passed to 積載容積1 and 着床時間1, which use it as a
                        ' row index into the same grid. That column must therefore equal the row's
                        ' own position for the helpers to read the matching truck.
                        Dim 型式番号 As Integer = 入荷トラック仕様Dgv.Item(0, Ts.i).Value


                        .Item(9, No).Value = 入荷トラック仕様Dgv.Item(1, Ts.i).Value
                        .Item(10, No).Value = 入荷トラック仕様Dgv.Item(9, Ts.i).Value

                        ' Column 5 of row No was set from the fixed labels above, so the odd rows
                        ' take the pallet branch.
                        If .Item(5, No).Value = "パレット積載" Then

                            .Item(12, No).Value = 積載容積1(型式番号, "パレット積載", .Item(11, No).Value)
                            .Item(14, No).Value = 着床時間1(型式番号, "パレット積載", .Item(11, No).Value)

                        Else
                            .Item(12, No).Value = 積載容積1(型式番号, "ケース直積み", .Item(11, No).Value)
                            .Item(14, No).Value = 着床時間1(型式番号, "ケース直積み", .Item(11, No).Value)
                        End If

                        ' Trucks per day is the method volume over the loaded volume per truck: 80
                        ' / 20 = 4. The result is not rounded, and the loaded volume must be
                        ' non-zero.
                        .Item(15, No).Value = .Item(7, No).Value / .Item(12, No).Value
                        ' Peak trucks is trucks per day times the peak percentage: 4 at 30 gives
                        ' 1.2.
                        .Item(16, No).Value = .Item(15, No).Value * (CDbl(入荷ピーク時物量比Tb.Text) / 100)

                        ' Berths equal peak trucks times docking minutes divided by 60: 1.2 trucks
                        ' at 50 minutes gives 1.0. The value is not rounded up.
                        .Item(17, No).Value = (.Item(16, No).Value * .Item(14, No).Value) / 60

                        .Item(19, No).Value = 入荷トラック仕様Dgv.Item(10, Ts.i).Value * 2

                        If .Item(5, No).Value = "パレット積載" Then
                            ' Column 12 of the truck row times peak trucks is divided by 10, then
                            ' adding 0.999 before Int rounds it up. 16 × 2 / 10 = 3.2 gives 4,
                            ' while an exact 3.0 stays 3.
                            .Item(20, No).Value = Int(((入荷トラック仕様Dgv.Item(12, Ts.i).Value * .Item(16, No).Value) / 10) + 0.999)
                        Else
                            .Item(20, No).Value = 0
                        End If


                        .Item(21, No).Value = .Item(19, No).Value + .Item(20, No).Value

                        .Item(22, No).Value = 入荷面積倍率Tb.Text
                        ' Row 22 is a percentage: 120 turns a calculated area of 25 into 30.
                        .Item(23, No).Value = .Item(21, No).Value * (.Item(22, No).Value / 100)

                    End If

                Next
            Next

        End With

    End Sub

    ''' <summary>
    ''' Reads the truck row's columns 6, 7 and 8 in millimetres and divides them by 1000 to get
    ''' metres. Pallet loading takes 0.3 m off the height for the pallet itself. For example, 2400,
    ''' 9600 and 2300 give 2.4 × 9.6 × 2.0 = 46.08, or 36.864 at 80 percent. The Integer parameter
    ''' rounds a fractional load rate to a whole number.
    ''' </summary>
    Private Function 積載容積1(ByVal 型名番号 As Integer, ByVal 入荷方式 As String, ByVal 積載率 As Integer) As Double

        With 入荷トラック仕様Dgv

            Dim 型名番号a As Integer = 型名番号
            Dim パレット厚m As Double = 0.3

            Dim パレット幅m As Double = .Item(6, 型名番号a).Value / 1000
            Dim パレット長さm As Double = .Item(7, 型名番号a).Value / 1000
            Dim パレット容積面積m3 As Double = .Item(8, 型名番号a).Value / 1000

            Dim 面積m3 As Double = 0
            Dim 容積容量m3 As Double = 0

            If 入荷方式 = "パレット積載" Then
                面積m3 = パレット幅m * パレット長さm * (パレット容積面積m3 - パレット厚m)
                容積容量m3 = 面積m3 * (積載率 / 100)
            Else
                面積m3 = パレット幅m * パレット長さm * パレット容積面積m3
                容積容量m3 = 面積m3 * (積載率 / 100)
            End If

            Return 容積容量m3

        End With

    End Function


    ''' <summary>
    ''' Docking time is column 13 (pallet) or 14 (case) of the truck row scaled by the load rate,
    ''' plus a fixed 10 minutes: 40 at 80 percent gives 42.
    ''' </summary>
    Private Function 着床時間1(ByVal 型名番号 As Integer, ByVal 入荷方式 As String, ByVal 積載率 As Integer) As Double

        With 入荷トラック仕様Dgv
            Dim 型名番号a As Integer = 型名番号

            Dim 作業余裕 As Integer = 0
            Dim 振分高さ台数 As Double = 0

            If 入荷方式 = "パレット積載" Then
                振分高さ台数 = .Item(13, 型名番号a).Value * (積載率 / 100)
            Else
                振分高さ台数 = .Item(14, 型名番号a).Value * (積載率 / 100)
            End If

            Return 振分高さ台数 + 10
        End With
    End Function

    ''' <summary>
    ''' Runs the whole shipping-space sequence from the button.
    ''' </summary>
    Private Sub 出荷スペース計算開始Btn_Click_1(sender As Object, e As EventArgs) Handles 出荷スペース計算開始Btn.Click
        Call 出荷スペース計算()
    End Sub

    ''' <summary>
    ''' Runs the shipping steps in a fixed order. The two grids built in this file are rebuilt just
    ''' before 出荷スペースとバース数計算 runs.
    ''' </summary>
    Private Sub 出荷スペース計算()

        段ボールサイズ表Dgv表示()
        出荷コンテナ仕様Dgv表示()
        全出荷日数と容積最大日()
        出荷梱包計算Dgv作成()
        出荷梱包計算Dgv表示()
        出荷コンテナ数と容積()
        段ボール梱包数と容積()
        出荷梱包計算集計Dgv表示()

        '出荷物量Dgv表示
        出荷物量Dgv表示()

        出荷スペース計算Excel読込()
        出荷段ボール計算()
        出荷コンテナ計算()
        出荷スペースとバース数計算()
    End Sub

    Private Sub 出荷段ボール計算()

        ' Builds a 10-column, 4-row grid. Row 0 holds the labels, and rows 1 to 3 hold one row for
        ' each shipping method.
        With 出荷段ボール計算Dgv

            ' With no columns left the grid also has no rows, so each run adds its rows from
            ' scratch.
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False

            'ユーザーが行を追加することを不可にする
            .AllowUserToAddRows = False

            '列スタイル作成
            Dim AAA As New DataGridViewCellStyle
            Dim BBB As New DataGridViewCellStyle
            Dim CnBBBCC1 As New DataGridViewCellStyle


            AAA.Alignment = DataGridViewContentAlignment.MiddleCenter
            BBB.Alignment = DataGridViewContentAlignment.MiddleRight
            BBB.Format = "N1"
            CnBBBCC1.Alignment = DataGridViewContentAlignment.MiddleRight
            CnBBBCC1.Format = "N3"

            ' Every column gets the three-decimal right-aligned style and cannot be sorted.
            For Ts.j = 0 To 9
                .Columns.Add("test1", "")
                .Columns(Ts.j).DefaultCellStyle = CnBBBCC1
                .Columns(Ts.j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            For Ts.i = 0 To 3
                .Rows.Add()
                .Rows(Ts.i).ReadOnly = True
            Next

            Dim 出荷方法 As String = ""
            Dim トラック車種 As String = ""
            Dim トラック積載率 As Double = 0

            Dim 輸送機器 As String = ""
            Dim 輸送機器積載率 As Double = 0
            Dim 計算積載個数 As Double = 0
            Dim 計算出荷コンテナ数 As Double = 0
            Dim 車載輸送機数 As Double = 0
            Dim PL単位容積 As Double = 0
            Dim 出荷シーン面積 As Double = 0
            Dim 空輸送機器面積 As Double = 0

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

            'ケース内の結合を解除する　2015/02/26
            Dim 一台積載数 As Double = 0.0
            Dim 一個体積 As Double = 0.0
            Dim 一台を積むときの荷物面積 As Double = 0.0
            Dim 一台を積むときのコンテナ面積 As Double = 0.0
            Dim 車着床時間 As Double = 0

            ' Each pass reads the controls of one shipping method into row i.
            For i = 1 To 3

                If i = 1 Then
                    出荷方法 = "出荷方法1"
                    トラック車種 = 出荷方法1トラック車種Cb.Text

                    トラック積載率 = 出荷方法1トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法1輸送機器Cb.Text

                    ' A dolly is treated as the 850*650 cage cart, so the lookups below and column
                    ' 2 use that name.
                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "カゴ台車850*650"
                    End If


                    輸送機器積載率 = 出荷方法1輸送機器積載率Tb.Text / 100

                End If

                If i = 2 Then
                    出荷方法 = "出荷方法2"
                    トラック車種 = 出荷方法2トラック車種Cb.Text

                    トラック積載率 = 出荷方法2トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法2輸送機器Cb.Text

                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "カゴ台車850*650"
                    End If

                    輸送機器積載率 = 出荷方法2輸送機器積載率Tb.Text / 100

                End If

                If i = 3 Then
                    出荷方法 = "出荷方法3"
                    トラック車種 = 出荷方法3トラック車種Cb.Text
                    トラック積載率 = 出荷方法3トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法3輸送機器Cb.Text

                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "カゴ台車850*650"
                    End If

                    輸送機器積載率 = 出荷方法3輸送機器積載率Tb.Text / 100

                End If

                'セルの統合を解除して、一台積み込み数と、その時の容量を表示行を作る
                .Item(0, i).Value = 出荷方法
                .Item(1, i).Value = トラック車種
                .Item(2, i).Value = 輸送機器

                ' A directly loaded truck uses the truck's load rate on spec field 8. Field 9
                ' supplies the staging area and field 10 the loading time, plus 10 minutes.
                ' Columns 3 and 7 stay empty in this case.
                If 輸送機器 = "直積み輸送" Then

                    .Item(4, i).Value = トラック仕様(トラック車種, 8) * トラック積載率

                    .Item(6, i).Value = トラック仕様(トラック車種, 9)

                    .Item(9, i).Value = トラック仕様(トラック車種, 10) + 10
                End If

                'パレット輸送
                If 輸送機器 = "パレット1100*1100" Then
                    ' For pallets, each figure comes from the pallet-per-truck table, and the
                    ' volume is scaled by the equipment load rate, not the truck rate.
                    .Item(3, i).Value = 段ボールPL化トラック積載容量(トラック車種, "PL数/車")
                    .Item(4, i).Value = 段ボールPL化トラック積載容量(トラック車種, "計算積付容積/車") * 輸送機器積載率
                    .Item(6, i).Value = 段ボールPL化トラック積載容量(トラック車種, "実PL面積/車")
                    .Item(7, i).Value = 段ボールPL化トラック積載容量(トラック車種, "空PL面積/車")
                    .Item(9, i).Value = 段ボールPL化トラック積載容量(トラック車種, "積付時間/車") + 10
                End If


                ' The empty Then branch sends every other equipment name, such as a cart, to the
                ' Else.
                If 輸送機器 = "直積み輸送" Or 輸送機器 = "パレット1100*1100" Then

                Else

                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "カゴ台車850*650"
                    End If

                    '-------輸送機１台あたりの積載する数
                    一台積載数 = トラック別搬送機器積載数(トラック車種, 輸送機器)
                    '-------１つのケースあたりの容量
                    一個体積 = 輸送機器仕様(輸送機器, "内寸容積")
                    '-------一台の積載容量
                    計算積載個数 = 一台積載数 * 一個体積 * 輸送機器積載率
                    '-------一台あたりのスペース面積
                    一台を積むときの荷物面積 = 一台積載数 * 輸送機器仕様(輸送機器, "平面積")
                    '-------一台あたりのコンテナの面積
                    一台を積むときのコンテナ面積 = 一台積載数 * 輸送機器仕様(輸送機器, "折りたたみm2")
                    '-------一台あたりの着床時間
                    車着床時間 = トラック別搬送機器積載時間(トラック車種, 輸送機器)
                    ' Loaded volume per truck is units per truck times each unit's inner volume
                    ' times the rate: 16 carts × 1.2 m3 × 0.9 = 17.28.
                    .Item(3, i).Value = 一台積載数
                    .Item(4, i).Value = 計算積載個数
                    .Item(6, i).Value = 一台を積むときの荷物面積
                    .Item(7, i).Value = 一台を積むときのコンテナ面積
                    ' The same 10 minutes added in the other cases is added to the per-truck
                    ' loading time here.
                    .Item(9, i).Value = 車着床時間 + 10

                End If

            Next i

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With

    End Sub

    Private Sub 出荷コンテナ計算()

        ' Same layout as 出荷段ボール計算, but it counts shipping containers per truck in column 5 and
        ' adds the folded container area in column 8.
        With 出荷コンテナ計算Dgv

            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False

            'ユーザーが行を追加することを不可にする
            .AllowUserToAddRows = False

            '列スタイル作成
            Dim AAA As New DataGridViewCellStyle
            Dim BBB As New DataGridViewCellStyle
            Dim CnBBBCC1 As New DataGridViewCellStyle


            AAA.Alignment = DataGridViewContentAlignment.MiddleCenter
            BBB.Alignment = DataGridViewContentAlignment.MiddleRight
            BBB.Format = "N1"
            CnBBBCC1.Alignment = DataGridViewContentAlignment.MiddleRight
            CnBBBCC1.Format = "N3"


            For Ts.j = 0 To 9
                .Columns.Add("test1", "")
                .Columns(Ts.j).DefaultCellStyle = CnBBBCC1
                .Columns(Ts.j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            For Ts.i = 0 To 3
                .Rows.Add()
                .Rows(Ts.i).ReadOnly = True
            Next


            Dim 出荷方法 As String = ""
            Dim トラック車種 As String = ""
            Dim トラック積載率 As Double = 0

            Dim 輸送機器 As String = ""
            Dim 輸送機器積載率 As Double = 0
            Dim 計算積載個数 As Double = 0
            Dim 計算出荷コンテナ数 As Double = 0
            Dim 車載輸送機数 As Double = 0
            Dim PL単位容積 As Double = 0
            Dim 空輸送機器面積 As Double = 0
            Dim コンテナ容積表面積 As Double = 0
            Dim 車着床時間 As Double = 0


            ' The container size picks the dolly variant and the per-cart container count. The
            ' label text becomes a Double on assignment, so text that is not a number throws.
            Dim 出荷コンテナサイズ As String = バラ出荷_コンテナ選択Cb.Text
            Dim コンテナ形状 As Double = 出荷コンテナ折りたたみm2L.Text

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


            'ケース内の結合を解除する　2015/02/26
            Dim 一台積載数 As Double = 0.0
            Dim 一個体積 As Double = 0.0
            Dim 一台を積むときの荷物面積 As Double = 0.0
            Dim 一台を積むときのコンテナ面積 As Double = 0.0

            For i = 1 To 3

                If i = 1 Then
                    出荷方法 = "出荷方法1"
                    トラック車種 = 出荷方法1トラック車種Cb.Text

                    トラック積載率 = 出荷方法1トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法1輸送機器Cb.Text

                    ' The container size is appended to a dolly name, so lookups use the dolly for
                    ' that size. 出荷段ボール計算 instead maps a dolly to the cage cart.
                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "ドーリー台車" & 出荷コンテナサイズ
                    End If

                    輸送機器積載率 = 出荷方法1輸送機器積載率Tb.Text / 100

                End If

                If i = 2 Then
                    出荷方法 = "出荷方法2"
                    トラック車種 = 出荷方法2トラック車種Cb.Text

                    トラック積載率 = 出荷方法2トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法2輸送機器Cb.Text

                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "ドーリー台車" & 出荷コンテナサイズ
                    End If

                    輸送機器積載率 = 出荷方法2輸送機器積載率Tb.Text / 100

                End If

                If i = 3 Then
                    出荷方法 = "出荷方法3"
                    トラック車種 = 出荷方法3トラック車種Cb.Text
                    トラック積載率 = 出荷方法3トラック積載率Tb.Text / 100
                    輸送機器 = 出荷方法3輸送機器Cb.Text

                    If 輸送機器 = "ドーリー台車" Then
                        輸送機器 = "ドーリー台車" & 出荷コンテナサイズ
                    End If
                    輸送機器積載率 = 出荷方法3輸送機器積載率Tb.Text / 100

                End If

                'セルの統合を解除して、一台積み込み数と、その時の容量を表示行を作る
                .Item(0, i).Value = 出荷方法
                .Item(1, i).Value = トラック車種
                .Item(2, i).Value = 輸送機器

                If 輸送機器 = "直積み輸送" Then

                    ' Direct loading uses the truck rate. 100 containers at 0.9 give 90, and 90 ×
                    ' 0.05 m2 folded area gives 4.5 m2 in column 8.
                    .Item(5, i).Value = 出荷コンテナ直積数(トラック車種) * トラック積載率
                    .Item(6, i).Value = 出荷コンテナ仮置面積(トラック車種)
                    .Item(8, i).Value = .Item(5, i).Value * コンテナ形状
                    .Item(9, i).Value = 出荷コンテナ直積時間(トラック車種) + 10
                End If

                'パレット輸送
                If 輸送機器 = "パレット1100*1100" Then
                    .Item(3, i).Value = 車載PL数(トラック車種)
                    .Item(5, i).Value = PL出荷コンテナ積載数(トラック車種) * 輸送機器積載率
                    ' Each 1100*1100 pallet occupies 1.21 m2, so 10 pallets need 12.1 m2.
                    .Item(6, i).Value = .Item(3, i).Value * (1.1 * 1.1)
                    .Item(7, i).Value = 空PL面積(トラック車種)
                    .Item(8, i).Value = .Item(5, i).Value * コンテナ形状
                    .Item(9, i).Value = PL積載時間(トラック車種) + 10

                End If


                If 輸送機器 = "直積み輸送" Or 輸送機器 = "パレット1100*1100" Then

                Else

                    '-------輸送機１台あたりの積載する数
                    一台積載数 = トラック別搬送機器積載数(トラック車種, 輸送機器)
                    '-------輸送機１台あたりの出荷コンテナ数
                    一個体積 = 輸送機別出荷コンテナ積載数(輸送機器, 出荷コンテナサイズ)
                    '-------一台の積載容量
                    計算積載個数 = 一台積載数 * 一個体積 * 輸送機器積載率
                    '-------一台あたりのスペース面積
                    一台を積むときの荷物面積 = 一台積載数 * 輸送機器仕様(輸送機器, "平面積")
                    '-------一台あたりのコンテナの面積
                    一台を積むときのコンテナ面積 = 一台積載数 * 輸送機器仕様(輸送機器, "折りたたみm2")
                    コンテナ容積表面積 = 計算積載個数 * コンテナ形状
                    '-------一台あたりの着床時間
                    車着床時間 = トラック別搬送機器積載時間(トラック車種, 輸送機器) + 10

                    ' 一個体積 here holds containers per cart, so column 5 is a container count: 16
                    ' carts × 20 containers × 0.9 = 288.
                    .Item(3, i).Value = 一台積載数
                    .Item(5, i).Value = 計算積載個数

                    .Item(6, i).Value = 一台を積むときの荷物面積
                    .Item(7, i).Value = 一台を積むときのコンテナ面積
                    .Item(8, i).Value = コンテナ容積表面積
                    ' The 10 minutes were already added when 車着床時間 was computed, so the value is
                    ' stored as it stands.
                    .Item(9, i).Value = 車着床時間


                End If


            Next i

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With

    End Sub

End Class
