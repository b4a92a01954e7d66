' A Windows Forms window whose first button starts continuous grabbing on four digitizer controls
' and whose second button halts the same four; Main runs it as the application's form.
Partial Public Class ActiveMILApplication1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " Main Program "

    ''' <summary>
    ''' Windows Forms and the hosted ActiveX controls need a single-threaded apartment, so Main must
    ''' keep this attribute.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New ActiveMILApplication1)
    End Sub

#End Region

#Region " Grab and halt "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' grab
        AxMDigitizer1.GrabContinuous()

        AxMDigitizer2.GrabContinuous()
        AxMDigitizer3.GrabContinuous()
        AxMDigitizer4.GrabContinuous()

    End Sub

    ''' <summary>
    ''' Halts the digitizers in the same order that the first button started them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AxMDigitizer1.Halt()

        AxMDigitizer2.Halt()
        AxMDigitizer3.Halt()
        AxMDigitizer4.Halt()

    End Sub

#End Region


End Class
