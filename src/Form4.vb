''' <summary>
''' Button1 starts a timer that raises the progress bar by 2 each tick, showing the percentage and
''' then a message once it reads 100; clicking Button1 again at 100 stops the timer and closes the
''' form.
''' </summary>
Public Class Form4

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(2)
        Label1.Text = ProgressBar1.Value & " %"
        If ProgressBar1.Value = 100 Then
            Label1.Text = "The OS is log off please go furter"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        If ProgressBar1.Value = 100 Then
            Timer1.Stop()
            Me.Close()

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
