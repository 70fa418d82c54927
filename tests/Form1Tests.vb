Imports System.IO                    'Path,File,Directory
Imports System.Reflection            'BindingFlags
Imports Microsoft.Win32              'Registry
Imports Xunit

' Form1 as the program creates and shows it, clicked as a user would click it.
Public Class Form1Tests

    ''' <summary>
    ''' Registry key whose AppsUseLightTheme value the theme test sets for each case, under the
    ''' current user.
    ''' </summary>
    Private Const ThemeKey As String = "Software\Microsoft\Windows\CurrentVersion\Themes\Personalize"
    ''' <summary>
    ''' Flags that reach protected or private instance members, used for event raisers and form
    ''' fields that tests cannot see otherwise.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' Every link label on the form; the theme test checks the LinkColor of each one.
    ''' </summary>
    Private ReadOnly LinkNames As String() = {"lnkKaidan", "lnkSteel", "lnkNejiri", "lnkKoshi", "lnkJiban",
        "lnkDetail1", "lnkDetail2", "lnkDetail3", "lnkDetail4", "lnkDetail5", "lnkClose"}

    ''' <summary>
    ''' Show plus DoEvents lets whatever the form does while being shown finish before a test reads
    ''' or clicks anything.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Find(f As Form, name As String) As Control
        ' Searches nested containers too, and indexing the result throws if no control has that
        ' name.
        Return f.Controls.Find(name, True)(0)
    End Function

    'ユーザーのクリック(画像はClick、リンクはLinkClicked)
    Private Shared Sub ClickOn(target As Control)
        Dim lnk = TryCast(target, LinkLabel)
        If lnk IsNot Nothing Then
            ' Calls the protected raiser with the label's first link, so LinkClicked handlers run
            ' as they would for a real click; other controls, such as the picture boxes, get
            ' OnClick instead.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).Invoke(lnk, {New LinkLabelLinkClickedEventArgs(lnk.Links(0))})
        Else
            GetType(Control).GetMethod("OnClick", Hidden).Invoke(target, {EventArgs.Empty})
        End If
    End Sub

    'クリックして、開いたエラー表示の文を返す(開かなければNothing)
    Private Shared Function BoxAfterClick(target As Control) As String
        Dim msg As String = Nothing
        ' A modal message box blocks ClickOn, but its own message loop still fires this timer
        ' every 200 ms, so the tick can read and close the box and let ClickOn return; if no box
        ' opens, ClickOn returns and msg stays Nothing.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.Text = "エラー" Then
                            'Mono's message box keeps its text in this field
                            msg = box.GetType().GetField("msgbox_text", Hidden).GetValue(box)
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            t.Start()
            ClickOn(target)
        End Using
        Return msg
    End Function

    <Fact>
    Public Sub StartListsTheFiveTools()
        Dim f = OpenForm()
        Try
            Assert.Equal("建築構造フリーツール", f.Text)
            ' The texts are compared in order with the controls named in the second array, one
            ' pair at a time.
            Assert.Equal({"鉄骨階段の設計", "鉄骨の許容応力度", "RC部材のねじり補強", "格子梁の応力", "地盤の許容応力度", "New", "閉じる"},
                         {"lnkKaidan", "lnkSteel", "lnkNejiri", "lnkKoshi", "lnkJiban", "Label6", "lnkClose"}.Select(Function(n) Find(f, n).Text))
            For Each name In {"picKaidan", "picSteel", "picNejiri", "picKoshi", "picJiban"}
                ' Each tool icon must be loaded at 32 by 32 pixels.
                Assert.Equal(New Size(32, 32), DirectCast(Find(f, name), PictureBox).Image.Size)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DarkThemeOnlyWhereWindowsAsksForIt()
        ' Keeps the user's value (Nothing when the key or value is absent) so that Finally can put
        ' it back.
        Dim saved As Object = Registry.GetValue("HKEY_CURRENT_USER\" & ThemeKey, "AppsUseLightTheme", Nothing)
        Try
            ' Covers three cases: 0 asks for dark, 1 for light, and Nothing removes the whole key;
            ' only the 0 case expects the dark colors.
            For Each value As Object In {0, 1, Nothing}
                If value Is Nothing Then
                    Registry.CurrentUser.DeleteSubKeyTree(ThemeKey, False)
                Else
                    Registry.CurrentUser.CreateSubKey(ThemeKey).SetValue("AppsUseLightTheme", value, RegistryValueKind.DWord)
                End If
                Dim dark = value IsNot Nothing AndAlso value = 0
                Dim f = OpenForm()
                Try
                    ' Compares ARGB values because Color equality also compares how a color was
                    ' made, so a named color would not equal the same color from FromArgb.
                    Assert.Equal(dark, f.BackColor.ToArgb() = Color.FromArgb(16, 16, 16).ToArgb())
                    Assert.Equal(dark, f.ForeColor.ToArgb() = Color.White.ToArgb())
                    For Each name In LinkNames
                        Assert.Equal(If(dark, Color.SkyBlue, Color.DarkBlue).ToArgb(), DirectCast(Find(f, name), LinkLabel).LinkColor.ToArgb())
                    Next
                Finally
                    f.Close()
                End Try
            Next
        Finally
            If saved Is Nothing Then
                Registry.CurrentUser.DeleteSubKeyTree(ThemeKey, False)
            Else
                Registry.CurrentUser.CreateSubKey(ThemeKey).SetValue("AppsUseLightTheme", saved)
            End If
        End Try
    End Sub

    <Fact>
    Public Sub ToolsStartFromTheProgramsFolderAndHelpReportsItsFailure()
        ' Uses a fresh random folder so the test's files do not collide with other runs.
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim ran = Path.Combine(dir, "ran")
        Directory.CreateDirectory(dir)
        ' Steel2.exe is a shell script that creates the ran file, which proves the click really
        ' started the program in this folder; chmod below makes it runnable.
        File.WriteAllText(Path.Combine(dir, "Steel2.exe"), "#!/bin/sh" & vbLf & "touch '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "Steel2.exe")).WaitForExit()
        ' Koshi2.exe exists but cannot run, so its click must show the start failure; Nejiri2.exe
        ' is left out to get the not-found message.
        File.WriteAllText(Path.Combine(dir, "Koshi2.exe"), "not a program")
        Dim f = OpenForm()
        Try
            'テストの間はテスト用のフォルダをアプリケーションのパスにする
            GetType(Form1).GetField("strApp", Hidden).SetValue(f, dir & "\")
            Assert.Null(BoxAfterClick(Find(f, "picSteel")))
            ' Starting a process does not wait for it, so this polls every 100 ms, giving up after
            ' about ten seconds.
            Dim waited = 0
            Do Until File.Exists(ran) OrElse waited > 100
                Threading.Thread.Sleep(100)
                waited += 1
            Loop
            Assert.True(File.Exists(ran), "Steel2.exe was not started")
            Assert.Equal("ファイルが見つかりません", BoxAfterClick(Find(f, "lnkNejiri")))
            Assert.Equal("プログラムの起動に失敗しました", BoxAfterClick(Find(f, "picKoshi")))
            Assert.Equal("ヘルプファイルの表示に失敗しました", BoxAfterClick(Find(f, "lnkDetail1")))
        Finally
            f.Close()
            ' Deletes the folder and everything in it, including the ran file.
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub CloseLinkClosesTheWindow()
        Dim f = OpenForm()
        ClickOn(Find(f, "lnkClose"))
        ' Closing a form opened with Show disposes it, so the form needs no Finally here.
        Assert.True(f.IsDisposed)
    End Sub

End Class
