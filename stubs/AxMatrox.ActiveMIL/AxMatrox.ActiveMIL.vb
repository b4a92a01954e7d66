' A stand-in for the frame grabber's ActiveX imaging controls (AxMatrox.ActiveMIL).
' There is no board, camera or COM here: each control is a plain Windows Forms Control,
' and a digitizer grabs made-up test-pattern frames instead of a camera's.

''' <summary>
''' What the designer sets on each control: BeginInit, EndInit and OcxState.
''' </summary>
Public MustInherit Class AxMControl
    Inherits Control
    Implements ComponentModel.ISupportInitialize

    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
    End Sub

End Class

Public Class AxMApplication
    Inherits AxMControl
End Class

Public Class AxMSystem
    Inherits AxMControl
End Class

''' <summary>
''' One frame buffer; lets the displays that show it know when a new frame is in.
''' </summary>
Public Class AxMImage
    Inherits AxMControl

    Friend ReadOnly Frame As New Bitmap(320, 240)
    Friend Event FrameGrabbed As EventHandler

    Friend Sub OnFrameGrabbed()
        RaiseEvent FrameGrabbed(Me, EventArgs.Empty)
    End Sub

End Class

''' <summary>
''' Grabs about 25 frames a second into Image, from GrabContinuous until Halt.
''' </summary>
Public Class AxMDigitizer
    Inherits AxMControl

    Public Image As AxMImage
    Private WithEvents GrabTimer As New Timer With {.Interval = 40}
    Private ReadOnly LabelFont As New Font(FontFamily.GenericSansSerif, 16)
    Private FrameCount As Integer

    Public Sub GrabContinuous()
        GrabTimer.Start()
    End Sub

    Public Sub Halt()
        GrabTimer.Stop()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            GrabTimer.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' The test pattern: colour bars that move with the frame count, under the digitizer's name and frame number.
    Private Sub GrabTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles GrabTimer.Tick
        Dim bars() As Color = {Color.White, Color.Yellow, Color.Cyan, Color.Lime, Color.Magenta, Color.Red, Color.Blue, Color.Gray}
        Dim barWidth As Integer = Image.Frame.Width \ bars.Length
        FrameCount += 1
        Using g As Graphics = Graphics.FromImage(Image.Frame)
            For i As Integer = 0 To 2 * bars.Length - 1
                Using brush As New SolidBrush(bars(i Mod bars.Length))
                    g.FillRectangle(brush, i * barWidth - (FrameCount * 4) Mod Image.Frame.Width, 0, barWidth, Image.Frame.Height)
                End Using
            Next
            g.FillRectangle(Brushes.Black, 0, 0, Image.Frame.Width, 32)
            g.DrawString(Name & "  frame " & FrameCount, LabelFont, Brushes.White, 4, 4)
        End Using
        Image.OnFrameGrabbed()
    End Sub

End Class

''' <summary>
''' Shows Image scaled to its area, and paints it anew on each new frame.
''' </summary>
Public Class AxMDisplay
    Inherits AxMControl

    Public WithEvents Image As AxMImage

    Public Sub New()
        BackColor = Color.Black
        DoubleBuffered = True
    End Sub

    Private Sub Image_FrameGrabbed(ByVal sender As Object, ByVal e As EventArgs) Handles Image.FrameGrabbed
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Image IsNot Nothing Then
            e.Graphics.DrawImage(Image.Frame, ClientRectangle)
        End If
        MyBase.OnPaint(e)
    End Sub

End Class
