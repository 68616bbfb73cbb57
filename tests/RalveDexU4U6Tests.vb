Imports Xunit
Imports RalveDex

''' <summary>
''' 005_RalveDex のユーティリティ計算 U4 (トラック軌道計算From)、U5 (積付通路幅計算From)、U6 (バラ出荷コンテナ計算F)
''' </summary>
Public Class RalveDexU4U6Tests

    ''' <summary>プログラムフォルダー (Environment.CurrentDirectory) は起動時に一度だけ読まれるので、起動と同じく合わせる</summary>
    Private Sub 起動準備()
        実行フォルダー準備()
        T3_UtilitySoft.MyPath = Environment.CurrentDirectory
    End Sub

    <Fact>
    Public Sub U4_車種を選び計算開始で車体座標とクリアランスと軌跡図を出す()
        起動準備()
        Using f As New トラック軌道計算From()
            表示(f)
            Assert.Equal(9, f.車種選択Cb.Items.Count)
            Assert.Equal("2T 標準キャブ 標準ボディ", f.車種選択Cb.Text)
            Assert.Equal(9, f.車種選択2Cb.Items.Count)
            f.車種選択Cb.Text = "4T カーゴ 標準幅 フルキャブ"
            押す(f.計算開始Bt)
            Assert.Equal("4250", f.直進Tb.Text)
            Assert.Equal("2240", f.車体幅Tb.Text)
            Assert.Equal("8450", f.車体長Tb.Text)
            Assert.Equal("3000", f.車両ピッチ1Tb.Text)
            Assert.Equal("760", f.車間1Tb.Text)
            Assert.Equal("49", f.車間1クリアランスTb.Text)
            Assert.Equal("967", f.車間2クリアランスTb.Text)
            Assert.Equal("6656", f.旋回幅Tb.Text)
            Assert.Equal("7156", f.必要旋回幅Tb.Text)
            Assert.Equal(9, f.トラック車体座標Dgv.RowCount)
            Assert.Equal("Pb", f.トラック縮尺Dgv(0, 2).Value)
            Assert.NotNull(f.トラックの軌跡図Pb.Image)
        End Using
    End Sub

    <Fact>
    Public Sub U4_三角関数の説明は第2象限の点を旋回させ閉じるボタンで閉じる()
        起動準備()
        Using f As New トラック軌道計算From()
            表示(f)
            押す(f.三角関数_説明開始Bt)
            Assert.Equal("4000", f.xTb.Text)
            Assert.Equal("36.87", f.角度Tb.Text)
            Assert.Equal("-4000", f.x1Tb.Text)
            Assert.Equal("3000", f.y1Tb.Text)
            Assert.Equal("143.13", f.着床時P1角度Bt.Text)
            Assert.Equal("-3087", f.x2Tb.Text)
            Assert.Equal("3933", f.y2Tb.Text)
            Assert.Equal("-3500", f.x3Tb.Text)
            Assert.Equal("3700", f.y3Tb.Text)
            Assert.Equal("-2423", f.x4Tb.Text)
            Assert.Equal("4480", f.y4Tb.Text)
            押す(f.トラック軌跡計算_閉じるBt)
            Assert.False(f.Visible)
        End Using
    End Sub

End Class
