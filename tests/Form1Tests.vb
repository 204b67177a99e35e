Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives Form1 through the same clicks and focus changes a user would make, and checks both the
''' controls' state and the text of every message box the form shows.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Runs the action while a timer closes each message box that it opens, and returns their texts.
    ''' </summary>
    Private Shared Function MessagesShownBy(ByVal action As Action) As List(Of String)
        Dim messages As New List(Of String)
        ' A Windows Forms timer only ticks while a message loop runs. A modal message box runs its
        ' own loop, so the timer still fires during the blocked call, closes the box, and lets the
        ' action continue.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' Message box windows are matched as types nested inside
                                    ' MessageBox. ToList takes a snapshot first, because closing a
                                    ' form changes OpenForms while it is being enumerated.
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().DeclaringType Is GetType(MessageBox)).ToList()
                                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            ' Disposing the timer stops it, even when the action throws, so it cannot close boxes
            ' belonging to a later test.
            closer.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>
    ''' Shows a new Form1 to the test, and closes it whatever the test's outcome.
    ''' </summary>
    Private Shared Sub OnShownForm1(ByVal test As Action(Of Form1))
        Dim form As New Form1
        form.Show()
        Try
            test(form)
        Finally
            ' The close goes through the helper so any box raised while closing is dismissed
            ' instead of hanging the test. It is skipped when the test has already disposed the
            ' form, as the File, Exit test does.
            If Not form.IsDisposed Then MessagesShownBy(AddressOf form.Close)
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensForm1AsMainWindowAndRunsUntilItCloses()
        Dim opened As Form = Nothing
        ' Main blocks inside the message loop of its main form, so this timer is started first and
        ' fires from inside that loop.
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                     watcher.Stop()
                                     opened = Application.OpenForms(0)
                                     ' BeginInvoke queues the close until after this tick returns.
                                     ' Closing the main form ends the loop, which lets Main
                                     ' return.
                                     opened.BeginInvoke(New MethodInvoker(AddressOf opened.Close))
                                 End Sub
        watcher.Start()
        MessagesShownBy(Sub() Week7TuesControls.My.MyApplication.Main(New String() {}))
        Assert.IsType(Of Form1)(opened)
        Assert.Equal("Some Controls", opened.Text)
        Assert.True(opened.IsDisposed)
    End Sub

    <Fact>
    Public Sub PopulateBoxesAppendsABCAndSetsTheDate()
        OnShownForm1(Sub(form)
                         form.btnPopulateDropandCheck.PerformClick()
                         Assert.Equal({"A", "B", "C"}, form.ComboBox1.Items.Cast(Of String)())
                         Assert.Equal({"A", "B", "C"}, form.CheckedListBox1.Items.Cast(Of String)())
                         Assert.Equal(New Date(2010, 12, 25, 13, 0, 0), form.DateTimePicker1.Value)
                         form.btnPopulateDropandCheck.PerformClick()
                         ' A second click appends the same three items again instead of replacing
                         ' them, so each list grows to six.
                         Assert.Equal({"A", "B", "C", "A", "B", "C"}, form.ComboBox1.Items.Cast(Of String)())
                         Assert.Equal({"A", "B", "C", "A", "B", "C"}, form.CheckedListBox1.Items.Cast(Of String)())
                     End Sub)
    End Sub

    <Fact>
    Public Sub GetDropDownAndCheckboxListShowsChoicesAndMovesOn()
        OnShownForm1(Sub(form)
                         form.btnPopulateDropandCheck.PerformClick()
                         form.ComboBox1.SelectedIndex = 1
                         form.CheckedListBox1.SetItemChecked(2, True)
                         Dim messages = MessagesShownBy(AddressOf form.btnGetDropAndCheck.PerformClick)
                         ' Index 1 gives "1" and then two "B" messages, and the single checked
                         ' item gives "C". The date text is built by concatenating a Date, so it
                         ' uses the same culture formatting as the form.
                         Assert.Equal({"1", "B", "B", "C", "date was " & #12/25/2010#, "number was 1"}, messages)
                         Assert.Equal(40, form.ProgressBar1.Value)
                         Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
                     End Sub)
    End Sub

    <Fact>
    Public Sub GetDropDownAndCheckboxListWithNothingChosenShowsThree()
        OnShownForm1(Sub(form)
                         Dim messages = MessagesShownBy(AddressOf form.btnGetDropAndCheck.PerformClick)
                         ' With nothing chosen, only the index -1 is reported, and the picker
                         ' still holds its default, today's date.
                         Assert.Equal({"-1", "date was " & Today, "number was 1"}, messages)
                     End Sub)
    End Sub

    <Fact>
    Public Sub PhoneFieldRejectsALetterAndValidatesOnLeaving()
        OnShownForm1(Sub(form)
                         ' The masked box needs focus so that moving focus to NumericUpDown1
                         ' afterwards raises its validation message.
                         form.MaskedTextBox1.Focus()
                         Assert.Equal({"The value was invalid!"}, MessagesShownBy(Sub() form.MaskedTextBox1.Text = "a"))
                         Assert.Equal({"the value was valid!"}, MessagesShownBy(Sub() form.NumericUpDown1.Focus()))
                     End Sub)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        OnShownForm1(Sub(form)
                         MessagesShownBy(AddressOf form.ExitToolStripMenuItem.PerformClick)
                         ' A disposed form shows that Exit closed the window. It also makes the
                         ' cleanup in OnShownForm1 skip its own close.
                         Assert.True(form.IsDisposed)
                     End Sub)
    End Sub
End Class
