<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tera計算3_Uty0メニューF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算3_Uty0メニューF))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.手計算方法Bt = New System.Windows.Forms.Button()
        Me.入荷スペースBt = New System.Windows.Forms.Button()
        Me.出荷梱包物量Bt = New System.Windows.Forms.Button()
        Me.出荷スペースBt = New System.Windows.Forms.Button()
        Me.直角積付通路幅計算Bt = New System.Windows.Forms.Button()
        Me.パレット積付計算と保管PL計算Bt = New System.Windows.Forms.Button()
        Me.バラ出荷コンテナ計算Tb = New System.Windows.Forms.Button()
        Me.トラック軌跡計算Tb = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.使用期限L = New System.Windows.Forms.Label()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.プログラム終了Bt = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(3, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1485, 823)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.手計算方法Bt)
        Me.TabPage1.Controls.Add(Me.入荷スペースBt)
        Me.TabPage1.Controls.Add(Me.出荷梱包物量Bt)
        Me.TabPage1.Controls.Add(Me.出荷スペースBt)
        Me.TabPage1.Controls.Add(Me.直角積付通路幅計算Bt)
        Me.TabPage1.Controls.Add(Me.パレット積付計算と保管PL計算Bt)
        Me.TabPage1.Controls.Add(Me.バラ出荷コンテナ計算Tb)
        Me.TabPage1.Controls.Add(Me.トラック軌跡計算Tb)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1477, 797)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Tera計算3_Uty0メニュー表紙"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        '手計算方法Bt
        '
        Me.手計算方法Bt.BackColor = System.Drawing.Color.White
        Me.手計算方法Bt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.手計算方法Bt.Location = New System.Drawing.Point(141, 198)
        Me.手計算方法Bt.Name = "手計算方法Bt"
        Me.手計算方法Bt.Size = New System.Drawing.Size(222, 32)
        Me.手計算方法Bt.TabIndex = 27
        Me.手計算方法Bt.Text = "手計算方法"
        Me.手計算方法Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.手計算方法Bt.UseVisualStyleBackColor = False
        '
        '入荷スペースBt
        '
        Me.入荷スペースBt.BackColor = System.Drawing.Color.White
        Me.入荷スペースBt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.入荷スペースBt.Location = New System.Drawing.Point(141, 258)
        Me.入荷スペースBt.Name = "入荷スペースBt"
        Me.入荷スペースBt.Size = New System.Drawing.Size(222, 32)
        Me.入荷スペースBt.TabIndex = 28
        Me.入荷スペースBt.Text = "入荷スペース"
        Me.入荷スペースBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.入荷スペースBt.UseVisualStyleBackColor = False
        '
        '出荷梱包物量Bt
        '
        Me.出荷梱包物量Bt.BackColor = System.Drawing.Color.White
        Me.出荷梱包物量Bt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷梱包物量Bt.Location = New System.Drawing.Point(141, 318)
        Me.出荷梱包物量Bt.Name = "出荷梱包物量Bt"
        Me.出荷梱包物量Bt.Size = New System.Drawing.Size(222, 32)
        Me.出荷梱包物量Bt.TabIndex = 26
        Me.出荷梱包物量Bt.Text = "梱包物量"
        Me.出荷梱包物量Bt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.出荷梱包物量Bt.UseVisualStyleBackColor = False
        '
        '出荷スペースBt
        '
        Me.出荷スペースBt.BackColor = System.Drawing.Color.White
        Me.出荷スペースBt.Cursor = System.Windows.Forms.Cursors.No
        Me.出荷スペースBt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.出荷スペースBt.Location = New System.Drawing.Point(141, 378)
        Me.出荷スペースBt.Name = "出荷スペースBt"
        Me.出荷スペースBt.Size = New System.Drawing.Size(222, 32)
        Me.出荷スペースBt.TabIndex = 25
        Me.出荷スペースBt.Text = "出荷スペース"
        Me.出荷スペースBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.出荷スペースBt.UseVisualStyleBackColor = False
        '
        '直角積付通路幅計算Bt
        '
        Me.直角積付通路幅計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.直角積付通路幅計算Bt.Location = New System.Drawing.Point(409, 378)
        Me.直角積付通路幅計算Bt.Name = "直角積付通路幅計算Bt"
        Me.直角積付通路幅計算Bt.Size = New System.Drawing.Size(222, 32)
        Me.直角積付通路幅計算Bt.TabIndex = 2
        Me.直角積付通路幅計算Bt.Text = "直角積付通路幅計算"
        Me.直角積付通路幅計算Bt.UseVisualStyleBackColor = True
        '
        'パレット積付計算と保管PL計算Bt
        '
        Me.パレット積付計算と保管PL計算Bt.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.パレット積付計算と保管PL計算Bt.Location = New System.Drawing.Point(410, 318)
        Me.パレット積付計算と保管PL計算Bt.Name = "パレット積付計算と保管PL計算Bt"
        Me.パレット積付計算と保管PL計算Bt.Size = New System.Drawing.Size(222, 32)
        Me.パレット積付計算と保管PL計算Bt.TabIndex = 2
        Me.パレット積付計算と保管PL計算Bt.Text = "パレット積付計算と保管PL計算"
        Me.パレット積付計算と保管PL計算Bt.UseVisualStyleBackColor = True
        '
        'バラ出荷コンテナ計算Tb
        '
        Me.バラ出荷コンテナ計算Tb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.バラ出荷コンテナ計算Tb.Location = New System.Drawing.Point(410, 258)
        Me.バラ出荷コンテナ計算Tb.Name = "バラ出荷コンテナ計算Tb"
        Me.バラ出荷コンテナ計算Tb.Size = New System.Drawing.Size(222, 32)
        Me.バラ出荷コンテナ計算Tb.TabIndex = 2
        Me.バラ出荷コンテナ計算Tb.Text = "バラ出荷コンテナ計算"
        Me.バラ出荷コンテナ計算Tb.UseVisualStyleBackColor = True
        '
        'トラック軌跡計算Tb
        '
        Me.トラック軌跡計算Tb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.トラック軌跡計算Tb.Location = New System.Drawing.Point(410, 198)
        Me.トラック軌跡計算Tb.Name = "トラック軌跡計算Tb"
        Me.トラック軌跡計算Tb.Size = New System.Drawing.Size(222, 32)
        Me.トラック軌跡計算Tb.TabIndex = 2
        Me.トラック軌跡計算Tb.Text = "トラック軌跡計算"
        Me.トラック軌跡計算Tb.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1471, 791)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1471, 791)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        '使用期限L
        '
        Me.使用期限L.AutoSize = True
        Me.使用期限L.Location = New System.Drawing.Point(1162, 840)
        Me.使用期限L.Name = "使用期限L"
        Me.使用期限L.Size = New System.Drawing.Size(63, 12)
        Me.使用期限L.TabIndex = 28
        Me.使用期限L.Text = " 使用期限: "
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(786, 840)
        Me.著作権L.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(89, 12)
        Me.著作権L.TabIndex = 27
        Me.著作権L.Text = "サンプル開発室"
        '
        'プログラム終了Bt
        '
        Me.プログラム終了Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.プログラム終了Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.プログラム終了Bt.Location = New System.Drawing.Point(257, 833)
        Me.プログラム終了Bt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.プログラム終了Bt.Name = "プログラム終了Bt"
        Me.プログラム終了Bt.Size = New System.Drawing.Size(252, 23)
        Me.プログラム終了Bt.TabIndex = 26
        Me.プログラム終了Bt.Text = "終了 （メインメニューに戻る）"
        Me.プログラム終了Bt.UseVisualStyleBackColor = False
        '
        'Tera計算3_Uty0メニューF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.使用期限L)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.プログラム終了Bt)
        Me.Name = "Tera計算3_Uty0メニューF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算3_Uty0メニュー"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents 直角積付通路幅計算Bt As System.Windows.Forms.Button
    Friend WithEvents パレット積付計算と保管PL計算Bt As System.Windows.Forms.Button
    Friend WithEvents バラ出荷コンテナ計算Tb As Button
    Friend WithEvents トラック軌跡計算Tb As Button
    Friend WithEvents 使用期限L As Label
    Friend WithEvents 著作権L As Label
    Friend WithEvents プログラム終了Bt As Button
    Friend WithEvents 手計算方法Bt As Button
    Friend WithEvents 入荷スペースBt As Button
    Public WithEvents 出荷梱包物量Bt As Button
    Friend WithEvents 出荷スペースBt As Button
End Class
