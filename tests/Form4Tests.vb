''' <summary>
''' Drives the shutdown screen by raising its timer's tick directly, so the bar fills without
''' waiting. One tick moves the bar to 2 and forty-nine more reach 100.
''' </summary>
Public Class Form4Tests

    <Fact>
    Sub ShutdownFillsTheBarTwoByTwoAndClosesOnlyWhenFull()
        Dim form As New Form4
        form.Show()
        Assert.NotNull(form.Panel1.BackgroundImage)

        form.Button1.PerformClick()
        Assert.True(form.Timer1.Enabled)
        Raise(form.Timer1, "OnTick")
        Assert.Equal(2, form.ProgressBar1.Value)
        Assert.Equal("2 %", form.Label1.Text)

        ' A click while the bar is at 2 leaves the form open. Only a click after the bar is full
        ' closes it.
        form.Button1.PerformClick()
        Assert.False(form.IsDisposed)

        ' Ticks 2 to 50 are 49 more, making 50 in all at 2 each, so the bar reaches 100 and the
        ' label switches to its finished text.
        For tick = 2 To 50
            Raise(form.Timer1, "OnTick")
        Next
        Assert.Equal("The OS is log off please go furter", form.Label1.Text)
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
