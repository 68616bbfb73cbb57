' 代替部品: System.Windows.Forms.DataVisualization.Charting のチャート コントロールの代わり
' (Mono のものは BeginInit で NotImplementedException を投げる)。
' デザイナーとコードが使うメンバーだけを持ち、系列とその点を保持して、折れ線で描くだけ。
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Column = 10
    End Enum

    Public Enum ChartColorPalette
        None = 0
        SeaGreen = 9
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedList(Of ChartArea)(Function(n) New ChartArea With {.Name = n})
        Public ReadOnly Property Legends As New NamedList(Of Legend)(Function(n) New Legend With {.Name = n})
        Public ReadOnly Property Series As New NamedList(Of Series)(Function(n) New Series With {.Name = n})
        Public ReadOnly Property Titles As New List(Of String)
        Public Property Palette As ChartColorPalette
        Public Property DataSource As Object

        Public Sub New()
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>DataSource (DataSet/DataTable) の行から各系列の点を作る</summary>
        Public Sub DataBind()
            Dim 表 As DataTable = If(TypeOf DataSource Is DataSet, CType(DataSource, DataSet).Tables(0), TryCast(DataSource, DataTable))
            If 表 Is Nothing Then Return
            For Each s In Series
                s.Points.Clear()
                For Each r As DataRow In 表.Rows
                    Dim y As Double = 0
                    Double.TryParse(Convert.ToString(r(s.YValueMembers)), y)
                    s.Points.Add(New DataPoint With {.AxisLabel = If(s.XValueMember = "", "", Convert.ToString(r(s.XValueMember))), .YValue = y})
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' Every series is drawn as a plain polyline scaled to the largest Y value, in four fixed
        ''' colours and with no axes, titles or legend, whatever its ChartType or the chart's
        ''' Palette. The library draws each series in its own chart type, Column by default. Nothing
        ''' is drawn while no point is above zero.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim 最大 As Double = 0
            For Each s In Series
                For Each p In s.Points
                    最大 = Math.Max(最大, p.YValue)
                Next
            Next
            If 最大 <= 0 Then Return
            Dim 色() As Color = {Color.SeaGreen, Color.SteelBlue, Color.Chocolate, Color.Purple}
            Dim k As Integer = 0
            For Each s In Series
                If s.Points.Count >= 2 Then
                    Dim 点(s.Points.Count - 1) As PointF
                    For i = 0 To s.Points.Count - 1
                        点(i) = New PointF(CSng(10 + i * (Width - 20) / (s.Points.Count - 1)), CSng(Height - 10 - s.Points(i).YValue / 最大 * (Height - 20)))
                    Next
                    Using pen As New Pen(色(k Mod 色.Length))
                        e.Graphics.DrawLines(pen, 点)
                    End Using
                End If
                k += 1
            Next
        End Sub
    End Class

    ''' <summary>名前でも番号でも引ける一覧</summary>
    Public Class NamedList(Of T As NamedItem)
        Inherits List(Of T)
        Private ReadOnly 作成 As Func(Of String, T)
        Friend Sub New(ByVal f As Func(Of String, T))
            作成 = f
        End Sub
        Public Overloads Function Add(ByVal name As String) As T
            Dim x = 作成(name)
            Add(x)
            Return x
        End Function
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                ' An unknown name gives Nothing here, where the library's name indexer throws an
                ' ArgumentException.
                Return Find(Function(x) x.Name = name)
            End Get
        End Property
    End Class

    Public Class NamedItem
        Public Property Name As String
    End Class

    Public Class ChartArea
        Inherits NamedItem
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Title As String
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Legend
        Inherits NamedItem
    End Class

    Public Class Series
        Inherits NamedItem
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public ReadOnly Property Points As New List(Of DataPoint)
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValue As Double
    End Class

End Namespace
