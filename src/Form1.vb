' Pings the host in TextBox1 as many times as TextBox3 says, shows progress on Form2, then writes
' totals and percentages of good and failed replies to TextBox2. Button1 checks the count, locks
' the inputs and starts Timer1, whose tick calls web_test in a loop; each call stores one result
' at index.
Imports System.Net.NetworkInformation
Public Class Form1
    Dim count As Integer = 100
    Dim results(1000000000) As Boolean
    Dim index As Integer = 0
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' TryParse sets count to 0 when the text is not a number, so both bad text and values
        ' below 1 leave before any form state changes.
        If Not Integer.TryParse(TextBox3.Text, count) OrElse count < 1 Then Exit Sub
        Form2.ProgressBar1.Style = ProgressBarStyle.Marquee
        Form2.Show()
        Me.WindowState = FormWindowState.Minimized
        TextBox1.ReadOnly = True
        TextBox3.ReadOnly = True
        Button1.Enabled = False
        Form2.ProgressBar1.Maximum = count
        Timer1.Start()
    End Sub
    Private Sub web_test()
        Dim pinger As Ping = New Ping
        Try
            ' Replies get a 100 ms timeout, and any exception, such as an unknown host, counts as
            ' a failure.
            Dim reply As PingReply = pinger.Send(TextBox1.Text, 100)
            If reply.Status = IPStatus.Success Then
                results(index) = True
            Else
                results(index) = False
            End If
        Catch ex As Exception
            results(index) = False
        End Try
        pinger.Dispose()
        Try
            index += 1
            Form2.ProgressBar1.Style = ProgressBarStyle.Blocks
            Form2.ProgressBar1.Value = index
        Catch ex As Exception

        End Try
        If index = count Then
            Form2.Close()
            Me.WindowState = FormWindowState.Normal
            ' Resetting index lets the next run overwrite results from the start.
            index = 0
            TextBox1.ReadOnly = False
            TextBox3.ReadOnly = False
            Button1.Enabled = True
            Form2.ProgressBar1.Value = index
            Dim off As Integer = 0
            For i = 0 To count - 1
                If results(i) = False Then
                    off += 1
                End If
            Next
            Dim con As Integer = count
            For i = 0 To count - 1
                If results(i) = False Then
                    con -= 1
                End If
            Next
            ' Converting to Integer rounds the result, so 2 failures out of 3 gives 66.67, shown
            ' as 67.
            Dim offp As Integer = (off / count) * 100
            Dim conp As Integer = (con / count) * 100
            Dim enter As String = My.Resources.enter
            TextBox2.Text = "ALL=" & count.ToString & " (100%)" & enter & "OK=" & con & " (" & conp.ToString & "%)" & enter & "ERROR=" & off & " (" & offp.ToString & "%)"
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopping first makes one tick run the whole series once.
        Timer1.Stop()
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("ERROR is not connect to internet!", MsgBoxStyle.Exclamation, "ERROR")
        Else
            ' One call a ping, until the last one has shown the results and enabled Test again.
            Do
                web_test()
            Loop Until Button1.Enabled
        End If
    End Sub
End Class
