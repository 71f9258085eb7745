<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each job of the main window, done as a user does it.</summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test drives its own Form1 and disposes it
    ''' afterwards; parallel runs are turned off because the tests share the clipboard,
    ''' Application.OpenForms and the one local page server.
    ''' </summary>
    Private ReadOnly window As New Form1

    Public Sub New()
        ' The window is shown first, so its controls exist and its timers can tick before any
        ' event is raised on them.
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    Private Sub Click(ByVal control As Control)
        ' Going through OnClick means a SkyDarkCheck toggles Checked only after the form's Click
        ' handlers have run, just as a real click does.
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Private Function TestRegEx(ByVal pattern As String) As List(Of String)
        ' The box gets the local page address and the pattern box gets the pattern, then the fetch
        ' button is pressed; the message box texts are returned.
        window.TextBox1.Text = PageAddress()
        window.TextBox2.Text = pattern
        Return Answering(Sub() Click(window.SkyDarkButton1))
    End Function

    Private Function Items() As String()
        Return window.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub TestRegExListsEveryMatchOfThePage()
        Assert.Equal({"Loaded (2) Items."}, TestRegEx("[\d.]{7,13}"))
        Assert.Equal({"10.0.0.1", "192.168.1.20"}, Items())
        Assert.Equal("2", window.Label4.Text)

        ' A pattern that matches nothing still reports a count of zero, followed by a second
        ' warning box.
        Assert.Equal({"Loaded (0) Items.", "RegEx NOT Working or Wrong - Try other RegEx"}, TestRegEx("zzz"))
        Assert.Empty(Items())
        Assert.Equal("0", window.Label4.Text)

        Assert.Equal({InvalidPatternMessage()}, TestRegEx("["))
        Assert.Empty(Items())
    End Sub

    Private Function InvalidPatternMessage() As String
        ' The expected text is taken from the Regex constructor itself, so the test does not
        ' depend on the message's wording or language.
        Return Assert.ThrowsAny(Of ArgumentException)(Function() New Text.RegularExpressions.Regex("[")).Message
    End Function

    <Fact>
    Public Sub EnterInEitherBoxRunsTheSameFetchAndMatch()
        For Each box In {window.TextBox1, window.TextBox2}
            window.ListBox1.Items.Clear()
            window.TextBox1.Text = PageAddress()
            Assert.Equal({"Loaded (2) Items."}, Answering(Sub() Raise(box, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))))
            Assert.Equal({"10.0.0.1", "192.168.1.20"}, Items())
            ' A broken pattern clears the list, and the valid pattern is put back so the next box
            ' starts from the same state.
            window.TextBox2.Text = "["
            Assert.Equal({InvalidPatternMessage()}, Answering(Sub() Raise(box, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))))
            Assert.Empty(Items())
            window.TextBox2.Text = "[\d.]{7,13}"
        Next
    End Sub

    <Fact>
    Public Sub CtrlCAndDoubleClickCopyTheSelectedMatch()
        ' The ^ alternative adds an empty match at the start of the page, so index 2 selects the
        ' second address.
        TestRegEx("[\d.]{7,13}|^")
        ' Label4 is emptied so the next check proves that changing the selection rewrites it.
        window.Label4.Text = ""
        window.ListBox1.SelectedIndex = 2
        Assert.Equal("3", window.Label4.Text)
        Assert.Equal({"Text copied to clipboard!"}, Answering(Sub() Raise(window.ListBox1, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.C))))
        ' Ctrl+C copies the item followed by a newline, while a double-click copies it bare.
        Assert.Equal("192.168.1.20" & Environment.NewLine, Clipboard.GetText())
        Assert.Equal({"Text copied to clipboard!"}, Answering(Sub() Raise(window.ListBox1, "OnDoubleClick", EventArgs.Empty)))
        Assert.Equal("192.168.1.20", Clipboard.GetText())
        window.ListBox1.SelectedIndex = 0
        ' Index 0 holds the empty match, so a double-click shows no message and leaves the
        ' clipboard unchanged.
        Assert.Empty(Answering(Sub() Raise(window.ListBox1, "OnDoubleClick", EventArgs.Empty)))
        Assert.Equal("192.168.1.20", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SaveWritesTheListOneItemALine()
        TestRegEx("[\d.]{7,13}")
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        ' Answering types the file name into SaveFileDialog1 and presses Save while the click
        ' runs.
        Answering(Sub() Click(window.SkyDarkButton4), window.SaveFileDialog1, file)
        Assert.Equal({"10.0.0.1", "192.168.1.20"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub APatternBoxAppendsItsFragmentOnlyOnTheClickThatTicksIt()
        Dim boxes = window.SkyDarkForm1.Controls.OfType(Of SkyDarkCheck)().ToList()
        Assert.Equal(13, boxes.Count)
        For Each box In boxes
            window.TextBox2.Text = "x"
            ' The ticking click sees Checked still False, because SkyDarkCheck toggles it after
            ' Click, and appends the box's fragment.
            Click(box)
            Dim ticked = window.TextBox2.Text
            Assert.True(box.Checked, box.Name)
            Assert.True(ticked.StartsWith("x") AndAlso ticked.Length > 1, box.Name)
            Click(box)
            Assert.False(box.Checked, box.Name)
            Assert.Equal(ticked, window.TextBox2.Text)
        Next

        window.TextBox2.Text = ""
        Click(window.SkyDarkCheck4)
        Click(window.SkyDarkCheck5)
        Click(window.SkyDarkCheck4)
        ' Worked case: ticking box 4 appends [\d.]{7,12}, ticking box 5 appends [a-z], and
        ' unticking box 4 leaves the text as it is.
        Assert.Equal("[\d.]{7,12}[a-z]", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub EachClearButtonEmptiesItsBox()
        Click(window.SkyDarkButton6)
        Assert.Equal("", window.TextBox1.Text)
        Assert.NotEqual("", window.TextBox2.Text)
        Click(window.SkyDarkButton5)
        Assert.Equal("", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub CommandsAndNotepadOpenTheirWindowsAgainAfterClosing()
        ' Each opener is clicked twice, checking that a window can be opened again after it has
        ' been closed.
        For Each opener In {(window.SkyDarkButton2, GetType(Form2)), (window.SkyDarkButton3, GetType(Form3))}
            For attempt = 1 To 2
                Click(opener.Item1)
                Dim opened = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is opener.Item2)
                Assert.True(opened.Visible)
                opened.Close()
            Next
        Next
    End Sub

    <Fact>
    Public Sub TheWelcomeTextIsTypedInFull()
        Dim deadline = Now.AddSeconds(20)
        ' Messages are pumped so that Timer3 keeps typing into Label6, until the timer stops
        ' itself or 20 seconds pass.
        Do While window.Timer3.Enabled AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Assert.Equal("Welcome to RegEx Hunter 2014" & vbNewLine & "Made by Alex Carter" & vbNewLine & "Visit my Blog,FB -Have Fun, Good Luck", window.Label6.Text)
    End Sub

    <Fact>
    Public Sub TheTitleStripMovesTheWindowAndItsCloseMarkClosesIt()
        Dim strip = window.SkyDarkForm1
        Dim start = window.Location
        ' The press at y=5 falls inside the 20-pixel strip, and the move to (130,15) shifts the
        ' window by (30,10).
        Raise(strip, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 5, 0))
        Raise(strip, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 15, 0))
        Raise(strip, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 100, 5, 0))
        Assert.Equal(start + New Drawing.Size(30, 10), window.Location)
        Assert.False(window.IsDisposed)

        ' Releasing the left button within the rightmost 20 pixels of the strip closes the form,
        ' which disposes a shown, non-modal window.
        Raise(strip, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, strip.Width - 5, 5, 0))
        Assert.True(window.IsDisposed)
    End Sub
End Class
