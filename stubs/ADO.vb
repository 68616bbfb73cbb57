' 代替部品: ADODB (Connection, Recordset) と ADOX (Catalog, Tables, Views) の代わり。
' コードが呼ぶメンバーだけを持ち、実際の処理は AccessEngine (SQLite) に任せる。

Namespace ADODB

    Public Class Connection
        Public Property ConnectionString As String
        Friend Conn As Object

        Public Sub Open(Optional ByVal ConnectionString As String = Nothing)
            If ConnectionString IsNot Nothing Then Me.ConnectionString = ConnectionString
            Conn = Stubs.AccessEngine.接続を開く(Me.ConnectionString)
        End Sub

        ''' <summary>
        ''' Gives back Nothing, whereas ADO's Connection.Execute returns a Recordset, so rows from a
        ''' SELECT sent this way are lost.
        ''' </summary>
        Public Function Execute(ByVal CommandText As String) As Object
            Stubs.AccessEngine.実行(Conn, CommandText, Nothing, Nothing)
            Return Nothing
        End Function

        Public Sub Close()
            Stubs.AccessEngine.閉じる(Conn)
            Conn = Nothing
        End Sub
    End Class

    Public Class Recordset
        Private 表 As DataTable
        Private 位置 As Integer

        Public Sub Open(ByVal Source As Object, ByVal ActiveConnection As Object)
            表 = New DataTable()
            ' ActiveConnection must be a Connection object here; ADO also accepts a connection
            ' string, which fails this cast.
            Stubs.AccessEngine.表に読込(CType(ActiveConnection, Connection).Conn, CStr(Source), Nothing, 表, Nothing)
            位置 = 0
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return 位置 >= 表.Rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields As New Fields(Me)

        Friend Function 値(ByVal 名前 As Object) As Object
            Return 表.Rows(位置)(名前)
        End Function

        Public Sub MoveFirst()
            位置 = 0
        End Sub

        Public Sub MoveNext()
            位置 += 1
        End Sub

        Public Sub Close()
            表 = Nothing
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly rs As Recordset
        Friend Sub New(ByVal r As Recordset)
            rs = r
        End Sub
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return New Field(rs.値(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Public ReadOnly Property Value As Object
        Friend Sub New(ByVal v As Object)
            Value = v
        End Sub
    End Class

End Namespace

Namespace ADOX

    Public Class Catalog
        Private 接続文字列 As String

        Public Property ActiveConnection As Object
            Get
                ' 本物と同じく接続文字列を持つ Connection を返す (Close できる)
                Return New ADODB.Connection With {.ConnectionString = 接続文字列}
            End Get
            Set(value As Object)
                If TypeOf value Is ADODB.Connection Then
                    接続文字列 = CType(value, ADODB.Connection).ConnectionString
                Else
                    接続文字列 = CStr(value)
                End If
            End Set
        End Property

        Public Sub let_ActiveConnection(ByVal value As Object)
            ActiveConnection = value
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(接続文字列)
            End Get
        End Property

        Public ReadOnly Property Views As List(Of View)
            Get
                Return Stubs.AccessEngine.ビュー一覧(接続文字列).ConvertAll(Function(n) New View(n))
            End Get
        End Property

        Public Function Create(ByVal ConnectString As String) As Object
            Stubs.AccessEngine.閉じる(Stubs.AccessEngine.接続を開く(ConnectString, True))
            ActiveConnection = ConnectString
            Return Nothing
        End Function
    End Class

    Public Class Tables
        Implements IEnumerable
        Private ReadOnly 接続文字列 As String
        Private ReadOnly 一覧 As List(Of Table)

        Friend Sub New(ByVal cs As String)
            接続文字列 = cs
            一覧 = Stubs.AccessEngine.テーブル一覧(cs).ConvertAll(Function(n) New Table(n))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return 一覧.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Table
            Get
                ' A missing name gives Nothing here, unlike ADOX, which raises an error for an
                ' item it cannot find.
                If TypeOf Index Is String Then Return 一覧.Find(Function(t) t.Name = CStr(Index))
                Return 一覧(CInt(Index))
            End Get
        End Property

        Public Sub Delete(ByVal Name As Object)
            Stubs.AccessEngine.テーブル削除(接続文字列, CStr(Name))
            一覧.RemoveAll(Function(t) t.Name = CStr(Name))
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return 一覧.GetEnumerator()
        End Function
    End Class

    Public Class Table
        Public ReadOnly Property Name As String
        ''' <summary>
        ''' Fixed at "TABLE" for every entry, while ADOX also reports other kinds such as "SYSTEM
        ''' TABLE" or "VIEW".
        ''' </summary>
        Public ReadOnly Property Type As String = "TABLE"
        Friend Sub New(ByVal n As String)
            Name = n
        End Sub
    End Class

    Public Class View
        Public ReadOnly Property Name As String
        Friend Sub New(ByVal n As String)
            Name = n
        End Sub
    End Class

End Namespace
