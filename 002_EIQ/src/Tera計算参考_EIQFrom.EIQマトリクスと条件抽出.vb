' Drives the condition-extraction tab of the EIQ form. It loads the four Access category masters
' into checkbox grids and fills the rank-range boxes from the maximum ranks in T400_EIQ加工データ. It
' then validates the user's choices, writes them back to Access, runs an Access procedure to build
' the extracted data, and shows a crosstab EIQ matrix with row and column totals. The form-level
' MyDgv, MySQL, MyTable and 作業Dgv are shared scratch state: each step fills 作業Dgv through DGV高速表示
' before the next step copies from it, so the call order matters.
Option Explicit On
Imports System.Data.OleDb
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Imports System.Text.RegularExpressions


Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form


#Region " EIQマトリクス表表示 "


    ''' <summary>
    ''' Copies 作業Dgv into a fixed 8-column, 6-row grid, then adds totals. Column totals go in row 5
    ''' and row totals in column 7. Columns 0 and 1 are treated as labels and never summed. The
    ''' source therefore needs at most five data rows and at most eight columns.
    ''' </summary>
    Public Sub EIQマトリクス表集計表示(ByVal MyTable As String, ByVal MyDgv As DataGridView)

        '③ EIQマトリクス表へ集計を表示
        Dim iX As Integer       'Dgvの横(列)を表す
        Dim iY As Integer       'Dgvの縦(行)を表す
        Dim tateLastY As Integer       'Dgvの縦(行)の数の最後の数を表す
        Dim yokoLastX As Integer
        Dim voltage As Double       '集計

        ' The source size is captured before MyDgv is cleared, and it bounds every copy and sum
        ' loop below.
        yokoLastX = 作業Dgv.ColumnCount
        tateLastY = 作業Dgv.RowCount

        With MyDgv
            '①要素をクリア
            .Columns.Clear()
            .Rows.Clear()
            '②縦:Cランク・#Eランク+2(縦計)、横:#Iランク+2(横計)
            For iX = 0 To 7
                ' Columns 0–7 are created with a placeholder header. Column 7 is reserved for row
                ' totals and gets its header after the copy.
                .Columns.Add("", "*******")
            Next
            'Iランク4+(実行計)+縦・横計2+0開始->7
            For iY = 0 To 5
                ' Rows 0–4 receive data and row 5 holds the column totals, so a sixth source row
                ' would be overwritten by the totals.
                .Rows.Add()
            Next

            '③列数=作業Dgvと合わせる
            For iX = 0 To yokoLastX - 1
                ' Only as many headers are copied as 作業Dgv has columns; the remaining placeholder
                ' headers stay.
                .Columns(iX).HeaderText = 作業Dgv.Columns(iX).HeaderText.ToString
            Next
            '①#I列の縦計をA1性にセット
            .Item(1, 5).Value = "   縦計"

            For iX = 0 To yokoLastX - 1 '列で回して、行で内容表示
                '3 "+" 計算    4.DBNullはnothing 
                voltage = 0
                For iY = 0 To tateLastY - 1
                    ' The cell is copied before the DBNull test, so empty cells appear in MyDgv as
                    ' they are and are only left out of the sum.
                    .Item(iX, iY).Value = 作業Dgv.Item(iX, iY).Value

                    If 作業Dgv(iX, iY).Value Is DBNull.Value Then
                        Continue For
                    End If

                    ' Summing starts at column 2 because the first two columns carry labels, such
                    ' as 出荷日 and the E rank in the crosstab query.
                    If iX >= 2 Then
                        voltage += 作業Dgv(iX, iY).Value
                    End If
                Next
                ' A total is written only when it is positive. For example, a column holding 4,
                ' DBNull and 6 gets 10 in row 5, while an all-empty column leaves row 5 blank.
                If iX >= 2 And 0 < voltage Then
                    .Item(iX, 5).Value = voltage
                End If


            Next
            '②#縦計をA1性にセット
            .Item(1, 5).Value = "   縦計"


            .Columns(7).HeaderText = "横計"


            For iY = 0 To tateLastY - 1 '行で回して、
                voltage = 0
                '列はCランク開始
                For iX = 2 To yokoLastX - 1 '列で回して、行で内容表示
                    '3 "+" 計算
                    '4.DBNullはnothing 
                    If 作業Dgv.Item(iX, iY).Value Is DBNull.Value Then
                        Continue For
                    End If
                    ' This reads the copy already placed in MyDgv, so it has to run after the
                    ' column loop above has filled the grid.
                    voltage += .Item(iX, iY).Value

                Next
                ' The same positive-only rule applies here. A row holding 2, DBNull and 3 in
                ' columns 2 to 4 gets 5 in column 7.
                If 0 < voltage Then
                    .Item(7, iY).Value = voltage
                End If
            Next

            '色付け
            For iY = 0 To 4 '縦Iランク
                ' The colouring is applied to EIQマトリクス_EIQM表Dgv by name: column 7 of rows 0–4 is
                ' cyan, row 5 columns 2–6 are pink, and the corner cell is green.
                EIQマトリクス_EIQM表Dgv.Rows(iY).Cells(7).Style.BackColor = Color.LightCyan
            Next
            For iX = 2 To 6 'Cランク  
                EIQマトリクス_EIQM表Dgv.Rows(5).Cells(iX).Style.BackColor = Color.LightPink
            Next
            EIQマトリクス_EIQM表Dgv.Rows(5).Cells(7).Style.BackColor = Color.LightGreen

        End With

    End Sub


    '#####################################  抽出条件 入力  #############################################


    Private Sub 条件抽出__抽出条件再設定Bt_Click(sender As Object, e As EventArgs)
        Call 条件抽出__抽出条件再設定()
    End Sub

    Private Sub EiQマトリクス表の使用例へBt_Click(sender As Object, e As EventArgs) Handles EiQマトリクス表の使用例へBt.Click
        ' Switches the tab control to the usage-example page.
        EIQTc.SelectedTab = EiQマトリクス表の使用例Tp
    End Sub


    ''' <summary>
    ''' Rebuilds the four condition grids from their Access masters and resets the rank-range boxes
    ''' to the largest ranks found in T400_EIQ加工データ.
    ''' </summary>
    Private Sub 条件抽出__抽出条件再設定()

        'アイテムテーブルからアイテム区分DGV設定、出荷区分取得
        MyDgv = 作業Dgv
        MySQL = "SELECT T710_条件抽出アイテム区分マスター.* FROM T710_条件抽出アイテム区分マスター;"
        MyTable = "T710_条件抽出アイテム区分マスター"
        ' 作業Dgv must be loaded before 条件抽出Dgv設定 runs, because that method copies its rows from
        ' 作業Dgv rather than querying.
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        MyDgv = 条件抽出_アイテム区分Dgv
        Call 条件抽出Dgv設定(MyDgv, MyTable)

        MyDgv = 作業Dgv
        MySQL = "SELECT T710_条件抽出出荷区分マスター.* FROM T710_条件抽出出荷区分マスター;"
        MyTable = "T710_条件抽出出荷区分マスター"
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        MyDgv = 条件抽出_出荷区分Dgv
        Call 条件抽出Dgv設定(MyDgv, MyTable)

        MyDgv = 作業Dgv
        MySQL = "SELECT T710_条件抽出出荷ルート区分マスター.* FROM T710_条件抽出出荷ルート区分マスター;"
        MyTable = "T710_条件抽出出荷ルート区分マスター"
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        MyDgv = 条件抽出_出荷ルートDgv
        Call 条件抽出Dgv設定(MyDgv, MyTable)

        MyDgv = 作業Dgv
        MySQL = "SELECT T710_条件抽出出荷時間1区分マスター.* FROM T710_条件抽出出荷時間1区分マスター;"
        MyTable = "T710_条件抽出出荷時間1区分マスター"
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        MyDgv = 条件抽出_出荷時間1Dgv
        Call 条件抽出Dgv設定(MyDgv, MyTable)

        MyDgv = 作業Dgv
        MySQL = "SELECT " &
            "Max(T400_EIQ加工データ.CケE順位) AS CケE順位の最大, " &
            "Max(T400_EIQ加工データ.CケI順位) AS CケI順位の最大, " &
            "Max(T400_EIQ加工データ.B行E順位) AS B行E順位の最大, " &
            "Max(T400_EIQ加工データ.B行I順位) AS B行I順位の最大" &
            " FROM T400_EIQ加工データ;"
        MyTable = "T400_EIQ加工データ"
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        ケース出荷E_Max1Tb.Text = 作業Dgv.Item(0, 0).Value
        ケース出荷I_Max1Tb.Text = 作業Dgv.Item(1, 0).Value
        バラ出荷E_Max1Tb.Text = 作業Dgv.Item(2, 0).Value
        バラ出荷I_Max1Tb.Text = 作業Dgv.Item(3, 0).Value
        ' Only the end boxes are set here; the start boxes keep whatever they held before.
        If 条件抽出_ケース出荷Rb.Checked Then
            条件抽出_E順位エンド1Tb.Text = ケース出荷E_Max1Tb.Text
            条件抽出_I順位エンド1Tb.Text = ケース出荷I_Max1Tb.Text
        Else
            条件抽出_E順位エンド1Tb.Text = バラ出荷E_Max1Tb.Text
            条件抽出_I順位エンド1Tb.Text = バラ出荷I_Max1Tb.Text
        End If

    End Sub
#Region "ボタン:計算開始/条件抽出アイテム区分Dgvからの抽出条件設定"
    ''' <summary>
    ''' eiq_shリストDgvに選択対象データを表示する 
    ''' </summary>
    ''' <param name="MyDgv"></param>
    ''' <param name="Mytable"></param>
    ''' <remarks></remarks>
    Public Sub 条件抽出Dgv設定(ByVal MyDgv As DataGridView, ByVal Mytable As String)

        Dim iR As Integer       'Dgv行
        Dim iX As Integer       'Dgv列におけるランク4(iX=3)まで

        Dim ClumnMaxY As Integer
        ' The last row index is RowCount − 2, so one row fewer than 作業Dgv holds is copied. For
        ' example, 5 rows in 作業Dgv give 4 rows here.
        ClumnMaxY = 作業Dgv.RowCount - 2   '作業DgvはH番目に1から行が開始

        With MyDgv
            .RowHeadersVisible = False '行の縮小Boxを消す
            '行の追加不許可
            .AllowUserToAddRows = False
            'チェックボックス列 追加
            Dim c As New DataGridViewCheckBoxColumn
            ' Column 0 holds the checkbox and column 1 the category text, which is the layout that
            ' 条件抽出Chk and Access条件更新 read back by index.
            .Columns.Add(c)
            '列の追加
            .Columns.Add(1, "区分")
            For iX = 0 To 1   'チェックボックス列 であるiX=0を空とするため、iX=0<--が欠け"3"<-->"2"で合わせる
                .Columns(iX).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next

            For iR = 0 To ClumnMaxY
                .Rows.Add()
                'チェックボックス列であるiX=0を空とするため、iX=0<--が欠け"3"<-->"2"で合わせる
                .Item(1, iR).Value = 作業Dgv.Item(0, iR).Value

                ' A flag of "Y" in the master's second column checks the box, and any other text
                ' leaves it unchecked.
                If 作業Dgv.Item(1, iR).Value = "Y" Then
                    .Rows(iR).Cells(0).Value = True
                Else
                    .Rows(iR).Cells(0).Value = False
                End If
            Next
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
    End Sub


    ''' <summary>
    ''' The radio buttons act as one-shot buttons: checking one sets every checkbox, then the radio
    ''' unchecks itself. That re-raises this handler, but with neither radio checked nothing more
    ''' happens. This pair acts on 条件抽出_アイテム区分Dgv.
    ''' </summary>
    Private Sub 条件抽出_発送時間全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 条件抽出_発送時間全選択Rb.CheckedChanged, 条件抽出_発送時間全クリアRb.CheckedChanged
        Dim myDgv As DataGridView
        myDgv = 条件抽出_アイテム区分Dgv
        If 条件抽出_発送時間全選択Rb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = True
            Next
            条件抽出_発送時間全選択Rb.Checked = False

        ElseIf 条件抽出_発送時間全クリアRb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = False
            Next
            条件抽出_発送時間全クリアRb.Checked = False
        End If
        myDgv = Nothing
    End Sub

    ''' <summary>
    ''' Uses the same one-shot select-all / clear-all pattern, applied to the shipment-category
    ''' grid.
    ''' </summary>
    Private Sub 条件抽出_出荷区分全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 条件抽出_出荷区分全選択Rb.CheckedChanged, 条件抽出_出荷区分全クリアRb.CheckedChanged
        Dim myDgv As DataGridView
        myDgv = 条件抽出_出荷区分Dgv
        If 条件抽出_出荷区分全選択Rb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = True
            Next
            条件抽出_出荷区分全選択Rb.Checked = False

        ElseIf 条件抽出_出荷区分全クリアRb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = False
            Next
            条件抽出_出荷区分全クリアRb.Checked = False
        End If
        myDgv = Nothing
    End Sub

    ''' <summary>
    ''' Uses the same one-shot pattern, applied to the shipment-route grid.
    ''' </summary>
    Private Sub 条件抽出_出荷ルート全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 条件抽出_出荷ルート全選択Rb.CheckedChanged, 条件抽出_出荷ルート全クリアRb.CheckedChanged
        Dim myDgv As DataGridView
        myDgv = 条件抽出_出荷ルートDgv
        If 条件抽出_出荷ルート全選択Rb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = True
            Next
            条件抽出_出荷ルート全選択Rb.Checked = False

        ElseIf 条件抽出_出荷ルート全クリアRb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = False
            Next
            条件抽出_出荷ルート全クリアRb.Checked = False
        End If
        myDgv = Nothing
    End Sub

    ''' <summary>
    ''' Uses the same one-shot pattern, applied to the shipment-time grid.
    ''' </summary>
    Private Sub 条件抽出_出荷時間全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 条件抽出_出荷時間全選択Rb.CheckedChanged, 条件抽出_出荷時間全クリアRb.CheckedChanged
        Dim myDgv As DataGridView
        myDgv = 条件抽出_出荷時間1Dgv
        If 条件抽出_出荷時間全選択Rb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = True
            Next
            条件抽出_出荷時間全選択Rb.Checked = False

        ElseIf 条件抽出_出荷時間全クリアRb.Checked Then
            For iR As Integer = 0 To myDgv.RowCount - 1
                myDgv.Rows.Item(iR).Cells(0).Value = False
            Next
            条件抽出_出荷時間全クリアRb.Checked = False
        End If
        myDgv = Nothing
    End Sub


    ''' <summary>
    ''' Resets the I-rank range to run from 1 to the stored maximum for the selected shipment type.
    ''' </summary>
    Private Sub I順位_全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles I順位_全選択Rb.CheckedChanged
        If 条件抽出_ケース出荷Rb.Checked Then
            条件抽出_I順位スタート1Tb.Text = 1
            条件抽出_I順位エンド1Tb.Text = ケース出荷I_Max1Tb.Text
        Else
            条件抽出_I順位スタート1Tb.Text = 1
            条件抽出_I順位エンド1Tb.Text = バラ出荷I_Max1Tb.Text
        End If
        ' Unchecking re-raises this handler, which writes the same range again. Setting an
        ' already-false radio to false raises no further event.
        I順位_全選択Rb.Checked = False
    End Sub

    Private Sub E順位_全選択Rb_CheckedChanged(sender As Object, e As EventArgs) Handles E順位_全選択Rb.CheckedChanged
        If 条件抽出_ケース出荷Rb.Checked Then
            条件抽出_E順位スタート1Tb.Text = 1
            条件抽出_E順位エンド1Tb.Text = ケース出荷E_Max1Tb.Text
        Else
            条件抽出_E順位スタート1Tb.Text = 1
            条件抽出_E順位エンド1Tb.Text = バラ出荷E_Max1Tb.Text
        End If
        E順位_全選択Rb.Checked = False
    End Sub


    ''' <summary>
    ''' Both radios are wired here, so switching between them runs the handler twice. Each run reads
    ''' the case radio's current state, so both runs give the same ranges and panel colour.
    ''' </summary>
    Private Sub 条件抽出_バラ出荷Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 条件抽出_ケース出荷Rb.CheckedChanged, 条件抽出_バラ出荷Rb.CheckedChanged
        If 条件抽出_ケース出荷Rb.Checked Then
            条件抽出_I順位スタート1Tb.Text = 1
            条件抽出_I順位エンド1Tb.Text = ケース出荷I_Max1Tb.Text

            条件抽出_E順位スタート1Tb.Text = 1
            条件抽出_E順位エンド1Tb.Text = ケース出荷E_Max1Tb.Text

            Panel3.BackColor = Color.LightYellow
        Else
            条件抽出_I順位スタート1Tb.Text = 1
            条件抽出_I順位エンド1Tb.Text = バラ出荷I_Max1Tb.Text

            条件抽出_E順位スタート1Tb.Text = 1
            条件抽出_E順位エンド1Tb.Text = バラ出荷E_Max1Tb.Text

            Panel3.BackColor = Color.LightCyan
        End If
    End Sub

    ''' <summary>
    ''' The steps must run in this order: validate, write the grid flags and rank range to Access,
    ''' build the extract in Access, show the summaries and matrix, then draw the flow for the
    ''' chosen shipment type.
    ''' </summary>
    Private Sub 条件抽出_計算開始Bt_Click(sender As Object, e As EventArgs) Handles 条件抽出_計算開始Bt.Click
        Dim MyStr As String
        ' The grid passed in is replaced inside 条件抽出Chk, and the result is "N" whenever any check
        ' fails.
        MyStr = 条件抽出Chk(MyDgv)
        '③条件入力
        If MyStr = "N" Then
            Exit Sub
        End If
        '①イベント区分Dgv変更->アクセスマスターDBデータ更新
        MyTable = "アイテム"
        MyDgv = 条件抽出_アイテム区分Dgv
        ' Each stem names a master table. For example, "出荷" targets T710_条件抽出出荷区分マスター.
        Call Access条件更新(MyDgv, MyTable)
        MyTable = "出荷"
        MyDgv = 条件抽出_出荷区分Dgv
        Call Access条件更新(MyDgv, MyTable)
        MyTable = "出荷ルート"
        MyDgv = 条件抽出_出荷ルートDgv
        Call Access条件更新(MyDgv, MyTable)
        MyTable = "出荷時間1"
        MyDgv = 条件抽出_出荷時間1Dgv
        Call Access条件更新(MyDgv, MyTable)

        Call T710_条件抽出EI順位マスター書込()
        '③条件入力 抽出データの作成
        Call Access条件抽出_EIQ加工データ作成()

        '④材料一覧【S_gzShDgv】へ集計表示
        Call 抽出_EI集計表示()

        '⑤EIQマトリクス表を表示
        Call 条件抽出_EIQマトリクス表示()

        If 条件抽出_ケース出荷Rb.Checked Then
            Call ケース出荷フロー()
            Call フロー図作成ケース出荷()

        Else
            Call バラ出荷フロー()
            Call フロー図作成バラ出荷()
        End If

    End Sub


    '①-1抽出条件のデータ入力データチェック①条件全てnull②E順位外の数字入力③E順位以外に文字入力
    '抽出条件のデータ入力データチェック
    '①条件全てnull

    Public Function 条件抽出Chk(ByVal MyDgv As DataGridView) As String
        Dim MyStr As String

        ' The result is reset to "N" for each grid and becomes "Y" only when that grid has a
        ' checked row. Any grid with no checked rows, including an empty grid, ends the function
        ' with "N".
        MyStr = "N"
        '①条件全てnull

        For iR As Integer = 1 To 4
            If iR = 1 Then
                MyDgv = 条件抽出_アイテム区分Dgv
                MyStr = "アイテム区分"
            End If
            If iR = 2 Then
                MyDgv = 条件抽出_出荷区分Dgv
                MyStr = "出荷区分"
            End If
            If iR = 3 Then
                MyDgv = 条件抽出_出荷ルートDgv
                MyStr = "出荷ルート"
            End If
            If iR = 4 Then
                MyDgv = 条件抽出_出荷時間1Dgv
                MyStr = "出荷時間1"
            End If

            '初期化
            条件抽出Chk = "N"
            '①条件設定なし(全てNull)
            With MyDgv
                For iX As Integer = 0 To .RowCount - 1
                    If .Rows.Item(iX).Cells(0).Value = True Then
                        条件抽出Chk = "Y"
                        Exit For
                    End If
                Next
                If 条件抽出Chk = "N" Then
                    MsgBox("「" & MyStr & "」が全てNullです")

                    Exit Function
                End If
            End With
        Next


        ' The ElseIf chain reports only the first empty rank box.
        If 条件抽出_E順位スタート1Tb.Text = "" Then
            MsgBox("E順位スタートに数値を入れてください")
            条件抽出Chk = "N"
            Exit Function

        ElseIf 条件抽出_E順位エンド1Tb.Text = "" Then
            MsgBox("E順位エンドに数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        ElseIf 条件抽出_I順位スタート1Tb.Text = "" Then
            MsgBox("I順位スタートに数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        ElseIf 条件抽出_I順位エンド1Tb.Text = "" Then
            MsgBox("I順位エンドに数値を入れてください")
            条件抽出Chk = "N"
            Exit Function

        End If

        Dim E順位ST1 As Long
        Dim E順位ED1 As Long
        Dim I順位ST1 As Long
        Dim I順位ED1 As Long
        ' If any of the four boxes is not numeric, the check fails.
        If Not IsNumeric(条件抽出_E順位スタート1Tb.Text) Or Not IsNumeric(条件抽出_E順位エンド1Tb.Text) Or Not IsNumeric(条件抽出_I順位スタート1Tb.Text) Or Not IsNumeric(条件抽出_I順位エンド1Tb.Text) Then
            MsgBox("E順位・I順位には数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        End If
        ' The text is converted implicitly to Long. Non-numeric text is rejected above,
        ' and a fraction is rounded, so "2.5" becomes 2.
        E順位ST1 = 条件抽出_E順位スタート1Tb.Text
        E順位ED1 = 条件抽出_E順位エンド1Tb.Text
        I順位ST1 = 条件抽出_I順位スタート1Tb.Text
        I順位ED1 = 条件抽出_I順位エンド1Tb.Text
        ' For example, an E start of 3 with an end of 2 fails here, while a start of 1 with an end
        ' of 1 passes.
        If E順位ST1 < 1 Then
            MsgBox("E順位スタートは「0」より大きい数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        ElseIf E順位ST1 > E順位ED1 Then
            MsgBox("E順位エンドは「E順位スタート値」と同じ、又は大きい数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        ElseIf I順位ST1 < 1 Then
            MsgBox("I順位スタートは「0」より大きい数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        ElseIf I順位ST1 > I順位ED1 Then
            MsgBox("I順位エンドは「I順位スタート値」と同じ、又は大きい数値を入れてください")
            条件抽出Chk = "N"
            Exit Function
        Else
            条件抽出Chk = "Y"
        End If
    End Function
    ''' <summary>
    ''' Writes each grid row's checkbox state back to its Access master as "Y" or "N", matched on
    ''' the row's category text.
    ''' </summary>
    Public Sub Access条件更新(ByVal MyDgv As DataGridView, ByVal Mytable As String)
        Dim iR As Integer
        Dim Col1_MyKbn As String
        Dim MyAccess As String

        Const AccessStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="

        Dim cnW = New OleDbConnection(AccessStr & MyDB)
        Dim cmdW As OleDbCommand = cnW.CreateCommand()
        cnW.Open()

        Try
        With MyDgv
            For iR = 0 To .RowCount - 1
                Col1_MyKbn = .Item(1, iR).Value
                If .Rows(iR).Cells(0).Value = True Then
                    MyAccess = "Y"
                Else
                    MyAccess = "N"
                End If
                ' The table and column names are built from the stem. For "出荷" this gives table
                ' T710_条件抽出出荷区分マスター, flag [出荷抽出] and key [出荷区分].
                cmdW.CommandText = "UPDATE T710_条件抽出" & Mytable & "区分マスター SET T710_条件抽出" & Mytable & "区分マスター.[" & Mytable & "抽出] = ? WHERE (((T710_条件抽出" & Mytable & "区分マスター.[" & Mytable & "区分])=?));"
                cmdW.Parameters.Clear()
                ' OleDb binds parameters by position, not by name, so they must be added in the
                ' same order as the two ? marks.
                cmdW.Parameters.AddWithValue("@抽出", MyAccess)
                ' A missing category text is matched as an empty string.
                cmdW.Parameters.AddWithValue("@区分", If(Col1_MyKbn, ""))
                cmdW.ExecuteNonQuery()
            Next
        End With

        Finally
        ' The connection is closed in Finally, so it is released even when an UPDATE throws
        ' partway through the rows.
        cnW.Close()
        cnW.Dispose()
        End Try
    End Sub
    Public Sub T710_条件抽出EI順位マスター書込()

        Dim MyKbn As String

        If 条件抽出_ケース出荷Rb.Checked Then
            MyKbn = "ケース出荷"
        Else
            MyKbn = "バラ出荷"
        End If


        Dim EST1 As Long
        Dim EED1 As Long
        Dim IST1 As Long
        Dim IED1 As Long
        ' These implicit conversions rely on 条件抽出Chk having already confirmed that each box holds
        ' a number.
        EST1 = 条件抽出_E順位スタート1Tb.Text
        EED1 = 条件抽出_E順位エンド1Tb.Text
        IST1 = 条件抽出_I順位スタート1Tb.Text
        IED1 = 条件抽出_I順位エンド1Tb.Text


        Const AccessStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="

        Dim cnW = New OleDbConnection(AccessStr & MyDB)
        Dim cmdW As OleDbCommand = cnW.CreateCommand()
        cnW.Open()

        ' These UPDATEs have no WHERE clause, so every row of the table receives the same values.
        ' The numbers are written as quoted text, for example Eスタート = '1'.
        cmdW.CommandText = "UPDATE T710_条件抽出EI順位マスター SET 出荷種類= '" & MyKbn & "' "
        cmdW.ExecuteNonQuery()
        cmdW.CommandText = "UPDATE T710_条件抽出EI順位マスター SET Eスタート= '" & EST1 & "' "
        cmdW.ExecuteNonQuery()
        cmdW.CommandText = "UPDATE T710_条件抽出EI順位マスター SET Eエンド= '" & EED1 & "' "
        cmdW.ExecuteNonQuery()
        cmdW.CommandText = "UPDATE T710_条件抽出EI順位マスター SET Iスタート= '" & IST1 & "' "
        cmdW.ExecuteNonQuery()
        cmdW.CommandText = "UPDATE T710_条件抽出EI順位マスター SET Iエンド= '" & IED1 & "' "
        cmdW.ExecuteNonQuery()


        cnW.Close()
        cnW.Dispose()
    End Sub

    Public Sub Access条件抽出_EIQ加工データ作成()

        ' Starts Access through late-bound COM so that a procedure stored inside the database file
        ' can be run.
        Dim objAccess = CreateObject("Access.Application")
        Try
            objAccess.OpenCurrentDatabase(MyDB)
            objAccess.Visible = False

            進行状況Tb.BackColor = SystemColors.Window
            ' Runs the procedure named "出荷データから条件抽出" in the opened database.
            objAccess.Run("出荷データから条件抽出")
        Finally
            ' Quit is in Finally, so the Access instance closes even if Run throws. In that case
            ' the exception skips the PaleGreen progress colour below.
            objAccess.Quit()
        End Try
        進行状況Tb.BackColor = Color.PaleGreen
    End Sub

    Public Sub 条件抽出_EIQマトリクス表示()
        Dim MyKbn As String
        Dim MyKbn1 As String
        'テーブル(OLEデータベース)からeiq_shデータを読み込み【MyDgv】表示データ
        Call My_DATA読込()

        ' The measure column name stays empty if none of the six measure radios is checked.
        MyKbn1 = ""
        MyTable = "T800_条件抽出_EIQ加工データ"
        If 条件抽出_ケース出荷Rb.Checked Then
            ' The selected prefix is joined to "Eランク" and "Iランク" to name the rank columns used in
            ' the crosstab.
            MyKbn = ケース単位出荷対象
            If 抽出_行数Rb.Checked Then
                MyKbn1 = "ケース出荷の行数"
            End If
            If 抽出_バラRb.Checked Then
                MyKbn1 = "ケース出荷のバラ換算"
            End If
            If 抽出_ケースRb.Checked Then
                MyKbn1 = "ケース出荷のケース数"
            End If
            If 抽出_PLRb.Checked Then
                MyKbn1 = "ケース出荷のPL換算"
            End If
            If 抽出_容積Rb.Checked Then
                MyKbn1 = "ケース出荷の容積換算"
            End If
            If 抽出_重量Rb.Checked Then
                MyKbn1 = "ケース出荷の重量換算"
            End If
        Else
            MyKbn = バラ単位出荷対象
            If 抽出_行数Rb.Checked Then
                MyKbn1 = "バラ出荷の行数"
            End If
            If 抽出_バラRb.Checked Then
                MyKbn1 = "バラ出荷のバラ数"
            End If
            If 抽出_ケースRb.Checked Then
                MyKbn1 = "バラ出荷のケース換算"
            End If
            If 抽出_PLRb.Checked Then
                MyKbn1 = "バラ出荷のPL換算"
            End If
            If 抽出_容積Rb.Checked Then
                MyKbn1 = "バラ出荷の容積換算"
            End If
            If 抽出_重量Rb.Checked Then
                MyKbn1 = "バラ出荷の重量換算"
            End If
        End If

        抽出EIQマトリクス表_出荷区分Tb.Text = MyKbn1
        MySQL = "TRANSFORM Sum(T800_条件抽出_EIQ加工データ.[" & MyKbn1 & "]) AS 合計 SELECT T800_条件抽出_EIQ加工データ.出荷日, " &
            "T800_条件抽出_EIQ加工データ." & MyKbn & "Eランク " & "FROM T800_条件抽出_EIQ加工データ GROUP BY T800_条件抽出_EIQ加工データ.出荷日, " &
            "T800_条件抽出_EIQ加工データ." & MyKbn & "Eランク PIVOT " &
            "T800_条件抽出_EIQ加工データ." & MyKbn & "Iランク;"
        MyDgv = 作業Dgv
        Call DGV高速表示(MyDgv, MySQL, MyTable)
        MyDgv = 抽出EIQマトリクス表Dgv
        ' 作業Dgv has to be filled by the crosstab query before it is passed on for totalling.
        Call 抽出EIQマトリクス表集計表示(MyTable, MyDgv)

        Call EIQマトリクス表Dgv整形(MyDgv)

        抽出E_A1Tb.Text = 抽出_従来計算出荷先Dgv.Item(1, 1).Value
        抽出E_A2Tb.Text = 抽出_従来計算出荷先Dgv.Item(1, 2).Value
        抽出E_BTb.Text = 抽出_従来計算出荷先Dgv.Item(1, 3).Value
        抽出E_CTb.Text = 抽出_従来計算出荷先Dgv.Item(1, 4).Value
        抽出E_DTb.Text = 抽出_従来計算出荷先Dgv.Item(1, 5).Value

        抽出E_計Tb.Text = 抽出_従来計算出荷先Dgv.Item(1, 6).Value

        抽出I_A1Tb.Text = 抽出_従来計算アイテムDgv.Item(1, 1).Value
        抽出I_A2Tb.Text = 抽出_従来計算アイテムDgv.Item(1, 2).Value
        抽出I_BTb.Text = 抽出_従来計算アイテムDgv.Item(1, 3).Value
        抽出I_CTb.Text = 抽出_従来計算アイテムDgv.Item(1, 4).Value
        抽出I_DTb.Text = 抽出_従来計算アイテムDgv.Item(1, 5).Value

        抽出I_計Tb.Text = 抽出_従来計算アイテムDgv.Item(1, 6).Value

    End Sub
#End Region


#End Region
End Class
