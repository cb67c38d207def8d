' One test a job, through Form1 as My.Application starts it. All in one class, so they share no window at once.
Public Class Form1Tests

    ' The form with its timers stopped, so that only the test's own ticks move the gauges.
    Private Shared Function Shown() As Form1
        ' The timers are switched off before Show, so no real interval tick reaches the gauges
        ' while a test runs.
        Dim form As New Form1()
        form.Timer1.Enabled = False
        form.Timer2.Enabled = False
        form.Show()
        Return form
    End Function

    Private Shared Sub Tick(timer As Timer)
        ' OnTick is protected, so it is called through reflection; this raises the Tick event at
        ' once, on the test's thread.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartOpensTheTitledWindowAndSizesFormAndPanel()
        Using form As Form1 = Shown()
            Assert.Equal("BeauGaugeExample055 - Transparent background", form.Text)
            ' This is the same size the panel itself is asserted to have below.
            Assert.Equal(New Size(405, 458), form.Panel1.BackgroundImage.Size)
            Assert.Equal(6, form.Panel1.Controls.OfType(Of AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial)().Count())
            Assert.Equal(New Size(470, 536), form.Size)
            Assert.Equal(New Size(405, 458), form.Panel1.Size)
        End Using
    End Sub

    <Fact>
    Public Sub SweepSendsPointer1OfGauges1To4Through0To100ThenBackTo0()
        Using form As Form1 = Shown()
            Dim gauges = {form.AxBeauGaugeCtrlTrial1, form.AxBeauGaugeCtrlTrial2, form.AxBeauGaugeCtrlTrial3, form.AxBeauGaugeCtrlTrial4}
            ' There are 102 ticks: the first gives 0, the 101st gives 100, and the 102nd wraps
            ' back to 0, hence the Mod 101.
            For tickCount As Integer = 0 To 101
                Tick(form.Timer1)
                For Each gauge In gauges
                    Assert.Equal(tickCount Mod 101, gauge.Pointers("Pointer1"))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LoadMakesGauges2And4And6TransparentOnly()
        Using form As Form1 = Shown()
            For Each gauge In {form.AxBeauGaugeCtrlTrial2, form.AxBeauGaugeCtrlTrial4, form.AxBeauGaugeCtrlTrial6}
                Assert.Equal(Color.Transparent, gauge.BackColor)
            Next
            For Each gauge In {form.AxBeauGaugeCtrlTrial1, form.AxBeauGaugeCtrlTrial3, form.AxBeauGaugeCtrlTrial5}
                ' Alpha 255 means an opaque colour, which is what the control's default back
                ' colour gives when it is not set transparent.
                Assert.Equal(255, gauge.BackColor.A)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClockSendsTheCurrentTimeToDateTime1OfGauges5And6()
        Using form As Form1 = Shown()
            ' The time is taken both before and after the tick, so the test still passes if a
            ' second boundary falls during the tick. The control writes two-digit hours, minutes
            ' and seconds, which match the HH:mm:ss format.
            Dim before As DateTime = Now
            Tick(form.Timer2)
            Dim seconds = {before.ToString("HH:mm:ss"), Now.ToString("HH:mm:ss")}
            Assert.Contains(form.AxBeauGaugeCtrlTrial5.DateTimes("DateTime1"), seconds)
            Assert.Contains(form.AxBeauGaugeCtrlTrial6.DateTimes("DateTime1"), seconds)
        End Using
    End Sub
End Class
