' Sizes a distribution-centre building from the form's inputs, keeping every working figure in the
' shared Tera計算k1 object, including its loop counter i. A 40-row pattern grid is keyed by annex,
' floor count, eaves kind and eaves sides; 建屋40パターン図表表示 copies the matching row's figures into
' Tera計算k1 and shows them, and the grid can be exported to a timestamped .xlsx. Area helpers turn
' text-box values and the main-building width and depth already in Tera計算k1 into truncated
' square-metre figures for wall dead space, columns, stairs, fire walls and lifts. Other routines
' fill elevation heights and the annex (automated-warehouse) size. Because 別棟寸法 and the pattern
' lookup both write the annex fields, the order of calls decides which values are current.
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Math
Imports System.IO
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports OfficeOpenXml.ExcelErrorValue

Partial Public Class 配送センター規模計算_改5From
    Inherits Form

    ''' <summary>
    ''' Zeroes every figure that 建屋40パターン図表表示 copies from a grid row; because that lookup leaves
    ''' fields untouched when no row matches, running this beforehand makes a miss show as zeros
    ''' instead of the previous pattern's values.
    ''' </summary>
    Private Sub 建屋40パターン計算値初期化()
        Tera計算k1.計算基礎面積 = 0
        Tera計算k1.バース組込A幅 = 0 : Tera計算k1.バース組込A奥行 = 0 : Tera計算k1.バース組込A面積 = 0
        Tera計算k1.バース組込B幅 = 0 : Tera計算k1.バース組込B奥行 = 0 : Tera計算k1.バース組込B面積 = 0
        Tera計算k1.バース組込AB面積計 = 0
        Tera計算k1.母屋横寸法 = 0 : Tera計算k1.母屋縦寸法 = 0 : Tera計算k1.母屋高さ = 0 : Tera計算k1.母屋延べ面積 = 0 : Tera計算k1.母屋投影面積 = 0
        Tera計算k1.庇A面積 = 0 : Tera計算k1.庇A幅 = 0 : Tera計算k1.庇A奥行 = 0
        Tera計算k1.庇B面積 = 0 : Tera計算k1.庇B幅 = 0 : Tera計算k1.庇B奥行 = 0 : Tera計算k1.庇投影加算面積 = 0
        Tera計算k1.母屋と庇投影面積計 = 0 : Tera計算k1.別棟建屋床面積 = 0
        Tera計算k1.別棟投影面積 = 0 : Tera計算k1.別棟仮想階数 = 0 : Tera計算k1.別棟仮想床面積 = 0
        Tera計算k1.別棟横寸法 = 0 : Tera計算k1.別棟縦寸法 = 0 : Tera計算k1.別棟高さ = 0
        Tera計算k1.建屋合計面積 = 0 : Tera計算k1.建屋合計投影面積 = 0
    End Sub

    Private Sub 建屋40パターンExcel出力Bt_Click(sender As Object, e As EventArgs) Handles 建屋40パターンExcel出力Bt.Click
        Dim TodayDate As Date = Date.Today
        Dim NowTime As Date = Date.Now
        ' The file name carries the date and time to the second, so repeated exports normally
        ' create separate files; the delete below only matters when two exports fall in the same
        ' second.
        Dim path = Tera計算k1.Dat保存Path & "\建屋40パターン" & Date.Now.ToString("yyyyMMdd-HHmmss ") & ".xlsx"
        Dim myFileInfo As New System.IO.FileInfo(path)
        If (myFileInfo.Exists) Then
            myFileInfo.Delete()
        End If

        Dim myColumn As Integer = 建屋40パターン計算Dgv.ColumnCount
        Dim myRow As Integer = 建屋40パターン計算Dgv.RowCount
        Using excel As New OfficeOpenXml.ExcelPackage(myFileInfo)
            Dim sheet As OfficeOpenXml.ExcelWorksheet = excel.Workbook.Worksheets.Add("Sheet1")
            For htmlColumn As Integer = 1 To myColumn
                ' Row 1 holds the grid's header texts in the grid's own column order.
                sheet.Cells(1, htmlColumn).Value = 建屋40パターン計算Dgv.Columns(htmlColumn - 1).HeaderText    'ヘッダー
            Next
            For htmlColumn As Integer = 1 To myColumn
                ' Sheet row r takes grid row r-2 and the loop stops at RowCount, so grid rows 0
                ' through RowCount-2 are written: with 41 grid rows, sheet rows 2-41 receive grid
                ' rows 0-39.
                For htmlRow As Integer = 2 To myRow
                    sheet.Cells(htmlRow, htmlColumn).Value = 建屋40パターン計算Dgv(htmlColumn - 1, htmlRow - 2).Value
                Next
            Next
            excel.Save()    'エクセル保存
            sheet.Dispose() 'エクセルオブジェクト開放
        End Using

        MessageBox.Show(path & " 出力OK！！")
    End Sub

    Sub T600_建屋40パターンテーブル作成()
        ' The existing table is dropped first, then Sqlcommands_Add runs the statements in list
        ' order, so the table exists before its columns are added one by one.
        Call DEL_table("T600_建屋40パターン")
        ' After 連番 the column order matches grid columns 1-34 as read in 建屋40パターン図表表示: the four
        ' key columns 別棟区分, 階数, 庇種類, 庇面数, then thirty figures from 計算基礎面積 to 建屋合計投影面積.
        Dim SQL_List As New List(Of String) From {
            "CREATE Table T600_建屋40パターン;",
            "ALTER Table T600_建屋40パターン Add 連番 int",
            "ALTER Table T600_建屋40パターン Add 別棟区分 Char(10)",
            "ALTER Table T600_建屋40パターン Add 階数 int",
            "ALTER Table T600_建屋40パターン Add 庇種類 Char(10)",
            "ALTER Table T600_建屋40パターン Add 庇面数 float",
            "ALTER Table T600_建屋40パターン Add 計算基礎面積 float",
            "ALTER Table T600_建屋40パターン Add バース組込A幅 float",
            "ALTER Table T600_建屋40パターン Add バース組込A奥行 float",
            "ALTER Table T600_建屋40パターン Add バース組込A面積 float",
            "ALTER Table T600_建屋40パターン Add バース組込B幅 float",
            "ALTER Table T600_建屋40パターン Add バース組込B奥行 float",
            "ALTER Table T600_建屋40パターン Add バース組込B面積 float",
            "ALTER Table T600_建屋40パターン Add バース組込AB面積計 float",
            "ALTER Table T600_建屋40パターン Add 母屋横寸法 float",
            "ALTER Table T600_建屋40パターン Add 母屋縦寸法 float",
            "ALTER Table T600_建屋40パターン Add 母屋高さ float",
            "ALTER Table T600_建屋40パターン Add 母屋延べ面積 float",
            "ALTER Table T600_建屋40パターン Add 母屋投影面積 float",
            "ALTER Table T600_建屋40パターン Add 庇A面積 float",
            "ALTER Table T600_建屋40パターン Add 庇A幅 float",
            "ALTER Table T600_建屋40パターン Add 庇A奥行 float",
            "ALTER Table T600_建屋40パターン Add 庇B面積 float",
            "ALTER Table T600_建屋40パターン Add 庇B幅 float",
            "ALTER Table T600_建屋40パターン Add 庇B奥行 float",
            "ALTER Table T600_建屋40パターン Add 庇投影加算面積 float",
            "ALTER Table T600_建屋40パターン Add 母屋と庇投影面積計 float",
            "ALTER Table T600_建屋40パターン Add 別棟建屋床面積 float",
            "ALTER Table T600_建屋40パターン Add 別棟投影面積 float",
            "ALTER Table T600_建屋40パターン Add 別棟仮想階数 float",
            "ALTER Table T600_建屋40パターン Add 別棟仮想床面積 float",
            "ALTER Table T600_建屋40パターン Add 別棟横寸法 float",
            "ALTER Table T600_建屋40パターン Add 別棟縦寸法 float",
            "ALTER Table T600_建屋40パターン Add 別棟高さ float",
            "ALTER Table T600_建屋40パターン Add 建屋合計面積 float",
            "ALTER Table T600_建屋40パターン Add 建屋合計投影面積 float"
        }

        Call Sqlcommands_Add(SQL_List)

    End Sub

    ''' <summary>
    ''' Builds the lookup key from the form (floor-count text, annex radio, eaves kind 有り or 組込,
    ''' eaves sides 1 or 2), copies the matching grid row's figures into Tera計算k1, then shows the
    ''' main-building size and the floor and projection areas.
    ''' </summary>
    Public Sub 建屋40パターン図表表示()

        Tera計算k1.階数 = 建屋画面_建屋階数Cb.Text
        If 建屋仕様設定_別棟無しRb.Checked = True Then
            Tera計算k1.別棟区分 = "別棟無し"
        Else
            Tera計算k1.別棟区分 = "別棟有り"
        End If

        If 建屋仕様設定_庇有りRb.Checked = True Then
            Tera計算k1.庇種類 = "有り"
        Else
            Tera計算k1.庇種類 = "組込"
        End If

        If 建屋仕様設定_横１面Rb.Checked Then
            Tera計算k1.庇面数 = 1
        Else
            Tera計算k1.庇面数 = 2
        End If

        With 建屋40パターン計算Dgv

            建屋40パターン計算Dgv.Columns(4).Frozen = True

            Dim myRow As Integer = 0
            ' Scans exactly rows 0-39, so the grid must hold at least 40 rows. The loop does not
            ' stop at a match: if several rows share a key the last one wins, and if none matches,
            ' every Tera計算k1 figure keeps its earlier value.
            While myRow <= 39
                ' Columns 1-4 hold the key in the order set above, and all four must match.
                If Tera計算k1.別棟区分 = .Item(1, myRow).Value And Tera計算k1.階数 = .Item(2, myRow).Value Then
                    If Tera計算k1.庇種類 = .Item(3, myRow).Value And Tera計算k1.庇面数 = .Item(4, myRow).Value Then
                        Dim 番号 As Integer = .Item(0, myRow).Value
                        ' Columns 5-34 map one-to-one onto the Tera計算k1 fields in the T600 table's
                        ' column order.
                        Tera計算k1.計算基礎面積 = .Item(5, myRow).Value
                        Tera計算k1.バース組込A幅 = .Item(6, myRow).Value
                        Tera計算k1.バース組込A奥行 = .Item(7, myRow).Value
                        Tera計算k1.バース組込A面積 = .Item(8, myRow).Value
                        Tera計算k1.バース組込B幅 = .Item(9, myRow).Value
                        Tera計算k1.バース組込B奥行 = .Item(10, myRow).Value
                        Tera計算k1.バース組込B面積 = .Item(11, myRow).Value
                        Tera計算k1.バース組込AB面積計 = .Item(12, myRow).Value
                        Tera計算k1.母屋横寸法 = .Item(13, myRow).Value
                        Tera計算k1.母屋縦寸法 = .Item(14, myRow).Value
                        Tera計算k1.母屋高さ = .Item(15, myRow).Value
                        Tera計算k1.母屋延べ面積 = .Item(16, myRow).Value
                        Tera計算k1.母屋投影面積 = .Item(17, myRow).Value

                        Tera計算k1.庇A面積 = .Item(18, myRow).Value
                        Tera計算k1.庇A幅 = .Item(19, myRow).Value
                        Tera計算k1.庇A奥行 = .Item(20, myRow).Value
                        Tera計算k1.庇B面積 = .Item(21, myRow).Value
                        Tera計算k1.庇B幅 = .Item(22, myRow).Value
                        Tera計算k1.庇B奥行 = .Item(23, myRow).Value
                        Tera計算k1.庇投影加算面積 = .Item(24, myRow).Value
                        Tera計算k1.母屋と庇投影面積計 = .Item(25, myRow).Value

                        Tera計算k1.別棟建屋床面積 = .Item(26, myRow).Value
                        Tera計算k1.別棟投影面積 = .Item(27, myRow).Value
                        Tera計算k1.別棟仮想階数 = .Item(28, myRow).Value
                        Tera計算k1.別棟仮想床面積 = .Item(29, myRow).Value
                        Tera計算k1.別棟横寸法 = .Item(30, myRow).Value
                        Tera計算k1.別棟縦寸法 = .Item(31, myRow).Value
                        Tera計算k1.別棟高さ = .Item(32, myRow).Value

                        Tera計算k1.建屋合計面積 = .Item(33, myRow).Value
                        Tera計算k1.建屋合計投影面積 = .Item(34, myRow).Value

                    End If
                End If
                myRow += 1
            End While

        End With

        計算母屋横寸法Tb.Text = Tera計算k1.母屋横寸法
        計算母屋縦寸法Tb.Text = Tera計算k1.母屋縦寸法

        建屋_母屋全床面積Tb.Text = Tera計算k1.母屋延べ面積
        建屋_母屋投影面積Tb.Text = Tera計算k1.母屋投影面積
        建屋_別棟全床面積Tb.Text = Tera計算k1.別棟建屋床面積
        建屋_別棟投影面積Tb.Text = Tera計算k1.別棟投影面積
        建屋_別棟仮想床面積TB.Text = Tera計算k1.別棟仮想床面積

    End Sub

    ''' <summary>
    ''' Fills the layout defaults only once: the flag is set at the end, so later calls return at
    ''' once and keep the user's edits. The three conversions run before any default is written, so
    ''' a non-numeric height or thickness box throws, nothing changes and the flag stays 0.
    ''' </summary>
    Private Sub 建屋計算初期条件()

        If Tera計算k1.建屋計算条件初期Chk = 1 Then
            Exit Sub
        End If

        Dim P有効高 As Double
        Dim P各階有効高 As Double
        Dim P天井厚 As Double
        P有効高 = CDbl(保管スペース_1階床高Tb.Text) / 1000
        P各階有効高 = CDbl(保管スペース_各階有効高Tb.Text) / 1000
        P天井厚 = CDbl(保管スペース_天井厚Tb.Text) / 1000
        '通路
        通路面積指定面積Tb.Text = ""
        通路横1本Rb.Checked = True
        横通路幅Tb.Text = 4
        縦通路幅Tb.Text = 3

        '母屋
        母屋縦横対比WCb.Text = 3
        母屋縦横対比DCb.Text = 2

        '非常階段
        非常階段幅Tb.Text = 1.5
        非常階セット数Tb.Text = 1

        'EV
        EV_幅Tb.Text = 2.3
        EV_奥行Tb.Text = 2.3
        ' EV面積 multiplies by this value, so the default 1.5 scales the lift area rather than
        ' counting whole units.
        EV_セット数Tb.Text = 1.5

        '外壁と柱
        外壁厚みTb.Text = 0.2
        横方向柱寸法Tb.Text = 0.7
        縦方向柱寸法Tb.Text = 0.7
        横柱スパーンTb.Text = 10
        縦柱スパーンTb.Text = 10

        Tera計算k1.建屋計算条件初期Chk = 1

    End Sub

    ''' <summary>
    ''' Column size grows 0.1 per floor above the first: 3 floors gives 0.7 + 2 × 0.1 = 0.9. The
    ''' dead size from the outer wall face is half the wall thickness plus the column size, e.g. 0.2
    ''' / 2 + 0.9 = 1.0.
    ''' </summary>
    Private Sub 建屋階数と柱寸法()

        横方向柱寸法Tb.Text = 0.7 + (建屋画面_建屋階数Cb.SelectedItem - 1) * 0.1
        縦方向柱寸法Tb.Text = 0.7 + (建屋画面_建屋階数Cb.SelectedItem - 1) * 0.1
        縦方向外壁面デット寸法Tb.Text = (CDbl(外壁厚みTb.Text) / 2) + CDbl(縦方向柱寸法Tb.Text)
        横方向外壁面デット寸法Tb.Text = (CDbl(外壁厚みTb.Text) / 2) + CDbl(横方向柱寸法Tb.Text)

    End Sub

    ''' <summary>
    ''' Reads wall and column sizes from the text boxes and the main-building width and depth from
    ''' Tera計算k1, so 母屋横寸法 and 母屋縦寸法 must be set first; it also rewrites both dead-size boxes.
    ''' </summary>
    Public Function 外壁デット面積(ByVal 計算基礎面積 As Double) As Double

        '外壁デット面積計算
        Dim dWall As Double = CDbl(外壁厚みTb.Text)
        Dim dTate As Double = CDbl(縦方向柱寸法Tb.Text)
        Dim dYoko As Double = CDbl(横方向柱寸法Tb.Text)
        Dim TateDetSize As Double = dWall / 2 + dTate
        Dim YokoDetSize As Double = dWall / 2 + dYoko

        縦方向外壁面デット寸法Tb.Text = TateDetSize
        横方向外壁面デット寸法Tb.Text = YokoDetSize

        ' One strip of the width-direction dead size along the full width, plus one strip of the
        ' depth-direction dead size along the depth less two width-strip thicknesses for the
        ' corners. With 100 × 60 and both sizes 0.8: 80 + (60 − 1.6) × 0.8 = 126.72, truncated to
        ' 126.
        Dim RyokoDetMyNobe As Double = YokoDetSize * Tera計算k1.母屋横寸法
        Dim RyotateDetMyNobe As Double = (Tera計算k1.母屋縦寸法 - YokoDetSize * 2) * TateDetSize
        Dim 外壁デット面積計算 As Double = Int(RyokoDetMyNobe + RyotateDetMyNobe)

        Return 外壁デット面積計算

    End Function

    ''' <summary>
    ''' Counts interior columns only: spans each way rounded half up, minus 2 per direction,
    ''' multiplied, then times one column's footprint and truncated. For 100 × 60 with 10 m spans:
    ''' (10 − 2) × (6 − 2) = 32 columns × 0.7 × 0.7 = 15.68, giving 15.
    ''' </summary>
    Public Function 柱面積(ByVal 計算基礎面積 As Double) As Double

        '柱面積計算
        Dim dTate As Double = CDbl(縦方向柱寸法Tb.Text)
        Dim dYoko As Double = CDbl(横方向柱寸法Tb.Text)
        Dim 横柱スパーン As Double = CDbl(横柱スパーンTb.Text)
        Dim 縦柱スパーン As Double = CDbl(縦柱スパーンTb.Text)
        ' A side shorter than 1.5 spans yields a factor of 0 or less, and two negative factors
        ' multiply to a positive count.
        Dim 本数 As Double = (Int(Tera計算k1.母屋横寸法 / 横柱スパーン + 0.5) - 2) * (Int(Tera計算k1.母屋縦寸法 / 縦柱スパーン + 0.5) - 2)
        Dim 柱面積計算 As Double
        柱面積計算 = Int(本数 * (dTate * dYoko))
        柱面積 = 柱面積計算

    End Function

    ''' <summary>
    ''' Sizes one stair from the storey height (effective height plus ceiling thickness, mm to m):
    ''' half that height over tan 33° gives the run, to which two stair widths and 0.2 are added for
    ''' depth; the width is two stair widths plus 0.4.
    ''' </summary>
    Public Function 非常階段面積(ByVal 計算基礎面積 As Double) As Double

        '非常階段面積
        Dim EV設置係数 As Double = CDbl(非常階段EV設置係数Tb.Text)
        Dim pCeiling As Double = CDbl(保管スペース_各階有効高Tb.Text) / 1000
        Dim 天井厚 As Double = CDbl(保管スペース_天井厚Tb.Text) / 1000

        Dim WebWeight As Double = pCeiling + 天井厚
        ' With 5500 + 500 mm: 3.0 / tan 33° ≈ 4.62, so 1.5 m stairs give depth 4.62 + 1.5 + 1.5 +
        ' 0.2 = 7.82 and width 3.4, about 26.6 m² per stair.
        Dim 拾い幅3 As Double = WebWeight / 2 / Tan(33 * PI / 180)

        Dim dKaidan As Double = CDbl(非常階段幅Tb.Text)
        Dim dHasikoWidth As Double = CDbl(非常階段幅Tb.Text)
        Dim 非常階段奥行 As Double = 拾い幅3 + dKaidan + dHasikoWidth + 0.2

        Dim 拾い幅1 As Double = CDbl(非常階段幅Tb.Text)
        Dim 拾い幅2 As Double = 0.2

        Dim 幅 As Double = CDbl(非常階段幅Tb.Text) * 2 + 拾い幅2 + 0.2
        Dim 非常階段面積計算 As Double = 幅 * 非常階段奥行

        ' One stair per started 1500 m²; adding 0.999 before truncating rounds up unless the
        ' excess is under 0.1%: 4000 gives 3, 3000 gives 2, and 3001 also gives 2. So 4000 m²
        ' yields Int(26.6 × 3) = 79.
        Dim 数量 As Double = Int(計算基礎面積 / 1500 + 0.999)   '計算基礎面積対応（点検スペース除く)

        非常階段面積 = Int(非常階段面積計算 * 数量)

        Return 非常階段面積

    End Function

    Function 防火壁面積(ByVal 計算基礎面積 As Double) As Double

        '防火壁面積計算
        Dim ThiknessBouka As Double = CDbl(防火壁厚みTb.Text)
        ' Uses the same started-1500 m² count as the stairs, multiplied by the thickness and the
        ' main-building depth: 0.2 × 60 × 3 = 36.
        Dim KaidanNu As Double = Int(計算基礎面積 / 1500 + 0.999)
        防火壁面積 = Int(ThiknessBouka * Tera計算k1.母屋縦寸法 * KaidanNu)

        Return 防火壁面積

    End Function

    Function EV面積(ByVal 物流スペース As Double) As Double

        '物流スペースEV,非常階段
        Dim EV幅 As Double = CDbl(EV_幅Tb.Text) + 2
        ' Adds 2 m to each lift dimension, then scales by the set count: 4.3 × 4.3 × 1.5 = 27.7,
        ' truncated to 27.
        Dim EV奥行 As Double = CDbl(EV_奥行Tb.Text) + 2
        Dim EV面積計算 As Double = EV幅 * EV奥行
        Dim EV_Kaidan_Nu As Double = CDbl(EV_セット数Tb.Text)
        EV面積 = Int(EV面積計算 * EV_Kaidan_Nu)

        Return EV面積
    End Function

    ''' <summary>
    ''' Finds the smallest whole step i at which the W:D ratio scaled by i covers the area, then
    ''' divides the area by the W side. With 3:2 and 5000 m², i = 29 (87 × 58 = 5046) and the result
    ''' is Int(5000 / 87) = 57. It also stores both ratios in Tera計算k1.
    ''' </summary>
    Function 縦寸法算出(ByVal 面積 As Double) As Double

        Tera計算k1.母屋縦横対比W = CDbl(母屋縦横対比WCb.Text)
        Tera計算k1.母屋縦横対比d = CDbl(母屋縦横対比DCb.Text)
        Dim 計算面積 As Double
        ' The counter is the shared Tera計算k1.i, also used by 建屋敷地一覧Dgv表示, and it is left at the
        ' step found. If no step up to 50000 covers the area, the result stays 0.
        Tera計算k1.i = 1
        While Tera計算k1.i <= 50000
            Dim 縦寸法W As Double = Tera計算k1.i * Tera計算k1.母屋縦横対比W
            Dim 縦寸法D As Double = Tera計算k1.i * Tera計算k1.母屋縦横対比d
            計算面積 = 縦寸法W * 縦寸法D
            If 計算面積 >= 面積 Then
                縦寸法算出 = Int(面積 / 縦寸法W)
                Exit While
            End If
            Tera計算k1.i += 1
        End While
        Return 縦寸法算出

    End Function

    Function 仮想床面積(ByVal 計算基礎面積 As Double) As Double

        Dim myReibou As Double = 0
        Dim myTodan As Double = 0
        Dim kaisu As Double = CDbl(建屋画面_建屋階数Cb.Text)
        Dim hikobet As Double
        ' Both added terms are 0, so the result is the main projection area times the floor count,
        ' plus the annex floor area when 別棟無Rb is unchecked: 3000 × 3 + 400 = 9400. This reads
        ' 別棟無Rb, not the 建屋仕様設定_別棟無しRb used by the pattern lookup.
        hikobet = myReibou + myTodan
        If 別棟無Rb.Checked Then
            '母屋のみ
            仮想床面積 = Tera計算k1.母屋投影面積 * kaisu + hikobet
        Else
            '別棟
            仮想床面積 = Tera計算k1.母屋投影面積 * kaisu + Tera計算k1.別棟建屋床面積 + hikobet
        End If
        Return 仮想床面積

    End Function

    ''' <summary>
    ''' Rebuilds the list grid from scratch: four header-less columns 130, 50, 50 and 110 wide and
    ''' 41 read-only rows, indexes 0 to 40.
    ''' </summary>
    Private Sub 建屋敷地一覧Dgv表示()

        With 建屋敷地一覧Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            Dim MyColumn As Integer = 0
            '列生成
            For MyColumn = 0 To 3
                .Columns.Add("test1", "")
                If MyColumn = 0 Then
                    .Columns(MyColumn).Width = 130
                ElseIf MyColumn = 1 Or MyColumn = 2 Then
                    .Columns(MyColumn).Width = 50
                Else
                    .Columns(MyColumn).Width = 110
                End If

            Next

            '行生成
            For Tera計算k1.i = 0 To 40
                ' Row indexes come from the shared Tera計算k1.i, which is left at 41 afterwards.
                .Rows.Add()
                .Rows(Tera計算k1.i).ReadOnly = True
            Next
            Dim Addr0 As New DataGridViewCellStyle
            Dim Addr1 As New DataGridViewCellStyle
            Dim Addr2 As New DataGridViewCellStyle
            Dim Addr3 As New DataGridViewCellStyle
            Dim Addr4 As New DataGridViewCellStyle

            Addr0.Alignment = DataGridViewContentAlignment.MiddleCenter
            Addr1.Alignment = DataGridViewContentAlignment.BottomRight
            Addr1.Format = "N2"
            Addr2.Alignment = DataGridViewContentAlignment.BottomRight
            Addr2.Format = "N0"
            Addr3.Alignment = DataGridViewContentAlignment.BottomLeft

            '配置！！！()
            For MyColumn = 0 To 3
                ' Every column gets Addr2, so numbers show right-aligned with thousands separators
                ' and no decimals.
                .Columns(MyColumn).DefaultCellStyle = Addr2
            Next

        End With

    End Sub

    Private Sub 建屋立面寸法()

        '建屋特殊仕様寸法整理
        Dim ProfYuukoudakaP1 As Double = CDbl(保管スペース_1階床高Tb.Text)
        プラットフォーム高Tb.Text = ProfYuukoudakaP1

        計算有効高Tb.Text = 保管スペース_各階有効高Tb.Text
        計算天井厚Tb.Text = 保管スペース_天井厚Tb.Text
        計算1階床厚Tb.Text = 保管スペース_1階床高Tb.Text
        ' Works in the boxes' own units, without dividing by 1000, and counts one storey, so it
        ' equals 階高1. Floor n's height is the first-floor height plus n storeys: 1000 + (5500 +
        ' 500) × 3 = 19000 for floor 3.
        Dim 建屋全高計算 As Double = CDbl(保管スペース_1階床高Tb.Text) * 1 + (CDbl(保管スペース_各階有効高Tb.Text) * 1 + CDbl(保管スペース_天井厚Tb.Text) * 1)
        計算建屋全高Tb.Text = 建屋全高計算
        Dim profyuukoudaka As Double = CDbl(保管スペース_各階有効高Tb.Text)
        有効高1Tb.Text = profyuukoudaka : 有効高2Tb.Text = profyuukoudaka : 有効高3Tb.Text = profyuukoudaka
        有効高4Tb.Text = profyuukoudaka : 有効高5Tb.Text = profyuukoudaka
        Dim PGTenjyou As Double = CDbl(保管スペース_天井厚Tb.Text)
        天井厚1Tb.Text = PGTenjyou : 天井厚2Tb.Text = PGTenjyou : 天井厚3Tb.Text = PGTenjyou
        天井厚4Tb.Text = PGTenjyou : 天井厚5Tb.Text = PGTenjyou
        階高1Tb.Text = ProfYuukoudakaP1 + (profyuukoudaka + PGTenjyou) * 1
        階高2Tb.Text = ProfYuukoudakaP1 + (profyuukoudaka + PGTenjyou) * 2
        階高3Tb.Text = ProfYuukoudakaP1 + (profyuukoudaka + PGTenjyou) * 3
        階高4Tb.Text = ProfYuukoudakaP1 + (profyuukoudaka + PGTenjyou) * 4
        階高5Tb.Text = ProfYuukoudakaP1 + (profyuukoudaka + PGTenjyou) * 5

    End Sub

    ''' <summary>
    ''' Sizes the annex from the automated-warehouse figures, converting mm to m: width adds 1.2 m,
    ''' length adds the 5 m handling length, height adds 1 m. The results go into Tera計算k1, where a
    ''' later pattern lookup may overwrite them.
    ''' </summary>
    Private Sub 別棟寸法()

        ASS基数Tb.Text = PL自動倉庫基数Cb.Text
        ASS格納数Tb.Text = PL自動倉庫保管数Tb.Text
        ASS列数Tb.Text = PL自動倉庫列数Tb.Text
        ASS連数Tb.Text = PL自動倉庫連数Tb.Text
        ASS段数Tb.Text = PL自動倉庫段数Tb.Text
        ' Text boxes are divided and added directly, so VB converts their text to numbers, and
        ' non-numeric text throws.
        ASS機長Tb.Text = 自動倉庫必要長Tb.Text / 1000
        ASS荷捌き長Tb.Text = 5
        ASS荷捌き高Tb.Text = 5

        別棟全幅Tb.Text = 自動倉庫必要幅Tb.Text / 1000 + 1.2
        別棟全長Tb.Text = (自動倉庫必要長Tb.Text / 1000) + ASS荷捌き長Tb.Text

        別棟全高Tb.Text = PL自動倉庫必要有効高Tb.Text / 1000 + 1

        Tera計算k1.別棟縦寸法 = CDbl(別棟全長Tb.Text)
        Tera計算k1.別棟横寸法 = CDbl(別棟全幅Tb.Text)
        Tera計算k1.別棟高さ = PL自動倉庫必要有効高Tb.Text / 1000 + 1

        Tera計算k1.別棟建屋床面積 = Tera計算k1.別棟縦寸法 * Tera計算k1.別棟横寸法
        別棟建屋床面積Tb.Text = Tera計算k1.別棟建屋床面積
        ' One virtual floor per started 5 m of height: 12 m gives Int(2.4 + 0.9999) = 3, so 45 ×
        ' 21.2 = 954 m² becomes 2862 m².
        Tera計算k1.別棟仮想階数 = Int(Tera計算k1.別棟高さ / 5 + 0.9999)
        Tera計算k1.別棟仮想床面積 = Tera計算k1.別棟建屋床面積 * Tera計算k1.別棟仮想階数

        ' The projection is taken equal to the floor area.
        Tera計算k1.別棟投影面積 = Tera計算k1.別棟建屋床面積

    End Sub

    ''' <summary>
    ''' Only forwards to 敷地計算開始.
    ''' </summary>
    Private Sub 敷地計算Bt_Click(sender As Object, e As EventArgs) Handles 敷地計算Bt.Click

        敷地計算開始()

    End Sub

End Class
