Partial Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算参考_EIQFrom))
        Me.TextBox4.Text = "C ランク"
        Me.EIQ_A2ランクTb.Location = New System.Drawing.Point(78, 59)
        Me.EIQ_A2ランクTb.Name = "EIQ_A2ランクTb"
        Me.EIQ_A2ランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_A2ランクTb.TabIndex = 0
        Me.EIQ_A2ランクTb.Text = "20"
        Me.EIQ_A2ランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Location = New System.Drawing.Point(14, 59)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(58, 19)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "A2ランク"
        Me.EIQ_BランクTb.Location = New System.Drawing.Point(78, 84)
        Me.EIQ_BランクTb.Name = "EIQ_BランクTb"
        Me.EIQ_BランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_BランクTb.TabIndex = 0
        Me.EIQ_BランクTb.Text = "15"
        Me.EIQ_BランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.Location = New System.Drawing.Point(14, 84)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(58, 19)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = "B ランク"
        Me.EIQ_A1ランクTb.Location = New System.Drawing.Point(78, 34)
        Me.EIQ_A1ランクTb.Name = "EIQ_A1ランクTb"
        Me.EIQ_A1ランクTb.Size = New System.Drawing.Size(37, 19)
        Me.EIQ_A1ランクTb.TabIndex = 0
        Me.EIQ_A1ランクTb.Text = "50"
        Me.EIQ_A1ランクTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Location = New System.Drawing.Point(14, 34)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(58, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "A１ランク"
        Me.EIQtera推奨設定リセットBt.Location = New System.Drawing.Point(9, 157)
        Me.EIQtera推奨設定リセットBt.Name = "EIQtera推奨設定リセットBt"
        Me.EIQtera推奨設定リセットBt.Size = New System.Drawing.Size(137, 23)
        Me.EIQtera推奨設定リセットBt.TabIndex = 1
        Me.EIQtera推奨設定リセットBt.Text = "tera推奨設定リセット"
        Me.EIQtera推奨設定リセットBt.UseVisualStyleBackColor = True
        Me.GroupBox2.Controls.Add(Me.EIQデータ全体Rb)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 50)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ランク設定対象データ"
        Me.EIQデータ全体Rb.AutoSize = True
        Me.EIQデータ全体Rb.Checked = True
        Me.EIQデータ全体Rb.Location = New System.Drawing.Point(10, 23)
        Me.EIQデータ全体Rb.Name = "EIQデータ全体Rb"
        Me.EIQデータ全体Rb.Size = New System.Drawing.Size(75, 16)
        Me.EIQデータ全体Rb.TabIndex = 0
        Me.EIQデータ全体Rb.TabStop = True
        Me.EIQデータ全体Rb.Text = "データ全体"
        Me.EIQデータ全体Rb.UseVisualStyleBackColor = True
        Me.EIQ分析日Cb.FormattingEnabled = True
        Me.EIQ分析日Cb.Location = New System.Drawing.Point(9, 97)
        Me.EIQ分析日Cb.Name = "EIQ分析日Cb"
        Me.EIQ分析日Cb.Size = New System.Drawing.Size(94, 20)
        Me.EIQ分析日Cb.TabIndex = 1
        Me.EIQ分析日Cb.Text = "分析日"
        Me.EIQ分析日確認Cb.AutoSize = True
        Me.EIQ分析日確認Cb.Location = New System.Drawing.Point(105, 99)
        Me.EIQ分析日確認Cb.Name = "EIQ分析日確認Cb"
        Me.EIQ分析日確認Cb.Size = New System.Drawing.Size(48, 16)
        Me.EIQ分析日確認Cb.TabIndex = 2
        Me.EIQ分析日確認Cb.Text = "確認"
        Me.EIQ分析日確認Cb.UseVisualStyleBackColor = True
        Me.EIQ説明Tp.Controls.Add(Me.EIQ説明_開始画面へBt)
        Me.EIQ説明Tp.Controls.Add(Me.PictureBox1)
        Me.EIQ説明Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ説明Tp.Name = "EIQ説明Tp"
        Me.EIQ説明Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ説明Tp.Size = New System.Drawing.Size(806, 556)
        Me.EIQ説明Tp.TabIndex = 1
        Me.EIQ説明Tp.Text = "EIQ説明"
        Me.EIQ説明Tp.UseVisualStyleBackColor = True
        Me.EIQ説明_開始画面へBt.Location = New System.Drawing.Point(684, 561)
        Me.EIQ説明_開始画面へBt.Name = "EIQ説明_開始画面へBt"
        Me.EIQ説明_開始画面へBt.Size = New System.Drawing.Size(94, 23)
        Me.EIQ説明_開始画面へBt.TabIndex = 2
        Me.EIQ説明_開始画面へBt.Text = "開始画面へ"
        Me.EIQ説明_開始画面へBt.UseVisualStyleBackColor = True
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 550)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.Tera計算_EIQ曲線図Tp.Controls.Add(Me.EIQ曲線Tc)
        Me.Tera計算_EIQ曲線図Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_EIQ曲線図Tp.Name = "Tera計算_EIQ曲線図Tp"
        Me.Tera計算_EIQ曲線図Tp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_EIQ曲線図Tp.TabIndex = 4
        Me.Tera計算_EIQ曲線図Tp.Text = "EIQグラフ"
        Me.Tera計算_EIQ曲線図Tp.UseVisualStyleBackColor = True
        Me.EIQ曲線Tc.Controls.Add(Me.EIQ曲線_表示Tp)
        Me.EIQ曲線Tc.Controls.Add(Me.EIQ曲線_DATA表Tp)
        Me.EIQ曲線Tc.Location = New System.Drawing.Point(3, 3)
        Me.EIQ曲線Tc.Name = "EIQ曲線Tc"
        Me.EIQ曲線Tc.SelectedIndex = 0
        Me.EIQ曲線Tc.Size = New System.Drawing.Size(830, 580)
        Me.EIQ曲線Tc.TabIndex = 4
        Me.EIQ曲線_表示Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_作図開始Tb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_Y軸場行数倍率Tb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_Y軸場バラ倍率Tb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_X軸場倍率Tb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_Y軸場行数倍率L)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_Y軸場バラ倍率L)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_X軸場倍率L)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label7)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label10)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label14)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label13)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label12)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label11)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label15)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_QTb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_GIKTb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_EKTb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_GEQTb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_IKTb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_ITb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label19)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_分析日Tb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線_ETb)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label20)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label21)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label22)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label23)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label24)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label56)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.Label25)
        Me.EIQ曲線_表示Tp.Controls.Add(Me.EIQ曲線Pb)
        Me.EIQ曲線_表示Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ曲線_表示Tp.Name = "EIQ曲線_表示Tp"
        Me.EIQ曲線_表示Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ曲線_表示Tp.Size = New System.Drawing.Size(822, 554)
        Me.EIQ曲線_表示Tp.TabIndex = 1
        Me.EIQ曲線_表示Tp.Text = "EIQ曲線_表示"
        Me.EIQ曲線_作図開始Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ曲線_作図開始Tb.Location = New System.Drawing.Point(565, 46)
        Me.EIQ曲線_作図開始Tb.Name = "EIQ曲線_作図開始Tb"
        Me.EIQ曲線_作図開始Tb.Size = New System.Drawing.Size(147, 23)
        Me.EIQ曲線_作図開始Tb.TabIndex = 15
        Me.EIQ曲線_作図開始Tb.Text = "作図開始"
        Me.EIQ曲線_作図開始Tb.UseVisualStyleBackColor = False
        Me.EIQ曲線_Y軸場行数倍率Tb.Location = New System.Drawing.Point(101, 89)
        Me.EIQ曲線_Y軸場行数倍率Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.EIQ曲線_Y軸場行数倍率Tb.Name = "EIQ曲線_Y軸場行数倍率Tb"
        Me.EIQ曲線_Y軸場行数倍率Tb.Size = New System.Drawing.Size(24, 19)
        Me.EIQ曲線_Y軸場行数倍率Tb.TabIndex = 12
        Me.EIQ曲線_Y軸場行数倍率Tb.Text = "-57"
        Me.EIQ曲線_Y軸場行数倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_Y軸場バラ倍率Tb.Location = New System.Drawing.Point(101, 69)
        Me.EIQ曲線_Y軸場バラ倍率Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.EIQ曲線_Y軸場バラ倍率Tb.Name = "EIQ曲線_Y軸場バラ倍率Tb"
        Me.EIQ曲線_Y軸場バラ倍率Tb.Size = New System.Drawing.Size(24, 19)
        Me.EIQ曲線_Y軸場バラ倍率Tb.TabIndex = 13
        Me.EIQ曲線_Y軸場バラ倍率Tb.Text = "5000"
        Me.EIQ曲線_Y軸場バラ倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_X軸場倍率Tb.Location = New System.Drawing.Point(101, 48)
        Me.EIQ曲線_X軸場倍率Tb.Margin = New System.Windows.Forms.Padding(2)
        Me.EIQ曲線_X軸場倍率Tb.Name = "EIQ曲線_X軸場倍率Tb"
        Me.EIQ曲線_X軸場倍率Tb.Size = New System.Drawing.Size(24, 19)
        Me.EIQ曲線_X軸場倍率Tb.TabIndex = 14
        Me.EIQ曲線_X軸場倍率Tb.Text = "13"
        Me.EIQ曲線_X軸場倍率Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_Y軸場行数倍率L.AutoSize = True
        Me.EIQ曲線_Y軸場行数倍率L.Location = New System.Drawing.Point(16, 92)
        Me.EIQ曲線_Y軸場行数倍率L.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.EIQ曲線_Y軸場行数倍率L.Name = "EIQ曲線_Y軸場行数倍率L"
        Me.EIQ曲線_Y軸場行数倍率L.Size = New System.Drawing.Size(84, 12)
        Me.EIQ曲線_Y軸場行数倍率L.TabIndex = 9
        Me.EIQ曲線_Y軸場行数倍率L.Text = "Y軸場行数倍率"
        Me.EIQ曲線_Y軸場バラ倍率L.AutoSize = True
        Me.EIQ曲線_Y軸場バラ倍率L.Location = New System.Drawing.Point(19, 72)
        Me.EIQ曲線_Y軸場バラ倍率L.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.EIQ曲線_Y軸場バラ倍率L.Name = "EIQ曲線_Y軸場バラ倍率L"
        Me.EIQ曲線_Y軸場バラ倍率L.Size = New System.Drawing.Size(78, 12)
        Me.EIQ曲線_Y軸場バラ倍率L.TabIndex = 10
        Me.EIQ曲線_Y軸場バラ倍率L.Text = "Y軸場バラ倍率"
        Me.EIQ曲線_X軸場倍率L.AutoSize = True
        Me.EIQ曲線_X軸場倍率L.Location = New System.Drawing.Point(30, 51)
        Me.EIQ曲線_X軸場倍率L.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.EIQ曲線_X軸場倍率L.Name = "EIQ曲線_X軸場倍率L"
        Me.EIQ曲線_X軸場倍率L.Size = New System.Drawing.Size(60, 12)
        Me.EIQ曲線_X軸場倍率L.TabIndex = 11
        Me.EIQ曲線_X軸場倍率L.Text = "X軸場倍率"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(687, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "（出荷先数）"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(687, 310)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "（行数）"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(687, 425)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 12)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "（バラ数合計）"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(687, 402)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "（バラ数合計）"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(687, 379)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "（行数合計）"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(687, 356)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 12)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "（行数合計）"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(687, 333)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "（バラ数合計）"
        Me.EIQ曲線_QTb.Location = New System.Drawing.Point(637, 330)
        Me.EIQ曲線_QTb.Name = "EIQ曲線_QTb"
        Me.EIQ曲線_QTb.ReadOnly = True
        Me.EIQ曲線_QTb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_QTb.TabIndex = 4
        Me.EIQ曲線_QTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_GIKTb.Location = New System.Drawing.Point(637, 422)
        Me.EIQ曲線_GIKTb.Name = "EIQ曲線_GIKTb"
        Me.EIQ曲線_GIKTb.ReadOnly = True
        Me.EIQ曲線_GIKTb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_GIKTb.TabIndex = 4
        Me.EIQ曲線_GIKTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_EKTb.Location = New System.Drawing.Point(637, 376)
        Me.EIQ曲線_EKTb.Name = "EIQ曲線_EKTb"
        Me.EIQ曲線_EKTb.ReadOnly = True
        Me.EIQ曲線_EKTb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_EKTb.TabIndex = 4
        Me.EIQ曲線_EKTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_GEQTb.Location = New System.Drawing.Point(637, 399)
        Me.EIQ曲線_GEQTb.Name = "EIQ曲線_GEQTb"
        Me.EIQ曲線_GEQTb.ReadOnly = True
        Me.EIQ曲線_GEQTb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_GEQTb.TabIndex = 4
        Me.EIQ曲線_GEQTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_IKTb.Location = New System.Drawing.Point(637, 353)
        Me.EIQ曲線_IKTb.Name = "EIQ曲線_IKTb"
        Me.EIQ曲線_IKTb.ReadOnly = True
        Me.EIQ曲線_IKTb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_IKTb.TabIndex = 4
        Me.EIQ曲線_IKTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ曲線_ITb.Location = New System.Drawing.Point(637, 307)
        Me.EIQ曲線_ITb.Name = "EIQ曲線_ITb"
        Me.EIQ曲線_ITb.ReadOnly = True
        Me.EIQ曲線_ITb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_ITb.TabIndex = 4
        Me.EIQ曲線_ITb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(563, 333)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 12)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "出荷数量＝Q"
        Me.EIQ曲線_分析日Tb.Location = New System.Drawing.Point(637, 229)
        Me.EIQ曲線_分析日Tb.Name = "EIQ曲線_分析日Tb"
        Me.EIQ曲線_分析日Tb.ReadOnly = True
        Me.EIQ曲線_分析日Tb.Size = New System.Drawing.Size(71, 19)
        Me.EIQ曲線_分析日Tb.TabIndex = 4
        Me.EIQ曲線_分析日Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EIQ曲線_ETb.Location = New System.Drawing.Point(637, 284)
        Me.EIQ曲線_ETb.Name = "EIQ曲線_ETb"
        Me.EIQ曲線_ETb.ReadOnly = True
        Me.EIQ曲線_ETb.Size = New System.Drawing.Size(47, 19)
        Me.EIQ曲線_ETb.TabIndex = 4
        Me.EIQ曲線_ETb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(539, 425)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 12)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "総集荷数量＝GIQ"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(556, 379)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 12)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "出荷件数＝EK"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(535, 402)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "総集荷数量＝GEQ"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(561, 356)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "出荷件数＝IK"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(566, 310)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 12)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "アイテム数＝I"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(590, 233)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 12)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "出荷日"
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(563, 287)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "出荷先数＝E"
        Me.EIQ曲線Pb.Location = New System.Drawing.Point(6, 6)
        Me.EIQ曲線Pb.Name = "EIQ曲線Pb"
        Me.EIQ曲線Pb.Size = New System.Drawing.Size(470, 542)
        Me.EIQ曲線Pb.TabIndex = 1
        Me.EIQ曲線Pb.TabStop = False
        Me.EIQ曲線_DATA表Tp.Controls.Add(Me.TEIQ曲線_出荷先Dgv)
        Me.EIQ曲線_DATA表Tp.Controls.Add(Me.TEIQ曲線_アイテムTb)
        Me.EIQ曲線_DATA表Tp.Controls.Add(Me.TEIQ曲線_出荷先Tb)
        Me.EIQ曲線_DATA表Tp.Controls.Add(Me.TEIQ曲線_アイテムDgv)
        Me.EIQ曲線_DATA表Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ曲線_DATA表Tp.Name = "EIQ曲線_DATA表Tp"
        Me.EIQ曲線_DATA表Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ曲線_DATA表Tp.Size = New System.Drawing.Size(822, 554)
        Me.EIQ曲線_DATA表Tp.TabIndex = 0
        Me.EIQ曲線_DATA表Tp.Text = "EIQ曲線_DATA表"
        Me.EIQ曲線_DATA表Tp.UseVisualStyleBackColor = True
        Me.TEIQ曲線_出荷先Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TEIQ曲線_出荷先Dgv.Location = New System.Drawing.Point(6, 39)
        Me.TEIQ曲線_出荷先Dgv.Name = "TEIQ曲線_出荷先Dgv"
        Me.TEIQ曲線_出荷先Dgv.RowHeadersWidth = 62
        Me.TEIQ曲線_出荷先Dgv.RowTemplate.Height = 21
        Me.TEIQ曲線_出荷先Dgv.Size = New System.Drawing.Size(396, 509)
        Me.TEIQ曲線_出荷先Dgv.TabIndex = 2
        Me.TEIQ曲線_アイテムTb.Location = New System.Drawing.Point(423, 13)
        Me.TEIQ曲線_アイテムTb.Name = "TEIQ曲線_アイテムTb"
        Me.TEIQ曲線_アイテムTb.ReadOnly = True
        Me.TEIQ曲線_アイテムTb.Size = New System.Drawing.Size(136, 19)
        Me.TEIQ曲線_アイテムTb.TabIndex = 1
        Me.TEIQ曲線_アイテムTb.Text = "TEIQ曲線_アイテム"
        Me.TEIQ曲線_出荷先Tb.Location = New System.Drawing.Point(19, 14)
        Me.TEIQ曲線_出荷先Tb.Name = "TEIQ曲線_出荷先Tb"
        Me.TEIQ曲線_出荷先Tb.ReadOnly = True
        Me.TEIQ曲線_出荷先Tb.Size = New System.Drawing.Size(136, 19)
        Me.TEIQ曲線_出荷先Tb.TabIndex = 1
        Me.TEIQ曲線_出荷先Tb.Text = "TEIQ曲線_出荷先"
        Me.TEIQ曲線_アイテムDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TEIQ曲線_アイテムDgv.Location = New System.Drawing.Point(417, 38)
        Me.TEIQ曲線_アイテムDgv.Name = "TEIQ曲線_アイテムDgv"
        Me.TEIQ曲線_アイテムDgv.RowHeadersWidth = 62
        Me.TEIQ曲線_アイテムDgv.RowTemplate.Height = 21
        Me.TEIQ曲線_アイテムDgv.Size = New System.Drawing.Size(396, 510)
        Me.TEIQ曲線_アイテムDgv.TabIndex = 0
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.閉じるBt)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図Tc)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図開始Bt)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図E行MaxTb)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図I列MaxTb)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図_分析日Tb)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図バラ出荷Rb)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.EIQ散布図ケース出荷Rb)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.Label18)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.Label26)
        Me.Tera計算_EIQ散布図Tp.Controls.Add(Me.Label27)
        Me.Tera計算_EIQ散布図Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_EIQ散布図Tp.Name = "Tera計算_EIQ散布図Tp"
        Me.Tera計算_EIQ散布図Tp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_EIQ散布図Tp.TabIndex = 5
        Me.Tera計算_EIQ散布図Tp.Text = "EIQ散布図"
        Me.Tera計算_EIQ散布図Tp.UseVisualStyleBackColor = True
        Me.閉じるBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.閉じるBt.Location = New System.Drawing.Point(944, 16)
        Me.閉じるBt.Name = "閉じるBt"
        Me.閉じるBt.Size = New System.Drawing.Size(173, 23)
        Me.閉じるBt.TabIndex = 2
        Me.閉じるBt.Text = "閉じる(メニュー画面に戻る)"
        Me.閉じるBt.UseVisualStyleBackColor = False
        Me.EIQ散布図Tc.AccessibleRole = System.Windows.Forms.AccessibleRole.SplitButton
        Me.EIQ散布図Tc.Controls.Add(Me.EIQ散布図Tp)
        Me.EIQ散布図Tc.Controls.Add(Me.EIQランクデータTp)
        Me.EIQ散布図Tc.Controls.Add(Me.出荷無しＥＩ数Tp)
        Me.EIQ散布図Tc.Location = New System.Drawing.Point(14, 40)
        Me.EIQ散布図Tc.Name = "EIQ散布図Tc"
        Me.EIQ散布図Tc.SelectedIndex = 0
        Me.EIQ散布図Tc.Size = New System.Drawing.Size(991, 588)
        Me.EIQ散布図Tc.TabIndex = 20
        Me.EIQ散布図Tp.Controls.Add(Me.Panel1)
        Me.EIQ散布図Tp.Controls.Add(Me.Label28)
        Me.EIQ散布図Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQ散布図Tp.Name = "EIQ散布図Tp"
        Me.EIQ散布図Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ散布図Tp.Size = New System.Drawing.Size(983, 562)
        Me.EIQ散布図Tp.TabIndex = 0
        Me.EIQ散布図Tp.Text = "    散布図    "
        Me.EIQ散布図Tp.UseVisualStyleBackColor = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.散布図Pb)
        Me.Panel1.Location = New System.Drawing.Point(21, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(927, 534)
        Me.Panel1.TabIndex = 18
        Me.散布図Pb.Image = CType(resources.GetObject("散布図Pb.Image"), System.Drawing.Image)
        Me.散布図Pb.Location = New System.Drawing.Point(15, 18)
        Me.散布図Pb.Name = "散布図Pb"
        Me.散布図Pb.Size = New System.Drawing.Size(600, 384)
        Me.散布図Pb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.散布図Pb.TabIndex = 0
        Me.散布図Pb.TabStop = False
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(19, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(136, 12)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "列はI_順位、行はE_順位"
        Me.EIQランクデータTp.Controls.Add(Me.EIQ散布図ランクDataDgv)
        Me.EIQランクデータTp.Controls.Add(Me.Label33)
        Me.EIQランクデータTp.Controls.Add(Me.Label32)
        Me.EIQランクデータTp.Controls.Add(Me.Label31)
        Me.EIQランクデータTp.Controls.Add(Me.Label30)
        Me.EIQランクデータTp.Controls.Add(Me.Label29)
        Me.EIQランクデータTp.Controls.Add(Me.T420_Iランク集計_バラ出荷Dgv)
        Me.EIQランクデータTp.Controls.Add(Me.T410_Iランク集計_ケース出荷Dgv)
        Me.EIQランクデータTp.Controls.Add(Me.T420_Eランク集計_バラ出荷Dgv)
        Me.EIQランクデータTp.Controls.Add(Me.T410_Eランク集計_ケース出荷Dgv)
        Me.EIQランクデータTp.Location = New System.Drawing.Point(4, 22)
        Me.EIQランクデータTp.Name = "EIQランクデータTp"
        Me.EIQランクデータTp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQランクデータTp.Size = New System.Drawing.Size(1932, 917)
        Me.EIQランクデータTp.TabIndex = 1
        Me.EIQランクデータTp.Text = "EIQランクデータ"
        Me.EIQランクデータTp.UseVisualStyleBackColor = True
        Me.EIQ散布図ランクDataDgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQ散布図ランクDataDgv.Location = New System.Drawing.Point(18, 423)
        Me.EIQ散布図ランクDataDgv.Name = "EIQ散布図ランクDataDgv"
        Me.EIQ散布図ランクDataDgv.RowHeadersWidth = 62
        Me.EIQ散布図ランクDataDgv.RowTemplate.Height = 21
        Me.EIQ散布図ランクDataDgv.Size = New System.Drawing.Size(753, 166)
        Me.EIQ散布図ランクDataDgv.TabIndex = 7
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(23, 408)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(391, 12)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "T670_EIQ散布図ランクData、（全順位、上記は出荷した発送先・アイテムカウント）"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(409, 216)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(132, 12)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "T420_Iランク集計_バラ出荷"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(23, 216)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 12)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "T420_Eランク集計_バラ出荷"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(414, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 12)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "T410_Iランク集計_ケース出荷"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(22, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(146, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "T410_Eランク集計_ケース出荷"
        Me.T420_Iランク集計_バラ出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T420_Iランク集計_バラ出荷Dgv.Location = New System.Drawing.Point(409, 233)
        Me.T420_Iランク集計_バラ出荷Dgv.Name = "T420_Iランク集計_バラ出荷Dgv"
        Me.T420_Iランク集計_バラ出荷Dgv.RowHeadersWidth = 62
        Me.T420_Iランク集計_バラ出荷Dgv.RowTemplate.Height = 21
        Me.T420_Iランク集計_バラ出荷Dgv.Size = New System.Drawing.Size(362, 150)
        Me.T420_Iランク集計_バラ出荷Dgv.TabIndex = 0
        Me.T410_Iランク集計_ケース出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T410_Iランク集計_ケース出荷Dgv.Location = New System.Drawing.Point(409, 40)
        Me.T410_Iランク集計_ケース出荷Dgv.Name = "T410_Iランク集計_ケース出荷Dgv"
        Me.T410_Iランク集計_ケース出荷Dgv.RowHeadersWidth = 62
        Me.T410_Iランク集計_ケース出荷Dgv.RowTemplate.Height = 21
        Me.T410_Iランク集計_ケース出荷Dgv.Size = New System.Drawing.Size(362, 150)
        Me.T410_Iランク集計_ケース出荷Dgv.TabIndex = 0
        Me.T420_Eランク集計_バラ出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T420_Eランク集計_バラ出荷Dgv.Location = New System.Drawing.Point(18, 233)
        Me.T420_Eランク集計_バラ出荷Dgv.Name = "T420_Eランク集計_バラ出荷Dgv"
        Me.T420_Eランク集計_バラ出荷Dgv.RowHeadersWidth = 62
        Me.T420_Eランク集計_バラ出荷Dgv.RowTemplate.Height = 21
        Me.T420_Eランク集計_バラ出荷Dgv.Size = New System.Drawing.Size(362, 150)
        Me.T420_Eランク集計_バラ出荷Dgv.TabIndex = 0
        Me.T410_Eランク集計_ケース出荷Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T410_Eランク集計_ケース出荷Dgv.Location = New System.Drawing.Point(18, 40)
        Me.T410_Eランク集計_ケース出荷Dgv.Name = "T410_Eランク集計_ケース出荷Dgv"
        Me.T410_Eランク集計_ケース出荷Dgv.RowHeadersWidth = 62
        Me.T410_Eランク集計_ケース出荷Dgv.RowTemplate.Height = 21
        Me.T410_Eランク集計_ケース出荷Dgv.Size = New System.Drawing.Size(362, 150)
        Me.T410_Eランク集計_ケース出荷Dgv.TabIndex = 0
        Me.出荷無しＥＩ数Tp.Location = New System.Drawing.Point(4, 22)
        Me.出荷無しＥＩ数Tp.Name = "出荷無しＥＩ数Tp"
        Me.出荷無しＥＩ数Tp.Size = New System.Drawing.Size(1932, 917)
        Me.出荷無しＥＩ数Tp.TabIndex = 2
        Me.出荷無しＥＩ数Tp.Text = "出荷無しＥ・Ｉ"
        Me.出荷無しＥＩ数Tp.UseVisualStyleBackColor = True
        Me.EIQ散布図開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ散布図開始Bt.Location = New System.Drawing.Point(751, 16)
        Me.EIQ散布図開始Bt.Name = "EIQ散布図開始Bt"
        Me.EIQ散布図開始Bt.Size = New System.Drawing.Size(104, 23)
        Me.EIQ散布図開始Bt.TabIndex = 17
        Me.EIQ散布図開始Bt.Text = "開始"
        Me.EIQ散布図開始Bt.UseVisualStyleBackColor = False
        Me.EIQ散布図E行MaxTb.Location = New System.Drawing.Point(437, 13)
        Me.EIQ散布図E行MaxTb.Name = "EIQ散布図E行MaxTb"
        Me.EIQ散布図E行MaxTb.ReadOnly = True
        Me.EIQ散布図E行MaxTb.Size = New System.Drawing.Size(48, 19)
        Me.EIQ散布図E行MaxTb.TabIndex = 14
        Me.EIQ散布図E行MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ散布図I列MaxTb.Location = New System.Drawing.Point(336, 13)
        Me.EIQ散布図I列MaxTb.Name = "EIQ散布図I列MaxTb"
        Me.EIQ散布図I列MaxTb.ReadOnly = True
        Me.EIQ散布図I列MaxTb.Size = New System.Drawing.Size(48, 19)
        Me.EIQ散布図I列MaxTb.TabIndex = 15
        Me.EIQ散布図I列MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ散布図_分析日Tb.Location = New System.Drawing.Point(54, 13)
        Me.EIQ散布図_分析日Tb.Name = "EIQ散布図_分析日Tb"
        Me.EIQ散布図_分析日Tb.ReadOnly = True
        Me.EIQ散布図_分析日Tb.Size = New System.Drawing.Size(78, 19)
        Me.EIQ散布図_分析日Tb.TabIndex = 16
        Me.EIQ散布図_分析日Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EIQ散布図バラ出荷Rb.AutoSize = True
        Me.EIQ散布図バラ出荷Rb.Location = New System.Drawing.Point(220, 14)
        Me.EIQ散布図バラ出荷Rb.Name = "EIQ散布図バラ出荷Rb"
        Me.EIQ散布図バラ出荷Rb.Size = New System.Drawing.Size(65, 16)
        Me.EIQ散布図バラ出荷Rb.TabIndex = 12
        Me.EIQ散布図バラ出荷Rb.Text = "バラ出荷"
        Me.EIQ散布図バラ出荷Rb.UseVisualStyleBackColor = True
        Me.EIQ散布図ケース出荷Rb.AutoSize = True
        Me.EIQ散布図ケース出荷Rb.Checked = True
        Me.EIQ散布図ケース出荷Rb.Location = New System.Drawing.Point(143, 14)
        Me.EIQ散布図ケース出荷Rb.Name = "EIQ散布図ケース出荷Rb"
        Me.EIQ散布図ケース出荷Rb.Size = New System.Drawing.Size(75, 16)
        Me.EIQ散布図ケース出荷Rb.TabIndex = 13
        Me.EIQ散布図ケース出荷Rb.TabStop = True
        Me.EIQ散布図ケース出荷Rb.Text = "ケース出荷"
        Me.EIQ散布図ケース出荷Rb.UseVisualStyleBackColor = True
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(387, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 12)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "E 行Max"
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(291, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 12)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "I 列Max"
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 12)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "出荷日"
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.GroupBox6)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表E行MaxTb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表I列MaxTb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表_分析日Tb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表バラ出荷Rb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表ケース出荷Rb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表表示項目Cb)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.Label8)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.Label6)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.Label5)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.Label4)
        Me.Tera計算_EIQ表Tp.Controls.Add(Me.EIQ表開始Bt)
        Me.Tera計算_EIQ表Tp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_EIQ表Tp.Name = "Tera計算_EIQ表Tp"
        Me.Tera計算_EIQ表Tp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_EIQ表Tp.TabIndex = 9
        Me.Tera計算_EIQ表Tp.Text = "EIQ表"
        Me.Tera計算_EIQ表Tp.UseVisualStyleBackColor = True
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Controls.Add(Me.EIQ表Tc)
        Me.GroupBox6.Controls.Add(Me.EIQ表表示列数変更Bt)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.EIQ表表示ページTb)
        Me.GroupBox6.Controls.Add(Me.EIQ表次へBt)
        Me.GroupBox6.Controls.Add(Me.EIQ表全ページTb)
        Me.GroupBox6.Controls.Add(Me.EIQ表戻るBt)
        Me.GroupBox6.Controls.Add(Me.EIQ表表示数Tb)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 32)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(954, 561)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.EIQ表Tc.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.EIQ表Tc.Controls.Add(Me.EIQ表1Tp)
        Me.EIQ表Tc.Controls.Add(Me.EIQ表2Tp)
        Me.EIQ表Tc.Location = New System.Drawing.Point(6, 36)
        Me.EIQ表Tc.Multiline = True
        Me.EIQ表Tc.Name = "EIQ表Tc"
        Me.EIQ表Tc.SelectedIndex = 0
        Me.EIQ表Tc.Size = New System.Drawing.Size(942, 519)
        Me.EIQ表Tc.TabIndex = 19
        Me.EIQ表1Tp.BackColor = System.Drawing.Color.LightYellow
        Me.EIQ表1Tp.Controls.Add(Me.Label60)
        Me.EIQ表1Tp.Controls.Add(Me.Label59)
        Me.EIQ表1Tp.Controls.Add(Me.EIQ表1Dgv)
        Me.EIQ表1Tp.Location = New System.Drawing.Point(22, 4)
        Me.EIQ表1Tp.Name = "EIQ表1Tp"
        Me.EIQ表1Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ表1Tp.Size = New System.Drawing.Size(916, 511)
        Me.EIQ表1Tp.TabIndex = 0
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Cyan
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(173, 487)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(127, 13)
        Me.Label60.TabIndex = 10
        Me.Label60.Text = "縦(行)は発送先順位"
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Pink
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(44, 487)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 13)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "横(列)はアイテム"
        Me.EIQ表1Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQ表1Dgv.Location = New System.Drawing.Point(3, 6)
        Me.EIQ表1Dgv.Name = "EIQ表1Dgv"
        Me.EIQ表1Dgv.RowHeadersWidth = 62
        Me.EIQ表1Dgv.RowTemplate.Height = 21
        Me.EIQ表1Dgv.Size = New System.Drawing.Size(895, 475)
        Me.EIQ表1Dgv.TabIndex = 9
        Me.EIQ表2Tp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EIQ表2Tp.Controls.Add(Me.Label58)
        Me.EIQ表2Tp.Location = New System.Drawing.Point(22, 4)
        Me.EIQ表2Tp.Name = "EIQ表2Tp"
        Me.EIQ表2Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQ表2Tp.Size = New System.Drawing.Size(916, 511)
        Me.EIQ表2Tp.TabIndex = 1
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(204, 230)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(469, 19)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = " 処理速度を上げるため、表を隠し画面処理を無くしてます"
        Me.EIQ表表示列数変更Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表表示列数変更Bt.Location = New System.Drawing.Point(594, 9)
        Me.EIQ表表示列数変更Bt.Name = "EIQ表表示列数変更Bt"
        Me.EIQ表表示列数変更Bt.Size = New System.Drawing.Size(107, 24)
        Me.EIQ表表示列数変更Bt.TabIndex = 18
        Me.EIQ表表示列数変更Bt.Text = "表示列数 変更"
        Me.EIQ表表示列数変更Bt.UseVisualStyleBackColor = False
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(208, 12)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "列はI_順位(灰色)、行はE_順位(水色)"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(223, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "現ページ"
        Me.EIQ表表示ページTb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表表示ページTb.Location = New System.Drawing.Point(272, 12)
        Me.EIQ表表示ページTb.Name = "EIQ表表示ページTb"
        Me.EIQ表表示ページTb.Size = New System.Drawing.Size(26, 19)
        Me.EIQ表表示ページTb.TabIndex = 16
        Me.EIQ表表示ページTb.Text = "1"
        Me.EIQ表表示ページTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ表次へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表次へBt.Location = New System.Drawing.Point(826, 10)
        Me.EIQ表次へBt.Name = "EIQ表次へBt"
        Me.EIQ表次へBt.Size = New System.Drawing.Size(79, 24)
        Me.EIQ表次へBt.TabIndex = 14
        Me.EIQ表次へBt.Text = "次へ"
        Me.EIQ表次へBt.UseVisualStyleBackColor = False
        Me.EIQ表全ページTb.Location = New System.Drawing.Point(538, 12)
        Me.EIQ表全ページTb.Name = "EIQ表全ページTb"
        Me.EIQ表全ページTb.ReadOnly = True
        Me.EIQ表全ページTb.Size = New System.Drawing.Size(26, 19)
        Me.EIQ表全ページTb.TabIndex = 16
        Me.EIQ表全ページTb.Text = "1"
        Me.EIQ表全ページTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ表戻るBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表戻るBt.Location = New System.Drawing.Point(734, 9)
        Me.EIQ表戻るBt.Name = "EIQ表戻るBt"
        Me.EIQ表戻るBt.Size = New System.Drawing.Size(86, 24)
        Me.EIQ表戻るBt.TabIndex = 14
        Me.EIQ表戻るBt.Text = "戻る"
        Me.EIQ表戻るBt.UseVisualStyleBackColor = False
        Me.EIQ表表示数Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表表示数Tb.Location = New System.Drawing.Point(444, 12)
        Me.EIQ表表示数Tb.Name = "EIQ表表示数Tb"
        Me.EIQ表表示数Tb.Size = New System.Drawing.Size(31, 19)
        Me.EIQ表表示数Tb.TabIndex = 16
        Me.EIQ表表示数Tb.Text = "30"
        Me.EIQ表表示数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(350, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(187, 12)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "表示列数 /ページ          全ページ数"
        Me.EIQ表E行MaxTb.Location = New System.Drawing.Point(432, 9)
        Me.EIQ表E行MaxTb.Name = "EIQ表E行MaxTb"
        Me.EIQ表E行MaxTb.ReadOnly = True
        Me.EIQ表E行MaxTb.Size = New System.Drawing.Size(48, 19)
        Me.EIQ表E行MaxTb.TabIndex = 8
        Me.EIQ表E行MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ表I列MaxTb.Location = New System.Drawing.Point(331, 9)
        Me.EIQ表I列MaxTb.Name = "EIQ表I列MaxTb"
        Me.EIQ表I列MaxTb.ReadOnly = True
        Me.EIQ表I列MaxTb.Size = New System.Drawing.Size(48, 19)
        Me.EIQ表I列MaxTb.TabIndex = 8
        Me.EIQ表I列MaxTb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQ表_分析日Tb.Location = New System.Drawing.Point(49, 9)
        Me.EIQ表_分析日Tb.Name = "EIQ表_分析日Tb"
        Me.EIQ表_分析日Tb.ReadOnly = True
        Me.EIQ表_分析日Tb.Size = New System.Drawing.Size(78, 19)
        Me.EIQ表_分析日Tb.TabIndex = 8
        Me.EIQ表_分析日Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EIQ表バラ出荷Rb.AutoSize = True
        Me.EIQ表バラ出荷Rb.Location = New System.Drawing.Point(215, 10)
        Me.EIQ表バラ出荷Rb.Name = "EIQ表バラ出荷Rb"
        Me.EIQ表バラ出荷Rb.Size = New System.Drawing.Size(65, 16)
        Me.EIQ表バラ出荷Rb.TabIndex = 7
        Me.EIQ表バラ出荷Rb.Text = "バラ出荷"
        Me.EIQ表バラ出荷Rb.UseVisualStyleBackColor = True
        Me.EIQ表ケース出荷Rb.AutoSize = True
        Me.EIQ表ケース出荷Rb.Checked = True
        Me.EIQ表ケース出荷Rb.Location = New System.Drawing.Point(138, 10)
        Me.EIQ表ケース出荷Rb.Name = "EIQ表ケース出荷Rb"
        Me.EIQ表ケース出荷Rb.Size = New System.Drawing.Size(75, 16)
        Me.EIQ表ケース出荷Rb.TabIndex = 7
        Me.EIQ表ケース出荷Rb.TabStop = True
        Me.EIQ表ケース出荷Rb.Text = "ケース出荷"
        Me.EIQ表ケース出荷Rb.UseVisualStyleBackColor = True
        Me.EIQ表表示項目Cb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表表示項目Cb.FormattingEnabled = True
        Me.EIQ表表示項目Cb.Items.AddRange(New Object() {"行数", "バラ数", "ケース数", "PL数", "容積", "重量"})
        Me.EIQ表表示項目Cb.Location = New System.Drawing.Point(581, 9)
        Me.EIQ表表示項目Cb.Name = "EIQ表表示項目Cb"
        Me.EIQ表表示項目Cb.Size = New System.Drawing.Size(91, 20)
        Me.EIQ表表示項目Cb.TabIndex = 6
        Me.EIQ表表示項目Cb.Text = "行数"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(382, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 12)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "E 行Max"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(522, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "表示項目"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(286, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "I 列Max"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "出荷日"
        Me.EIQ表開始Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EIQ表開始Bt.Location = New System.Drawing.Point(744, 8)
        Me.EIQ表開始Bt.Name = "EIQ表開始Bt"
        Me.EIQ表開始Bt.Size = New System.Drawing.Size(171, 23)
        Me.EIQ表開始Bt.TabIndex = 2
        Me.EIQ表開始Bt.Text = "EIQ表開始"
        Me.EIQ表開始Bt.UseVisualStyleBackColor = False
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.TabControl1)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.GroupBox8)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.GroupBox7)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.EIQマトリクス_開始Bt)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.EIQマトリクス_Iランク集計L)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.EIQマトリクス_Eランク集計L)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.EIQマトリクス_I集計Dgv)
        Me.Tera計算_EiQマトリクスTp.Controls.Add(Me.EIQマトリクス_E集計Dgv)
        Me.Tera計算_EiQマトリクスTp.Location = New System.Drawing.Point(4, 22)
        Me.Tera計算_EiQマトリクスTp.Name = "Tera計算_EiQマトリクスTp"
        Me.Tera計算_EiQマトリクスTp.Size = New System.Drawing.Size(1951, 981)
        Me.Tera計算_EiQマトリクスTp.TabIndex = 6
        Me.Tera計算_EiQマトリクスTp.Text = "EiQマトリクス"
        Me.Tera計算_EiQマトリクスTp.UseVisualStyleBackColor = True
        Me.TabControl1.Controls.Add(Me.EIQマトリクス表Tp)
        Me.TabControl1.Location = New System.Drawing.Point(28, 351)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(685, 246)
        Me.TabControl1.TabIndex = 18
        Me.EIQマトリクス表Tp.BackColor = System.Drawing.Color.Transparent
        Me.EIQマトリクス表Tp.Controls.Add(Me.Panel2)
        Me.EIQマトリクス表Tp.Location = New System.Drawing.Point(4, 22)
        Me.EIQマトリクス表Tp.Name = "EIQマトリクス表Tp"
        Me.EIQマトリクス表Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.EIQマトリクス表Tp.Size = New System.Drawing.Size(677, 220)
        Me.EIQマトリクス表Tp.TabIndex = 0
        Me.EIQマトリクス表Tp.Text = "EIQマトリクス表"
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.EIQマトリクス_EIQM表Dgv)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_出荷区分Tb)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_IA1アイテム数Tb)
        Me.Panel2.Controls.Add(Me.TextBox26)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_I合計アイテム数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_EA1発送先数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_IDアイテム数Tb)
        Me.Panel2.Controls.Add(Me.TextBox27)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_ICアイテム数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_EB発送先数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_IBアイテム数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_EA2発送先数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_IA2アイテム数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_EC発送先数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_E合計発送先数Tb)
        Me.Panel2.Controls.Add(Me.EIQマトリクス表_ED発送先数Tb)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(652, 209)
        Me.Panel2.TabIndex = 17
        Me.EIQマトリクス_EIQM表Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIQマトリクス_EIQM表Dgv.Location = New System.Drawing.Point(67, 53)
        Me.EIQマトリクス_EIQM表Dgv.Name = "EIQマトリクス_EIQM表Dgv"
        Me.EIQマトリクス_EIQM表Dgv.RowHeadersWidth = 62
        Me.EIQマトリクス_EIQM表Dgv.RowTemplate.Height = 21
        Me.EIQマトリクス_EIQM表Dgv.Size = New System.Drawing.Size(566, 151)
        Me.EIQマトリクス_EIQM表Dgv.TabIndex = 0
        Me.EIQマトリクス表_出荷区分Tb.Location = New System.Drawing.Point(12, 28)
        Me.EIQマトリクス表_出荷区分Tb.Name = "EIQマトリクス表_出荷区分Tb"
        Me.EIQマトリクス表_出荷区分Tb.ReadOnly = True
        Me.EIQマトリクス表_出荷区分Tb.Size = New System.Drawing.Size(125, 19)
        Me.EIQマトリクス表_出荷区分Tb.TabIndex = 16
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 7)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 12)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "EIQマトリクス表"
        Me.EIQマトリクス表_IA1アイテム数Tb.Location = New System.Drawing.Point(224, 28)
        Me.EIQマトリクス表_IA1アイテム数Tb.Name = "EIQマトリクス表_IA1アイテム数Tb"
        Me.EIQマトリクス表_IA1アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_IA1アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_IA1アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_IA1アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox26.Location = New System.Drawing.Point(152, 28)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(53, 19)
        Me.TextBox26.TabIndex = 13
        Me.TextBox26.Text = "アイテム数"
        Me.EIQマトリクス表_I合計アイテム数Tb.Location = New System.Drawing.Point(549, 28)
        Me.EIQマトリクス表_I合計アイテム数Tb.Name = "EIQマトリクス表_I合計アイテム数Tb"
        Me.EIQマトリクス表_I合計アイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_I合計アイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_I合計アイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_I合計アイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQマトリクス表_EA1発送先数Tb.Location = New System.Drawing.Point(11, 73)
        Me.EIQマトリクス表_EA1発送先数Tb.Name = "EIQマトリクス表_EA1発送先数Tb"
        Me.EIQマトリクス表_EA1発送先数Tb.ReadOnly = True
        Me.EIQマトリクス表_EA1発送先数Tb.Size = New System.Drawing.Size(52, 19)
        Me.EIQマトリクス表_EA1発送先数Tb.TabIndex = 13
        Me.EIQマトリクス表_EA1発送先数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EIQマトリクス表_IDアイテム数Tb.Location = New System.Drawing.Point(485, 28)
        Me.EIQマトリクス表_IDアイテム数Tb.Name = "EIQマトリクス表_IDアイテム数Tb"
        Me.EIQマトリクス表_IDアイテム数Tb.ReadOnly = True
        Me.EIQマトリクス表_IDアイテム数Tb.Size = New System.Drawing.Size(37, 19)
        Me.EIQマトリクス表_IDアイテム数Tb.TabIndex = 13
        Me.EIQマトリクス表_IDアイテム数Tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox27.Location = New System.Drawing.Point(12, 51)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(52, 19)
    End Sub

End Class
