<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class T3_2入荷From
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents 車種選択Cb As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents 入荷スペース計算表紙Tp As TabPage
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents 荷降し計Tb As TextBox
    Friend WithEvents トラック離床Tb As TextBox
    Friend WithEvents 検品事務Bt As TextBox
    Friend WithEvents 荷降し作業TB As TextBox
    Friend WithEvents 入荷事務Tb As TextBox
    Friend WithEvents トラック着床Tb As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents 荷降し時間Tera設定Rb As RadioButton
    Friend WithEvents 荷降し時間設定Tc As TabControl
    Friend WithEvents 荷降し時間設定1Tp As TabPage
    Friend WithEvents 荷降し時間設定ExcelTp As TabPage
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents 修正可否L As Label
    Friend WithEvents 荷降し時間設定_目隠しTp As TabPage
    Friend WithEvents 積載方式Cb As ComboBox
    Friend WithEvents ユーザ設定Rb As RadioButton
    Friend WithEvents 荷降し時間ユーザDgv As DataGridView
    Friend WithEvents Label9 As Label
    Friend WithEvents 荷降し時間Tera設定Dgv As DataGridView
    Friend WithEvents 荷降し時間ユーザ設定_修正保存Bt As Button
    Friend WithEvents 管理番号Tb As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents テキスト集計Bt As Button
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents PL積載率Tb As TextBox
    Friend WithEvents PL積載容積Tb As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents PL実積載容積Tb As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents スペース計算1入荷_閉じるTb As Button
    Friend WithEvents 著作権L As Label
    Friend WithEvents 有効期間L As Label
    Friend WithEvents GroupBox3 As GroupBox
End Class
