Imports OfficeOpenXml

Partial Public Class トラック軌道計算From

    Private Sub トラック軌跡計算_閉じるBt_Click(sender As Object, e As EventArgs) Handles トラック軌跡計算_閉じるBt.Click
        Me.Close()
    End Sub

    Private Sub 閉じるBt_Click(sender As Object, e As EventArgs) Handles 閉じるBt.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 三角関数計算Tpの説明: 1.第1象限で r と y から x、2.第2象限の P1、3.角度変化だけ旋回した P2、
    ''' 4.P1 から xs,ys 離れた P3 が同じだけ旋回した P4
    ''' </summary>
    Private Sub 三角関数_説明開始Bt_Click(sender As Object, e As EventArgs) Handles 三角関数_説明開始Bt.Click
        '１．第1象限 ｒ及びｙよりｘを算出（三平方の定理）
        R = 半計rTb.Text
        YL = yTb.Text
        XL = X座標計算3(R, YL)
        X0 = XL
        Y0 = YL
        xTb.Text = Int(XL + 0.5)
        ' The same radian value is computed twice, once for this box and once inside 角度Tb's
        ' conversion on the next line.
        Radi_Tb.Text = Format(ラジアン計算2(R, X0), "0.0000")
        角度Tb.Text = Format(角度計算(ラジアン計算2(R, X0)), "0.00")

        '２．計算は第2象限であるから、ｘ はマイナス
        X1 = -XL
        Y1 = YL
        Degr1 = 角度計算(ラジアン計算2(R, X1))
        三角関数計算r1Tb.Text = Int(R座標計算3(Y1, X1) + 0.5)
        三角関数計算y1Tb.Text = Int(Y1 + 0.5)
        ' Int floors, so adding 0.5 rounds halves upward even for the negative x of P1: Int(-2.6 +
        ' 0.5) gives -3 and Int(-2.5 + 0.5) gives -2.
        x1Tb.Text = Int(X1 + 0.5)
        y1Tb.Text = Int(Y1 + 0.5)
        着床時P1角度Bt.Text = Format(Degr1, "0.00")
        tanθ_Tb.Text = Format(ラジアン計算4(Degr1), "0.0000")

        '３．角度変化Tb 度旋回すると P2
        Degr2 = Degr1 + 角度変化Tb.Text
        ' P2 keeps radius R and only its angle changes, so P1 and P2 lie on the same circle about
        ' the origin.
        X2 = X座標計算1(Degr2, R)
        Y2 = Y座標計算1(Degr2, R)
        Radi2_Tb.Text = Format(ラジアン計算4(Degr2), "0.0000")
        x2Tb.Text = Int(X2 + 0.5)
        y2Tb.Text = Int(Y2 + 0.5)

        '４．P1 から xs,ys 離れた点 P3 が同じ角度だけ旋回すると P4
        移動点X3 = X1 + xsTb.Text
        移動点Y3 = Y1 + ysTb.Text
        ' P3 has its own radius r3, so it swings on a different circle from P1, but Degr4 below
        ' adds the same 角度変化, so the P1–P3 offset turns as one rigid body.
        Dim r3 As Double = R座標計算3(移動点Y3, 移動点X3)
        Degr3 = 角度計算(ラジアン計算2(r3, 移動点X3))
        x3Tb.Text = Int(移動点X3 + 0.5)
        y3Tb.Text = Int(移動点Y3 + 0.5)
        角度3Tb.Text = Format(Degr3, "0.00")
        Radi3_Tb.Text = Format(ラジアン計算4(Degr3), "0.0000")
        ' 角度変化Tb.Text is a string added to a Double; the text is converted to a number, so
        ' non-numeric text fails here.
        Dim Degr4 As Double = Degr3 + 角度変化Tb.Text
        x4Tb.Text = Int(X座標計算1(Degr4, r3) + 0.5)
        y4Tb.Text = Int(Y座標計算1(Degr4, r3) + 0.5)
        角度4Tb.Text = Format(Degr4, "0.00")
        Radi4_Tb.Text = Format(ラジアン計算4(Degr4), "0.0000")
        Label31.Text = "旋回角度" & 角度変化Tb.Text
    End Sub

    Private Sub トラック寸法読込()
        寸法シート読込(トラック寸法Dgv, "トラック寸法")
    End Sub

    Private Sub セミトレーラ寸法読込()
        寸法シート読込(セミトレーラ寸法Dgv, "セミトレーラ寸法")
    End Sub

    ''' <summary>
    ''' Reads the same sheet as トラック寸法読込, but into the second grid that 車種選択Cb設定2 lists from.
    ''' </summary>
    Private Sub トラック寸法読込2()
        寸法シート読込(トラック寸法2Dgv, "トラック寸法")
    End Sub

    Private Sub 車種選択Cb設定2()
        With 車種選択2Cb
            .Items.Clear()
            ' Starts at grid row 2 because rows 0 and 1 hold the item-name and symbol header rows;
            ' column 1 is the vehicle name.
            For i = 2 To トラック寸法2Dgv.RowCount - 1
                .Items.Add(トラック寸法2Dgv(1, i).Value)
            Next i
            .Text = 車種選択Cb.Text
        End With
    End Sub

    ''' <summary>
    ''' SoftData\トラック寸法.xlsx のシートを見出し行ごと Dgv に写す。
    ''' 1行目が項目名、2行目が記号、3行目から車種（列0 No、列1 車種、列2以降 寸法mm）
    ''' </summary>
    Private Sub 寸法シート読込(ByVal MyDgv As DataGridView, ByVal シート名 As String)
        ' Every call reopens the workbook, so a sheet edited between calls is picked up on the
        ' next read.
        Dim MyFile As New System.IO.FileInfo(Dat保存Path & "\SoftData\トラック寸法.xlsx")
        Using MyPack As ExcelPackage = New ExcelPackage(MyFile)
            Dim MyWorksheet As ExcelWorksheet = MyPack.Workbook.Worksheets(シート名)
            Dim 行数 As Integer = MyWorksheet.Dimension.End.Row
            Dim 列数 As Integer = MyWorksheet.Dimension.End.Column
            With MyDgv
                ' Clearing the columns also empties the rows, so each call rebuilds the grid from
                ' scratch instead of appending.
                .Columns.Clear()
                .RowHeadersVisible = False
                .ColumnHeadersVisible = False
                .AllowUserToAddRows = False
                For j = 1 To 列数
                    .Columns.Add("test1", "")
                Next
                ' Adds all rows at once; sheet cells are 1-based and grid cells 0-based, hence the
                ' j - 1, i - 1 mapping below.
                .Rows.Add(行数)
                For i = 1 To 行数
                    For j = 1 To 列数
                        .Item(j - 1, i - 1).Value = MyWorksheet.Cells(i, j).Value
                    Next
                Next
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                '車種の列と見出しの2行はスクロールしても見えるように
                .Columns(1).Frozen = True
                .Rows(1).Frozen = True
            End With
        End Using
    End Sub

    ''' <summary>
    ''' 選択車種の寸法を読み、旋回中心 R0 と車体の角・車輪の座標を求める。
    ''' 座標は停車位置の後端（ドック）中央を原点、前進方向を +y とする mm。車両は後端を揃えて停車し、
    ''' 直進したのち左へハンドル止めで旋回する。旋回中心は後軸の延長上、外側前輪が最小回転半径 R1 を描く位置。
    ''' Pa～Ph の x1,y1 は旋回中心からの座標（左旋回なので旋回中心は車体の左、第2象限側）。
    ''' </summary>
    Private Sub トラック車体座標計算()
        車種 = 車種選択Cb.Text
        ' If no row matches, the dimension fields keep whatever the previous selection left; if
        ' several match, the last one wins.
        For i = 2 To トラック寸法Dgv.RowCount - 1
            If トラック寸法Dgv(1, i).Value = 車種 Then
                車種選択No = i
                L = トラック寸法Dgv(2, i).Value  '全長
                B1 = トラック寸法Dgv(3, i).Value '全幅
                L1 = トラック寸法Dgv(4, i).Value 'ホイールベース
                L2 = トラック寸法Dgv(5, i).Value 'フロントオーバーハング
                L3 = トラック寸法Dgv(6, i).Value 'リアオーバーハング
                Tf = トラック寸法Dgv(7, i).Value '前輪トレッド
                Tr = トラック寸法Dgv(8, i).Value '後輪トレッド
                R1 = トラック寸法Dgv(9, i).Value '最小回転半径
            End If
        Next
        車体幅Tb.Text = B1
        車体長Tb.Text = L

        '旋回中心：外側前輪（右前輪）までの隣辺 = √(R1² - L1²)、車体中心まではそこからトレッドの半分
        Dim 中心距離 As Double = X座標計算3(R1, L1) - Tf / 2
        直進Y = L3 + 直進
        ' R0 is in dock coordinates, with y 0 at the rear end: the rear axle sits L3 ahead of the
        ' rear end, plus the straight run 直進, and the centre lies 中心距離 left of the body
        ' centreline.
        R0_x = -中心距離
        R0_y = 直進Y

        ' These offsets are relative to the turning centre, with y 0 on the rear axle, unlike R0
        ' above. For example, with 中心距離 4745 and B1 2200, Pa_x1 is 3645 and Pb_x1 is 5845.
        Pa_x1 = 中心距離 - B1 / 2 : Pa_y1 = L1 + L2 '左前角
        Pb_x1 = 中心距離 + B1 / 2 : Pb_y1 = L1 + L2 '右前角
        Pc_x1 = 中心距離 + B1 / 2 : Pc_y1 = -L3     '右後角
        Pd_x1 = 中心距離 - B1 / 2 : Pd_y1 = -L3     '左後角
        Pe_x1 = 中心距離 + Tf / 2 : Pe_y1 = L1      '右前輪（外輪）
        Pf_x1 = 中心距離 - Tf / 2 : Pf_y1 = L1      '左前輪
        Pg_x1 = 中心距離 + Tr / 2 : Pg_y1 = 0       '右後輪
        Ph_x1 = 中心距離 - Tr / 2 : Ph_y1 = 0       '左後輪（内輪）
        極座標(Pa_x1, Pa_y1, Pa_r, Pa_angl, Pa_rad)
        極座標(Pb_x1, Pb_y1, Pb_r, Pb_angl, Pb_rad)
        極座標(Pc_x1, Pc_y1, Pc_r, Pc_angl, Pc_rad)
        極座標(Pd_x1, Pd_y1, Pd_r, Pd_angl, Pd_rad)
        極座標(Pe_x1, Pe_y1, Pe_r, Pe_angl, Pe_rad)
        極座標(Pf_x1, Pf_y1, Pf_r, Pf_angl, Pf_rad)
        極座標(Pg_x1, Pg_y1, Pg_r, Pg_angl, Pg_rad)
        極座標(Ph_x1, Ph_y1, Ph_r, Ph_angl, Ph_rad)

        With トラック車体座標Dgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            For Each 列名 In {"点", "名称", "x", "y", "r", "角度", "ラジアン"}
                .Columns.Add(列名, 列名)
            Next
            ' The R0 row shows dock coordinates and zeros for r, angle and radian, while every P
            ' row shows centre-relative values.
            .Rows.Add("R0", "旋回中心", Int(R0_x + 0.5), Int(R0_y + 0.5), 0, 0, 0)
            .Rows.Add("Pa", "左前角", Int(Pa_x1 + 0.5), Int(Pa_y1 + 0.5), Int(Pa_r + 0.5), Format(Pa_angl, "0.00"), Format(Pa_rad, "0.0000"))
            .Rows.Add("Pb", "右前角", Int(Pb_x1 + 0.5), Int(Pb_y1 + 0.5), Int(Pb_r + 0.5), Format(Pb_angl, "0.00"), Format(Pb_rad, "0.0000"))
            .Rows.Add("Pc", "右後角", Int(Pc_x1 + 0.5), Int(Pc_y1 + 0.5), Int(Pc_r + 0.5), Format(Pc_angl, "0.00"), Format(Pc_rad, "0.0000"))
            .Rows.Add("Pd", "左後角", Int(Pd_x1 + 0.5), Int(Pd_y1 + 0.5), Int(Pd_r + 0.5), Format(Pd_angl, "0.00"), Format(Pd_rad, "0.0000"))
            .Rows.Add("Pe", "右前輪", Int(Pe_x1 + 0.5), Int(Pe_y1 + 0.5), Int(Pe_r + 0.5), Format(Pe_angl, "0.00"), Format(Pe_rad, "0.0000"))
            .Rows.Add("Pf", "左前輪", Int(Pf_x1 + 0.5), Int(Pf_y1 + 0.5), Int(Pf_r + 0.5), Format(Pf_angl, "0.00"), Format(Pf_rad, "0.0000"))
            .Rows.Add("Pg", "右後輪", Int(Pg_x1 + 0.5), Int(Pg_y1 + 0.5), Int(Pg_r + 0.5), Format(Pg_angl, "0.00"), Format(Pg_rad, "0.0000"))
            .Rows.Add("Ph", "左後輪", Int(Ph_x1 + 0.5), Int(Ph_y1 + 0.5), Int(Ph_r + 0.5), Format(Ph_angl, "0.00"), Format(Ph_rad, "0.0000"))
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With
    End Sub

    ''' <summary>旋回中心からの x,y を 斜辺 r、角度、ラジアン に直す（ラジアンは -π～π）</summary>
    Private Sub 極座標(ByVal x As Double, ByVal y As Double, ByRef r As Double, ByRef angl As Double, ByRef rad As Double)
        r = R座標計算3(y, x)
        ' Atan2 puts the rear points, whose y is -L3, at negative angles, so their angles stay
        ' consistent when the rotation angle is added later.
        rad = Math.Atan2(y, x)
        angl = 角度計算(rad)
    End Sub

    ''' <summary>
    ''' 両隣に同じ車種が車両ピッチで後端を揃えて停車している。15度毎に90度まで旋回し、左車の右前角（内側）
    ''' と右車の左前角（外側に振れる後部の側）が車体からどれだけ離れているかを求める（負は接触）。
    ''' 旋回幅は隣の車両の前端線から、旋回中に車体（右前角 Pb）が最も前に出る位置まで。
    ''' </summary>
    Private Sub クリアランス計算()
        ' Recovers the centre offset from R0_x, so トラック車体座標計算 must run first. The neighbours'
        ' corners use the same centre-relative frame: body centres are one 車両ピッチ either side, and
        ' front ends at dock y L minus 直進Y.
        Dim 中心距離 As Double = -R0_x
        左車のPb_X = 中心距離 - 車両ピッチ + B1 / 2
        左車のPb_Y = L - 直進Y
        右車のPa_X = 中心距離 + 車両ピッチ - B1 / 2
        右車のPa_Y = L - 直進Y
        車間1Tb.Text = 車両ピッチ - B1
        車間2Tb.Text = 車両ピッチ - B1

        ' Only the six turned positions are checked; the 0° start is not. The minimum over them is
        ' what the clearance boxes report, rounded half up.
        For 角度 = 15 To 90 Step 15
            Dim 左車C As Double = 車体との距離(左車のPb_X, 左車のPb_Y, 角度)
            Dim 右車C As Double = 車体との距離(右車のPa_X, 右車のPa_Y, 角度)
            Select Case 角度
                Case 15 : 度15の左車C = 左車C : 度15の右車C = 右車C
                Case 30 : 度30の左車C = 左車C : 度30の右車C = 右車C
                Case 45 : 度45の左車C = 左車C : 度45の右車C = 右車C
                Case 60 : 度60の左車C = 左車C : 度60の右車C = 右車C
                Case 75 : 度75の左車C = 左車C : 度75の右車C = 右車C
                Case 90 : 度90の左車C = 左車C : 度90の右車C = 右車C
            End Select
        Next
        車間1クリアランスTb.Text = Int({度15の左車C, 度30の左車C, 度45の左車C, 度60の左車C, 度75の左車C, 度90の左車C}.Min + 0.5)
        車間2クリアランスTb.Text = Int({度15の右車C, 度30の右車C, 度45の右車C, 度60の右車C, 度75の右車C, 度90の右車C}.Min + 0.5)

        '右前角 Pb は90度までの旋回で真上（90度）を通るので、最も前に出るのは旋回中心から Pb_r
        Dim 旋回幅 As Double = 直進Y + Pb_r - L
        前方C = 前方クリアランスTb.Text
        必要旋回幅 = 旋回幅 + 前方C
        旋回幅Tb.Text = Int(旋回幅 + 0.5)
        必要旋回幅Tb.Text = Int(必要旋回幅 + 0.5)
    End Sub

    ''' <summary>
    ''' 旋回中心からの点 (x,y) と、角度だけ旋回した車体との距離。点を逆に回して車体の長方形
    ''' （x: 左側面～右側面、y: 後端～前端）と比べる。長方形の内側なら最も近い辺までの距離を負で返す。
    ''' </summary>
    Private Function 車体との距離(ByVal x As Double, ByVal y As Double, ByVal 角度 As Double) As Double
        Dim r As Double = R座標計算3(y, x)
        ' Turning the point back by 角度 is equivalent to turning the body forward, so the body can
        ' be compared as an unrotated rectangle.
        Dim 点角度 As Double = 角度計算(Math.Atan2(y, x)) - 角度
        Dim px As Double = X座標計算1(点角度, r)
        Dim py As Double = Y座標計算1(点角度, r)
        ' dx and dy are how far the point lies outside the rectangle on each axis, or 0 when it is
        ' within that axis's range. A point 300 past the right side and within the y range gives
        ' dx 300 and dy 0.
        Dim dx As Double = Math.Max(Math.Max(Pd_x1 - px, px - Pc_x1), 0)
        Dim dy As Double = Math.Max(Math.Max(Pc_y1 - py, py - Pa_y1), 0)
        If dx = 0 And dy = 0 Then
            ' Inside the body the smallest margin to any side is returned, negated. For example,
            ' with the left side at 3645 and px at 3700, this gives -55 if no other side is
            ' closer.
            Return -Math.Min(Math.Min(px - Pd_x1, Pc_x1 - px), Math.Min(py - Pc_y1, Pa_y1 - py))
        End If
        ' Outside the body, this is the distance to the nearest edge, or to the nearest corner
        ' when both dx and dy are positive.
        Return R座標計算3(dy, dx)
    End Function

    ''' <summary>
    ''' 軌跡図の縮尺座標（ピクセル）。旋回中心を 中心座標X,Y に置き、mm に倍率を掛け、y は下向き。
    ''' 前方隣接線は y1 が隣の車両の前端線、y が必要旋回幅だけ前の線。
    ''' </summary>
    Private Sub トラック縮尺寸法()
        前方隣接線x1 = 0
        前方隣接線x2 = トラックの軌跡図Pb.Width
        前方隣接線y1 = 縮尺点(0, L - 直進Y).Y
        前方隣接線y = 縮尺点(0, L - 直進Y + 必要旋回幅).Y

        With トラック縮尺Dgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            For Each 列名 In {"点", "X", "Y"}
                .Columns.Add(列名, 列名)
            Next
            ' 縮尺点(0, 0) maps exactly to 中心座標X, 中心座標Y, so the centre row uses those values
            ' directly.
            .Rows.Add("R0", 中心座標X, 中心座標Y)
            .Rows.Add("Pa", 縮尺点(Pa_x1, Pa_y1).X, 縮尺点(Pa_x1, Pa_y1).Y)
            .Rows.Add("Pb", 縮尺点(Pb_x1, Pb_y1).X, 縮尺点(Pb_x1, Pb_y1).Y)
            .Rows.Add("Pc", 縮尺点(Pc_x1, Pc_y1).X, 縮尺点(Pc_x1, Pc_y1).Y)
            .Rows.Add("Pd", 縮尺点(Pd_x1, Pd_y1).X, 縮尺点(Pd_x1, Pd_y1).Y)
            .Rows.Add("Pe", 縮尺点(Pe_x1, Pe_y1).X, 縮尺点(Pe_x1, Pe_y1).Y)
            .Rows.Add("Pf", 縮尺点(Pf_x1, Pf_y1).X, 縮尺点(Pf_x1, Pf_y1).Y)
            .Rows.Add("Pg", 縮尺点(Pg_x1, Pg_y1).X, 縮尺点(Pg_x1, Pg_y1).Y)
            .Rows.Add("Ph", 縮尺点(Ph_x1, Ph_y1).X, 縮尺点(Ph_x1, Ph_y1).Y)
            .Rows.Add("左車Pb", 縮尺点(左車のPb_X, 左車のPb_Y).X, 縮尺点(左車のPb_X, 左車のPb_Y).Y)
            .Rows.Add("右車Pa", 縮尺点(右車のPa_X, 右車のPa_Y).X, 縮尺点(右車のPa_X, 右車のPa_Y).Y)
            .Rows.Add("前方隣接線", 前方隣接線x1 & "～" & 前方隣接線x2, 前方隣接線y)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With
    End Sub

    ''' <summary>旋回中心からの mm 座標を軌跡図のピクセルに直す</summary>
    Private Function 縮尺点(ByVal x As Double, ByVal y As Double) As Point
        ' Screen y grows downward, hence the subtraction. With centre (300, 400) and 倍率 0.02, the
        ' point (1000, 2000) maps to (320, 360).
        Return New Point(Int(中心座標X + x * 倍率 + 0.5), Int(中心座標Y - y * 倍率 + 0.5))
    End Function

    ''' <summary>旋回中心から r、角度 の点を軌跡図のピクセルに直す</summary>
    Private Function 縮尺点(ByVal r As Double, ByVal 角度 As Double, ByVal 旋回角度 As Double) As Point
        ' Adding 旋回角度 turns the point counter-clockwise in mm coordinates, matching a left turn.
        Return 縮尺点(X座標計算1(角度 + 旋回角度, r), Y座標計算1(角度 + 旋回角度, r))
    End Function

    ''' <summary>直進前：後端を揃えて停車した自車と両隣、ドック線と隣の車両の前端線、旋回中心を描く</summary>
    Private Sub トラック軌跡図_旋回前の停車位置()
        Dim Bmp As New Bitmap(トラックの軌跡図Pb.Width, トラックの軌跡図Pb.Height)
        Using g As Graphics = Graphics.FromImage(Bmp)
            g.Clear(Color.White)
            ' Dock y 0 is -直進Y from the turning centre, so this horizontal line marks the rear
            ' ends of all three vehicles.
            g.DrawLine(Pens.Black, 0, 縮尺点(0, -直進Y).Y, Bmp.Width, 縮尺点(0, -直進Y).Y)
            g.DrawLine(Pens.Gray, 前方隣接線x1, 前方隣接線y1, 前方隣接線x2, 前方隣接線y1)
            ' In centre-relative coordinates the own body centre is at -R0_x, and the neighbours
            ' are one pitch to either side.
            For Each 車体中心 In {-R0_x - 車両ピッチ, -R0_x, -R0_x + 車両ピッチ}
                Dim 左上 As Point = 縮尺点(車体中心 - B1 / 2, L - 直進Y)
                Dim 右下 As Point = 縮尺点(車体中心 + B1 / 2, -直進Y)
                Dim 枠 As New Rectangle(左上.X, 左上.Y, 右下.X - 左上.X, 右下.Y - 左上.Y)
                ' The own vehicle is only outlined, so the turning drawing layered on later stays
                ' visible over it.
                If 車体中心 = -R0_x Then
                    g.DrawRectangle(Pens.Blue, 枠)
                Else
                    g.FillRectangle(Brushes.LightGray, 枠)
                    g.DrawRectangle(Pens.DimGray, 枠)
                End If
            Next
            g.DrawLine(Pens.Red, CInt(中心座標X) - 5, CInt(中心座標Y), CInt(中心座標X) + 5, CInt(中心座標Y))
            g.DrawLine(Pens.Red, CInt(中心座標X), CInt(中心座標Y) - 5, CInt(中心座標X), CInt(中心座標Y) + 5)
        End Using
        トラックの軌跡図Pb.Image = Bmp
    End Sub

    ''' <summary>
    ''' 直進後、0度から90度まで15度毎の車体と、右前角・右後角・左後輪の軌跡（円弧）、
    ''' 必要旋回幅の前方隣接線を停車位置の図に重ねて描く
    ''' </summary>
    Private Sub トラック軌跡図_直進旋回()
        Dim 色() As Color = {Color.Blue, Color.DarkCyan, Color.Green, Color.Olive, Color.DarkOrange, Color.Magenta, Color.Red}
        ' Draws onto the image left by トラック軌跡図_旋回前の停車位置, which must run first so that Image is
        ' set.
        Using g As Graphics = Graphics.FromImage(トラックの軌跡図Pb.Image)
            ' Iro indexes 色; the seven angles from 0 to 90 use exactly the seven colours.
            Iro = 0
            For 角度 = 0 To 90 Step 15
                ' The corners are listed front-left, front-right, rear-right, rear-left, so the
                ' polygon traces the body outline without crossing itself.
                Dim 車体() As Point = {縮尺点(Pa_r, Pa_angl, 角度), 縮尺点(Pb_r, Pb_angl, 角度), 縮尺点(Pc_r, Pc_angl, 角度), 縮尺点(Pd_r, Pd_angl, 角度)}
                Using 線 As New Pen(色(Iro))
                    g.DrawPolygon(線, 車体)
                End Using
                Iro += 1
            Next
            Dim 半径() As Double = {Pb_r, Pc_r, Ph_r}
            Dim 初角度() As Double = {Pb_angl, Pc_angl, Ph_angl}
            For k = 0 To 2
                ' The square of side 2r centred on the turning centre bounds the circle swept by
                ' that point.
                Dim 枠 As New Rectangle(Int(中心座標X - 半径(k) * 倍率 + 0.5), Int(中心座標Y - 半径(k) * 倍率 + 0.5), Int(半径(k) * 倍率 * 2 + 0.5), Int(半径(k) * 倍率 * 2 + 0.5))
                '画面の角度は時計回りなので、左旋回（反時計回り）の90度は負の向きに描く
                If 枠.Width > 0 Then g.DrawArc(Pens.Gray, 枠, CSng(-初角度(k)), -90)
            Next
            ' This line sits 必要旋回幅 ahead of the neighbours' front line, as set in トラック縮尺寸法.
            Using 線 As New Pen(Color.Red, 2)
                g.DrawLine(線, 前方隣接線x1, 前方隣接線y, 前方隣接線x2, 前方隣接線y)
            End Using
        End Using
        トラックの軌跡図Pb.Refresh()
    End Sub

End Class
