Partial Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        GroupBox66.Margin = New Padding(5, 4, 5, 4)
        GroupBox66.Name = "GroupBox66"
        GroupBox66.Padding = New Padding(5, 4, 5, 4)
        GroupBox66.Size = New Size(333, 45)
        GroupBox66.TabIndex = 53
        GroupBox66.TabStop = False
        建屋仕様設定_横１面Rb.AutoSize = True
        建屋仕様設定_横１面Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        建屋仕様設定_横１面Rb.Checked = True
        建屋仕様設定_横１面Rb.Location = New Point(10, 14)
        建屋仕様設定_横１面Rb.Margin = New Padding(5, 4, 5, 4)
        建屋仕様設定_横１面Rb.Name = "建屋仕様設定_横１面Rb"
        建屋仕様設定_横１面Rb.Size = New Size(81, 22)
        建屋仕様設定_横１面Rb.TabIndex = 50
        建屋仕様設定_横１面Rb.TabStop = True
        建屋仕様設定_横１面Rb.Text = "横１面"
        建屋仕様設定_横１面Rb.UseVisualStyleBackColor = False
        建屋仕様設定_縦横2面Rb.AutoSize = True
        建屋仕様設定_縦横2面Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        建屋仕様設定_縦横2面Rb.Location = New Point(157, 14)
        建屋仕様設定_縦横2面Rb.Margin = New Padding(5, 4, 5, 4)
        建屋仕様設定_縦横2面Rb.Name = "建屋仕様設定_縦横2面Rb"
        建屋仕様設定_縦横2面Rb.Size = New Size(96, 22)
        建屋仕様設定_縦横2面Rb.TabIndex = 49
        建屋仕様設定_縦横2面Rb.TabStop = True
        建屋仕様設定_縦横2面Rb.Text = "縦横2面"
        建屋仕様設定_縦横2面Rb.UseVisualStyleBackColor = False
        GroupBox64.Controls.Add(建屋仕様設定_別棟無しRb)
        GroupBox64.Controls.Add(建屋仕様設定_別棟有りRb)
        GroupBox64.Location = New Point(105, 492)
        GroupBox64.Margin = New Padding(5, 4, 5, 4)
        GroupBox64.Name = "GroupBox64"
        GroupBox64.Padding = New Padding(5, 4, 5, 4)
        GroupBox64.Size = New Size(333, 45)
        GroupBox64.TabIndex = 51
        GroupBox64.TabStop = False
        建屋仕様設定_別棟無しRb.AutoSize = True
        建屋仕様設定_別棟無しRb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        建屋仕様設定_別棟無しRb.Checked = True
        建屋仕様設定_別棟無しRb.Location = New Point(12, 14)
        建屋仕様設定_別棟無しRb.Margin = New Padding(5, 4, 5, 4)
        建屋仕様設定_別棟無しRb.Name = "建屋仕様設定_別棟無しRb"
        建屋仕様設定_別棟無しRb.Size = New Size(100, 22)
        建屋仕様設定_別棟無しRb.TabIndex = 46
        建屋仕様設定_別棟無しRb.TabStop = True
        建屋仕様設定_別棟無しRb.Text = "別棟無し"
        建屋仕様設定_別棟無しRb.UseVisualStyleBackColor = False
        建屋仕様設定_別棟有りRb.AutoSize = True
        建屋仕様設定_別棟有りRb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        建屋仕様設定_別棟有りRb.Location = New Point(153, 14)
        建屋仕様設定_別棟有りRb.Margin = New Padding(5, 4, 5, 4)
        建屋仕様設定_別棟有りRb.Name = "建屋仕様設定_別棟有りRb"
        建屋仕様設定_別棟有りRb.Size = New Size(98, 22)
        建屋仕様設定_別棟有りRb.TabIndex = 46
        建屋仕様設定_別棟有りRb.Text = "別棟有り"
        建屋仕様設定_別棟有りRb.UseVisualStyleBackColor = False
        GroupBox50.Controls.Add(Label98)
        GroupBox50.Controls.Add(縦寸L)
        GroupBox50.Controls.Add(横寸L)
        GroupBox50.Controls.Add(Label281)
        GroupBox50.Controls.Add(Label280)
        GroupBox50.Controls.Add(母屋縦横対比DCb)
        GroupBox50.Controls.Add(母屋縦横対比WCb)
        GroupBox50.Controls.Add(縦横面積L)
        GroupBox50.Location = New Point(17, 30)
        GroupBox50.Margin = New Padding(5, 4, 5, 4)
        GroupBox50.Name = "GroupBox50"
        GroupBox50.Padding = New Padding(5, 4, 5, 4)
        GroupBox50.Size = New Size(648, 435)
        GroupBox50.TabIndex = 15
        GroupBox50.TabStop = False
        GroupBox50.Text = "建屋縦横比"
        Label98.AutoSize = True
        Label98.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label98.Location = New Point(47, 153)
        Label98.Margin = New Padding(5, 0, 5, 0)
        Label98.Name = "Label98"
        Label98.Size = New Size(232, 18)
        Label98.TabIndex = 33
        Label98.Text = "通路面積算出ための仮寸法比"
        縦寸L.AutoSize = True
        縦寸L.Location = New Point(313, 153)
        縦寸L.Margin = New Padding(5, 0, 5, 0)
        縦寸L.Name = "縦寸L"
        縦寸L.Size = New Size(0, 18)
        縦寸L.TabIndex = 9
        横寸L.AutoSize = True
        横寸L.Location = New Point(217, 36)
        横寸L.Margin = New Padding(5, 0, 5, 0)
        横寸L.Name = "横寸L"
        横寸L.Size = New Size(0, 18)
        横寸L.TabIndex = 9
        Label281.AutoSize = True
        Label281.Font = New Font("MS UI Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(128))
        Label281.Location = New Point(172, 54)
        Label281.Margin = New Padding(5, 0, 5, 0)
        Label281.Name = "Label281"
        Label281.Size = New Size(34, 23)
        Label281.TabIndex = 8
        Label281.Text = "横"
        Label280.AutoSize = True
        Label280.Font = New Font("MS UI Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(128))
        Label280.Location = New Point(492, 200)
        Label280.Margin = New Padding(5, 0, 5, 0)
        Label280.Name = "Label280"
        Label280.Size = New Size(34, 23)
        Label280.TabIndex = 8
        Label280.Text = "縦"
        母屋縦横対比DCb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        母屋縦横対比DCb.Font = New Font("MS UI Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(128))
        母屋縦横対比DCb.FormattingEnabled = True
        母屋縦横対比DCb.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        母屋縦横対比DCb.Location = New Point(533, 194)
        母屋縦横対比DCb.Margin = New Padding(5, 4, 5, 4)
        母屋縦横対比DCb.Name = "母屋縦横対比DCb"
        母屋縦横対比DCb.Size = New Size(72, 31)
        母屋縦横対比DCb.TabIndex = 1
        母屋縦横対比DCb.Text = "2"
        母屋縦横対比WCb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        母屋縦横対比WCb.Font = New Font("MS UI Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(128))
        母屋縦横対比WCb.FormattingEnabled = True
        母屋縦横対比WCb.Items.AddRange(New Object() {"5", "4", "3", "2", "1"})
        母屋縦横対比WCb.Location = New Point(217, 50)
        母屋縦横対比WCb.Margin = New Padding(5, 4, 5, 4)
        母屋縦横対比WCb.Name = "母屋縦横対比WCb"
        母屋縦横対比WCb.Size = New Size(51, 31)
        母屋縦横対比WCb.TabIndex = 1
        母屋縦横対比WCb.Text = "3"
        縦横面積L.Image = My.Resources.Resources.建屋縦横比
        縦横面積L.Location = New Point(10, 27)
        縦横面積L.Margin = New Padding(5, 4, 5, 4)
        縦横面積L.Name = "縦横面積L"
        縦横面積L.Size = New Size(617, 384)
        縦横面積L.SizeMode = PictureBoxSizeMode.StretchImage
        縦横面積L.TabIndex = 0
        縦横面積L.TabStop = False
        Label283.AutoSize = True
        Label283.Location = New Point(492, 506)
        Label283.Margin = New Padding(5, 0, 5, 0)
        Label283.Name = "Label283"
        Label283.Size = New Size(80, 18)
        Label283.TabIndex = 36
        Label283.Text = "母屋階数"
        建屋画面_建屋階数Cb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        建屋画面_建屋階数Cb.FormattingEnabled = True
        建屋画面_建屋階数Cb.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        建屋画面_建屋階数Cb.Location = New Point(583, 500)
        建屋画面_建屋階数Cb.Margin = New Padding(5, 4, 5, 4)
        建屋画面_建屋階数Cb.Name = "建屋画面_建屋階数Cb"
        建屋画面_建屋階数Cb.Size = New Size(57, 26)
        建屋画面_建屋階数Cb.TabIndex = 38
        建屋画面_建屋階数Cb.Text = "1"
        TabControl9.Controls.Add(建屋計算条件及び説明Tp)
        TabControl9.Controls.Add(建屋40パターン計算Tp)
        TabControl9.Location = New Point(8, 776)
        TabControl9.Margin = New Padding(5, 4, 5, 4)
        TabControl9.Name = "TabControl9"
        TabControl9.SelectedIndex = 0
        TabControl9.Size = New Size(2431, 384)
        TabControl9.TabIndex = 39
        建屋計算条件及び説明Tp.Controls.Add(Label278)
        建屋計算条件及び説明Tp.Controls.Add(GroupBox59)
        建屋計算条件及び説明Tp.Controls.Add(TextBox19)
        建屋計算条件及び説明Tp.Controls.Add(GroupBox51)
        建屋計算条件及び説明Tp.Controls.Add(PL自動倉庫の取り扱い1Tb)
        建屋計算条件及び説明Tp.Controls.Add(GroupBox52)
        建屋計算条件及び説明Tp.Location = New Point(4, 28)
        建屋計算条件及び説明Tp.Margin = New Padding(5, 4, 5, 4)
        建屋計算条件及び説明Tp.Name = "建屋計算条件及び説明Tp"
        建屋計算条件及び説明Tp.Padding = New Padding(5, 4, 5, 4)
        建屋計算条件及び説明Tp.Size = New Size(2396, 352)
        建屋計算条件及び説明Tp.TabIndex = 1
        建屋計算条件及び説明Tp.Text = "建屋計算条件及び説明"
        建屋計算条件及び説明Tp.UseVisualStyleBackColor = True
        Label278.AutoSize = True
        Label278.Location = New Point(722, 16)
        Label278.Margin = New Padding(5, 0, 5, 0)
        Label278.Name = "Label278"
        Label278.Size = New Size(178, 18)
        Label278.TabIndex = 6
        Label278.Text = "PL自動倉庫の取り扱い"
        GroupBox59.Controls.Add(Label345)
        GroupBox59.Controls.Add(別棟全床面積Lb)
        GroupBox59.Controls.Add(全体床面積L)
        GroupBox59.Controls.Add(建屋_別棟仮想床面積TB)
        GroupBox59.Controls.Add(建屋_別棟投影面積Tb)
        GroupBox59.Controls.Add(Label298)
        GroupBox59.Controls.Add(Label364)
        GroupBox59.Controls.Add(Label361)
        GroupBox59.Controls.Add(建屋_母屋投影面積Tb)
        GroupBox59.Controls.Add(建屋_別棟全床面積Tb)
        GroupBox59.Controls.Add(Label285)
        GroupBox59.Controls.Add(Label360)
        GroupBox59.Controls.Add(建屋_母屋全床面積Tb)
        GroupBox59.Controls.Add(Label363)
        GroupBox59.Controls.Add(Label359)
        GroupBox59.Controls.Add(Label312)
        GroupBox59.Controls.Add(Label282)
        GroupBox59.Location = New Point(23, 120)
        GroupBox59.Margin = New Padding(5, 4, 5, 4)
        GroupBox59.Name = "GroupBox59"
        GroupBox59.Padding = New Padding(5, 4, 5, 4)
        GroupBox59.Size = New Size(555, 192)
        GroupBox59.TabIndex = 43
        GroupBox59.TabStop = False
        GroupBox59.Text = "建屋面積及び投影面積"
        Label345.AutoSize = True
        Label345.Location = New Point(20, 156)
        Label345.Margin = New Padding(5, 0, 5, 0)
        Label345.Name = "Label345"
        Label345.Size = New Size(438, 18)
        Label345.TabIndex = 41
        Label345.Text = "上記面積は庇面積含む（詳細は建屋４０パターン計算参照）"
        別棟全床面積Lb.AutoSize = True
        別棟全床面積Lb.Location = New Point(300, 39)
        別棟全床面積Lb.Margin = New Padding(5, 0, 5, 0)
        別棟全床面積Lb.Name = "別棟全床面積Lb"
        別棟全床面積Lb.Size = New Size(116, 18)
        別棟全床面積Lb.TabIndex = 35
        別棟全床面積Lb.Text = "別棟全床面積"
        全体床面積L.AutoSize = True
        全体床面積L.Location = New Point(27, 39)
        全体床面積L.Margin = New Padding(5, 0, 5, 0)
        全体床面積L.Name = "全体床面積L"
        全体床面積L.Size = New Size(116, 18)
        全体床面積L.TabIndex = 35
        全体床面積L.Text = "母屋全床面積"
        建屋_別棟仮想床面積TB.Location = New Point(430, 104)
        建屋_別棟仮想床面積TB.Margin = New Padding(5, 4, 5, 4)
        建屋_別棟仮想床面積TB.Name = "建屋_別棟仮想床面積TB"
        建屋_別棟仮想床面積TB.ReadOnly = True
        建屋_別棟仮想床面積TB.Size = New Size(62, 25)
        建屋_別棟仮想床面積TB.TabIndex = 33
        建屋_別棟仮想床面積TB.Text = "0"
        建屋_別棟仮想床面積TB.TextAlign = HorizontalAlignment.Right
        建屋_別棟投影面積Tb.Location = New Point(430, 69)
        建屋_別棟投影面積Tb.Margin = New Padding(5, 4, 5, 4)
        建屋_別棟投影面積Tb.Name = "建屋_別棟投影面積Tb"
        建屋_別棟投影面積Tb.ReadOnly = True
        建屋_別棟投影面積Tb.Size = New Size(62, 25)
        建屋_別棟投影面積Tb.TabIndex = 33
        建屋_別棟投影面積Tb.Text = "0"
        建屋_別棟投影面積Tb.TextAlign = HorizontalAlignment.Right
        Label298.AutoSize = True
        Label298.Location = New Point(20, 136)
        Label298.Margin = New Padding(5, 0, 5, 0)
        Label298.Name = "Label298"
        Label298.Size = New Size(0, 18)
        Label298.TabIndex = 41
        Label364.AutoSize = True
        Label364.Location = New Point(500, 110)
        Label364.Margin = New Padding(5, 0, 5, 0)
        Label364.Name = "Label364"
        Label364.Size = New Size(30, 18)
        Label364.TabIndex = 40
        Label364.Text = "m2"
        Label361.AutoSize = True
        Label361.Location = New Point(500, 75)
        Label361.Margin = New Padding(5, 0, 5, 0)
        Label361.Name = "Label361"
        Label361.Size = New Size(30, 18)
        Label361.TabIndex = 40
        Label361.Text = "m2"
        建屋_母屋投影面積Tb.Location = New Point(157, 69)
        建屋_母屋投影面積Tb.Margin = New Padding(5, 4, 5, 4)
        建屋_母屋投影面積Tb.Name = "建屋_母屋投影面積Tb"
        建屋_母屋投影面積Tb.ReadOnly = True
        建屋_母屋投影面積Tb.Size = New Size(62, 25)
        建屋_母屋投影面積Tb.TabIndex = 33
        建屋_母屋投影面積Tb.Text = "0"
        建屋_母屋投影面積Tb.TextAlign = HorizontalAlignment.Right
        建屋_別棟全床面積Tb.Location = New Point(430, 33)
        建屋_別棟全床面積Tb.Margin = New Padding(5, 4, 5, 4)
        建屋_別棟全床面積Tb.Name = "建屋_別棟全床面積Tb"
        建屋_別棟全床面積Tb.ReadOnly = True
        建屋_別棟全床面積Tb.Size = New Size(62, 25)
        建屋_別棟全床面積Tb.TabIndex = 32
        建屋_別棟全床面積Tb.Text = "0"
        建屋_別棟全床面積Tb.TextAlign = HorizontalAlignment.Right
        Label285.AutoSize = True
        Label285.Location = New Point(227, 75)
        Label285.Margin = New Padding(5, 0, 5, 0)
        Label285.Name = "Label285"
        Label285.Size = New Size(30, 18)
        Label285.TabIndex = 40
        Label285.Text = "m2"
        Label360.AutoSize = True
        Label360.Location = New Point(500, 42)
        Label360.Margin = New Padding(5, 0, 5, 0)
        Label360.Name = "Label360"
        Label360.Size = New Size(30, 18)
        Label360.TabIndex = 37
        Label360.Text = "m2"
        建屋_母屋全床面積Tb.Location = New Point(157, 33)
        建屋_母屋全床面積Tb.Margin = New Padding(5, 4, 5, 4)
        建屋_母屋全床面積Tb.Name = "建屋_母屋全床面積Tb"
        建屋_母屋全床面積Tb.ReadOnly = True
        建屋_母屋全床面積Tb.Size = New Size(62, 25)
        建屋_母屋全床面積Tb.TabIndex = 32
        建屋_母屋全床面積Tb.Text = "0"
        建屋_母屋全床面積Tb.TextAlign = HorizontalAlignment.Right
        Label363.AutoSize = True
        Label363.Location = New Point(280, 110)
        Label363.Margin = New Padding(5, 0, 5, 0)
        Label363.Name = "Label363"
        Label363.Size = New Size(134, 18)
        Label363.TabIndex = 34
        Label363.Text = "別棟仮想床面積"
        Label359.AutoSize = True
        Label359.Location = New Point(300, 75)
        Label359.Margin = New Padding(5, 0, 5, 0)
        Label359.Name = "Label359"
        Label359.Size = New Size(116, 18)
        Label359.TabIndex = 34
        Label359.Text = "別棟投影面積"
        Label312.AutoSize = True
        Label312.Location = New Point(227, 42)
        Label312.Margin = New Padding(5, 0, 5, 0)
        Label312.Name = "Label312"
        Label312.Size = New Size(30, 18)
        Label312.TabIndex = 37
        Label312.Text = "m2"
        Label282.AutoSize = True
        Label282.Location = New Point(27, 75)
        Label282.Margin = New Padding(5, 0, 5, 0)
        Label282.Name = "Label282"
        Label282.Size = New Size(116, 18)
        Label282.TabIndex = 34
        Label282.Text = "母屋投影面積"
        TextBox19.Location = New Point(725, 78)
        TextBox19.Margin = New Padding(5, 4, 5, 4)
        TextBox19.Name = "TextBox19"
        TextBox19.ReadOnly = True
        TextBox19.Size = New Size(349, 25)
        TextBox19.TabIndex = 2
        TextBox19.Text = "別棟有り 自動倉庫有母屋外に設置"
        GroupBox51.Controls.Add(計算建屋全高Tb)
        GroupBox51.Controls.Add(計算天井厚Tb)
        GroupBox51.Controls.Add(計算有効高Tb)
        GroupBox51.Controls.Add(計算1階床厚Tb)
        GroupBox51.Controls.Add(Label296)
        GroupBox51.Controls.Add(Label297)
        GroupBox51.Controls.Add(Label292)
        GroupBox51.Controls.Add(Label284)
        GroupBox51.Location = New Point(17, 9)
        GroupBox51.Margin = New Padding(5, 4, 5, 4)
        GroupBox51.Name = "GroupBox51"
        GroupBox51.Padding = New Padding(5, 4, 5, 4)
        GroupBox51.Size = New Size(557, 90)
        GroupBox51.TabIndex = 16
        GroupBox51.TabStop = False
        GroupBox51.Text = "建屋階寸  (単位：mm）"
        計算建屋全高Tb.Location = New Point(240, 52)
        計算建屋全高Tb.Margin = New Padding(5, 4, 5, 4)
        計算建屋全高Tb.Name = "計算建屋全高Tb"
        計算建屋全高Tb.ReadOnly = True
        計算建屋全高Tb.Size = New Size(67, 25)
        計算建屋全高Tb.TabIndex = 3
        計算建屋全高Tb.TextAlign = HorizontalAlignment.Right
        計算天井厚Tb.Location = New Point(152, 52)
        計算天井厚Tb.Margin = New Padding(5, 4, 5, 4)
        計算天井厚Tb.Name = "計算天井厚Tb"
        計算天井厚Tb.ReadOnly = True
        計算天井厚Tb.Size = New Size(67, 25)
        計算天井厚Tb.TabIndex = 3
        計算天井厚Tb.TextAlign = HorizontalAlignment.Right
        計算有効高Tb.Location = New Point(65, 52)
        計算有効高Tb.Margin = New Padding(5, 4, 5, 4)
        計算有効高Tb.Name = "計算有効高Tb"
        計算有効高Tb.ReadOnly = True
        計算有効高Tb.Size = New Size(67, 25)
        計算有効高Tb.TabIndex = 3
        計算有効高Tb.TextAlign = HorizontalAlignment.Right
        計算1階床厚Tb.Location = New Point(388, 52)
        計算1階床厚Tb.Margin = New Padding(5, 4, 5, 4)
        計算1階床厚Tb.Name = "計算1階床厚Tb"
        計算1階床厚Tb.ReadOnly = True
        計算1階床厚Tb.Size = New Size(67, 25)
        計算1階床厚Tb.TabIndex = 3
        計算1階床厚Tb.TextAlign = HorizontalAlignment.Right
        Label296.AutoSize = True
        Label296.Location = New Point(68, 30)
        Label296.Margin = New Padding(5, 0, 5, 0)
        Label296.Name = "Label296"
        Label296.Size = New Size(62, 18)
        Label296.TabIndex = 2
        Label296.Text = "有効高"
        Label297.AutoSize = True
        Label297.Location = New Point(235, 30)
        Label297.Margin = New Padding(5, 0, 5, 0)
        Label297.Name = "Label297"
        Label297.Size = New Size(80, 18)
        Label297.TabIndex = 2
        Label297.Text = "建屋全高"
        Label292.AutoSize = True
        Label292.Location = New Point(155, 30)
        Label292.Margin = New Padding(5, 0, 5, 0)
        Label292.Name = "Label292"
        Label292.Size = New Size(62, 18)
        Label292.TabIndex = 2
        Label292.Text = "天床厚"
        Label284.AutoSize = True
        Label284.Location = New Point(370, 32)
        Label284.Margin = New Padding(5, 0, 5, 0)
        Label284.Name = "Label284"
        Label284.Size = New Size(80, 18)
        Label284.TabIndex = 2
        Label284.Text = "一階床高"
        PL自動倉庫の取り扱い1Tb.Location = New Point(725, 40)
        PL自動倉庫の取り扱い1Tb.Margin = New Padding(5, 4, 5, 4)
        PL自動倉庫の取り扱い1Tb.Name = "PL自動倉庫の取り扱い1Tb"
        PL自動倉庫の取り扱い1Tb.ReadOnly = True
        PL自動倉庫の取り扱い1Tb.Size = New Size(349, 25)
        PL自動倉庫の取り扱い1Tb.TabIndex = 2
        PL自動倉庫の取り扱い1Tb.Text = "別棟無し 自動倉庫有母屋内に設置"
        GroupBox52.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(255))
        GroupBox52.Controls.Add(Label309)
        GroupBox52.Controls.Add(非常階段EV設置係数Tb)
        GroupBox52.Controls.Add(EV_セット数Tb)
        GroupBox52.Controls.Add(非常階セット数Tb)
        GroupBox52.Controls.Add(Label277)
        GroupBox52.Controls.Add(Label279)
        GroupBox52.Controls.Add(Label276)
        GroupBox52.Controls.Add(Label275)
        GroupBox52.Controls.Add(Label272)
        GroupBox52.Controls.Add(Label274)
        GroupBox52.Controls.Add(EV_奥行Tb)
        GroupBox52.Controls.Add(EV_幅Tb)
        GroupBox52.Controls.Add(Label273)
        GroupBox52.Controls.Add(非常階段幅Tb)
        GroupBox52.Controls.Add(非常階段幅L)
        GroupBox52.Location = New Point(725, 158)
        GroupBox52.Margin = New Padding(5, 4, 5, 4)
        GroupBox52.Name = "GroupBox52"
        GroupBox52.Padding = New Padding(5, 4, 5, 4)
        GroupBox52.Size = New Size(520, 154)
        GroupBox52.TabIndex = 14
        GroupBox52.TabStop = False
        GroupBox52.Text = "多階層計算条件 (単位：ｍ セット数小数点入力可）"
        Label309.AutoSize = True
        Label309.Location = New Point(15, 40)
        Label309.Margin = New Padding(5, 0, 5, 0)
        Label309.Name = "Label309"
        Label309.Size = New Size(125, 18)
        Label309.TabIndex = 9
        Label309.Text = "全体面積に対し"
        非常階段EV設置係数Tb.Location = New Point(155, 36)
        非常階段EV設置係数Tb.Margin = New Padding(5, 4, 5, 4)
        非常階段EV設置係数Tb.Name = "非常階段EV設置係数Tb"
        非常階段EV設置係数Tb.ReadOnly = True
        非常階段EV設置係数Tb.Size = New Size(59, 25)
        非常階段EV設置係数Tb.TabIndex = 7
        非常階段EV設置係数Tb.Text = "1500"
        非常階段EV設置係数Tb.TextAlign = HorizontalAlignment.Right
        EV_セット数Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        EV_セット数Tb.Location = New Point(387, 108)
        EV_セット数Tb.Margin = New Padding(5, 4, 5, 4)
        EV_セット数Tb.Name = "EV_セット数Tb"
        EV_セット数Tb.Size = New Size(29, 25)
        EV_セット数Tb.TabIndex = 7
        EV_セット数Tb.Text = "1.5"
        EV_セット数Tb.TextAlign = HorizontalAlignment.Right
        非常階セット数Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        非常階セット数Tb.Location = New Point(385, 74)
        非常階セット数Tb.Margin = New Padding(5, 4, 5, 4)
        非常階セット数Tb.Name = "非常階セット数Tb"
        非常階セット数Tb.Size = New Size(29, 25)
        非常階セット数Tb.TabIndex = 7
        非常階セット数Tb.Text = "1"
        非常階セット数Tb.TextAlign = HorizontalAlignment.Right
        Label277.AutoSize = True
        Label277.Location = New Point(218, 40)
        Label277.Margin = New Padding(5, 0, 5, 0)
        Label277.Name = "Label277"
        Label277.Size = New Size(76, 18)
        Label277.TabIndex = 3
        Label277.Text = "㎡単位に"
        Label279.AutoSize = True
        Label279.Location = New Point(417, 118)
        Label279.Margin = New Padding(5, 0, 5, 0)
        Label279.Name = "Label279"
        Label279.Size = New Size(46, 18)
        Label279.TabIndex = 3
        Label279.Text = "セット"
        Label276.AutoSize = True
        Label276.Location = New Point(422, 81)
        Label276.Margin = New Padding(5, 0, 5, 0)
        Label276.Name = "Label276"
        Label276.Size = New Size(46, 18)
        Label276.TabIndex = 3
        Label276.Text = "セット"
        Label275.AutoSize = True
        Label275.Location = New Point(358, 116)
        Label275.Margin = New Padding(5, 0, 5, 0)
        Label275.Name = "Label275"
        Label275.Size = New Size(20, 18)
        Label275.TabIndex = 2
        Label275.Text = "D"
        Label272.AutoSize = True
        Label272.Location = New Point(358, 80)
        Label272.Margin = New Padding(5, 0, 5, 0)
        Label272.Name = "Label272"
        Label272.Size = New Size(22, 18)
        Label272.TabIndex = 2
        Label272.Text = "ｗ"
        Label274.AutoSize = True
        Label274.Location = New Point(270, 114)
        Label274.Margin = New Padding(5, 0, 5, 0)
        Label274.Name = "Label274"
        Label274.Size = New Size(22, 18)
        Label274.TabIndex = 2
        Label274.Text = "ｗ"
        EV_奥行Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        EV_奥行Tb.Location = New Point(297, 110)
        EV_奥行Tb.Margin = New Padding(5, 4, 5, 4)
        EV_奥行Tb.Name = "EV_奥行Tb"
        EV_奥行Tb.Size = New Size(59, 25)
        EV_奥行Tb.TabIndex = 1
        EV_奥行Tb.Text = "2.3"
        EV_奥行Tb.TextAlign = HorizontalAlignment.Right
        EV_幅Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        EV_幅Tb.Location = New Point(205, 108)
        EV_幅Tb.Margin = New Padding(5, 4, 5, 4)
        EV_幅Tb.Name = "EV_幅Tb"
        EV_幅Tb.Size = New Size(59, 25)
        EV_幅Tb.TabIndex = 1
        EV_幅Tb.Text = "2.3"
        EV_幅Tb.TextAlign = HorizontalAlignment.Right
        Label273.AutoSize = True
        Label273.Location = New Point(25, 112)
        Label273.Margin = New Padding(5, 0, 5, 0)
        Label273.Name = "Label273"
        Label273.Size = New Size(147, 18)
        Label273.TabIndex = 0
        Label273.Text = "エレベーター函寸法"
        非常階段幅Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        非常階段幅Tb.Location = New Point(297, 72)
        非常階段幅Tb.Margin = New Padding(5, 4, 5, 4)
        非常階段幅Tb.Name = "非常階段幅Tb"
        非常階段幅Tb.Size = New Size(59, 25)
        非常階段幅Tb.TabIndex = 1
        非常階段幅Tb.Text = "1.5"
        非常階段幅Tb.TextAlign = HorizontalAlignment.Right
        非常階段幅L.AutoSize = True
        非常階段幅L.Location = New Point(182, 76)
        非常階段幅L.Margin = New Padding(5, 0, 5, 0)
        非常階段幅L.Name = "非常階段幅L"
        非常階段幅L.Size = New Size(98, 18)
        非常階段幅L.TabIndex = 0
        非常階段幅L.Text = "非常階段幅"
        建屋40パターン計算Tp.Controls.Add(建屋40パターン計算Dgv)
        建屋40パターン計算Tp.Location = New Point(4, 28)
        建屋40パターン計算Tp.Margin = New Padding(5, 4, 5, 4)
        建屋40パターン計算Tp.Name = "建屋40パターン計算Tp"
        建屋40パターン計算Tp.Padding = New Padding(5, 4, 5, 4)
        建屋40パターン計算Tp.Size = New Size(2423, 352)
        建屋40パターン計算Tp.TabIndex = 0
        建屋40パターン計算Tp.Text = "建屋40パターン計算"
        建屋40パターン計算Tp.UseVisualStyleBackColor = True
        建屋40パターン計算Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        建屋40パターン計算Dgv.Dock = DockStyle.Fill
        建屋40パターン計算Dgv.Location = New Point(5, 4)
        建屋40パターン計算Dgv.Margin = New Padding(5, 4, 5, 4)
        建屋40パターン計算Dgv.Name = "建屋40パターン計算Dgv"
        建屋40パターン計算Dgv.RowHeadersVisible = False
        建屋40パターン計算Dgv.RowHeadersWidth = 51
        建屋40パターン計算Dgv.RowTemplate.Height = 21
        建屋40パターン計算Dgv.Size = New Size(2413, 344)
        建屋40パターン計算Dgv.TabIndex = 2
        TabControl5.Controls.Add(母屋平面寸法Tp)
        TabControl5.Controls.Add(建屋立面寸法Tp)
        TabControl5.Controls.Add(別棟PL自動倉庫Tp)
        TabControl5.Location = New Point(1142, 48)
        TabControl5.Margin = New Padding(5, 4, 5, 4)
        TabControl5.Name = "TabControl5"
        TabControl5.SelectedIndex = 0
        TabControl5.Size = New Size(1150, 666)
        TabControl5.TabIndex = 17
        母屋平面寸法Tp.Controls.Add(母屋寸法変更Bt)
        母屋平面寸法Tp.Controls.Add(Label365)
        母屋平面寸法Tp.Controls.Add(Label334)
        母屋平面寸法Tp.Controls.Add(Label314)
        母屋平面寸法Tp.Controls.Add(Label313)
        母屋平面寸法Tp.Controls.Add(計算母屋縦寸法Tb)
        母屋平面寸法Tp.Controls.Add(計算母屋横寸法Tb)
        母屋平面寸法Tp.Controls.Add(防火壁厚みTb)
        母屋平面寸法Tp.Controls.Add(縦柱スパーンTb)
        母屋平面寸法Tp.Controls.Add(横方向外壁面デット寸法Tb)
        母屋平面寸法Tp.Controls.Add(横方向柱寸法Tb)
        母屋平面寸法Tp.Controls.Add(外壁厚みTb)
        母屋平面寸法Tp.Controls.Add(縦方向柱寸法Tb)
        母屋平面寸法Tp.Controls.Add(縦方向外壁面デット寸法Tb)
        母屋平面寸法Tp.Controls.Add(横柱スパーンTb)
        母屋平面寸法Tp.Controls.Add(PictureBox5)
        母屋平面寸法Tp.Location = New Point(4, 28)
        母屋平面寸法Tp.Margin = New Padding(5, 4, 5, 4)
        母屋平面寸法Tp.Name = "母屋平面寸法Tp"
        母屋平面寸法Tp.Padding = New Padding(5, 4, 5, 4)
        母屋平面寸法Tp.Size = New Size(1142, 634)
        母屋平面寸法Tp.TabIndex = 0
        母屋平面寸法Tp.Text = "母屋 平面寸法"
        母屋平面寸法Tp.UseVisualStyleBackColor = True
        母屋寸法変更Bt.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        母屋寸法変更Bt.Location = New Point(500, 9)
        母屋寸法変更Bt.Margin = New Padding(5, 4, 5, 4)
        母屋寸法変更Bt.Name = "母屋寸法変更Bt"
        母屋寸法変更Bt.Size = New Size(88, 34)
        母屋寸法変更Bt.TabIndex = 36
        母屋寸法変更Bt.Text = "変更"
        母屋寸法変更Bt.UseVisualStyleBackColor = False
        Label365.AutoSize = True
        Label365.Location = New Point(53, 16)
        Label365.Margin = New Padding(5, 0, 5, 0)
        Label365.Name = "Label365"
        Label365.Size = New Size(400, 18)
        Label365.TabIndex = 35
        Label365.Text = "母屋寸法変更は敷地画面に反映しません（参考試算）"
        Label334.AutoSize = True
        Label334.Location = New Point(210, 285)
        Label334.Margin = New Padding(5, 0, 5, 0)
        Label334.Name = "Label334"
        Label334.Size = New Size(89, 18)
        Label334.TabIndex = 34
        Label334.Text = " (単位：ｍ）"
        Label314.AutoSize = True
        Label314.Location = New Point(782, 282)
        Label314.Margin = New Padding(5, 0, 5, 0)
        Label314.Name = "Label314"
        Label314.Size = New Size(21, 18)
        Label314.TabIndex = 32
        Label314.Text = "M"
        Label313.AutoSize = True
        Label313.Location = New Point(462, 542)
        Label313.Margin = New Padding(5, 0, 5, 0)
        Label313.Name = "Label313"
        Label313.Size = New Size(21, 18)
        Label313.TabIndex = 31
        Label313.Text = "M"
        計算母屋縦寸法Tb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        計算母屋縦寸法Tb.Location = New Point(710, 274)
        計算母屋縦寸法Tb.Margin = New Padding(5, 4, 5, 4)
        計算母屋縦寸法Tb.Name = "計算母屋縦寸法Tb"
        計算母屋縦寸法Tb.Size = New Size(66, 25)
        計算母屋縦寸法Tb.TabIndex = 23
        計算母屋縦寸法Tb.Text = "0"
        計算母屋縦寸法Tb.TextAlign = HorizontalAlignment.Right
        計算母屋横寸法Tb.Location = New Point(390, 537)
        計算母屋横寸法Tb.Margin = New Padding(5, 4, 5, 4)
        計算母屋横寸法Tb.Name = "計算母屋横寸法Tb"
        計算母屋横寸法Tb.ReadOnly = True
        計算母屋横寸法Tb.Size = New Size(66, 25)
        計算母屋横寸法Tb.TabIndex = 22
        計算母屋横寸法Tb.Text = "0"
        計算母屋横寸法Tb.TextAlign = HorizontalAlignment.Right
        防火壁厚みTb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        防火壁厚みTb.Location = New Point(500, 146)
        防火壁厚みTb.Margin = New Padding(5, 4, 5, 4)
        防火壁厚みTb.Name = "防火壁厚みTb"
        防火壁厚みTb.Size = New Size(44, 25)
        防火壁厚みTb.TabIndex = 20
        防火壁厚みTb.Text = "0.15"
        防火壁厚みTb.TextAlign = HorizontalAlignment.Right
        縦柱スパーンTb.BackColor = Color.White
        縦柱スパーンTb.Location = New Point(993, 174)
        縦柱スパーンTb.Margin = New Padding(5, 4, 5, 4)
        縦柱スパーンTb.Name = "縦柱スパーンTb"
        縦柱スパーンTb.ReadOnly = True
        縦柱スパーンTb.Size = New Size(41, 25)
        縦柱スパーンTb.TabIndex = 19
        縦柱スパーンTb.Text = "10"
        縦柱スパーンTb.TextAlign = HorizontalAlignment.Right
        横方向外壁面デット寸法Tb.Location = New Point(213, 374)
        横方向外壁面デット寸法Tb.Margin = New Padding(5, 4, 5, 4)
        横方向外壁面デット寸法Tb.Name = "横方向外壁面デット寸法Tb"
        横方向外壁面デット寸法Tb.ReadOnly = True
        横方向外壁面デット寸法Tb.Size = New Size(49, 25)
        横方向外壁面デット寸法Tb.TabIndex = 18
        横方向外壁面デット寸法Tb.Text = "0"
        横方向外壁面デット寸法Tb.TextAlign = HorizontalAlignment.Right
        横方向柱寸法Tb.BackColor = Color.White
        横方向柱寸法Tb.Location = New Point(213, 318)
        横方向柱寸法Tb.Margin = New Padding(5, 4, 5, 4)
        横方向柱寸法Tb.Name = "横方向柱寸法Tb"
        横方向柱寸法Tb.ReadOnly = True
        横方向柱寸法Tb.Size = New Size(52, 25)
        横方向柱寸法Tb.TabIndex = 17
        横方向柱寸法Tb.Text = "0.7"
        横方向柱寸法Tb.TextAlign = HorizontalAlignment.Right
        外壁厚みTb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        外壁厚みTb.Location = New Point(330, 160)
        外壁厚みTb.Margin = New Padding(5, 4, 5, 4)
        外壁厚みTb.Name = "外壁厚みTb"
        外壁厚みTb.Size = New Size(42, 25)
        外壁厚みTb.TabIndex = 16
        外壁厚みTb.Text = "0.2"
        外壁厚みTb.TextAlign = HorizontalAlignment.Right
        縦方向柱寸法Tb.BackColor = Color.White
        縦方向柱寸法Tb.Location = New Point(317, 244)
        縦方向柱寸法Tb.Margin = New Padding(5, 4, 5, 4)
        縦方向柱寸法Tb.Name = "縦方向柱寸法Tb"
        縦方向柱寸法Tb.ReadOnly = True
        縦方向柱寸法Tb.Size = New Size(52, 25)
        縦方向柱寸法Tb.TabIndex = 15
        縦方向柱寸法Tb.Text = "0.7"
        縦方向柱寸法Tb.TextAlign = HorizontalAlignment.Right
        縦方向外壁面デット寸法Tb.Location = New Point(408, 244)
        縦方向外壁面デット寸法Tb.Margin = New Padding(5, 4, 5, 4)
        縦方向外壁面デット寸法Tb.Name = "縦方向外壁面デット寸法Tb"
        縦方向外壁面デット寸法Tb.ReadOnly = True
        縦方向外壁面デット寸法Tb.Size = New Size(47, 25)
        縦方向外壁面デット寸法Tb.TabIndex = 14
        縦方向外壁面デット寸法Tb.Text = "0"
        縦方向外壁面デット寸法Tb.TextAlign = HorizontalAlignment.Right
        横柱スパーンTb.BackColor = Color.White
        横柱スパーンTb.Location = New Point(882, 45)
        横柱スパーンTb.Margin = New Padding(5, 4, 5, 4)
        横柱スパーンTb.Name = "横柱スパーンTb"
        横柱スパーンTb.ReadOnly = True
        横柱スパーンTb.Size = New Size(46, 25)
        横柱スパーンTb.TabIndex = 21
        横柱スパーンTb.Text = "10"
        横柱スパーンTb.TextAlign = HorizontalAlignment.Right
        PictureBox5.Image = My.Resources.Resources.建屋縦柱スパン
        PictureBox5.Location = New Point(5, 4)
        PictureBox5.Margin = New Padding(5, 4, 5, 4)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(1098, 614)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 13
        PictureBox5.TabStop = False
        建屋立面寸法Tp.Controls.Add(天井厚5Tb)
        建屋立面寸法Tp.Controls.Add(Label333)
        建屋立面寸法Tp.Controls.Add(階高1Tb)
        建屋立面寸法Tp.Controls.Add(階高2Tb)
        建屋立面寸法Tp.Controls.Add(階高4Tb)
        建屋立面寸法Tp.Controls.Add(階高3Tb)
        建屋立面寸法Tp.Controls.Add(プラットフォーム高Tb)
        建屋立面寸法Tp.Controls.Add(天井厚1Tb)
        建屋立面寸法Tp.Controls.Add(天井厚2Tb)
        建屋立面寸法Tp.Controls.Add(天井厚3Tb)
        建屋立面寸法Tp.Controls.Add(有効高1Tb)
        建屋立面寸法Tp.Controls.Add(有効高2Tb)
        建屋立面寸法Tp.Controls.Add(有効高3Tb)
        建屋立面寸法Tp.Controls.Add(有効高4Tb)
        建屋立面寸法Tp.Controls.Add(有効高5Tb)
        建屋立面寸法Tp.Controls.Add(天井厚4Tb)
        建屋立面寸法Tp.Controls.Add(階高5Tb)
        建屋立面寸法Tp.Controls.Add(PictureBox6)
        建屋立面寸法Tp.Location = New Point(4, 28)
        建屋立面寸法Tp.Margin = New Padding(5, 4, 5, 4)
        建屋立面寸法Tp.Name = "建屋立面寸法Tp"
        建屋立面寸法Tp.Size = New Size(1142, 634)
        建屋立面寸法Tp.TabIndex = 2
        建屋立面寸法Tp.Text = "母屋立面寸法"
        建屋立面寸法Tp.UseVisualStyleBackColor = True
        天井厚5Tb.Location = New Point(183, 34)
        天井厚5Tb.Margin = New Padding(5, 4, 5, 4)
        天井厚5Tb.Name = "天井厚5Tb"
        天井厚5Tb.Size = New Size(47, 25)
        天井厚5Tb.TabIndex = 3
        Label333.AutoSize = True
        Label333.Location = New Point(247, 405)
        Label333.Margin = New Padding(5, 0, 5, 0)
        Label333.Name = "Label333"
        Label333.Size = New Size(102, 18)
        Label333.TabIndex = 2
        Label333.Text = " (単位：mｍ）"
        階高1Tb.Location = New Point(170, 342)
        階高1Tb.Margin = New Padding(5, 4, 5, 4)
        階高1Tb.Name = "階高1Tb"
        階高1Tb.ReadOnly = True
        階高1Tb.Size = New Size(61, 25)
        階高1Tb.TabIndex = 1
        階高1Tb.TextAlign = HorizontalAlignment.Right
        階高2Tb.Location = New Point(200, 276)
        階高2Tb.Margin = New Padding(5, 4, 5, 4)
        階高2Tb.Name = "階高2Tb"
        階高2Tb.ReadOnly = True
        階高2Tb.Size = New Size(61, 25)
        階高2Tb.TabIndex = 1
        階高2Tb.TextAlign = HorizontalAlignment.Right
        階高4Tb.Location = New Point(262, 124)
        階高4Tb.Margin = New Padding(5, 4, 5, 4)
        階高4Tb.Name = "階高4Tb"
        階高4Tb.ReadOnly = True
        階高4Tb.Size = New Size(61, 25)
        階高4Tb.TabIndex = 1
        階高4Tb.TextAlign = HorizontalAlignment.Right
        階高3Tb.Location = New Point(227, 202)
        階高3Tb.Margin = New Padding(5, 4, 5, 4)
        階高3Tb.Name = "階高3Tb"
        階高3Tb.ReadOnly = True
        階高3Tb.Size = New Size(61, 25)
        階高3Tb.TabIndex = 1
        階高3Tb.TextAlign = HorizontalAlignment.Right
        プラットフォーム高Tb.Location = New Point(100, 351)
        プラットフォーム高Tb.Margin = New Padding(5, 4, 5, 4)
        プラットフォーム高Tb.Name = "プラットフォーム高Tb"
        プラットフォーム高Tb.ReadOnly = True
        プラットフォーム高Tb.Size = New Size(47, 25)
        プラットフォーム高Tb.TabIndex = 1
        天井厚1Tb.Location = New Point(90, 302)
        天井厚1Tb.Margin = New Padding(5, 4, 5, 4)
        天井厚1Tb.Name = "天井厚1Tb"
        天井厚1Tb.ReadOnly = True
        天井厚1Tb.Size = New Size(47, 25)
        天井厚1Tb.TabIndex = 1
        天井厚2Tb.Location = New Point(90, 224)
        天井厚2Tb.Margin = New Padding(5, 4, 5, 4)
        天井厚2Tb.Name = "天井厚2Tb"
        天井厚2Tb.ReadOnly = True
        天井厚2Tb.Size = New Size(47, 25)
        天井厚2Tb.TabIndex = 1
        天井厚3Tb.Location = New Point(90, 150)
        天井厚3Tb.Margin = New Padding(5, 4, 5, 4)
        天井厚3Tb.Name = "天井厚3Tb"
        天井厚3Tb.ReadOnly = True
        天井厚3Tb.Size = New Size(47, 25)
        天井厚3Tb.TabIndex = 1
        有効高1Tb.Location = New Point(3, 336)
        有効高1Tb.Margin = New Padding(5, 4, 5, 4)
        有効高1Tb.Name = "有効高1Tb"
        有効高1Tb.ReadOnly = True
        有効高1Tb.Size = New Size(47, 25)
        有効高1Tb.TabIndex = 1
        有効高2Tb.Location = New Point(7, 278)
        有効高2Tb.Margin = New Padding(5, 4, 5, 4)
        有効高2Tb.Name = "有効高2Tb"
        有効高2Tb.ReadOnly = True
        有効高2Tb.Size = New Size(47, 25)
        有効高2Tb.TabIndex = 1
        有効高3Tb.Location = New Point(3, 204)
        有効高3Tb.Margin = New Padding(5, 4, 5, 4)
        有効高3Tb.Name = "有効高3Tb"
        有効高3Tb.ReadOnly = True
        有効高3Tb.Size = New Size(47, 25)
        有効高3Tb.TabIndex = 1
        有効高4Tb.Location = New Point(7, 129)
        有効高4Tb.Margin = New Padding(5, 4, 5, 4)
        有効高4Tb.Name = "有効高4Tb"
        有効高4Tb.ReadOnly = True
        有効高4Tb.Size = New Size(47, 25)
        有効高4Tb.TabIndex = 1
        有効高5Tb.Location = New Point(12, 62)
        有効高5Tb.Margin = New Padding(5, 4, 5, 4)
        有効高5Tb.Name = "有効高5Tb"
        有効高5Tb.ReadOnly = True
        有効高5Tb.Size = New Size(47, 25)
        有効高5Tb.TabIndex = 1
        天井厚4Tb.Location = New Point(92, 74)
        天井厚4Tb.Margin = New Padding(5, 4, 5, 4)
        天井厚4Tb.Name = "天井厚4Tb"
        天井厚4Tb.ReadOnly = True
        天井厚4Tb.Size = New Size(47, 25)
        天井厚4Tb.TabIndex = 1
        階高5Tb.Location = New Point(300, 56)
        階高5Tb.Margin = New Padding(5, 4, 5, 4)
        階高5Tb.Name = "階高5Tb"
        階高5Tb.ReadOnly = True
        階高5Tb.Size = New Size(64, 25)
        階高5Tb.TabIndex = 1
        階高5Tb.TextAlign = HorizontalAlignment.Right
        PictureBox6.Dock = DockStyle.Fill
        PictureBox6.Image = My.Resources.Resources.建屋立面図
        PictureBox6.Location = New Point(0, 0)
        PictureBox6.Margin = New Padding(5, 4, 5, 4)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(1142, 634)
        PictureBox6.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox6.TabIndex = 0
        PictureBox6.TabStop = False
        別棟PL自動倉庫Tp.Controls.Add(別棟建屋床面積Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS格納数Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS連数Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS段数Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS列数Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS基数Tb)
        別棟PL自動倉庫Tp.Controls.Add(Label338)
        別棟PL自動倉庫Tp.Controls.Add(Label36)
        別棟PL自動倉庫Tp.Controls.Add(Label337)
        別棟PL自動倉庫Tp.Controls.Add(Label335)
        別棟PL自動倉庫Tp.Controls.Add(ASS荷捌き高Tb)
        別棟PL自動倉庫Tp.Controls.Add(別棟全高Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS荷捌き長Tb)
        別棟PL自動倉庫Tp.Controls.Add(別棟全長Tb)
        別棟PL自動倉庫Tp.Controls.Add(ASS機長Tb)
        別棟PL自動倉庫Tp.Controls.Add(別棟全幅Tb)
        別棟PL自動倉庫Tp.Controls.Add(PictureBox7)
        別棟PL自動倉庫Tp.Location = New Point(4, 28)
        別棟PL自動倉庫Tp.Margin = New Padding(5, 4, 5, 4)
        別棟PL自動倉庫Tp.Name = "別棟PL自動倉庫Tp"
        別棟PL自動倉庫Tp.Padding = New Padding(5, 4, 5, 4)
        別棟PL自動倉庫Tp.Size = New Size(1142, 634)
        別棟PL自動倉庫Tp.TabIndex = 1
        別棟PL自動倉庫Tp.Text = "別棟PL自動倉庫 平面・立面寸法"
        別棟PL自動倉庫Tp.UseVisualStyleBackColor = True
        別棟建屋床面積Tb.Location = New Point(761, 14)
        別棟建屋床面積Tb.Margin = New Padding(5, 4, 5, 4)
        別棟建屋床面積Tb.Name = "別棟建屋床面積Tb"
        別棟建屋床面積Tb.Size = New Size(82, 25)
        別棟建屋床面積Tb.TabIndex = 4
        ASS格納数Tb.Location = New Point(270, 9)
        ASS格納数Tb.Margin = New Padding(5, 4, 5, 4)
        ASS格納数Tb.Name = "ASS格納数Tb"
        ASS格納数Tb.Size = New Size(57, 25)
        ASS格納数Tb.TabIndex = 3
        ASS連数Tb.Location = New Point(497, 9)
        ASS連数Tb.Margin = New Padding(5, 4, 5, 4)
        ASS連数Tb.Name = "ASS連数Tb"
        ASS連数Tb.Size = New Size(44, 25)
        ASS連数Tb.TabIndex = 3
        ASS段数Tb.Location = New Point(593, 9)
        ASS段数Tb.Margin = New Padding(5, 4, 5, 4)
        ASS段数Tb.Name = "ASS段数Tb"
        ASS段数Tb.Size = New Size(31, 25)
        ASS段数Tb.TabIndex = 3
        ASS列数Tb.Location = New Point(413, 9)
        ASS列数Tb.Margin = New Padding(5, 4, 5, 4)
        ASS列数Tb.Name = "ASS列数Tb"
        ASS列数Tb.Size = New Size(31, 25)
        ASS列数Tb.TabIndex = 3
        ASS基数Tb.Location = New Point(142, 9)
        ASS基数Tb.Margin = New Padding(5, 4, 5, 4)
        ASS基数Tb.Name = "ASS基数Tb"
        ASS基数Tb.Size = New Size(31, 25)
        ASS基数Tb.TabIndex = 3
        Label338.AutoSize = True
        Label338.Location = New Point(383, 14)
        Label338.Margin = New Padding(5, 0, 5, 0)
        Label338.Name = "Label338"
        Label338.Size = New Size(173, 18)
        Label338.TabIndex = 2
        Label338.Text = "列       ＊連        ＊段"
        Label36.AutoSize = True
        Label36.BackColor = Color.White
        Label36.Location = New Point(674, 20)
        Label36.Margin = New Padding(5, 0, 5, 0)
        Label36.Name = "Label36"
    End Sub

End Class
