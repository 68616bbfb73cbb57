''' <summary>
''' Holds shared program state (timing flags, data paths, registration flags and messages, fixed
''' counts) plus a routine that finds the data directory. ファイル確認 checks drives A to F for a
''' Tera計算Data folder and stops the program unless exactly one exists; only then are SoftDataPath
''' and MP4Path set.
''' </summary>
Module メニューK1

    '0=1,  時間計測用
    Public T200_Chk As Integer
    Public 出荷データ_Chk As Integer
    Public T230_ケースバラ全集計_Chk As Integer

    '1=1,   SoftDataフォルダーに書込み　
    Public MyPath As String = System.Environment.CurrentDirectory
    Public MP4Path As String
    Public Dat保存Path As String
    Public SoftDataPath As String
    Public MyData As String
    Public MyDB As String
    Public MyTable As String
    Public MyExcel As String
    Public Mysheet As String
    Public MyDgv As DataGridView


    Public 登録済Chk As Boolean = False
    Public 使用条件了承Chk As Boolean = False

    Public 登録者名 As String = ""
    Public 教育版版有効期限 As String = "2026/12/31"
    Public Now年月日 As String = DateTime.Now.ToString
    Public 教育版版有効期限chk As String = ""
    Public 会社 As String = "架空商会"
    Public 著作権 As String = " 山田太郎"
    ''' <summary>
    ''' Built once when the module initializes, so changing 会社 or the expiry later leaves this text
    ''' unchanged.
    ''' </summary>
    Public 会社及び有効期限 As String = 会社 & "  有効期限 " & 教育版版有効期限

    Public メモ1 As String = "登録済みです。メ―ニュー画面を選択してください" & vbCrLf & vbCrLf &
        "以後、登録手続きは必要ありません"
    Public メモ2 As String = "未登録です。登録手続きをしてください" & vbCrLf &
        "1.ユーザー問合せ番号を著作権所有者メール送信" & vbCrLf &
        "2.著作権所有者より暗証番号メール受信" & vbCrLf &
        "3.暗証番号を画面入力し登録"

    Public MySQL As String = ""
    '出荷先数(名)A3:518 アイテム数(種)B3:4594, 行数(行)　C3:66600 バラ数(個)D3	386889

    Public 出荷先数C As Double = 1585 - 1067
    Public アイテム数C As Double = 7395 - 2801
    Public 行数C As Double = 249540 - 182940
    Public バラ数C As Double = 386889

    Public Sub ファイル確認()
        ' 各ドライブのdataを確認　
        Dim i As Integer = 0

        ' A later drive overwrites an earlier one, but the count i rejects any multiple match
        ' below.
        If System.IO.Directory.Exists("A:\Tera計算Data") Then Dat保存Path = "A:\Tera計算Data" : i += 1
        If System.IO.Directory.Exists("B:\Tera計算Data") Then Dat保存Path = "B:\Tera計算Data" : i += 1
        If System.IO.Directory.Exists("C:\Tera計算Data") Then Dat保存Path = "C:\Tera計算Data" : i += 1
        If System.IO.Directory.Exists("D:\Tera計算Data") Then Dat保存Path = "D:\Tera計算Data" : i += 1
        If System.IO.Directory.Exists("E:\Tera計算Data") Then Dat保存Path = "E:\Tera計算Data" : i += 1
        If System.IO.Directory.Exists("F:\Tera計算Data") Then Dat保存Path = "F:\Tera計算Data" : i += 1

        ' End terminates the whole application at once.
        If i = 0 Then
            MsgBox("dataディレクトリが存在しません,[Tera計算Data]を任意のドライブに複写")
            End
        ElseIf i >= 2 Then
            MsgBox("dataディレクトリが複数存在します")
            End
        End If

        ' For example, D:\Tera計算Data gives D:\Tera計算Data\SoftData.
        SoftDataPath = Dat保存Path & "\SoftData"
        MP4Path = Dat保存Path & "\MP4"
    End Sub
End Module
