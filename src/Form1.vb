''' <summary>
''' Fills a drop-down list, a checked list and a date picker with fixed values, then reads the
''' user's choices back in a series of message boxes before switching to the second tab. Each click
''' of the populate button appends A, B and C again, so repeated clicks duplicate the entries. A
''' masked text box reports rejected input and successful validation, and a menu item closes the
''' form.
''' </summary>
Public Class Form1

    Private Sub btnPopulateDropandCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPopulateDropandCheck.Click
        DateTimePicker1.Value = #12/25/2010 1:00:00 PM#
        ComboBox1.Items.Add("A")
        ComboBox1.Items.Add("B")
        ComboBox1.Items.Add("C")
        CheckedListBox1.Items.Add("A")
        CheckedListBox1.Items.Add("B")
        CheckedListBox1.Items.Add("C")

    End Sub

    Private Sub btnGetDropAndCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDropAndCheck.Click

        'msgbox & progress bar
        MsgBox(ComboBox1.SelectedIndex)
        ' SelectedIndex is -1 when nothing is chosen; indexing Items with -1 would throw, so both
        ' reads are skipped.
        If (ComboBox1.SelectedIndex <> -1) Then
            MsgBox(ComboBox1.Items.Item(ComboBox1.SelectedIndex))
            MsgBox(ComboBox1.SelectedItem)
        End If

        Me.ProgressBar1.Value = 40

        'Loop thru the checked items of the checkbox list
        For Each Item In Me.CheckedListBox1.CheckedItems
            MsgBox(Item)
        Next Item

        'get the date
        MsgBox("date was " & DateTimePicker1.Value.Date)
        'get the numeric up down
        MsgBox("number was " & NumericUpDown1.Value)

        ' Tab indexes are zero-based, so 1 selects the second tab.
        Me.TabControl1.SelectedIndex = 1

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected
        MsgBox("The value was invalid!")
    End Sub

    Private Sub MaskedTextBox1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Validated
        MsgBox("the value was valid!")

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
