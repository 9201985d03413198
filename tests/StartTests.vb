''' <summary>
''' Builds the application's startup object by reflection, has it create its main form, then checks
''' the form's type and title.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensTheSoftwareListWindow()
        ' The type is looked up by name because the application's My.MyApplication class is not
        ' public outside its own assembly.
        Dim appType = GetType(Form2).Assembly.GetType("Swift_Budget_Tool.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' This must run first so that MainForm is set before it is read.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = CType(appType.GetProperty("MainForm", flags).GetValue(app), Form)
        Assert.IsType(Of Form2)(form)
        Assert.Equal("Northwind Design Software List", form.Text)
    End Sub
End Class
