' Both jobs stay in one class: xunit runs classes in parallel, and Mono's Windows Forms
' used from two threads at once crashes or hangs the test host.
Public Class AsciiTest1Tests
    Private Class KeyForm
        Inherits AsciiTest1.Form1

        Public Sub Press(key As Char)
            OnKeyPress(New KeyPressEventArgs(key))
        End Sub
    End Class

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim appType As Type = GetType(AsciiTest1.Form1).Assembly.GetType("AsciiTest1.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim mainForm As Object = appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing)
        Assert.IsType(Of AsciiTest1.Form1)(mainForm)
    End Sub

    <Fact>
    Public Sub KeyPressShowsCharacterAndCode()
        Using form As New KeyForm()
            form.Press("A"c)
            Assert.Equal("A", form.Controls("LabelChar").Text)
            Assert.Equal("65", form.Controls("LabelAsc").Text)
        End Using
    End Sub
End Class
