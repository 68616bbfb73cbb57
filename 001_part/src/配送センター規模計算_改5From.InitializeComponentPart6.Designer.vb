Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.入荷方法2トラック積載率Tb.Name = "入荷方法2トラック積載率Tb"
        Me.入荷方法2トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法2トラック積載率Tb.TabIndex = 4
        Me.入荷方法2トラック積載率Tb.Text = "80"
        Me.入荷方法2トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷方法1トラック積載率Tb
        '
        Me.入荷方法1トラック積載率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法1トラック積載率Tb.Location = New System.Drawing.Point(370, 54)
        Me.入荷方法1トラック積載率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法1トラック積載率Tb.Name = "入荷方法1トラック積載率Tb"
        Me.入荷方法1トラック積載率Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法1トラック積載率Tb.TabIndex = 4
        Me.入荷方法1トラック積載率Tb.Text = "90"
        Me.入荷方法1トラック積載率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷方法3全体比Tb
        '
        Me.入荷方法3全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法3全体比Tb.Location = New System.Drawing.Point(127, 122)
        Me.入荷方法3全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法3全体比Tb.Name = "入荷方法3全体比Tb"
        Me.入荷方法3全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法3全体比Tb.TabIndex = 4
        Me.入荷方法3全体比Tb.Text = "20"
        Me.入荷方法3全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷方法2全体比Tb
        '
        Me.入荷方法2全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法2全体比Tb.Location = New System.Drawing.Point(127, 88)
        Me.入荷方法2全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法2全体比Tb.Name = "入荷方法2全体比Tb"
        Me.入荷方法2全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法2全体比Tb.TabIndex = 4
        Me.入荷方法2全体比Tb.Text = "20"
        Me.入荷方法2全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '入荷方法1全体比Tb
        '
        Me.入荷方法1全体比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法1全体比Tb.Location = New System.Drawing.Point(127, 57)
        Me.入荷方法1全体比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法1全体比Tb.Name = "入荷方法1全体比Tb"
        Me.入荷方法1全体比Tb.Size = New System.Drawing.Size(39, 25)
        Me.入荷方法1全体比Tb.TabIndex = 4
        Me.入荷方法1全体比Tb.Text = "60"
        Me.入荷方法1全体比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(355, 27)
        Me.Label111.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(71, 18)
        Me.Label111.TabIndex = 3
        Me.Label111.Text = "積載率%"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(503, 24)
        Me.Label112.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(80, 18)
        Me.Label112.TabIndex = 3
        Me.Label112.Text = "積載方式"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(230, 27)
        Me.Label113.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(91, 18)
        Me.Label113.TabIndex = 3
        Me.Label113.Text = "トラック車種"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(112, 27)
        Me.Label114.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(80, 18)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "入荷量比"
        '
        '入荷方式3Cb
        '
        Me.入荷方式3Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方式3Cb.FormattingEnabled = True
        Me.入荷方式3Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        Me.入荷方式3Cb.Location = New System.Drawing.Point(437, 120)
        Me.入荷方式3Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方式3Cb.Name = "入荷方式3Cb"
        Me.入荷方式3Cb.Size = New System.Drawing.Size(197, 26)
        Me.入荷方式3Cb.TabIndex = 2
        Me.入荷方式3Cb.Text = "ケース直積み"
        '
        '入荷方式2Cb
        '
        Me.入荷方式2Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方式2Cb.FormattingEnabled = True
        Me.入荷方式2Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        Me.入荷方式2Cb.Location = New System.Drawing.Point(437, 87)
        Me.入荷方式2Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方式2Cb.Name = "入荷方式2Cb"
        Me.入荷方式2Cb.Size = New System.Drawing.Size(197, 26)
        Me.入荷方式2Cb.TabIndex = 2
        Me.入荷方式2Cb.Text = "ケース直積み"
        '
        '入荷方式1Cb
        '
        Me.入荷方式1Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方式1Cb.FormattingEnabled = True
        Me.入荷方式1Cb.Items.AddRange(New Object() {"パレット積載", "ケース直積み"})
        Me.入荷方式1Cb.Location = New System.Drawing.Point(437, 54)
        Me.入荷方式1Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方式1Cb.Name = "入荷方式1Cb"
        Me.入荷方式1Cb.Size = New System.Drawing.Size(197, 26)
        Me.入荷方式1Cb.TabIndex = 2
        Me.入荷方式1Cb.Text = "ケース直積み"
        '
        '入荷方法3トラック車種Cb
        '
        Me.入荷方法3トラック車種Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.入荷方法3トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法3トラック車種Cb.FormattingEnabled = True
        Me.入荷方法3トラック車種Cb.Items.AddRange(New Object() {"指定しない", "２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        Me.入荷方法3トラック車種Cb.Location = New System.Drawing.Point(200, 118)
        Me.入荷方法3トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法3トラック車種Cb.Name = "入荷方法3トラック車種Cb"
        Me.入荷方法3トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.入荷方法3トラック車種Cb.TabIndex = 1
        Me.入荷方法3トラック車種Cb.Text = "２T標準"
        '
        '入荷方法2トラック車種Cb
        '
        Me.入荷方法2トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法2トラック車種Cb.FormattingEnabled = True
        Me.入荷方法2トラック車種Cb.Items.AddRange(New Object() {"指定しない", "２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        Me.入荷方法2トラック車種Cb.Location = New System.Drawing.Point(200, 87)
        Me.入荷方法2トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法2トラック車種Cb.Name = "入荷方法2トラック車種Cb"
        Me.入荷方法2トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.入荷方法2トラック車種Cb.TabIndex = 1
        Me.入荷方法2トラック車種Cb.Text = "４Tウイング"
        '
        '入荷方法1トラック車種Cb
        '
        Me.入荷方法1トラック車種Cb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.入荷方法1トラック車種Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷方法1トラック車種Cb.FormattingEnabled = True
        Me.入荷方法1トラック車種Cb.Items.AddRange(New Object() {"２T標準", "２Tロング", "２Tロングワイド", "４Tウィング車", "４Tアルミトラック", "４Tアルミバン", "４Tウイング", "10T スーパー", "14T Gカーゴ", "コンテナ20ft", "コンテナ40ft"})
        Me.入荷方法1トラック車種Cb.Location = New System.Drawing.Point(200, 52)
        Me.入荷方法1トラック車種Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷方法1トラック車種Cb.Name = "入荷方法1トラック車種Cb"
        Me.入荷方法1トラック車種Cb.Size = New System.Drawing.Size(169, 26)
        Me.入荷方法1トラック車種Cb.TabIndex = 1
        Me.入荷方法1トラック車種Cb.Text = "10T スーパー"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(23, 124)
        Me.Label115.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(89, 18)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "入荷方法3"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(23, 92)
        Me.Label116.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(89, 18)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "入荷方法2"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(23, 58)
        Me.Label117.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(89, 18)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "入荷方法1"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ケース単位入荷物量比Tb)
        Me.GroupBox37.Controls.Add(Me.Label107)
        Me.GroupBox37.Controls.Add(Me.スペース計算_日入荷量Dgv)
        Me.GroupBox37.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox37.Size = New System.Drawing.Size(593, 267)
        Me.GroupBox37.TabIndex = 34
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "全入荷物量/日"
        '
        'ケース単位入荷物量比Tb
        '
        Me.ケース単位入荷物量比Tb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ケース単位入荷物量比Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ケース単位入荷物量比Tb.Location = New System.Drawing.Point(387, 232)
        Me.ケース単位入荷物量比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ケース単位入荷物量比Tb.Name = "ケース単位入荷物量比Tb"
        Me.ケース単位入荷物量比Tb.ReadOnly = True
        Me.ケース単位入荷物量比Tb.Size = New System.Drawing.Size(42, 18)
        Me.ケース単位入荷物量比Tb.TabIndex = 46
        Me.ケース単位入荷物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(15, 234)
        Me.Label107.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(444, 18)
        Me.Label107.TabIndex = 45
        Me.Label107.Text = "注：パレット積載に適さない商品が入荷物量の        % あります"
        '
        'スペース計算_日入荷量Dgv
        '
        Me.スペース計算_日入荷量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.スペース計算_日入荷量Dgv.Location = New System.Drawing.Point(5, 24)
        Me.スペース計算_日入荷量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.スペース計算_日入荷量Dgv.Name = "スペース計算_日入荷量Dgv"
        Me.スペース計算_日入荷量Dgv.RowHeadersWidth = 62
        Me.スペース計算_日入荷量Dgv.RowTemplate.Height = 21
        Me.スペース計算_日入荷量Dgv.Size = New System.Drawing.Size(570, 204)
        Me.スペース計算_日入荷量Dgv.TabIndex = 18
        '
        '入荷スペース計算開始BT
        '
        Me.入荷スペース計算開始BT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.入荷スペース計算開始BT.Location = New System.Drawing.Point(738, 372)
        Me.入荷スペース計算開始BT.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.入荷スペース計算開始BT.Name = "入荷スペース計算開始BT"
        Me.入荷スペース計算開始BT.Size = New System.Drawing.Size(692, 42)
        Me.入荷スペース計算開始BT.TabIndex = 32
        Me.入荷スペース計算開始BT.Text = "入荷スペース計算開始"
        Me.入荷スペース計算開始BT.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(665, 16)
        Me.Label79.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(168, 18)
        Me.Label79.TabIndex = 45
        Me.Label79.Text = "入荷作業時間        H"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(1385, 480)
        Me.Label89.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(30, 18)
        Me.Label89.TabIndex = 41
        Me.Label89.Text = "  %"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '出荷スペースTabPage
        '
        Me.出荷スペースTabPage.AutoScroll = True
        Me.出荷スペースTabPage.BackColor = System.Drawing.Color.Honeydew
        Me.出荷スペースTabPage.Controls.Add(Me.Label376)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷ピーク物量比Tb)
        Me.出荷スペースTabPage.Controls.Add(Me.TabControl2)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷作業時間1Tb)
        Me.出荷スペースTabPage.Controls.Add(Me.GroupBox68)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷梱包条件G)
        Me.出荷スペースTabPage.Controls.Add(Me.Label104)
        Me.出荷スペースTabPage.Controls.Add(Me.Label72)
        Me.出荷スペースTabPage.Controls.Add(Me.Label29)
        Me.出荷スペースTabPage.Controls.Add(Me.ピーク時間帯物量L)
        Me.出荷スペースTabPage.Controls.Add(Me.Label73)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷スペース計算開始Btn)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷面積倍率Tb)
        Me.出荷スペースTabPage.Controls.Add(Me.Label295)
        Me.出荷スペースTabPage.Controls.Add(Me.Label74)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷バース数Tb)
        Me.出荷スペースTabPage.Controls.Add(Me.出荷スペース面積Tb)
        Me.出荷スペースTabPage.Controls.Add(Me.Label317)
        Me.出荷スペースTabPage.Controls.Add(Me.Label294)
        Me.出荷スペースTabPage.Controls.Add(Me.トラック及び機器の諸元Tbc)
        Me.出荷スペースTabPage.Controls.Add(Me.GroupBox20)
        Me.出荷スペースTabPage.Controls.Add(Me.GroupBox16)
        Me.出荷スペースTabPage.Location = New System.Drawing.Point(4, 28)
        Me.出荷スペースTabPage.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペースTabPage.Name = "出荷スペースTabPage"
        Me.出荷スペースTabPage.Size = New System.Drawing.Size(2397, 1142)
        Me.出荷スペースTabPage.TabIndex = 3
        Me.出荷スペースTabPage.Text = "出荷スペース"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.ForeColor = System.Drawing.Color.Red
        Me.Label376.Location = New System.Drawing.Point(588, 678)
        Me.Label376.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(800, 18)
        Me.Label376.TabIndex = 2
        Me.Label376.Text = "注：段ボール梱包(ケース)はドーリー台車不可、カゴ台車850*650として計算。出荷コンテナはドーリー台車計算可"
        '
        '出荷ピーク物量比Tb
        '
        Me.出荷ピーク物量比Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷ピーク物量比Tb.Location = New System.Drawing.Point(678, 183)
        Me.出荷ピーク物量比Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷ピーク物量比Tb.Name = "出荷ピーク物量比Tb"
        Me.出荷ピーク物量比Tb.Size = New System.Drawing.Size(51, 25)
        Me.出荷ピーク物量比Tb.TabIndex = 26
        Me.出荷ピーク物量比Tb.Text = "25"
        Me.出荷ピーク物量比Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.バラ出荷梱包Tp)
        Me.TabControl2.Controls.Add(Me.バラ出荷容積計算データTp)
        Me.TabControl2.Location = New System.Drawing.Point(1565, 16)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(750, 696)
        Me.TabControl2.TabIndex = 39
        '
        'バラ出荷梱包Tp
        '
        Me.バラ出荷梱包Tp.Controls.Add(Me.GroupBox19)
        Me.バラ出荷梱包Tp.Controls.Add(Me.GroupBox14)
        Me.バラ出荷梱包Tp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷梱包Tp.Name = "バラ出荷梱包Tp"
        Me.バラ出荷梱包Tp.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.バラ出荷梱包Tp.Size = New System.Drawing.Size(742, 664)
        Me.バラ出荷梱包Tp.TabIndex = 0
        Me.バラ出荷梱包Tp.Text = "バラ出荷梱包（段ボール  出荷容器）"
        Me.バラ出荷梱包Tp.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.段ボール容積計L)
        Me.GroupBox19.Controls.Add(Me.段ボール数計L)
        Me.GroupBox19.Controls.Add(Me.Label323)
        Me.GroupBox19.Controls.Add(Me.脱ボール充填率Tb)
        Me.GroupBox19.Controls.Add(Me.脱ボール充填率L)
        Me.GroupBox19.Controls.Add(Me.段ボールサイズ表Dgv)
        Me.GroupBox19.Controls.Add(Me.Label375)
        Me.GroupBox19.Controls.Add(Me.Label321)
        Me.GroupBox19.Location = New System.Drawing.Point(18, 10)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(658, 290)
        Me.GroupBox19.TabIndex = 36
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "段ボールサイズ一覧"
        '
        '段ボール容積計L
        '
        Me.段ボール容積計L.AutoSize = True
        Me.段ボール容積計L.Location = New System.Drawing.Point(392, 261)
        Me.段ボール容積計L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.段ボール容積計L.Name = "段ボール容積計L"
        Me.段ボール容積計L.Size = New System.Drawing.Size(66, 18)
        Me.段ボール容積計L.TabIndex = 39
        Me.段ボール容積計L.Text = "###,###"
        Me.段ボール容積計L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '段ボール数計L
        '
        Me.段ボール数計L.AutoSize = True
        Me.段ボール数計L.Location = New System.Drawing.Point(392, 234)
        Me.段ボール数計L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.段ボール数計L.Name = "段ボール数計L"
        Me.段ボール数計L.Size = New System.Drawing.Size(66, 18)
        Me.段ボール数計L.TabIndex = 39
        Me.段ボール数計L.Text = "###,###"
        Me.段ボール数計L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(233, 231)
        Me.Label323.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(17, 18)
        Me.Label323.TabIndex = 38
        Me.Label323.Text = "%"
        '
        '脱ボール充填率Tb
        '
        Me.脱ボール充填率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.脱ボール充填率Tb.Location = New System.Drawing.Point(177, 226)
        Me.脱ボール充填率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.脱ボール充填率Tb.Name = "脱ボール充填率Tb"
        Me.脱ボール充填率Tb.Size = New System.Drawing.Size(44, 25)
        Me.脱ボール充填率Tb.TabIndex = 37
        Me.脱ボール充填率Tb.Text = "80"
        Me.脱ボール充填率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '脱ボール充填率L
        '
        Me.脱ボール充填率L.AutoSize = True
        Me.脱ボール充填率L.Location = New System.Drawing.Point(32, 232)
        Me.脱ボール充填率L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.脱ボール充填率L.Name = "脱ボール充填率L"
        Me.脱ボール充填率L.Size = New System.Drawing.Size(125, 18)
        Me.脱ボール充填率L.TabIndex = 36
        Me.脱ボール充填率L.Text = "脱ボール充填率"
        '
        '段ボールサイズ表Dgv
        '
        Me.段ボールサイズ表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.段ボールサイズ表Dgv.Location = New System.Drawing.Point(13, 22)
        Me.段ボールサイズ表Dgv.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.段ボールサイズ表Dgv.Name = "段ボールサイズ表Dgv"
        Me.段ボールサイズ表Dgv.ReadOnly = True
        Me.段ボールサイズ表Dgv.RowHeadersWidth = 62
        Me.段ボールサイズ表Dgv.RowTemplate.Height = 21
        Me.段ボールサイズ表Dgv.Size = New System.Drawing.Size(630, 195)
        Me.段ボールサイズ表Dgv.TabIndex = 35
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(257, 260)
        Me.Label375.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(125, 18)
        Me.Label375.TabIndex = 5
        Me.Label375.Text = "段ボール容積計"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(278, 232)
        Me.Label321.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(107, 18)
        Me.Label321.TabIndex = 5
        Me.Label321.Text = "段ボール数計"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.出荷コンテナ仕様Dgv)
        Me.GroupBox14.Controls.Add(Me.GroupBox17)
        Me.GroupBox14.Location = New System.Drawing.Point(18, 308)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(658, 357)
        Me.GroupBox14.TabIndex = 27
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "バラ出荷容器一覧"
        '
        '出荷コンテナ仕様Dgv
        '
        Me.出荷コンテナ仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナ仕様Dgv.Location = New System.Drawing.Point(13, 22)
        Me.出荷コンテナ仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ仕様Dgv.Name = "出荷コンテナ仕様Dgv"
        Me.出荷コンテナ仕様Dgv.ReadOnly = True
        Me.出荷コンテナ仕様Dgv.RowHeadersWidth = 62
        Me.出荷コンテナ仕様Dgv.RowTemplate.Height = 21
        Me.出荷コンテナ仕様Dgv.Size = New System.Drawing.Size(630, 192)
        Me.出荷コンテナ仕様Dgv.TabIndex = 1
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.出荷コンテナ折りたたみm2L)
        Me.GroupBox17.Controls.Add(Me.出荷コンテナ容積計L)
        Me.GroupBox17.Controls.Add(Me.空出荷コンテナ仮置面積計L)
        Me.GroupBox17.Controls.Add(Me.出荷コンテナ数計L)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label27)
        Me.GroupBox17.Controls.Add(Me.Label25)
        Me.GroupBox17.Controls.Add(Me.バラ出荷_バラコンテナ重点率Tb)
        Me.GroupBox17.Controls.Add(Me.Label40)
        Me.GroupBox17.Controls.Add(Me.Label39)
        Me.GroupBox17.Controls.Add(Me.Label10)
        Me.GroupBox17.Controls.Add(Me.バラ出荷_コンテナ選択Cb)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Location = New System.Drawing.Point(5, 224)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(643, 120)
        Me.GroupBox17.TabIndex = 19
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "バラ出荷容器選択"
        '
        '出荷コンテナ折りたたみm2L
        '
        Me.出荷コンテナ折りたたみm2L.AutoSize = True
        Me.出荷コンテナ折りたたみm2L.Location = New System.Drawing.Point(192, 88)
        Me.出荷コンテナ折りたたみm2L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷コンテナ折りたたみm2L.Name = "出荷コンテナ折りたたみm2L"
        Me.出荷コンテナ折りたたみm2L.Size = New System.Drawing.Size(57, 18)
        Me.出荷コンテナ折りたたみm2L.TabIndex = 8
        Me.出荷コンテナ折りたたみm2L.Text = "##,###"
        '
        '出荷コンテナ容積計L
        '
        Me.出荷コンテナ容積計L.AutoSize = True
        Me.出荷コンテナ容積計L.Location = New System.Drawing.Point(565, 62)
        Me.出荷コンテナ容積計L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷コンテナ容積計L.Name = "出荷コンテナ容積計L"
        Me.出荷コンテナ容積計L.Size = New System.Drawing.Size(57, 18)
        Me.出荷コンテナ容積計L.TabIndex = 6
        Me.出荷コンテナ容積計L.Text = "##,###"
        Me.出荷コンテナ容積計L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '空出荷コンテナ仮置面積計L
        '
        Me.空出荷コンテナ仮置面積計L.AutoSize = True
        Me.空出荷コンテナ仮置面積計L.Location = New System.Drawing.Point(245, 62)
        Me.空出荷コンテナ仮置面積計L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.空出荷コンテナ仮置面積計L.Name = "空出荷コンテナ仮置面積計L"
        Me.空出荷コンテナ仮置面積計L.Size = New System.Drawing.Size(57, 18)
        Me.空出荷コンテナ仮置面積計L.TabIndex = 6
        Me.空出荷コンテナ仮置面積計L.Text = "##,###"
        Me.空出荷コンテナ仮置面積計L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '出荷コンテナ数計L
        '
        Me.出荷コンテナ数計L.AutoSize = True
        Me.出荷コンテナ数計L.Location = New System.Drawing.Point(553, 30)
        Me.出荷コンテナ数計L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷コンテナ数計L.Name = "出荷コンテナ数計L"
        Me.出荷コンテナ数計L.Size = New System.Drawing.Size(66, 18)
        Me.出荷コンテナ数計L.TabIndex = 6
        Me.出荷コンテナ数計L.Text = "###,###"
        Me.出荷コンテナ数計L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(40, 62)
        Me.Label56.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(184, 18)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "空容器仮置面積計(m2)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(390, 62)
        Me.Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(148, 18)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "容器容積換算(m3)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(485, 32)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 18)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "容器数"
        '
        'バラ出荷_バラコンテナ重点率Tb
        '
        Me.バラ出荷_バラコンテナ重点率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.バラ出荷_バラコンテナ重点率Tb.Location = New System.Drawing.Point(327, 22)
        Me.バラ出荷_バラコンテナ重点率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷_バラコンテナ重点率Tb.Name = "バラ出荷_バラコンテナ重点率Tb"
        Me.バラ出荷_バラコンテナ重点率Tb.Size = New System.Drawing.Size(46, 25)
        Me.バラ出荷_バラコンテナ重点率Tb.TabIndex = 4
        Me.バラ出荷_バラコンテナ重点率Tb.Text = "80"
        Me.バラ出荷_バラコンテナ重点率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(380, 30)
        Me.Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 18)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "%"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(258, 28)
        Me.Label39.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 18)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "充填率"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 30)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 18)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "出荷コンテナ 型式"
        '
        'バラ出荷_コンテナ選択Cb
        '
        Me.バラ出荷_コンテナ選択Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.バラ出荷_コンテナ選択Cb.FormattingEnabled = True
        Me.バラ出荷_コンテナ選択Cb.Items.AddRange(New Object() {"31型", "40型", "51型", "60型"})
        Me.バラ出荷_コンテナ選択Cb.Location = New System.Drawing.Point(167, 22)
        Me.バラ出荷_コンテナ選択Cb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.バラ出荷_コンテナ選択Cb.Name = "バラ出荷_コンテナ選択Cb"
        Me.バラ出荷_コンテナ選択Cb.Size = New System.Drawing.Size(84, 26)
        Me.バラ出荷_コンテナ選択Cb.TabIndex = 0
        Me.バラ出荷_コンテナ選択Cb.Text = "51型"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(42, 88)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 18)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "折りたたみm2/個"
        '
        'バラ出荷容積計算データTp
        '
        Me.バラ出荷容積計算データTp.Controls.Add(Me.出荷梱包条件L)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.容積最大日Tb)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.全出荷日数Tb)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.Label379)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.Label378)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.Label377)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.出荷梱包計算データL)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.出荷梱包計算集計Dgv)
        Me.バラ出荷容積計算データTp.Controls.Add(Me.出荷梱包計算データDgv)
        Me.バラ出荷容積計算データTp.Location = New System.Drawing.Point(4, 28)
        Me.バラ出荷容積計算データTp.Name = "バラ出荷容積計算データTp"
        Me.バラ出荷容積計算データTp.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.バラ出荷容積計算データTp.Size = New System.Drawing.Size(742, 664)
        Me.バラ出荷容積計算データTp.TabIndex = 1
        Me.バラ出荷容積計算データTp.Text = "バラ出荷容積計算データ"
        Me.バラ出荷容積計算データTp.UseVisualStyleBackColor = True
        '
        '出荷梱包条件L
        '
        Me.出荷梱包条件L.AutoSize = True
        Me.出荷梱包条件L.Location = New System.Drawing.Point(222, 338)
        Me.出荷梱包条件L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.出荷梱包条件L.Name = "出荷梱包条件L"
        Me.出荷梱包条件L.Size = New System.Drawing.Size(116, 18)
        Me.出荷梱包条件L.TabIndex = 6
        Me.出荷梱包条件L.Text = "出荷梱包条件"
        '
        '容積最大日Tb
        '
        Me.容積最大日Tb.Location = New System.Drawing.Point(572, 12)
        Me.容積最大日Tb.Name = "容積最大日Tb"
        Me.容積最大日Tb.ReadOnly = True
        Me.容積最大日Tb.Size = New System.Drawing.Size(129, 25)
        Me.容積最大日Tb.TabIndex = 4
        '
        '全出荷日数Tb
        '
        Me.全出荷日数Tb.Location = New System.Drawing.Point(420, 12)
        Me.全出荷日数Tb.Name = "全出荷日数Tb"
        Me.全出荷日数Tb.ReadOnly = True
        Me.全出荷日数Tb.Size = New System.Drawing.Size(26, 25)
        Me.全出荷日数Tb.TabIndex = 4
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(468, 14)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(98, 18)
        Me.Label379.TabIndex = 3
        Me.Label379.Text = "容積最大日"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(315, 15)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(98, 18)
        Me.Label378.TabIndex = 3
        Me.Label378.Text = "全出荷日数"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(30, 338)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(152, 18)
        Me.Label377.TabIndex = 2
        Me.Label377.Text = "出荷梱包計算集計"
        '
        '出荷梱包計算データL
        '
        Me.出荷梱包計算データL.AutoSize = True
        Me.出荷梱包計算データL.Location = New System.Drawing.Point(27, 34)
        Me.出荷梱包計算データL.Name = "出荷梱包計算データL"
        Me.出荷梱包計算データL.Size = New System.Drawing.Size(185, 18)
        Me.出荷梱包計算データL.TabIndex = 1
        Me.出荷梱包計算データL.Text = "計算元データ（T200より）"
        '
        '出荷梱包計算集計Dgv
        '
        Me.出荷梱包計算集計Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷梱包計算集計Dgv.Location = New System.Drawing.Point(7, 360)
        Me.出荷梱包計算集計Dgv.Name = "出荷梱包計算集計Dgv"
        Me.出荷梱包計算集計Dgv.ReadOnly = True
        Me.出荷梱包計算集計Dgv.RowHeadersWidth = 62
        Me.出荷梱包計算集計Dgv.RowTemplate.Height = 27
        Me.出荷梱包計算集計Dgv.Size = New System.Drawing.Size(720, 291)
        Me.出荷梱包計算集計Dgv.TabIndex = 0
        '
        '出荷梱包計算データDgv
        '
        Me.出荷梱包計算データDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷梱包計算データDgv.Location = New System.Drawing.Point(7, 56)
        Me.出荷梱包計算データDgv.Name = "出荷梱包計算データDgv"
        Me.出荷梱包計算データDgv.ReadOnly = True
        Me.出荷梱包計算データDgv.RowHeadersWidth = 62
        Me.出荷梱包計算データDgv.RowTemplate.Height = 27
        Me.出荷梱包計算データDgv.Size = New System.Drawing.Size(720, 260)
        Me.出荷梱包計算データDgv.TabIndex = 0
        '
        '出荷作業時間1Tb
        '
        Me.出荷作業時間1Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷作業時間1Tb.Location = New System.Drawing.Point(353, 186)
        Me.出荷作業時間1Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷作業時間1Tb.Name = "出荷作業時間1Tb"
        Me.出荷作業時間1Tb.Size = New System.Drawing.Size(51, 25)
        Me.出荷作業時間1Tb.TabIndex = 26
        Me.出荷作業時間1Tb.Text = "6"
        Me.出荷作業時間1Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox68
        '
        Me.GroupBox68.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox68.Controls.Add(Me.Panel1)
        Me.GroupBox68.Controls.Add(Me.TextBox21)
        Me.GroupBox68.Controls.Add(Me.TextBox20)
        Me.GroupBox68.Location = New System.Drawing.Point(37, 28)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(727, 150)
        Me.GroupBox68.TabIndex = 38
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "採用データ"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.出荷容積最大日Rb)
        Me.Panel1.Controls.Add(Me.全データの平均Rb)
        Me.Panel1.Location = New System.Drawing.Point(25, 21)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(595, 46)
        Me.Panel1.TabIndex = 40
        '
        '出荷容積最大日Rb
        '
        Me.出荷容積最大日Rb.AutoSize = True
        Me.出荷容積最大日Rb.Checked = True
        Me.出荷容積最大日Rb.Location = New System.Drawing.Point(33, 8)
        Me.出荷容積最大日Rb.Name = "出荷容積最大日Rb"
        Me.出荷容積最大日Rb.Size = New System.Drawing.Size(159, 22)
        Me.出荷容積最大日Rb.TabIndex = 0
        Me.出荷容積最大日Rb.TabStop = True
        Me.出荷容積最大日Rb.Text = "出荷容積最大日"
        Me.出荷容積最大日Rb.UseVisualStyleBackColor = True
        '
        '全データの平均Rb
        '
        Me.全データの平均Rb.AutoSize = True
        Me.全データの平均Rb.Location = New System.Drawing.Point(345, 8)
        Me.全データの平均Rb.Name = "全データの平均Rb"
        Me.全データの平均Rb.Size = New System.Drawing.Size(144, 22)
        Me.全データの平均Rb.TabIndex = 0
        Me.全データの平均Rb.Text = "全データの平均"
        Me.全データの平均Rb.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(58, 75)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(192, 24)
        Me.TextBox21.TabIndex = 1
        Me.TextBox21.Text = "ピーク出荷日の物量"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(370, 75)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(219, 54)
        Me.TextBox20.TabIndex = 1
        Me.TextBox20.Text = "配送センター規模計算に採用されているデータ"
        '
        '出荷梱包条件G
        '
        Me.出荷梱包条件G.Controls.Add(Me.GroupBox43)
        Me.出荷梱包条件G.Controls.Add(Me.GroupBox22)
        Me.出荷梱包条件G.Location = New System.Drawing.Point(898, 26)
        Me.出荷梱包条件G.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.出荷梱包条件G.Name = "出荷梱包条件G"
        Me.出荷梱包条件G.Padding = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.出荷梱包条件G.Size = New System.Drawing.Size(468, 212)
        Me.出荷梱包条件G.TabIndex = 37
        Me.出荷梱包条件G.TabStop = False
        Me.出荷梱包条件G.Text = "出荷梱包条件"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label318)
        Me.GroupBox43.Controls.Add(Me.Label319)
        Me.GroupBox43.Location = New System.Drawing.Point(17, 118)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(430, 75)
        Me.GroupBox43.TabIndex = 3
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "ケース出荷"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(133, 46)
        Me.Label318.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(195, 18)
        Me.Label318.TabIndex = 0
        Me.Label318.Text = "そのまま出荷 （変更不可）"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(3, 22)
        Me.Label319.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(265, 18)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "ケース出荷は入荷時のケース荷姿で"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox22.Controls.Add(Me.全て段ボール梱包Rb)
        Me.GroupBox22.Controls.Add(Me.出荷データの区分Rb)
        Me.GroupBox22.Location = New System.Drawing.Point(17, 24)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.GroupBox22.Size = New System.Drawing.Size(430, 80)
        Me.GroupBox22.TabIndex = 2
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "バラ出荷"
        '
        '全て段ボール梱包Rb
        '
        Me.全て段ボール梱包Rb.AutoSize = True
        Me.全て段ボール梱包Rb.Location = New System.Drawing.Point(222, 33)
        Me.全て段ボール梱包Rb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.全て段ボール梱包Rb.Name = "全て段ボール梱包Rb"
        Me.全て段ボール梱包Rb.Size = New System.Drawing.Size(164, 22)
        Me.全て段ボール梱包Rb.TabIndex = 1
        Me.全て段ボール梱包Rb.TabStop = True
        Me.全て段ボール梱包Rb.Text = "全て段ボール梱包"
        Me.全て段ボール梱包Rb.UseVisualStyleBackColor = True
        '
        '出荷データの区分Rb
        '
        Me.出荷データの区分Rb.AutoSize = True
        Me.出荷データの区分Rb.Checked = True
        Me.出荷データの区分Rb.Location = New System.Drawing.Point(22, 33)
        Me.出荷データの区分Rb.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.出荷データの区分Rb.Name = "出荷データの区分Rb"
        Me.出荷データの区分Rb.Size = New System.Drawing.Size(162, 22)
        Me.出荷データの区分Rb.TabIndex = 1
        Me.出荷データの区分Rb.TabStop = True
        Me.出荷データの区分Rb.Text = "出荷データの区分"
        Me.出荷データの区分Rb.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(263, 190)
        Me.Label104.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(137, 18)
        Me.Label104.TabIndex = 25
        Me.Label104.Text = "作業時間         H"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(1063, 520)
        Me.Label72.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(300, 18)
        Me.Label72.TabIndex = 28
        Me.Label72.Text = "計算面積計＊面積倍率＝出荷スペース"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(440, 190)
        Me.Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(270, 18)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "ピーク時間帯物量：全物量の         %"
        '
        'ピーク時間帯物量L
        '
        Me.ピーク時間帯物量L.AutoSize = True
        Me.ピーク時間帯物量L.Location = New System.Drawing.Point(597, 190)
        Me.ピーク時間帯物量L.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ピーク時間帯物量L.Name = "ピーク時間帯物量L"
        Me.ピーク時間帯物量L.Size = New System.Drawing.Size(86, 18)
        Me.ピーク時間帯物量L.TabIndex = 24
        Me.ピーク時間帯物量L.Text = "全物量の%"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(1378, 520)
        Me.Label73.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(80, 18)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "面積倍率"
        '
        '出荷スペース計算開始Btn
        '
        Me.出荷スペース計算開始Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷スペース計算開始Btn.Location = New System.Drawing.Point(783, 610)
        Me.出荷スペース計算開始Btn.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース計算開始Btn.Name = "出荷スペース計算開始Btn"
        Me.出荷スペース計算開始Btn.Size = New System.Drawing.Size(697, 34)
        Me.出荷スペース計算開始Btn.TabIndex = 17
        Me.出荷スペース計算開始Btn.Text = "出荷スペース 再計算"
        Me.出荷スペース計算開始Btn.UseVisualStyleBackColor = False
        '
        '出荷面積倍率Tb
        '
        Me.出荷面積倍率Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.出荷面積倍率Tb.Location = New System.Drawing.Point(1470, 514)
        Me.出荷面積倍率Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷面積倍率Tb.Name = "出荷面積倍率Tb"
        Me.出荷面積倍率Tb.Size = New System.Drawing.Size(39, 25)
        Me.出荷面積倍率Tb.TabIndex = 29
        Me.出荷面積倍率Tb.Text = "130"
        Me.出荷面積倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.Location = New System.Drawing.Point(342, 618)
        Me.Label295.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(32, 18)
        Me.Label295.TabIndex = 34
        Me.Label295.Text = "m2"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(1508, 520)
        Me.Label74.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(17, 18)
        Me.Label74.TabIndex = 31
        Me.Label74.Text = "%"
        '
        '出荷バース数Tb
        '
        Me.出荷バース数Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷バース数Tb.Location = New System.Drawing.Point(538, 616)
        Me.出荷バース数Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷バース数Tb.Name = "出荷バース数Tb"
        Me.出荷バース数Tb.ReadOnly = True
        Me.出荷バース数Tb.Size = New System.Drawing.Size(46, 25)
        Me.出荷バース数Tb.TabIndex = 33
        Me.出荷バース数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出荷スペース面積Tb
        '
        Me.出荷スペース面積Tb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷スペース面積Tb.Location = New System.Drawing.Point(258, 612)
        Me.出荷スペース面積Tb.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース面積Tb.Name = "出荷スペース面積Tb"
        Me.出荷スペース面積Tb.ReadOnly = True
        Me.出荷スペース面積Tb.Size = New System.Drawing.Size(81, 25)
        Me.出荷スペース面積Tb.TabIndex = 33
        Me.出荷スペース面積Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(410, 622)
        Me.Label317.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(112, 18)
        Me.Label317.TabIndex = 32
        Me.Label317.Text = "出荷バース数"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(115, 616)
        Me.Label294.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(127, 18)
        Me.Label294.TabIndex = 32
        Me.Label294.Text = "出荷スペース計"
        '
        'トラック及び機器の諸元Tbc
        '
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.計算結果Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷段ボール計算Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷コンテナ計算Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷トラック仕様Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.段ボールPL化トラック積載数Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.輸送機器仕様Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷コンテナ直積数Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.出荷コンテナPL化積載数Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.トラック別搬送機器積載数Tp)
        Me.トラック及び機器の諸元Tbc.Controls.Add(Me.輸送機器別出荷コンテナ積載数Tp)
        Me.トラック及び機器の諸元Tbc.Location = New System.Drawing.Point(13, 723)
        Me.トラック及び機器の諸元Tbc.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック及び機器の諸元Tbc.Name = "トラック及び機器の諸元Tbc"
        Me.トラック及び機器の諸元Tbc.SelectedIndex = 0
        Me.トラック及び機器の諸元Tbc.Size = New System.Drawing.Size(2332, 408)
        Me.トラック及び機器の諸元Tbc.TabIndex = 26
        '
        '計算結果Tp
        '
        Me.計算結果Tp.Controls.Add(Me.出荷スペース計算結果Dgv)
        Me.計算結果Tp.Location = New System.Drawing.Point(4, 28)
        Me.計算結果Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.計算結果Tp.Name = "計算結果Tp"
        Me.計算結果Tp.Size = New System.Drawing.Size(2324, 376)
        Me.計算結果Tp.TabIndex = 7
        Me.計算結果Tp.Text = "計算結果"
        Me.計算結果Tp.UseVisualStyleBackColor = True
        '
        '出荷スペース計算結果Dgv
        '
        Me.出荷スペース計算結果Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷スペース計算結果Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷スペース計算結果Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷スペース計算結果Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷スペース計算結果Dgv.Name = "出荷スペース計算結果Dgv"
        Me.出荷スペース計算結果Dgv.RowHeadersWidth = 62
        Me.出荷スペース計算結果Dgv.RowTemplate.Height = 21
        Me.出荷スペース計算結果Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷スペース計算結果Dgv.TabIndex = 0
        '
        '出荷段ボール計算Tp
        '
        Me.出荷段ボール計算Tp.Controls.Add(Me.出荷段ボール計算Dgv)
        Me.出荷段ボール計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷段ボール計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Tp.Name = "出荷段ボール計算Tp"
        Me.出荷段ボール計算Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷段ボール計算Tp.TabIndex = 3
        Me.出荷段ボール計算Tp.Text = "出荷段ボール計算"
        Me.出荷段ボール計算Tp.UseVisualStyleBackColor = True
        '
        '出荷段ボール計算Dgv
        '
        Me.出荷段ボール計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷段ボール計算Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷段ボール計算Dgv.Location = New System.Drawing.Point(5, 4)
        Me.出荷段ボール計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷段ボール計算Dgv.Name = "出荷段ボール計算Dgv"
        Me.出荷段ボール計算Dgv.RowHeadersWidth = 62
        Me.出荷段ボール計算Dgv.RowTemplate.Height = 21
        Me.出荷段ボール計算Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.出荷段ボール計算Dgv.TabIndex = 1
        '
        '出荷コンテナ計算Tp
        '
        Me.出荷コンテナ計算Tp.Controls.Add(Me.出荷コンテナ計算Dgv)
        Me.出荷コンテナ計算Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷コンテナ計算Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ計算Tp.Name = "出荷コンテナ計算Tp"
        Me.出荷コンテナ計算Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ計算Tp.TabIndex = 8
        Me.出荷コンテナ計算Tp.Text = "出荷コンテナ計算"
        Me.出荷コンテナ計算Tp.UseVisualStyleBackColor = True
        '
        '出荷コンテナ計算Dgv
        '
        Me.出荷コンテナ計算Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナ計算Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷コンテナ計算Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷コンテナ計算Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ計算Dgv.Name = "出荷コンテナ計算Dgv"
        Me.出荷コンテナ計算Dgv.RowHeadersWidth = 62
        Me.出荷コンテナ計算Dgv.RowTemplate.Height = 21
        Me.出荷コンテナ計算Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ計算Dgv.TabIndex = 0
        '
        '出荷トラック仕様Tp
        '
        Me.出荷トラック仕様Tp.Controls.Add(Me.トラック仕様Dgv)
        Me.出荷トラック仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷トラック仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷トラック仕様Tp.Name = "出荷トラック仕様Tp"
        Me.出荷トラック仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷トラック仕様Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷トラック仕様Tp.TabIndex = 0
        Me.出荷トラック仕様Tp.Text = "出荷トラック仕様"
        Me.出荷トラック仕様Tp.UseVisualStyleBackColor = True
        '
        'トラック仕様Dgv
        '
        Me.トラック仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.トラック仕様Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.トラック仕様Dgv.Location = New System.Drawing.Point(5, 4)
        Me.トラック仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.トラック仕様Dgv.Name = "トラック仕様Dgv"
        Me.トラック仕様Dgv.ReadOnly = True
        Me.トラック仕様Dgv.RowHeadersWidth = 62
        Me.トラック仕様Dgv.RowTemplate.Height = 21
        Me.トラック仕様Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.トラック仕様Dgv.TabIndex = 0
        '
        '段ボールPL化トラック積載数Tp
        '
        Me.段ボールPL化トラック積載数Tp.Controls.Add(Me.段ボールPL化トラック積載容量Dgv)
        Me.段ボールPL化トラック積載数Tp.Location = New System.Drawing.Point(4, 28)
        Me.段ボールPL化トラック積載数Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.段ボールPL化トラック積載数Tp.Name = "段ボールPL化トラック積載数Tp"
        Me.段ボールPL化トラック積載数Tp.Size = New System.Drawing.Size(2324, 376)
        Me.段ボールPL化トラック積載数Tp.TabIndex = 9
        Me.段ボールPL化トラック積載数Tp.Text = "段ボールPL化トラック積載数"
        Me.段ボールPL化トラック積載数Tp.UseVisualStyleBackColor = True
        '
        '段ボールPL化トラック積載容量Dgv
        '
        Me.段ボールPL化トラック積載容量Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.段ボールPL化トラック積載容量Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.段ボールPL化トラック積載容量Dgv.Location = New System.Drawing.Point(0, 0)
        Me.段ボールPL化トラック積載容量Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.段ボールPL化トラック積載容量Dgv.Name = "段ボールPL化トラック積載容量Dgv"
        Me.段ボールPL化トラック積載容量Dgv.RowHeadersWidth = 62
        Me.段ボールPL化トラック積載容量Dgv.RowTemplate.Height = 21
        Me.段ボールPL化トラック積載容量Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.段ボールPL化トラック積載容量Dgv.TabIndex = 0
        '
        '輸送機器仕様Tp
        '
        Me.輸送機器仕様Tp.Controls.Add(Me.輸送機器仕様Dgv)
        Me.輸送機器仕様Tp.Location = New System.Drawing.Point(4, 28)
        Me.輸送機器仕様Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器仕様Tp.Name = "輸送機器仕様Tp"
        Me.輸送機器仕様Tp.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器仕様Tp.Size = New System.Drawing.Size(2324, 376)
        Me.輸送機器仕様Tp.TabIndex = 1
        Me.輸送機器仕様Tp.Text = "輸送機器仕様"
        Me.輸送機器仕様Tp.UseVisualStyleBackColor = True
        '
        '輸送機器仕様Dgv
        '
        Me.輸送機器仕様Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.輸送機器仕様Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.輸送機器仕様Dgv.Location = New System.Drawing.Point(5, 4)
        Me.輸送機器仕様Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.輸送機器仕様Dgv.Name = "輸送機器仕様Dgv"
        Me.輸送機器仕様Dgv.ReadOnly = True
        Me.輸送機器仕様Dgv.RowHeadersWidth = 62
        Me.輸送機器仕様Dgv.RowTemplate.Height = 21
        Me.輸送機器仕様Dgv.Size = New System.Drawing.Size(2314, 368)
        Me.輸送機器仕様Dgv.TabIndex = 0
        '
        '出荷コンテナ直積数Tp
        '
        Me.出荷コンテナ直積数Tp.Controls.Add(Me.出荷コンテナ直積数Dgv)
        Me.出荷コンテナ直積数Tp.Location = New System.Drawing.Point(4, 28)
        Me.出荷コンテナ直積数Tp.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ直積数Tp.Name = "出荷コンテナ直積数Tp"
        Me.出荷コンテナ直積数Tp.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ直積数Tp.TabIndex = 10
        Me.出荷コンテナ直積数Tp.Text = "出荷コンテナ直積数"
        Me.出荷コンテナ直積数Tp.UseVisualStyleBackColor = True
        '
        '出荷コンテナ直積数Dgv
        '
        Me.出荷コンテナ直積数Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.出荷コンテナ直積数Dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.出荷コンテナ直積数Dgv.Location = New System.Drawing.Point(0, 0)
        Me.出荷コンテナ直積数Dgv.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.出荷コンテナ直積数Dgv.Name = "出荷コンテナ直積数Dgv"
        Me.出荷コンテナ直積数Dgv.RowHeadersWidth = 62
        Me.出荷コンテナ直積数Dgv.RowTemplate.Height = 21
        Me.出荷コンテナ直積数Dgv.Size = New System.Drawing.Size(2324, 376)
        Me.出荷コンテナ直積数Dgv.TabIndex = 0
        '
        '出荷コンテナPL化積載数Tp
        '
        Me.出荷コンテナPL化積載数Tp.Controls.Add(Me.出荷コンテナPL化積載数Dgv)
    End Sub

End Class
