' Serves as the main menu form: it shows licence and registrant details, loads saved settings from
' sheet 設定1 of 設定.xlsx into shared members reached through the p0 alias, and mirrors them into the
' controls on both tab pages. The save button copies the settings-tab controls back into those
' shared members and then writes them to the same workbook cells. Almost every other button opens
' a sub-form modally and disposes it when it closes. Many of these buttons first refuse to run
' while the shared acceptance flag is False. That flag changes only on load or save, not when the
' checkbox is merely ticked.
Imports p0 = Renrano.メニューK1
Imports System.IO
Imports OfficeOpenXml

Public Class Tera計算教メニューFrom

    Private Const VIDEOFILE As String = "d:\tera計算配送センターイメージ.mp4"

    ''' <summary>
    ''' Shows the labels, reads the workbook, then fills the controls on both tabs. The read has to
    ''' come before the control assignments so that they show the saved values, not whatever the
    ''' shared members held before.
    ''' </summary>
    Private Sub Tera計算教メニューFrom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        著作権L.Text = " 著作権者：架空ラボ 見本太郎"

        使用期限L.Text = "使用期限：" + p0.教育版版有効期限

        登録者名Tb.Text = p0.登録者名
        p0.ファイル確認()
        保存フォルダー1Tb.Text = p0.Dat保存Path

        設定の読込(p0.SoftDataPath + "\設定.xlsx", "設定1")
        ' These two separate tests on a Boolean are exclusive, so exactly one runs and the
        ' checkbox ends up matching the stored flag.
        If p0.使用条件了承Chk = False Then
            使用条件承諾Cb.Checked = False
        End If
        If p0.使用条件了承Chk = True Then
            使用条件承諾Cb.Checked = True
        End If
        保存フォルダー1Tb.Text = p0.Dat保存Path
        登録者名1Tb.Text = p0.登録者名
        登録者名Tb.Text = p0.登録者名
        保存フォルダーTb.Text = p0.Dat保存Path

    End Sub

    Sub ヘルプ設定()
        Me.MinimizeBox = False 'Yes:最小化ボタン有効化/No:最小化ボタン無効化
        Me.MaximizeBox = False '同上

        Me.HelpButton = True
    End Sub

    ''' <summary>
    ''' This one handler serves both the button and the picture box, and it only switches the tab
    ''' control back to the menu page.
    ''' </summary>
    Private Sub メニュー画面へBt_Click(sender As Object, e As EventArgs) Handles メニュー画面へBt.Click, メニュー1Pb.Click
        Tera計算メニュー画面Tc.SelectedTab = Tera計算メニューTp
    End Sub

    Sub 設定チエック()
        If p0.Now年月日 > p0.教育版版有効期限 Then
            MsgBox("有効期限が切れてます、使用できません、閉じてください")
            Application.Exit()
        End If

        If p0.使用条件了承Chk = False Then
            使用条件承諾Cb.Checked = False
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
        Else
            使用条件承諾Cb.Checked = True
        End If


    End Sub
    Private Sub 設定の保存Bt_Click_1(sender As Object, e As EventArgs)
        使用条件承諾Cb.Checked = True
    End Sub

    ''' <summary>
    ''' The checkbox and the two settings-tab boxes are copied into the shared members first,
    ''' because 設定の更新 takes its values from those members and not from the controls. Until this
    ''' runs, ticking the checkbox does not unlock the gated buttons, which test the shared flag.
    ''' </summary>
    Private Sub 設定の保存Bt_Click(sender As Object, e As EventArgs) Handles 設定の保存Bt.Click

        If 使用条件承諾Cb.Checked = False Then
            p0.使用条件了承Chk = False
        End If

        If 使用条件承諾Cb.Checked = True Then
            p0.使用条件了承Chk = True
        End If
        ' Only the shared members change here. The main-tab boxes keep the values they got on
        ' load.
        p0.Dat保存Path = 保存フォルダー1Tb.Text    'データベース
        p0.登録者名 = 登録者名1Tb.Text
        設定の更新(p0.SoftDataPath + "\設定.xlsx", "設定1")
        MsgBox("設定及び使用条件承諾有無が保存されました。")

    End Sub

    ''' <summary>
    ''' Switches the tab control to the settings page. Nothing is saved or reloaded.
    ''' </summary>
    Private Sub 設定画面Bt_Click(sender As Object, e As EventArgs) Handles 設定画面Bt.Click
        Tera計算メニュー画面Tc.SelectedTab = 設定画面Tp


    End Sub


    Private Sub 暗証番号登録画面()


    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without the orderly form close that calling Close
    ''' would go through.
    ''' </summary>
    Private Sub 閉じるBt_Click(sender As Object, e As EventArgs) Handles 閉じるBt.Click
        End

    End Sub
    Private Sub 出荷データ不正確認()
        Dim filePath As String = p0.Dat保存Path & "出荷データ.xlsx"

        ' ファイルが存在するかどうか確認
        If File.Exists(filePath) Then

        Else
            ' ファイルが存在しない場合はエラーメッセージを表示
            MessageBox.Show($"'{filePath}'は存在しません。")
            End
        End If
    End Sub

    ''' <summary>
    ''' Reads a fixed layout in which column B of rows 1 to 3 holds the acceptance flag, the
    ''' registrant name and the save path, each written straight into a shared member. CBool turns
    ''' an empty B1 into False, while text such as "abc" there throws InvalidCastException.
    ''' </summary>
    Private Sub 設定の読込(ByVal MyExcel As String, ByVal Mysheet As String)
        Dim FilePath = New FileInfo(MyExcel)
        ' The Using block disposes the package, releasing the workbook before 設定の更新 opens the same
        ' file again.
        Using Ep As ExcelPackage = New ExcelPackage(FilePath)
            Dim WS As ExcelWorksheet = Ep.Workbook.Worksheets(Mysheet)
            ' EPPlus cell indexes are 1-based (row, column), so (1, 2) is cell B1.
            p0.使用条件了承Chk = CBool(WS.Cells(1, 2).Value)

            p0.登録者名 = CStr(WS.Cells(2, 2).Value)

            p0.Dat保存Path = CStr(WS.Cells(3, 2).Value)    'データベース

        End Using
    End Sub

    ''' <summary>
    ''' Opens the existing workbook, overwrites B1 to B4 from the shared members and saves in place.
    ''' Other cells stay as they were, because the package is loaded from the file. For example,
    ''' ticking the box and saving with the name X leaves True in B1 and X in B2.
    ''' </summary>
    Private Sub 設定の更新(ByVal MyExcel As String, ByVal Mysheet As String)
        Dim FilePath = New FileInfo(MyExcel)
        Using Ep As ExcelPackage = New ExcelPackage(FilePath)
            Dim WS As ExcelWorksheet = Ep.Workbook.Worksheets(Mysheet)
            WS.Cells(1, 2).Value = p0.使用条件了承Chk

            WS.Cells(2, 2).Value = p0.登録者名

            WS.Cells(3, 2).Value = p0.Dat保存Path           'データベース
            ' B4 receives the expiry value, but 設定の読込 reads only rows 1 to 3.
            WS.Cells(4, 2).Value = p0.教育版版有効期限
            ' Saves back to the same file the package was opened from.
            Ep.Save()
        End Using
    End Sub

    ''' <summary>
    ''' This is the pattern that most buttons below repeat. It checks the shared flag, then
    ''' ShowDialog(Me) blocks with this form as owner until the sub-form closes. A form shown with
    ''' ShowDialog is only hidden when it closes, so it is disposed explicitly afterwards.
    ''' </summary>
    Private Sub Rennevik_データ加工Bt_Click(sender As Object, e As EventArgs) Handles Rennevik_データ加工Bt.Click

        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myFrom As New Rennevik.Rennevik_出荷データ加工F()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()

    End Sub

    Private Sub Tera計算1_出荷データ分析開始Bt_Click_1(sender As Object, e As EventArgs) Handles Tera計算1_出荷データ分析開始Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myFrom As New Tera計算1.出荷データ分析F()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()

    End Sub

    ''' <summary>
    ''' This button opens its form without the acceptance check, unlike the analysis button above
    ''' it.
    ''' </summary>
    Private Sub Tera計算1_物流機器の割付Bt_Click(sender As Object, e As EventArgs) Handles Tera計算1_物流機器の割付Bt.Click
        Dim myFrom As New Tera計算1.設備割付From()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()
    End Sub

    ''' <summary>
    ''' This button also has no acceptance check, so the form opens whatever the flag holds.
    ''' </summary>
    Private Sub 在庫入荷量の推定Bt_Click(sender As Object, e As EventArgs) Handles Tera計算1_在庫入荷量の推定Bt.Click
        Dim myFrom As New Tera計算1.在庫入荷量の推定From()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()

    End Sub

    Private Sub Tera計算1_物流機器の必要能力Bt_Click(sender As Object, e As EventArgs) Handles Tera計算1_物流機器の必要能力Bt.Click
        Dim myFrom As New Tera計算1.物流機器設備の必要能力From()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()
    End Sub


    ''' <summary>
    ''' This handler serves two buttons, and both go through the same check and then open the form
    ''' modally.
    ''' </summary>
    Private Sub 配送センター規模計算Bt_Click(sender As Object, e As EventArgs) Handles 配送センター規模計算Bt.Click, Button12.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myFrom As New 配送センター規模計算.Tera計算2メニュー画面F()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()
    End Sub
    Private Sub Tera計算2_Tera計算1の確認Bt_Click(sender As Object, e As EventArgs) Handles Tera計算_フロー図で確認Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myFrom As New Tera計算1.フロー図で確認F()
        myFrom.ShowDialog(Me)
        myFrom.Dispose()
    End Sub

    Private Sub UtilitySoftBt_Click(sender As Object, e As EventArgs) Handles UtilitySoftBt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myFrom As New RalveDex.Tera計算3_Uty0メニューF
        myFrom.ShowDialog(Me)
        myFrom.Dispose()
    End Sub

    ''' <summary>
    ''' The four RalveDex screens from here down to the shipping-space button open without the
    ''' acceptance check.
    ''' </summary>
    Private Sub 手計算方法Bt_Click(sender As Object, e As EventArgs) Handles 手計算方法Bt.Click
        Dim myFrom As New RalveDex.T3_1_手計算方法F
        myFrom.ShowDialog(Me)
        myFrom.Dispose()


    End Sub

    Private Sub 入荷スペースBt_Click(sender As Object, e As EventArgs) Handles 入荷スペースBt.Click
        Dim myFrom As New RalveDex.T3_2入荷From
        myFrom.ShowDialog(Me)
        myFrom.Dispose()

    End Sub

    Private Sub 出荷梱包物量Bt_Click(sender As Object, e As EventArgs) Handles 出荷梱包物量Bt.Click
        Dim Myfrom As New RalveDex.T3_3出荷梱包物量From
        Myfrom.ShowDialog(Me)
        Myfrom.Dispose()

    End Sub

    Private Sub 出荷スペースBt_Click(sender As Object, e As EventArgs) Handles 出荷スペースBt.Click
        Dim Myfrom As New RalveDex.T3_4出荷スペースFrom
        Myfrom.ShowDialog(Me)
        Myfrom.Dispose()

    End Sub

    Private Sub PL積付と保管量Bt_Click(sender As Object, e As EventArgs) Handles PL積付と保管量Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim Myfrom As New RalveDex.パレット積付計算と保管PL計算F
        Myfrom.ShowDialog(Me)
        Myfrom.Dispose()
    End Sub

    Private Sub トラック軌跡図Bt_Click(sender As Object, e As EventArgs) Handles トラック軌跡計算Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New RalveDex.トラック軌道計算From
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub バラ出荷コンテナ計算Bt_Click(sender As Object, e As EventArgs) Handles バラ出荷コンテナ計算Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New RalveDex.バラ出荷コンテナ計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    ''' <summary>
    ''' This handler also serves a second button, with the same check and modal open.
    ''' </summary>
    Private Sub フォーク積付通路幅Bt_Click(sender As Object, e As EventArgs) Handles フォーク積付通路幅Bt.Click, Button11.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New RalveDex.積付通路幅計算From
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub

    ''' <summary>
    ''' The inspection and packing space form opens without the acceptance check.
    ''' </summary>
    Private Sub 検品梱包スペース計算Bt_Click(sender As Object, e As EventArgs) Handles 検品梱包スペース計算Bt.Click
        Dim myfrom As New 設置面積計算.検品梱包スペースF
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub

    ''' <summary>
    ''' Both reference screens open here without the acceptance check.
    ''' </summary>
    Private Sub Tera計算参考_EIQTb_Click_1(sender As Object, e As EventArgs) Handles Tera計算参考_EIQTb.Click
        Dim myfrom As New EIQ参考.Tera計算参考_EIQFrom
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub
    Private Sub Tera計算参考_従来計算Bt_Click_1(sender As Object, e As EventArgs) Handles Tera計算参考_従来計算Bt.Click
        Dim myfrom As New EIQ参考.Tera計算参考_従来計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub


    Private Sub 機器設備の面積計算Bt_Click(sender As Object, e As EventArgs) Handles 機器設備の面積計算Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.面積計算メニュー画面F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub

    ''' <summary>
    ''' This handler is shared by two buttons and gated like the other area calculations.
    ''' </summary>
    Private Sub PL_Ass面積Bt_Click(sender As Object, e As EventArgs) Handles PL_Ass面積Bt.Click, Button9.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.PL_Ass計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub

    Private Sub PL固定棚面積Bt_Click(sender As Object, e As EventArgs) Handles PL固定棚面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.PL固定棚F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()
    End Sub

    Private Sub 電動棚面積_Click(sender As Object, e As EventArgs) Handles 電動棚面積.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.電動棚面積計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub ケース_Ass面積_Click(sender As Object, e As EventArgs) Handles ケース_Ass面積.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.ケース自動倉庫計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub バケット_Ass面積Bt_Click(sender As Object, e As EventArgs) Handles バケット_Ass面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.バケット自動倉庫F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub フロー棚面積Bt_Click(sender As Object, e As EventArgs) Handles フロー棚面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.フロー棚計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub 中量棚面積Bt_Click(sender As Object, e As EventArgs) Handles 中量棚面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.中量棚計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub 仕分機面積Bt_Click(sender As Object, e As EventArgs) Handles 仕分機面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.仕分機F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub

    Private Sub 手仕分け面積Bt_Click(sender As Object, e As EventArgs) Handles 手仕分け面積Bt.Click
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If
        Dim myfrom As New 設置面積計算.手仕分け計算F
        myfrom.ShowDialog(Me)
        myfrom.Dispose()

    End Sub
    Private Sub Tera計算参考_EIQTb_Click(sender As Object, e As EventArgs)
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If


    End Sub

    Private Sub Tera計算参考_従来計算Bt_Click(sender As Object, e As EventArgs)
        If p0.使用条件了承Chk = False Then
            MsgBox("設定画面の使用条件を読み、使用条件承諾にチェックを入れてください")
            Exit Sub
        End If


    End Sub

    Private Sub 動画再生()


    End Sub


    ''' <summary>
    ''' Looks for Chrome in the 64-bit Program Files path, then in the x86 path, and otherwise hands
    ''' the address to the shell's default handler. Any exception from Process.Start is caught and
    ''' shown, so a failed launch leaves the menu open.
    ''' </summary>
    Private Sub Net接続_Click(sender As Object, e As EventArgs) Handles Net接続.Click
        ' 接続したいウェブサイトのURLを指定
        Dim url As String = "software.example"

        ' Chromeのパス
        Dim chromePath As String = "C:\Program Files\Google\Chrome\Application\chrome.exe"
        Dim chrome86Path As String = "C:\Program Files (x86)\Google\Chrome\Application\chrome.exe"

        Try
            ' Chromeで指定のURLを開く
            If System.IO.File.Exists(chromePath) Then
                Process.Start(chromePath, url)
            ElseIf System.IO.File.Exists(chrome86Path) Then
                Process.Start(chrome86Path, url)
            Else
                ' The information box is modal, so the default-browser launch only happens after
                ' the user clicks OK.
                MessageBox.Show("Google Chromeが見つかりませんでした。標準のブラウザで開きます。", "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Process.Start(url)
            End If
        Catch ex As Exception
            ' エラーが発生した場合のメッセージ
            MessageBox.Show($"ウェブサイトを開く際にエラーが発生しました: {ex.Message}", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
