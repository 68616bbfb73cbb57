' Sizes picking shelves for four zones, A1, A2, B and C, each in its own private method with a
' flow-rack branch and a medium-shelf branch. Every branch follows the same order. It copies the
' zone's shelf dimensions, level and opening counts, fill rate and area multiplier from form
' controls into the shared Tera計算k1 object, calls the routine for that rack type, and then copies
' the resulting areas, effective opening sizes and volumes back into text boxes. All branches
' reuse the one Tera計算k1 instance, so each one overwrites the inputs and outputs the previous
' branch left there.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' バラA1スペース計算
    ''' </summary>
    Private Sub バラA1スペース計算()
        ' The flow-rack and medium-shelf checks are separate Ifs, not ElseIf, so if both buttons
        ' were checked both blocks would run and the second would overwrite the shared calculator
        ' state.
        If A1フロー棚Rb.Checked Then '出荷フローA1側
            ' All seven inputs are set before the routine call below, and the outputs copied
            ' afterwards are read back from the same Tera計算k1 object.
            Tera計算k1.棚幅 = A1フロー棚幅Cb.Text
            Tera計算k1.棚奥行 = A1フロー棚奥行Cb.Text
            Tera計算k1.棚高 = A1フロー棚高Cb.Text
            Tera計算k1.棚段数 = A1フロー棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = A1フロー棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = A1フロー棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = A1フロー棚_面積倍率Tb.Text
            バラ出荷フロー棚仕様()
            ' These reads follow the call; read before it, they would show whatever the previous
            ' zone or rack type left in Tera計算k1.
            A1フロー棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            A1フロー棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            A1フロー棚_棚当り補充通路面積Tb.Text = Tera計算k1.棚当り補充通路面積
            A1フロー棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            A1フロー棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            A1フロー棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            A1フロー棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            A1フロー棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            A1フロー棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            A1フロー棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
            ' The opening count uses the calculator's own level and per-level values and counts
            ' every level, e.g. 4 openings per level on 5 levels gives 20.
            A1フロー棚_棚当り計算間口数Tb.Text = Tera計算k1.棚段当り間口数 * Tera計算k1.棚段数
        End If
        If A1中量棚Rb.Checked Then
            ' The all-levels option decides whether one level is left out of the opening count.
            If A1中量棚_全段間口指定Rb.Checked Then
                ' String times string makes VB convert both texts to Double, so 5 levels and 4
                ' openings per level give 20; blank or non-numeric text throws
                ' InvalidCastException.
                A1中量棚_棚当り計算間口数Tb.Text = A1中量棚段数Cb.Text * A1中量棚段当り間口数Cb.Text
            Else
                ' Without the all-levels option one level is dropped: 5 levels with 4 openings
                ' each gives (5 - 1) * 4 = 16, and a single level gives 0.
                A1中量棚_棚当り計算間口数Tb.Text = (A1中量棚段数Cb.Text - 1) * A1中量棚段当り間口数Cb.Text
            End If
            Tera計算k1.棚幅 = A1中量棚幅Cb.Text
            Tera計算k1.棚奥行 = A1中量棚奥行Cb.Text
            Tera計算k1.棚高 = A1中量棚高Cb.Text
            Tera計算k1.棚段数 = A1中量棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = A1中量棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = A1中量棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = A1中量棚_面積倍率Tb.Text
            バラ出荷中量棚仕様()
            A1中量棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            A1中量棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            ' Unlike the flow rack, no replenishment-aisle area is shown for this shelf; the value
            ' is zeroed on the shared calculator after the call, so any later reader of
            ' Tera計算k1.棚当り補充通路面積 sees 0.
            Tera計算k1.棚当り補充通路面積 = 0
            A1中量棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            A1中量棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            A1中量棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            A1中量棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            A1中量棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            A1中量棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            A1中量棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
        End If
    End Sub
    ''' <summary>
    ''' バラA2スペース計算
    ''' </summary>
    Private Sub バラA2スペース計算()
        ' Same sequence as the A1 flow rack, fed from the A2 controls; the outputs overwrite
        ' whatever A1 left in Tera計算k1.
        If A2フロー棚Rb.Checked Then '出荷フローA2側
            Tera計算k1.棚幅 = A2フロー棚幅Cb.Text
            Tera計算k1.棚奥行 = A2フロー棚奥行Cb.Text
            Tera計算k1.棚高 = A2フロー棚高Cb.Text
            Tera計算k1.棚段数 = A2フロー棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = A2フロー棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = A2フロー棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = A2フロー棚_面積倍率Tb.Text
            バラ出荷フロー棚仕様()
            A2フロー棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            A2フロー棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            A2フロー棚_棚当り補充通路面積Tb.Text = Tera計算k1.棚当り補充通路面積
            A2フロー棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            A2フロー棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            A2フロー棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            A2フロー棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            A2フロー棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            A2フロー棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            A2フロー棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
            ' As for A1, the count is openings per level times levels taken from the calculator,
            ' with every level counted.
            A2フロー棚_棚当り計算間口数Tb.Text = Tera計算k1.棚段当り間口数 * Tera計算k1.棚段数
        End If
        If A2中量棚Rb.Checked Then
            ' The medium-shelf opening count is computed from the raw control text before any of
            ' it is copied into the calculator.
            If A2中量棚_全段間口指定Rb.Checked Then
                A2中量棚_棚当り計算間口数Tb.Text = A2中量棚段数Cb.Text * A2中量棚段当り間口数Cb.Text
            Else
                A2中量棚_棚当り計算間口数Tb.Text = (A2中量棚段数Cb.Text - 1) * A2中量棚段当り間口数Cb.Text
            End If
            Tera計算k1.棚幅 = A2中量棚幅Cb.Text
            Tera計算k1.棚奥行 = A2中量棚奥行Cb.Text
            Tera計算k1.棚高 = A2中量棚高Cb.Text
            Tera計算k1.棚段数 = A2中量棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = A2中量棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = A2中量棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = A2中量棚_面積倍率Tb.Text
            バラ出荷中量棚仕様()
            A2中量棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            A2中量棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            ' Zeroed after the call as for A1, so the calculator holds 0 for this area once the A2
            ' medium-shelf branch has run.
            Tera計算k1.棚当り補充通路面積 = 0
            A2中量棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            A2中量棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            A2中量棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            A2中量棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            A2中量棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            A2中量棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            A2中量棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
        End If
    End Sub
    ''' <summary>
    ''' バラBスペース計算
    ''' </summary>
    Private Sub バラBスペース計算()
        ' Zone B has the same two independent branches as A1 and A2, driven by the B controls.
        If Bフロー棚Rb.Checked Then
            Tera計算k1.棚幅 = Bフロー棚幅Cb.Text
            Tera計算k1.棚奥行 = Bフロー棚奥行Cb.Text
            Tera計算k1.棚高 = Bフロー棚高Cb.Text
            Tera計算k1.棚段数 = Bフロー棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = Bフロー棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = Bフロー棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = Bフロー棚_面積倍率Tb.Text
            バラ出荷フロー棚仕様()
            Bフロー棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            Bフロー棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            Bフロー棚_棚当り補充通路面積Tb.Text = Tera計算k1.棚当り補充通路面積
            Bフロー棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            Bフロー棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            Bフロー棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            Bフロー棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            Bフロー棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            Bフロー棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            Bフロー棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
            ' For example, 3 openings per level on 6 levels gives 18 openings per rack.
            Bフロー棚_棚当り計算間口数Tb.Text = Tera計算k1.棚段当り間口数 * Tera計算k1.棚段数
        End If
        If B中量棚Rb.Checked Then
            If B中量棚_全段間口指定Rb.Checked Then
                B中量棚_棚当り計算間口数Tb.Text = B中量棚段数Cb.Text * B中量棚段当り間口数Cb.Text
            Else
                ' With the all-levels option off, 6 levels of 3 openings gives (6 - 1) * 3 = 15.
                B中量棚_棚当り計算間口数Tb.Text = (B中量棚段数Cb.Text - 1) * B中量棚段当り間口数Cb.Text
            End If
            Tera計算k1.棚幅 = B中量棚幅Cb.Text
            Tera計算k1.棚奥行 = B中量棚奥行Cb.Text
            Tera計算k1.棚高 = B中量棚高Cb.Text
            Tera計算k1.棚段数 = B中量棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = B中量棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = B中量棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = B中量棚_面積倍率Tb.Text
            バラ出荷中量棚仕様()
            B中量棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            B中量棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            ' Leaves 0 in the shared calculator for the replenishment-aisle area, as in the other
            ' medium-shelf branches.
            Tera計算k1.棚当り補充通路面積 = 0
            B中量棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            B中量棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            B中量棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            B中量棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            B中量棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            B中量棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            B中量棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
        End If
    End Sub
    ''' <summary>
    ''' バラCスペース計算
    ''' </summary>
    Private Sub バラCスペース計算()
        ' Zone C repeats the flow-rack sequence with the C controls, again replacing the
        ' calculator's inputs and outputs.
        If Cフロー棚Rb.Checked Then
            Tera計算k1.棚幅 = Cフロー棚幅Cb.Text
            Tera計算k1.棚奥行 = Cフロー棚奥行Cb.Text
            Tera計算k1.棚高 = Cフロー棚高Cb.Text
            Tera計算k1.棚段数 = Cフロー棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = Cフロー棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = Cフロー棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = Cフロー棚_面積倍率Tb.Text
            バラ出荷フロー棚仕様()
            Cフロー棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            Cフロー棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            Cフロー棚_棚当り補充通路面積Tb.Text = Tera計算k1.棚当り補充通路面積
            Cフロー棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            Cフロー棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            Cフロー棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            Cフロー棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            Cフロー棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            Cフロー棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            Cフロー棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
            Cフロー棚_棚当り計算間口数Tb.Text = Tera計算k1.棚段当り間口数 * Tera計算k1.棚段数
        End If
        ' This branch runs after the flow-rack branch, so if both were checked its inputs would
        ' replace the flow rack's in Tera計算k1.
        If C中量棚Rb.Checked Then
            If C中量棚_全段間口指定Rb.Checked Then
                C中量棚_棚当り計算間口数Tb.Text = C中量棚段数Cb.Text * C中量棚段当り間口数Cb.Text
            Else
                ' A level count of 0 gives a negative result, e.g. (0 - 1) * 4 = -4.
                C中量棚_棚当り計算間口数Tb.Text = (C中量棚段数Cb.Text - 1) * C中量棚段当り間口数Cb.Text
            End If
            Tera計算k1.棚幅 = C中量棚幅Cb.Text
            Tera計算k1.棚奥行 = C中量棚奥行Cb.Text
            Tera計算k1.棚高 = C中量棚高Cb.Text
            Tera計算k1.棚段数 = C中量棚段数Cb.Text
            Tera計算k1.棚段当り間口数 = C中量棚段当り間口数Cb.Text
            Tera計算k1.棚_間口容積充填率 = C中量棚_間口容積充填率Tb.Text
            Tera計算k1.棚計算結果_面積倍率 = C中量棚_面積倍率Tb.Text
            バラ出荷中量棚仕様()
            C中量棚棚当り面積Tb.Text = Tera計算k1.棚当り面積
            C中量棚棚当りPic通路面積Tb.Text = Tera計算k1.棚当りPic通路面積
            ' As in the other medium-shelf branches, the zero is written to the calculator, not to
            ' a C text box.
            Tera計算k1.棚当り補充通路面積 = 0
            C中量棚_棚当り平面積Tb.Text = Tera計算k1.棚当り計算平面積
            C中量棚_間口有効幅Tb.Text = Tera計算k1.間口有効幅
            C中量棚_間口有効奥行Tb.Text = Tera計算k1.間口有効奥行
            C中量棚_間口有効高Tb.Text = Tera計算k1.間口有効高
            C中量棚_間口有効容積Tb.Text = Tera計算k1.間口有効容積
            C中量棚_間口計算容積Tb.Text = Tera計算k1.間口計算容積
            C中量棚_棚当り計算容積Tb.Text = Tera計算k1.棚当り計算容積
        End If
    End Sub

End Class
