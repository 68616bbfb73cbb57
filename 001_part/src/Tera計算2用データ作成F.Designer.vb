<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tera計算2用データ作成F
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.EIQM_Dgv = New System.Windows.Forms.DataGridView()
        Me.I_Dgv = New System.Windows.Forms.DataGridView()
        Me.表示Bt = New System.Windows.Forms.Button()
        Me.出荷日ComB = New System.Windows.Forms.ComboBox()
        Me.出荷単位ConB = New System.Windows.Forms.ComboBox()
        Me.表示単位ConB = New System.Windows.Forms.ComboBox()
        Me.処理経過Tb = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tera計算２用データ作成Tp = New System.Windows.Forms.TabPage()
        Me.ベースDataTb = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tera計算2全データ日数Tb = New System.Windows.Forms.TextBox()
        Me.Tera計算2全平均ケースEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全ケースEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2日別ケースEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全平均バラEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全バラEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2EIQテーブル結合ChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2日別バラEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全平均ケースバラEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全ケースバラEIQChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2日別ケースバラEIQChcB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2従来計算ChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2出荷集計ChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2全データ削除ChkB = New System.Windows.Forms.CheckBox()
        Me.Tera計算2データ作成Bt = New System.Windows.Forms.Button()
        Me.SQL2名L = New System.Windows.Forms.Label()
        Me.SQL1名L = New System.Windows.Forms.Label()
        Me.SQL2文Tb = New System.Windows.Forms.TextBox()
        Me.SQL1文Tb = New System.Windows.Forms.TextBox()
        Me.E_Dgv = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.従来計算アイテム集計Dgv = New System.Windows.Forms.DataGridView()
        Me.従来計算発送先集計Dgv = New System.Windows.Forms.DataGridView()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.作業Dgv1 = New System.Windows.Forms.DataGridView()
        Me.メニュー画面へBt = New System.Windows.Forms.Button()
        CType(Me.EIQM_Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I_Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Tera計算２用データ作成Tp.SuspendLayout()
        CType(Me.E_Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.従来計算アイテム集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.従来計算発送先集計Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.作業Dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EIQM_Dgv
        '
        Me.EIQM_Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.Format = "###,###."
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EIQM_Dgv.DefaultCellStyle = DataGridViewCellStyle19
        Me.EIQM_Dgv.Location = New System.Drawing.Point(18, 69)
        Me.EIQM_Dgv.Name = "EIQM_Dgv"
        Me.EIQM_Dgv.RowHeadersWidth = 62
        Me.EIQM_Dgv.RowTemplate.Height = 21
        Me.EIQM_Dgv.Size = New System.Drawing.Size(455, 163)
        Me.EIQM_Dgv.TabIndex = 1
        '
        'I_Dgv
        '
        Me.I_Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.I_Dgv.Location = New System.Drawing.Point(18, 233)
        Me.I_Dgv.Name = "I_Dgv"
        Me.I_Dgv.RowHeadersWidth = 62
        Me.I_Dgv.RowTemplate.Height = 21
        Me.I_Dgv.Size = New System.Drawing.Size(455, 31)
        Me.I_Dgv.TabIndex = 2
        '
        '表示Bt
        '
        Me.表示Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.表示Bt.Location = New System.Drawing.Point(410, 41)
        Me.表示Bt.Name = "表示Bt"
        Me.表示Bt.Size = New System.Drawing.Size(116, 23)
        Me.表示Bt.TabIndex = 4
        Me.表示Bt.Text = "表示"
        Me.表示Bt.UseVisualStyleBackColor = False
        '
        '出荷日ComB
        '
        Me.出荷日ComB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷日ComB.FormattingEnabled = True
        Me.出荷日ComB.Location = New System.Drawing.Point(18, 43)
        Me.出荷日ComB.Name = "出荷日ComB"
        Me.出荷日ComB.Size = New System.Drawing.Size(115, 20)
        Me.出荷日ComB.TabIndex = 5
        Me.出荷日ComB.Text = "2022/05/09"
        '
        '出荷単位ConB
        '
        Me.出荷単位ConB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷単位ConB.FormattingEnabled = True
        Me.出荷単位ConB.Items.AddRange(New Object() {"ケースバラ出荷", "ケース出荷", "バラ出荷"})
        Me.出荷単位ConB.Location = New System.Drawing.Point(143, 43)
        Me.出荷単位ConB.Name = "出荷単位ConB"
        Me.出荷単位ConB.Size = New System.Drawing.Size(122, 20)
        Me.出荷単位ConB.TabIndex = 5
        Me.出荷単位ConB.Text = "ケースバラ出荷"
        '
        '表示単位ConB
        '
        Me.表示単位ConB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.表示単位ConB.FormattingEnabled = True
        Me.表示単位ConB.Items.AddRange(New Object() {"出庫回数", "バラ数", "ケース換算", "PL換算", "容積換算", "重量換算"})
        Me.表示単位ConB.Location = New System.Drawing.Point(291, 43)
        Me.表示単位ConB.Name = "表示単位ConB"
        Me.表示単位ConB.Size = New System.Drawing.Size(94, 20)
        Me.表示単位ConB.TabIndex = 5
        Me.表示単位ConB.Text = "PL換算"
        '
        '処理経過Tb
        '
        Me.処理経過Tb.Location = New System.Drawing.Point(777, 91)
        Me.処理経過Tb.Name = "処理経過Tb"
        Me.処理経過Tb.Size = New System.Drawing.Size(383, 19)
        Me.処理経過Tb.TabIndex = 6
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tera計算２用データ作成Tp)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1475, 796)
        Me.TabControl1.TabIndex = 7
        '
        'Tera計算２用データ作成Tp
        '
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.ベースDataTb)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Label4)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Label3)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全データ日数Tb)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全平均ケースEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全ケースEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2日別ケースEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全平均バラEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全バラEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2EIQテーブル結合ChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2日別バラEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全平均ケースバラEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全ケースバラEIQChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2日別ケースバラEIQChcB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2従来計算ChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2出荷集計ChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2全データ削除ChkB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Tera計算2データ作成Bt)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.SQL2名L)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.SQL1名L)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.SQL2文Tb)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.SQL1文Tb)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.E_Dgv)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Label2)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.Label1)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.従来計算アイテム集計Dgv)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.従来計算発送先集計Dgv)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.EIQM_Dgv)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.出荷単位ConB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.処理経過Tb)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.出荷日ComB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.I_Dgv)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.表示単位ConB)
        Me.Tera計算２用データ作成Tp.Controls.Add(Me.表示Bt)
        Me.Tera計算２用データ作成Tp.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算２用データ作成Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算２用データ作成Tp.Name = "Tera計算２用データ作成Tp"
        Me.Tera計算２用データ作成Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.Tera計算２用データ作成Tp.Size = New System.Drawing.Size(1467, 770)
        Me.Tera計算２用データ作成Tp.TabIndex = 0
        Me.Tera計算２用データ作成Tp.Text = "Tera計算２用データ作成"
        Me.Tera計算２用データ作成Tp.UseVisualStyleBackColor = True
        '
        'ベースDataTb
        '
        Me.ベースDataTb.Location = New System.Drawing.Point(239, 9)
        Me.ベースDataTb.Name = "ベースDataTb"
        Me.ベースDataTb.ReadOnly = True
        Me.ベースDataTb.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ベースDataTb.Size = New System.Drawing.Size(303, 19)
        Me.ベースDataTb.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(164, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 12)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "ベースData"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "全データ出荷日数"
        '
        'Tera計算2全データ日数Tb
        '
        Me.Tera計算2全データ日数Tb.Location = New System.Drawing.Point(117, 9)
        Me.Tera計算2全データ日数Tb.Name = "Tera計算2全データ日数Tb"
        Me.Tera計算2全データ日数Tb.ReadOnly = True
        Me.Tera計算2全データ日数Tb.Size = New System.Drawing.Size(30, 19)
        Me.Tera計算2全データ日数Tb.TabIndex = 15
        Me.Tera計算2全データ日数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tera計算2全平均ケースEIQChkB
        '
        Me.Tera計算2全平均ケースEIQChkB.AutoSize = True
        Me.Tera計算2全平均ケースEIQChkB.Location = New System.Drawing.Point(1015, 150)
        Me.Tera計算2全平均ケースEIQChkB.Name = "Tera計算2全平均ケースEIQChkB"
        Me.Tera計算2全平均ケースEIQChkB.Size = New System.Drawing.Size(121, 16)
        Me.Tera計算2全平均ケースEIQChkB.TabIndex = 14
        Me.Tera計算2全平均ケースEIQChkB.Text = "全平均ケースEIQ"
        Me.Tera計算2全平均ケースEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全ケースEIQChkB
        '
        Me.Tera計算2全ケースEIQChkB.AutoSize = True
        Me.Tera計算2全ケースEIQChkB.Location = New System.Drawing.Point(899, 172)
        Me.Tera計算2全ケースEIQChkB.Name = "Tera計算2全ケースEIQChkB"
        Me.Tera計算2全ケースEIQChkB.Size = New System.Drawing.Size(95, 16)
        Me.Tera計算2全ケースEIQChkB.TabIndex = 14
        Me.Tera計算2全ケースEIQChkB.Text = "全ケースEIQ"
        Me.Tera計算2全ケースEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2日別ケースEIQChkB
        '
        Me.Tera計算2日別ケースEIQChkB.AutoSize = True
        Me.Tera計算2日別ケースEIQChkB.Location = New System.Drawing.Point(777, 172)
        Me.Tera計算2日別ケースEIQChkB.Name = "Tera計算2日別ケースEIQChkB"
        Me.Tera計算2日別ケースEIQChkB.Size = New System.Drawing.Size(108, 16)
        Me.Tera計算2日別ケースEIQChkB.TabIndex = 14
        Me.Tera計算2日別ケースEIQChkB.Text = "日別ケースEIQ"
        Me.Tera計算2日別ケースEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全平均バラEIQChkB
        '
        Me.Tera計算2全平均バラEIQChkB.AutoSize = True
        Me.Tera計算2全平均バラEIQChkB.Location = New System.Drawing.Point(1015, 172)
        Me.Tera計算2全平均バラEIQChkB.Name = "Tera計算2全平均バラEIQChkB"
        Me.Tera計算2全平均バラEIQChkB.Size = New System.Drawing.Size(108, 16)
        Me.Tera計算2全平均バラEIQChkB.TabIndex = 14
        Me.Tera計算2全平均バラEIQChkB.Text = "全平均バラEIQ"
        Me.Tera計算2全平均バラEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全バラEIQChkB
        '
        Me.Tera計算2全バラEIQChkB.AutoSize = True
        Me.Tera計算2全バラEIQChkB.Location = New System.Drawing.Point(899, 194)
        Me.Tera計算2全バラEIQChkB.Name = "Tera計算2全バラEIQChkB"
        Me.Tera計算2全バラEIQChkB.Size = New System.Drawing.Size(82, 16)
        Me.Tera計算2全バラEIQChkB.TabIndex = 14
        Me.Tera計算2全バラEIQChkB.Text = "全バラEIQ"
        Me.Tera計算2全バラEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2EIQテーブル結合ChkB
        '
        Me.Tera計算2EIQテーブル結合ChkB.AutoSize = True
        Me.Tera計算2EIQテーブル結合ChkB.Location = New System.Drawing.Point(777, 214)
        Me.Tera計算2EIQテーブル結合ChkB.Name = "Tera計算2EIQテーブル結合ChkB"
        Me.Tera計算2EIQテーブル結合ChkB.Size = New System.Drawing.Size(121, 16)
        Me.Tera計算2EIQテーブル結合ChkB.TabIndex = 14
        Me.Tera計算2EIQテーブル結合ChkB.Text = "EIQテーブル結合"
        Me.Tera計算2EIQテーブル結合ChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2日別バラEIQChkB
        '
        Me.Tera計算2日別バラEIQChkB.AutoSize = True
        Me.Tera計算2日別バラEIQChkB.Location = New System.Drawing.Point(777, 194)
        Me.Tera計算2日別バラEIQChkB.Name = "Tera計算2日別バラEIQChkB"
        Me.Tera計算2日別バラEIQChkB.Size = New System.Drawing.Size(95, 16)
        Me.Tera計算2日別バラEIQChkB.TabIndex = 14
        Me.Tera計算2日別バラEIQChkB.Text = "日別バラEIQ"
        Me.Tera計算2日別バラEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全平均ケースバラEIQChkB
        '
        Me.Tera計算2全平均ケースバラEIQChkB.AutoSize = True
        Me.Tera計算2全平均ケースバラEIQChkB.Location = New System.Drawing.Point(1015, 128)
        Me.Tera計算2全平均ケースバラEIQChkB.Name = "Tera計算2全平均ケースバラEIQChkB"
        Me.Tera計算2全平均ケースバラEIQChkB.Size = New System.Drawing.Size(145, 16)
        Me.Tera計算2全平均ケースバラEIQChkB.TabIndex = 14
        Me.Tera計算2全平均ケースバラEIQChkB.Text = "全平均ケースバラEIQ"
        Me.Tera計算2全平均ケースバラEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全ケースバラEIQChkB
        '
        Me.Tera計算2全ケースバラEIQChkB.AutoSize = True
        Me.Tera計算2全ケースバラEIQChkB.Location = New System.Drawing.Point(899, 150)
        Me.Tera計算2全ケースバラEIQChkB.Name = "Tera計算2全ケースバラEIQChkB"
        Me.Tera計算2全ケースバラEIQChkB.Size = New System.Drawing.Size(119, 16)
        Me.Tera計算2全ケースバラEIQChkB.TabIndex = 14
        Me.Tera計算2全ケースバラEIQChkB.Text = "全ケースバラEIQ"
        Me.Tera計算2全ケースバラEIQChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2日別ケースバラEIQChcB
        '
        Me.Tera計算2日別ケースバラEIQChcB.AutoSize = True
        Me.Tera計算2日別ケースバラEIQChcB.Location = New System.Drawing.Point(777, 150)
        Me.Tera計算2日別ケースバラEIQChcB.Name = "Tera計算2日別ケースバラEIQChcB"
        Me.Tera計算2日別ケースバラEIQChcB.Size = New System.Drawing.Size(132, 16)
        Me.Tera計算2日別ケースバラEIQChcB.TabIndex = 14
        Me.Tera計算2日別ケースバラEIQChcB.Text = "日別ケースバラEIQ"
        Me.Tera計算2日別ケースバラEIQChcB.UseVisualStyleBackColor = True
        '
        'Tera計算2従来計算ChkB
        '
        Me.Tera計算2従来計算ChkB.AutoSize = True
        Me.Tera計算2従来計算ChkB.Location = New System.Drawing.Point(899, 128)
        Me.Tera計算2従来計算ChkB.Name = "Tera計算2従来計算ChkB"
        Me.Tera計算2従来計算ChkB.Size = New System.Drawing.Size(76, 16)
        Me.Tera計算2従来計算ChkB.TabIndex = 14
        Me.Tera計算2従来計算ChkB.Text = "従来計算"
        Me.Tera計算2従来計算ChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2出荷集計ChkB
        '
        Me.Tera計算2出荷集計ChkB.AutoSize = True
        Me.Tera計算2出荷集計ChkB.Location = New System.Drawing.Point(777, 128)
        Me.Tera計算2出荷集計ChkB.Name = "Tera計算2出荷集計ChkB"
        Me.Tera計算2出荷集計ChkB.Size = New System.Drawing.Size(76, 16)
        Me.Tera計算2出荷集計ChkB.TabIndex = 14
        Me.Tera計算2出荷集計ChkB.Text = "出荷集計"
        Me.Tera計算2出荷集計ChkB.UseVisualStyleBackColor = True
        '
        'Tera計算2全データ削除ChkB
        '
        Me.Tera計算2全データ削除ChkB.AutoSize = True
        Me.Tera計算2全データ削除ChkB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算2全データ削除ChkB.Location = New System.Drawing.Point(1048, 58)
        Me.Tera計算2全データ削除ChkB.Name = "Tera計算2全データ削除ChkB"
        Me.Tera計算2全データ削除ChkB.Size = New System.Drawing.Size(99, 16)
        Me.Tera計算2全データ削除ChkB.TabIndex = 13
        Me.Tera計算2全データ削除ChkB.Text = "全データ削除"
        Me.Tera計算2全データ削除ChkB.UseVisualStyleBackColor = False
        '
        'Tera計算2データ作成Bt
        '
        Me.Tera計算2データ作成Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算2データ作成Bt.Location = New System.Drawing.Point(776, 54)
        Me.Tera計算2データ作成Bt.Name = "Tera計算2データ作成Bt"
        Me.Tera計算2データ作成Bt.Size = New System.Drawing.Size(242, 23)
        Me.Tera計算2データ作成Bt.TabIndex = 12
        Me.Tera計算2データ作成Bt.Text = "データ作成"
        Me.Tera計算2データ作成Bt.UseVisualStyleBackColor = False
        '
        'SQL2名L
        '
        Me.SQL2名L.AutoSize = True
        Me.SQL2名L.Location = New System.Drawing.Point(30, 311)
        Me.SQL2名L.Name = "SQL2名L"
        Me.SQL2名L.Size = New System.Drawing.Size(49, 12)
        Me.SQL2名L.TabIndex = 11
        Me.SQL2名L.Text = "SQL2名"
        '
        'SQL1名L
        '
        Me.SQL1名L.AutoSize = True
        Me.SQL1名L.Location = New System.Drawing.Point(30, 286)
        Me.SQL1名L.Name = "SQL1名L"
        Me.SQL1名L.Size = New System.Drawing.Size(49, 12)
        Me.SQL1名L.TabIndex = 11
        Me.SQL1名L.Text = "SQL1名"
        '
        'SQL2文Tb
        '
        Me.SQL2文Tb.Location = New System.Drawing.Point(85, 308)
        Me.SQL2文Tb.Name = "SQL2文Tb"
        Me.SQL2文Tb.Size = New System.Drawing.Size(863, 19)
        Me.SQL2文Tb.TabIndex = 10
        Me.SQL2文Tb.Text = "sql"
        '
        'SQL1文Tb
        '
        Me.SQL1文Tb.Location = New System.Drawing.Point(85, 283)
        Me.SQL1文Tb.Name = "SQL1文Tb"
        Me.SQL1文Tb.Size = New System.Drawing.Size(863, 19)
        Me.SQL1文Tb.TabIndex = 10
        Me.SQL1文Tb.Text = "sql"
        '
        'E_Dgv
        '
        Me.E_Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.E_Dgv.Location = New System.Drawing.Point(474, 69)
        Me.E_Dgv.Name = "E_Dgv"
        Me.E_Dgv.RowHeadersWidth = 62
        Me.E_Dgv.RowTemplate.Height = 21
        Me.E_Dgv.Size = New System.Drawing.Size(59, 163)
        Me.E_Dgv.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 553)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "従来計算 アイテム集計"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 342)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "従来計算 発送先集計"
        '
        '従来計算アイテム集計Dgv
        '
        Me.従来計算アイテム集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.Format = "###,###."
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.従来計算アイテム集計Dgv.DefaultCellStyle = DataGridViewCellStyle20
        Me.従来計算アイテム集計Dgv.Location = New System.Drawing.Point(18, 568)
        Me.従来計算アイテム集計Dgv.Name = "従来計算アイテム集計Dgv"
        Me.従来計算アイテム集計Dgv.RowHeadersWidth = 62
        Me.従来計算アイテム集計Dgv.RowTemplate.Height = 21
        Me.従来計算アイテム集計Dgv.Size = New System.Drawing.Size(1279, 167)
        Me.従来計算アイテム集計Dgv.TabIndex = 7
        '
        '従来計算発送先集計Dgv
        '
        Me.従来計算発送先集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.従来計算発送先集計Dgv.DefaultCellStyle = DataGridViewCellStyle21
        Me.従来計算発送先集計Dgv.Location = New System.Drawing.Point(18, 357)
        Me.従来計算発送先集計Dgv.Name = "従来計算発送先集計Dgv"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.従来計算発送先集計Dgv.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.従来計算発送先集計Dgv.RowHeadersWidth = 62
        Me.従来計算発送先集計Dgv.RowTemplate.Height = 21
        Me.従来計算発送先集計Dgv.ShowEditingIcon = False
        Me.従来計算発送先集計Dgv.Size = New System.Drawing.Size(1279, 167)
        Me.従来計算発送先集計Dgv.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.作業Dgv1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1467, 770)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '作業Dgv1
        '
        Me.作業Dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.作業Dgv1.Location = New System.Drawing.Point(87, 118)
        Me.作業Dgv1.Name = "作業Dgv1"
        Me.作業Dgv1.RowTemplate.Height = 21
        Me.作業Dgv1.Size = New System.Drawing.Size(553, 196)
        Me.作業Dgv1.TabIndex = 0
        '
        'メニュー画面へBt
        '
        Me.メニュー画面へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.メニュー画面へBt.Location = New System.Drawing.Point(90, 826)
        Me.メニュー画面へBt.Name = "メニュー画面へBt"
        Me.メニュー画面へBt.Size = New System.Drawing.Size(160, 23)
        Me.メニュー画面へBt.TabIndex = 8
        Me.メニュー画面へBt.Text = "メニュー画面へ"
        Me.メニュー画面へBt.UseVisualStyleBackColor = False
        '
        'Tera計算2用データ作成F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.メニュー画面へBt)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Tera計算2用データ作成F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算2用ータ作成F"
        CType(Me.EIQM_Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I_Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Tera計算２用データ作成Tp.ResumeLayout(False)
        Me.Tera計算２用データ作成Tp.PerformLayout()
        CType(Me.E_Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.従来計算アイテム集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.従来計算発送先集計Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.作業Dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EIQM_Dgv As DataGridView
    Friend WithEvents I_Dgv As DataGridView
    Friend WithEvents 表示Bt As Button
    Friend WithEvents 出荷日ComB As ComboBox
    Friend WithEvents 出荷単位ConB As ComboBox
    Friend WithEvents 表示単位ConB As ComboBox
    Friend WithEvents 処理経過Tb As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Tera計算２用データ作成Tp As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents 従来計算アイテム集計Dgv As DataGridView
    Friend WithEvents 従来計算発送先集計Dgv As DataGridView
    Friend WithEvents E_Dgv As DataGridView
    Friend WithEvents SQL1文Tb As TextBox
    Friend WithEvents SQL1名L As Label
    Friend WithEvents SQL2名L As Label
    Friend WithEvents SQL2文Tb As TextBox
    Friend WithEvents Tera計算2データ作成Bt As Button
    Friend WithEvents Tera計算2全データ削除ChkB As CheckBox
    Friend WithEvents Tera計算2出荷集計ChkB As CheckBox
    Friend WithEvents Tera計算2日別ケースバラEIQChcB As CheckBox
    Friend WithEvents Tera計算2全ケースEIQChkB As CheckBox
    Friend WithEvents Tera計算2日別ケースEIQChkB As CheckBox
    Friend WithEvents Tera計算2全バラEIQChkB As CheckBox
    Friend WithEvents Tera計算2日別バラEIQChkB As CheckBox
    Friend WithEvents Tera計算2全ケースバラEIQChkB As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Tera計算2全データ日数Tb As TextBox
    Friend WithEvents Tera計算2全平均ケースEIQChkB As CheckBox
    Friend WithEvents Tera計算2全平均バラEIQChkB As CheckBox
    Friend WithEvents Tera計算2全平均ケースバラEIQChkB As CheckBox
    Friend WithEvents Tera計算2EIQテーブル結合ChkB As CheckBox
    Friend WithEvents Tera計算2従来計算ChkB As CheckBox
    Friend WithEvents ベースDataTb As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents メニュー画面へBt As Button
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents 作業Dgv1 As DataGridView
End Class
