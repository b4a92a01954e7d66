''' <summary>
''' Checks the main form through its controls, looked up by designer name. StartForm builds and
''' shows it, Wait pumps messages so the grab timers tick and the displays repaint, and Snapshots
''' captures each display as PNG bytes. Snapshots that differ mean frames keep arriving, and equal
''' ones mean grabbing has stopped.
''' </summary>
Public Class FormTests

    Private Shared ReadOnly DisplayNames() As String = {"AxMDisplay1", "AxMDisplay2", "AxMDisplay3", "AxMDisplay4"}

    ' The form as Main builds it, shown.
    Private Shared Function StartForm() As Global.ActiveMILApplication1.ActiveMILApplication1
        Dim form As New Global.ActiveMILApplication1.ActiveMILApplication1
        form.Show()
        ' Lets the form handle its first layout and paint messages before a test inspects it.
        Application.DoEvents()
        Return form
    End Function

    ' Lets the form's timers run for a while.
    Private Shared Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        ' A grab Timer ticks only while messages are pumped, so a plain Sleep would freeze every
        ' display. At 40 ms per tick, 300 ms is about seven frames.
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' What each display shows, as PNG bytes.
    Private Shared Function Snapshots(ByVal form As Form) As List(Of Byte())
        Dim shots As New List(Of Byte())
        For Each name As String In DisplayNames
            Dim display As Control = form.Controls(name)
            Using bitmap As New Drawing.Bitmap(display.Width, display.Height), stream As New IO.MemoryStream
                display.DrawToBitmap(bitmap, display.ClientRectangle)
                bitmap.Save(stream, Drawing.Imaging.ImageFormat.Png)
                shots.Add(stream.ToArray())
            End Using
        Next
        Return shots
    End Function

    <Fact>
    Public Sub OpensWithItsDisplaysAndButtons()
        Using form = StartForm()
            Assert.True(form.Visible)
            For Each name As String In DisplayNames
                Assert.True(form.Controls(name).Visible, name)
            Next
            Assert.Equal("Start Grab", form.Controls("Button1").Text)
            Assert.Equal("Halt", form.Controls("Button2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartGrabShowsChangingFramesOnAllFourDisplays()
        Using form = StartForm()
            CType(form.Controls("Button1"), Button).PerformClick()
            Wait(300)
            Dim first = Snapshots(form)
            Wait(300)
            Dim second = Snapshots(form)
            For i As Integer = 0 To 3
                ' Every tick changes the frame number and shifts the bars, so each display should
                ' differ.
                Assert.NotEqual(first(i), second(i))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HaltFreezesAllFourDisplays()
        Using form = StartForm()
            Dim halt = CType(form.Controls("Button2"), Button)
            ' Halt is pressed before any grab to check that it works when nothing is running.
            halt.PerformClick()
            CType(form.Controls("Button1"), Button).PerformClick()
            Wait(300)
            halt.PerformClick()
            ' Gives the display time to paint its last frame before the first snapshot.
            Wait(100)
            Dim first = Snapshots(form)
            Wait(300)
            Assert.Equal(first, Snapshots(form))
        End Using
    End Sub

End Class
