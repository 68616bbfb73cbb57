Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports System.Drawing
Imports OfficeOpenXml.Style
Imports OfficeOpenXml
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Drawing.Printing

Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    Sub 抽出EIQマトリクス表集計表示(ByVal MyTable As String, ByVal MyDgv As DataGridView)
        ' The column and row counts of 作業Dgv are taken right after this call, so the matrix
        ' reflects whatever that grid holds at this point.
        My_DATA読込()

        Dim I, J, K, L, W要素数 As Integer
        Dim W情報 As Double

        J = 作業Dgv.ColumnCount
        L = 作業Dgv.RowCount
        Dim W_E As Integer
        Dim W_I As Integer
        Dim My分類 As String
        ' The radio button picks the label prefix. Every header and E label compared below is
        ' built from it, so case data and piece data use different names.
        If 条件抽出_ケース出荷Rb.Checked = True Then
            My分類 = ケース単位出荷対象
        Else
            My分類 = バラ単位出荷対象
        End If

        ' The exit comes before MyDgv is cleared, so with no source rows the grid keeps its
        ' previous contents.
        If L = 0 Then
            MsgBox("対象データは有りません")
            Exit Sub
        End If

        With MyDgv
            ' Clearing both columns and rows first means each call rebuilds the layout from
            ' nothing, so old values and totals never carry over.
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("", "出荷日")

            ' These header texts are the same names the placement loop compares against the source
            ' headers.
            .Columns.Add("", My分類 + "Eランク")
            .Columns.Add("", My分類 + "I_A1")
            .Columns.Add("", My分類 + "I_A2")
            .Columns.Add("", My分類 + "I_B")
            .Columns.Add("", My分類 + "I_C")
            .Columns.Add("", My分類 + "I_D")

            .Columns.Add("", "横計")

            ' Six rows are added, five for the E ranks plus the total row, and every row gets the
            ' same 分析日 in column 0.
            For K = 0 To 5

                .Rows.Add()
                .Item(0, K).Value = 分析日
            Next

            ' This row order fixes the row index that the placement loop uses: E_A1 is row 0 and
            ' E_D is row 4.
            .Item(1, 0).Value = My分類 + "E_A1"
            .Item(1, 1).Value = My分類 + "E_A2"
            .Item(1, 2).Value = My分類 + "E_B"
            .Item(1, 3).Value = My分類 + "E_C"
            .Item(1, 4).Value = My分類 + "E_D"
            .Item(1, 5).Value = "縦計"

            Dim WStr As String = ""
            Dim W_SKU As Double = 0
            'For Lの数だけループする
            For K = 0 To L - 2
                'For Iの数だけループする（列）
                For I = 2 To J - 1
                    'データーがnullの場合、次へ
                    If 作業Dgv(I, K).Value Is System.DBNull.Value Then
                        ' Continue For skips only this column, and the next column of the same
                        ' source row is still checked.
                        Continue For
                    End If


                    ' Only positive values are placed. Every other cell stays Nothing, which VB
                    ' adds as 0 in the totals below.
                    If 作業Dgv(I, K).Value > 0 Then
                        ' The source column header selects the matrix column: I_A1 maps to 2, and
                        ' so on up to I_D at 6, matching the headers added above.
                        If 作業Dgv.Columns(I).HeaderText = My分類 + "I_A1" Then
                            W_I = 2
                        End If
                        If 作業Dgv.Columns(I).HeaderText = My分類 + "I_A2" Then
                            W_I = 3
                        End If
                        If 作業Dgv.Columns(I).HeaderText = My分類 + "I_B" Then
                            W_I = 4
                        End If
                        If 作業Dgv.Columns(I).HeaderText = My分類 + "I_C" Then
                            W_I = 5
                        End If
                        If 作業Dgv.Columns(I).HeaderText = My分類 + "I_D" Then
                            W_I = 6
                        End If

                        ' The row's label in source column 1 selects the matrix row, from 0 for
                        ' E_A1 through 4 for E_D.
                        If 作業Dgv(1, K).Value = My分類 + "E_A1" Then
                            W_E = 0
                        End If
                        If 作業Dgv(1, K).Value = My分類 + "E_A2" Then
                            W_E = 1
                        End If
                        If 作業Dgv(1, K).Value = My分類 + "E_B" Then
                            W_E = 2
                        End If
                        If 作業Dgv(1, K).Value = My分類 + "E_C" Then
                            W_E = 3
                        End If
                        If 作業Dgv(1, K).Value = My分類 + "E_D" Then
                            W_E = 4
                        End If


                        ' A value lands in the cell only when the column header and the row's E
                        ' label match one of the five names built from My分類. Those names must use
                        ' the same prefix as the source table.
                        .Item(W_I, W_E).Value = 作業Dgv(I, K).Value
                    End If
                Next
            Next

            'VBの場合、データーを加算すると、Nullの場合足し込まれない。Sqlの場合データーが無い場合、0を入れている。
            '横計(列)
            For W_I = 2 To 6
                ' W_SKU is reset for each column. The sum covers rows 0 to 5, and row 5 of this
                ' column is still empty at this point, so it adds 0. Example: 3 in row 0 and 1 in
                ' row 1 of column 2 put 4 in row 5.
                W_SKU = 0
                For W_E = 0 To 5

                    W_SKU = W_SKU + .Item(W_I, W_E).Value
                Next
                ' A zero total is not written, so a column with no values keeps an empty total
                ' cell rather than 0.
                If W_SKU > 0 Then
                    .Item(W_I, 5).Value = W_SKU

                End If

            Next

            '縦計(行）
            For W_E = 0 To 5
                ' This pass runs after the column totals, so for row 5 it adds those totals and
                ' column 7 of row 5 becomes the grand total. Example: with 3 and 4 in row 0 and 1
                ' in row 1 (columns 2 and 3), row 0 gets 7, row 1 gets 1 and row 5 gets 8.
                W_SKU = 0
                For W_I = 2 To 6

                    W_SKU = W_SKU + .Item(W_I, W_E).Value
                Next
                If W_SKU > 0 Then
                    .Item(7, W_E).Value = W_SKU

                End If

            Next

        End With
    End Sub
    Private Sub 抽出_EI集計表示()
        ' 作業Dgv is reused for both queries. Each result must be copied to its screen grid before
        ' the next query replaces it.
        If 条件抽出_ケース出荷Rb.Checked = True Then
            ' Both branches fill the same two screen grids. Only the source queries differ: T810
            ' for case shipments and T820 for piece shipments.
            MyDgv = 抽出_従来計算出荷先Dgv
            MySQL = "SELECT T810_ケース条件抽出出荷先集計2.* FROM T810_ケース条件抽出出荷先集計2;"
            MyTable = "抽出_従来計算出荷先"
            作業Dgv読込("", MySQL)
            作業Dgvから画面Dgv表示(MyDgv, 1)
            MyDgv = 抽出_従来計算アイテムDgv
            MySQL = "SELECT T810_ケース条件抽出アイテム集計2.* FROM T810_ケース条件抽出アイテム集計2;"
            MyTable = "抽出_従来計算出荷先"
            作業Dgv読込("", MySQL)
            作業Dgvから画面Dgv表示(MyDgv, 1)
        Else
            MyDgv = 抽出_従来計算出荷先Dgv
            MySQL = "SELECT T820_バラ条件抽出出荷先集計2.* FROM T820_バラ条件抽出出荷先集計2;"
            MyTable = "抽出_従来計算出荷先"
            作業Dgv読込("", MySQL)
            作業Dgvから画面Dgv表示(MyDgv, 1)
            MyDgv = 抽出_従来計算アイテムDgv
            MySQL = "SELECT T820_バラ条件抽出アイテム集計2.* FROM T820_バラ条件抽出アイテム集計2;"
            MyTable = "抽出_従来計算出荷先"
            作業Dgv読込("", MySQL)
            作業Dgvから画面Dgv表示(MyDgv, 1)
        End If

    End Sub

    Private Sub EIQ条件抽出へTp_Click(sender As Object, e As EventArgs) Handles EIQ条件抽出へTp.Click
        ' Changing SelectedTab raises EIQTc's SelectedIndexChanged, which runs any first-visit
        ' setup for the chosen index.
        EIQTc.SelectedTab = Tera計算_EIQ条件抽出Tp
    End Sub

    Private Sub ケース出荷フロー()
        ' Exits until the radio button's control handle exists, so calls made while the form is
        ' still being built do nothing.
        If 条件抽出_ケース出荷Rb.Created = False Then Exit Sub
        Dim I, J As Integer
        With EIQマトリクス_ケースEIQM表Dgv
            .Columns.Clear()
            .Rows.Clear()
            ' The W_ totals are locals, so each call starts them at 0 and nothing accumulates
            ' across runs.
            Dim W_PL自動倉庫 As Double
            Dim W_電動棚1 As Double
            Dim W_PL固定棚1 As Double
            Dim W_仕分機 As Double
            Dim W_ケース自動倉庫1 As Double
            Dim W_ケース自動倉庫仕分 As Double
            Dim W_ケース自動倉庫計 As Double


            ' The layout copies the 8 by 6 matrix built by 抽出EIQマトリクス表集計表示. The column and row
            ' indexes below assume that shape.
            For I = 0 To 7
                ' Columns are added with empty names and headers, and the headers are filled from
                ' the source grid right after.
                .Columns.Add("", "")
            Next
            For J = 0 To 5
                .Rows.Add()
            Next
            For I = 0 To 7
                .Columns(I).HeaderText = 抽出EIQマトリクス表Dgv.Columns(I).HeaderText.ToString
            Next
            For I = 0 To 7
                For J = 0 To 5
                    ' Values are copied as they stand, so empty cells stay Nothing and count as 0
                    ' in the sums below.
                    .Item(I, J).Value = 抽出EIQマトリクス表Dgv.Item(I, J).Value
                Next
            Next

            'ケース用設定
            Dgv整形(EIQマトリクス_ケースEIQM表Dgv)


            ' Only rows 0 to 4 and columns 2 to 6 are summed. This keeps the 縦計 row and the 横計
            ' column from being counted twice. Column 2 maps to PL自動倉庫, columns 3 to 4 to 電動棚1,
            ' and columns 5 to 6 to PL固定棚1.
            For I = 2 To 6
                For J = 0 To 4
                    ' Example: if column 2 holds 5, 0, 2, 0, 1 in rows 0 to 4, PL自動倉庫 gets 8.
                    If I = 2 Then
                        W_PL自動倉庫 = W_PL自動倉庫 + .Item(I, J).Value
                    End If
                    If I = 3 Then
                        W_電動棚1 = W_電動棚1 + .Item(I, J).Value
                    End If
                    If I = 4 Then
                        W_電動棚1 = W_電動棚1 + .Item(I, J).Value
                    End If
                    If I = 5 Then
                        W_PL固定棚1 = W_PL固定棚1 + .Item(I, J).Value
                    End If
                    If I = 6 Then
                        W_PL固定棚1 = W_PL固定棚1 + .Item(I, J).Value
                    End If
                    ' Every one of the 25 cells is added, so this total equals the sum of the
                    ' three device totals before rounding.
                    W_ケース自動倉庫計 = W_ケース自動倉庫計 + .Item(I, J).Value
                Next
            Next


            ' This rounds half up to one decimal: 12.35 becomes Int(124.0)/10 = 12.4, and 12.34
            ' becomes Int(123.9)/10 = 12.3.
            PL自動倉庫Tb.Text = Int(W_PL自動倉庫 * 10 + 0.5) / 10
            電動棚1Tb.Text = Int(W_電動棚1 * 10 + 0.5) / 10
            PL固定棚1Tb.Text = Int(W_PL固定棚1 * 10 + 0.5) / 10
            ケース出荷保管設備計Tb.Text = Int(W_ケース自動倉庫計 * 10 + 0.5) / 10

            ' ケース自動倉庫
            For I = 2 To 6
                For J = 0 To 4
                    ' The test splits the 25 cells into a 3 by 3 block for 仕分機 (columns I_A1 to
                    ' I_B with rows E_A1 to E_B) and the other 16 cells for ケース自動倉庫1.
                    If I <= 4 And J <= 2 Then
                        W_仕分機 = W_仕分機 + .Item(I, J).Value
                    Else
                        W_ケース自動倉庫1 = W_ケース自動倉庫1 + .Item(I, J).Value
                    End If
                    ' This covers the same 25 cells as W_ケース自動倉庫計, so ケース出荷設備量計 equals ケース出荷保管設備計.
                    W_ケース自動倉庫仕分 = W_ケース自動倉庫仕分 + .Item(I, J).Value
                Next
            Next
            仕分機Tb.Text = Int(W_仕分機 * 10 + 0.5) / 10
            ケース自動倉庫1Tb.Text = Int(W_ケース自動倉庫1 * 10 + 0.5) / 10
            ケース出荷設備量計Tb.Text = Int(W_ケース自動倉庫仕分 * 10 + 0.5) / 10

        End With
        ' The rank count boxes are copied so the case page shows the same item and destination
        ' counts as the extraction page.
        EIQマトリクス表_ケース出荷区分Tb.Text = 抽出EIQマトリクス表_出荷区分Tb.Text
        EIQマトリクス表_ケースIA1アイテム数Tb.Text = 抽出I_A1Tb.Text
        EIQマトリクス表_ケースIA2アイテム数Tb.Text = 抽出I_A2Tb.Text
        EIQマトリクス表_ケースIBアイテム数Tb.Text = 抽出I_BTb.Text
        EIQマトリクス表_ケースICアイテム数Tb.Text = 抽出I_CTb.Text
        EIQマトリクス表_ケースIDアイテム数Tb.Text = 抽出I_DTb.Text
        EIQマトリクス表_ケースI合計アイテム数Tb.Text = 抽出I_計Tb.Text
        EIQマトリクス表_ケースEA1発送先数Tb.Text = 抽出E_A1Tb.Text
        EIQマトリクス表_ケースEA2発送先数Tb.Text = 抽出E_A2Tb.Text
        EIQマトリクス表_ケースEB発送先数Tb.Text = 抽出E_BTb.Text
        EIQマトリクス表_ケースEC発送先数Tb.Text = 抽出E_CTb.Text
        EIQマトリクス表_ケースED発送先数Tb.Text = 抽出E_DTb.Text
        EIQマトリクス表_ケースE合計発送先数Tb.Text = 抽出E_計Tb.Text
        ケース出荷保管設備Rb.Checked = True

    End Sub


    ''' <summary>
    ''' Runs both when this button is checked and when it is cleared by its partner. It paints only
    ''' rows 0 to 4 and columns 2 to 6, so the label column, total row and total column stay
    ''' uncoloured. It needs the 8 by 6 grid that ケース出荷フロー builds.
    ''' </summary>
    Private Sub ケース出荷保管設備Rb_CheckedChanged_1(sender As Object, e As EventArgs) Handles ケース出荷保管設備Rb.CheckedChanged
        Dim I, J As Integer
        With EIQマトリクス_ケースEIQM表Dgv


            ' ケース自動倉庫
            If ケース出荷保管設備Rb.Checked = True Then
                For I = 2 To 6
                    For J = 0 To 4
                        ' Each cell is reset to Transparent first, and then a device colour may
                        ' overwrite it.
                        .Item(I, J).Style.BackColor = Color.Transparent
                        ' The colours match the text boxes set at the end: LightGray for PL自動倉庫,
                        ' Khaki for 電動棚1 and Cyan for PL固定棚1.
                        If I = 2 Then
                            .Item(I, J).Style.BackColor = Color.LightGray
                        End If
                        If I = 3 Then
                            .Item(I, J).Style.BackColor = Color.Khaki
                        End If
                        If I = 4 Then
                            .Item(I, J).Style.BackColor = Color.Khaki
                        End If
                        If I = 5 Or I = 6 Then
                            .Item(I, J).Style.BackColor = Color.Cyan
                        End If

                    Next
                Next
            Else
                ' When cleared, the grid shows the equipment split instead: Plum cells feed 仕分機Tb
                ' and Yellow cells feed ケース自動倉庫1Tb.
                For I = 2 To 6
                    For J = 0 To 4
                        .Item(I, J).Style.BackColor = Color.Transparent
                        ' The plum block is the same region summed into W_仕分機.
                        If I >= 2 And I <= 4 And (J >= 0 And J <= 2) Then
                            .Item(I, J).Style.BackColor = Color.Plum
                        Else
                            .Item(I, J).Style.BackColor = Color.Yellow
                        End If
                    Next
                Next
            End If
        End With
        ' The box colours are set on every change, whichever branch ran, so the boxes serve as the
        ' legend for the grid.
        PL自動倉庫Tb.BackColor = Color.LightGray
        電動棚1Tb.BackColor = Color.Khaki
        電動棚2Tb.BackColor = Color.PaleGreen
        PL固定棚1Tb.BackColor = Color.Cyan
        仕分機Tb.BackColor = Color.Plum
        ケース自動倉庫1Tb.BackColor = Color.Yellow

    End Sub

    ''' <summary>
    ''' Copies the same source matrix into the piece grid. It then splits rows 0 to 4 and columns 2
    ''' to 6 into storage and equipment totals, each rounded to one decimal.
    ''' </summary>
    Private Sub バラ出荷フロー()
        ' This is the same handle check as in the case flow, here on the piece radio button.
        If 条件抽出_バラ出荷Rb.Created = False Then Exit Sub
        Dim I, J As Integer
        With EIQマトリクス_バラEIQM表Dgv
            .Columns.Clear()
            .Rows.Clear()
            ' These locals start at 0 on each call.
            Dim W_電動棚2 As Double
            Dim W_PL固定棚2 As Double
            Dim W_フロー棚 As Double
            Dim W_ケース自動倉庫仕分 As Double
            Dim W_ケース自動倉庫2 As Double
            Dim W_ケース自動倉庫計 As Double

            For I = 0 To 7
                .Columns.Add("", "")
            Next
            For J = 0 To 5
                .Rows.Add()
            Next
            For I = 0 To 7
                .Columns(I).HeaderText = 抽出EIQマトリクス表Dgv.Columns(I).HeaderText.ToString
            Next
            For I = 0 To 7
                For J = 0 To 5
                    .Item(I, J).Value = 抽出EIQマトリクス表Dgv.Item(I, J).Value
                Next
            Next

            Dgv整形(EIQマトリクス_バラEIQM表Dgv)

            ' Columns 2 to 4 map to 電動棚2 and columns 5 to 6 to PL固定棚2. Rows 0 to 4 only are
            ' summed.
            For I = 2 To 6
                ' Example: if every cell holds 1, 電動棚2 gets 15 from columns 2 to 4, PL固定棚2 gets 10
                ' from columns 5 and 6, and the total is 25.
                For J = 0 To 4
                    If I <= 4 Then
                        W_電動棚2 = W_電動棚2 + .Item(I, J).Value
                    Else
                        W_PL固定棚2 = W_PL固定棚2 + .Item(I, J).Value
                    End If
                    W_ケース自動倉庫計 = W_ケース自動倉庫計 + .Item(I, J).Value
                Next
            Next

            電動棚2Tb.Text = Int(W_電動棚2 * 10 + 0.5) / 10
            PL固定棚2Tb.Text = Int(W_PL固定棚2 * 10 + 0.5) / 10
            バラ出荷保管設備計Tb.Text = Int(W_ケース自動倉庫計 * 10 + 0.5) / 10

            ' Columns 2 to 3 with rows 0 to 2 go to フロー棚, and every other cell goes to ケース自動倉庫2.
            ' バラ出荷設備計 therefore equals バラ出荷保管設備計.
            For I = 2 To 6
                For J = 0 To 4
                    ' With every cell at 1, フロー棚 gets 6 and ケース自動倉庫2 gets 19.
                    If I <= 3 Then
                        If J <= 2 Then
                            W_フロー棚 = W_フロー棚 + .Item(I, J).Value
                        Else
                            W_ケース自動倉庫2 = W_ケース自動倉庫2 + .Item(I, J).Value
                        End If
                    Else
                        W_ケース自動倉庫2 = W_ケース自動倉庫2 + .Item(I, J).Value
                    End If
                    W_ケース自動倉庫仕分 = W_ケース自動倉庫仕分 + .Item(I, J).Value
                Next
            Next

            フロー棚Tb.Text = Int(W_フロー棚 * 10 + 0.5) / 10
            ケース自動倉庫2Tb.Text = Int(W_ケース自動倉庫2 * 10 + 0.5) / 10
            バラ出荷設備計Tb.Text = Int(W_ケース自動倉庫仕分 * 10 + 0.5) / 10

        End With

        ' Copies the same rank counts as the case page, since both pages read the extraction page
        ' boxes.
        EIQマトリクス表_バラ出荷区分Tb.Text = 抽出EIQマトリクス表_出荷区分Tb.Text
        EIQマトリクス表_バラIA1アイテム数Tb.Text = 抽出I_A1Tb.Text
        EIQマトリクス表_バラIA2アイテム数Tb.Text = 抽出I_A2Tb.Text
        EIQマトリクス表_バラIBアイテム数Tb.Text = 抽出I_BTb.Text
        EIQマトリクス表_バラICアイテム数Tb.Text = 抽出I_CTb.Text
        EIQマトリクス表_バラIDアイテム数Tb.Text = 抽出I_DTb.Text
        EIQマトリクス表_バラI合計アイテム数Tb.Text = 抽出I_計Tb.Text
        EIQマトリクス表_バラEA1発送先数Tb.Text = 抽出E_A1Tb.Text
        EIQマトリクス表_バラEA2発送先数Tb.Text = 抽出E_A2Tb.Text
        EIQマトリクス表_バラEB発送先数Tb.Text = 抽出E_BTb.Text
        EIQマトリクス表_バラEC発送先数Tb.Text = 抽出E_CTb.Text
        EIQマトリクス表_バラED発送先数Tb.Text = 抽出E_DTb.Text
        EIQマトリクス表_バラE合計発送先数Tb.Text = 抽出E_計Tb.Text
        バラ出荷保管設備Rb.Checked = True


    End Sub

    ''' <summary>
    ''' Paints the piece grid. Like the case handler, it runs on both check and clear and needs the
    ''' grid built by バラ出荷フロー.
    ''' </summary>
    Private Sub バラ出荷保管設備Rb_CheckedChanged(sender As Object, e As EventArgs) Handles バラ出荷保管設備Rb.CheckedChanged
        Dim I, J As Integer
        With EIQマトリクス_バラEIQM表Dgv
            ' ケース自動倉庫
            If バラ出荷保管設備Rb.Checked = True Then
                For I = 2 To 6
                    For J = 0 To 4
                        .Item(I, J).Style.BackColor = Color.Transparent

                        ' Columns 2 to 4 share PaleGreen, matching 電動棚2Tb, and columns 5 and 6
                        ' take Cyan, matching PL固定棚2Tb.
                        If I >= 2 And I <= 4 Then
                            .Item(I, J).Style.BackColor = Color.PaleGreen
                        End If
                        If I = 5 Or I = 6 Then
                            .Item(I, J).Style.BackColor = Color.Cyan
                        End If

                    Next
                Next
            Else
                For I = 2 To 6
                    For J = 0 To 4
                        .Item(I, J).Style.BackColor = Color.Transparent

                        ' The linen block is the same region summed into W_フロー棚.
                        If I >= 2 And I <= 3 And (J >= 0 And J <= 2) Then
                            .Item(I, J).Style.BackColor = Color.Linen
                        Else
                            .Item(I, J).Style.BackColor = Color.Yellow
                        End If
                    Next
                Next
            End If
        End With
        ' The legend colours are reapplied on every change, including PL自動倉庫Tb.
        PL自動倉庫Tb.BackColor = Color.LightGray
        フロー棚Tb.BackColor = Color.Khaki
        電動棚2Tb.BackColor = Color.PaleGreen
        PL固定棚2Tb.BackColor = Color.Cyan
        ケース自動倉庫2Tb.BackColor = Color.Yellow

    End Sub

    ''' <summary>
    ''' Fills the case-shipment flow diagram. It sets the unit label from the extraction radio
    ''' buttons and copies the device totals. It then splits each storage device's flow between the
    ''' sorter and the case warehouse, and sums the warehouse input and the sorter destinations.
    ''' </summary>
    Private Sub フロー図作成ケース出荷()

        ' The checks run in order, so a later match overwrites an earlier label.
        If 抽出_行数Rb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "行数"
        End If
        If 抽出_バラRb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "バラ換算"
        End If
        If 抽出_ケースRb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "ケース換算"
        End If

        If 抽出_PLRb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "PL換算"
        End If
        If 抽出_容積Rb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "容積換算"
        End If
        ' If none of the six buttons is checked, the label keeps its previous text.
        If 抽出_重量Rb.Checked = True Then
            Frケース出荷表示単位Tb.Text = "重量換算"
        End If

        ' Column 0 holds 分析日 in every row, so row 0 gives the date.
        Fr出荷日Tb.Text = EIQマトリクス_ケースEIQM表Dgv.Item(0, 0).Value
        ' The device totals are copied as the already rounded text from ケース出荷フロー, so that method
        ' must run first.
        FrPL自動倉庫Tb.Text = PL自動倉庫Tb.Text
        Fr電動棚1Tb.Text = 電動棚1Tb.Text
        FrPL固定棚1Tb.Text = PL固定棚1Tb.Text
        Fr仕分機Tb.Text = 仕分機Tb.Text
        Frケース自動倉庫1Tb.Text = ケース自動倉庫1Tb.Text

        ' These locals start at 0. Their names differ from the boxes they end up in, so follow the
        ' assignments below for the mapping.
        Dim W_PL自動倉庫 As Double
        Dim W_電動棚1 As Double
        Dim W_PL固定棚1 As Double
        Dim W_仕分機 As Double
        Dim W_ケース自動倉庫1 As Double
        Dim I, J As Integer

        With EIQマトリクス_ケースEIQM表Dgv

            ' ケース自動倉庫
            For I = 2 To 6
                For J = 0 To 4
                    ' For column 2, rows 0 to 2 flow to the sorter and rows 3 and 4 flow to the
                    ' case warehouse.
                    If I = 2 Then

                        If J <= 2 Then
                            W_PL自動倉庫 = W_PL自動倉庫 + .Item(I, J).Value
                        Else
                            W_PL固定棚1 = W_PL固定棚1 + .Item(I, J).Value
                        End If
                    End If

                    ' Columns 3 and 4 split the same way: rows 0 to 2 go to the sorter and rows 3
                    ' and 4 go to the warehouse.
                    If I = 3 Or I = 4 Then
                        If J <= 2 Then
                            W_電動棚1 = W_電動棚1 + .Item(I, J).Value
                        Else
                            W_仕分機 = W_仕分機 + .Item(I, J).Value
                        End If
                    End If

                    ' Columns 5 and 6 go entirely to the warehouse, across all five rows.
                    If I = 5 Or I = 6 Then
                        W_ケース自動倉庫1 = W_ケース自動倉庫1 + .Item(I, J).Value
                    End If
                Next
            Next
        End With
        ' These flow values are shown unrounded, unlike the device boxes. The two 仕分機 flows
        ' together equal 仕分機Tb before rounding, and the other three equal ケース自動倉庫1Tb.
        FrPL自動倉庫仕分機Tb.Text = W_PL自動倉庫
        ' W_PL固定棚1 here holds column 2, rows 3 and 4, which is the PL自動倉庫 share sent to the
        ' warehouse.
        FrPL自動倉庫ケース自動倉庫1Tb.Text = W_PL固定棚1
        Fr電動棚1仕分機Tb.Text = W_電動棚1
        ' W_仕分機 here holds columns 3 and 4, rows 3 and 4, which is the 電動棚1 share sent to the
        ' warehouse.
        Fr電動棚1ケース自動倉庫1Tb.Text = W_仕分機
        Fr固定棚1ケース自動倉庫1Tb.Text = W_ケース自動倉庫1

        Dim W自動倉庫_ケース出荷 As Double
        Dim W自動倉庫_バラ出荷 As Double
        Dim W_I As Double
        Dim W_E As Double
        ' The case and piece warehouse inputs are added only when both diagrams use the same unit
        ' label. Both boxes must hold numbers, or the implicit Double conversion throws.
        If Frケース出荷表示単位Tb.Text = Frバラ出荷表示単位Tb.Text Then


            ' The text is converted to Double implicitly, and the piece side is read from the
            ' piece flow diagram's warehouse box.
            W自動倉庫_ケース出荷 = Frケース自動倉庫1Tb.Text
            W自動倉庫_バラ出荷 = Frケース自動倉庫2Tb.Text
            ' Each side is rounded before the sum, so 1.26 and 2.34 give 1.3 + 2.3 = 3.6.
            Frケース自動倉庫全入庫量Tb.Text = Int(W自動倉庫_ケース出荷 * 10 + 0.5) / 10 + Int(W自動倉庫_バラ出荷 * 10 + 0.5) / 10
        Else
            ' A text marker is written here instead of a number, so any reader of this box gets
            ' text in this case.
            Frケース自動倉庫全入庫量Tb.Text = "単位不一致"
        End If

        ' The sorter destination count is E_A1 + E_A2 + E_B. These are the same rows 0 to 2 that
        ' are routed to the sorter above. All three boxes must hold numbers.
        W_E = EIQマトリクス表_ケースEA1発送先数Tb.Text
        ' Example: destination counts of 2, 3 and 5 for E_A1, E_A2 and E_B give 10 in 仕分機発送先Tb.
        W_I = EIQマトリクス表_ケースEA2発送先数Tb.Text
        W_E = W_E + W_I
        W_I = EIQマトリクス表_ケースEB発送先数Tb.Text
        W_E = W_E + W_I
        仕分機発送先Tb.Text = W_E
        ケース自動倉庫仕分機荷合せ1Tb.Text = 仕分機発送先Tb.Text


        仕分機発送先2Tb.Text = 仕分機発送先Tb.Text
        ケース出荷発送先計Tb.Text = EIQマトリクス表_ケースE合計発送先数Tb.Text
    End Sub

End Class
