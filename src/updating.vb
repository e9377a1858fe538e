''' <summary>
''' Form whose button shows the default Form2 instance; clicking Label1 does nothing.
''' </summary>
Public Class updating
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub
End Class
