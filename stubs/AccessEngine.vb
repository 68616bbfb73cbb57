' 代替部品: Access データベースエンジン (ACE OLE DB 12.0) の代わり。
' .accdb はここでは SQLite のファイル (Mono.Data.Sqlite)。コードが送る Access の SQL を SQLite の方言に訳して実行する。
Imports Mono.Data.Sqlite

Namespace Stubs

    Public NotInheritable Class AccessEngine
        Private Sub New()
        End Sub

        ''' <summary>接続文字列の Data Source のファイルを開く</summary>
        Public Shared Function 接続を開く(ByVal 接続文字列 As String) As SqliteConnection
            Throw New NotImplementedException()
        End Function

        ''' <summary>更新系の SQL を実行する (戻り値: 影響行数)</summary>
        Public Shared Function 実行(ByVal conn As SqliteConnection, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal tx As SqliteTransaction) As Integer
            Throw New NotImplementedException()
        End Function

        ''' <summary>SELECT の結果を DataTable に読み込む</summary>
        Public Shared Sub 表に読込(ByVal conn As SqliteConnection, ByVal sql As String, ByVal 引数 As IList(Of Object), ByVal dt As DataTable, ByVal tx As SqliteTransaction)
            Throw New NotImplementedException()
        End Sub

        Public Shared Function テーブル一覧(ByVal 接続文字列 As String) As List(Of String)
            Throw New NotImplementedException()
        End Function

        Public Shared Function ビュー一覧(ByVal 接続文字列 As String) As List(Of String)
            Throw New NotImplementedException()
        End Function

        Public Shared Sub テーブル削除(ByVal 接続文字列 As String, ByVal 名前 As String)
            Throw New NotImplementedException()
        End Sub

        Public Shared Sub シート取込(ByVal DBファイル As String, ByVal テーブル名 As String, ByVal ブック As String, ByVal 先頭行は列名 As Boolean)
            Throw New NotImplementedException()
        End Sub
    End Class

End Namespace
