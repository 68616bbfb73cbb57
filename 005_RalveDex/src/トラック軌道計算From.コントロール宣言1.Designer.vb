<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class トラック軌道計算From
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 三角関数計算r1Tb As TextBox
    Friend WithEvents xTb As TextBox
    Friend WithEvents yTb As TextBox
    Friend WithEvents 半計rTb As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents 三角関数図1Pc As PictureBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents 説明1Tp As TabPage
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents 説明2Tp As TabPage
    Friend WithEvents 説明2A実行Bt As Button
    Friend WithEvents Radian4_Tb As TextBox
    Friend WithEvents Radian3_Tb As TextBox
    Friend WithEvents y3_Tb As TextBox
    Friend WithEvents x3_Tb As TextBox
    Friend WithEvents r3_Tb As TextBox
    Friend WithEvents angle4Tb As TextBox
    Friend WithEvents Radian2_Tb As TextBox
    Friend WithEvents y2_Tb As TextBox
    Friend WithEvents x2_Tb As TextBox
    Friend WithEvents r2_Tb As TextBox
    Friend WithEvents Radian1_Tb As TextBox
    Friend WithEvents y1_Tb As TextBox
    Friend WithEvents x1_Tb As TextBox
    Friend WithEvents r1_Tb As TextBox
    Friend WithEvents RadianTb As TextBox
    Friend WithEvents 隣辺Tb As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents 対辺Tb As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents 斜辺Tb As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents 説明3Tp As TabPage
    Friend WithEvents TabControl5 As TabControl
    Friend WithEvents 計算手順1Tp As TabPage
    Friend WithEvents 説明3計算開始Bt As Button
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents 車種選択2Cb As ComboBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label100 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label98 As Label
    Friend WithEvents Label93 As Label
    ''' <summary>
    ''' This is a TextBox despite the L ending that the Label fields use, so code treating it as a
    ''' label still gets an editable control.
    ''' </summary>
    Friend WithEvents 隣辺XL As TextBox
    Friend WithEvents Label97 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents L2Tb As TextBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents R1Tb As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents 計算手順2Tp As TabPage
    Friend WithEvents 計算手順3Tp As TabPage
    Friend WithEvents TabControl4 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents トラック寸法2Dgv As DataGridView
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents 三角関数表Tp As TabPage
    Friend WithEvents 三角関数表_再表示Bt As Button
    Friend WithEvents 三角関数表Dgv As DataGridView
    Friend WithEvents ステップ30度Rb As RadioButton
    Friend WithEvents ステップ10度Rb As RadioButton
    Friend WithEvents ステップ5度Rb As RadioButton
    Friend WithEvents ステップ1度Rb As RadioButton
    Friend WithEvents ステップ01度Rb As RadioButton
    Friend WithEvents 三角関数_象限Tp As TabPage
    Friend WithEvents 拡大図Rb As RadioButton
    Friend WithEvents 全体図Rb As RadioButton
    Friend WithEvents Label102 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents 車間2クリアランスBt As Button

    ''' <summary>
    ''' These form-level fields hold 0.0 until something assigns them and keep their values between
    ''' event handlers for the life of the form. A handler that reads one before another has set it
    ''' works with 0.
    ''' </summary>
    Private X0 As Double
    Private X1 As Double
    Private X2 As Double
    Private 移動点X3 As Double
    Private Y0 As Double
    Private Y1 As Double
    Private Y2 As Double
    Private 移動点Y3 As Double
    Private XL As Double
    Private YL As Double
    Private R As Double

    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the Private fields above.
    ''' </summary>
    Dim Degr1 As Double
    Dim Degr2 As Double
    Dim Degr3 As Double

End Class
