' Stand-in for the ActiveX gauge control of the same name, which cannot be had here (there is no COM).
' A plain Windows Forms control with only the members that BeauGaugeExample055 calls: named pointers
' drawn as needles on a 0..100 dial, named date-time items shown as hh:mm:ss, and a transparent background.
Public Class AxBeauGaugeCtrlTrial
    Inherits Control
    Implements ISupportInitialize

    Friend ReadOnly Pointers As New Dictionary(Of String, Double)
    Friend ReadOnly DateTimes As New Dictionary(Of String, String)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    ' The original control's saved design; the stand-in keeps it and draws nothing from it.
    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Sub SetValue(name As String, value As Double)
        Pointers(name) = value
        Invalidate()
    End Sub

    Public Sub SetDateTime(name As String, year As Integer, month As Integer, day As Integer, hour As Integer, minute As Integer, second As Integer)
        DateTimes(name) = String.Format("{0:00}:{1:00}:{2:00}", hour, minute, second)
        Invalidate()
    End Sub

    Public Sub SetTransparent(flag As Integer)
        If flag <> 0 Then
            BackColor = Color.Transparent
        Else
            ResetBackColor()
        End If
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim diameter As Integer = Math.Min(Width, Height) - 8
        Dim dial As New Rectangle((Width - diameter) \ 2, (Height - diameter) \ 2, diameter, diameter)
        Dim centre As New PointF(dial.X + diameter / 2.0F, dial.Y + diameter / 2.0F)
        If Pointers.Count > 0 Then e.Graphics.DrawArc(Pens.DimGray, dial, 135, 270)
        Using needle As New Pen(Color.Red, 3)
            For Each value As Double In Pointers.Values
                ' 0 lies at the lower left, 100 at the lower right, sweeping clockwise over the top.
                Dim angle As Double = (135 + 270 * value / 100) * Math.PI / 180
                e.Graphics.DrawLine(needle, centre, New PointF(centre.X + CSng(Math.Cos(angle) * diameter / 2), centre.Y + CSng(Math.Sin(angle) * diameter / 2)))
            Next
        End Using
        For Each text As String In DateTimes.Values
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub
End Class
