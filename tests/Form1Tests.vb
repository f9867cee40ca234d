Imports Xunit

Public Class Form1Tests
    ' The user's job: Host and Count, press Test, read ALL, OK and ERROR; a second run starts again.
    <Fact>
    Public Sub PingsTheHostCountTimesAndShowsTheResults()
        Using form As New web_test.Form1()
            form.Show()
            Assert.Equal({"ALL=3 (100%)", "OK=3 (100%)", "ERROR=0 (0%)"}, RunTest(form, "3"))
            Assert.Equal({"ALL=2 (100%)", "OK=2 (100%)", "ERROR=0 (0%)"}, RunTest(form, "2"))
        End Using
    End Sub

    Private Shared Function RunTest(form As Form, count As String) As String()
        form.Controls("TextBox1").Text = "localhost"
        form.Controls("TextBox3").Text = count
        Dim test As Control = form.Controls("Button1")
        CType(test, Button).PerformClick()
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Application.DoEvents()
        Loop Until test.Enabled OrElse Date.Now > deadline
        Return form.Controls("TextBox2").Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function
End Class
