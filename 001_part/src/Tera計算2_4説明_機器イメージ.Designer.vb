<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tera計算2_4説明_機器イメージ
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.配送センター内フロー図例Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.パレット保管機器Tc = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.バラPic用棚Tc = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.自動倉庫イメージTp = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.パレット荷姿Tp = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.閉じるBｔ = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.配送センター内フロー図例Tp.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.パレット保管機器Tc.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.バラPic用棚Tc.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.自動倉庫イメージTp.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.パレット荷姿Tp.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.配送センター内フロー図例Tp)
        Me.TabControl1.Controls.Add(Me.パレット保管機器Tc)
        Me.TabControl1.Controls.Add(Me.バラPic用棚Tc)
        Me.TabControl1.Controls.Add(Me.自動倉庫イメージTp)
        Me.TabControl1.Controls.Add(Me.パレット荷姿Tp)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(933, 623)
        Me.TabControl1.TabIndex = 0
        '
        '配送センター内フロー図例Tp
        '
        Me.配送センター内フロー図例Tp.Controls.Add(Me.PictureBox3)
        Me.配送センター内フロー図例Tp.Location = New System.Drawing.Point(4, 22)
        Me.配送センター内フロー図例Tp.Name = "配送センター内フロー図例Tp"
        Me.配送センター内フロー図例Tp.Size = New System.Drawing.Size(925, 597)
        Me.配送センター内フロー図例Tp.TabIndex = 3
        Me.配送センター内フロー図例Tp.Text = "配送センター内フロー図例"
        Me.配送センター内フロー図例Tp.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.センターフロー図
        Me.PictureBox3.Location = New System.Drawing.Point(51, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(818, 562)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'パレット保管機器Tc
        '
        Me.パレット保管機器Tc.Controls.Add(Me.Label4)
        Me.パレット保管機器Tc.Controls.Add(Me.Label3)
        Me.パレット保管機器Tc.Controls.Add(Me.PictureBox5)
        Me.パレット保管機器Tc.Location = New System.Drawing.Point(4, 22)
        Me.パレット保管機器Tc.Name = "パレット保管機器Tc"
        Me.パレット保管機器Tc.Padding = New System.Windows.Forms.Padding(3)
        Me.パレット保管機器Tc.Size = New System.Drawing.Size(897, 568)
        Me.パレット保管機器Tc.TabIndex = 0
        Me.パレット保管機器Tc.Text = "パレット保管機器"
        Me.パレット保管機器Tc.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(679, 550)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "電動棚2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(242, 550)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "電動棚1"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.格納機器イメージ
        Me.PictureBox5.Location = New System.Drawing.Point(19, 18)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(869, 574)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'バラPic用棚Tc
        '
        Me.バラPic用棚Tc.Controls.Add(Me.Label2)
        Me.バラPic用棚Tc.Controls.Add(Me.Label1)
        Me.バラPic用棚Tc.Controls.Add(Me.PictureBox1)
        Me.バラPic用棚Tc.Location = New System.Drawing.Point(4, 22)
        Me.バラPic用棚Tc.Name = "バラPic用棚Tc"
        Me.バラPic用棚Tc.Padding = New System.Windows.Forms.Padding(3)
        Me.バラPic用棚Tc.Size = New System.Drawing.Size(897, 568)
        Me.バラPic用棚Tc.TabIndex = 1
        Me.バラPic用棚Tc.Text = "バラPic用棚"
        Me.バラPic用棚Tc.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 273)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "中量棚"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(394, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "フロー棚"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.フロー棚中量棚
        Me.PictureBox1.Location = New System.Drawing.Point(49, 19)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(764, 561)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        '自動倉庫イメージTp
        '
        Me.自動倉庫イメージTp.Controls.Add(Me.PictureBox2)
        Me.自動倉庫イメージTp.Location = New System.Drawing.Point(4, 22)
        Me.自動倉庫イメージTp.Name = "自動倉庫イメージTp"
        Me.自動倉庫イメージTp.Size = New System.Drawing.Size(897, 568)
        Me.自動倉庫イメージTp.TabIndex = 2
        Me.自動倉庫イメージTp.Text = "自動倉庫イメージ"
        Me.自動倉庫イメージTp.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.自動倉庫イメージ
        Me.PictureBox2.Location = New System.Drawing.Point(31, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(839, 521)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'パレット荷姿Tp
        '
        Me.パレット荷姿Tp.Controls.Add(Me.PictureBox4)
        Me.パレット荷姿Tp.Location = New System.Drawing.Point(4, 22)
        Me.パレット荷姿Tp.Margin = New System.Windows.Forms.Padding(2)
        Me.パレット荷姿Tp.Name = "パレット荷姿Tp"
        Me.パレット荷姿Tp.Size = New System.Drawing.Size(897, 568)
        Me.パレット荷姿Tp.TabIndex = 4
        Me.パレット荷姿Tp.Text = "パレット荷姿"
        Me.パレット荷姿Tp.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.PL荷姿
        Me.PictureBox4.Location = New System.Drawing.Point(29, 19)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(865, 543)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        '閉じるBｔ
        '
        Me.閉じるBｔ.Location = New System.Drawing.Point(881, 12)
        Me.閉じるBｔ.Margin = New System.Windows.Forms.Padding(2)
        Me.閉じるBｔ.Name = "閉じるBｔ"
        Me.閉じるBｔ.Size = New System.Drawing.Size(45, 24)
        Me.閉じるBｔ.TabIndex = 1
        Me.閉じるBｔ.Text = "閉じる"
        Me.閉じるBｔ.UseVisualStyleBackColor = True
        '
        'Tera計算2_4説明_機器イメージ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 647)
        Me.Controls.Add(Me.閉じるBｔ)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "説明_機器イメージ"
        Me.Text = "説明_機器イメージ"
        Me.TabControl1.ResumeLayout(False)
        Me.配送センター内フロー図例Tp.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.パレット保管機器Tc.ResumeLayout(False)
        Me.パレット保管機器Tc.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.バラPic用棚Tc.ResumeLayout(False)
        Me.バラPic用棚Tc.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.自動倉庫イメージTp.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.パレット荷姿Tp.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents パレット保管機器Tc As TabPage
    Friend WithEvents バラPic用棚Tc As TabPage
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents 閉じるBｔ As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents 自動倉庫イメージTp As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents 配送センター内フロー図例Tp As TabPage
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents パレット荷姿Tp As TabPage
    Friend WithEvents PictureBox4 As PictureBox
End Class
