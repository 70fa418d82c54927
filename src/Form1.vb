' Acts as a launcher for five tools, each reached through a picture, a link and a detail link.
' Every clickable control passes its Tag (1 to 5) to GoExe, which runs the matching executable
' from the application folder, or to GoHelp, which opens the matching help page at a fixed web
' address. Load must run first because it sets strApp, which GoExe uses. Load also reads the
' Windows theme setting and switches to dark colors when apps are set to dark mode.
Imports System.IO                    'Path,File

Public Class Form1

#Region ">>>>>>>フォームイベント"

    Private strApp As String         'アプリケーションのパス

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'アプリケーションのパス
        strApp = Path.GetDirectoryName(Application.ExecutablePath)
        ' Adds a trailing backslash so that appending a file name makes a valid path, e.g.
        ' "C:\Tools" becomes "C:\Tools\".
        If Strings.Right(strApp, 1) <> "\" Then
            strApp = strApp & "\"
        End If
        'テーマを確認する
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey( _
           "Software\Microsoft\Windows\CurrentVersion\Themes\Personalize", False)
        ' A value of 0 means apps use dark mode. A missing value defaults to 1, and a missing key
        ' skips this branch, so either case keeps the light colors.
        If regKey IsNot Nothing AndAlso CInt(regKey.GetValue("AppsUseLightTheme", 1)) = 0 Then
            'ダークテーマ
            Me.BackColor = Color.FromArgb(16, 16, 16)
            Me.ForeColor = Color.White
            ' LinkColor is separate from ForeColor, so links inside nested containers are
            ' recolored one by one.
            For Each lnk As LinkLabel In ListLinkLabel(Me)
                lnk.LinkColor = Color.SkyBlue
            Next
        End If
        If regKey IsNot Nothing Then
            regKey.Close()
        End If
    End Sub
#End Region

#Region ">>>>>>>内部関数"

    '実行ファイル呼び出し
    Private Sub GoExe(job As Integer)
        Dim strExe As String = ""
        ' Only 1 to 5 map to a program; any other value returns without a message.
        Select Case job
            Case 1
                strExe = "Steel2.exe"
            Case 2
                strExe = "Nejiri2.exe"
            Case 3
                strExe = "Koshi2.exe"
            Case 4
                strExe = "Jiban2.exe"
            Case 5
                strExe = "kaidan.exe"
            Case Else
                Exit Sub
        End Select
        Dim sPath As String = strApp & strExe
        ' Checking for the file first lets a missing file show a different error from a failed
        ' start.
        If File.Exists(sPath) Then
            Try
                System.Diagnostics.Process.Start(sPath)
            Catch ex As Exception
                ShowError("プログラムの起動に失敗しました")
            End Try
        Else
            ShowError("ファイルが見つかりません")
        End If
    End Sub

    'ヘルプファイル呼び出し
    Private Sub GoHelp(job As Integer)
        Dim strFile As String = ""
        Select Case job
            Case 1
                strFile = "steel2.html"
            Case 2
                strFile = "nejiri2.html"
            Case 3
                strFile = "koshi2.html"
            Case 4
                strFile = "jiban2.html"
            Case 5
                strFile = "kaidan.html"
            Case Else
                Exit Sub
        End Select
        Dim strFilePath As String = "https://www.kozo-soft.example/tools/" & strFile
        Try
            System.Diagnostics.Process.Start(strFilePath)
        Catch ex As Exception
            ShowError("ヘルプファイルの表示に失敗しました")
        End Try
    End Sub

    'LinkLabelのコレクション作成関数
    Private Function ListLinkLabel(ByVal target As Control) As ArrayList
        Dim list As New ArrayList
        ' Recurses into any control with children, so links inside panels or group boxes are
        ' included.
        For Each obj As Control In target.Controls
            If TypeOf obj Is LinkLabel Then
                list.Add(obj)
            End If
            If obj.HasChildren Then
                list.AddRange(ListLinkLabel(obj))
            End If
        Next
        Return list
    End Function

    'エラー表示
    Private Sub ShowError(msg As String)
        MsgBox(msg, MsgBoxStyle.Critical, "エラー")
    End Sub

#End Region

#Region ">>>>>>>リンク・ボタン関数"

    Private Sub lnkClose_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkClose.LinkClicked
        Me.Close()
    End Sub

    Private Sub picSteel_Click(sender As Object, e As EventArgs) Handles picSteel.Click, picNejiri.Click,
        picKoshi.Click, picJiban.Click, picKaidan.Click
        ' Tag is read late-bound and converted to Integer, e.g. a Tag of 3 runs Koshi2.exe.
        GoExe(sender.tag)
    End Sub

    Private Sub lnkSteel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSteel.LinkClicked, lnkNejiri.LinkClicked,
         lnkKoshi.LinkClicked, lnkJiban.LinkClicked, lnkKaidan.LinkClicked
        GoExe(sender.tag)
    End Sub

    Private Sub lnkDetail1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDetail1.LinkClicked, lnkDetail2.LinkClicked,
        lnkDetail3.LinkClicked, lnkDetail4.LinkClicked, lnkDetail5.LinkClicked
        ' Uses the same numbering as GoExe, e.g. a Tag of 4 opens jiban2.html.
        GoHelp(sender.tag)
    End Sub

#End Region

End Class
