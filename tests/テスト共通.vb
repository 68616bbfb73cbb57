Imports System.IO
Imports System.Runtime.CompilerServices

''' <summary>
''' テストの共通部品: 実行フォルダーを start.sh と同じ形に作り、表示されたメッセージを記録して閉じる
''' </summary>
Public Module テスト共通

    ''' <summary>表示されたメッセージ (MsgBox / MessageBox) の本文</summary>
    Public ReadOnly メッセージ As New List(Of String)

    ''' <summary>True の間、ShowDialog で開いた画面を記録して閉じる</summary>
    Public モーダル画面を閉じる As Boolean
    ''' <summary>
    ''' Full type names of the modal forms the timer has closed, in the order they were closed.
    ''' </summary>
    Public ReadOnly 開いた画面 As New List(Of String)

    ''' <summary>
    ''' One timer serves the whole run; it is created on first use and never stopped.
    ''' </summary>
    Private 監視 As Timer
    ''' <summary>
    ''' This folder is deleted at the next preparation, so the last test's folder is left behind.
    ''' </summary>
    Private 前の実行フォルダー As String

    ''' <summary>新しい実行フォルダーを作り、そこを作業フォルダーにする</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Public Sub 実行フォルダー準備()
        ' 前のテストの実行フォルダーは消す
        If 前の実行フォルダー IsNot Nothing Then Directory.Delete(前の実行フォルダー, True)
        ' The GUID "N" format has no hyphens, which gives each call its own folder.
        Dim top As String = Path.Combine(Path.GetTempPath(), "tera_test_" & Guid.NewGuid().ToString("N"))
        前の実行フォルダー = top
        Dim リポジトリ As String = リポジトリの場所()
        ' start.sh runs under bash with both paths quoted, and the call blocks until it exits.
        Dim p = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(リポジトリ, "start.sh") & """ --layout """ & top & """") With {.UseShellExecute = False})
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception("start.sh --layout に失敗")
        ' Relative paths used by the program resolve against the work folder.
        Environment.CurrentDirectory = Path.Combine(top, "work")
        ' プログラムフォルダー (MyPath) は起動時に一度だけ読まれるので、起動と同じく合わせる
        RalveDex.T3_UtilitySoft.MyPath = Environment.CurrentDirectory
        メッセージ.Clear()
        開いた画面.Clear()
        モーダル画面を閉じる = False
        メッセージ監視開始()
    End Sub

    Private Function リポジトリの場所() As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test binaries until it finds start.sh; if none is found, d becomes
        ' Nothing and FullName throws.
        While d IsNot Nothing AndAlso Not File.Exists(Path.Combine(d.FullName, "start.sh"))
            d = d.Parent
        End While
        Return d.FullName
    End Function

    ''' <summary>
    ''' メッセージボックスはモーダルで止まるので、タイマーで本文を記録して閉じる
    ''' (タイマーはメッセージボックスのループの中でも動く)
    ''' </summary>
    Private Sub メッセージ監視開始()
        ' This guard keeps the Tick handler from being attached twice.
        If 監視 IsNot Nothing Then Return
        監視 = New Timer With {.Interval = 50}
        AddHandler 監視.Tick, Sub()
                                ' The list is copied first because closing a form changes
                                ' OpenForms while it is being iterated.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                    ' The message box is matched by type name because its type
                                    ' cannot be referenced directly.
                                    If f.GetType().Name = "MessageBoxForm" Then
                                        メッセージ.Add(メッセージ本文(f))
                                        f.Close()
                                    ElseIf モーダル画面を閉じる AndAlso f.Modal Then
                                        開いた画面.Add(f.GetType().FullName)
                                        f.Close()
                                    End If
                                Next
                            End Sub
        監視.Start()
    End Sub

    Private Function メッセージ本文(ByVal f As Form) As String
        ' Reads the private text field and falls back to the window caption if that field does not
        ' exist.
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
    End Function

    ''' <summary>ボタンを押す (タブの奥で見えていなくても Click を起こす)</summary>
    Public Sub 押す(ByVal c As Control)
        ' OnClick is protected and is called through reflection; unlike PerformClick, it does not
        ' require the control to be selectable.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        ' DoEvents lets queued messages, including the timer, run before the test continues.
        Application.DoEvents()
    End Sub

    ''' <summary>処理の間に画面が Application.ThreadException に渡した例外 (Load の中の例外はそこへ行く)</summary>
    Public Function 処理中の例外(ByVal 処理 As Action) As Exception
        Dim 例外 As Exception = Nothing
        ' Only the last exception raised during 処理 is kept.
        Dim 受ける As Threading.ThreadExceptionEventHandler = Sub(s, e) 例外 = e.Exception
        AddHandler Application.ThreadException, 受ける
        処理()
        RemoveHandler Application.ThreadException, 受ける
        Return 例外
    End Function

    ''' <summary>画面を表示して Load を走らせる</summary>
    Public Sub 表示(ByVal f As Form)
        f.Show()
        ' DoEvents runs the Load handler and any pending messages before the test reads the form.
        Application.DoEvents()
    End Sub

End Module
