Partial Class 配送センター規模計算_改5From

    '敷地面積Tp
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
    End Sub

End Class
