''' <summary>
''' Drives Form1's menu items and checks which windows open and which tools start. Answered clicks
''' an item while a timer, ticking inside the modal window's message loop, hands each newly visible
''' window to the next answer in order. FreshLog moves the current directory to an empty temporary
''' folder, so htk-tools.log holds only this test's tool launches. One test instead runs the built
''' program under mono and clicks its menus with xdotool.
''' </summary>
Public Class Form1Tests

    ' Clicks item while a Windows Forms Timer hands each modal window that it opens, in turn, to
    ' the next answer; returns the windows seen.
    Private Shared Function Answered(item As MenuItem, ParamArray answers As Action(Of Form)()) As List(Of Form)
        Dim seen As New List(Of Form)
        ' PerformClick blocks while a modal window is open, so Tick runs inside that window's
        ' message loop on this same thread.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' One visible form is handled per tick; the main form is never shown, so it is
                    ' skipped.
                    If open.Visible Then
                        If seen.Contains(open) OrElse seen.Count = answers.Length Then
                            open.Close() ' left open by its answer, or not awaited: the test fails, not hangs
                        Else
                            seen.Add(open)
                            ' The nth window seen gets the nth answer, so a message box opened
                            ' after the first dialog gets answers(1).
                            answers(seen.Count - 1)(open)
                        End If
                        Return
                    End If
                Next
            End Sub
        timer.Start()
        item.PerformClick()
        ' Reached only after every modal window has closed and PerformClick has returned.
        timer.Dispose()
        Return seen
    End Function

    ' Makes a fresh folder the current directory, where the stand-in tools write htk-tools.log.
    Private Shared Function FreshLog() As String
        ' A random folder name keeps log lines from earlier runs out of this test.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Return Path.Combine(Environment.CurrentDirectory, "htk-tools.log")
    End Function

    <Fact>
    Public Sub StartsAndFileExitEndsTheProgram()
        Dim app = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        ' Waits for a window titled exactly HTK, clicks File at 14,10, then Exit at 28,30 a second
        ' later.
        Dim xdotool = Process.Start("xdotool", "search --sync --name ^HTK$ mousemove --window %1 14 10 click 1 sleep 1 mousemove --window %1 28 30 click 1")
        Try
            Assert.True(app.WaitForExit(30000), "File > Exit did not end the program")
            Assert.Equal(0, app.ExitCode)
        Finally
            ' Leftover processes are killed so a failed run does not keep them alive.
            If Not app.HasExited Then app.Kill()
            If Not xdotool.HasExited Then xdotool.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AboutAndReadMeOpenTheirWindowsAndOkClosesThem()
        Dim main As New Form1
        Dim about = Answered(main.MenuItem6, Sub(f) f.AcceptButton.PerformClick())
        Dim readMe = Answered(main.MenuItem7, Sub(f) f.AcceptButton.PerformClick())
        Assert.IsType(Of Form3)(Assert.Single(about))
        Assert.IsType(Of Form2)(Assert.Single(readMe))
        Assert.Equal(DialogResult.OK, about(0).DialogResult)
        Assert.Equal(DialogResult.OK, readMe(0).DialogResult)
    End Sub

    <Fact>
    Public Sub ToolsItemsStartTheirOwnTool()
        Dim log = FreshLog()
        Dim main As New Form1
        Dim items = {main.MenuItem8, main.MenuItem17}
        For i = 0 To items.Length - 1
            items(i).PerformClick()
            Dim started = Stopwatch.StartNew()
            ' Waits up to ten seconds for line i+1 before the next click, so the log order follows
            ' the item order; after the first click it waits for one line.
            While (Not File.Exists(log) OrElse File.ReadAllLines(log).Length <= i) AndAlso started.ElapsedMilliseconds < 10000
                Threading.Thread.Sleep(50)
            End While
        Next
        Assert.Equal({"started /Program Files/HTK/hht/hht.exe", "started /Program Files/HTK/Chunk Adder/AddChunksCompress.exe"}, File.ReadAllLines(log))
    End Sub

    <Theory>
    <InlineData("guess")>
    <InlineData(Nothing)>
    Public Sub BspExtractorRefusesAWrongPasswordAndCancel(typed As String)
        Dim log = FreshLog()
        Dim seen = Answered(New Form1().MenuItem28,
            Sub(f)
                ' A Nothing value presses Cancel and any text presses OK. Either way a second
                ' window, the refusal message, must follow, and the second answer closes it.
                f.Controls.OfType(Of TextBox)().Single().Text = typed
                If typed Is Nothing Then f.CancelButton.PerformClick() Else f.AcceptButton.PerformClick()
            End Sub,
            Sub(f) f.Close())
        Assert.Equal(2, seen.Count)
        ' Mono's message box keeps its text in this field.
        Assert.Equal("sorry you wont crack this pass!", seen(1).GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(seen(1)))
        ' Gives a wrongly started tool time to write its log line before the check.
        Threading.Thread.Sleep(500)
        Assert.False(File.Exists(log), "the Bsp extractor was started")
    End Sub
End Class
