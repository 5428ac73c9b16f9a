''' <summary>
''' Drives the program's real forms. One class, so that no two tests run windows at once.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Runs action and answers with reply the first T that it opens as a dialog. A T that reply leaves
    ''' open is closed with Abort at the next tick, so that a broken answer fails instead of hanging. Returns the T, if one opened.
    ''' </summary>
    Private Shared Function Answer(Of T As Form)(ByVal action As Action, ByVal reply As Action(Of T)) As T
        ' Shared between the tick handler and the caller; it stays Nothing when no visible T opens
        ' while action runs, which is how the first save in the list test shows that no question
        ' was asked.
        Dim dialog As T = Nothing
        ' A Windows Forms timer ticks on the UI thread while a message loop runs, so its ticks
        ' fire inside the modal loop that action's ShowDialog starts.
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick, Sub()
                                       If dialog IsNot Nothing Then
                                           ' Every tick after the reply sets Abort again; this
                                           ' only matters if the reply left the dialog open, and
                                           ' it stops when the timer is disposed.
                                           dialog.DialogResult = DialogResult.Abort
                                       Else
                                           ' Only visible forms count, so a T that has been
                                           ' created but not yet shown is not taken before
                                           ' ShowDialog displays it.
                                           dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                           If dialog IsNot Nothing Then reply(dialog)
                                       End If
                                   End Sub
            timer.Start()
            action()
        End Using
        Return dialog
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal button As String)
        ' Controls looks up a name among the form's direct children only, and PerformClick raises
        ' Click as a user's click would, so a button's DialogResult closes its form.
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    Private Shared Sub PressEscape(ByVal form As Form)
        ' &H100 is WM_KEYDOWN; PreProcessMessage sends it through the form's key preprocessing, as
        ' a real Escape key press would.
        form.PreProcessMessage(Message.Create(form.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero))
    End Sub

    <Fact>
    Public Sub SaveGraphQuestionClosesWithTheResultOfEachAnswer()
        ' A new Form3 for each answer, so one result cannot carry into the next.
        Dim ask = Function(reply As Action(Of Form3)) As DialogResult
                      Using question As New Form3
                          Dim result As DialogResult
                          Answer(Sub() result = question.ShowDialog(), reply)
                          Return result
                      End Using
                  End Function
        Assert.Equal(DialogResult.Yes, ask(Sub(f) Click(f, "Button1")))
        Assert.Equal(DialogResult.No, ask(Sub(f) Click(f, "Button2")))
        Assert.Equal(DialogResult.Cancel, ask(Sub(f) Click(f, "Button3")))
        Assert.Equal(DialogResult.Cancel, ask(AddressOf PressEscape))
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindow()
        ' Invoking the entry point runs the program's message loop; closing the first visible
        ' Form1 ends that loop so the call returns.
        Dim main As Form1 = Answer(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}), Sub(f As Form1) f.Close())
        Assert.NotNull(main)
    End Sub

    <Fact>
    Public Sub SaveGraphAddsOverwritesOrLeavesTheListByTheAnswer()
        Using main As New Form1
            main.Show()
            Dim list = CType(main.Controls("ListBox1"), ListBox)
            Dim save = Function(graph As String, reply As Action(Of Form3)) As Form3
                           main.Controls("TextBox1").Text = graph
                           Return Answer(Sub() Click(main, "Button1"), reply)
                       End Function
            Dim yes As Action(Of Form3) = Sub(f) Click(f, "Button1")

            Assert.Null(save("A", yes)) ' no current graph: added without the question
            ' After A was added it became the selection, so now Form3 asks.
            Assert.NotNull(save("B", yes))
            list.SelectedIndex = 0
            ' Yes appends C even though entry 0 is selected, and selects the new index 2.
            save("C", yes)
            Assert.Equal({"A", "B", "C"}, list.Items.Cast(Of String)())
            Assert.Equal(2, list.SelectedIndex)

            list.SelectedIndex = 1
            save("D", Sub(f) Click(f, "Button2"))
            Assert.Equal({"A", "D", "C"}, list.Items.Cast(Of String)())
            Assert.Equal(1, list.SelectedIndex)

            save("E", Sub(f) Click(f, "Button3"))
            Assert.Equal({"A", "D", "C"}, list.Items.Cast(Of String)())
            Assert.Equal(1, list.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindowWithItsTextAndCloseClosesIt()
        Using main As New Form1
            main.Show()
            Dim shown As String = Nothing
            Dim help As Form2 = Answer(Sub() Click(main, "Button2"), Sub(f As Form2)
                                                                           ' The label is read inside the reply because the
                                                                           ' dialog is closed once the reply returns.
                                                                           shown = f.Controls("Label9").Text
                                                                           Click(f, "Button1")
                                                                       End Sub)
            Dim text As String = New System.ComponentModel.ComponentResourceManager(GetType(Form2)).GetString("Label9.Text")
            Assert.False(String.IsNullOrWhiteSpace(text))
            Assert.Equal(text, shown)
            ' Cancel is the result a modal form gives when it is closed without another result, so
            ' the help window closed itself before the Abort fallback was needed.
            Assert.Equal(DialogResult.Cancel, help.DialogResult)
        End Using
    End Sub

End Class
