<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class データ確認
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
        DataGridView1 = New System.Windows.Forms.DataGridView()
        画面２閉じるButton = New System.Windows.Forms.Button()
        CType(DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' DataGridView1
        ' 
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Location = New System.Drawing.Point(13, 13)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.RowTemplate.Height = 21
        DataGridView1.Size = New System.Drawing.Size(775, 440)
        DataGridView1.TabIndex = 0
        ' 
        ' 画面２閉じるButton
        ' 
        画面２閉じるButton.Location = New System.Drawing.Point(693, 459)
        画面２閉じるButton.Name = "画面２閉じるButton"
        画面２閉じるButton.Size = New System.Drawing.Size(75, 23)
        画面２閉じるButton.TabIndex = 1
        画面２閉じるButton.Text = "閉じる"
        画面２閉じるButton.UseVisualStyleBackColor = True
        ' 
        ' Form2
        ' 
        AutoScaleDimensions = New System.Drawing.SizeF(6F, 12F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(800, 483)
        Controls.Add(画面２閉じるButton)
        Controls.Add(DataGridView1)
        Name = "Form2"
        Text = "Form2"
        CType(DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub


    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents 画面２閉じるButton As Button
End Class
