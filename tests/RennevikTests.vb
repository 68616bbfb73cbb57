Imports Xunit
Imports Mono.Data.Sqlite

Public Class RennevikTests

    ''' <summary>Tera計算.accdb (SQLite) の表を読む</summary>
    Private Function 表(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    <Fact>
    Public Sub N1_一括処理で出荷データを取り込み集計し見本以外は断る()
        実行フォルダー準備()
        Dim f As New Rennevik.Rennevik_出荷データ加工F()
        表示(f)
        f.全テーブル削除許可Cb.Checked = True
        押す(f.データ加工一括処理Bt)
        Assert.Equal(310L, 表("SELECT COUNT(*) FROM T000_出荷データ").Rows(0)(0))
        ' 25 個を 12 入りで出すと ケース 2 (24 個) とバラ 1 個: C と B を足すと G になる
        Assert.Equal(0L, 表("SELECT COUNT(*) FROM T110_区分換算 WHERE abs(Cケ + Bケ - Gケ) > 1e-9 OR Cバ + Bバ <> Gバ").Rows(0)(0))
        Assert.Equal(5, 表("SELECT * FROM T050_日別仮集計").Rows.Count)
        Assert.Equal(12076.0, 表("SELECT バラ数 FROM T050_全出荷仮集計").Rows(0)(0))
        Assert.Equal(5, 表("SELECT * FROM T120_ケース出荷集計").Rows.Count)
        Assert.Contains("添付「出荷データ.xlsx」以外の出荷データは不可です" & vbCrLf & "処理を中止します", メッセージ)
        Assert.True(f.IsDisposed)
    End Sub

End Class
