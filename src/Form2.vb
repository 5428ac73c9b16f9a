''' <summary>
''' Closes this form when Button1 is clicked.
''' </summary>
Public Class Form2

#Region " subs "
    ''' <summary>
    ''' Close raises FormClosing first, so a handler there can still cancel the close.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
#End Region

End Class
