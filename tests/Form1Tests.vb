''' <summary>
''' Runs Form1 as the program shows it; Answer presses its AcceptButton (Enter). InputBox and
''' MessageBox are modal forms, so a timer finds each one among the open forms: an InputBox gets
''' the next answer (Nothing presses Cancel), and a MessageBox's text is kept in Messages before it
''' is closed.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Collects the text of each message box that Answer closes; xUnit creates a new test-class
    ''' instance per test, so each test starts with an empty list.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)

    Private Shared Function ShowForm() As Form1
        ' The expected strings such as "56.3 %", and the refusal of "2.5", assume
        ' invariant-culture number formatting and parsing whatever the machine's culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Pressing the form's AcceptButton blocks inside each modal dialog's message loop, and that
    ''' loop still raises the timer's Tick on the UI thread, so the handler can answer dialogs while
    ''' the click is in progress.
    ''' </summary>
    Private Sub Answer(form As Form1, ParamArray answers As String())
        Dim queue As New Queue(Of String)(answers)
        Dim handled As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        ' The dialog stays open until its click is processed, so HashSet.Add
                        ' returning False stops later ticks from answering the same dialog twice.
                        If open Is form OrElse Not open.Visible OrElse Not handled.Add(open) Then Continue For
                        Dim box As TextBox = open.Controls.OfType(Of TextBox)().FirstOrDefault()
                        If box Is Nothing Then
                            ' A dialog without a TextBox is treated as a message box, and its text
                            ' is read from the private instance field named msgbox_text through
                            ' reflection.
                            Messages.Add(CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)))
                            open.Close()
                        Else
                            ' Running out of answers behaves like passing Nothing, which presses
                            ' Cancel.
                            Dim reply As String = If(queue.Count = 0, Nothing, queue.Dequeue())
                            If reply Is Nothing Then
                                CType(open.CancelButton, Button).PerformClick()
                            Else
                                box.Text = reply
                                CType(open.AcceptButton, Button).PerformClick()
                            End If
                        End If
                    Next
                End Sub
            timer.Start()
            ' This returns only after every dialog the click opened has closed, so the timer is
            ' still running for all of them.
            CType(form.AcceptButton, Button).PerformClick()
        End Using
        ' Every supplied answer must have been consumed by a prompt.
        Assert.Empty(queue)
    End Sub

    Private Shared Function Items(form As Form1, name As String) As String()
        Return CType(form.Controls(name), ListBox).Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    Private Shared Function Results(form As Form1) As String()
        ' The order is total rooms, occupied, vacant, then occupancy rate.
        Return {"TextBoxTotalRooms", "TextBoxTotalOccupied", "TextBoxTotalVacant", "TextBoxOccRate"}.Select(Function(name) form.Controls(name).Text).ToArray()
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Using form As Form1 = ShowForm()
            Assert.Equal("Galaxy Hotel Occupancy Calculator", form.Text)
            Assert.Equal(2, form.Controls.OfType(Of ListBox)().Count())
            Assert.Equal(4, form.Controls.OfType(Of TextBox)().Count())
            Assert.Equal({"Clear", "EXIT", "I would like to enter numbers"}, form.Controls.OfType(Of Button)().Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub EnterListsEachFloorAndShowsTotals()
        Using form As Form1 = ShowForm()
            ' Fourteen answers make seven occupied/vacant pairs: occupied sums to 45 and vacant to
            ' 35, giving a total of 80, and 45/80 = 0.5625 displays as "56.3 %".
            Answer(form, "10", "5", "8", "2", "6", "4", "9", "1", "7", "3", "5", "5", "0", "15")
            Assert.Empty(Messages)
            Assert.Equal({"10", "8", "6", "9", "7", "5", "0"}, Items(form, "ListBoxOccupied"))
            Assert.Equal({"5", "2", "4", "1", "3", "5", "15"}, Items(form, "ListBoxVacant"))
            Assert.Equal({"80", "45", "35", "56.3 %"}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFormAndTheSums()
        Using form As Form1 = ShowForm()
            ' Floor 2's cancelled occupied answer and empty vacant answer are refused, so only
            ' floor 1 is added.
            Answer(form, "3", "1", Nothing, "")
            CType(form.CancelButton, Button).PerformClick()
            Assert.Empty(Items(form, "ListBoxOccupied"))
            Assert.Empty(Items(form, "ListBoxVacant"))
            Assert.Equal({"", "", "", ""}, Results(form))
            ' The result is 4 rooms rather than 8, which shows that Clear reset the running sums;
            ' 2/4 displays as "50.0 %".
            Answer(form, "2", "2", Nothing, "")
            Assert.Equal({"4", "2", "2", "50.0 %"}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim form As Form1 = ShowForm()
        CType(form.Controls("ButtonExit"), Button).PerformClick()
        ' Closing a form that was shown non-modally disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    ' Each refused answer on floor 2 ends the prompts with its message; floor 1 still counts.
    <Theory>
    <InlineData("Please input something", Nothing, "1")>
    <InlineData("Input should be numeric", "many", "1")>
    <InlineData("Should be a positive number", "-5", "10")>
    <InlineData("Should be a positive number", "5", "-10")>
    <InlineData("Input should be numeric", "5", "2.5")>
    Public Sub RefusedAnswerEndsThePrompts(message As String, occupied As String, vacant As String)
        Using form As Form1 = ShowForm()
            Answer(form, "3", "1", occupied, vacant)
            Assert.Equal({message}, Messages)
            Assert.Equal({"3"}, Items(form, "ListBoxOccupied"))
            ' Only floor 1 counts here: 3 + 1 = 4 rooms, and 3/4 displays as "75.0 %".
            Assert.Equal({"4", "3", "1", "75.0 %"}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub NoRoomsLeavesTheResultsEmpty()
        Using form As Form1 = ShowForm()
            ' Seven floors of zero rooms give a total of 0, so a message replaces the rate and the
            ' result boxes stay blank.
            Answer(form, Enumerable.Repeat("0", 14).ToArray())
            Assert.Equal({"There are no rooms in the inn"}, Messages)
            Assert.Equal({"", "", "", ""}, Results(form))
        End Using
    End Sub

End Class
