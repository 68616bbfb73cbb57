' Sizes a distribution-center site from a chosen building pattern and shows the result on the
' form. 敷地計算開始 runs 敷地計算, which applies one-time defaults and looks up the matching row of a
' 40-row pattern grid into the shared Tera計算k1 object. It then switches the layout picture and
' visible fields, and derives the site area from the coverage ratio and a site rectangle in the
' main building's proportion. Finally it fills in the aisle widths and the summary figures.
' Tera計算k1 carries all values between the steps, and its flags record that defaults were applied
' and that the site calculation has run, which the resize button requires.
Option Explicit On
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the site area fixed while the user edits the depth: the width becomes area divided by
    ''' depth, truncated to one decimal, so area 5000 and depth 60 give Int(833.33...)/10 = 83.3.
    ''' The text box values convert implicitly to numbers, so a non-numeric depth throws on
    ''' conversion. Afterwards the aisles are recomputed from the new width and depth pair.
    ''' </summary>
    Private Sub 敷地寸法変更再表示Bt_Click(sender As Object, e As EventArgs) Handles 敷地寸法変更再表示Bt.Click
        ' Only 敷地計算開始 sets this flag, so this guard ensures 敷地面積 and the pattern dimensions exist
        ' before they are used.
        If Tera計算k1.敷地計算Bt_Chk = 0 Then
            MsgBox("敷地計算を先に押してください")
            Exit Sub
        End If
        敷地横全寸Tb.Text = Int(Tera計算k1.敷地面積 / 敷地縦全寸Tb.Text * 10) / 10
        敷地通路計算()

    End Sub
    ''' <summary>
    ''' Derives the X aisle from the values currently shown in the text boxes rather than from the
    ''' Tera計算k1 fields.
    ''' </summary>
    Sub 敷地再計算()


        通路XTb.Text = 敷地横全寸Tb.Text - (x1Tb.Text - x2Tb.Text - x3Tb.Text - x4Tb.Text) - PL自動倉庫wTb.Text - 母屋横寸法Tb.Text

    End Sub
    ''' <summary>
    ''' Entry point for a full site calculation; the flag is raised only after 敷地計算 returns, so an
    ''' exception inside it leaves the resize button blocked.
    ''' </summary>
    Private Sub 敷地計算開始()     '2022.11.20

        敷地計算()
        Tera計算k1.敷地計算Bt_Chk = 1

    End Sub

    ''' <summary>
    ''' Order matters: defaults come first, then the pattern lookup that fills Tera計算k1, then the
    ''' display switch, and only then the area and rectangle that depend on the looked-up
    ''' dimensions.
    ''' </summary>
    Private Sub 敷地計算()
        敷地仕様初期設定()  'x3,x4,y3,y4,d1,d2
        建屋40パターンより抽出()
        図とTextBox表示()
        バース組込A奥行Tb.Text = Tera計算k1.バース組込A奥行
        ' d1c starts as the built-in bay depth; 敷地通路計算 below replaces it with the canopy A depth
        ' when the canopy option is selected.
        Tera計算k1.d1c = Tera計算k1.バース組込A奥行

        母屋横寸法Tb.Text = Tera計算k1.母屋横寸法
        母屋縦寸法Tb.Text = Tera計算k1.母屋縦寸法

        ' Site area is the total projected building area divided by the coverage ratio, e.g. 3000
        ' / (60 / 100) = 5000.
        Tera計算k1.敷地面積 = Tera計算k1.建屋合計投影面積 / (建蔽率Cb.Text / 100)
        Dim WX As Double
        Dim WY As Double
        ' Grows a rectangle in the main building's width-to-depth proportion one step at a time,
        ' using the shared counter Tera計算k1.i, until it covers the site area. With ratios 2 and 1
        ' and area 5000, step 50 gives 100 × 50 = 5000, which ends the loop. If the area is not
        ' reached within 500000 steps, WX and WY keep the last step's values.
        For Tera計算k1.i = 1 To 500000
            WX = Tera計算k1.i * Tera計算k1.母屋縦横対比W
            WY = Tera計算k1.i * Tera計算k1.母屋縦横対比d
            Dim WXY As Double = WX * WY
            If WXY >= Tera計算k1.敷地面積 Then
                ' Depth is recut from the area and the found width and floored to whole units, so
                ' WX × WY may fall slightly below the area; in the example Int(5000 / 100) = 50.
                WY = Int(Tera計算k1.敷地面積 / WX)
                Exit For
            End If
        Next

        敷地横全寸Tb.Text = WX
        敷地縦全寸Tb.Text = WY
        敷地通路計算()
        敷地諸元表()


    End Sub
    ''' <summary>
    ''' Each aisle width is what remains of the site after the main building and its margins X1/X2
    ''' or y1/y2. With an annex, its width plus x4 or y4 is also removed on the side where it
    ''' stands. If no annex option is checked, WX and WY stay 0 and the aisle boxes are left
    ''' unchanged.
    ''' </summary>
    Private Sub 敷地通路計算()
        Dim WX As Double = 0         '通路X寸法の初期化
        Dim WY As Double = 0         '通路Y寸法の初期化
        If 別棟無Rb.Checked Then
            WX = 敷地横全寸Tb.Text - (Tera計算k1.母屋横寸法 + Tera計算k1.X1 + Tera計算k1.X2)         '通路X寸法
            WY = 敷地縦全寸Tb.Text - (Tera計算k1.母屋縦寸法 + Tera計算k1.y1 + Tera計算k1.y2)         '通路Y寸法
            通路XTb.Text = WX
            通路YTb.Text = WY
        End If

        'A棟（横方向配置）の設定
        If 別棟ARb.Checked Then
            'PL自動倉庫の設定を先に寸法を入れる
            PL自動倉庫wTb.Text = Tera計算k1.別棟横寸法
            PL自動倉庫dTb.Text = Tera計算k1.別棟縦寸法
            ' Annex A is placed horizontally, so only the X aisle loses the annex width and x4;
            ' the Y aisle is computed as in the no-annex case.
            WX = 敷地横全寸Tb.Text - (Tera計算k1.母屋横寸法 + Tera計算k1.X1 + Tera計算k1.X2 + Tera計算k1.別棟横寸法 + Tera計算k1.x4)         '通路X寸法
            WY = 敷地縦全寸Tb.Text - (Tera計算k1.母屋縦寸法 + Tera計算k1.y1 + Tera計算k1.y2)         '通路Y寸法
            通路XTb.Text = WX
            通路YTb.Text = WY
        End If


        ' B棟（縦方向配置）の設定
        If 別棟BRb.Checked Then
            PL自動倉庫wTb.Text = Tera計算k1.別棟横寸法
            PL自動倉庫dTb.Text = Tera計算k1.別棟縦寸法
            WX = 敷地横全寸Tb.Text - (Tera計算k1.母屋横寸法 + Tera計算k1.X1 + Tera計算k1.X2)         '通路X寸法
            ' Annex B takes its horizontal dimension 別棟横寸法 from the Y direction, matching how
            ' 敷地仕様初期設定 builds y4 from the same field.
            WY = 敷地縦全寸Tb.Text - (Tera計算k1.母屋縦寸法 + Tera計算k1.y1 + Tera計算k1.y2 + Tera計算k1.別棟横寸法 + Tera計算k1.y4)         '通路Y寸法
            通路XTb.Text = WX
            通路YTb.Text = WY
        End If

        '  建屋内庇の設定
        If 庇有りRb.Checked Then
            ' Canopy sizes from the pattern are copied both to the text boxes and to Tera計算k1; the
            ' second canopy is set only for two bay faces, so with one face w2/d2 keep their
            ' earlier values.
            If バース1面Rb.Checked Then                      ' 建屋内庇配置 内庇1
                w1Tb.Text = Tera計算k1.庇A幅
                Tera計算k1.w1 = Tera計算k1.庇A幅
                d1Tb.Text = Tera計算k1.庇A奥行
                Tera計算k1.d1 = Tera計算k1.庇A奥行
                Tera計算k1.d1c = Tera計算k1.庇A奥行
            Else                                              '庇2面に設定 内庇2 W1
                w1Tb.Text = Tera計算k1.庇A幅
                Tera計算k1.w1 = Tera計算k1.庇A幅
                d1Tb.Text = Tera計算k1.庇A奥行
                Tera計算k1.d1 = Tera計算k1.庇A奥行
                Tera計算k1.d1c = Tera計算k1.庇A奥行
                w2Tb.Text = Tera計算k1.庇B幅
                Tera計算k1.w2 = Tera計算k1.庇B幅
                d2Tb.Text = Tera計算k1.庇B奥行
                Tera計算k1.d2 = Tera計算k1.庇B奥行
                Tera計算k1.d2c = Tera計算k1.庇B奥行
            End If
        End If

        組込バースXTb.Text = 0        '初期設定
        組込バースYTb.Text = 0

        ' Built-in bay lengths are the aisle widths plus 7. One bay face fills only Y, two faces
        ' fill both X and Y, and otherwise both stay at the 0 set just above.
        If バース建屋組込Rb.Checked Then               '建屋に組み込んでいるとき
            If バース1面Rb.Checked Then
                組込バースYTb.Text = WY + 7
            Else
                組込バースXTb.Text = WX + 7
                組込バースYTb.Text = WY + 7
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies the looked-up areas and heights to the summary boxes, then recomputes the site area
    ''' with the same formula as 敷地計算 so the summary follows the current coverage choice.
    ''' </summary>
    Private Sub 敷地諸元表()

        敷地面積_母屋投影面積Tb.Text = Tera計算k1.母屋投影面積
        庇投影面積換算Tb.Text = Tera計算k1.庇投影加算面積
        母屋投影面積計Tb.Text = Tera計算k1.母屋と庇投影面積計
        別棟投影面積Tb.Text = Tera計算k1.別棟投影面積
        建屋合計投影面積Tb.Text = Tera計算k1.建屋合計投影面積

        母屋延べ床面積Tb.Text = Tera計算k1.母屋延べ面積
        別当延べ床面積Tb.Text = Tera計算k1.別棟仮想床面積
        全延べ床面積Tb.Text = Tera計算k1.建屋合計面積

        母屋全高Tb.Text = Tera計算k1.母屋高さ
        別棟全高1Tb.Text = Tera計算k1.別棟高さ

        ' The displayed area is truncated to one decimal, but the untruncated value stays in
        ' Tera計算k1 and feeds the floor-area ratio.
        Tera計算k1.敷地面積 = Tera計算k1.建屋合計投影面積 / (建蔽率Cb.Text / 100)
        敷地面積Tb.Text = Int(Tera計算k1.敷地面積 * 10) / 10

        建蔽率Tb.Text = 建蔽率Cb.Text

        '容積率の計算
        Dim 容積率 As Double
        容積率 = 全延べ床面積Tb.Text / Tera計算k1.敷地面積
        容積率Tb.Text = Int(容積率 * 100 + 0.999)
        ' The ratio is shown as a percentage rounded up by adding 0.999 before Int: total floor
        ' 7000 over area 5000 gives Int(140.999) = 140, while a ratio of 1.2345 becomes 124. Above
        ' 200 percent the warning label is shown, otherwise it is hidden.
        If Int(容積率 * 100 + 0.999) > 200 Then
            容積率注意Lb.Visible = True
        Else
            容積率注意Lb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' One-time defaults: once 敷地面積条件初期Chk is 1, the user's option choices are left alone on later
    ''' runs.
    ''' </summary>
    Private Sub 敷地仕様初期設定()

        If Tera計算k1.敷地面積条件初期Chk = 1 Then Exit Sub
        別棟無Rb.Checked = True
        F1Rb.Checked = True
        庇有りRb.Checked = True
        バース1面Rb.Checked = True
        建蔽率Cb.Text = "60"

        バース組込A奥行Tb.Text = Tera計算k1.d1
        d2cTb.Text = Tera計算k1.d2c

        ' x4 and y4 are built from 別棟横寸法 as it stands before this run's pattern lookup, that is,
        ' from the previous lookup or its initial value.
        Tera計算k1.y4 = Tera計算k1.y3 + Tera計算k1.別棟横寸法
        y4Tb.Text = Tera計算k1.y4
        Tera計算k1.x4 = Tera計算k1.x3 + Tera計算k1.別棟横寸法
        x4Tb.Text = Tera計算k1.x4

        ' d1 is shown in the A depth box before being set to 7 here, so that box first receives
        ' the earlier value; 敷地計算 later overwrites it with the looked-up depth.
        Tera計算k1.d1 = 7
        Tera計算k1.d1c = Tera計算k1.d1
        Tera計算k1.d2 = Tera計算k1.d1
        Tera計算k1.d2c = Tera計算k1.d2
        Tera計算k1.敷地面積条件初期Chk = 1

    End Sub

    ''' <summary>
    ''' Turns the option buttons into four keys and takes the first grid row that matches all of
    ''' them.
    ''' </summary>
    Private Sub 建屋40パターンより抽出()
        ' If no floor option is checked, 階数 keeps its previous value.
        If F1Rb.Checked Then
            Tera計算k1.階数 = 1
        End If
        If F2Rb.Checked Then
            Tera計算k1.階数 = 2
        End If
        If F3Rb.Checked Then
            Tera計算k1.階数 = 3
        End If
        If F4Rb.Checked Then
            Tera計算k1.階数 = 4
        End If
        If F5Rb.Checked Then
            Tera計算k1.階数 = 5
        End If
        If 別棟無Rb.Checked Then
            Tera計算k1.別棟区分 = "別棟無し"
        Else
            Tera計算k1.別棟区分 = "別棟有り"
        End If

        If 庇有りRb.Checked Then
            Tera計算k1.庇種類 = "有り"
        Else
            Tera計算k1.庇種類 = "組込"
        End If
        If バース1面Rb.Checked Then
            Tera計算k1.庇面数 = 1
        Else
            Tera計算k1.庇面数 = 2
        End If

        Dim wX As Integer

        ' Freezing column 4 keeps columns 0 through 4, the pattern number and the four keys, in
        ' view while scrolling sideways.
        With 建屋40パターン計算Dgv
            建屋40パターン計算Dgv.Columns(4).Frozen = True            '列固定 最後の列変数
            Dim i As Integer
            ' Only rows 0 to 39 are scanned, so the grid must hold at least 40 rows and 35
            ' columns. The keys are floors in column 2, annex in column 1, canopy type in column 3
            ' and face count in column 4, compared to the cell values with late-bound conversion.
            ' If no row matches, every Tera計算k1 value keeps what the last match stored.
            For i = 0 To 39
                If Tera計算k1.階数 = .Item(2, i).Value Then
                    If Tera計算k1.別棟区分 = .Item(1, i).Value Then
                        If Tera計算k1.庇種類 = .Item(3, i).Value Then

                            If Tera計算k1.庇面数 = .Item(4, i).Value Then
                                wX = CType(.Item(0, i).Value, Integer)          ' パターン
                                ' Columns 5 to 34 map one-to-one onto the Tera計算k1 fields in the
                                ' order below; CType throws if a cell holds non-numeric text.
                                Tera計算k1.計算基礎面積 = CType(.Item(5, i).Value, Double)       '計算基礎面積
                                Tera計算k1.バース組込A幅 = CType(.Item(6, i).Value, Double)      'バース組込A幅
                                Tera計算k1.バース組込A奥行 = CType(.Item(7, i).Value, Double)    'バース組込A奥行
                                Tera計算k1.バース組込A面積 = CType(.Item(8, i).Value, Double)    'バース組込A面積
                                Tera計算k1.バース組込B幅 = CType(.Item(9, i).Value, Double)      'バース組込B幅
                                Tera計算k1.バース組込B奥行 = CType(.Item(10, i).Value, Double)   'バース組込B奥行
                                Tera計算k1.バース組込B面積 = CType(.Item(11, i).Value, Double)  'バース組込B面積
                                Tera計算k1.バース組込AB面積計 = CType(.Item(12, i).Value, Double)       'バース組込面積計

                                Tera計算k1.母屋横寸法 = CType(.Item(13, i).Value, Double)        '母屋横寸法
                                Tera計算k1.母屋縦寸法 = CType(.Item(14, i).Value, Double)        '母屋縦寸法
                                Tera計算k1.母屋高さ = CType(.Item(15, i).Value, Double)          '母屋高さ
                                Tera計算k1.母屋延べ面積 = CType(.Item(16, i).Value, Double)      '母屋延べ床面積
                                Tera計算k1.母屋投影面積 = CType(.Item(17, i).Value, Double)      '母屋投影面積

                                Tera計算k1.庇A面積 = CType(.Item(18, i).Value, Double)           '庇面積
                                Tera計算k1.庇A幅 = CType(.Item(19, i).Value, Double)             '庇 幅
                                Tera計算k1.庇A奥行 = CType(.Item(20, i).Value, Double)           '庇 奥行

                                Tera計算k1.庇B面積 = CType(.Item(21, i).Value, Double)           '庇面積
                                Tera計算k1.庇B幅 = CType(.Item(22, i).Value, Double)             '庇 幅
                                Tera計算k1.庇B奥行 = CType(.Item(23, i).Value, Double)           '庇 奥行

                                Tera計算k1.庇投影加算面積 = CType(.Item(24, i).Value, Double)   '庇投影加算面積
                                Tera計算k1.母屋と庇投影面積計 = CType(.Item(25, i).Value, Double)   '母屋と庇面積合計

                                Tera計算k1.別棟建屋床面積 = CType(.Item(26, i).Value, Double)   '別棟建屋床面積
                                Tera計算k1.別棟投影面積 = CType(.Item(27, i).Value, Double)      '別棟投影面積
                                Tera計算k1.別棟仮想階数 = CType(.Item(28, i).Value, Double)      '別棟仮想階数
                                Tera計算k1.別棟仮想床面積 = CType(.Item(29, i).Value, Double)        '別棟仮想床面積

                                Tera計算k1.別棟横寸法 = CType(.Item(30, i).Value, Double)             '別棟横寸法
                                Tera計算k1.別棟縦寸法 = CType(.Item(31, i).Value, Double)             '別棟縦寸法
                                Tera計算k1.別棟高さ = CType(.Item(32, i).Value, Double)               '別棟高さ

                                Tera計算k1.建屋合計面積 = CType(.Item(33, i).Value, Double)      '全延べ床面積　BLOCK
                                Tera計算k1.建屋合計投影面積 = CType(.Item(34, i).Value, Double)      '建屋合計投影面積
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next

        End With

    End Sub
    ''' <summary>
    ''' Shows the fields and layout picture for the selected annex, canopy or built-in, and
    ''' face-count options. The three annex blocks are independent, so with no annex option checked
    ''' nothing changes.
    ''' </summary>
    Private Sub 図とTextBox表示()
        If 別棟無Rb.Checked Then
            PL自動倉庫wL.Visible = False
            PL自動倉庫wTb.Visible = False
            PL自動倉庫dL.Visible = False
            PL自動倉庫dTb.Visible = False
            x3L.Visible = False
            x3Tb.Visible = False
            x4L.Visible = False
            x4Tb.Visible = False
            y3L.Visible = False
            y3Tb.Visible = False
            y4L.Visible = False
            y4Tb.Visible = False

            ' With canopies, every built-in bay field is hidden; with one face, the second
            ' canopy's w2/d2 fields are hidden too.
            If 庇有りRb.Checked Then
                d1cL.Visible = False
                バース組込A奥行Tb.Visible = False
                バース組込B奥行Tb.Visible = False
                d2cTb.Visible = False
                組込バースXTb.Visible = False
                組込バースYTb.Visible = False
                If バース1面Rb.Checked Then '建屋内庇配置 内庇1
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.内庇1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                Else
                    建屋と敷地Pb.Image = Nothing        '庇2面に設定 内庇2 W1
                    建屋と敷地Pb.Image = My.Resources.内庇2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                End If
            Else          ' 組込みの時

                ' Built-in with one face shows only the A depth and the Y bay length; two faces
                ' also show the B depth, d2c and the X bay length.
                If バース1面Rb.Checked Then
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.内組1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                    d1cL.Visible = True
                    バース組込A奥行Tb.Visible = True
                    バース組込B奥行Tb.Visible = False
                    d2cTb.Visible = False
                    組込バースXTb.Visible = False
                    組込バースYTb.Visible = True

                Else
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.内組2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                    d1cL.Visible = True
                    バース組込A奥行Tb.Visible = True
                    バース組込B奥行Tb.Visible = True
                    d2cTb.Visible = True
                    組込バースXTb.Visible = True
                    組込バースYTb.Visible = True
                End If
            End If

        End If
        ' Annex A sits horizontally, so its x3/x4 offsets are shown and y3/y4 hidden; the annex B
        ' block below is the mirror case.
        If 別棟ARb.Checked Then
            PL自動倉庫wL.Visible = True
            PL自動倉庫wTb.Visible = True
            PL自動倉庫dL.Visible = True
            PL自動倉庫dTb.Visible = True
            x3L.Visible = True
            x3Tb.Visible = True
            x4L.Visible = True
            x4Tb.Visible = True
            y3L.Visible = False
            y3Tb.Visible = False
            y4L.Visible = False
            y4Tb.Visible = False

            If 庇有りRb.Checked Then
                d1cL.Visible = False
                バース組込A奥行Tb.Visible = False
                バース組込B奥行Tb.Visible = False
                d2cTb.Visible = False
                組込バースXTb.Visible = False
                組込バースYTb.Visible = False
                If バース1面Rb.Checked Then '建屋内庇配置 内庇1
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.A棟庇1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                Else
                    建屋と敷地Pb.Image = Nothing        '庇2面に設定 内庇2 W1
                    建屋と敷地Pb.Image = My.Resources.A棟庇2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                End If
            Else
                ' Built-in bays next to an annex start from the one-face field set; the two-face
                ' branch then adds w2/d2, d2c and the X bay length.
                d1cL.Visible = True
                バース組込A奥行Tb.Visible = True
                バース組込B奥行Tb.Visible = False
                d2cTb.Visible = False
                組込バースXTb.Visible = False
                組込バースYTb.Visible = True


                If バース1面Rb.Checked Then
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.A棟組1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                Else
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.A棟組2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                    d2cTb.Visible = True
                    組込バースXTb.Visible = True
                End If
            End If

        End If
        If 別棟BRb.Checked Then
            PL自動倉庫wL.Visible = True
            PL自動倉庫wTb.Visible = True
            PL自動倉庫dL.Visible = True
            PL自動倉庫dTb.Visible = True
            x3L.Visible = False
            x3Tb.Visible = False
            x4L.Visible = False
            x4Tb.Visible = False
            y3L.Visible = True
            y3Tb.Visible = True
            y4L.Visible = True
            y4Tb.Visible = True

            If 庇有りRb.Checked Then
                d1cL.Visible = False
                バース組込A奥行Tb.Visible = False
                バース組込B奥行Tb.Visible = False
                d2cTb.Visible = False
                組込バースXTb.Visible = False
                組込バースYTb.Visible = False
                If バース1面Rb.Checked Then '建屋内庇配置 内庇1
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.B棟庇1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                Else
                    建屋と敷地Pb.Image = Nothing        '庇2面に設定 内庇2 W1
                    建屋と敷地Pb.Image = My.Resources.B棟庇2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                End If
            Else
                d1cL.Visible = True
                バース組込A奥行Tb.Visible = True
                バース組込B奥行Tb.Visible = False
                d2cTb.Visible = False
                組込バースXTb.Visible = False
                組込バースYTb.Visible = True

                If バース1面Rb.Checked Then
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.B棟組1
                    w2L.Visible = False
                    w2Tb.Visible = False
                    d2L.Visible = False
                    d2Tb.Visible = False
                Else
                    建屋と敷地Pb.Image = Nothing
                    建屋と敷地Pb.Image = My.Resources.B棟組2
                    w2L.Visible = True
                    w2Tb.Visible = True
                    d2L.Visible = True
                    d2Tb.Visible = True
                    d2cTb.Visible = True
                    組込バースXTb.Visible = True
                End If
            End If

        End If
    End Sub

End Class
