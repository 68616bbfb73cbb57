' Sizes a distribution center from form inputs: first the floor area its logistics work needs,
' then 40 building layouts that could hold it. 物流スペース集計 adds up the area text boxes and applies
' the reductions and additions from 物流スペース最終調整. It then adds a main aisle from メイン通路面積 and stores
' totals in Tera計算k1 for two cases, one with the automated pallet warehouse in a separate annex
' and one without, and shows them in a summary grid. The building button runs 建屋40パターン設定, which
' loops over annex, floor count, eave type and eave faces and computes each layout from those
' stored totals. Those totals must be current first.
Imports EPPlus = OfficeOpenXml
Imports System.Math
Imports Microsoft.Office.Interop
Partial Public Class 配送センター規模計算_改5From
    Inherits Form


#Region "物流スペース"
    ''' <summary>
    ''' Builds the logistics totals and stores them in Tera計算k1 fields, which 建屋40パターン計算 reads
    ''' later. Then it fills スペース面積集計Dgv with a breakdown of them. Every text box read here goes
    ''' through CDbl, so a blank or non-numeric box raises a conversion error.
    ''' </summary>
    Private Sub 物流スペース集計()

        '*****入荷、出荷スペース*****
        Dim 出荷スペース As Double = CDbl(出荷スペース面積Tb.Text) * 1.0#
        Dim 入荷スペース As Double = CDbl(入荷スペース面積Tb.Text) * 1.0#

        '*****出荷作業スペース*****
        Dim ケース単位出荷スペース As Double = CDbl(ケース単位出荷スペース面積Tb.Text) * 1.0#

        Dim バラ単位出荷フロー棚面積 As Double = CDbl(バラ単位出荷フロー棚面積Tb.Text)
        Dim バラ単位出荷中量棚面積 As Double = CDbl(バラ単位出荷中量棚面積Tb.Text)
        Dim バラ単位出荷作業面積計 As Double = バラ単位出荷フロー棚面積 + バラ単位出荷中量棚面積
        Dim バラ単位出荷検品梱包面積 As Double = CDbl(バラ単位出荷検品梱包面積Tb.Text)
        ' Rounds half up to whole square metres, e.g. 120.4 + 30 + 10.3 = 160.7, and Int(161.2) =
        ' 161.
        Dim 出荷作業面積 As Double = Int(ケース単位出荷スペース + バラ単位出荷作業面積計 + バラ単位出荷検品梱包面積 + 0.5)

        '*****PL保管スペース*****
        Dim 固定PL棚スペース面積 As Double = CDbl(固定PL棚スペース面積Tb.Text)
        Dim PL電動棚1スペース面積 As Double = CDbl(PL電動棚1スペース面積Tb.Text)
        Dim PL電動棚2スペース面積 As Double = CDbl(PL電動棚2スペース面積Tb.Text)
        Dim プッシュバック棚スペース面積 As Double = CDbl(プッシュバック棚スペース面積Tb.Text)
        物流スペース最終調整()
        Dim PL自動倉庫スペース面積 As Double = CDbl(PL自動倉庫スペース面積Tb.Text)

        ' The automated warehouse is counted inside storage here, so the with-annex case below
        ' takes it back out.
        Dim 保管スペース面積計 As Double = 固定PL棚スペース面積 + PL電動棚1スペース面積 + PL電動棚2スペース面積 + プッシュバック棚スペース面積 + PL自動倉庫スペース面積

        '*****事務所、福利厚生*****
        Dim 事務所_福利厚生面積計 As Double = CDbl(事務所_福利厚生面積計Tb.Text)

        ' 最終調整減計Tb holds a signed figure, usually negative, so adding it applies the reductions.
        ' The without-annex main-building space is everything in one building.
        Tera計算k1.別棟無_母屋物流スペース = 入荷スペース + 出荷スペース + 出荷作業面積 + 保管スペース面積計 + 事務所_福利厚生面積計 + CDbl(最終調整減計Tb.Text) * 1.0#
        Tera計算k1.別棟物流スペース = PL自動倉庫スペース面積
        ' With the annex, the main building drops the automated warehouse. Example: 5000 total and
        ' an 800 warehouse give 4200.
        Tera計算k1.別棟有_母屋物流スペース = Tera計算k1.別棟無_母屋物流スペース - PL自動倉庫スペース面積


        Tera計算k1.別棟無_メイン通路面積 = メイン通路面積(Tera計算k1.別棟無_母屋物流スペース)

        Tera計算k1.別棟有_メイン通路面積 = メイン通路面積(Tera計算k1.別棟有_母屋物流スペース)



        Tera計算k1.別棟無_母屋物流スペース合計 = Tera計算k1.別棟無_母屋物流スペース + Tera計算k1.別棟無_メイン通路面積
        Tera計算k1.別棟有_母屋物流スペース合計 = Tera計算k1.別棟有_母屋物流スペース + Tera計算k1.別棟有_メイン通路面積


        If 有効高_1_2階吹抜けRb.Checked = True Then
            Tera計算k1.別棟無_母屋物流スペース合計 = Tera計算k1.別棟無_母屋物流スペース合計 + Tera計算k1.別棟物流スペース
        End If

        If 有効高_1_3階吹抜けRb.Checked = True Then
            Tera計算k1.別棟無_母屋物流スペース合計 = Tera計算k1.別棟無_母屋物流スペース合計 + Tera計算k1.別棟物流スペース * 2.0#
        End If

        スペース面積集計Dgv表示()


        ' Rows are placed by a running index. The last one written is index 21, which fits inside
        ' the 26 rows created by スペース面積集計Dgv表示.
        With スペース面積集計Dgv

            Dim iRow As Integer = 0

            iRow = 0
            iRow = iRow + 0
            .Item(0, iRow).Value = "必要面積計算 "

            iRow = iRow + 1
            .Item(1, iRow).Value = "面積"
            .Item(2, iRow).Value = "仮想床"
            .Item(3, iRow).Value = "面積"

            iRow = iRow + 1
            .Item(0, iRow).Value = "出荷スペース面積"
            .Item(1, iRow).Value = 出荷スペース
            .Item(2, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "入荷スペース面積"
            .Item(1, iRow).Value = 入荷スペース
            .Item(2, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "出荷作業スペース面積"
            .Item(1, iRow).Value = 出荷作業面積
            .Item(2, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "保管スペース"
            .Item(1, iRow).Value = 保管スペース面積計
            .Item(2, iRow).Value = ""

            iRow = iRow + 1
            .Item(0, iRow).Value = "PL自動倉庫スペース面積"
            .Item(1, iRow).Value = PL自動倉庫スペース面積
            .Item(2, iRow).Value = ""

            iRow = iRow + 1
            .Item(0, iRow).Value = "事務所_福利厚生面積計"
            .Item(1, iRow).Value = 事務所_福利厚生面積計
            .Item(2, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "最終調整減計"
            .Item(1, iRow).Value = CDbl(最終調整減計Tb.Text) * 1.0#
            .Item(2, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "物流スペース合計"
            .Item(1, iRow).Value = Tera計算k1.別棟無_母屋物流スペース
            .Item(2, iRow).Value = ""

            iRow = iRow + 2
            .Item(0, iRow).Value = "別棟無しの時"
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋物流スペース"
            .Item(1, iRow).Value = Tera計算k1.別棟無_母屋物流スペース
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋メイン通路面積"
            .Item(1, iRow).Value = Tera計算k1.別棟無_メイン通路面積
            iRow = iRow + 1
            .Item(0, iRow).Value = "吹抜け加算面積"
            .Item(1, iRow).Value = Tera計算k1.別棟物流スペース
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋物流スペース計"
            .Item(1, iRow).Value = Tera計算k1.別棟無_母屋物流スペース合計

            iRow = iRow + 2
            .Item(0, iRow).Value = "別棟有りの時"
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋物流スペース"
            .Item(1, iRow).Value = Tera計算k1.別棟有_母屋物流スペース
            .Item(3, iRow).Value = ""
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋メイン通路面積"
            .Item(1, iRow).Value = Tera計算k1.別棟有_メイン通路面積
            iRow = iRow + 1
            .Item(0, iRow).Value = "母屋物流スペース計"
            .Item(1, iRow).Value = Tera計算k1.別棟有_母屋物流スペース合計
            iRow = iRow + 1
            .Item(0, iRow).Value = "別棟物流スペース"
            .Item(1, iRow).Value = Tera計算k1.別棟物流スペース
            .Item(2, iRow).Value = "別棟仮想床面積"
            ' Virtual floor area is the annex area times a level count of Int(1 + top storage
            ' height / 5000). Example: 12000 gives Int(3.4) = 3, so the area is tripled.
            .Item(3, iRow).Value = Tera計算k1.別棟物流スペース * Int(1 + CDbl(PL自動倉庫最上段保管底面高Tb.Text) / 5000)


        End With


    End Sub
    ''' <summary>
    ''' Works out the final adjustment and writes it to 最終調整減計Tb. Receiving and case-sorting
    ''' reductions count as negative, and optional material storage counts as positive. Example:
    ''' receiving 300 at 50% gives 150, and case area 200 at 25% gives 50, so the box holds -200.
    ''' </summary>
    Private Sub 物流スペース最終調整()


        入荷スペース1Tb.Text = 入荷スペース面積Tb.Text

        Dim 入荷スペース1 As Double = CDbl(入荷スペース面積Tb.Text)

        Dim 入荷スペース調整率 As Double
        ' Each reduction applies only when its checkbox is ticked; otherwise its box is set to 0
        ' so the sum below stays defined.
        If 入荷スペースは出荷スペースと共有Cb.Checked = True Then

            入荷スペース調整率 = CDbl(入荷スペース削減比Tb.Text)

            入荷スペース調整減Tb.Text = 入荷スペース1 * (入荷スペース調整率 / 100.0#)

        Else
            入荷スペース調整減Tb.Text = 0

        End If

        ケース仕分スペース1Tb.Text = ケース単位出荷スペース面積Tb.Text
        Dim ケース仕分スペース1 As Double = CDbl(ケース単位出荷スペース面積Tb.Text)
        Dim ケース単位出荷面積減比 As Double = CDbl(ケース単位出荷面積減比Tb.Text)

        If ケース仕分けは通路又は出荷スペースで行うCb.Checked = True Then
            ケース仕分スペース調整減Tb.Text = ケース仕分スペース1 * (ケース単位出荷面積減比 / 100.0#)
        Else
            ケース仕分スペース調整減Tb.Text = 0
        End If

        最終調整減計Tb.Text = (CDbl(入荷スペース調整減Tb.Text) * 1.0# + CDbl(ケース仕分スペース調整減Tb.Text)) * -1


        ' Holds the reduction sum before the material-storage area is added, so the addition below
        ' is applied to that sum only once.
        Dim 最終調整減計 As Double = CDbl(最終調整減計Tb.Text)

        Dim 資材副資材保管面積 As Double
        Dim 資材副資材PL数 As Double
        ' Material storage is a percentage of the storage total, rounded half up. Example: 2000 at
        ' 5% gives Int(100.5) = 100, which turns -200 into -100.
        If 資材副資材保管面積加算CB.Checked = True Then

            資材副資材面積Tb.Text = Int(CDbl(保管スペース面積計Tb.Text) * CDbl(資材副資材面積比Tb.Text) / 100.0# + 0.5)
            資材副資材PL数Tb.Text = CDbl(保管スペース保管量計Tb.Text) * CDbl(資材副資材面積比Tb.Text) / 100.0#
            最終調整減計Tb.Text = 最終調整減計 + CDbl(資材副資材面積Tb.Text)

        Else

            資材副資材面積Tb.Text = 0
            資材副資材PL数Tb.Text = 0

        End If


    End Sub
    ''' <summary>
    ''' Returns the main aisle area for a given floor space, truncated to whole square metres, and
    ''' copies it to メイン通路面積計Tb. If no aisle option is checked, the result is 0.
    ''' </summary>
    Public Function メイン通路面積(物流スペース As Double) As Double

        Dim 母屋スペース As Double = 物流スペース
        Dim 母屋Wは母屋Dの As Double = CDbl(母屋縦横対比WCb.Text)
        Dim 母屋Dは母屋Wの As Double = CDbl(母屋縦横対比DCb.Text)

        ' The depth comes from 縦寸法算出. The width, called 列数 here, is area divided by depth,
        ' truncated to one decimal. Example: 4200 / 60 = 70.0.
        Dim iMaya縦寸法 As Double = 縦寸法算出(母屋スペース)

        Dim 母屋は縦と平行の列数 As Double = Int(母屋スペース / iMaya縦寸法 * 10.0#) / 10.0#
        Dim 縦通路幅 As Double = CDbl(縦通路幅Tb.Text)
        Dim 横通路幅 As Double = CDbl(横通路幅Tb.Text)

        Dim 通路面積 As Double = 0.0#

        ' Option 通路横1本 uses the width times 縦通路幅, e.g. 70 × 3 = 210. Option 通路縦横各1本 also adds the
        ' depth times 横通路幅. The third option takes a fixed area straight from a text box.
        If 通路横1本Rb.Checked = True Then
            通路面積 = 母屋は縦と平行の列数 * 縦通路幅
        ElseIf 通路縦横各1本Rb.Checked = True Then
            通路面積 = 母屋は縦と平行の列数 * 縦通路幅 + iMaya縦寸法 * 横通路幅
        ElseIf 通路面積指定Rb.Checked = True Then
            通路面積 = CDbl(通路面積指定面積Tb.Text)

        End If

        メイン通路面積計Tb.Text = Int(通路面積)

        通路面積 = Int(通路面積)

        Return 通路面積

    End Function
    ''' <summary>
    ''' Clears and rebuilds the summary grid with 4 columns and 26 read-only rows. Every column uses
    ''' whole-number formatting (N0), so decimal areas display rounded.
    ''' </summary>
    Private Sub スペース面積集計Dgv表示()

        With スペース面積集計Dgv


            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim idx As Integer = 0

            For idx = 0 To 3
                .Columns.Add("test1", "")
            Next

            .Columns(0).Width = 130
            .Columns(1).Width = 50
            .Columns(2).Width = 90
            .Columns(3).Width = 50

            For i = 0 To 25
                .Rows.Add()

                .Rows(i).ReadOnly = True

            Next


            Dim defaultStyle1 As New DataGridViewCellStyle()
            Dim defaultStyle2 As New DataGridViewCellStyle()
            Dim defaultStyle3 As New DataGridViewCellStyle()
            Dim defaultStyle4 As New DataGridViewCellStyle()
            Dim defaultStyle5 As New DataGridViewCellStyle()

            defaultStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            defaultStyle2.Alignment = DataGridViewContentAlignment.BottomRight
            defaultStyle2.Format = "N2"

            defaultStyle3.Alignment = DataGridViewContentAlignment.BottomRight
            defaultStyle3.Format = "N0"

            defaultStyle4.Alignment = DataGridViewContentAlignment.BottomLeft


            For idx = 0 To 3
                .Columns(idx).DefaultCellStyle = defaultStyle3
            Next


        End With

    End Sub
    ''' <summary>
    ''' Runs the building calculation and marks it as done, which 母屋寸法変更Bt_Click checks before it
    ''' acts.
    ''' </summary>
    Private Sub 建屋仕様設定_開始Bt_Click(sender As Object, e As EventArgs) Handles 建屋仕様設定_開始Bt.Click


        建屋仕様設定_計算()


    End Sub
    Private Sub 母屋寸法変更Bt_Click(sender As Object, e As EventArgs) Handles 母屋寸法変更Bt.Click


        ' The flag is 0 until 建屋仕様設定_計算 has run, so the user must run the building calculation
        ' first.
        If Tera計算k1.建屋仕様設定_再計算Bt_Chk = 0 Then
            MsgBox("建屋計算（再）を先に押してください")
            Exit Sub
        End If


        Dim 母屋投影面積 As Double = CDbl(建屋_母屋投影面積Tb.Text)

        Dim 母屋縦寸法 As Double = CDbl(計算母屋縦寸法Tb.Text)

        ' Keeps the projected area fixed and derives the width from the depth the user entered,
        ' truncated to one decimal. Example: 3000 / 45 = 66.66…, which becomes 66.6.
        Dim 母屋横寸法 As Double = Int(母屋投影面積 / 母屋縦寸法 * 10.0#) / 10.0#
        計算母屋横寸法Tb.Text = 母屋横寸法


    End Sub
    Private Sub 建屋仕様設定_計算()


        建屋40パターン設定()



        ' Set only after the 40 patterns and their chart have been produced.
        Tera計算k1.建屋仕様設定_再計算Bt_Chk = 1


    End Sub
    ''' <summary>
    ''' Sets the starting conditions, elevation and annex sizes before the grid is built, because
    ''' each pattern row reads the Tera計算k1 values they leave behind.
    ''' </summary>
    Private Sub 建屋40パターン設定()

        建屋計算初期条件()


        建屋立面寸法()

        別棟寸法()


        '別棟有無　階数　庇有無　面数　寸法　投影面積　床面積　高さ　縦　横　面積


        建屋40パターン計算Dgv作成()


        建屋40パターン図表表示()

    End Sub
    ''' <summary>
    ''' Creates 35 named columns and 40 rows, then calls 建屋40パターン計算 once for each combination. The
    ''' loops give 2 annex × 5 floors × 2 eave types × 2 eave-face counts = 40. The shared Tera計算k1
    ''' fields are set before each call.
    ''' </summary>
    Private Sub 建屋40パターン計算Dgv作成()

        Dim 列名() As String = {"連番", "別棟区分", "階数", "庇種類", "庇面数",
                             "計算基礎面積",
                             "バース組込A幅", "バース組込A奥行", "バース組込A面積",
                             "バース組込B幅", "バース組込B奥行", "バース組込B面積", "バース組込AB面積計",
                             "母屋横寸法", "母屋縦寸法", "母屋高さ", "母屋延べ面積", "母屋投影面積",
                             "庇A面積", "庇A幅", "庇A奥行",
            "庇B面積", "庇B幅", "庇B奥行",
                            "庇投影加算面積",
                             "母屋と庇投影面積計", "別棟床面積", "別棟投影面積", "別棟仮想階数", "別棟仮想床面積",
                             "別棟横寸法", "別棟縦寸法", "別棟高さ",
            "建屋合計面積", "建屋合計投影面積"}

        Dim Idx As Integer = 0

        With 建屋40パターン計算Dgv

            .Columns.Clear()

            ' Column order must match the order in which 建屋40パターン計算 writes cells. Only the annex
            ' column (index 1) is wider.
            For Idx = 0 To 34

                .Columns.Add("clm" & Chr(Idx), 列名(Idx))
                If Idx = 1 Then
                    .Columns(Idx).Width = 60

                Else
                    .Columns(Idx).Width = 40

                End If

            Next

            For i = 0 To 39
                .Rows.Add()

            Next


        End With

        ' 連番 starts at 0 and is increased before each call, so patterns are numbered 1 to 40. Each
        ' number maps to grid row 連番 - 1.
        Dim 連番 As Integer
        Dim 別棟区分index As Integer
        Dim 階数Index As Integer
        Dim 庇種類Index As Integer
        Dim 庇面数Index As Integer


        For 別棟区分index = 1 To 2
            If 別棟区分index = 1 Then
                Tera計算k1.別棟区分 = "別棟無し"
            End If
            If 別棟区分index = 2 Then
                Tera計算k1.別棟区分 = "別棟有り"
            End If

            For 階数Index = 1 To 5

                If 階数Index = 1 Then Tera計算k1.階数 = 1.0#
                If 階数Index = 2 Then Tera計算k1.階数 = 2.0#
                If 階数Index = 3 Then Tera計算k1.階数 = 3.0#
                If 階数Index = 4 Then Tera計算k1.階数 = 4.0#
                If 階数Index = 5 Then Tera計算k1.階数 = 5.0#

                For 庇種類Index = 1 To 2

                    If 庇種類Index = 1 Then Tera計算k1.庇種類 = "有り"
                    If 庇種類Index = 2 Then Tera計算k1.庇種類 = "組込"

                    For 庇面数Index = 1 To 2
                        If 庇面数Index = 1 Then Tera計算k1.庇面数 = 1.0#
                        If 庇面数Index = 2 Then Tera計算k1.庇面数 = 2.0#

                        連番 = 連番 + 1

                        建屋40パターン計算(連番, Tera計算k1.別棟区分, Tera計算k1.階数, Tera計算k1.庇種類, Tera計算k1.庇面数)


                    Next

                Next


            Next

        Next


    End Sub
    ''' <summary>
    ''' Computes one layout and writes it as a row. Each step adds to a per-floor area: lifts and
    ''' stairs only for two or more floors, then firewalls, outer-wall dead space and columns. The
    ''' depth and width are recomputed as the area grows, because the later steps depend on them.
    ''' </summary>
    Private Sub 建屋40パターン計算(連番 As Integer, 別棟区分 As String, 階数 As Double, 庇種類 As String, 庇面数 As String)

        建屋40パターン計算値初期化()

        '計算基礎面積

        '別棟無し
        '計算基礎面積＝物流スペース有り
        '別棟有り
        '計算基礎面積＝物流スペース-別棟

        建屋階数と柱寸法()

        Tera計算k1.計算基礎面積 = 0.0#
        If 別棟区分 = "別棟無し" Then
            Tera計算k1.計算基礎面積 = Tera計算k1.別棟無_母屋物流スペース合計
        Else


            Tera計算k1.計算基礎面積 = Tera計算k1.別棟有_母屋物流スペース合計

            ' The annex is sized only if an automated warehouse area exists. Otherwise every annex
            ' field is zeroed so this row's totals add nothing for it.
            If CDbl(PL自動倉庫スペース面積Tb.Text) > 0 Then
                別棟寸法()

            Else
                PL自動倉庫wTb.Text = 0
                PL自動倉庫dTb.Text = 0
                Tera計算k1.別棟建屋床面積 = 0.0#
                Tera計算k1.別棟投影面積 = 0.0#
                Tera計算k1.別棟仮想階数 = 0.0#
                Tera計算k1.別棟仮想床面積 = 0.0#
                Tera計算k1.別棟横寸法 = 0.0#
                Tera計算k1.別棟縦寸法 = 0.0#
                Tera計算k1.別棟高さ = 0.0#
            End If
        End If

        ' Per-floor area, truncated. Example: 9000 over 3 floors gives 3000.
        Dim 計算基礎面積 As Double
        計算基礎面積 = Int(Tera計算k1.計算基礎面積 / 階数)

        'EV、非常階段

        Dim EV_非常階段を含む面積 As Double = 計算基礎面積
        Tera計算k1.EV_面積計 = EV面積(EV_非常階段を含む面積)


        If (階数 >= 2.0#) Then
            EV_非常階段を含む面積 = EV_非常階段を含む面積 + Tera計算k1.EV_面積計
        End If

        Tera計算k1.非常階段面積計 = 非常階段面積(EV_非常階段を含む面積)

        If 階数 >= 2.0# Then
            EV_非常階段を含む面積 = EV_非常階段を含む面積 + Tera計算k1.非常階段面積計
        End If

        Tera計算k1.防火壁面積計 = 防火壁面積(EV_非常階段を含む面積)

        EV_非常階段を含む面積 = EV_非常階段を含む面積 + Tera計算k1.防火壁面積計

        ' The wall dead space below depends on the footprint, so the size is worked out again here
        ' before it is computed.
        Tera計算k1.母屋縦寸法 = 縦寸法算出(EV_非常階段を含む面積)
        Tera計算k1.母屋横寸法 = Int(EV_非常階段を含む面積 / Tera計算k1.母屋縦寸法 * 10.0#) / 10.0#

        Tera計算k1.外壁面デット面積計 = 外壁デット面積(EV_非常階段を含む面積)

        EV_非常階段を含む面積 = EV_非常階段を含む面積 + Tera計算k1.外壁面デット面積計

        Tera計算k1.柱面積計 = 柱面積(EV_非常階段を含む面積)

        EV_非常階段を含む面積 = EV_非常階段を含む面積 + Tera計算k1.柱面積計


        Tera計算k1.母屋縦寸法 = 縦寸法算出(EV_非常階段を含む面積)
        Tera計算k1.母屋横寸法 = Int(EV_非常階段を含む面積 / Tera計算k1.母屋縦寸法 * 10.0#) / 10.0#


        Tera計算k1.母屋組込バース面積 = 0.0#
        Tera計算k1.バース組込A面積 = 0.0#
        Tera計算k1.バース組込B面積 = 0.0#

        ' Built-in berths use the main building's width for face A. Face B runs along the depth
        ' minus A's depth. The per-floor share is rounded up, e.g. 500 / 3 = 166.67, and
        ' Int(167.67) = 167.
        If 庇種類 = "組込" Then
            Tera計算k1.バース組込A幅 = Tera計算k1.母屋横寸法
            Tera計算k1.バース組込A奥行 = CDbl(バース組込A奥行Tb.Text)
            Tera計算k1.バース組込A面積 = Tera計算k1.母屋横寸法 * Tera計算k1.バース組込A奥行

            Tera計算k1.バース組込B面積 = 0.0#
            Tera計算k1.バース組込B幅 = 0.0#
            Tera計算k1.バース組込B奥行 = 0.0#

            If 庇面数 = 2 Then

                Tera計算k1.バース組込B幅 = Tera計算k1.母屋縦寸法 - CDbl(バース組込A奥行Tb.Text)
                Tera計算k1.バース組込B奥行 = CDbl(バース組込B奥行Tb.Text)
                Tera計算k1.バース組込B面積 = Tera計算k1.バース組込B幅 * Tera計算k1.バース組込B奥行

            End If

            Tera計算k1.バース組込AB面積計 = Tera計算k1.バース組込A面積 + Tera計算k1.バース組込B面積
            EV_非常階段を含む面積 = EV_非常階段を含む面積 + Int(Tera計算k1.バース組込AB面積計 / 階数 + 0.999)


        End If

        ' The final size includes any built-in berth, so projected and total floor areas match
        ' what is shown in the grid.
        Tera計算k1.母屋縦寸法 = 縦寸法算出(EV_非常階段を含む面積)

        Tera計算k1.母屋横寸法 = Int(EV_非常階段を含む面積 / Tera計算k1.母屋縦寸法 * 10.0#) / 10.0#

        Tera計算k1.母屋投影面積 = Int(Tera計算k1.母屋縦寸法 * Tera計算k1.母屋横寸法)
        Tera計算k1.母屋延べ面積 = Tera計算k1.母屋投影面積 * 階数
        '庇面積加算


        Tera計算k1.庇投影加算面積 = 0.0#


        ' An outside eave adds half its area to the projected area. Example: width 60 and d1 = 10
        ' give face A 600, which adds 300.
        If 庇種類 = "有り" Then

            Tera計算k1.庇A幅 = Tera計算k1.母屋横寸法
            Tera計算k1.庇A奥行 = CDbl(d1Tb.Text)
            Tera計算k1.庇A面積 = Tera計算k1.母屋横寸法 * CDbl(d1Tb.Text)
            Tera計算k1.庇投影加算面積 = Tera計算k1.庇A面積 / 2.0#

            If 庇面数 = 2 Then
                Tera計算k1.庇B幅 = Tera計算k1.母屋縦寸法 - CDbl(d1Tb.Text)
                Tera計算k1.庇B奥行 = CDbl(d2Tb.Text)
                Tera計算k1.庇B面積 = Tera計算k1.庇B幅 * Tera計算k1.庇B奥行
                Tera計算k1.庇投影加算面積 = Tera計算k1.庇投影加算面積 + Tera計算k1.庇B面積 / 2.0#
            End If
        End If

        ' Rounds up unless the fraction is 0.01 or less. Projected total adds the annex floor
        ' area, and the floor total adds the annex virtual floor area.
        Tera計算k1.母屋と庇投影面積計 = Int(Tera計算k1.母屋投影面積 + Tera計算k1.庇投影加算面積 + 0.99)
        Tera計算k1.建屋合計投影面積 = Tera計算k1.母屋と庇投影面積計 + Tera計算k1.別棟建屋床面積
        Tera計算k1.建屋合計面積 = Tera計算k1.母屋投影面積 * 階数 + Tera計算k1.別棟仮想床面積


        Dim 母屋高さの為の階高 As Double
        Dim Sw As Integer

        Dim irow As Integer = 連番 - 1

        Dim iColumn As Integer = 0

        ' The building height is chosen by floor count from the matching storey-height box.
        If 階数 = 1 Then Tera計算k1.母屋高さ = CDbl(階高1Tb.Text) * 1.0#
        If 階数 = 2 Then Tera計算k1.母屋高さ = CDbl(階高2Tb.Text) * 1.0#
        If 階数 = 3 Then Tera計算k1.母屋高さ = CDbl(階高3Tb.Text) * 1.0#
        If 階数 = 4 Then Tera計算k1.母屋高さ = CDbl(階高4Tb.Text) * 1.0#
        If 階数 = 5 Then Tera計算k1.母屋高さ = CDbl(階高5Tb.Text) * 1.0#

        With 建屋40パターン計算Dgv

            建屋40パターン計算Dgv.Columns(4).Frozen = True

            iColumn = 0
            .Item(iColumn, irow).Value = 連番
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = 別棟区分
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = 階数
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = 庇種類
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = 庇面数


            iColumn = iColumn + 1
            ' Every value is truncated, not rounded, to one decimal. Example: 66.68 shows as 66.6.
            .Item(iColumn, irow).Value = Int(Tera計算k1.計算基礎面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込A幅 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込A奥行 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込A面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込B幅 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込B奥行 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込B面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.バース組込AB面積計 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋横寸法 * 10) / 10.0#

            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋縦寸法 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋高さ * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋延べ面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋投影面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇A面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇A幅 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇A奥行 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇B面積 * 10) / 10.0#

            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇B幅 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇B奥行 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.庇投影加算面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.母屋と庇投影面積計 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟建屋床面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟投影面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟仮想階数 * 10) / 10.0#

            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟仮想床面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟横寸法 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟縦寸法 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.別棟高さ * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.建屋合計面積 * 10) / 10.0#
            iColumn = iColumn + 1
            .Item(iColumn, irow).Value = Int(Tera計算k1.建屋合計投影面積 * 10) / 10.0#


        End With

    End Sub

#End Region

End Class
