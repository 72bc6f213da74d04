''' <summary>
''' Show Schedule opens My.Forms.Form2 and turns Form1 off. Close disposes Form2 once DoEvents runs,
''' and Form1 is then enabled again.
''' </summary>
Public Class ScheduleTests
    <Fact>
    Public Sub ShowScheduleDisablesForm1AndCloseScheduleEnablesItAgain()
        SetRows()
        Dim form = StartForm1()
        form.btn_Show.PerformClick()
        Dim schedule = My.Forms.Form2
        Assert.True(schedule.Visible)
        Assert.False(form.Enabled)
        schedule.btn_Close.PerformClick()
        Application.DoEvents()
        Assert.True(schedule.IsDisposed)
        Assert.True(form.Enabled)
    End Sub
End Class
