' 代替部品: System.Data.OleDb (mono のものは「OleDb is not implemented」で動かない) の代わり。
' 各部分にソースとしてリンクされ (VB は自分のソースの型を先に使う)、コードが呼ぶメンバーだけを持つ。
' 実際の処理は stubs/AccessEngine.vb (SQLite で Access の SQL を実行) に任せる。

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend 接続 As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(接続 Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' Opening a connection that is already open just takes a new engine handle, whereas
        ''' OleDbConnection.Open throws InvalidOperationException when the connection is not closed.
        ''' </summary>
        Public Sub Open()
            接続 = Global.Stubs.AccessEngine.接続を開く(ConnectionString)
        End Sub

        Public Sub Close()
            Global.Stubs.AccessEngine.閉じる(接続)
            接続 = Nothing
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Global.Stubs.AccessEngine.処理開始(接続))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Friend Class OleDbTransaction
        Friend ReadOnly 処理 As Object

        Friend Sub New(ByVal tx As Object)
            処理 = tx
        End Sub

        Public Sub Commit()
            Global.Stubs.AccessEngine.処理確定(処理)
        End Sub

        Public Sub Rollback()
            Global.Stubs.AccessEngine.処理取消(処理)
        End Sub
    End Class

    Friend Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Private ReadOnly Property 処理 As Object
            Get
                Return If(Transaction Is Nothing, Nothing, Transaction.処理)
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Global.Stubs.AccessEngine.実行(Connection.接続, CommandText, Parameters.値, 処理)
        End Function

        ''' <summary>コードは DDL/DML の実行にも使う。SELECT なら先頭の行の先頭の値を返す</summary>
        Public Function ExecuteScalar() As Object
            ' SELECT 以外 (SELECT … INTO も) はエンジンが実行だけする
            Dim dt As New DataTable
            Global.Stubs.AccessEngine.表に読込(Connection.接続, CommandText, Parameters.値, dt, 処理)
            If dt.Rows.Count > 0 AndAlso dt.Columns.Count > 0 Then Return dt.Rows(0)(0)
            Return Nothing
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>引数は名前に関わらず、足した順に ? へ結ぶ</summary>
    Friend Class OleDbParameterCollection
        Friend ReadOnly 値 As New List(Of Object)

        ''' <summary>
        ''' The name is dropped and the value itself is returned, whereas the library's AddWithValue
        ''' returns the OleDbParameter it created. Binding to ? in the order the values were added
        ''' matches OleDb.
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            値.Add(value)
            Return value
        End Function

        Public Sub Clear()
            値.Clear()
        End Sub
    End Class

    Friend Class OleDbDataAdapter
        Implements IDisposable

        ''' <summary>コマンドそのものを持つ (CommandText は後から入ることがある)</summary>
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>閉じた接続は開いて閉じ、開いている接続は開いたままにする</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim cn = SelectCommand.Connection
            Dim 開いた As Boolean = cn.接続 Is Nothing
            If 開いた Then cn.Open()
            Try
                Dim n = dataTable.Rows.Count
                Dim tx = If(SelectCommand.Transaction Is Nothing, Nothing, SelectCommand.Transaction.処理)
                Global.Stubs.AccessEngine.表に読込(cn.接続, SelectCommand.CommandText, SelectCommand.Parameters.値, dataTable, tx)
                Return dataTable.Rows.Count - n
            Finally
                If 開いた Then cn.Close()
            End Try
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim dt As DataTable
            If dataSet.Tables.Contains(srcTable) Then
                dt = dataSet.Tables(srcTable)
            Else
                dt = dataSet.Tables.Add(srcTable)
            End If
            Return Fill(dt)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Friend Class OleDbConnectionStringBuilder
        Public Property Provider As String
        Public Property DataSource As String

        Public ReadOnly Property ConnectionString As String
            Get
                ' The values are joined without quoting, whereas the library's builder quotes
                ' values that contain separators such as a semicolon.
                Return "Provider=" & Provider & ";Data Source=" & DataSource
            End Get
        End Property
    End Class

End Namespace
