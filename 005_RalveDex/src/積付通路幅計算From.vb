' Calculates the aisle width a forklift needs to turn and stack a pallet at right angles, for
' reach, three-wheel counter and four-wheel counter trucks. On load, two sheets of one workbook
' are read through OLE DB into the catalog grid and the self-entry grid. The vehicle-type radio
' buttons then pick a tab and, in catalog mode, fill 車種Cbox with the models of that type. Choosing
' a model copies its row into the text boxes and computes R2 and R from its dimensions; the
' recalculate button checks the edited boxes and applies the same formulas. The shared flags
' データ読込_Chk and chk1 are declared outside this class: the first holds back the radio handler until
' load has finished, and the second flips a group-box colour on each calculation.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class 積付通路幅計算From
    Private Sub 積付通路幅計算From_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.使用期限L.Text = "使用期限：" + 使用期限
        Me.著作権L.Text = "著作権：" + 会社 + " " + 著作権

        'Excelファイルチェック
        Call ファイル確認()
        ' The workbook path is built under Dat保存Path. MySheet1 and MySheet2 hold the two sheet
        ' names, which the reads below also pass as literals.
        MyExcel = Dat保存Path + "\フォーク積付通路計算\フォークリフト車種.xlsx"
        MySheet1 = "カタログDat"
        MySheet2 = "自力入力Dat"

        'データ読込
        Call MyData_読込(カタログ仕様Dgv, MyExcel, "カタログDat")
        Call MyData_読込(自力入力Dgv, MyExcel, "自力入力Dat")

        'ラジオボタン、colors
        Call ラジオボタンChk()

        データ読込_Chk = 1

    End Sub
    ''' <summary>
    ''' Replaces a grid's contents with one worksheet. Existing columns are removed first, then the
    ''' sheet is read into a DataSet table named after the sheet, and that table is bound as the
    ''' DataSource.
    ''' </summary>
    Public Sub MyData_読込(ByVal MyDgv As DataGridView, ByVal エクセル名 As String, ByVal シート名 As String)
        'データ読込
        If MyDgv.Columns.Count > 0 Then
            ' Removing index 0 Count times empties the collection whatever its size. The upper
            ' bound is fixed when the loop starts, so the shrinking count does not cut the loop
            ' short.
            For i = 0 To MyDgv.Columns.Count - 1
                MyDgv.Columns.RemoveAt(0)
            Next
        End If

        Using Conn As New OleDbConnection
            Using Comm As New OleDbCommand
                Using Adapter As New OleDbDataAdapter
                    Dim excelFile As String = エクセル名
                    Dim sheetName As String = シート名
                    ' HDR=YES takes the first sheet row as column names, which later code looks up
                    ' as 車種, 型式, 最小旋回半径 and so on. IMEX=1 reads mixed-type columns as text.
                    Conn.ConnectionString _
                        = "Provider=Microsoft.ACE.OLEDB.12.0;" &
                            "Data source=" & excelFile & ";" &
                            "Extended properties=""Excel 8.0;HDR=YES;IMEX=1"""
                    Comm.Connection = Conn
                    ' The sheet name is wrapped in brackets with a trailing $, the form OLE DB
                    ' uses to address a whole worksheet.
                    Comm.CommandText = "select * from [" & sheetName & "$]"
                    Adapter.SelectCommand = Comm
                    Dim dset As New DataSet
                    ' Fill opens and closes the connection itself, so Conn is never opened
                    ' explicitly.
                    Adapter.Fill(dset, sheetName)
                    MyDgv.DataSource = dset.Tables(sheetName)
                End Using
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Writes five settings values into column B, rows 1 to 5, of sheet 設定1 in MyData.xlsx through
    ''' Excel automation, then saves the workbook. The row order is acceptance flag, data path,
    ''' registrant, trial expiry and paid expiry.
    ''' </summary>
    Public Sub MyData_設定1更新()
        'MyData.xlsx を書き込み可能な状態で開く
        Dim xlApp As New Excel.Application
        xlApp.Workbooks.Open(Dat保存Path + "\SoftData\MyData.xlsx")
        ' Workbooks(1) is the book just opened, because this Application instance was created with
        ' no other books.
        Dim MyBook As Excel.Workbook = xlApp.Workbooks(1)
        Dim MySheet As Excel.Worksheet = MyBook.Worksheets("設定1")
        MySheet.Cells(1, 2).Value = 使用条件了承Chk
        MySheet.Cells(2, 2).Value = Dat保存Path
        MySheet.Cells(3, 2).Value = 登録者名
        MySheet.Cells(4, 2).Value = 試用版有効期限
        MySheet.Cells(5, 2).Value = 有料版有効期限
        xlApp.Workbooks(1).Save()
        xlApp.Workbooks(1).Close()
        xlApp = Nothing
    End Sub

    ''' <summary>
    ''' Until データ読込_Chk is set at the end of load, the early exit stops CheckedChanged events that
    ''' are raised while the form is built from reaching ラジオボタンChk.
    ''' </summary>
    Private Sub リーチ型Rb_CheckedChanged(sender As Object, e As EventArgs) Handles カタログ参照計算Rb.CheckedChanged, リーチ型Rb.CheckedChanged, カウンター3輪型Rb.CheckedChanged
        If データ読込_Chk = 0 Then Exit Sub
        '車種変更
        Call ラジオボタンChk()


    End Sub
    ''' <summary>
    ''' Maps the checked vehicle-type button to the 車種 string that is matched against the grid's 車種
    ''' column, colours the tab and selects the matching one, and in catalog mode refills the model
    ''' combo. If no type button is checked, 車種 stays empty. In self-entry mode nothing is loaded,
    ''' and the text boxes keep what they already hold.
    ''' </summary>
    Private Sub ラジオボタンChk()
        Dim 車種 As String = ""
        If リーチ型Rb.Checked = True Then
            車種 = "リーチ型"
            直角積付通路計算Tp.BackColor = BackColor.LightCyan
            PictureBox1.SelectTab(リーチ型Tp)
        End If
        If カウンター3輪型Rb.Checked = True Then
            車種 = "カウンター型3輪"
            直角積付通路計算Tp.BackColor = BackColor.PowderBlue
            PictureBox1.SelectTab(カウンター3輪Tp)
        End If
        If カウンター4輪型Rb.Checked = True Then
            車種 = "カウンター型4輪"
            直角積付通路計算Tp.BackColor = BackColor.LavenderBlush
            PictureBox1.SelectTab(カウンター4輪Tp)
        End If
        Dim Dgv1 As DataGridView
        If カタログ参照計算Rb.Checked = True Then
            Dgv1 = カタログ仕様Dgv
            Call 車種Cbox変更1(車種, Dgv1)
        Else
            Dgv1 = 自力入力Dgv
            直角積付通路計算Tp.BackColor = BackColor.WhiteSmoke

        End If
    End Sub
    ''' <summary>
    ''' Lists in 車種Cbox the 型式 of every grid row whose 車種 column equals the given type, then selects
    ''' the first entry and shows its values.
    ''' </summary>
    Private Sub 車種Cbox変更1(ByVal 車種 As String, ByVal Dgv1 As DataGridView)
        '「車種」の初期表示を設定する
        '車種変更
        Dim 型式1 As String
        With 車種Cbox
            Dim i As Integer
            Dim j As Integer
            'ComboBoxの初期化
            .DropDownStyle = ComboBoxStyle.DropDownList        'リストから選択のみにする
            .Items.Clear()                          'すべてのアイテムを削除
            'Cboxにデータを追加
            j = Dgv1.RowCount - 1          '行数を取得設定
            For i = 0 To j
                If CStr(Dgv1.Item("車種", i).Value) = 車種 Then
                    .Items.Add(Dgv1.Item("型式", i).Value)
                End If
            Next
            ' This needs at least one matching row, because setting index 0 on an empty list
            ' throws. The list was just cleared, so the change from -1 to 0 also raises
            ' SelectedIndexChanged. That handler therefore runs TextBox表示 and flips chk1 before
            ' the call below runs it again.
            .SelectedIndex = 0                  'Cboxの選択肢1番目を自動選択
            型式1 = .Text '車種Cboxの値待避
        End With
        Call TextBox表示(車種, 型式1, Dgv1)

    End Sub
    ''' <summary>
    ''' Works out the type and grid from the radio buttons instead of receiving them, so the result
    ''' is the same whether the user or 車種Cbox変更1 changed the selection.
    ''' </summary>
    Private Sub 車種Cbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 車種Cbox.SelectedIndexChanged
        Dim 車種 As String = ""
        If リーチ型Rb.Checked = True Then
            車種 = "リーチ型"
        End If
        If カウンター3輪型Rb.Checked = True Then
            車種 = "カウンター型3輪"
        End If
        If カウンター4輪型Rb.Checked = True Then
            車種 = "カウンター型4輪"
        End If
        Dim Dgv1 As DataGridView
        If カタログ参照計算Rb.Checked = True Then
            Dgv1 = カタログ仕様Dgv
        Else
            Dgv1 = 自力入力Dgv
        End If

        ' The combo text is the selected 型式, which is the key TextBox表示 searches for.
        Dim 型式1 As String = 車種Cbox.Text

        Call TextBox表示(車種, 型式1, Dgv1)
        '色設定
        If chk1 = 0 Then
            カタログ参照計算Gb.BackColor = BackColor.PaleGoldenrod
            ' chk1 alternates between 0 and 1, so the group box switches between PaleGoldenrod and
            ' Azure on each calculation. This shows that a calculation took place even when the
            ' numbers did not change.
            chk1 = 1
        Else
            カタログ参照計算Gb.BackColor = BackColor.Azure
            chk1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Finds the rows whose 型式 equals the given model, copies their fields into the text boxes, and
    ''' marks which boxes are editable (Bisque) or fixed (Gainsboro) for the checked type. It then
    ''' writes the turning radii. Every matching row is processed, so if a model appears twice, the
    ''' last row's values stay on screen.
    ''' </summary>
    Private Sub TextBox表示(ByVal 車種 As String,
                            ByVal 型式 As String,
                            ByVal Dgv1 As DataGridView)

        ' BO is set only in the reach branch. For the counter types it keeps its default of 0, so
        ' their PD + BO term is just PD.
        Dim BO As Double
        With Dgv1
            For i = 0 To .RowCount - 1
                If .Item("型式", i).Value = 型式 Then
                    連番Tb.Text = .Item("連番", i).Value
                    連番Tb.BackColor = BackColor.Gainsboro
                    変更日時Tb.Text = .Item("変更日時", i).Value
                    変更日時Tb.BackColor = BackColor.Gainsboro
                    型式Tb.Text = .Item("型式", i).Value
                    定格荷重Tb.Text = .Item("定格荷重", i).Value
                    車体全長Tb.Text = .Item("車全長", i).Value
                    車体全幅Tb.Text = .Item("車全幅", i).Value
                    ' These text-to-Double assignments use implicit conversion, so a non-numeric
                    ' or empty cell in these columns throws here.
                    Dim 車体全幅 As Double = 車体全幅Tb.Text
                    R1Tb.Text = .Item("最小旋回半径", i).Value
                    Dim R1 As Double = R1Tb.Text
                    PWTb.Text = .Item("パレット幅", i).Value
                    Dim PW As Double = PWTb.Text
                    PDTb.Text = .Item("パレット奥行", i).Value
                    Dim PD As Double = PDTb.Text
                    ' カウンター型はリーチ量を使わないので、その欄は空 (DBNull) でもよい (RS は 0)
                    RSTb.Text = .Item("リーチ量", i).Value.ToString
                    Dim RS As Double = Val(RSTb.Text)
                    FOTb.Text = .Item("フロントオーバーハング", i).Value
                    Dim FO As Double = FOTb.Text
                    CTb.Text = .Item("クリアランス", i).Value
                    Dim C As Double = CTb.Text
                    If リーチ型Rb.Checked = True Then
                        RSTb.Visible = True
                        バックオーバーハングL.Visible = True
                        変更日時Tb.ReadOnly = True
                        変更日時Tb.BackColor = BackColor.Gainsboro
                        型式Tb.ReadOnly = True
                        型式Tb.BackColor = BackColor.Gainsboro
                        定格荷重Tb.ReadOnly = True
                        定格荷重Tb.BackColor = BackColor.Gainsboro
                        車体全長Tb.ReadOnly = True
                        車体全長Tb.BackColor = BackColor.Gainsboro
                        車体全幅Tb.ReadOnly = True
                        R1Tb.ReadOnly = True
                        車体全幅Tb.BackColor = BackColor.Gainsboro
                        R1Tb.ReadOnly = True
                        R1Tb.BackColor = BackColor.Gainsboro
                        PWTb.ReadOnly = False
                        PWTb.BackColor = BackColor.Bisque
                        PDTb.ReadOnly = False
                        PDTb.BackColor = BackColor.Bisque
                        RSTb.ReadOnly = True
                        RSTb.BackColor = BackColor.Gainsboro
                        FOTb.ReadOnly = True
                        FOTb.BackColor = BackColor.Gainsboro
                        CTb.ReadOnly = False
                        CTb.BackColor = BackColor.Bisque
                        ' The back overhang is the reach stroke minus the front overhang. It
                        ' passes through BOTb's text before it is used.
                        BOTb.Text = RS - FO
                        BO = BOTb.Text

                        ' Example: PW 1100, PD 1100, RS 600 and FO 300 give BO 300 and R2 = √(550²
                        ' + 800²) ≈ 970.8. With R1 1500 and C 200, R = 1500 + 970.8 + 400 =
                        ' 2870.8.
                        Dim R2 = Math.Sqrt((PW / 2) ^ 2 +
                                      (PD - BO) ^ 2)
                        Dim R = R1 + R2 + C * 2
                        ' Int(x + 0.5) rounds halves upward for these positive values, so 970.8
                        ' shows as 971 and 2870.8 as 2871. Only the displayed values are rounded.
                        R2Tb.Text = Int(R2 + 0.5)
                        RTb.Text = Int(R + 0.5)
                    End If
                    ' The counter types hide the reach-stroke and back-overhang controls, because
                    ' their BO stays 0.
                    If カウンター3輪型Rb.Checked = True Then
                        リーチストロークL.Visible = False
                        RSTb.Visible = False
                        バックオーバーハングL.Visible = False
                        BOTb.Visible = False

                        変更日時Tb.ReadOnly = True
                        変更日時Tb.BackColor = BackColor.Gainsboro
                        型式Tb.ReadOnly = True
                        型式Tb.BackColor = BackColor.Gainsboro
                        定格荷重Tb.ReadOnly = True
                        定格荷重Tb.BackColor = BackColor.Gainsboro
                        車体全長Tb.ReadOnly = True
                        車体全長Tb.BackColor = BackColor.Gainsboro
                        車体全幅Tb.ReadOnly = True
                        R1Tb.ReadOnly = True
                        車体全幅Tb.BackColor = BackColor.Gainsboro
                        R1Tb.ReadOnly = True
                        R1Tb.BackColor = BackColor.Gainsboro
                        PWTb.ReadOnly = False
                        PWTb.BackColor = BackColor.Bisque
                        PDTb.ReadOnly = False
                        PDTb.BackColor = BackColor.Bisque
                        RSTb.ReadOnly = True
                        RSTb.BackColor = BackColor.Gainsboro
                        FOTb.ReadOnly = True
                        FOTb.BackColor = BackColor.Gainsboro
                        CTb.ReadOnly = False
                        CTb.BackColor = BackColor.Bisque

                        ' With BO at 0 this is √((PW/2)² + PD²). For PW 1100 and PD 1100 that is
                        ' √(550² + 1100²) ≈ 1229.8, shown as 1230.
                        Dim R2 = Math.Sqrt((PW / 2) ^ 2 +
                                      (PD + BO) ^ 2)
                        Dim R = R1 + R2 + C * 2
                        R2Tb.Text = Int(R2 + 0.5)
                        RTb.Text = Int(R + 0.5)
                    End If
                    If カウンター4輪型Rb.Checked = True Then
                        リーチストロークL.Visible = False
                        RSTb.Visible = False
                        バックオーバーハングL.Visible = False
                        BOTb.Visible = False

                        変更日時Tb.ReadOnly = True
                        変更日時Tb.BackColor = BackColor.Gainsboro
                        型式Tb.ReadOnly = True
                        型式Tb.BackColor = BackColor.Gainsboro
                        定格荷重Tb.ReadOnly = True
                        定格荷重Tb.BackColor = BackColor.Gainsboro
                        車体全長Tb.ReadOnly = True
                        車体全長Tb.BackColor = BackColor.Gainsboro
                        車体全幅Tb.ReadOnly = True
                        R1Tb.ReadOnly = True
                        車体全幅Tb.BackColor = BackColor.Gainsboro
                        R1Tb.ReadOnly = True
                        R1Tb.BackColor = BackColor.Gainsboro
                        PWTb.ReadOnly = False
                        PWTb.BackColor = BackColor.Bisque
                        PDTb.ReadOnly = False
                        PDTb.BackColor = BackColor.Bisque
                        RSTb.ReadOnly = True
                        RSTb.BackColor = BackColor.Gainsboro
                        FOTb.ReadOnly = True
                        FOTb.BackColor = BackColor.Gainsboro
                        CTb.ReadOnly = False
                        CTb.BackColor = BackColor.Bisque

                        ' The four-wheel type adds half the body width to the side term. PW 1100,
                        ' 車体全幅 1100 and PD 1100 give √(1100² + 1100²) ≈ 1555.6, shown as 1556.
                        Dim R2 = Math.Sqrt((PW / 2 + 車体全幅 / 2) ^ 2 +
                                      (PD + BO) ^ 2)
                        Dim R = R1 + R2 + C * 2
                        R2Tb.Text = Int(R2 + 0.5)
                        RTb.Text = Int(R + 0.5)
                    End If
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Recalculates from whatever is in the boxes, so edited pallet sizes, clearances or fully
    ''' manual figures take effect. Only the first problem found is reported, and the calculation
    ''' then stops.
    ''' </summary>
    Private Sub Text再計算Tb_Click(sender As Object, e As EventArgs) Handles Text再計算Tb.Click
        Dim 車体全幅 As Double
        Dim R1 As Double
        Dim PW As Double
        Dim PD As Double
        Dim RS As Double
        Dim FO As Double
        Dim C As Double
        Dim BO As Double

        ' 空の欄は先に未記入と知らせる。数値でない欄は範囲の検査で誤記入と知らせる (数と比べると例外になる)
        If 車体全幅Tb.Text = "" Then
            MsgBox("車体全幅未記入")
            Exit Sub
        ElseIf R1Tb.Text = "" Then
            MsgBox("車体旋回半径未記入")
            Exit Sub
        ElseIf PWTb.Text = "" Then
            MsgBox("パレット幅未記入")
            Exit Sub
        ElseIf PDTb.Text = "" Then
            MsgBox("パレット奥行未記入")
            Exit Sub
        ElseIf リーチ型Rb.Checked = True And RSTb.Text = "" Then
            MsgBox("リーチストローク未記入")
            Exit Sub
        ElseIf FOTb.Text = "" Then
            MsgBox("フロントオーバーハング未記入")
            Exit Sub
        ElseIf CTb.Text = "" Then
            MsgBox("クリアランス未記入")
            Exit Sub

        ElseIf Not IsNumeric(車体全幅Tb.Text) OrElse (車体全幅Tb.Text < 800 Or 車体全幅Tb.Text > 2000) Then
            MsgBox("車体全幅誤記入？")
            Exit Sub
        ElseIf Not IsNumeric(R1Tb.Text) OrElse (R1Tb.Text < 1000 Or R1Tb.Text > 3000) Then
            MsgBox("車体旋回半径誤記入？")
            Exit Sub
        ElseIf Not IsNumeric(PWTb.Text) OrElse (PWTb.Text < 700 Or PWTb.Text > 2000) Then
            MsgBox("パレット幅誤記入？")
            Exit Sub
        ElseIf Not IsNumeric(PDTb.Text) OrElse (PDTb.Text < 900 Or PDTb.Text > 2000) Then
            MsgBox("パレット奥行誤記入？")
            Exit Sub
        ElseIf リーチ型Rb.Checked = True AndAlso (Not IsNumeric(RSTb.Text) OrElse (RSTb.Text < 300 Or RSTb.Text > 1000)) Then
            MsgBox("リーチストローク誤記入？")
            Exit Sub
        ElseIf Not IsNumeric(FOTb.Text) OrElse (FOTb.Text < 100 Or FOTb.Text > 800) Then
            MsgBox("フロントオーバーハング誤記入？")
            Exit Sub
        ElseIf Not IsNumeric(CTb.Text) OrElse (CTb.Text < 80 Or CTb.Text > 500) Then
            MsgBox("クリアランス誤記入？")
            Exit Sub
        End If

        車体全幅 = 車体全幅Tb.Text
        R1 = R1Tb.Text
        PW = PWTb.Text
        PD = PDTb.Text
        RS = Val(RSTb.Text)             'カウンター型はリーチストロークの欄が空なので 0
        FO = FOTb.Text
        C = CTb.Text
        'BO は TextBox表示 と同じく、リーチ型は RS - FO、カウンター型は 0 (BOTb は隠れている)。Text数値クリアBt の後は空欄
        If リーチ型Rb.Checked = True Then BOTb.Text = RS - FO Else BOTb.Text = 0
        BO = BOTb.Text

        ' These are the same formulas as in TextBox表示, so recalculating unchanged catalog values
        ' reproduces the figures shown when the model was selected.
        If リーチ型Rb.Checked = True Then
            Dim R2 = Math.Sqrt((PW / 2) ^ 2 +
                                      (PD - BO) ^ 2)
            Dim R = R1 + R2 + C * 2
            R2Tb.Text = Int(R2 + 0.5)
            RTb.Text = Int(R + 0.5)
        End If
        If カウンター3輪型Rb.Checked = True Then
            Dim R2 = Math.Sqrt((PW / 2) ^ 2 +
                                      (PD + BO) ^ 2)
            Dim R = R1 + R2 + C * 2
            R2Tb.Text = Int(R2 + 0.5)
            RTb.Text = Int(R + 0.5)
        End If
        If カウンター4輪型Rb.Checked = True Then
            Dim R2 = Math.Sqrt((PW / 2 + 車体全幅 / 2) ^ 2 +
                                      (PD + BO) ^ 2)
            Dim R = R1 + R2 + C * 2
            R2Tb.Text = Int(R2 + 0.5)
            RTb.Text = Int(R + 0.5)
        End If
        '色設定
        If chk1 = 0 Then
            カタログ参照計算Gb.BackColor = BackColor.PaleGoldenrod
            ' This flips the same chk1 flag as the combo handler, so the two share a single
            ' alternating colour sequence.
            chk1 = 1
        Else
            カタログ参照計算Gb.BackColor = BackColor.Azure
            chk1 = 0
        End If

    End Sub

    ''' <summary>
    ''' Switches to self-entry mode and empties the input boxes for a new manual calculation,
    ''' unlocking them with the Bisque colour used for editable fields. If this unchecks カタログ参照計算Rb,
    ''' that button's CheckedChanged event runs ラジオボタンChk in self-entry mode. R2Tb and RTb are not
    ''' cleared and keep the last results until the next recalculation.
    ''' </summary>
    Private Sub Text数値クリアBt_Click(sender As Object, e As EventArgs) Handles Text数値クリアBt.Click
        自力入力計算Rb.Checked = True
        連番Tb.Text = ""
        連番Tb.BackColor = BackColor.Gainsboro
        変更日時Tb.Text = ""
        変更日時Tb.BackColor = BackColor.Gainsboro
        型式Tb.Text = ""
        定格荷重Tb.Text = ""
        車体全長Tb.Text = ""
        車体全幅Tb.Text = ""
        R1Tb.Text = ""
        PWTb.Text = ""
        PDTb.Text = ""
        RSTb.Text = ""
        FOTb.Text = ""
        CTb.Text = ""
        ' BOTb is emptied as well. The recalculation rebuilds it from RS and FO, or sets it to 0,
        ' so it never needs to be typed in.
        BOTb.Text = ""
        変更日時Tb.ReadOnly = False
        変更日時Tb.BackColor = BackColor.Bisque
        型式Tb.ReadOnly = False
        型式Tb.BackColor = BackColor.Bisque
        定格荷重Tb.ReadOnly = False
        定格荷重Tb.BackColor = BackColor.Bisque
        車体全長Tb.ReadOnly = False
        車体全長Tb.BackColor = BackColor.Bisque
        車体全幅Tb.ReadOnly = False
        車体全幅Tb.BackColor = BackColor.Bisque
        R1Tb.ReadOnly = False
        R1Tb.BackColor = BackColor.Bisque
        PWTb.ReadOnly = False
        PWTb.BackColor = BackColor.Bisque
        PDTb.ReadOnly = False
        PDTb.BackColor = BackColor.Bisque
        ' RSTb is unlocked for every type, but the recalculation reads it only for the reach type.
        RSTb.ReadOnly = False
        RSTb.BackColor = BackColor.Bisque
        FOTb.ReadOnly = False
        FOTb.BackColor = BackColor.Bisque
        CTb.ReadOnly = False
        CTb.BackColor = BackColor.Bisque
    End Sub

    Private Sub リーチ閉じるBt_Click(sender As Object, e As EventArgs) Handles リーチ閉じるBt.Click
        ' Closing raises FormClosed, which resets the shared load flag.
        Me.Close()

    End Sub

    ''' <summary>
    ''' データ読込_Chk は共通モジュールの値なので、閉じる時に戻す。戻さないと次に開く画面の
    ''' InitializeComponent で、空の表のまま ラジオボタンChk が走る。
    ''' </summary>
    Private Sub 積付通路幅計算From_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        データ読込_Chk = 0
    End Sub

End Class
