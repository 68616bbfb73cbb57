' Sizes the D zone piece-picking shelving. バラDスペース計算 copies the chosen shelf's inputs from its
' boxes into form-level fields, calls the flow-rack or medium-shelf routine, then writes the
' fields that routine filled back to that shelf's result boxes. The routines turn millimetre
' dimensions into floor areas in square metres and slot volumes in cubic metres. The fields must
' be set before each routine runs. The CheckedChanged handlers for A1, A2, B, C and D switch each
' zone's tab control between its flow-rack and medium-shelf pages.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    Private Sub バラDスペース計算()

        If Dフロー棚Rb.Checked Then
            棚幅 = Dフロー棚幅Cb.Text
            棚奥行 = Dフロー棚奥行Cb.Text
            棚高 = Dフロー棚高Cb.Text
            棚段数 = Dフロー棚段数Cb.Text
            棚段当り間口数 = Dフロー棚段当り間口数Cb.Text
            棚_間口容積充填率 = Dフロー棚_間口容積充填率Tb.Text
            棚計算結果_面積倍率 = Dフロー棚_面積倍率Tb.Text

            バラ出荷フロー棚仕様()

            ' These values come from the shared fields that バラ出荷フロー棚仕様 has just filled; the
            ' per-shelf slot count is levels times slots per level.
            Dフロー棚棚当り面積Tb.Text = 棚当り面積
            Dフロー棚棚当りPic通路面積Tb.Text = 棚当りPic通路面積
            Dフロー棚_棚当り補充通路面積Tb.Text = 棚当り補充通路面積
            Dフロー棚_棚当り平面積Tb.Text = 棚当り計算平面積
            Dフロー棚_間口有効幅Tb.Text = 間口有効幅
            Dフロー棚_間口有効奥行Tb.Text = 間口有効奥行
            Dフロー棚_間口有効高Tb.Text = 間口有効高
            Dフロー棚_間口有効容積Tb.Text = 間口有効容積
            ADフロー棚_間口容積充填率Tb.Text = 間口計算容積
            Dフロー棚_棚当り計算容積Tb.Text = 棚当り計算容積
            Dフロー棚_棚当り計算間口数Tb.Text = 棚段当り間口数 * 棚段数

        End If

        If D中量棚Rb.Checked Then

            If D中量棚_全段間口指定Rb.Checked Then
                ' Multiplying two Text strings relies on implicit numeric conversion, so a blank
                ' or non-numeric box throws here before any field is set.
                D中量棚_棚当り計算間口数Tb.Text = D中量棚段数Cb.Text * D中量棚段当り間口数Cb.Text
            Else
                ' When not every level is counted, one level is left out, e.g. 5 levels × 4 slots
                ' gives 16 instead of 20.
                D中量棚_棚当り計算間口数Tb.Text = (D中量棚段数Cb.Text - 1) * D中量棚段当り間口数Cb.Text
            End If

            棚幅 = D中量棚幅Cb.Text
            棚奥行 = D中量棚奥行Cb.Text
            棚高 = D中量棚高Cb.Text
            棚段数 = D中量棚段数Cb.Text
            棚段当り間口数 = D中量棚段当り間口数Cb.Text
            棚_間口容積充填率 = D中量棚_間口容積充填率Tb.Text
            棚計算結果_面積倍率 = D中量棚_面積倍率Tb.Text

            バラ出荷中量棚仕様()

            ' The medium shelf has no replenishment aisle, so that shared field is zeroed rather
            ' than shown.
            D中量棚棚当り面積Tb.Text = 棚当り面積
            D中量棚棚当りPic通路面積Tb.Text = 棚当りPic通路面積
            棚当り補充通路面積 = 0
            D中量棚_棚当り平面積Tb.Text = 棚当り計算平面積
            D中量棚_間口有効幅Tb.Text = 間口有効幅
            D中量棚_間口有効奥行Tb.Text = 間口有効奥行
            D中量棚_間口有効高Tb.Text = 間口有効高
            D中量棚_間口有効容積Tb.Text = 間口有効容積
            D中量棚_間口計算容積Tb.Text = 間口計算容積
            D中量棚_棚当り計算容積Tb.Text = 棚当り計算容積

        End If

    End Sub

    ''' <summary>
    ''' Page 0 holds the flow-rack spec and page 1 the medium-shelf spec; only the page matching the
    ''' radio state stays enabled and selected. Unchecking also raises this event, which switches to
    ''' the medium-shelf page.
    ''' </summary>
    Private Sub A1フロー棚Rb_CheckedChanged(sender As Object, e As EventArgs) Handles A1フロー棚Rb.CheckedChanged

        If A1フロー棚Rb.Checked = True Then
            '　フロー棚--------------------------------------------------
            A1バラ棚Tc.TabPages(0).Enabled = True
            A1バラ棚Tc.SelectedTab = A1フロー棚仕様Tp
            A1バラ棚Tc.TabPages(1).Enabled = False
        Else
            A1バラ棚Tc.TabPages(1).Enabled = True
            A1バラ棚Tc.SelectedTab = A1中量棚仕様Tp
            A1バラ棚Tc.TabPages(0).Enabled = False
        End If
    End Sub

    Private Sub A2フロー棚Rb_CheckedChanged(sender As Object, e As EventArgs) Handles A2フロー棚Rb.CheckedChanged
        If A2フロー棚Rb.Checked = True Then
            '　フロー棚--------------------------------------------------
            A2バラ棚Tc.TabPages(0).Enabled = True
            A2バラ棚Tc.SelectedTab = A2フロー棚仕様Tp
            A2バラ棚Tc.TabPages(1).Enabled = False
        Else
            A2バラ棚Tc.TabPages(1).Enabled = True
            A2バラ棚Tc.SelectedTab = A2中量棚仕様Tp
            A2バラ棚Tc.TabPages(0).Enabled = False
        End If
    End Sub

    Private Sub Bフロー棚Rb_CheckedChanged(sender As Object, e As EventArgs) Handles Bフロー棚Rb.CheckedChanged
        If Bフロー棚Rb.Checked = True Then
            '　フロー棚--------------------------------------------------
            Bバラ棚Tc.TabPages(0).Enabled = True
            Bバラ棚Tc.SelectedTab = Bフロー棚仕様Tp
            Bバラ棚Tc.TabPages(1).Enabled = False
        Else
            Bバラ棚Tc.TabPages(1).Enabled = True
            Bバラ棚Tc.SelectedTab = B中量棚仕様Tp
            Bバラ棚Tc.TabPages(0).Enabled = False
        End If
    End Sub

    Private Sub Cフロー棚Rb_CheckedChanged(sender As Object, e As EventArgs) Handles Cフロー棚Rb.CheckedChanged
        If Cフロー棚Rb.Checked = True Then
            '　フロー棚--------------------------------------------------
            Cバラ棚Tc.TabPages(0).Enabled = True
            Cバラ棚Tc.SelectedTab = Cフロー棚仕様Tp
            Cバラ棚Tc.TabPages(1).Enabled = False
        Else
            Cバラ棚Tc.TabPages(1).Enabled = True
            Cバラ棚Tc.SelectedTab = C中量棚仕様Tp
            Cバラ棚Tc.TabPages(0).Enabled = False
        End If
    End Sub

    Private Sub Dフロー棚Rb_CheckedChanged(sender As Object, e As EventArgs) Handles Dフロー棚Rb.CheckedChanged
        If Dフロー棚Rb.Checked = True Then
            '　フロー棚--------------------------------------------------
            Dバラ棚Tc.TabPages(0).Enabled = True
            Dバラ棚Tc.SelectedTab = Dフロー棚仕様Tp
            Dバラ棚Tc.TabPages(1).Enabled = False
        Else
            Dバラ棚Tc.TabPages(1).Enabled = True
            Dバラ棚Tc.SelectedTab = D中量棚仕様Tp
            Dバラ棚Tc.TabPages(0).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Areas use an 800 mm aisle on both the picking and replenishment sides. For example, width
    ''' 900 and depth 1200 give 1.08 + 0.72 + 0.72 = 2.52 m². With 4 slots per level, slot width is
    ''' (840 − 80 + 20) / 4 = 195. With height 1800 and 5 levels, slot height is (1800 − 420) / 5 =
    ''' 276. The slot volume is then 0.064584 m³, or about 0.0517 m³ at 80 % fill, and about 1.033
    ''' m³ per shelf over 20 slots.
    ''' </summary>
    Private Sub バラ出荷フロー棚仕様()

        棚当り面積 = 棚幅 * 棚奥行 / 1000 ^ 2

        '(2)棚当りPic(ピッキング)通路面積の求め方
        '棚当りPic通路面積　＝　棚の幅　Ｘ　800 ㎜　／　1,000㎜ Ｘ 1,000㎜
        棚当りPic通路面積 = 棚幅 * 800 / 1000 ^ 2

        '(3)棚当り補充通路面積
        '棚当り補充通路面積　＝　棚の幅　Ｘ　800 ㎜　／　1,000㎜ Ｘ 1,000㎜
        棚当り補充通路面積 = 棚幅 * 800 / 1000 ^ 2

        '(4)棚当り計算平面積の計算(棚当り面積+２つの通路面積)
        棚当り計算平面積 = 棚当り面積 + 棚当りPic通路面積 + 棚当り補充通路面積

        '(1)間口(入れ幅)の求め方　有効void率 95% とする　      '(a + b - c) / d 
        Dim 間口計算幅 As Double
        間口計算幅 = 棚幅 - 60
        '(2)有効(純粋)間口の幅の求め方
        '有効(純粋)間口の幅　＝　間口計算幅　ー　棚段当り間口数　X 20 ㎜　
        間口有効幅 = (間口計算幅 - 棚段当り間口数 * 20 + 20) / 棚段当り間口数

        '(3)有効(純粋)間口の奥行の求め方
        '有効(純粋)間口の奥行　＝　棚奥行
        間口有効奥行 = 棚奥行

        '(4)有効(純粋)間口の高さの求め方
        '有効(純粋)間口高さ　＝(　棚高　ー (80 ㎜ X　棚段数　＋　20 ㎜ ) )　/　棚段数
        間口有効高 = (棚高 - (80 * 棚段数 + 20)) / 棚段数

        '(5)間口容積の計算　（いったん1掛け)
        '間口有効容積　＝　間口有効幅　Xs 間口有効奥行　Ｘ　間口有効高　／　1000㎜ x 1000㎜ x 1000㎜
        間口有効容積 = 間口有効幅 * 間口有効奥行 * 間口有効高 / 1000 ^ 3

        '(6)間口計算容積の計算
        間口計算容積 = 間口有効容積 * (棚_間口容積充填率 / 100)

        '(7)棚当り計算容積の計算
        棚当り計算容積 = 間口計算容積 * 棚段数 * 棚段当り間口数

    End Sub

    ''' <summary>
    ''' Only one 600 mm picking aisle is added, so width 900 gives a 0.54 m² aisle. Int(x + 0.5)
    ''' rounds the positive slot sizes to the nearest millimetre. For example, (840 − 40) / 4 gives
    ''' 200 mm, and (1800 − 330) / 5 gives 294 mm.
    ''' </summary>
    Private Sub バラ出荷中量棚仕様()
        '(1)棚当り面積の計算
        棚当り面積 = 棚幅 * 棚奥行 / 1000 ^ 2
        '(2)棚当りPic(ピッキング)通路面積の求め方
        '棚当りPic通路面積　＝　棚の幅　Ｘ　600 ㎜　／　1,000㎜ Ｘ 1,000㎜
        棚当りPic通路面積 = 棚幅 * 600 / 1000 ^ 2
        '(3)棚当り補充通路面積の求め方
        '２つの通路面積はなし
        '(4)棚当り計算平面積の計算(棚当り面積+２つの通路面積)
        棚当り計算平面積 = 棚当り面積 + 棚当りPic通路面積
        '(5)間口有効計算幅の計算
        '有効(純粋)間口の幅　＝　間口計算幅　ー　棚段当り間口数　X 10 ㎜　
        '前面開口率80％とする。
        Dim 間口計算幅 As Double
        間口計算幅 = 棚幅 - 60
        '(間口計算幅 - 棚段当り間口数 x 10 ㎜) / 棚段当り間口数
        間口有効幅 = Int((間口計算幅 - 棚段当り間口数 * 10) / 棚段当り間口数 + 0.5)
        '(6)間口有効奥行の計算
        間口有効奥行 = 棚奥行
        '(7)間口有効高さの計算　1段当り約40㎜
        '(棚高　－　(130 ㎜ ＋ 棚段数 X 40 ㎜))　÷　棚段数
        間口有効高 = Int((棚高 - (130 + 棚段数 * 40)) / 棚段数 + 0.5)
        '(5)間口容積の計算
        '間口有効容積　＝　間口有効幅　Xs 間口有効奥行　Ｘ　間口有効高　／　1000㎜ x 1000㎜ x 1000㎜
        間口有効容積 = 間口有効幅 * 間口有効奥行 * 間口有効高 / 1000 ^ 3
        '(6)間口計算容積の計算
        間口計算容積 = 間口有効容積 * (棚_間口容積充填率 / 100)
        '(7)棚当り計算容積の計算
        棚当り計算容積 = 間口計算容積 * 棚段数 * 棚段当り間口数

    End Sub
End Class
