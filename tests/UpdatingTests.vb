''' <summary>
''' Tests the updating form. Its Button1 must keep exactly one Form2 open across repeated clicks,
''' and application startup must make updating the main form.
''' </summary>
Public Class UpdatingTests
    <Fact>
    Public Sub OpenButtonShowsOneForm2()
        Dim dialog As New updating()
        dialog.Show()
        Dim open = CType(dialog.Controls("Button1"), Button)
        open.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form2)())
        ' The second click must reuse the open Form2, not add another.
        open.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form2)())
        Application.OpenForms.OfType(Of Form2)().Single().Close()
        dialog.Close()
    End Sub

    <Fact>
    Public Sub StartMakesUpdatingTheMainForm()
        Dim appType = GetType(updating).Assembly.GetType("Windows_Panel.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType)
        ' OnCreateMainForm is non-public, so reflection invokes it to set MainForm.
        appType.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        Assert.IsType(Of updating)(app.ApplicationContext.MainForm)
    End Sub
End Class
