''' <summary>
''' Drives the prize-checking form through its buttons and menu item, then checks the notes text and
''' the per-tier counters that each click updates. Each test instance creates and shows its own form
''' and disposes it afterwards. Clicks that open message boxes go through ClickAndAnswer, which
''' dismisses those boxes so the click can return. Check fills the group and combo fields, so only
''' the number decides the outcome.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New MainForm()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Runs the click and closes each message box that it opens; returns their captions.
    Private Function ClickAndAnswer(click As Action) As List(Of String)
        Dim captions As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it still runs while a modal box holds
        ' the click inside its own message loop. Leaving the Using block disposes the timer, which
        ' stops any further ticks.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' The open forms are copied with ToList before any of them
                                       ' is closed, because closing a form changes the collection
                                       ' being enumerated.
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                           captions.Add(box.Text)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        Return captions
    End Function

    Private Sub Check(number As String)
        form.KumiTextBox.Text = "12"
        form.ComboSelector.Text = "A"
        form.BanTextBox.Text = number
        ClickAndAnswer(AddressOf form.Button1.PerformClick)
    End Sub

    Private Function Counters() As TextBox()
        Return {form.OneTextBox, form.TwoTextBox, form.TrTextBox, form.FoTextBox, form.FivTextBox, form.RaTextBox}
    End Function

    <Theory>
    <InlineData("470873", "OneTextBox", "1等に当選")>
    <InlineData("120767", "OneTextBox", "1等に当選")>
    <InlineData("540135", "TwoTextBox", "2等に当選")>
    <InlineData("004975", "TrTextBox", "3等に当選")>
    <InlineData("008165", "TrTextBox", "3等に当選")>
    <InlineData("000016", "FoTextBox", "4等に当選")>
    <InlineData("000034", "FoTextBox", "4等に当選")>
    <InlineData("000064", "FoTextBox", "4等に当選")>
    <InlineData("000000", "RaTextBox", "落選")>
    Public Sub CheckShowsAndCountsTheTierThatTheNumberWins(number As String, counter As String, notes As String)
        Check(number)
        Assert.Contains(notes, form.RichNotes.Text)
        ' Each case makes one check on a fresh form, so the named counter goes from "0" to "1".
        Assert.Equal("1", form.Controls(counter).Text)
    End Sub

    <Fact>
    Public Sub NumberMatchingTwoTiersCountsInTheHigherOnly()
        ' With "73" as a fourth-prize number, "470873" also matches the fourth tier by its last
        ' two digits. The first-prize branch exits first, so only OneTextBox moves.
        form.FourthPrizeNumberA.Text = "73"
        Check("470873")
        Assert.Equal("1", form.OneTextBox.Text)
        Assert.Equal("0", form.FoTextBox.Text)
    End Sub

    <Theory>
    <InlineData("", "12", "A")>
    <InlineData("000000", "", "A")>
    <InlineData("000000", "12", "")>
    Public Sub EmptyFieldAsksToCheckTheInputAndCountsNothing(number As String, group As String, combo As String)
        form.BanTextBox.Text = number
        form.KumiTextBox.Text = group
        form.ComboSelector.Text = combo
        ' The empty-field branch shows only the box captioned "番号確認" and exits before it writes
        ' the notes or any counter.
        Assert.Equal({"番号確認"}, ClickAndAnswer(AddressOf form.Button1.PerformClick))
        Assert.Equal("", form.RichNotes.Text)
        Assert.All(Counters(), Sub(c) Assert.Equal("0", c.Text))
    End Sub

    <Fact>
    Public Sub TypedWinningNumbersAreTheOnesCompared()
        Check("123456")
        Assert.Equal("1", form.RaTextBox.Text)
        ' The same number that just lost now wins fourth prize, because the drawn numbers are read
        ' from the text boxes at each click.
        form.FourthPrizeNumberA.Text = "56"
        Check("123456")
        Assert.Equal("1", form.FoTextBox.Text)
    End Sub

    <Fact>
    Public Sub ClearButtonsEmptyTheNumberAndTheGroup()
        form.BanTextBox.Text = "123456"
        form.KumiTextBox.Text = "12"
        ClickAndAnswer(AddressOf form.Button2.PerformClick)
        Assert.Equal("", form.BanTextBox.Text)
        Assert.Equal("12", form.KumiTextBox.Text)
        ClickAndAnswer(AddressOf form.Button3.PerformClick)
        Assert.Equal("", form.KumiTextBox.Text)
    End Sub

    <Fact>
    Public Sub ResetSetsEveryCounterToZero()
        For Each counter In Counters()
            counter.Text = "5"
        Next
        ClickAndAnswer(AddressOf form.Button4.PerformClick)
        Assert.All(Counters(), Sub(c) Assert.Equal("0", c.Text))
        ' After the reset the counters hold "0" again, so a losing check lands on "1" rather than
        ' "6".
        Check("000000")
        Assert.Equal("1", form.RaTextBox.Text)
    End Sub

    <Fact>
    Public Sub FileMenuEndClosesTheMainWindow()
        form.ToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
