' Loads the shipment summary tables into grids when the form opens and copies the overall totals
' into shared variables for the later capacity steps. Each summary routine sets the shared
' MyTable1, MySQL1 and Dgv values and then calls Dgv表示 to fill that grid and Dgv書式 to format it.
' The whole-shipment summary must run before the daily summary, because the daily step reads the
' item count back from the whole-shipment grid.
Option Explicit On

Imports System.Math

Imports System.Data.OleDb
Imports System.drawing.Color
Imports System.Drawing.Printing
Imports md = System.Drawing.Imaging


Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that the Handles clauses below can bind their events.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents バラ出荷梱包Tp As System.Windows.Forms.TabPage
    Friend WithEvents バラ出荷容積計算データTp As System.Windows.Forms.TabPage
    Friend WithEvents 出荷梱包計算データL As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents 出荷コンテナ計算Tp As System.Windows.Forms.TabPage
    Friend WithEvents 出荷コンテナ計算Dgv As System.Windows.Forms.DataGridView
    Friend WithEvents 出荷方法1トラック積載率Tb As System.Windows.Forms.TextBox
    Friend WithEvents 段ボールPL化トラック積載数Tp As System.Windows.Forms.TabPage
    Friend WithEvents 出荷コンテナ直積数Tp As System.Windows.Forms.TabPage
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents 非表示1L As System.Windows.Forms.Label
    Friend WithEvents 非表示3L As System.Windows.Forms.Label
    Friend WithEvents 非表示2L As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents 出荷数と在庫数及び入荷数の関係PB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label475 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs the set-up steps in a fixed order on open. It then rounds the peak ratio to one decimal
    ''' with Int(x*10+0.5)/10: 1.24 gives Int(12.9)=12, shown as 1.2, and 1.25 gives 13, shown as
    ''' 1.3.
    ''' </summary>
    Private Sub 配送センター規模計算_改5From_Load(sender As Object, e As EventArgs) Handles Me.Load

        Call ファイル確認()
        製作者有効期限L.Text = 会社 & " 有効期限" & 試用版有効期限

        ' These calls depend on their order, since each later step reads grids or totals that the
        ' earlier steps filled.
        Call 全データ集計()               '出荷全体件数集計と棚卸対象数の設定
        Call 全出荷日別集計()             '出荷日別集計表の作成
        Call 出荷データ_ケース単位出荷集計()  '出荷データのケース出荷集計表の作成
        Call 出荷データ_バラ単位出荷集計()    '出荷データのバラ出荷集計表の作成
        Call 稼働時間及びピーク物量()         '稼働時間定数と出荷及び入荷のピーク物量の設定

        Call 出荷日ComboBox設定()         'バラ出荷容積と出荷物量から集計日と集計日数を設定
        Call 全データ作業Dgv作成()

        出荷ピーク物量比Tb.Text = Int(CDbl(ピーク時間帯物量比Tb.Text) * 10 + 0.5) / 10

        保存フォルダーTb.Text = Dat保存Path      '保存フォルダー
        Label385.Text = "全計算開始ボタンを押して下さい！！"
    End Sub

    ''' <summary>
    ''' Marks the explanation box as ready for recalculation and switches to the whole-shipment
    ''' summary tab, so the user lands on the first result page.
    ''' </summary>
    Private Sub 全計算開始_再へBt_Click(sender As Object, e As EventArgs) Handles 全計算開始_再へBt.Click
        計算開始説明Tb.BackColor = Color.Aquamarine
        計算開始説明Tb.Text = "再計算可能" & vbCrLf & vbCrLf & "Tera設定変更時は変更項目を反映して" & vbCrLf & "再計算されます"
        Tera計算2Tc.SelectedTab = 全出荷データ集計Tbp
    End Sub

    ''' <summary>
    ''' Keeps automatic calculation as the only allowed mode by undoing any attempt to switch to
    ''' manual.
    ''' </summary>
    Private Sub 手動計算Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 手動計算Rb.CheckedChanged
        ' Returns at once whenever automatic is checked, so the message is not shown again after
        ' the reset below.
        If 自動計算Rb.Checked = True Then Exit Sub
        MsgBox("使用不可、自動計算を使用してください" & vbCrLf & "変更入力値の反映ミスを防ぐため")
        自動計算Rb.Checked = True

    End Sub

#Region "出荷状況と日別出荷集計表の計算"

    ''' <summary>
    ''' Fills the whole-shipment summary grid and reads its first row into the global totals, in
    ''' column order: days, destinations, items, lines, pieces, case, pallet, volume and weight
    ''' equivalents.
    ''' </summary>
    Private Sub 全データ集計()
        ' 全データの出荷集計；日数、出荷先、アイテム数、出荷行数、出荷バラ数、容積、重量

        MyTable1 = "T610_全出荷集計"
        ' Dgv表示 takes its table, query and target grid from these shared values, so they must be
        ' set again before each call.
        MySQL1 = "SELECT T610_全出荷集計.* FROM T610_全出荷集計;"
        Dgv = 出荷データ_全出荷集計1Dgv

        Call Dgv表示(MyTable1, MySQL1, Dgv)
        Call Dgv書式(Dgv)

        ' The reads assume the query returns at least one row, because cells are read from row
        ' index 0.
        With 出荷データ_全出荷集計1Dgv
            全出荷日数 = .Item(0, 0).Value
            全出荷出荷先数 = .Item(1, 0).Value
            全出荷アイテム数 = .Item(2, 0).Value
            全出荷行数 = .Item(3, 0).Value
            全出荷バラ数 = .Item(4, 0).Value
            全出荷ケース換算数 = .Item(5, 0).Value
            全出荷PL換算数 = .Item(6, 0).Value
            全出荷容積換算数 = .Item(7, 0).Value
            全出荷重量換算数 = .Item(8, 0).Value
        End With

        ' Runs after the totals are read, so the item-count setting sees the values just loaded.
        Call 全在庫アイテム数設定()

    End Sub

    ''' <summary>
    ''' Shows the per-day summary and refreshes the item count from column 2 of the whole-shipment
    ''' grid, which 全データ集計 must have filled first.
    ''' </summary>
    Private Sub 全出荷日別集計()

        ' 出荷日別の日数、アイテム数

        MyTable1 = "T612_全出荷日別集計"
        MySQL1 = "SELECT T612_全出荷日別集計.* FROM T612_全出荷日別集計;"
        Dgv = 出荷データ_日別全出荷集計Dgv

        Call Dgv表示(MyTable1, MySQL1, Dgv)
        Call Dgv書式(Dgv)

        全出荷アイテム数 = 出荷データ_全出荷集計1Dgv.Item(2, 0).Value

    End Sub

    ''' <summary>
    ''' Loads the per-day summary of case-unit shipments into its grid, using the same shared table,
    ''' query and grid values as the other summaries.
    ''' </summary>
    Private Sub 出荷データ_ケース単位出荷集計()

        ' ケース単位で出荷する出荷先及びアイテム数の集計日別

        MyTable1 = "T614_ケース出荷日別集計"
        MySQL1 = "SELECT T614_ケース出荷日別集計.* FROM T614_ケース出荷日別集計;"
        Dgv = 出荷データ_ケース単位出荷集計Dgv

        Call Dgv表示(MyTable1, MySQL1, Dgv)
        Call Dgv書式(Dgv)

    End Sub

    ''' <summary>
    ''' Loads the per-day summary of piece-unit shipments, following the same display-then-format
    ''' sequence.
    ''' </summary>
    Private Sub 出荷データ_バラ単位出荷集計()

        ' バラ単位で出荷するデータの集計日別

        MyTable1 = "T615_バラ出荷日別集計"
        MySQL1 = "SELECT T615_バラ出荷日別集計.* FROM T615_バラ出荷日別集計;"
        Dgv = 出荷データ_バラ単位出荷集計Dgv

        Call Dgv表示(MyTable1, MySQL1, Dgv)
        Call Dgv書式(Dgv)

    End Sub

#End Region

#Region "コンテナ輸送関連計算"

    Private Sub 出荷コンテナ数計算()

    End Sub

    Private Sub 出荷段ボール数計算()

    End Sub

#End Region

End Class
