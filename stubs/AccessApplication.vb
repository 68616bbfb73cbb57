' 代替部品: Access 本体 (CreateObject("Access.Application")) の代わり。
' OpenCurrentDatabase と DoCmd.TransferSpreadsheet (EPPlus で先頭シートを取込) は実際に働く。
' Run は Access ファイル内の VBA プロシージャを呼ぶもので、それらは Access 側のコードなので再現せず、何もせずに戻る。
Imports System.Runtime.InteropServices

Namespace Stubs

    <ProgId("Access.Application")>
    Public Class AccessApplication
        Friend 現在のDB As String
        Public Property Visible As Boolean
        Public ReadOnly Property DoCmd As DoCmd

        Public Sub New()
            DoCmd = New DoCmd(Me)
        End Sub

        Public Sub OpenCurrentDatabase(ByVal filepath As String, Optional ByVal Exclusive As Boolean = False, Optional ByVal bstrPassword As String = "")
            現在のDB = filepath
        End Sub

        Public Sub CloseCurrentDatabase()
            現在のDB = Nothing
        End Sub

        Public Function Run(ByVal Procedure As String, ParamArray Args() As Object) As Object
            ' Access ファイル内の VBA プロシージャ (Access 自身のコード) は再現しない
            Return Nothing
        End Function

        Public Sub Quit(Optional ByVal Option1 As Object = Nothing)
            現在のDB = Nothing
        End Sub
    End Class

    Public Class DoCmd
        Private ReadOnly App As AccessApplication
        Friend Sub New(ByVal a As AccessApplication)
            App = a
        End Sub

        Public Sub TransferSpreadsheet(ByVal TransferType As Integer, ByVal SpreadsheetType As Integer, ByVal TableName As String, ByVal FileName As String, Optional ByVal HasFieldNames As Boolean = False)
            ' TransferType and SpreadsheetType are ignored, so an export request also imports the
            ' first sheet into the table.
            AccessEngine.シート取込(App.現在のDB, TableName, FileName, HasFieldNames)
        End Sub

        Public Sub RunMacro(ByVal MacroName As String)
            ' Access ファイル内のマクロは Access 自身のもので、再現しない
        End Sub
    End Class

End Namespace
