Public Class Form1

#Region " subs "
    ''' <summary>
    ''' Saves this graph. Form3 asks whether to add it to the list or to overwrite the current graph,
    ''' the selected entry; where none is selected there is no current graph, so it is added without asking.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim answer As DialogResult = DialogResult.Yes
        If ListBox1.SelectedIndex >= 0 Then answer = Form3.ShowDialog(Me)
        Select Case answer
            Case DialogResult.Yes
                ListBox1.SelectedIndex = ListBox1.Items.Add(TextBox1.Text)
            Case DialogResult.No
                ListBox1.Items(ListBox1.SelectedIndex) = TextBox1.Text
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.ShowDialog(Me)
    End Sub
#End Region

End Class
