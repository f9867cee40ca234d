Imports Xunit

Public Class Form1Tests
    ' The user's job: Host and Count, press Test, read ALL, OK and ERROR; a second run starts again.
    <Fact>
    Public Sub PingsTheHostCountTimesAndShowsTheResults()
        Using form As New web_test.Form1()
            form.Show()
            Assert.Equal({"ALL=3 (100%)", "OK=3 (100%)", "ERROR=0 (0%)"}, RunTest(form, "localhost", "3"))
            Assert.Equal({"ALL=2 (100%)", "OK=2 (100%)", "ERROR=0 (0%)"}, RunTest(form, "localhost", "2"))
            ' More pings than the test thread's stack held while each ping called the next.
            Assert.Equal({"ALL=10000 (100%)", "OK=10000 (100%)", "ERROR=0 (0%)"}, RunTest(form, "localhost", "10000"))
        End Using
    End Sub

    ' A host that Send throws on (Mono's Ping takes no IPv6 address) counts as ERROR; a count that is
    ' not a whole number above zero leaves the form as it was.
    <Fact>
    Public Sub CountsAFailedSendAsErrorAndIgnoresABadCount()
        Using form As New web_test.Form1()
            form.Show()
            Assert.Equal({"ALL=2 (100%)", "OK=0 (0%)", "ERROR=2 (100%)"}, RunTest(form, "::1", "2"))
            For Each count In {"x", "0"}
                form.Controls("TextBox3").Text = count
                CType(form.Controls("Button1"), Button).PerformClick()
                Assert.True(form.Controls("Button1").Enabled)
                Assert.False(CType(form.Controls("TextBox3"), TextBox).ReadOnly)
            Next
        End Using
    End Sub

    Private Shared Function RunTest(form As Form, host As String, count As String) As String()
        form.Controls("TextBox1").Text = host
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
