Public Class UpdatingTests
    <Fact>
    Public Sub OpenButtonShowsOneForm2()
        Dim dialog As New updating()
        dialog.Show()
        Dim open = CType(dialog.Controls("Button1"), Button)
        open.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form2)())
        open.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form2)())
        Application.OpenForms.OfType(Of Form2)().Single().Close()
        dialog.Close()
    End Sub
End Class
