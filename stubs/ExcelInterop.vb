' 代替部品: Microsoft.Office.Interop.Excel (COM の Excel) の代わり。
' コードが呼ぶメンバーだけを持ち、ブックの読み書きは EPPlus に任せる。
Imports OfficeOpenXml

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        Public Sub Quit()
            Workbooks.全て閉じる()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly ブック一覧 As New List(Of Workbook)
        Public Function Open(ByVal Filename As String) As Workbook
            ' A missing file opens as a new empty EPPlus workbook here, where Excel's Open fails
            ' instead.
            Dim wb As New Workbook(New ExcelPackage(New IO.FileInfo(Filename)))
            ブック一覧.Add(wb)
            Return wb
        End Function
        Default Public ReadOnly Property Item(ByVal Index As Object) As Workbook
            Get
                Return ブック一覧(CInt(Index) - 1)
            End Get
        End Property
        Friend Sub 全て閉じる()
            For Each wb In ブック一覧.ToArray()
                wb.Close()
            Next
        End Sub
    End Class

    Public Class Workbook
        Friend ReadOnly Pkg As ExcelPackage
        Friend Sub New(ByVal p As ExcelPackage)
            Pkg = p
        End Sub
        Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then Return New Worksheet(Pkg.Workbook.Worksheets(CStr(Index)))
                Return New Worksheet(Pkg.Workbook.Worksheets(CInt(Index)))
            End Get
        End Property
        Public Sub Save()
            Pkg.Save()
        End Sub
        Public Sub Close()
            Pkg.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly シート As ExcelWorksheet
        Friend Sub New(ByVal ws As ExcelWorksheet)
            シート = ws
        End Sub
        Public ReadOnly Property Cells(ByVal Row As Integer, ByVal Column As Integer) As Range
            Get
                Return New Range(シート.Cells(Row, Column))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly セル As ExcelRange
        Friend Sub New(ByVal r As ExcelRange)
            セル = r
        End Sub
        Public Property Value As Object
            Get
                Return セル.Value
            End Get
            Set(value As Object)
                セル.Value = value
            End Set
        End Property
    End Class

End Namespace
