<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tera計算2メニュー画面F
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tera計算2メニュー画面F))
        Me.TabControl12 = New System.Windows.Forms.TabControl()
        Me.スタート画面Tb = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.目隠しTp = New System.Windows.Forms.TabPage()
        Me.概要Tp = New System.Windows.Forms.TabPage()
        Me.概要１Rtb = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Tera計算2_説明Bt = New System.Windows.Forms.Button()
        Me.メニュー画面へBt = New System.Windows.Forms.Button()
        Me.Tera計算2_規模計算Tb = New System.Windows.Forms.Button()
        Me.Tera計算2_データ加工Bt = New System.Windows.Forms.Button()
        Me.著作権L = New System.Windows.Forms.Label()
        Me.TabControl12.SuspendLayout()
        Me.スタート画面Tb.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.概要Tp.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl12
        '
        Me.TabControl12.Controls.Add(Me.スタート画面Tb)
        Me.TabControl12.Location = New System.Drawing.Point(3, 6)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(1477, 823)
        Me.TabControl12.TabIndex = 13
        '
        'スタート画面Tb
        '
        Me.スタート画面Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.スタート画面Tb.Controls.Add(Me.TabControl1)
        Me.スタート画面Tb.Controls.Add(Me.Label1)
        Me.スタート画面Tb.Controls.Add(Me.Label317)
        Me.スタート画面Tb.Controls.Add(Me.Label2)
        Me.スタート画面Tb.Controls.Add(Me.Label366)
        Me.スタート画面Tb.Controls.Add(Me.Tera計算2_説明Bt)
        Me.スタート画面Tb.Controls.Add(Me.メニュー画面へBt)
        Me.スタート画面Tb.Controls.Add(Me.Tera計算2_規模計算Tb)
        Me.スタート画面Tb.Controls.Add(Me.Tera計算2_データ加工Bt)
        Me.スタート画面Tb.Location = New System.Drawing.Point(4, 22)
        Me.スタート画面Tb.Name = "スタート画面Tb"
        Me.スタート画面Tb.Padding = New System.Windows.Forms.Padding(3)
        Me.スタート画面Tb.Size = New System.Drawing.Size(1469, 797)
        Me.スタート画面Tb.TabIndex = 0
        Me.スタート画面Tb.Text = "メニュー画面"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.目隠しTp)
        Me.TabControl1.Controls.Add(Me.概要Tp)
        Me.TabControl1.Location = New System.Drawing.Point(579, 18)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(873, 773)
        Me.TabControl1.TabIndex = 14
        '
        '目隠しTp
        '
        Me.目隠しTp.Location = New System.Drawing.Point(4, 22)
        Me.目隠しTp.Name = "目隠しTp"
        Me.目隠しTp.Padding = New System.Windows.Forms.Padding(3)
        Me.目隠しTp.Size = New System.Drawing.Size(865, 747)
        Me.目隠しTp.TabIndex = 1
        Me.目隠しTp.Text = "目隠し"
        Me.目隠しTp.UseVisualStyleBackColor = True
        '
        '概要Tp
        '
        Me.概要Tp.Controls.Add(Me.概要１Rtb)
        Me.概要Tp.Location = New System.Drawing.Point(4, 22)
        Me.概要Tp.Name = "概要Tp"
        Me.概要Tp.Padding = New System.Windows.Forms.Padding(3)
        Me.概要Tp.Size = New System.Drawing.Size(865, 747)
        Me.概要Tp.TabIndex = 0
        Me.概要Tp.Text = "概要"
        Me.概要Tp.UseVisualStyleBackColor = True
        '
        '概要１Rtb
        '
        Me.概要１Rtb.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.概要１Rtb.Location = New System.Drawing.Point(22, 16)
        Me.概要１Rtb.Name = "概要１Rtb"
        Me.概要１Rtb.Size = New System.Drawing.Size(816, 356)
        Me.概要１Rtb.TabIndex = 1
        Me.概要１Rtb.Text = resources.GetString("概要１Rtb.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(203, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Rennevikでデータを再作成時は必要"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(110, 78)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(387, 24)
        Me.Label317.TabIndex = 1
        Me.Label317.Text = "Tera計算２_配送センター規模計算 開始画面"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(187, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(263, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "出荷データから配送センター規模計算をする"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label366.Location = New System.Drawing.Point(200, 189)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(197, 15)
        Me.Label366.TabIndex = 3
        Me.Label366.Text = "規模計算に必要なデータを作成"
        '
        'Tera計算2_説明Bt
        '
        Me.Tera計算2_説明Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算2_説明Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算2_説明Bt.Location = New System.Drawing.Point(124, 341)
        Me.Tera計算2_説明Bt.Name = "Tera計算2_説明Bt"
        Me.Tera計算2_説明Bt.Size = New System.Drawing.Size(322, 23)
        Me.Tera計算2_説明Bt.TabIndex = 5
        Me.Tera計算2_説明Bt.Text = "Tera計算2_規模計算  説明"
        Me.Tera計算2_説明Bt.UseVisualStyleBackColor = False
        '
        'メニュー画面へBt
        '
        Me.メニュー画面へBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.メニュー画面へBt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.メニュー画面へBt.Location = New System.Drawing.Point(128, 435)
        Me.メニュー画面へBt.Name = "メニュー画面へBt"
        Me.メニュー画面へBt.Size = New System.Drawing.Size(322, 23)
        Me.メニュー画面へBt.TabIndex = 5
        Me.メニュー画面へBt.Text = "tera計算 メニュー画面へ"
        Me.メニュー画面へBt.UseVisualStyleBackColor = False
        '
        'Tera計算2_規模計算Tb
        '
        Me.Tera計算2_規模計算Tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算2_規模計算Tb.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算2_規模計算Tb.Location = New System.Drawing.Point(128, 247)
        Me.Tera計算2_規模計算Tb.Name = "Tera計算2_規模計算Tb"
        Me.Tera計算2_規模計算Tb.Size = New System.Drawing.Size(322, 23)
        Me.Tera計算2_規模計算Tb.TabIndex = 5
        Me.Tera計算2_規模計算Tb.Text = "Tera計算2_規模計算"
        Me.Tera計算2_規模計算Tb.UseVisualStyleBackColor = False
        '
        'Tera計算2_データ加工Bt
        '
        Me.Tera計算2_データ加工Bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tera計算2_データ加工Bt.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tera計算2_データ加工Bt.Location = New System.Drawing.Point(128, 153)
        Me.Tera計算2_データ加工Bt.Name = "Tera計算2_データ加工Bt"
        Me.Tera計算2_データ加工Bt.Size = New System.Drawing.Size(322, 23)
        Me.Tera計算2_データ加工Bt.TabIndex = 5
        Me.Tera計算2_データ加工Bt.Text = "Tera計算2_規模計算用データ加工"
        Me.Tera計算2_データ加工Bt.UseVisualStyleBackColor = False
        '
        '著作権L
        '
        Me.著作権L.AutoSize = True
        Me.著作権L.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.著作権L.Location = New System.Drawing.Point(797, 839)
        Me.著作権L.Name = "著作権L"
        Me.著作権L.Size = New System.Drawing.Size(105, 13)
        Me.著作権L.TabIndex = 10
        Me.著作権L.Text = "架空ソフト工房"
        '
        'Tera計算2メニュー画面F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1484, 861)
        Me.Controls.Add(Me.著作権L)
        Me.Controls.Add(Me.TabControl12)
        Me.Name = "Tera計算2メニュー画面F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tera計算2メニュー画面"
        Me.TabControl12.ResumeLayout(False)
        Me.スタート画面Tb.ResumeLayout(False)
        Me.スタート画面Tb.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.概要Tp.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl12 As System.Windows.Forms.TabControl
    Friend WithEvents スタート画面Tb As System.Windows.Forms.TabPage
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Tera計算2_データ加工Bt As System.Windows.Forms.Button
    Friend WithEvents 著作権L As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tera計算2_規模計算Tb As System.Windows.Forms.Button
    Friend WithEvents メニュー画面へBt As System.Windows.Forms.Button
    Friend WithEvents Tera計算2_説明Bt As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents 概要Tp As System.Windows.Forms.TabPage
    Friend WithEvents 目隠しTp As System.Windows.Forms.TabPage
    Friend WithEvents 概要１Rtb As System.Windows.Forms.RichTextBox
End Class
