''' <summary>
''' One timer sweeps a shared counter from 0 to 100 into Pointer1 of four gauges, another writes the
''' current time to two gauges, and load sets transparency and sizes.
''' </summary>
Public Class Form1

    Dim _nValue As Double = 0

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        AxBeauGaugeCtrlTrial1.SetValue("Pointer1", _nValue)
        AxBeauGaugeCtrlTrial2.SetValue("Pointer1", _nValue)
        AxBeauGaugeCtrlTrial3.SetValue("Pointer1", _nValue)
        AxBeauGaugeCtrlTrial4.SetValue("Pointer1", _nValue)

        _nValue += 1
        ' After 100 is shown the counter becomes 101 and resets, so the sweep repeats 0 through
        ' 100.
        If _nValue > 100 Then
            _nValue = 0
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Making the Beaugauges transparent
        AxBeauGaugeCtrlTrial2.SetTransparent(1)
        AxBeauGaugeCtrlTrial4.SetTransparent(1)
        AxBeauGaugeCtrlTrial6.SetTransparent(1)
        Panel1.Size = New Size(405, 458)

        Me.Size = New Size(470, 536)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Read once so both clocks show the same second.
        Dim dTime As DateTime = Now()

        Me.AxBeauGaugeCtrlTrial5.SetDateTime("DateTime1", 0, 0, 0, dTime.Hour, dTime.Minute, dTime.Second)
        Me.AxBeauGaugeCtrlTrial6.SetDateTime("DateTime1", 0, 0, 0, dTime.Hour, dTime.Minute, dTime.Second)
    End Sub
End Class
