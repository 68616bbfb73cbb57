'説明図を表示する画面 (説明図描画 から開く)
Public Class 説明1From
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both controls are Friend so that 説明図描画 in the calculation form can set the figure name and
    ''' the image directly.
    ''' </summary>
    Friend WithEvents 図名Lb As System.Windows.Forms.Label
    Friend WithEvents 説明図1PBox As System.Windows.Forms.PictureBox

    Public Sub New()
        Me.図名Lb = New System.Windows.Forms.Label()
        Me.説明図1PBox = New System.Windows.Forms.PictureBox()
        Me.図名Lb.Location = New System.Drawing.Point(12, 9)
        Me.図名Lb.AutoSize = True
        ' No size is set here, and 説明図描画 sizes the box to 800 x 600, which fits inside the 826 x
        ' 646 client area from this origin.
        Me.説明図1PBox.Location = New System.Drawing.Point(12, 32)
        Me.ClientSize = New System.Drawing.Size(826, 646)
        Me.Controls.Add(Me.図名Lb)
        Me.Controls.Add(Me.説明図1PBox)
        Me.Text = "説明図"
    End Sub
End Class
