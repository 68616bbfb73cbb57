Option Explicit On

Imports RalveDex.T3_UtilitySoft
Imports RalveDex.InputFormCls
Imports RalveDex.T3_UtilitySoft.BaseClass

Partial Public Class T3_4出荷スペースFrom
    Inherits System.Windows.Forms.Form

    'T3_4出荷スペースFrom
#Region "T6_5 出荷スペース設定"
    ''' <summary>
    ''' Builds a 10-column by 4-row grid of per-vehicle figures, headings in row 0 and the three
    ''' shipping methods in rows 1 to 3, from lookups into the spec grids that トラック及び輸送機器仕様_Excel読込
    ''' fills. 出荷スペースとバース数集計 reads columns 5 to 9 of rows 1 to 3, so this must run first and keep
    ''' that layout.
    ''' </summary>
    Private Sub 出荷コンテナ計算()

        With Me.出荷コンテナ計算Dgv
            ' Clearing the columns also drops the old rows, so each run rebuilds the grid instead
            ' of appending.
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            '     列のスタイルを設定する
            Dim style_1 As New DataGridViewCellStyle
            Dim style_2 As New DataGridViewCellStyle
            Dim style_3 As New DataGridViewCellStyle
            style_1.Alignment = DataGridViewContentAlignment.MiddleCenter
            style_2.Alignment = DataGridViewContentAlignment.MiddleRight
            style_2.Format = "N1"
            style_3.Alignment = DataGridViewContentAlignment.MiddleRight
            style_3.Format = "N3"
            For j = 0 To 9
                .Columns.Add("test1", "")
                .Columns(j).DefaultCellStyle = style_3
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For i = 0 To 3
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next

            Dim 搬送機器1 As String = ""
            Dim トラック1 As String = ""
            Dim トラック積載率1 As Double = 0
            Dim 搬送機器2 As String = ""
            Dim 機器積載率2 As Double = 0
            Dim 一車積載可能機器数 As Double = 0
            Dim 一車積載計算コンテナ数 As Double = 0
            Dim 一車仮置き面積 As Double = 0
            Dim 一車仮置き空面積 As Double = 0
            Dim 一車仮置き容面積 As Double = 0
            Dim コンテナ実面積 As Double = 0
            Dim 出荷コンテナ台車時間 As Double = 0
            Dim 一車積載可能コンテナ数 As Double = 0
            Dim 一車機器仮置き面積 As Double = 0
            Dim コンテナ型式 As String = T3_UtilitySoft.コンテナ型式
            ' A twentieth of T3_UtilitySoft.コンテナ平面積, e.g. 0.4 gives 0.02; column 8 multiplies each
            ' container count by it.
            Dim 容器一合理 As Double = T3_UtilitySoft.コンテナ平面積 / 20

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

            ' Each pass reads one method's controls. The rate texts are percentages converted
            ' implicitly, so 80 gives 0.8, and text that is not a number throws
            ' InvalidCastException.
            For i As Integer = 1 To 3
                If i = 1 Then
                    搬送機器1 = "出荷方法1"
                    トラック1 = 出荷方法1トラック車種Cb.Text
                    トラック積載率1 = 出荷方法1トラック積載率Tb.Text / 100
                    搬送機器2 = 出荷方法1輸送機器Cb.Text
                    ' Appending the container type, e.g. "40型" giving "ドーリー台車40型", yields the
                    ' equipment names that the truck-by-equipment lookups map to columns 3 to 6.
                    If 搬送機器2 = "ドーリー台車" Then 搬送機器2 = "ドーリー台車" & コンテナ型式
                    機器積載率2 = 出荷方法1輸送機器積載率Tb.Text / 100
                End If
                If i = 2 Then
                    搬送機器1 = "出荷方法2"
                    トラック1 = 出荷方法2トラック車種Cb.Text
                    トラック積載率1 = 出荷方法2トラック積載率Tb.Text / 100
                    搬送機器2 = 出荷方法2輸送機器Cb.Text
                    If 搬送機器2 = "ドーリー台車" Then 搬送機器2 = "ドーリー台車" & コンテナ型式
                    機器積載率2 = 出荷方法2輸送機器積載率Tb.Text / 100
                End If
                If i = 3 Then
                    搬送機器1 = "出荷方法3"
                    トラック1 = 出荷方法3トラック車種Cb.Text
                    トラック積載率1 = 出荷方法3トラック積載率Tb.Text / 100
                    搬送機器2 = 出荷方法3輸送機器Cb.Text
                    If 搬送機器2 = "ドーリー台車" Then 搬送機器2 = "ドーリー台車" & コンテナ型式
                    機器積載率2 = 出荷方法3輸送機器積載率Tb.Text / 100
                End If

                .Item(0, i).Value = 搬送機器1
                .Item(1, i).Value = トラック1
                .Item(2, i).Value = 搬送機器2
                ' Direct loading scales by the truck load rate, sets no equipment count, and has
                ' no empty-equipment area. Its dock time adds 10 minutes to the table time.
                If 搬送機器2 = "直積み輸送" Then
                    .Item(5, i).Value = 出荷コンテナ直積数(トラック1, コンテナ型式) * トラック積載率1
                    .Item(6, i).Value = 出荷コンテナ仮置面積(トラック1)
                    .Item(7, i).Value = 0
                    .Item(8, i).Value = .Item(5, i).Value * 容器一合理
                    .Item(9, i).Value = 出荷コンテナ直積時間(トラック1, コンテナ型式) + 10
                End If
                ' Pallets scale by the equipment load rate. The staging area is the pallet count
                ' times 1.1 × 1.1 = 1.21 m2, so 10 pallets give 12.1 m2.
                If 搬送機器2 = "パレット1100*1100" Then
                    .Item(3, i).Value = 車載PL数(トラック1)
                    .Item(5, i).Value = PL出荷コンテナ積載数(トラック1) * 機器積載率2
                    .Item(6, i).Value = .Item(3, i).Value * (1.1 * 1.1)
                    .Item(7, i).Value = 空PL面積(トラック1)
                    .Item(8, i).Value = .Item(5, i).Value * 容器一合理
                    .Item(9, i).Value = PL積載時間(トラック1) + 10
                End If
                ' Every other equipment name, dollies and carts included, takes the general path
                ' through the equipment lookups.
                If 搬送機器2 = "直積み輸送" Or 搬送機器2 = "パレット1100*1100" Then
                Else

                    一車積載可能機器数 = トラック別搬送機器積載数(トラック1, 搬送機器2)
                    一車積載可能コンテナ数 = 輸送機別出荷コンテナ積載数(搬送機器2, コンテナ型式)
                    一車積載計算コンテナ数 = 一車積載可能機器数 * 一車積載可能コンテナ数 * 機器積載率2
                    一車仮置き面積 = 一車積載可能機器数 * 輸送機器仕様(搬送機器2, "平面積")
                    一車仮置き空面積 = 一車積載可能機器数 * 輸送機器仕様(搬送機器2, "折りたたみm2")
                    一車仮置き容面積 = 一車積載計算コンテナ数 * 容器一合理
                    出荷コンテナ台車時間 = トラック別搬送機器積載時間(トラック1, 搬送機器2) + 10

                    ' For example, 10 carts per truck × 4 containers per cart × a 0.9 rate gives
                    ' 36 containers. The per-cart count comes back as an Integer rounded by CInt.
                    .Item(3, i).Value = 一車積載可能機器数
                    .Item(5, i).Value = 一車積載計算コンテナ数
                    .Item(6, i).Value = 一車仮置き面積
                    .Item(7, i).Value = 一車仮置き空面積
                    .Item(8, i).Value = 一車仮置き容面積
                    .Item(9, i).Value = 出荷コンテナ台車時間
                End If
            Next

            ' Sizing runs after every cell is filled, so the widths fit the final text.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With
    End Sub
#End Region

End Class
