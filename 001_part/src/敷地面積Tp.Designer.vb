Partial Class 配送センター規模計算_改5From

    '敷地面積Tp
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Label36.Size = New Size(82, 18)
        Label36.TabIndex = 2
        Label36.Text = "別棟床面積"
        Label337.AutoSize = True
        Label337.Location = New Point(95, 14)
        Label337.Margin = New Padding(5, 0, 5, 0)
        Label337.Name = "Label337"
        Label337.Size = New Size(38, 18)
        Label337.TabIndex = 5
        Label337.Text = "基数"
        Label335.AutoSize = True
        Label335.Location = New Point(195, 14)
        Label335.Margin = New Padding(5, 0, 5, 0)
        Label335.Name = "Label335"
        Label335.Size = New Size(56, 18)
        Label335.TabIndex = 6
        Label335.Text = "格納数"
        ASS荷捌き高Tb.Location = New Point(60, 430)
        ASS荷捌き高Tb.Margin = New Padding(5, 4, 5, 4)
        ASS荷捌き高Tb.Name = "ASS荷捌き高Tb"
        ASS荷捌き高Tb.Size = New Size(57, 25)
        ASS荷捌き高Tb.TabIndex = 7
        ASS荷捌き高Tb.TextAlign = HorizontalAlignment.Right
        別棟全高Tb.Location = New Point(60, 300)
        別棟全高Tb.Margin = New Padding(5, 4, 5, 4)
        別棟全高Tb.Name = "別棟全高Tb"
        別棟全高Tb.Size = New Size(57, 25)
        別棟全高Tb.TabIndex = 8
        別棟全高Tb.TextAlign = HorizontalAlignment.Right
        ASS荷捌き長Tb.Location = New Point(880, 560)
        ASS荷捌き長Tb.Margin = New Padding(5, 4, 5, 4)
        ASS荷捌き長Tb.Name = "ASS荷捌き長Tb"
        ASS荷捌き長Tb.Size = New Size(57, 25)
        ASS荷捌き長Tb.TabIndex = 9
        ASS荷捌き長Tb.TextAlign = HorizontalAlignment.Right
        別棟全長Tb.Location = New Point(600, 600)
        別棟全長Tb.Margin = New Padding(5, 4, 5, 4)
        別棟全長Tb.Name = "別棟全長Tb"
        別棟全長Tb.Size = New Size(57, 25)
        別棟全長Tb.TabIndex = 10
        別棟全長Tb.TextAlign = HorizontalAlignment.Right
        ASS機長Tb.Location = New Point(400, 560)
        ASS機長Tb.Margin = New Padding(5, 4, 5, 4)
        ASS機長Tb.Name = "ASS機長Tb"
        ASS機長Tb.Size = New Size(57, 25)
        ASS機長Tb.TabIndex = 11
        ASS機長Tb.TextAlign = HorizontalAlignment.Right
        別棟全幅Tb.Location = New Point(1060, 300)
        別棟全幅Tb.Margin = New Padding(5, 4, 5, 4)
        別棟全幅Tb.Name = "別棟全幅Tb"
        別棟全幅Tb.Size = New Size(57, 25)
        別棟全幅Tb.TabIndex = 12
        別棟全幅Tb.TextAlign = HorizontalAlignment.Right
        PictureBox7.Image = My.Resources.Resources.自動倉庫外寸
        PictureBox7.Location = New Point(5, 45)
        PictureBox7.Margin = New Padding(5, 4, 5, 4)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(1132, 585)
        PictureBox7.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox7.TabIndex = 0
        PictureBox7.TabStop = False
        建屋仕様設定_開始Bt.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        建屋仕様設定_開始Bt.Location = New Point(1142, 8)
        建屋仕様設定_開始Bt.Margin = New Padding(5, 4, 5, 4)
        建屋仕様設定_開始Bt.Name = "建屋仕様設定_開始Bt"
        建屋仕様設定_開始Bt.Size = New Size(400, 34)
        建屋仕様設定_開始Bt.TabIndex = 41
        建屋仕様設定_開始Bt.Text = "建屋計算（再）"
        建屋仕様設定_開始Bt.UseVisualStyleBackColor = False
        敷地面積Tp.Controls.Add(Panel2)
        敷地面積Tp.Controls.Add(敷地寸法変更再表示Bt)
        敷地面積Tp.Controls.Add(容積率注意Lb)
        敷地面積Tp.Controls.Add(全延べ床面積Tb)
        敷地面積Tp.Controls.Add(全延べ床面積L)
        敷地面積Tp.Controls.Add(Label362)
        敷地面積Tp.Controls.Add(y2Tb)
        敷地面積Tp.Controls.Add(y1Tb)
        敷地面積Tp.Controls.Add(敷地縦全寸Tb)
        敷地面積Tp.Controls.Add(敷地横全寸Tb)
        敷地面積Tp.Controls.Add(x4Tb)
        敷地面積Tp.Controls.Add(y4Tb)
        敷地面積Tp.Controls.Add(y3Tb)
        敷地面積Tp.Controls.Add(x3Tb)
        敷地面積Tp.Controls.Add(PL自動倉庫dTb)
        敷地面積Tp.Controls.Add(PL自動倉庫wTb)
        敷地面積Tp.Controls.Add(d1Tb)
        敷地面積Tp.Controls.Add(d2Tb)
        敷地面積Tp.Controls.Add(w2Tb)
        敷地面積Tp.Controls.Add(w1Tb)
        敷地面積Tp.Controls.Add(通路YTb)
        敷地面積Tp.Controls.Add(通路XTb)
        敷地面積Tp.Controls.Add(組込バースYTb)
        敷地面積Tp.Controls.Add(組込バースXTb)
        敷地面積Tp.Controls.Add(バース組込A奥行Tb)
        敷地面積Tp.Controls.Add(d2cTb)
        敷地面積Tp.Controls.Add(x2Tb)
        敷地面積Tp.Controls.Add(x1Tb)
        敷地面積Tp.Controls.Add(母屋縦寸法Tb)
        敷地面積Tp.Controls.Add(母屋横寸法Tb)
        敷地面積Tp.Controls.Add(PL自動倉庫dL)
        敷地面積Tp.Controls.Add(PL自動倉庫wL)
        敷地面積Tp.Controls.Add(y4L)
        敷地面積Tp.Controls.Add(y3L)
        敷地面積Tp.Controls.Add(y1L)
        敷地面積Tp.Controls.Add(x3L)
        敷地面積Tp.Controls.Add(x4L)
        敷地面積Tp.Controls.Add(x2L)
        敷地面積Tp.Controls.Add(x1L)
        敷地面積Tp.Controls.Add(y2L)
        敷地面積Tp.Controls.Add(d2L)
        敷地面積Tp.Controls.Add(バース組込B奥行Tb)
        敷地面積Tp.Controls.Add(d1cL)
        敷地面積Tp.Controls.Add(d1L)
        敷地面積Tp.Controls.Add(w2L)
        敷地面積Tp.Controls.Add(w1L)
        敷地面積Tp.Controls.Add(Label350)
        敷地面積Tp.Controls.Add(建屋合計投影面積Tb)
        敷地面積Tp.Controls.Add(別棟投影面積Tb)
        敷地面積Tp.Controls.Add(母屋投影面積計Tb)
        敷地面積Tp.Controls.Add(庇投影面積換算Tb)
        敷地面積Tp.Controls.Add(別棟全高1Tb)
        敷地面積Tp.Controls.Add(母屋全高Tb)
        敷地面積Tp.Controls.Add(母屋延べ床面積Tb)
        敷地面積Tp.Controls.Add(別当延べ床面積Tb)
        敷地面積Tp.Controls.Add(敷地面積_母屋投影面積Tb)
        敷地面積Tp.Controls.Add(容積率Tb)
        敷地面積Tp.Controls.Add(建蔽率Tb)
        敷地面積Tp.Controls.Add(敷地面積Tb)
        敷地面積Tp.Controls.Add(Label346)
        敷地面積Tp.Controls.Add(別棟投影面積L)
        敷地面積Tp.Controls.Add(母屋投影面積計L)
        敷地面積Tp.Controls.Add(Label336)
        敷地面積Tp.Controls.Add(別棟全高1)
        敷地面積Tp.Controls.Add(Label348)
        敷地面積Tp.Controls.Add(Label347)
        敷地面積Tp.Controls.Add(Label341)
        敷地面積Tp.Controls.Add(Label331)
        敷地面積Tp.Controls.Add(Label340)
        敷地面積Tp.Controls.Add(Label339)
        敷地面積Tp.Controls.Add(Label352)
        敷地面積Tp.Controls.Add(Label344)
        敷地面積Tp.Controls.Add(Label343)
        敷地面積Tp.Controls.Add(建蔽率Cb)
        敷地面積Tp.Controls.Add(GroupBox53)
        敷地面積Tp.Controls.Add(敷地計算Bt)
        敷地面積Tp.Controls.Add(TabControl6)
        敷地面積Tp.Controls.Add(GroupBox56)
        敷地面積Tp.Controls.Add(GroupBox54)
        敷地面積Tp.Controls.Add(建屋と敷地Pb)
        敷地面積Tp.Location = New Point(4, 28)
        敷地面積Tp.Margin = New Padding(5, 4, 5, 4)
        敷地面積Tp.Name = "敷地面積Tp"
        敷地面積Tp.Padding = New Padding(5, 4, 5, 4)
        敷地面積Tp.Size = New Size(2462, 1195)
        敷地面積Tp.TabIndex = 13
        敷地面積Tp.Text = "敷地面積"
        敷地面積Tp.UseVisualStyleBackColor = True
        Panel2.BackColor = Color.Gray
        Panel2.Location = New Point(965, 272)
        Panel2.Margin = New Padding(5, 4, 5, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(430, 3)
        Panel2.TabIndex = 1
        敷地寸法変更再表示Bt.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        敷地寸法変更再表示Bt.Location = New Point(965, 228)
        敷地寸法変更再表示Bt.Margin = New Padding(5, 4, 5, 4)
        敷地寸法変更再表示Bt.Name = "敷地寸法変更再表示Bt"
        敷地寸法変更再表示Bt.Size = New Size(430, 34)
        敷地寸法変更再表示Bt.TabIndex = 2
        敷地寸法変更再表示Bt.Text = "敷地寸法変更再表示"
        敷地寸法変更再表示Bt.UseVisualStyleBackColor = False
        容積率注意Lb.AutoSize = True
        容積率注意Lb.ForeColor = Color.Red
        容積率注意Lb.Location = New Point(965, 740)
        容積率注意Lb.Margin = New Padding(5, 0, 5, 0)
        容積率注意Lb.Name = "容積率注意Lb"
        容積率注意Lb.Size = New Size(236, 18)
        容積率注意Lb.TabIndex = 3
        容積率注意Lb.Text = "容積率が200%を超えています"
        容積率注意Lb.Visible = False
        全延べ床面積Tb.Location = New Point(1190, 539)
        全延べ床面積Tb.Margin = New Padding(5, 4, 5, 4)
        全延べ床面積Tb.Name = "全延べ床面積Tb"
        全延べ床面積Tb.ReadOnly = True
        全延べ床面積Tb.Size = New Size(110, 25)
        全延べ床面積Tb.TabIndex = 4
        全延べ床面積Tb.TextAlign = HorizontalAlignment.Right
        全延べ床面積L.AutoSize = True
        全延べ床面積L.Location = New Point(975, 543)
        全延べ床面積L.Margin = New Padding(5, 0, 5, 0)
        全延べ床面積L.Name = "全延べ床面積L"
        全延べ床面積L.Size = New Size(110, 18)
        全延べ床面積L.TabIndex = 5
        全延べ床面積L.Text = "全延べ床面積"
        Label362.AutoSize = True
        Label362.Location = New Point(20, 20)
        Label362.Margin = New Padding(5, 0, 5, 0)
        Label362.Name = "Label362"
        Label362.Size = New Size(65, 18)
        Label362.TabIndex = 6
        Label362.Text = "単位：m"
        y2Tb.Location = New Point(870, 560)
        y2Tb.Margin = New Padding(5, 4, 5, 4)
        y2Tb.Name = "y2Tb"
        y2Tb.Size = New Size(57, 25)
        y2Tb.TabIndex = 7
        y2Tb.Text = "1"
        y2Tb.TextAlign = HorizontalAlignment.Right
        y1Tb.Location = New Point(870, 60)
        y1Tb.Margin = New Padding(5, 4, 5, 4)
        y1Tb.Name = "y1Tb"
        y1Tb.Size = New Size(57, 25)
        y1Tb.TabIndex = 8
        y1Tb.Text = "4"
        y1Tb.TextAlign = HorizontalAlignment.Right
        敷地縦全寸Tb.Location = New Point(25, 340)
        敷地縦全寸Tb.Margin = New Padding(5, 4, 5, 4)
        敷地縦全寸Tb.Name = "敷地縦全寸Tb"
        敷地縦全寸Tb.Size = New Size(70, 25)
        敷地縦全寸Tb.TabIndex = 9
        敷地縦全寸Tb.TextAlign = HorizontalAlignment.Right
        敷地横全寸Tb.Location = New Point(440, 22)
        敷地横全寸Tb.Margin = New Padding(5, 4, 5, 4)
        敷地横全寸Tb.Name = "敷地横全寸Tb"
        敷地横全寸Tb.Size = New Size(70, 25)
        敷地横全寸Tb.TabIndex = 10
        敷地横全寸Tb.TextAlign = HorizontalAlignment.Right
        x4Tb.Location = New Point(720, 620)
        x4Tb.Margin = New Padding(5, 4, 5, 4)
        x4Tb.Name = "x4Tb"
        x4Tb.Size = New Size(57, 25)
        x4Tb.TabIndex = 11
        x4Tb.Text = "0.5"
        x4Tb.TextAlign = HorizontalAlignment.Right
        y4Tb.Location = New Point(870, 520)
        y4Tb.Margin = New Padding(5, 4, 5, 4)
        y4Tb.Name = "y4Tb"
        y4Tb.Size = New Size(57, 25)
        y4Tb.TabIndex = 12
        y4Tb.Text = "0.5"
        y4Tb.TextAlign = HorizontalAlignment.Right
        y3Tb.Location = New Point(870, 480)
        y3Tb.Margin = New Padding(5, 4, 5, 4)
        y3Tb.Name = "y3Tb"
        y3Tb.Size = New Size(57, 25)
        y3Tb.TabIndex = 13
        y3Tb.Text = "0.5"
        y3Tb.TextAlign = HorizontalAlignment.Right
        x3Tb.Location = New Point(640, 620)
        x3Tb.Margin = New Padding(5, 4, 5, 4)
        x3Tb.Name = "x3Tb"
        x3Tb.Size = New Size(57, 25)
        x3Tb.TabIndex = 14
        x3Tb.Text = "0.5"
        x3Tb.TextAlign = HorizontalAlignment.Right
        PL自動倉庫dTb.Location = New Point(760, 300)
        PL自動倉庫dTb.Margin = New Padding(5, 4, 5, 4)
        PL自動倉庫dTb.Name = "PL自動倉庫dTb"
        PL自動倉庫dTb.Size = New Size(57, 25)
        PL自動倉庫dTb.TabIndex = 15
        PL自動倉庫dTb.TextAlign = HorizontalAlignment.Right
        PL自動倉庫wTb.Location = New Point(760, 260)
        PL自動倉庫wTb.Margin = New Padding(5, 4, 5, 4)
        PL自動倉庫wTb.Name = "PL自動倉庫wTb"
        PL自動倉庫wTb.Size = New Size(57, 25)
        PL自動倉庫wTb.TabIndex = 16
        PL自動倉庫wTb.TextAlign = HorizontalAlignment.Right
        d1Tb.Location = New Point(560, 150)
        d1Tb.Margin = New Padding(5, 4, 5, 4)
        d1Tb.Name = "d1Tb"
        d1Tb.Size = New Size(57, 25)
        d1Tb.TabIndex = 17
        d1Tb.Text = "7"
        d1Tb.TextAlign = HorizontalAlignment.Right
        d2Tb.Location = New Point(160, 400)
        d2Tb.Margin = New Padding(5, 4, 5, 4)
        d2Tb.Name = "d2Tb"
        d2Tb.Size = New Size(57, 25)
        d2Tb.TabIndex = 18
        d2Tb.Text = "7"
        d2Tb.TextAlign = HorizontalAlignment.Right
        w2Tb.Location = New Point(160, 360)
        w2Tb.Margin = New Padding(5, 4, 5, 4)
        w2Tb.Name = "w2Tb"
        w2Tb.Size = New Size(57, 25)
        w2Tb.TabIndex = 19
        w2Tb.Text = "0"
        w2Tb.TextAlign = HorizontalAlignment.Right
        w1Tb.Location = New Point(430, 150)
        w1Tb.Margin = New Padding(5, 4, 5, 4)
        w1Tb.Name = "w1Tb"
        w1Tb.Size = New Size(57, 25)
        w1Tb.TabIndex = 20
        w1Tb.Text = "0"
        w1Tb.TextAlign = HorizontalAlignment.Right
        通路YTb.Location = New Point(440, 560)
        通路YTb.Margin = New Padding(5, 4, 5, 4)
        通路YTb.Name = "通路YTb"
        通路YTb.ReadOnly = True
        通路YTb.Size = New Size(57, 25)
        通路YTb.TabIndex = 21
        通路YTb.TextAlign = HorizontalAlignment.Right
        通路XTb.Location = New Point(680, 380)
        通路XTb.Margin = New Padding(5, 4, 5, 4)
        通路XTb.Name = "通路XTb"
        通路XTb.ReadOnly = True
        通路XTb.Size = New Size(57, 25)
        通路XTb.TabIndex = 22
        通路XTb.TextAlign = HorizontalAlignment.Right
        組込バースYTb.Location = New Point(440, 520)
        組込バースYTb.Margin = New Padding(5, 4, 5, 4)
        組込バースYTb.Name = "組込バースYTb"
        組込バースYTb.ReadOnly = True
        組込バースYTb.Size = New Size(57, 25)
        組込バースYTb.TabIndex = 23
        組込バースYTb.TextAlign = HorizontalAlignment.Right
        組込バースXTb.Location = New Point(600, 420)
        組込バースXTb.Margin = New Padding(5, 4, 5, 4)
        組込バースXTb.Name = "組込バースXTb"
        組込バースXTb.ReadOnly = True
        組込バースXTb.Size = New Size(57, 25)
        組込バースXTb.TabIndex = 24
        組込バースXTb.TextAlign = HorizontalAlignment.Right
        バース組込A奥行Tb.Location = New Point(560, 190)
        バース組込A奥行Tb.Margin = New Padding(5, 4, 5, 4)
        バース組込A奥行Tb.Name = "バース組込A奥行Tb"
        バース組込A奥行Tb.Size = New Size(57, 25)
        バース組込A奥行Tb.TabIndex = 25
        バース組込A奥行Tb.Text = "7"
        バース組込A奥行Tb.TextAlign = HorizontalAlignment.Right
        d2cTb.Location = New Point(160, 440)
        d2cTb.Margin = New Padding(5, 4, 5, 4)
        d2cTb.Name = "d2cTb"
        d2cTb.Size = New Size(57, 25)
        d2cTb.TabIndex = 26
        d2cTb.Text = "7"
        d2cTb.TextAlign = HorizontalAlignment.Right
        x2Tb.Location = New Point(850, 620)
        x2Tb.Margin = New Padding(5, 4, 5, 4)
        x2Tb.Name = "x2Tb"
        x2Tb.Size = New Size(57, 25)
        x2Tb.TabIndex = 27
        x2Tb.Text = "1"
        x2Tb.TextAlign = HorizontalAlignment.Right
        x1Tb.Location = New Point(60, 620)
        x1Tb.Margin = New Padding(5, 4, 5, 4)
        x1Tb.Name = "x1Tb"
        x1Tb.Size = New Size(57, 25)
        x1Tb.TabIndex = 28
        x1Tb.Text = "4"
        x1Tb.TextAlign = HorizontalAlignment.Right
        母屋縦寸法Tb.Location = New Point(280, 340)
        母屋縦寸法Tb.Margin = New Padding(5, 4, 5, 4)
        母屋縦寸法Tb.Name = "母屋縦寸法Tb"
        母屋縦寸法Tb.ReadOnly = True
        母屋縦寸法Tb.Size = New Size(70, 25)
        母屋縦寸法Tb.TabIndex = 29
        母屋縦寸法Tb.TextAlign = HorizontalAlignment.Right
        母屋横寸法Tb.Location = New Point(440, 300)
        母屋横寸法Tb.Margin = New Padding(5, 4, 5, 4)
        母屋横寸法Tb.Name = "母屋横寸法Tb"
        母屋横寸法Tb.ReadOnly = True
        母屋横寸法Tb.Size = New Size(70, 25)
        母屋横寸法Tb.TabIndex = 30
        母屋横寸法Tb.TextAlign = HorizontalAlignment.Right
        PL自動倉庫dL.AutoSize = True
        PL自動倉庫dL.Location = New Point(690, 304)
        PL自動倉庫dL.Margin = New Padding(5, 0, 5, 0)
        PL自動倉庫dL.Name = "PL自動倉庫dL"
        PL自動倉庫dL.Size = New Size(47, 18)
        PL自動倉庫dL.TabIndex = 31
        PL自動倉庫dL.Text = "別棟d"
        PL自動倉庫wL.AutoSize = True
        PL自動倉庫wL.Location = New Point(690, 264)
        PL自動倉庫wL.Margin = New Padding(5, 0, 5, 0)
        PL自動倉庫wL.Name = "PL自動倉庫wL"
        PL自動倉庫wL.Size = New Size(47, 18)
        PL自動倉庫wL.TabIndex = 32
        PL自動倉庫wL.Text = "別棟w"
        y4L.AutoSize = True
        y4L.Location = New Point(840, 524)
        y4L.Margin = New Padding(5, 0, 5, 0)
        y4L.Name = "y4L"
        y4L.Size = New Size(20, 18)
        y4L.TabIndex = 33
        y4L.Text = "y4"
        y3L.AutoSize = True
        y3L.Location = New Point(840, 484)
        y3L.Margin = New Padding(5, 0, 5, 0)
        y3L.Name = "y3L"
        y3L.Size = New Size(20, 18)
        y3L.TabIndex = 34
        y3L.Text = "y3"
        y1L.AutoSize = True
        y1L.Location = New Point(840, 64)
        y1L.Margin = New Padding(5, 0, 5, 0)
        y1L.Name = "y1L"
        y1L.Size = New Size(20, 18)
        y1L.TabIndex = 35
        y1L.Text = "y1"
        x3L.AutoSize = True
        x3L.Location = New Point(610, 624)
        x3L.Margin = New Padding(5, 0, 5, 0)
        x3L.Name = "x3L"
        x3L.Size = New Size(20, 18)
        x3L.TabIndex = 36
        x3L.Text = "x3"
        x4L.AutoSize = True
        x4L.Location = New Point(690, 624)
        x4L.Margin = New Padding(5, 0, 5, 0)
        x4L.Name = "x4L"
        x4L.Size = New Size(20, 18)
        x4L.TabIndex = 37
        x4L.Text = "x4"
        x2L.AutoSize = True
        x2L.Location = New Point(820, 624)
        x2L.Margin = New Padding(5, 0, 5, 0)
        x2L.Name = "x2L"
        x2L.Size = New Size(20, 18)
        x2L.TabIndex = 38
        x2L.Text = "x2"
        x1L.AutoSize = True
        x1L.Location = New Point(30, 624)
        x1L.Margin = New Padding(5, 0, 5, 0)
        x1L.Name = "x1L"
        x1L.Size = New Size(20, 18)
        x1L.TabIndex = 39
        x1L.Text = "x1"
        y2L.AutoSize = True
        y2L.Location = New Point(840, 564)
        y2L.Margin = New Padding(5, 0, 5, 0)
        y2L.Name = "y2L"
        y2L.Size = New Size(20, 18)
        y2L.TabIndex = 40
        y2L.Text = "y2"
        d2L.AutoSize = True
        d2L.Location = New Point(130, 404)
        d2L.Margin = New Padding(5, 0, 5, 0)
        d2L.Name = "d2L"
        d2L.Size = New Size(20, 18)
        d2L.TabIndex = 41
        d2L.Text = "d2"
        バース組込B奥行Tb.AutoSize = True
        バース組込B奥行Tb.Location = New Point(225, 444)
        バース組込B奥行Tb.Margin = New Padding(5, 0, 5, 0)
        バース組込B奥行Tb.Name = "バース組込B奥行Tb"
        バース組込B奥行Tb.Size = New Size(18, 18)
        バース組込B奥行Tb.TabIndex = 42
        バース組込B奥行Tb.Text = "7"
        d1cL.AutoSize = True
        d1cL.Location = New Point(520, 194)
        d1cL.Margin = New Padding(5, 0, 5, 0)
        d1cL.Name = "d1cL"
        d1cL.Size = New Size(29, 18)
        d1cL.TabIndex = 43
        d1cL.Text = "d1c"
        d1L.AutoSize = True
        d1L.Location = New Point(530, 154)
        d1L.Margin = New Padding(5, 0, 5, 0)
        d1L.Name = "d1L"
        d1L.Size = New Size(20, 18)
        d1L.TabIndex = 44
        d1L.Text = "d1"
        w2L.AutoSize = True
        w2L.Location = New Point(130, 364)
        w2L.Margin = New Padding(5, 0, 5, 0)
        w2L.Name = "w2L"
        w2L.Size = New Size(20, 18)
        w2L.TabIndex = 45
        w2L.Text = "w2"
        w1L.AutoSize = True
        w1L.Location = New Point(400, 154)
        w1L.Margin = New Padding(5, 0, 5, 0)
        w1L.Name = "w1L"
        w1L.Size = New Size(20, 18)
        w1L.TabIndex = 46
        w1L.Text = "w1"
        Label350.AutoSize = True
        Label350.Location = New Point(965, 285)
        Label350.Margin = New Padding(5, 0, 5, 0)
        Label350.Name = "Label350"
        Label350.Size = New Size(92, 18)
        Label350.TabIndex = 47
        Label350.Text = "敷地諸元表"
        建屋合計投影面積Tb.Location = New Point(1190, 443)
        建屋合計投影面積Tb.Margin = New Padding(5, 4, 5, 4)
        建屋合計投影面積Tb.Name = "建屋合計投影面積Tb"
        建屋合計投影面積Tb.ReadOnly = True
        建屋合計投影面積Tb.Size = New Size(110, 25)
        建屋合計投影面積Tb.TabIndex = 48
        建屋合計投影面積Tb.TextAlign = HorizontalAlignment.Right
        別棟投影面積Tb.Location = New Point(1190, 411)
        別棟投影面積Tb.Margin = New Padding(5, 4, 5, 4)
        別棟投影面積Tb.Name = "別棟投影面積Tb"
        別棟投影面積Tb.ReadOnly = True
        別棟投影面積Tb.Size = New Size(110, 25)
        別棟投影面積Tb.TabIndex = 49
        別棟投影面積Tb.TextAlign = HorizontalAlignment.Right
        母屋投影面積計Tb.Location = New Point(1190, 379)
        母屋投影面積計Tb.Margin = New Padding(5, 4, 5, 4)
        母屋投影面積計Tb.Name = "母屋投影面積計Tb"
        母屋投影面積計Tb.ReadOnly = True
        母屋投影面積計Tb.Size = New Size(110, 25)
        母屋投影面積計Tb.TabIndex = 50
        母屋投影面積計Tb.TextAlign = HorizontalAlignment.Right
        庇投影面積換算Tb.Location = New Point(1190, 347)
        庇投影面積換算Tb.Margin = New Padding(5, 4, 5, 4)
        庇投影面積換算Tb.Name = "庇投影面積換算Tb"
        庇投影面積換算Tb.ReadOnly = True
        庇投影面積換算Tb.Size = New Size(110, 25)
        庇投影面積換算Tb.TabIndex = 51
        庇投影面積換算Tb.TextAlign = HorizontalAlignment.Right
        別棟全高1Tb.Location = New Point(1190, 603)
        別棟全高1Tb.Margin = New Padding(5, 4, 5, 4)
        別棟全高1Tb.Name = "別棟全高1Tb"
        別棟全高1Tb.ReadOnly = True
        別棟全高1Tb.Size = New Size(110, 25)
        別棟全高1Tb.TabIndex = 52
        別棟全高1Tb.TextAlign = HorizontalAlignment.Right
        母屋全高Tb.Location = New Point(1190, 571)
        母屋全高Tb.Margin = New Padding(5, 4, 5, 4)
        母屋全高Tb.Name = "母屋全高Tb"
        母屋全高Tb.ReadOnly = True
        母屋全高Tb.Size = New Size(110, 25)
        母屋全高Tb.TabIndex = 53
        母屋全高Tb.TextAlign = HorizontalAlignment.Right
        母屋延べ床面積Tb.Location = New Point(1190, 475)
        母屋延べ床面積Tb.Margin = New Padding(5, 4, 5, 4)
        母屋延べ床面積Tb.Name = "母屋延べ床面積Tb"
        母屋延べ床面積Tb.ReadOnly = True
        母屋延べ床面積Tb.Size = New Size(110, 25)
        母屋延べ床面積Tb.TabIndex = 54
        母屋延べ床面積Tb.TextAlign = HorizontalAlignment.Right
        別当延べ床面積Tb.Location = New Point(1190, 507)
        別当延べ床面積Tb.Margin = New Padding(5, 4, 5, 4)
        別当延べ床面積Tb.Name = "別当延べ床面積Tb"
        別当延べ床面積Tb.ReadOnly = True
        別当延べ床面積Tb.Size = New Size(110, 25)
        別当延べ床面積Tb.TabIndex = 55
        別当延べ床面積Tb.TextAlign = HorizontalAlignment.Right
        敷地面積_母屋投影面積Tb.Location = New Point(1190, 315)
        敷地面積_母屋投影面積Tb.Margin = New Padding(5, 4, 5, 4)
        敷地面積_母屋投影面積Tb.Name = "敷地面積_母屋投影面積Tb"
        敷地面積_母屋投影面積Tb.ReadOnly = True
        敷地面積_母屋投影面積Tb.Size = New Size(110, 25)
        敷地面積_母屋投影面積Tb.TabIndex = 56
        敷地面積_母屋投影面積Tb.TextAlign = HorizontalAlignment.Right
        容積率Tb.Location = New Point(1190, 699)
        容積率Tb.Margin = New Padding(5, 4, 5, 4)
        容積率Tb.Name = "容積率Tb"
        容積率Tb.ReadOnly = True
        容積率Tb.Size = New Size(110, 25)
        容積率Tb.TabIndex = 57
        容積率Tb.TextAlign = HorizontalAlignment.Right
        建蔽率Tb.Location = New Point(1190, 667)
        建蔽率Tb.Margin = New Padding(5, 4, 5, 4)
        建蔽率Tb.Name = "建蔽率Tb"
        建蔽率Tb.ReadOnly = True
        建蔽率Tb.Size = New Size(110, 25)
        建蔽率Tb.TabIndex = 58
        建蔽率Tb.TextAlign = HorizontalAlignment.Right
        敷地面積Tb.Location = New Point(1190, 635)
        敷地面積Tb.Margin = New Padding(5, 4, 5, 4)
        敷地面積Tb.Name = "敷地面積Tb"
        敷地面積Tb.ReadOnly = True
        敷地面積Tb.Size = New Size(110, 25)
        敷地面積Tb.TabIndex = 59
        敷地面積Tb.TextAlign = HorizontalAlignment.Right
        Label346.AutoSize = True
        Label346.Location = New Point(975, 319)
        Label346.Margin = New Padding(5, 0, 5, 0)
        Label346.Name = "Label346"
        Label346.Size = New Size(110, 18)
        Label346.TabIndex = 60
        Label346.Text = "母屋投影面積"
        別棟投影面積L.AutoSize = True
        別棟投影面積L.Location = New Point(975, 415)
        別棟投影面積L.Margin = New Padding(5, 0, 5, 0)
        別棟投影面積L.Name = "別棟投影面積L"
        別棟投影面積L.Size = New Size(110, 18)
        別棟投影面積L.TabIndex = 61
        別棟投影面積L.Text = "別棟投影面積"
        母屋投影面積計L.AutoSize = True
        母屋投影面積計L.Location = New Point(975, 383)
        母屋投影面積計L.Margin = New Padding(5, 0, 5, 0)
        母屋投影面積計L.Name = "母屋投影面積計L"
        母屋投影面積計L.Size = New Size(128, 18)
        母屋投影面積計L.TabIndex = 62
        母屋投影面積計L.Text = "母屋投影面積計"
        Label336.AutoSize = True
        Label336.Location = New Point(975, 351)
        Label336.Margin = New Padding(5, 0, 5, 0)
        Label336.Name = "Label336"
        Label336.Size = New Size(128, 18)
        Label336.TabIndex = 63
        Label336.Text = "庇投影面積換算"
        別棟全高1.AutoSize = True
        別棟全高1.Location = New Point(975, 607)
        別棟全高1.Margin = New Padding(5, 0, 5, 0)
        別棟全高1.Name = "別棟全高1"
        別棟全高1.Size = New Size(74, 18)
        別棟全高1.TabIndex = 64
        別棟全高1.Text = "別棟全高"
        Label348.AutoSize = True
        Label348.Location = New Point(975, 447)
        Label348.Margin = New Padding(5, 0, 5, 0)
        Label348.Name = "Label348"
        Label348.Size = New Size(146, 18)
        Label348.TabIndex = 65
        Label348.Text = "建屋合計投影面積"
        Label347.AutoSize = True
        Label347.Location = New Point(975, 479)
        Label347.Margin = New Padding(5, 0, 5, 0)
        Label347.Name = "Label347"
        Label347.Size = New Size(128, 18)
        Label347.TabIndex = 66
        Label347.Text = "母屋延べ床面積"
        Label341.AutoSize = True
        Label341.Location = New Point(975, 511)
        Label341.Margin = New Padding(5, 0, 5, 0)
        Label341.Name = "Label341"
        Label341.Size = New Size(128, 18)
        Label341.TabIndex = 67
        Label341.Text = "別棟延べ床面積"
        Label331.AutoSize = True
        Label331.Location = New Point(975, 575)
        Label331.Margin = New Padding(5, 0, 5, 0)
        Label331.Name = "Label331"
        Label331.Size = New Size(74, 18)
        Label331.TabIndex = 68
        Label331.Text = "母屋全高"
        Label340.AutoSize = True
        Label340.Location = New Point(975, 639)
        Label340.Margin = New Padding(5, 0, 5, 0)
        Label340.Name = "Label340"
        Label340.Size = New Size(74, 18)
        Label340.TabIndex = 69
        Label340.Text = "敷地面積"
        Label339.AutoSize = True
        Label339.Location = New Point(975, 671)
        Label339.Margin = New Padding(5, 0, 5, 0)
        Label339.Name = "Label339"
        Label339.Size = New Size(92, 18)
        Label339.TabIndex = 70
        Label339.Text = "建蔽率 (%)"
        Label352.AutoSize = True
        Label352.Location = New Point(975, 703)
        Label352.Margin = New Padding(5, 0, 5, 0)
        Label352.Name = "Label352"
        Label352.Size = New Size(92, 18)
        Label352.TabIndex = 71
        Label352.Text = "容積率 (%)"
        Label344.AutoSize = True
        Label344.Location = New Point(1145, 145)
        Label344.Margin = New Padding(5, 0, 5, 0)
        Label344.Name = "Label344"
        Label344.Size = New Size(18, 18)
        Label344.TabIndex = 72
        Label344.Text = "%"
        Label343.AutoSize = True
        Label343.Location = New Point(975, 145)
        Label343.Margin = New Padding(5, 0, 5, 0)
        Label343.Name = "Label343"
        Label343.Size = New Size(56, 18)
        Label343.TabIndex = 73
        Label343.Text = "建蔽率"
        建蔽率Cb.FormattingEnabled = True
        建蔽率Cb.Items.AddRange(New Object() {"30", "40", "50", "60", "70", "80"})
        建蔽率Cb.Location = New Point(1060, 141)
        建蔽率Cb.Margin = New Padding(5, 4, 5, 4)
        建蔽率Cb.Name = "建蔽率Cb"
        建蔽率Cb.Size = New Size(80, 26)
        建蔽率Cb.TabIndex = 74
        建蔽率Cb.Text = "60"
        GroupBox53.Controls.Add(別棟無Rb)
        GroupBox53.Controls.Add(別棟BRb)
        GroupBox53.Controls.Add(別棟ARb)
        GroupBox53.Location = New Point(965, 15)
        GroupBox53.Margin = New Padding(5, 4, 5, 4)
        GroupBox53.Name = "GroupBox53"
        GroupBox53.Padding = New Padding(5, 4, 5, 4)
        GroupBox53.Size = New Size(430, 55)
        GroupBox53.TabIndex = 75
        GroupBox53.TabStop = False
        GroupBox53.Text = "別棟"
        別棟無Rb.AutoSize = True
        別棟無Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        別棟無Rb.Checked = True
        別棟無Rb.Location = New Point(10, 24)
        別棟無Rb.Margin = New Padding(5, 4, 5, 4)
        別棟無Rb.Name = "別棟無Rb"
        別棟無Rb.Size = New Size(100, 22)
        別棟無Rb.TabIndex = 76
        別棟無Rb.TabStop = True
        別棟無Rb.Text = "別棟無し"
        別棟無Rb.UseVisualStyleBackColor = False
        別棟BRb.AutoSize = True
        別棟BRb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        別棟BRb.Location = New Point(290, 24)
        別棟BRb.Margin = New Padding(5, 4, 5, 4)
        別棟BRb.Name = "別棟BRb"
        別棟BRb.Size = New Size(109, 22)
        別棟BRb.TabIndex = 77
        別棟BRb.TabStop = True
        別棟BRb.Text = "別棟B(縦)"
        別棟BRb.UseVisualStyleBackColor = False
        別棟ARb.AutoSize = True
        別棟ARb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        別棟ARb.Location = New Point(140, 24)
        別棟ARb.Margin = New Padding(5, 4, 5, 4)
        別棟ARb.Name = "別棟ARb"
        別棟ARb.Size = New Size(109, 22)
        別棟ARb.TabIndex = 78
        別棟ARb.TabStop = True
        別棟ARb.Text = "別棟A(横)"
        別棟ARb.UseVisualStyleBackColor = False
        敷地計算Bt.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        敷地計算Bt.Location = New Point(965, 180)
        敷地計算Bt.Margin = New Padding(5, 4, 5, 4)
        敷地計算Bt.Name = "敷地計算Bt"
        敷地計算Bt.Size = New Size(430, 40)
        敷地計算Bt.TabIndex = 79
        敷地計算Bt.Text = "敷地計算"
        敷地計算Bt.UseVisualStyleBackColor = False
        TabControl6.Controls.Add(建屋仕様と投影面積Tp)
        TabControl6.Controls.Add(建屋敷地一覧Tp)
        TabControl6.Controls.Add(トラック旋回寸法Tp)
        TabControl6.Location = New Point(1410, 360)
        TabControl6.Margin = New Padding(5, 4, 5, 4)
        TabControl6.Name = "TabControl6"
        TabControl6.SelectedIndex = 0
        TabControl6.Size = New Size(1000, 420)
        TabControl6.TabIndex = 80
        建屋仕様と投影面積Tp.Controls.Add(建屋仕様と投影面積Dgv)
        建屋仕様と投影面積Tp.Location = New Point(4, 28)
        建屋仕様と投影面積Tp.Margin = New Padding(5, 4, 5, 4)
        建屋仕様と投影面積Tp.Name = "建屋仕様と投影面積Tp"
        建屋仕様と投影面積Tp.Padding = New Padding(5, 4, 5, 4)
        建屋仕様と投影面積Tp.Size = New Size(992, 388)
        建屋仕様と投影面積Tp.TabIndex = 0
        建屋仕様と投影面積Tp.Text = "建屋仕様と投影面積"
        建屋仕様と投影面積Tp.UseVisualStyleBackColor = True
        建屋仕様と投影面積Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        建屋仕様と投影面積Dgv.Dock = DockStyle.Fill
        建屋仕様と投影面積Dgv.Location = New Point(5, 4)
        建屋仕様と投影面積Dgv.Margin = New Padding(5, 4, 5, 4)
        建屋仕様と投影面積Dgv.Name = "建屋仕様と投影面積Dgv"
        建屋仕様と投影面積Dgv.RowHeadersVisible = False
        建屋仕様と投影面積Dgv.RowHeadersWidth = 51
        建屋仕様と投影面積Dgv.RowTemplate.Height = 21
        建屋仕様と投影面積Dgv.Size = New Size(982, 380)
        建屋仕様と投影面積Dgv.TabIndex = 0
        建屋敷地一覧Tp.Controls.Add(建屋敷地一覧Dgv)
        建屋敷地一覧Tp.Location = New Point(4, 28)
        建屋敷地一覧Tp.Margin = New Padding(5, 4, 5, 4)
        建屋敷地一覧Tp.Name = "建屋敷地一覧Tp"
        建屋敷地一覧Tp.Padding = New Padding(5, 4, 5, 4)
        建屋敷地一覧Tp.Size = New Size(992, 388)
        建屋敷地一覧Tp.TabIndex = 1
        建屋敷地一覧Tp.Text = "建屋敷地一覧"
        建屋敷地一覧Tp.UseVisualStyleBackColor = True
        建屋敷地一覧Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        建屋敷地一覧Dgv.Dock = DockStyle.Fill
        建屋敷地一覧Dgv.Location = New Point(5, 4)
        建屋敷地一覧Dgv.Margin = New Padding(5, 4, 5, 4)
        建屋敷地一覧Dgv.Name = "建屋敷地一覧Dgv"
        建屋敷地一覧Dgv.RowHeadersVisible = False
        建屋敷地一覧Dgv.RowHeadersWidth = 51
        建屋敷地一覧Dgv.RowTemplate.Height = 21
        建屋敷地一覧Dgv.Size = New Size(982, 380)
        建屋敷地一覧Dgv.TabIndex = 0
        トラック旋回寸法Tp.Controls.Add(トラック旋回寸法Dgv)
        トラック旋回寸法Tp.Location = New Point(4, 28)
        トラック旋回寸法Tp.Margin = New Padding(5, 4, 5, 4)
        トラック旋回寸法Tp.Name = "トラック旋回寸法Tp"
        トラック旋回寸法Tp.Padding = New Padding(5, 4, 5, 4)
        トラック旋回寸法Tp.Size = New Size(992, 388)
        トラック旋回寸法Tp.TabIndex = 2
        トラック旋回寸法Tp.Text = "トラック旋回寸法"
        トラック旋回寸法Tp.UseVisualStyleBackColor = True
        トラック旋回寸法Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        トラック旋回寸法Dgv.Dock = DockStyle.Fill
        トラック旋回寸法Dgv.Location = New Point(5, 4)
        トラック旋回寸法Dgv.Margin = New Padding(5, 4, 5, 4)
        トラック旋回寸法Dgv.Name = "トラック旋回寸法Dgv"
        トラック旋回寸法Dgv.RowHeadersVisible = False
        トラック旋回寸法Dgv.RowHeadersWidth = 51
        トラック旋回寸法Dgv.RowTemplate.Height = 21
        トラック旋回寸法Dgv.Size = New Size(982, 380)
        トラック旋回寸法Dgv.TabIndex = 0
        GroupBox56.Controls.Add(バース1面Rb)
        GroupBox56.Controls.Add(バース縦横２面Rb)
        GroupBox56.Location = New Point(965, 75)
        GroupBox56.Margin = New Padding(5, 4, 5, 4)
        GroupBox56.Name = "GroupBox56"
        GroupBox56.Padding = New Padding(5, 4, 5, 4)
        GroupBox56.Size = New Size(430, 55)
        GroupBox56.TabIndex = 81
        GroupBox56.TabStop = False
        GroupBox56.Text = "バース面数"
        バース1面Rb.AutoSize = True
        バース1面Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        バース1面Rb.Checked = True
        バース1面Rb.Location = New Point(10, 24)
        バース1面Rb.Margin = New Padding(5, 4, 5, 4)
        バース1面Rb.Name = "バース1面Rb"
        バース1面Rb.Size = New Size(109, 22)
        バース1面Rb.TabIndex = 82
        バース1面Rb.TabStop = True
        バース1面Rb.Text = "バース1面"
        バース1面Rb.UseVisualStyleBackColor = False
        バース縦横２面Rb.AutoSize = True
        バース縦横２面Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        バース縦横２面Rb.Location = New Point(140, 24)
        バース縦横２面Rb.Margin = New Padding(5, 4, 5, 4)
        バース縦横２面Rb.Name = "バース縦横２面Rb"
        バース縦横２面Rb.Size = New Size(100, 22)
        バース縦横２面Rb.TabIndex = 83
        バース縦横２面Rb.TabStop = True
        バース縦横２面Rb.Text = "縦横２面"
        バース縦横２面Rb.UseVisualStyleBackColor = False
        GroupBox54.Controls.Add(GroupBox58)
        GroupBox54.Controls.Add(TextBox68)
        GroupBox54.Controls.Add(TextBox69)
        GroupBox54.Controls.Add(GroupBox57)
        GroupBox54.Controls.Add(PictureBox4)
        GroupBox54.Location = New Point(1410, 15)
        GroupBox54.Margin = New Padding(5, 4, 5, 4)
        GroupBox54.Name = "GroupBox54"
        GroupBox54.Padding = New Padding(5, 4, 5, 4)
        GroupBox54.Size = New Size(447, 332)
        GroupBox54.TabIndex = 84
        GroupBox54.TabStop = False
        GroupBox54.Text = "バース・庇のタイプ"
        GroupBox58.Controls.Add(バース建屋組込Rb)
        GroupBox58.Controls.Add(庇有りRb)
        GroupBox58.Location = New Point(8, 26)
        GroupBox58.Margin = New Padding(5, 4, 5, 4)
        GroupBox58.Name = "GroupBox58"
        GroupBox58.Padding = New Padding(5, 4, 5, 4)
        GroupBox58.Size = New Size(200, 50)
        GroupBox58.TabIndex = 85
        GroupBox58.TabStop = False
        GroupBox58.Text = "バース"
        バース建屋組込Rb.AutoSize = True
        バース建屋組込Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        バース建屋組込Rb.Location = New Point(100, 20)
        バース建屋組込Rb.Margin = New Padding(5, 4, 5, 4)
        バース建屋組込Rb.Name = "バース建屋組込Rb"
        バース建屋組込Rb.Size = New Size(100, 22)
        バース建屋組込Rb.TabIndex = 86
        バース建屋組込Rb.TabStop = True
        バース建屋組込Rb.Text = "建屋組込"
        バース建屋組込Rb.UseVisualStyleBackColor = False
        庇有りRb.AutoSize = True
        庇有りRb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        庇有りRb.Checked = True
        庇有りRb.Location = New Point(10, 20)
        庇有りRb.Margin = New Padding(5, 4, 5, 4)
        庇有りRb.Name = "庇有りRb"
        庇有りRb.Size = New Size(82, 22)
        庇有りRb.TabIndex = 87
        庇有りRb.TabStop = True
        庇有りRb.Text = "庇有り"
        庇有りRb.UseVisualStyleBackColor = False
        TextBox68.BorderStyle = BorderStyle.None
        TextBox68.Location = New Point(215, 32)
        TextBox68.Margin = New Padding(5, 4, 5, 4)
        TextBox68.Name = "TextBox68"
        TextBox68.ReadOnly = True
        TextBox68.Size = New Size(225, 18)
        TextBox68.TabIndex = 88
        TextBox68.Text = "庇有り：建屋外に庇"
        TextBox69.BorderStyle = BorderStyle.None
        TextBox69.Location = New Point(215, 56)
        TextBox69.Margin = New Padding(5, 4, 5, 4)
        TextBox69.Name = "TextBox69"
        TextBox69.ReadOnly = True
        TextBox69.Size = New Size(225, 18)
        TextBox69.TabIndex = 89
        TextBox69.Text = "建屋組込：建屋内にバース"
        GroupBox57.Controls.Add(Label202)
        GroupBox57.Controls.Add(F5Rb)
        GroupBox57.Controls.Add(F4Rb)
        GroupBox57.Controls.Add(F2Rb)
        GroupBox57.Controls.Add(F3Rb)
        GroupBox57.Controls.Add(F1Rb)
        GroupBox57.Location = New Point(8, 272)
        GroupBox57.Margin = New Padding(5, 4, 5, 4)
        GroupBox57.Name = "GroupBox57"
        GroupBox57.Padding = New Padding(5, 4, 5, 4)
        GroupBox57.Size = New Size(430, 52)
        GroupBox57.TabIndex = 90
        GroupBox57.TabStop = False
        GroupBox57.Text = "階数"
        Label202.AutoSize = True
        Label202.Location = New Point(10, 24)
        Label202.Margin = New Padding(5, 0, 5, 0)
        Label202.Name = "Label202"
        Label202.Size = New Size(74, 18)
        Label202.TabIndex = 91
        Label202.Text = "建屋階数"
        F5Rb.AutoSize = True
        F5Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        F5Rb.Location = New Point(370, 22)
        F5Rb.Margin = New Padding(5, 4, 5, 4)
        F5Rb.Name = "F5Rb"
        F5Rb.Size = New Size(37, 22)
        F5Rb.TabIndex = 92
        F5Rb.TabStop = True
        F5Rb.Text = "5"
        F5Rb.UseVisualStyleBackColor = False
        F4Rb.AutoSize = True
        F4Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        F4Rb.Location = New Point(310, 22)
        F4Rb.Margin = New Padding(5, 4, 5, 4)
        F4Rb.Name = "F4Rb"
        F4Rb.Size = New Size(37, 22)
        F4Rb.TabIndex = 93
        F4Rb.TabStop = True
        F4Rb.Text = "4"
        F4Rb.UseVisualStyleBackColor = False
        F2Rb.AutoSize = True
        F2Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        F2Rb.Location = New Point(190, 22)
        F2Rb.Margin = New Padding(5, 4, 5, 4)
        F2Rb.Name = "F2Rb"
        F2Rb.Size = New Size(37, 22)
        F2Rb.TabIndex = 94
        F2Rb.TabStop = True
        F2Rb.Text = "2"
        F2Rb.UseVisualStyleBackColor = False
        F3Rb.AutoSize = True
        F3Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        F3Rb.Location = New Point(250, 22)
        F3Rb.Margin = New Padding(5, 4, 5, 4)
        F3Rb.Name = "F3Rb"
        F3Rb.Size = New Size(37, 22)
        F3Rb.TabIndex = 95
        F3Rb.TabStop = True
        F3Rb.Text = "3"
        F3Rb.UseVisualStyleBackColor = False
        F1Rb.AutoSize = True
        F1Rb.BackColor = Color.FromArgb(CByte(255), CByte(224), CByte(192))
        F1Rb.Checked = True
        F1Rb.Location = New Point(130, 22)
        F1Rb.Margin = New Padding(5, 4, 5, 4)
        F1Rb.Name = "F1Rb"
        F1Rb.Size = New Size(37, 22)
        F1Rb.TabIndex = 96
    End Sub

End Class
