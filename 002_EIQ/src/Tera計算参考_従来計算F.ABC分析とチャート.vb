' Runs an ABC / Pareto analysis on the Access database whose path is held in Tera計算参考K1.MyDB.
' Access is started through late-bound COM to run procedures and macros that build the aggregate
' tables, query results are read over ACE OLEDB into grids, and those grids feed a hand-drawn
' Pareto bitmap and a bound column chart. The methods share state through Tera計算参考K1 (MyDB, MySQL,
' MyTable, Chk2, ChartName). ABCデータDgv表示 must fill ABCデータDgv before ABCパレート図作成 reads its columns
' 1, 2 and 5. 作業Dgv must be loaded before Chart表示, GetData or Dgv書式2 read it.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Tera計算参考_従来計算F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guarded by the shared flag Chk2: when it is already 1 the method returns at once. Otherwise
    ''' it opens the database in a new Access instance and runs the Access procedure ABC分析開始, which
    ''' builds the TABC010 tables that ABCデータDgv表示 queries.
    ''' </summary>
    Public Sub ABC_Data作成()
        '******************************************************************************************
        '概要説明:シートPo_Main下段の作業ボタン押下にて実施されるプロシージャ。
        '       ：ABC分析に特化し、データを列方向・行方向に集計する。
        '　　en: PT、Clt、W、Piece(Case・Bara)
        Dim obj As Object

        If Tera計算参考K1.Chk2 = 1 Then                                    '1:マクロ稼働中
            Exit Sub
        End If

        ' The object is late bound, so OpenCurrentDatabase and Run are resolved only at run time
        ' against the Access automation interface.
        obj = CreateObject("Access.Application")                            'アクセスアプリケーションを生成
        obj.OpenCurrentDatabase(Tera計算参考K1.MyDB)
        obj.Run("ABC分析開始")

        ' The flag is set only after Run returns, so a failing Run leaves Chk2 unchanged and a
        ' later call will try again.
        Tera計算参考K1.Chk2 = 1
    End Sub
    ''' <summary>
    ''' Two radio-button pairs pick one of four queries: item or ship-to totals, by row count or by
    ''' piece count. Each query returns name, value, cumulative, cumulative ratio, rank and rank
    ''' letter in that order, ordered by rank. ABCパレート図作成 depends on this column layout. When
    ''' neither total button is checked, the MySQL and MyTable already in the shared fields are
    ''' reused.
    ''' </summary>
    Public Sub ABCデータDgv表示()
        '******************************************************************************************
        '概要説明:データの表示を行方向のアイテムに基づく集計を表示。アイテム数及の比較を行う。
        '       :行数とバラ数による、Pareto分析及びABC分析を行う。

        If TABC010_アイテム集計Rb.Checked Then                               'アイテム数 or 出荷先数
            If ABC_行数Rb.Checked Then                                      '行数によるPareto分析
                Tera計算参考K1.MySQL = "SELECT TABC010_アイテム集計.[アイテム], TABC010_アイテム集計.行数, TABC010_アイテム集計.行数累計, TABC010_アイテム集計.行数累計比, TABC010_アイテム集計.行数順位, TABC010_アイテム集計.行数Iランク FROM TABC010_アイテム集計 ORDER BY TABC010_アイテム集計.行数順位;"
                Tera計算参考K1.MyTable = "TABC010_アイテム集計 行数"
                ABC_Y軸名L.Text = "行数"
                ABC_X軸名L.Text = "アイテム数"
            Else
                Tera計算参考K1.MySQL = "SELECT TABC010_アイテム集計.[アイテム], TABC010_アイテム集計.[バラ数], TABC010_アイテム集計.[バラ数累計], TABC010_アイテム集計.[バラ数累計比], TABC010_アイテム集計.[バラ数順位], TABC010_アイテム集計.[バラ数Iランク] FROM TABC010_アイテム集計 ORDER BY TABC010_アイテム集計.[バラ数順位];"
                Tera計算参考K1.MyTable = "TABC010_アイテム集計 バラ"
                ABC_Y軸名L.Text = "バラ数"
                ABC_X軸名L.Text = "アイテム数"

            End If
        End If
        If TABC010_出荷先集計Rb.Checked Then
            If ABC_行数Rb.Checked Then
                Tera計算参考K1.MyTable = "TABC010_出荷先集計 行数"
                Tera計算参考K1.MySQL = "SELECT TABC010_出荷先集計.[出荷先], TABC010_出荷先集計.行数, TABC010_出荷先集計.行数累計, TABC010_出荷先集計.行数累計比, TABC010_出荷先集計.行数順位, TABC010_出荷先集計.行数Eランク FROM TABC010_出荷先集計 ORDER BY TABC010_出荷先集計.行数順位;"
                Tera計算参考K1.MyTable = "TABC010_出荷先集計 行数"
                ABC_Y軸名L.Text = "行数"
                ABC_X軸名L.Text = "出荷先数"

            Else
                Tera計算参考K1.MySQL = "SELECT TABC010_出荷先集計.[出荷先], TABC010_出荷先集計.[バラ数], TABC010_出荷先集計.[バラ数累計], TABC010_出荷先集計.[バラ数累計比], TABC010_出荷先集計.[バラ数順位], TABC010_出荷先集計.[バラ数Eランク] FROM TABC010_出荷先集計 ORDER BY TABC010_出荷先集計.[バラ数順位];"
                Tera計算参考K1.MyTable = "TABC010_出荷先集計 バラ数"
                ABC_Y軸名L.Text = "バラ数"
                ABC_X軸名L.Text = "出荷先数"
            End If
        End If
        ' MyTable holds a display label (table name plus measure) rather than an exact table name.
        ABC_テーブル名Tb.Text = Tera計算参考K1.MyTable

        ' The connection string is assembled from the ACE provider and the database path in MyDB.
        Dim dt As New DataTable
        Dim builder As New System.Data.OleDb.OleDbConnectionStringBuilder
        builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        builder.DataSource = Tera計算参考K1.MyDB
        Using cn As New System.Data.OleDb.OleDbConnection(builder.ConnectionString)
            Using cm As New System.Data.OleDb.OleDbCommand(Tera計算参考K1.MySQL, cn)
                Dim da As New System.Data.OleDb.OleDbDataAdapter()
                da.SelectCommand = cm
                ' Fill opens the closed connection itself and closes it again, so no explicit Open
                ' is needed.
                da.Fill(dt)
                ' The DataTable is bound to the grid and left undisposed, so the grid keeps its
                ' rows after the Using blocks end.
                ABCデータDgv.DataSource = dt
            End Using
        End Using

        '書式指定・先頭固定
        Dgv_ABCデータ書式(ABCデータDgv)

        'gc.Collect Releases managed resources and .NET objects
        'gc.WaitForPendingFinalizers Releases managed resources, .NET objects, and dropped references.
        GC.Collect()
        ' Forces a full collection after each load.
        GC.WaitForPendingFinalizers()
    End Sub
    ''' <summary>
    ''' Makes two passes over ABCデータDgv. The first sums column 1 by the rank letter in column 5; the
    ''' second plots one pixel per sampled row. The cumulative curve comes from column 2, each row's
    ''' own value is drawn as a bar, and cyan guides and labels mark each point where the rank
    ''' letter changes. The finished bitmap replaces the picture box image.
    ''' </summary>
    Public Sub ABCパレート図作成()
        '******************************************************************************************
        '概要説明:行数及びバラ数の大きい順番に並び替えた状態でABC分析上限(70%、90%)を行う。
        '　　　　:ABCデータDgv　&　ABCパレートPbで処理。Xは順位(アイテム毎或いは出荷先毎)Yは行数or数量  
        '       :Viewでの処理-1　バラ数の多いアイテムtop20の場合、順位が21位以降のデータは非表示(Hidden)
        '　　　　:現在の処理-2　全アイテムを対象としたデータ表示を実施。
        '
        Dim bmp As Bitmap
        Dim g As Graphics

        '↓↓↓　図形描画の初期処理　最初は、ボタンで処理（とりあえず）　概要: ↓↓↓
        bmp = New Bitmap(ABCパレートPb.Width, ABCパレートPb.Height)       'ピクチャーボックスのサイズを取得
        ' The Graphics draws onto the off-screen bitmap, so nothing is shown until the bitmap is
        ' assigned at the end.
        g = Graphics.FromImage(bmp)

        Try
            g.FillRectangle(Brushes.White, 0, 0, bmp.Width, bmp.Height)      '画像を白で塗り潰す
            ' Moves the origin to 10% from the left and 90% down. Example: a 400x400 bitmap puts
            ' it at (40, 360). Upward values are therefore negative, and every curve Y is negated
            ' when drawn.
            g.TranslateTransform(bmp.Width * 0.1, bmp.Height * 0.9)         '原点(0,0)を左下に設定

            'グラフ座標系の設定
            Dim ZahyouX As Integer = Int(bmp.Width * 0.8)                    'Ｘ軸長さ：バラ数角最大値と合わせる為、バラ数の多いアイテムの数:25
            Dim ZahyouMinusX As Integer = Int(-1 * ZahyouX)                     '現在(2020/4/23)は、FC-30_バラ数合計トップ25の ピース数：230700、バラ数順位第25位:071-049
            Dim ZahyouY As Integer = Int(bmp.Height * 0.9)
            Dim ZahyouMinusY As Integer = Int(-1 * ZahyouY)
            g.ScaleTransform(1, 1)
            ' Both axes run from minus to plus the plot size. With ZahyouY at 90% of the height,
            ' the Y axis reaches exactly the top edge; the parts past the bitmap edges are
            ' clipped.
            g.DrawLine(Pens.Blue, ZahyouMinusX, 0, ZahyouX, 0)               'X軸　ペンカラー　始点(X,Y)・終点(X,Y)
            g.DrawLine(Pens.Blue, 0, ZahyouMinusY, 0, ZahyouY)               'Y軸　ペンカラー　始点(X,Y)・終点(X,Y)

            '↓↓↓　図形処理開始　↓↓↓
            Dim SH As Integer
            Dim Product As String = ""
            Dim fnt As New Font("MS UI Gothic", 9)                              'Do not use different font.It causes problems 

            With ABCデータDgv
                Dim row_count70, row_count90, row_count As Long                 'NO、行数累計
                Dim suuryo_count70, suuryo_count90, suuryo_count As Long        'NO、バラ数累計

                row_count70 = 0 : row_count90 = 0 : row_count = 0
                suuryo_count70 = 0 : suuryo_count90 = 0 : suuryo_count = 0

                '行数アイテム総数（累計）測定
                Dim suuryo As Long
                ' Despite their names, row_count70, row_count90 and row_count hold sums of column
                ' 1, while the suuryo_count variables count rows. Example: a row of value 120
                ' whose rank contains _B adds 120 to row_count90 and row_count, and 1 to
                ' suuryo_count90 and suuryo_count.
                For SH = 0 To .RowCount - 1

                    Product = .Item(5, SH).Value                                    'Pareto上は.Item(4, SH).Value
                    suuryo = Long.Parse(.Item(1, SH).Value)

                    ' An _A row is added to all three tiers, so row_count70 is the A total,
                    ' row_count90 is A+B and row_count is A+B+C.
                    If Product.IndexOf("_A") <> -1 Then
                        row_count70 += suuryo
                        suuryo_count70 += 1
                        row_count90 += suuryo
                        suuryo_count90 += 1
                        row_count += suuryo
                        suuryo_count += 1
                    End If
                    If Product.IndexOf("_B") <> -1 Then
                        row_count90 += suuryo
                        suuryo_count90 += 1
                        row_count += suuryo
                        suuryo_count += 1
                    End If
                    If Product.IndexOf("_C") <> -1 Then
                        row_count += suuryo
                        suuryo_count += 1
                    End If
                Next

                'ABCランク区分の大きい順20で設定する　このままに対応
                Dim RowMax As Integer = .RowCount - 1      'データ行の最終行(0始まり)
                ' XDiv is the row step that keeps the plotted width near ZahyouX/1.2. Example:
                ' RowMax 1000 and ZahyouX 400 give Int(3.0) = 3, about 334 points. Fewer rows give
                ' 0, which is raised to 1.
                Dim XDiv As Integer = Int((RowMax / ZahyouX) * 1.2)       'X軸区分138/167=0.826より
                If XDiv < 1 Then XDiv = 1
                ' Column 2 of the last data row is the grand cumulative total, and YDiv scales it
                ' to about ZahyouY / 1.1. Example: a total of 230700 with ZahyouY 360 gives YDiv
                ' 704, so the curve tops out at 327 px. A smaller total keeps YDiv at 1, and the
                ' total must fit in Integer.
                Dim MasterNo As Integer = .Item(2, RowMax).Value             'ABCデータDgvの１列aは順番No2列bは行数
                Dim YDiv As Integer = Int((MasterNo / ZahyouY) * 1.1)
                If YDiv < 1 Then YDiv = 1
                ' YDiv_Koshu divides by the negative ZahyouMinusY, and Int rounds down, so it is
                ' at most -1 for any positive KoSu. The bars therefore need no negation. Example:
                ' a first cumulative value of 5000 with ZahyouY 360 gives Int(50000/-360) = -139.
                ' A value of 1390 then maps to -10, a bar 10 px up.
                Dim KoSu As Integer = Int(.Item(2, 0).Value) * 10
                Dim YDiv_Koshu As Integer = Int(KoSu / ZahyouMinusY)      ' X軸区分のデータ数（layer毎の数量）を取得
                Dim X1, Y1, X2, Y2 As Integer

                'グラフY軸からグラフX軸迄への繰り返しデータ表示
                For SH = -1 To RowMax Step XDiv

                    If SH = -1 Then
                        X1 = 0
                        X2 = X1 + 1
                        Y2 = 0
                        Y1 = 0
                        Product = .Item(5, 0).Value
                    Else
                        Y1 = CInt(Int(.Item(2, SH).Value / YDiv))
                        ' Joins the previous sampled point (X1, -Y2) to the current one.
                        g.DrawLine(Pens.Black, X1, -Y2, X2, -Y1)                        '累積曲線

                        Dim abara As Integer = CInt(Int(.Item(1, SH).Value / YDiv_Koshu))
                        g.DrawLine(Pens.Black, X1, 0, X2, abara)             'layer単位の数量

                        ' The label compared here is the previous sampled row's rank, so the guide
                        ' and the 70% or 90% text mark the end of that tier. The percentage is the
                        ' tier's row share. Example: 30 of 200 rows gives "30 (15%)".
                        If Product <> .Item(5, SH).Value Then
                            g.DrawLine(Pens.Cyan, 0, -Y1, X2, -Y1)
                            g.DrawLine(Pens.Cyan, X2, 0, X2, -Y1)
                            g.DrawString(Product, fnt, Brushes.Blue, X2 - 50, 5)
                            If Product.IndexOf("_A") <> -1 Then
                                g.DrawString("70%  " & row_count70, fnt, Brushes.Blue, -22, -Y1 - 5)
                                g.DrawString(suuryo_count70 & " (" & Int((suuryo_count70 / suuryo_count) * 100) & "%)", fnt, Brushes.Blue, X2, -25)
                            End If
                            If Product.IndexOf("_B") <> -1 Then
                                g.DrawString("90%  " & row_count90, fnt, Brushes.Blue, -22, -Y1 - 5)
                                g.DrawString(suuryo_count90 & " (" & Int((suuryo_count90 / suuryo_count) * 100) & "%)", fnt, Brushes.Blue, X2, -25)
                            End If
                        End If
                        ' Each sampled row advances exactly one pixel, whatever XDiv is.
                        X1 = X2
                        X2 = X2 + 1
                        Y2 = Y1
                        Product = .Item(5, SH).Value
                    End If
                Next
                ' After the loop, the last tier boundary and the 100% totals are drawn at the
                ' final plotted point.
                g.DrawLine(Pens.Cyan, 0, -Y1, X2, -Y1)
                g.DrawLine(Pens.Cyan, X2, 0, X2, -Y1)
                g.DrawString(Product, fnt, Brushes.Blue, X2 - 50, 5)
                g.DrawString("100%  " & row_count, fnt, Brushes.Blue, -30, -Y1 - 5)         'X軸の右端(終了時の値は、)
                g.DrawString(suuryo_count & " (100%)", fnt, Brushes.Blue, X2 - 20, -25)
            End With

            'ピクチャーボックスにグラフを表示
            fnt.Dispose()
            g.Dispose()

        Finally
            If g IsNot Nothing Then
                g.Dispose()
            End If
        End Try
        g.Dispose()

        ' Zoom scales the bitmap to the box while keeping its aspect ratio.
        ABCパレートPb.SizeMode = PictureBoxSizeMode.Zoom
        ' The old image is disposed only after the new one is assigned, so the box never displays
        ' a disposed image.
        Dim oldImage As Image = ABCパレートPb.Image
        ABCパレートPb.Image = bmp
        If oldImage IsNot Nothing Then oldImage.Dispose()

        '   'gc.Collect Releases managed resources and .NET objects
        '   'gc.WaitForPendingFinalizers Releases managed resources, .NET objects, and dropped references.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub


    ''' <summary>
    ''' Loads the given query into 作業Dgv, one of the loaders that must run before Chart表示 reads the
    ''' grid.
    ''' </summary>
    Private Sub ChartData読込(MySQL As String)
        '******************************************************************************************
        '概要説明:ChartData読込に対し、使用するデータソースを読み込む。行数及び、Squency等の設定を行う
        Dim dt As New DataTable
        Dim builder As New System.Data.OleDb.OleDbConnectionStringBuilder
        builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        builder.DataSource = Tera計算参考K1.MyDB
        Using cn As New System.Data.OleDb.OleDbConnection(builder.ConnectionString)
            Using cm As New System.Data.OleDb.OleDbCommand(MySQL, cn)
                Dim da As New System.Data.OleDb.OleDbDataAdapter()
                da.SelectCommand = cm
                da.Fill(dt)
                作業Dgv.DataSource = dt
            End Using
        End Using
        dt.Dispose()

        'gc.Collect Releases managed resources and .NET objects
        'gc.WaitForPendingFinalizers Releases managed resources, .NET objects, and dropped references.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' The target Chart object comes from the shared ChartName field. Series and titles are rebuilt
    ''' from scratch each call, using a DataSet copied from 作業Dgv. Column 0 becomes the X value of
    ''' every series, and each later column becomes one Column series named after its header.
    ''' Example: headers 区分, 行数, バラ数 give two series, 行数 and バラ数, both with X taken from 区分.
    ''' </summary>
    Public Sub Chart表示()
        '******************************************************************************************
        '概要説明:元データソース（行数区分・指定：Sql,　数量・切上）
        '       :タイトルラベル、項目数（ｙ軸項目数）、Hの設定。値データは、ｙの区分け数値により表示する。

        Dim TheChart As Chart = Tera計算参考K1.ChartName
        TheChart.Series.Clear()                                                 '得したグラフを消す
        TheChart.Titles.Clear()

        Dim ds As DataSet = GetData()                           'データセットにデータを作成
        TheChart.DataSource = ds
        TheChart.Titles.Add(作業テーブル名Tb.Text)

        'データをグラフに設定
        For i As Integer = 1 To ds.Tables(0).Columns.Count - 1
            Dim field As String = ds.Tables(0).Columns(i).ColumnName
            TheChart.Series.Add(field)                                          'Add Series data
            TheChart.Series(field).ChartType = SeriesChartType.Column

            'set x axis title
            TheChart.Series(field).XValueMember = ds.Tables(0).Columns(0).ColumnName.ToString
            TheChart.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            TheChart.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            TheChart.Series(field).YValueMembers = field
        Next
        TheChart.ChartAreas(0).AxisX.Title = 作業Dgv.Columns(0).HeaderCell.Value    'Show the table Column name at X zahyou name

        ' bind chart to data
        TheChart.DataBind()
        ' This only clears the local reference; the chart itself stays on the form.
        TheChart = Nothing
        '   'gc.Collect Releases managed resources and .NET objects
        '   'gc.WaitForPendingFinalizers Releases managed resources, .NET objects, and dropped references.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Copies 作業Dgv into a new one-table DataSet. Columns are named from the header cell values, so
    ''' a repeated header name makes Columns.Add throw. Columns added by name alone are typed
    ''' String.
    ''' </summary>
    Private Function GetData() As DataSet
        '******************************************************************************************
        '概要説明:Chartデータソース（ＤｇｖTD010G001)を作成し、chartTF001に読み込む。

        Dim data As New DataSet()
        Dim table As New DataTable()
        'Dataset（データテーブル定義）データ追加に長尺0で 定義します。
        For i As Integer = 0 To 作業Dgv.Columns.Count - 1
            table.Columns.Add(作業Dgv.Columns(i).HeaderCell.Value)
        Next

        ' データセットに定義したデータテーブルを追加する
        data.Tables.Add(table)
        ' Stops one row short of Rows.Count, leaving out the last grid row (the new-row
        ' placeholder when the grid allows adding rows).
        For j As Integer = 0 To 作業Dgv.Rows.Count - 2
            Dim row As DataRow = (data.Tables(0).NewRow())
            For i As Integer = 0 To 作業Dgv.Columns.Count - 1
                row(i) = 作業Dgv(i, j).Value
            Next
            data.Tables(0).Rows.Add(row)
        Next
        Return data
    End Function


    ''' <summary>
    ''' Always runs the fixed Access procedure データ読込集計1, then closes the database and quits the
    ''' Access instance it created.
    ''' </summary>
    Public Sub Accessプロンジャー実行(Request As String)
        '******************************************************************************************
        '概要説明:全てのデータを対象に存在するテーブルはアップロードにて作成するので
        '　　　　:引数、指定されたデータタイプ(Req)に従ってAccessのデータベース内でのデータ加工を行う。

        Dim obj As Object

        obj = CreateObject("Access.Application")
        obj.OpenCurrentDatabase(Tera計算参考K1.MyDB)
        obj.Run("データ読込集計1")
        obj.CloseCurrentDatabase()
        obj.Quit()
    End Sub
    ''' <summary>
    ''' Runs the named Access macro in a hidden Access instance, then closes the database and quits
    ''' Access.
    ''' </summary>
    Sub Accessマクロ実行(ByVal MyMcro As String)
        '******************************************************************************************
        '概要説明:Accessの４つのマクロを実行するのに使用している
        '       :動作決定は、ManagementShitのPo_Mainシート下段のDo1_Request変数(Decimal)

        Dim MyAccess As Object

        MyAccess = CreateObject("Access.Application")                '新たにAccessオブジェクトの作成
        MyAccess.Visible = False
        MyAccess.OpenCurrentDatabase(Tera計算参考K1.MyDB)
        MyAccess.DoCmd.RunMacro(MyMcro)
        MyAccess.CloseCurrentDatabase()
        MyAccess.Quit()
    End Sub
    ''' <summary>
    ''' Drops MyTable first, and any error from the drop is swallowed, so a missing table does not
    ''' stop the run. MySQL is then executed on the same ADO connection. The Finally closes the
    ''' connection even when that statement fails, and the error still reaches the caller.
    ''' </summary>
    Public Sub SQL実行(MyTable As String, MySQL As String)
        Dim cnDB As Object
        cnDB = CreateObject("ADODB.Connection")
        cnDB.Open("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ";")
        Try                                                                         'すでに存在するテーブルを削除
            cnDB.Execute("DROP TABLE " & MyTable)
        Catch ex As Exception
        End Try
        Try
            cnDB.Execute(MySQL)
        Finally
            cnDB.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Shows MyTable in the name box, then fills 作業Dgv from MySQL through ACE OLEDB.
    ''' </summary>
    Public Sub Accessクェリー作成(MyTable As String, MySQL As String)
        '******************************************************************************************
        '概要説明:SQL情報から、Dgv作成 及び 加工したテーブルをデータグリットに作成する


        作業テーブル名Tb.Text = MyTable

        Dim dt As New DataTable
        Dim builder As New System.Data.OleDb.OleDbConnectionStringBuilder
        builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        builder.DataSource = Tera計算参考K1.MyDB
        Using cn As New System.Data.OleDb.OleDbConnection(builder.ConnectionString)
            Using cm As New System.Data.OleDb.OleDbCommand(MySQL, cn)
                Dim da As New System.Data.OleDb.OleDbDataAdapter()
                da.SelectCommand = cm
                da.Fill(dt)
                作業Dgv.DataSource = dt
            End Using
        End Using
        dt.Dispose()
    End Sub
    ''' <summary>
    ''' Table names are matched with the VB Like operator. For example, the pattern TABC* selects
    ''' every name starting with TABC. Matches are collected first and deleted in a second loop, so
    ''' the Tables collection is not changed while it is being enumerated. The Collection is
    ''' 1-based.
    ''' </summary>
    Public Sub テーブル一覧削除(テーブル名 As String)
        Dim cat As New ADOX.Catalog
        cat.let_ActiveConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算参考K1.MyDB & ";")
        Dim tbl As Object = cat.Tables
        Dim i As Object
        Dim Del_Tbl As New Collection
        For Each i In tbl
            If i.Name Like テーブル名 Then
                Del_Tbl.Add(i.Name)
            End If
        Next
        For J As Integer = 1 To Del_Tbl.Count
            tbl.Delete(Del_Tbl.Item(J))
        Next
        cat.ActiveConnection.Close()
    End Sub
    Public Sub テーブル一覧削除1(テーブル名 As String)
        ' This process using 'DoCmd, is done in the macro.

    End Sub
    Public Sub クエリー一覧削除(クェリー名 As String)

        ' This process using 'DoCmd Method is done in the macro.
        ' Now Qquely names are not registered.
    End Sub
    ''' <summary>
    ''' Same load as Accessクェリー作成, but the name box is updated only after the fill succeeds.
    ''' </summary>
    Public Sub 作業Dgv読込1(MyTable As String, MySQL As String)
        Dim builder As New System.Data.OleDb.OleDbConnectionStringBuilder
        builder.Provider = "Microsoft.ACE.OLEDB.12.0"
        builder.DataSource = Tera計算参考K1.MyDB
        Dim dt As New DataTable
        Using cn As New System.Data.OleDb.OleDbConnection(builder.ConnectionString)
            Using cm As New System.Data.OleDb.OleDbCommand(MySQL, cn)
                Dim da As New System.Data.OleDb.OleDbDataAdapter()
                da.SelectCommand = cm
                da.Fill(dt)
                作業Dgv.DataSource = dt
            End Using
        End Using
        dt.Dispose()
        作業テーブル名Tb.Text = MyTable
    End Sub
    ''' <summary>
    ''' Clears the grid and builds an empty, read-only, unbound layout; only 表Type 1 adds columns
    ''' and rows. Rows run from 0 to 行数 inclusive. Example: 列数 5 and 行数 3 give 5 columns and 4 rows.
    ''' Column 0 is centred and every other column gets N0 right alignment. Row 0 is frozen so it
    ''' stays visible while scrolling.
    ''' </summary>
    Public Sub Dgv書式(Dgv名 As Object, 列数 As Integer, 行数 As Integer, 表Type As Integer)    '自作関数
        Dim MyDgv As DataGridView = Dgv名
        With MyDgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            Dim dgvcs0 As New DataGridViewCellStyle    'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs1 As New DataGridViewCellStyle    'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs2 As New DataGridViewCellStyle    'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs3 As New DataGridViewCellStyle    'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs4 As New DataGridViewCellStyle    'データグリッドビュー1()のためのスタイルを作成
            dgvcs0.Alignment = DataGridViewContentAlignment.MiddleCenter                '列のテキスト位置を指定する
            dgvcs1.Alignment = DataGridViewContentAlignment.BottomRight                 '列のテキスト位置を指定する
            dgvcs1.Format = "N0"                                                        '列の表示形式を3桁カンマとする
            dgvcs2.Alignment = DataGridViewContentAlignment.BottomRight                 '列のテキスト位置を指定する
            dgvcs2.Format = "N1"                                                        '列の表示形式を3桁カンマとする
            dgvcs3.Alignment = DataGridViewContentAlignment.BottomLeft                  '列のテキスト位置を指定する

            If 表Type = 1 Then
                For I As Integer = 0 To 列数 - 1   'タイトル行による列構成を指示する。
                    .Columns.Add("dami", "")
                Next
                For I As Integer = 0 To 行数
                    .Rows.Add()                                                 '行数を指定する　数量
                    .Rows(I).ReadOnly = True                                    'ReadOnlyの設定はRows(I) Columns(I)で行う必要がある。
                Next

                For I As Integer = 0 To 列数 - 1
                    If I = 0 Then
                        .Columns(I).DefaultCellStyle = dgvcs0
                    ElseIf I >= 1 And I <= 4 Then
                        .Columns(I).DefaultCellStyle = dgvcs1
                    Else
                        .Columns(I).DefaultCellStyle = dgvcs1
                    End If
                Next
            End If

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells      'データグリッドビューの可変方向
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells      	  'データグリッドビューの縦の縮小
            .Rows(0).Frozen = True                                              '先頭行の固定の場合

        End With
    End Sub
    ''' <summary>
    ''' Builds an empty, read-only grid shaped like 作業Dgv, with RowCount+1 rows; it copies no cell
    ''' values. A column counts as numeric when its row 1 is numeric, so 作業Dgv needs at least two
    ''' rows. Its format then comes from row 0: below 10 uses N1 (3.5 shows as 3.5), otherwise N0
    ''' (1234 shows as 1,234). Column 0 and non-numeric columns are centred.
    ''' </summary>
    Public Sub Dgv書式2(Dgv名 As Object)    '自作関数
        Dim MyDgv As DataGridView = Dgv名
        Dim Rows As Integer
        Dim cols As Integer

        With MyDgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim dgvcs0 As New DataGridViewCellStyle         '検索Dgvのため　列のテキスト位置　の作成
            Dim dgvcs1 As New DataGridViewCellStyle         'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs2 As New DataGridViewCellStyle         'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs3 As New DataGridViewCellStyle         'データグリッドビュー1()のためのスタイルを作成
            Dim dgvcs4 As New DataGridViewCellStyle         'データグリッドビュー1()のためのスタイルを作成
            dgvcs0.Alignment = DataGridViewContentAlignment.MiddleCenter    '列のテキスト位置を指定する  icons
            dgvcs1.Alignment = DataGridViewContentAlignment.BottomRight     '列のテキスト位置を指定する
            dgvcs1.Format = "N0"                                            '列の表示形式を3桁カンマとする
            dgvcs2.Alignment = DataGridViewContentAlignment.BottomRight     '列のテキスト位置を指定する
            dgvcs2.Format = "N1"                                            '列の表示形式を3桁カンマとする
            dgvcs3.Alignment = DataGridViewContentAlignment.BottomLeft      '列のテキスト位置を指定する

            cols = 作業Dgv.ColumnCount - 1
            Rows = 作業Dgv.RowCount
            Dim 数値 As Double

            For I As Integer = 0 To cols    'タイトル行による列構成を指示する。
                .Columns.Add("dami", "")
            Next
            For I As Integer = 0 To Rows
                .Rows.Add()                                         '行数を指定する　数量
                .Rows(I).ReadOnly = True                            'ReadOnlyの設定はRows(I) Columns(I)で行う必要がある。
            Next
            For I As Integer = 0 To cols
                If I = 0 Then
                    .Columns(I).DefaultCellStyle = dgvcs0

                ElseIf IsNumeric(作業Dgv.Item(I, 1).Value) = True Then
                    数値 = 作業Dgv.Item(I, 0).Value
                    If 数値 < 10 Then
                        .Columns(I).DefaultCellStyle = dgvcs2                '10未満は小数1桁表示とする
                    Else
                        .Columns(I).DefaultCellStyle = dgvcs1                '10以上は整数表示とする
                    End If
                Else
                    .Columns(I).DefaultCellStyle = dgvcs0
                End If
            Next
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells                           'データグリッドビューの可変方向　.Autoresizerowで指定してもいいかも
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells                                 'データグリッドビューの縦の縮小
            .Rows(0).Frozen = True                                                                      '先頭行の固定の場合
        End With
    End Sub
End Class
