Imports OfficeOpenXml

Partial Public Class トラック軌道計算From
    Inherits System.Windows.Forms.Form

    Friend WithEvents 車間ATb As TextBox
    Friend WithEvents 着床時Pb_yTb As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents 角度2Tb As TextBox
    Friend WithEvents 角度1Tb As TextBox
    Friend WithEvents xxTb As TextBox
    Friend WithEvents ClrTb As TextBox
    Friend WithEvents P4_yTb As TextBox
    Friend WithEvents P2_yTb As TextBox
    Friend WithEvents P1_yTb As TextBox
    Friend WithEvents 直進距離Tb As TextBox
    Friend WithEvents P3_yTb As TextBox
    Friend WithEvents rrTb As TextBox
    Friend WithEvents yyTb As TextBox
    Friend WithEvents P4_xTb As TextBox
    Friend WithEvents P2_xTb As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents P1_xTb As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents 旋回角度Tb As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents P3_xTb As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents 着床時Pb_xTb As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents 車間2クリアランスPb As PictureBox
    Friend WithEvents トラック軌跡計算_閉じるBt As Button
    Friend WithEvents 使用期限L As Label
    Friend WithEvents 著作権L As Label
    Friend WithEvents 閉じるBt As Button
    Friend WithEvents 車間1クリアランスTb As TextBox
    Friend WithEvents 車間2Tb As TextBox
    Friend WithEvents 車体長Tb As TextBox
    Friend WithEvents 車間1Tb As TextBox
    Friend WithEvents 車体幅Tb As TextBox
    Friend WithEvents 車両ピッチ1Tb As TextBox
    Friend WithEvents 旋回幅Tb As TextBox
    Friend WithEvents 車間2クリアランスTb As TextBox
    ''' <summary>
    ''' Its back colour switches between light yellow and powder blue on each calculation run.
    ''' </summary>
    Friend WithEvents GroupBox4 As GroupBox

    Private Sub トラック軌跡図_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        使用期限L.Text = "使用期限：" & 使用期限
        著作権L.Text = "著作権：" & 会社 & " " & 著作権

        ファイル確認()

        トラック寸法読込() 'エクセルシートのトラック寸法読込
        セミトレーラ寸法読込() 'エクセルシートのセミトレーラ寸法読込
        車種選択Cb設定()
        画面規定設定() '規定値を設定
        トラック寸法読込2() 'エクセルシートのトラック寸法読込
        車種選択Cb設定2()
    End Sub
    ''' <summary>
    ''' When the defaults option is checked, any typed values are replaced by the defaults for the
    ''' selected vehicle before the screen is read. The screen is read first so that the steps after
    ''' it work on the current inputs.
    ''' </summary>
    Private Sub 計算開始Bt_Click_1(sender As Object, e As EventArgs) Handles 計算開始Bt.Click
        If 設定値Rb.Checked = True Then 画面規定設定() '規定値を設定
        画面読込定()
        トラック車体座標計算()
        クリアランス計算()
        トラック縮尺寸法()
        トラック軌跡図_旋回前の停車位置()
        トラック軌跡図_直進旋回()

        ' 計算開始_Chk2 flips between 0 and 1 on every click, so consecutive runs change the group box
        ' colour even when the results are the same.
        If 計算開始_Chk2 = 0 Then
            GroupBox4.BackColor = Color.LightYellow
            計算開始_Chk2 = 1
        Else
            GroupBox4.BackColor = Color.PowderBlue
            計算開始_Chk2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Fills the list with column 1 of rows 2 to 10 of トラック寸法Dgv, which gives nine entries, so that
    ''' grid must already hold the sheet data. The default text has to match an entry exactly for
    ''' 画面規定設定 to set a straight distance for it.
    ''' </summary>
    Private Sub 車種選択Cb設定()
        With 車種選択Cb
            .Items.Clear()
            For i = 2 To 10
                .Items.Add(トラック寸法Dgv(1, i).Value)
            Next i
            .Text = "2T 標準キャブ 標準ボディ"
        End With
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when the button is cleared, and only the checked case resets the
    ''' defaults.
    ''' </summary>
    Private Sub 設定値Cb_CheckedChanged(sender As Object, e As EventArgs) Handles 設定値Rb.CheckedChanged
        If 設定値Rb.Checked = True Then 画面規定設定()
    End Sub
    ''' <summary>
    ''' This runs both for the button being cleared and for the one being checked. Each call loads
    ''' the picture of whichever button is checked at that moment, and a later If overrides an
    ''' earlier one.
    ''' </summary>
    Private Sub 車体寸法図Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 計算説明図3Rb.CheckedChanged, 計算説明図1Rb.CheckedChanged, 計算説明図2Rb.CheckedChanged, 車体寸法図Rb.CheckedChanged
        SoftDataPath = MyPath & "\トラック軌跡図Jpg"
        Dim PhotoPath As String = ""

        If 計算説明図1Rb.Checked = True Then
            PhotoPath = SoftDataPath & "\トラック旋回通路幅1.jpg"
        End If
        If 計算説明図2Rb.Checked = True Then
            PhotoPath = SoftDataPath & "\トラック旋回通路幅2.jpg"
        End If
        If 計算説明図3Rb.Checked = True Then
            PhotoPath = SoftDataPath & "\トラック旋回通路幅2-1.jpg"
        End If
        If 車体寸法図Rb.Checked = True Then
            PhotoPath = SoftDataPath & "\車体寸法図2.jpg"
        End If

        車体Pb.Image = Nothing
        車体Pb.BackgroundImageLayout = ImageLayout.Zoom
        ' The previous background image is kept and disposed only after the new one is set, so the
        ' box never holds a disposed image. Disposing it also releases the earlier file, since
        ' Image.FromFile keeps its file open until disposal.
        Dim oldImage As Image = 車体Pb.BackgroundImage
        車体Pb.BackgroundImage = Image.FromFile(PhotoPath)
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub

    ''' <summary>
    ''' The centre coordinates 300 and 450, pitch 4000 and magnification 0.02 are set for every
    ''' type. An exact text match then sets the straight distance and pitch. For example, "16T カーゴ
    ''' 6×2" gives 5450 and 4000, while the 2T and 4T types get pitch 3000. Text that matches no
    ''' branch keeps pitch 4000 and leaves 直進Tb unchanged.
    ''' </summary>
    Private Sub 画面規定設定()
        中心座標XTb.Text = 300
        中心座標YTb.Text = 450
        車両ピッチTb.Text = 4000 'トラック軌跡図用

        If 車種選択Cb.Text = "2T 標準キャブ 標準ボディ" Or 車種選択Cb.Text = "2T ワイドキャブ ロングボディ" Then
            倍率 = 0.02
        Else
            倍率 = 0.02
        End If
        倍率Tb.Text = 倍率

        If 車種選択Cb.Text = "2T 標準キャブ 標準ボディ" Then
            直進Tb.Text = 1600
            車両ピッチTb.Text = 3000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "2T ワイドキャブ ロングボディ" Then
            直進Tb.Text = 2900
            車両ピッチTb.Text = 3000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "2T ワイドキャブ 超ロングボディ" Then
            直進Tb.Text = 3150
            車両ピッチTb.Text = 3000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "4T カーゴ ワイド フルキャブ" Then
            直進Tb.Text = 4500
            車両ピッチTb.Text = 3000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "4T カーゴ 標準幅 フルキャブ" Then
            直進Tb.Text = 4250
            車両ピッチTb.Text = 3000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "16T カーゴ 6×2" Then
            直進Tb.Text = 5450
            車両ピッチTb.Text = 4000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "15T カーゴ 8×4" Then
            直進Tb.Text = 5450
            車両ピッチTb.Text = 4000 'トラック軌跡図用
        End If
        If 車種選択Cb.Text = "11T カーゴ 前二軸" Then
            直進Tb.Text = 5600
            車両ピッチTb.Text = 4000 'トラック軌跡図用
        End If
    End Sub
    ''' <summary>
    ''' Takes the values from the text boxes by implicit conversion, and mirrors the pitch into
    ''' 車両ピッチ1Tb.
    ''' </summary>
    Private Sub 画面読込定()
        倍率 = 倍率Tb.Text
        中心座標X = 中心座標XTb.Text
        中心座標Y = 中心座標YTb.Text

        車両ピッチ = 車両ピッチTb.Text
        車両ピッチ1Tb.Text = 車両ピッチTb.Text
        直進 = 直進Tb.Text
    End Sub

End Class
