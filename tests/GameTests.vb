''' <summary>
''' Plays Form1 as the program shows it: a box's MouseClick and the other controls' Click are
''' raised on the controls themselves, and what to expect is read from the Tags the form dealt.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Showing the form raises its Load event and makes its controls visible; Visible reads False
    ''' on any control whose form was never shown, so the Visible assertions depend on this.
    ''' </summary>
    Private Shared Function NewGame() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Shared Function Find(f As Form1, name As String) As Control
        ' Searches nested containers too, so controls inside panels are found; indexing the first
        ' match throws if no control has that name.
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Boxes(f As Form1) As List(Of Button)
        ' Returns Button1 through Button22 in numeric order, so index 4 is Button5 and index 21 is
        ' Button22.
        Return Enumerable.Range(1, 22).Select(Function(i) DirectCast(Find(f, "Button" & i), Button)).ToList()
    End Function

    Private Shared Function BoxWith(f As Form1, amount As String) As Button
        ' Only boxes whose Tag is still a String match, so an opened box is never found again;
        ' First throws when no unopened box holds the amount.
        Return Boxes(f).First(Function(b) TypeOf b.Tag Is String AndAlso CStr(b.Tag) = amount)
    End Function

    Private Shared Sub Raise(c As Control, handler As String, e As EventArgs)
        ' Calls the protected OnClick or OnMouseClick through reflection, which raises the event
        ' to the form's handlers the same way a real click would.
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    Private Shared Sub MouseClick(c As Control)
        ' Left button, one click, at point (5, 5), with no wheel movement.
        Raise(c, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Private Shared Sub Click(f As Form1, name As String)
        Raise(Find(f, name), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Picks the box holding £1 and opens the boxes holding these amounts in turn.</summary>
    Private Shared Function Play(ParamArray amounts() As String) As Form1
        Dim f = NewGame()
        ' The £1 box is picked first, so it becomes the player's own box and none of the listed
        ' amounts can be it.
        MouseClick(BoxWith(f, "1"))
        For Each amount In amounts
            MouseClick(BoxWith(f, amount))
        Next
        Return f
    End Function

    ''' <summary>Brings the first offer and answers the phone.</summary>
    Private Shared Function Answered() As Form1
        ' Three opened boxes bring the first offer, so the phone has something to show.
        Dim f = Play("5", "10", "50")
        Click(f, "PictureBox1")
        Return f
    End Function

    Private Shared Sub AssertPlayAgainOffered(f As Form1)
        Assert.Contains("Congratulations", Find(f, "Label1").Text)
        Assert.True(Find(f, "Button26").Visible)
    End Sub

    Private Shared Function CommandLine(p As Process) As String
        Try
            ' This relies on Linux's /proc. A process can exit between listing and reading, and it
            ' then yields "" so it simply fails to match.
            Return System.IO.File.ReadAllText("/proc/" & p.Id & "/cmdline")
        Catch ex As System.IO.IOException
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub DealsEachAmountToOneBox()
        Using f = NewGame()
            ' Both lists are sorted the same way, so the comparison checks that each amount
            ' appears exactly once, in any box order.
            Dim dealt = Boxes(f).Select(Function(b) CStr(b.Tag)).OrderBy(Function(s) s).ToList()
            Dim amounts = New List(Of String) From {"0.01", "0.10", "0.50", "1", "5", "10", "50", "100", "250", "500", "750", "1000", "3000", "5000", "10000", "15000", "20000", "35000", "50000", "75000", "100000", "250000"}
            Assert.Equal(amounts.OrderBy(Function(s) s), dealt)
        End Using
    End Sub

    <Fact>
    Public Sub PickingABoxMakesItThePlayersBox()
        Using f = NewGame()
            Dim box = Boxes(f)(4)
            MouseClick(box)
            Assert.False(box.Visible)
            ' Button23 takes over the picked box's Tag, and its text ends with that box's text.
            Assert.Equal(box.Tag, Find(f, "Button23").Tag)
            Assert.EndsWith(box.Text, Find(f, "Button23").Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpeningABoxShowsItsAmount()
        Using f = Play("5000")
            Dim box = Boxes(f).First(Function(b) b.Text = "£5000")
            Assert.False(box.Enabled)
            Assert.Equal(Color.Red, box.FlatAppearance.BorderColor)
        End Using
    End Sub

    <Fact>
    Public Sub SmallAmountsShowInPenceWithABlueBorder()
        Using f = Play("0.01", "0.10", "0.50")
            Click(f, "Button25")
            MouseClick(BoxWith(f, "500"))
            Dim opened = Boxes(f).Where(Function(b) Not b.Enabled).ToList()
            ' Sorting by length, then text, gives "1p", "10p", "50p", "£500".
            Assert.Equal({"1p", "10p", "50p", "£500"}, opened.Select(Function(b) b.Text).OrderBy(Function(s) s.Length).ThenBy(Function(s) s))
            ' In this game every opened box, £500 included, gets a blue border, while £5000 gets
            ' red.
            Assert.All(opened, Sub(b) Assert.Equal(Color.Blue, b.FlatAppearance.BorderColor))
        End Using
    End Sub

    <Fact>
    Public Sub EveryThirdOpenedBoxBringsAnOffer()
        Using f = Play("5", "10")
            Assert.Equal(0, f.haltgame)
            MouseClick(BoxWith(f, "50"))
            ' Tags that are still Strings are the unopened boxes plus the player's. CInt turns the
            ' pence strings into 0, so the sum is 565666 less 5, 10 and 50, which is 565601.
            Dim unopened = Boxes(f).Where(Function(b) TypeOf b.Tag Is String).Sum(Function(b) CInt(b.Tag))
            Assert.Equal(1, f.haltgame)
            ' The divisor stays 22 however many boxes remain: 565601 / 22 = 25709.14, which rounds
            ' to "£25709".
            Assert.Equal("£" & CInt(unopened / 22), Find(f, "TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnsweringThePhoneShowsTheOffer()
        Using f = Answered()
            Assert.True(Find(f, "Panel1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ThePhoneAndTheBoxesWaitForTheOffer()
        Using f = Play("5", "10")
            Click(f, "PictureBox1")
            Assert.False(Find(f, "Panel1").Visible)
            MouseClick(BoxWith(f, "50"))
            Dim box = BoxWith(f, "100")
            ' While an offer is pending, a box click is ignored, leaving it enabled with its Tag
            ' unchanged.
            MouseClick(box)
            Assert.True(box.Enabled)
            Assert.Equal("100", box.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub NoDealLetsBoxesOpenAgain()
        Using f = Answered()
            Click(f, "Button25")
            Assert.False(Find(f, "Panel1").Visible)
            MouseClick(BoxWith(f, "100"))
            Assert.True(Boxes(f).Any(Function(b) b.Text = "£100"))
        End Using
    End Sub

    <Fact>
    Public Sub DealCongratulatesAndOffersPlayAgain()
        Using f = Answered()
            Click(f, "Button24")
            AssertPlayAgainOffered(f)
        End Using
    End Sub

    <Fact>
    Public Sub AfterTwentyBoxesThePlayerOpensTheirOwn()
        Using f = NewGame()
            ' Qualified because the local variable boxes hides the function of the same name.
            Dim boxes = GameTests.Boxes(f)
            MouseClick(boxes(0))
            For Each box In boxes.Skip(1).Take(20)
                ' Declining first clears any pending offer before the next box is clicked.
                Click(f, "Button25")
                MouseClick(box)
            Next
            Dim own = DirectCast(Find(f, "Button23"), Button)
            Assert.True(own.Enabled)
            ' After the twentieth open the game halts again, even though twenty is not a multiple
            ' of three.
            Assert.Equal(1, f.haltgame)
            Click(f, "Button25")
            ' The own box is opened before Button22, the last remaining box.
            Click(f, "Button23")
            MouseClick(boxes(21))
            ' TextBox1 shows the own box's raw amount after "£", even for pence amounts.
            Assert.Equal("£" & CStr(boxes(0).Tag), Find(f, "TextBox1").Text)
            Assert.Contains(own.Text, {"£" & CStr(boxes(0).Tag), "1p", "10p", "50p"})
            AssertPlayAgainOffered(f)
        End Using
    End Sub

    <Fact>
    Public Sub PlayAgainStartsANewGame()
        ' Process ids taken before the click let the search match only a newly started game.
        Dim before = Process.GetProcesses().Select(Function(p) p.Id).ToList()
        Dim f = NewGame()
        Click(f, "Button26")
        Assert.True(f.IsDisposed)
        ' The new process shows the game's name once it has exec'd, so this waits up to five seconds.
        Dim game As Process = Nothing
        For tries = 1 To 50
            game = Process.GetProcesses().FirstOrDefault(Function(p) Not before.Contains(p.Id) AndAlso CommandLine(p).Contains("Vdealornodeal.exe"))
            If game IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(game)
        ' The new game is killed so it does not outlive the test.
        game.Kill()
    End Sub
End Class
