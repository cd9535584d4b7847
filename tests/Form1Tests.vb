'Each test starts Form1 as the program does, from the Dat.ric state it writes into My Documents
'($HOME under Mono; the test command points HOME at a fresh folder), and works it through its controls.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Start overwrites this file before each form is built, and the generate tests read it back to
    ''' check what Form1 wrote.
    ''' </summary>
    Private ReadOnly DatRic As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Dat.ric")
    ''' <summary>
    ''' Holds the text of each message box the timer closes, in order. Tests clear it after Start so
    ''' that the startup message is not counted against the action under test.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' The timer polls every 50 ms, so a modal box opened during a click is closed soon after it
    ''' appears and PerformClick can return.
    ''' </summary>
    Private ReadOnly MessageCloser As New Timer With {.Interval = 50}
    Private Form As Form1

    'Message boxes are modal: the timer records what Mono's message box says and closes it.
    Private Sub CloseMessageBox(ByVal sender As Object, ByVal e As EventArgs)
        ' The message box form type is not public, so it is matched by type name and its private
        ' msgbox_text field is read by reflection. Exit For closes at most one box per tick.
        For Each open As Form In Application.OpenForms
            If open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                open.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The state is written before Form1 is constructed so the form loads it at startup. The timer
    ''' starts before Show because the startup message box would otherwise block Show.
    ''' </summary>
    Private Function Start(ByVal datRicState As String) As Form1
        File.WriteAllText(DatRic, datRicState)
        AddHandler MessageCloser.Tick, AddressOf CloseMessageBox
        MessageCloser.Start()
        Form = New Form1()
        Form.Show()
        Return Form
    End Function

    ''' <summary>
    ''' xUnit disposes each test-class instance after its test. The IsDisposed check covers the exit
    ''' test, where the form has already closed itself.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MessageCloser.Stop()
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then Form.Close()
    End Sub

    ''' <summary>
    ''' With "Version", startup warns that only one prediction is allowed and the candle is unlit.
    ''' With "Version demo", it says a prediction is possible later and the candle shows lit.
    ''' </summary>
    <Theory>
    <InlineData("Version", "You can only make one prediction", False)>
    <InlineData("Version demo", "a prediction at a later time", True)>
    Public Sub StartLoadsPicturePagesAndTrialState(ByVal datRicState As String, ByVal message As String, ByVal candleLit As Boolean)
        Dim f = Start(datRicState)
        Assert.Equal("7", f.Label1.Text)
        Assert.NotNull(f.PictureBox6.Image)
        Assert.Contains("Light the candle", f.RichTextBox1.Text)
        Assert.Contains("10 candles per Facilitator", f.RichTextBox2.Text)
        Assert.Contains(message, Assert.Single(Messages))
        Assert.Equal(candleLit, f.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub BrowseWrapsAroundEighteenPictures()
        Dim f = Start("Version")
        ' Each tuple holds the button, the page set beforehand and the page expected after. For
        ' example, 18 with Button1 wraps to 1, and 1 with Button2 wraps to 18. Clearing the image
        ' first shows that the click reloaded it.
        For Each move In {Tuple.Create(f.Button1, "7", "8"), Tuple.Create(f.Button1, "18", "1"), Tuple.Create(f.Button2, "1", "18")}
            f.Label1.Text = move.Item2
            f.PictureBox6.Image = Nothing
            move.Item1.PerformClick()
            Assert.Equal(move.Item3, f.Label1.Text)
            Assert.NotNull(f.PictureBox6.Image)
        Next
    End Sub

    <Fact>
    Public Sub CandleLightsOnceThenTellsOfTheFullVersion()
        Dim f = Start("Version")
        Messages.Clear()
        f.Button3.PerformClick()
        Assert.True(f.PictureBox1.Visible)
        Assert.Empty(Messages)
        f.Button3.PerformClick()
        Assert.Contains("You can not light another candle", Assert.Single(Messages))
        Assert.True(f.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub MenuChoosesTheLottery()
        Dim f = Start("Version")
        ' Each menu item must copy its own text onto the drop-down button.
        For Each item In {f.PowerBallToolStripMenuItem, f.EuroMillionsToolStripMenuItem, f.MegaMillionsToolStripMenuItem}
            item.PerformClick()
            Assert.Equal(item.Text, f.ToolStripDropDownButton1.Text)
        Next
    End Sub

    <Fact>
    Public Sub GenerateWithoutCandleIsRefused()
        Dim f = Start("Version")
        Messages.Clear()
        f.Button4.PerformClick()
        Assert.Equal("You have not lit a candle", Assert.Single(Messages))
        ' A refused generate leaves the results empty and the state file unchanged.
        Assert.Equal("", f.Label3.Text)
        Assert.Equal("Version", File.ReadAllText(DatRic))
    End Sub

    <Theory>
    <InlineData("Mega Millions", 56, "Mega Ball:", 1, 46)>
    <InlineData("Power Ball", 59, "Powerball:", 1, 39)>
    <InlineData("Euro Millions", 50, "Stars:", 2, 11)>
    Public Sub GenerateMakesTheOneDemoPrediction(ByVal lottery As String, ByVal mainMax As Integer, ByVal bonusLabel As String, ByVal bonusCount As Integer, ByVal bonusMax As Integer)
        Dim f = Start("Version")
        Messages.Clear()
        f.Button3.PerformClick()
        ' The lottery is chosen by matching the menu item text, the same way a user would pick it.
        f.ToolStripDropDownButton1.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = lottery).PerformClick()
        f.Button4.PerformClick()
        Assert.Contains(lottery, f.Label2.Text)
        ' Label3 is split on the bonus label, giving the main numbers first and the bonus numbers
        ' second. For the "Euro Millions" row, that means 5 distinct numbers from 1 to 50, then 2
        ' distinct numbers from 1 to 11.
        Dim parts = f.Label3.Text.Split({bonusLabel}, StringSplitOptions.None)
        AssertDistinctInRange(parts(0), 5, mainMax)
        AssertDistinctInRange(parts(1), bonusCount, bonusMax)
        Assert.Contains(f.Label5.Text, f.ListBox1.Items.Cast(Of String)())
        ' After one prediction, the file holds the state that the startup theory treats as an
        ' already used demo.
        Assert.Equal("Version demo", File.ReadAllText(DatRic))
        Assert.Empty(Messages)

        ' The second generate must be refused and must leave the first results unchanged.
        Dim results = f.Label3.Text
        f.Button4.PerformClick()
        Assert.Equal("With the demo version you can only make one prediction", Assert.Single(Messages))
        Assert.Equal(results, f.Label3.Text)
    End Sub

    Private Shared Sub AssertDistinctInRange(ByVal numbers As String, ByVal count As Integer, ByVal max As Integer)
        ' Any entry that is not a number makes CInt throw, which fails the test.
        Dim drawn = numbers.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(n) CInt(n)).ToList()
        Assert.Equal(count, drawn.Distinct().Count())
        Assert.All(drawn, Sub(n) Assert.InRange(n, 1, max))
    End Sub

    <Fact>
    Public Sub HelpOpensAndCloses()
        Dim f = Start("Version")
        f.ToolStripLabel1.PerformClick()
        Assert.True(f.RichTextBox1.Visible)
        Assert.Equal("Back", f.ToolStripLabel1.Text)
        Assert.False(f.ToolStripDropDownButton1.Visible)
        f.ToolStripLabel1.PerformClick()
        Assert.False(f.RichTextBox1.Visible)
        Assert.Equal("Help", f.ToolStripLabel1.Text)
        Assert.True(f.ToolStripDropDownButton1.Visible)
    End Sub

    <Fact>
    Public Sub BuyClosesHelpAndOpensItsPage()
        Dim f = Start("Version")
        f.ToolStripLabel1.PerformClick()
        ' Opening Buy while Help is showing must close Help and reset its label.
        f.ToolStripLabel3.PerformClick()
        Assert.False(f.RichTextBox1.Visible)
        Assert.Equal("Help", f.ToolStripLabel1.Text)
        Assert.True(f.RichTextBox2.Visible)
        Assert.Equal("Back", f.ToolStripLabel3.Text)
        Assert.False(f.ToolStripDropDownButton1.Visible)
        f.ToolStripLabel3.PerformClick()
        Assert.False(f.RichTextBox2.Visible)
        Assert.Equal("Buy full version", f.ToolStripLabel3.Text)
        Assert.True(f.ToolStripDropDownButton1.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim f = Start("Version")
        ' Exit disposes the form, so Dispose does not close it again.
        f.ToolStripLabel2.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
