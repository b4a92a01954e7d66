Imports Xunit

Public Class FormTests

    ' The form as Main builds it, shown.
    Private Shared Function StartForm() As Global.ActiveMILApplication1.ActiveMILApplication1
        Dim form As New Global.ActiveMILApplication1.ActiveMILApplication1
        form.Show()
        System.Windows.Forms.Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub OpensWithItsDisplaysAndButtons()
        Using form = StartForm()
            Assert.True(form.Visible)
            For Each name As String In {"AxMDisplay1", "AxMDisplay2", "AxMDisplay3", "AxMDisplay4"}
                Assert.True(form.Controls(name).Visible, name)
            Next
            Assert.Equal("Start Grab", form.Controls("Button1").Text)
            Assert.Equal("Halt", form.Controls("Button2").Text)
        End Using
    End Sub

End Class
