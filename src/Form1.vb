''' <summary>
''' Drives a lottery-number "prediction" window that allows one prediction per user, tracked by a
''' marker in a text file in the user's Documents folder. On load, the first line of that file is
''' read into Label6. If that line equals "Version demo", a prediction was already made, so the
''' candle picture is shown at once and the user is warned. Two arrow buttons step an image carousel
''' through 18 resources, with Label1 holding the current position. Lighting the candle makes
''' PictureBox1 visible, which Button4 requires before it rechecks the marker, appends to the file,
''' picks an action from ListBox1 and draws numbers for the game named on the drop-down button.
''' Toolstrip labels toggle the help and purchase panels and exit the application.
''' </summary>
Public Class Form1

    Private Sub Form1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox6.Image = My.Resources._07
        ' Both files are loaded by relative path, so they are resolved against the current working
        ' directory, which need not be the executable's folder.
        RichTextBox1.LoadFile("Help.rtf")
        RichTextBox2.LoadFile("Buy.rtf")
        'Нельзя сделать 2 прогноза. В данной версии. Следите в последующих обновлениях
        Dim Cheсk As String = ""
        ' File number 1 is also used by Button4, so it must be closed before that routine opens
        ' it. Opening for Input requires Dat.ric to exist already; otherwise FileOpen throws.
        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Dat.ric", OpenMode.Input)
        ' Only the first line is read; LineInput returns it without its line terminator, and
        ' Label6 holds it for the comparison below.
        Cheсk = LineInput(1)
        Label6.Text = Cheсk
        ' Only an exact match counts as already used. Any other first line, including one with
        ' extra trailing spaces, takes the Else branch.
        If Label6.Text = "Version demo" Then
            MsgBox("This is a demo version" & vbLf & "You've made " & ChrW(&H200B) & ChrW(&H200B) & "a prediction at a later time. You can not make another", MsgBoxStyle.Exclamation)
            ' Showing the candle here makes Button3 report it as already lit. It also lets Button4
            ' get past its candle check to the marker check, which then refuses.
            PictureBox1.Visible = True
        Else
            MsgBox("This is a demo version" & vbLf & "You can only make one prediction", MsgBoxStyle.Exclamation)
        End If
        ' Closing here frees file number 1 for the later FileOpen calls in Button4_Click.
        FileClose(1)

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

    End Sub

    Public Sub New()

        ' Этот вызов является обязательным.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Steps the carousel forward one position, wrapping 18 back to 1. Label1.Text + 1 relies on
    ''' late-bound conversion: "5" + 1 converts the string to a number, giving 6, stored back as
    ''' "6". Only "18" is checked for wrapping, so the text must already be a whole number from 1 to
    ''' 18.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Label1.Text = "18" Then
            Label1.Text = "1"
        Else
            Label1.Text = Label1.Text + 1
        End If
        ' Val turns the label back into a number, and each position maps to the resource with the
        ' same two-digit name, e.g. 9 to _09. A value outside 1 to 18 matches no Case and leaves
        ' the picture unchanged.
        Select Case CInt(Val(Label1.Text))
            Case 1
                PictureBox6.Image = My.Resources._01
            Case 2
                PictureBox6.Image = My.Resources._02
            Case 3
                PictureBox6.Image = My.Resources._03
            Case 4
                PictureBox6.Image = My.Resources._04
            Case 5
                PictureBox6.Image = My.Resources._05
            Case 6
                PictureBox6.Image = My.Resources._06
            Case 7
                PictureBox6.Image = My.Resources._07
            Case 8
                PictureBox6.Image = My.Resources._08
            Case 9
                PictureBox6.Image = My.Resources._09
            Case 10
                PictureBox6.Image = My.Resources._10
            Case 11
                PictureBox6.Image = My.Resources._11
            Case 12
                PictureBox6.Image = My.Resources._12
            Case 13
                PictureBox6.Image = My.Resources._13
            Case 14
                PictureBox6.Image = My.Resources._14
            Case 15
                PictureBox6.Image = My.Resources._15
            Case 16
                PictureBox6.Image = My.Resources._16
            Case 17
                PictureBox6.Image = My.Resources._17
            Case 18
                PictureBox6.Image = My.Resources._18
        End Select
    End Sub

    ''' <summary>
    ''' Mirror of Button1_Click: "1" wraps to "18", otherwise "6" - 1 gives "5". The Select below
    ''' must be kept in step with the one in Button1_Click when images are added or removed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Label1.Text = "1" Then
            Label1.Text = "18"
        Else
            Label1.Text = Label1.Text - 1
        End If
        Select Case CInt(Val(Label1.Text))
            Case 1
                PictureBox6.Image = My.Resources._01
            Case 2
                PictureBox6.Image = My.Resources._02
            Case 3
                PictureBox6.Image = My.Resources._03
            Case 4
                PictureBox6.Image = My.Resources._04
            Case 5
                PictureBox6.Image = My.Resources._05
            Case 6
                PictureBox6.Image = My.Resources._06
            Case 7
                PictureBox6.Image = My.Resources._07
            Case 8
                PictureBox6.Image = My.Resources._08
            Case 9
                PictureBox6.Image = My.Resources._09
            Case 10
                PictureBox6.Image = My.Resources._10
            Case 11
                PictureBox6.Image = My.Resources._11
            Case 12
                PictureBox6.Image = My.Resources._12
            Case 13
                PictureBox6.Image = My.Resources._13
            Case 14
                PictureBox6.Image = My.Resources._14
            Case 15
                PictureBox6.Image = My.Resources._15
            Case 16
                PictureBox6.Image = My.Resources._16
            Case 17
                PictureBox6.Image = My.Resources._17
            Case 18
                PictureBox6.Image = My.Resources._18
        End Select
    End Sub

    ''' <summary>
    ''' Lighting the candle simply makes PictureBox1 visible. The message appears only when it was
    ''' already visible, and the assignment runs either way, so nothing here ever hides it again.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (PictureBox1.Visible = True) Then
            MsgBox("You can not light another candle with the demo version" & vbLf & _
                 "With the full version you can light up 10 candles per Facilitator", MsgBoxStyle.OkOnly, "Demo version")
        End If
        PictureBox1.Visible = True
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Produces the single allowed prediction. The candle check comes first, then the marker check,
    ''' and the marker is written before any drawing, so an exception later in this method still
    ''' leaves the prediction counted as used.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim choice As Integer
        Dim numero As Integer
        Dim Mega As Integer
        Dim cantidad As Integer
        Dim arr() As Integer
        Dim s() As Integer
        Dim code As String = ""

        'Защита программного обеспечения от несанкционированного использования
        If PictureBox1.Visible = False Then
            MsgBox("You have not lit a candle", MsgBoxStyle.Information)
        Else
            'Проверка наличия файла на компе
            FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Dat.ric", OpenMode.Input)
            ' Re-reads the marker at click time instead of trusting Label6 from load, so a second
            ' click in the same session sees the append made by the first.
            code = LineInput(1)
            Label6.Text = code
            If Label6.Text = "Version demo" Then
                FileClose(1)
                MsgBox("With the demo version you can only make one prediction", MsgBoxStyle.Exclamation)
            Else
                FileClose(1)

                FileClose(1)
                ' Append mode adds " demo" at the end of the file, while the check reads only the
                ' first line. A first line of "Version" therefore becomes "Version demo" only when
                ' no line break follows it in the file.
                FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Dat.ric", OpenMode.Append)
                Print(1, " " & "demo")

                FileClose(1)
                ' Randomize with no argument reseeds the generator from the system timer.
                Randomize()
                ' Yields 0 to ListBox1.Items.Count - 1, one index for each ListBox1 item.
                choice = Int(ListBox1.Items.Count * Rnd())
                Label4.Text = "You must do the following action:"
                ' Items(choice) returns an Object that is converted for the label. With an empty
                ' ListBox1, Count is 0, choice is 0, and this indexing throws.
                Label5.Text = ListBox1.Items(choice)

                'Recipe
                Randomize()
                ' This is the Int((upper - lower + 1) * Rnd() + lower) form with bounds 1 and 3,
                ' so choice becomes 1, 2 or 3.
                choice = Int((3 - 1 + 1) * Rnd() + 1)

                'lottery
                Select Case ToolStripDropDownButton1.Text
                    ' Matched against the exact text set by the three menu handlers at the end of
                    ' the class. Any other text matches no Case, leaving Label2 and Label3
                    ' unchanged so only the action is shown.
                    Case "Mega Millions"
                        ' Mega is the size of the number pool and cantidad is how many distinct
                        ' numbers to draw. Both arrays are used from index 1, and index 0 is left
                        ' unused.
                        Mega = 56
                        cantidad = 5
                        Label2.Text = ""
                        Label3.Text = ""
                        ReDim arr(cantidad)
                        ' s is a taken-flag table indexed by number, where a nonzero entry means
                        ' that number was already drawn. It is sized by the main pool only, so the
                        ' second pool drawn later must not be larger (46 here, under 56).
                        ReDim s(Mega)
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label01:
                            Randomize()
                            ' Rnd returns a value in [0, 1), so Int(56 * Rnd() + 1) lands in 1 to
                            ' 56; for example, Rnd = 0.5 gives Int(29) = 29.
                            numero = Int(Mega * Rnd() + 1)
                            ' A repeated number jumps back and redraws until an unused one comes
                            ' up, so the drawn numbers are distinct. A free number remains because
                            ' cantidad is below Mega.
                            If s(numero) <> 0 Then
                                GoTo label01
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        Label2.Text = "Winning numbers in Mega Millions:"
                        For j As Integer = 1 To cantidad
                            ' Both operands are strings here, so + concatenates, building a line
                            ' such as "  12  40  3  51  7".
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next
                        ' The bonus draw reuses arr and s, clearing them only up to the new,
                        ' smaller bounds. That is enough because numbers above 46 can no longer be
                        ' drawn.
                        Mega = 46
                        cantidad = 1
                        Label3.Text = Label3.Text + "      Mega Ball:"
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label02:
                            Randomize()
                            numero = Int(Mega * Rnd() + 1)
                            If s(numero) <> 0 Then
                                GoTo label02
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        For j As Integer = 1 To cantidad
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next
                        ' Exit Select ends the block here; a VB Case never falls into the next one
                        ' anyway.
                        Exit Select

                    Case "Power Ball"
                        ' Same two-stage draw as Mega Millions, with a 59-number main pool
                        ' followed by a 39-number second pool.
                        Mega = 59
                        cantidad = 5
                        Label2.Text = ""
                        Label3.Text = ""
                        ReDim arr(cantidad)
                        ReDim s(Mega)
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label03:
                            Randomize()
                            numero = Int(Mega * Rnd() + 1)
                            If s(numero) <> 0 Then
                                GoTo label03
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        Label2.Text = "Wining numbers in Power Ball:"
                        For j As Integer = 1 To cantidad
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next
                        ' 39 fits within the 59 slots s was sized with, so the flag table needs no
                        ' resizing for this draw.
                        Mega = 39
                        cantidad = 1
                        Label3.Text = Label3.Text + "      Powerball:"
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label04:
                            Randomize()
                            numero = Int(Mega * Rnd() + 1)
                            If s(numero) <> 0 Then
                                GoTo label04
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        For j As Integer = 1 To cantidad
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next

                    Case "Euro Millions"
                        ' Draws 5 numbers from 50, then 2 stars from 11.
                        Mega = 50
                        cantidad = 5
                        Label2.Text = ""
                        Label3.Text = ""
                        ReDim arr(cantidad)
                        ReDim s(Mega)
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label05:
                            Randomize()
                            numero = Int(Mega * Rnd() + 1)
                            If s(numero) <> 0 Then
                                GoTo label05
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        Label2.Text = "Winning numbers in Euro Millions:"
                        For j As Integer = 1 To cantidad
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next
                        Mega = 11
                        ' With two stars, the flag table keeps the second star from repeating the
                        ' first. arr still has indexes up to 5, so reusing it for two values fits.
                        cantidad = 2
                        Label3.Text = Label3.Text + "      Stars:"
                        For i As Integer = 1 To cantidad 'numeros enteros
                            arr(i) = 0
                        Next
                        For k As Integer = 1 To Mega
                            s(k) = 0
                        Next
                        For i As Integer = 1 To cantidad
label06:
                            Randomize()
                            numero = Int(Mega * Rnd() + 1)
                            If s(numero) <> 0 Then
                                GoTo label06
                            End If
                            s(numero) = numero
                            arr(i) = numero
                        Next
                        For j As Integer = 1 To cantidad
                            Label3.Text = Label3.Text + "  " + arr(j).ToString
                        Next
                End Select

            End If

        End If

    End Sub
    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripDropDownButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Application.Exit closes all open forms and ends the message loop.
    ''' </summary>
    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Toggles the help panel. Opening it first hides the purchase panel and resets that label, so
    ''' only one overlay shows at a time. The game selector is hidden while help is shown, so the
    ''' game cannot be changed behind the panel.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        ToolStripLabel3.Text = "Buy full version"
        RichTextBox2.Visible = False
        If RichTextBox1.Visible = True Then
            ToolStripLabel1.Text = "Help"
            RichTextBox1.Visible = False
            ToolStripDropDownButton1.Visible = True
        Else
            ToolStripLabel1.Text = "Back"
            ' BringToFront raises the panel above the other controls sharing its area before it is
            ' made visible.
            RichTextBox1.BringToFront()
            RichTextBox1.Visible = True
            ToolStripDropDownButton1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of the help toggle for the purchase panel. It resets the help label and hides
    ''' help first, keeping the same one-overlay rule.
    ''' </summary>
    Private Sub ToolStripLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel3.Click

        ToolStripLabel1.Text = "Help"
        RichTextBox1.Visible = False
        If RichTextBox2.Visible Then
            ToolStripLabel3.Text = "Buy full version"
            RichTextBox2.Visible = False
            ToolStripDropDownButton1.Visible = True
        Else
            ToolStripLabel3.Text = "Back"
            RichTextBox2.BringToFront()
            RichTextBox2.Visible = True
            ToolStripDropDownButton1.Visible = False
            ' The second argument asks Navigate to open the page in a new window rather than
            ' inside WebBrowser1.
            WebBrowser1.Navigate("http://www.vendor.example/buyrico10.html", True)
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub ToolStripTextBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2.TextChanged

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
    Private Sub ToolStripDropDownButton1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    ''' <summary>
    ''' Sets the caption that Button4's Select Case matches, so this string must stay identical to
    ''' the Case label there. The image only changes the button's look.
    ''' </summary>
    Private Sub MegaMillionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegaMillionsToolStripMenuItem.Click

        ToolStripDropDownButton1.Text = "Mega Millions"
        ToolStripDropDownButton1.Image = My.Resources.MM
    End Sub

    ''' <summary>
    ''' Same pairing, here with the "Power Ball" case in Button4_Click.
    ''' </summary>
    Private Sub PowerBallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerBallToolStripMenuItem.Click

        ToolStripDropDownButton1.Text = "Power Ball"
        ToolStripDropDownButton1.Image = My.Resources.PB

    End Sub

    ''' <summary>
    ''' Same pairing, here with the "Euro Millions" case in Button4_Click.
    ''' </summary>
    Private Sub EuroMillionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EuroMillionsToolStripMenuItem.Click

        ToolStripDropDownButton1.Text = "Euro Millions"
        ToolStripDropDownButton1.Image = My.Resources.EM
    End Sub
End Class
