' Works out how many shipping containers loose-piece shipments need, using Access SQL and
' DataGridViews. On load it shows the container spec table, rebuilds the TF10 table of loose
' container shipments, summarizes by ship date and computes the effective container volume. It
' then fills the date list, defaulting to the date with the largest third-column value. The start
' button reruns the extraction and the chained summary routines for the chosen date. Changing the
' container type or fill rate recomputes only the volume boxes.
Partial Public Class バラ出荷コンテナ計算F
    Inherits System.Windows.Forms.Form

    Private Sub バラ出荷コンテナ計算F_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        使用期限L.Text = "使用期限：" & 使用期限
        著作権L.Text = "著作権：" & 会社 + " " + 著作権
        ファイル確認()
        ' Both paths are set before any of the query routines below run.
        SoftDataPath = Dat保存Path + "\SoftData"
        MyDB = Dat保存Path + "\SQLによるEIQ分析.accdb"

        'start
        コンテナ容器Dgv表示()
        出荷コンテナの出荷物量抽出()
        出荷日別集計Dgv表示()
        指定出荷日容積集計()
        出荷コンテナ計算容積()
        出荷日Cbを作成()

    End Sub

    Private Sub コンテナ容積計算_開始_Click(sender As Object, e As EventArgs) Handles コンテナ容積計算_開始.Click

        If 出荷日Cb.Text = "" Then
            MsgBox("出荷日を選択してください。")
            Exit Sub
        End If
        ' This one date is rejected before any recomputation starts.
        If 出荷日Cb.Text = "2022/05/14" Then
            MsgBox("データ不足です。他の出荷日を選択")
            Exit Sub
        End If
        出荷コンテナの出荷物量抽出()
        指定出荷日容積集計()
        指定出荷日_出荷先別バラ容積Dgv表示()
        出荷先別_コンテナ数集計Dgv表示()

        Iランク各アイテム数()
        Eランク各発送先数()
        出荷コンテナ容積EIQDgv表示()

        コンテナ容積計算コンテナ数Dgv表示()

        コンテナPL積載数計算()


        ' The flag alternates between 0 and 1, so the result panel switches between grey and
        ' yellow-green on every completed run.
        If コンテナ数計算結果chk = 0 Then
            コンテナ数計算結果Panel.BackColor = Color.LightGray
            GroupBox23.BackColor = Color.LightGray
            コンテナ数計算結果chk = 1
        Else
            コンテナ数計算結果Panel.BackColor = Color.GreenYellow
            GroupBox23.BackColor = Color.GreenYellow
            コンテナ数計算結果chk = 0

        End If


    End Sub

    Private Sub 寸法説明Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 寸法説明Rb.CheckedChanged

        MyPath = Environment.CurrentDirectory
        Dim MyFile As String = ""

        If 寸法説明Rb.Checked = True Then
            MyFile = MyPath + "\オリコン寸法.jpg"
        End If

        If 寸法説明Rb.Checked = False Then
            MyFile = MyPath + "\オリコン.gif"
        End If

        出荷コンテナPb.SizeMode = PictureBoxSizeMode.StretchImage
        ' The previous image is disposed only after the new one is assigned, which releases the
        ' file that Image.FromFile held open.
        Dim oldImage As Image = 出荷コンテナPb.Image
        出荷コンテナPb.Image = Image.FromFile(MyFile)
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub
    Private Sub 閉じるBt_Click(sender As Object, e As EventArgs) Handles 閉じるBt.Click
        Me.Close()
    End Sub

    Private Sub バラ出荷_コンテナ選択Cb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles バラ出荷_コンテナ選択Cb.SelectedIndexChanged

        出荷コンテナ計算容積()
    End Sub

    Private Sub 出荷コンテナ充填率Tb_TextChanged(sender As Object, e As EventArgs) Handles 出荷コンテナ充填率Tb.TextChanged

        出荷コンテナ計算容積()
    End Sub
    Private Sub 出荷日Cbを作成()
        ' The grid is refilled from whatever MySQL and MyTable last held, so this must run after
        ' the routine that set them.
        MyDgv = 作業Dgv

        DGV高速表示(MyDgv, MySQL, MyTable)
        ' Looping from 0 to RowCount - 2 leaves out the grid's last row.
        Dim Kans As Integer = 作業Dgv.RowCount - 2
        Dim A空き寸法 As String = ""
        Dim B As Double

        With 出荷日Cb
            .DropDownStyle = ComboBoxStyle.DropDownList
            .Items.Clear()
            .BackColor = Color.PeachPuff
            For i = 0 To Kans
                .Items.Add(作業Dgv.Item(0, i).Value)

                ' B starts at 0, so the date with the largest value wins and a tie keeps the
                ' earlier date. If no value is above 0, the text stays empty.
                If B < CDbl(作業Dgv.Item(2, i).Value) Then
                    A空き寸法 = 作業Dgv.Item(0, i).Value
                    B = 作業Dgv.Item(2, i).Value

                End If
            Next
            .Text = A空き寸法
        End With

    End Sub

    Private Sub 出荷コンテナ計算容積()

        If Not IsNumeric(出荷コンテナ充填率Tb.Text) Then Exit Sub

        Dim Text1 = バラ出荷_コンテナ選択Cb.Text
        Dim A容積 As Double
        ' Empty or non-numeric text, such as a half-typed rate, leaves both boxes as they are.
        Dim B充填率 As Double = 出荷コンテナ充填率Tb.Text / 100

        If Text1 = "31型" Then A容積 = 0.0329
        If Text1 = "40型" Then A容積 = 0.0372
        If Text1 = "51型" Then A容積 = 0.05
        If Text1 = "60型" Then A容積 = 0.061

        ' Rounds the volume up to four decimals. For 31型 at 80: 0.0329 × 0.8 = 0.02632, then 263.2
        ' + 0.9999 gives Int 264, so the result is 0.0264. An unlisted type leaves A容積 at 0.
        Dim C算出容積 As Double = Int(A容積 * B充填率 * 10000 + 0.9999) / 10000
        内寸容積Tb.Text = A容積
        出荷コンテナ計算容積Tb.Text = C算出容積

    End Sub
    Sub コンテナ容器Dgv表示()

        Dim コンテナ容器 = バラ出荷_コンテナ選択Cb.Text
        Dim B充填率 As Double = 出荷コンテナ充填率Tb.Text / 100

        MyTable = "My_コンテナ仕様"
        MySQL = "SELECT My_コンテナ仕様.* FROM My_コンテナ仕様;"
        DGV高速表示(コンテナ容器Dgv, MySQL, MyTable)

        With コンテナ容器Dgv
            .RowHeadersVisible = False
            .AllowUserToAddRows = False

            ' Assumes the spec table has at least 20 columns.
            For J = 2 To 19
                .Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With


    End Sub
    Private Sub 出荷コンテナの出荷物量抽出()
        Dim MyDate = 出荷日Cb.Text

        ' Old QF10 views and TF10 tables are dropped first, so the create view and SELECT INTO
        ' statements below don't collide with leftovers.
        DEL_Query("QF10_*")
        DEL_table("TF10_*")
        Dim Sql As New List(Of String)
        ' The left join attaches 出荷区分 to each processed EIQ row by row number and keeps rows that
        ' have no match.
        Sql.Add("create view QF10_1 As SELECT T400_EIQ加工データ.*, T000_出荷データ.出荷区分 FROM T400_EIQ加工データ LEFT JOIN T000_出荷データ ON T400_EIQ加工データ.行連番 = T000_出荷データ.行連番;")
        ' Sums the loose quantities per category, date, ranks, item and destination. Only
        ' container-shipment groups with a positive piece count are kept.
        Sql.Add("create view QF10_2 As SELECT QF10_1.出荷区分, QF10_1.出荷日, QF10_1.B行Eランク, QF10_1.B行Iランク, QF10_1.[アイテム], QF10_1.出荷先, Sum(QF10_1.[バラ出荷の行数]) AS 行数, Sum(QF10_1.[バラ出荷のバラ数]) AS バラ数, Sum(QF10_1.[バラ出荷のケース換算]) AS ケース換算, Sum(QF10_1.[バラ出荷のPL換算]) AS PL換算, Sum(QF10_1.[バラ出荷の容積換算]) AS 容積換算, Sum(QF10_1.[バラ出荷の重量換算]) AS 重量換算 FROM QF10_1 GROUP BY QF10_1.出荷区分, QF10_1.出荷日, QF10_1.B行Eランク, QF10_1.B行Iランク, QF10_1.[アイテム], QF10_1.出荷先 HAVING (((QF10_1.出荷区分)=""バラ_出荷コンテナ"") AND ((Sum(QF10_1.[バラ出荷のバラ数]))>0));")
        Sql.Add("Select QF10_2.* INTO TF10_出荷コンテナ物量 From QF10_2;")

        ' The statements run in list order because each depends on the one before.
        Sqlcommands_Add(Sql)

    End Sub
End Class
