Partial Class ActiveMILApplication1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents AxMApplication1 As AxMatrox.ActiveMIL.AxMApplication
    Friend WithEvents AxMSystem1 As AxMatrox.ActiveMIL.AxMSystem
    Friend WithEvents AxMImage1 As AxMatrox.ActiveMIL.AxMImage
    Friend WithEvents AxMDigitizer1 As AxMatrox.ActiveMIL.AxMDigitizer
    Friend WithEvents AxMDisplay1 As AxMatrox.ActiveMIL.AxMDisplay
    Friend WithEvents AxMDisplay2 As AxMatrox.ActiveMIL.AxMDisplay
    Friend WithEvents AxMDisplay3 As AxMatrox.ActiveMIL.AxMDisplay
    Friend WithEvents AxMDisplay4 As AxMatrox.ActiveMIL.AxMDisplay
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AxMImage2 As AxMatrox.ActiveMIL.AxMImage
    Friend WithEvents AxMDigitizer2 As AxMatrox.ActiveMIL.AxMDigitizer
    Friend WithEvents AxMDigitizer3 As AxMatrox.ActiveMIL.AxMDigitizer
    Friend WithEvents AxMDigitizer4 As AxMatrox.ActiveMIL.AxMDigitizer
    Friend WithEvents AxMImage3 As AxMatrox.ActiveMIL.AxMImage
    Friend WithEvents AxMImage4 As AxMatrox.ActiveMIL.AxMImage
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActiveMILApplication1))
        Me.AxMApplication1 = New AxMatrox.ActiveMIL.AxMApplication
        Me.AxMSystem1 = New AxMatrox.ActiveMIL.AxMSystem
        Me.AxMImage1 = New AxMatrox.ActiveMIL.AxMImage
        Me.AxMDigitizer1 = New AxMatrox.ActiveMIL.AxMDigitizer
        Me.AxMDisplay1 = New AxMatrox.ActiveMIL.AxMDisplay
        Me.AxMDisplay2 = New AxMatrox.ActiveMIL.AxMDisplay
        Me.AxMDisplay3 = New AxMatrox.ActiveMIL.AxMDisplay
        Me.AxMDisplay4 = New AxMatrox.ActiveMIL.AxMDisplay
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.AxMImage2 = New AxMatrox.ActiveMIL.AxMImage
        Me.AxMDigitizer2 = New AxMatrox.ActiveMIL.AxMDigitizer
        Me.AxMDigitizer3 = New AxMatrox.ActiveMIL.AxMDigitizer
        Me.AxMDigitizer4 = New AxMatrox.ActiveMIL.AxMDigitizer
        Me.AxMImage3 = New AxMatrox.ActiveMIL.AxMImage
        Me.AxMImage4 = New AxMatrox.ActiveMIL.AxMImage
        CType(Me.AxMApplication1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDigitizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDisplay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDisplay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDisplay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDisplay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDigitizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDigitizer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMDigitizer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxMApplication1
        '
        Me.AxMApplication1.Enabled = True
        Me.AxMApplication1.Location = New System.Drawing.Point(8, 8)
        Me.AxMApplication1.Name = "AxMApplication1"
        Me.AxMApplication1.OcxState = CType(resources.GetObject("AxMApplication1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMApplication1.Size = New System.Drawing.Size(32, 32)
        Me.AxMApplication1.TabIndex = 0
        '
        'AxMSystem1
        '
        Me.AxMSystem1.Enabled = True
        Me.AxMSystem1.Location = New System.Drawing.Point(40, 8)
        Me.AxMSystem1.Name = "AxMSystem1"
        Me.AxMSystem1.OcxState = CType(resources.GetObject("AxMSystem1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSystem1.Size = New System.Drawing.Size(32, 32)
        Me.AxMSystem1.TabIndex = 1
        '
        'AxMImage1
        '
        Me.AxMImage1.Enabled = True
        Me.AxMImage1.Location = New System.Drawing.Point(72, 8)
        Me.AxMImage1.Name = "AxMImage1"
        Me.AxMImage1.OcxState = CType(resources.GetObject("AxMImage1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMImage1.Size = New System.Drawing.Size(32, 32)
        Me.AxMImage1.TabIndex = 2
        '
        'AxMDigitizer1
        '
        Me.AxMDigitizer1.Enabled = True
        Me.AxMDigitizer1.Image = Me.AxMImage1
        Me.AxMDigitizer1.Location = New System.Drawing.Point(104, 8)
        Me.AxMDigitizer1.Name = "AxMDigitizer1"
        Me.AxMDigitizer1.OcxState = CType(resources.GetObject("AxMDigitizer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDigitizer1.Size = New System.Drawing.Size(32, 32)
        Me.AxMDigitizer1.TabIndex = 3
        '
        'AxMDisplay1
        '
        Me.AxMDisplay1.Enabled = True
        Me.AxMDisplay1.Image = Me.AxMImage1
        Me.AxMDisplay1.Location = New System.Drawing.Point(8, 48)
        Me.AxMDisplay1.Name = "AxMDisplay1"
        Me.AxMDisplay1.OcxState = CType(resources.GetObject("AxMDisplay1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDisplay1.Size = New System.Drawing.Size(208, 176)
        Me.AxMDisplay1.TabIndex = 5
        '
        'AxMDisplay2
        '
        Me.AxMDisplay2.Enabled = True
        Me.AxMDisplay2.Image = Me.AxMImage2
        Me.AxMDisplay2.Location = New System.Drawing.Point(248, 48)
        Me.AxMDisplay2.Name = "AxMDisplay2"
        Me.AxMDisplay2.OcxState = CType(resources.GetObject("AxMDisplay2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDisplay2.Size = New System.Drawing.Size(208, 176)
        Me.AxMDisplay2.TabIndex = 6
        '
        'AxMDisplay3
        '
        Me.AxMDisplay3.Enabled = True
        Me.AxMDisplay3.Image = Me.AxMImage3
        Me.AxMDisplay3.Location = New System.Drawing.Point(8, 240)
        Me.AxMDisplay3.Name = "AxMDisplay3"
        Me.AxMDisplay3.OcxState = CType(resources.GetObject("AxMDisplay3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDisplay3.Size = New System.Drawing.Size(208, 176)
        Me.AxMDisplay3.TabIndex = 7
        '
        'AxMDisplay4
        '
        Me.AxMDisplay4.Enabled = True
        Me.AxMDisplay4.Image = Me.AxMImage4
        Me.AxMDisplay4.Location = New System.Drawing.Point(248, 240)
        Me.AxMDisplay4.Name = "AxMDisplay4"
        Me.AxMDisplay4.OcxState = CType(resources.GetObject("AxMDisplay4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDisplay4.Size = New System.Drawing.Size(208, 176)
        Me.AxMDisplay4.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(512, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 40)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Start Grab"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(512, 144)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 40)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Halt"
        '
        'AxMImage2
        '
        Me.AxMImage2.Enabled = True
        Me.AxMImage2.Location = New System.Drawing.Point(168, 8)
        Me.AxMImage2.Name = "AxMImage2"
        Me.AxMImage2.OcxState = CType(resources.GetObject("AxMImage2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMImage2.Size = New System.Drawing.Size(32, 32)
        Me.AxMImage2.TabIndex = 11
        '
        'AxMDigitizer2
        '
        Me.AxMDigitizer2.Enabled = True
        Me.AxMDigitizer2.Image = Me.AxMImage2
        Me.AxMDigitizer2.Location = New System.Drawing.Point(208, 8)
        Me.AxMDigitizer2.Name = "AxMDigitizer2"
        Me.AxMDigitizer2.OcxState = CType(resources.GetObject("AxMDigitizer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDigitizer2.Size = New System.Drawing.Size(32, 32)
        Me.AxMDigitizer2.TabIndex = 12
        '
        'AxMDigitizer3
        '
        Me.AxMDigitizer3.Enabled = True
        Me.AxMDigitizer3.Image = Me.AxMImage3
        Me.AxMDigitizer3.Location = New System.Drawing.Point(328, 8)
        Me.AxMDigitizer3.Name = "AxMDigitizer3"
        Me.AxMDigitizer3.OcxState = CType(resources.GetObject("AxMDigitizer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDigitizer3.Size = New System.Drawing.Size(32, 32)
        Me.AxMDigitizer3.TabIndex = 13
        '
        'AxMDigitizer4
        '
        Me.AxMDigitizer4.Enabled = True
        Me.AxMDigitizer4.Image = Me.AxMImage4
        Me.AxMDigitizer4.Location = New System.Drawing.Point(424, 8)
        Me.AxMDigitizer4.Name = "AxMDigitizer4"
        Me.AxMDigitizer4.OcxState = CType(resources.GetObject("AxMDigitizer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMDigitizer4.Size = New System.Drawing.Size(32, 32)
        Me.AxMDigitizer4.TabIndex = 14
        '
        'AxMImage3
        '
        Me.AxMImage3.Enabled = True
        Me.AxMImage3.Location = New System.Drawing.Point(384, 8)
        Me.AxMImage3.Name = "AxMImage3"
        Me.AxMImage3.OcxState = CType(resources.GetObject("AxMImage3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMImage3.Size = New System.Drawing.Size(32, 32)
        Me.AxMImage3.TabIndex = 15
        '
        'AxMImage4
        '
        Me.AxMImage4.Enabled = True
        Me.AxMImage4.Location = New System.Drawing.Point(288, 8)
        Me.AxMImage4.Name = "AxMImage4"
        Me.AxMImage4.OcxState = CType(resources.GetObject("AxMImage4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMImage4.Size = New System.Drawing.Size(32, 32)
        Me.AxMImage4.TabIndex = 16
        '
        'ActiveMILApplication1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 454)
        Me.Controls.Add(Me.AxMImage4)
        Me.Controls.Add(Me.AxMImage3)
        Me.Controls.Add(Me.AxMDigitizer4)
        Me.Controls.Add(Me.AxMDigitizer3)
        Me.Controls.Add(Me.AxMDigitizer2)
        Me.Controls.Add(Me.AxMImage2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AxMDisplay4)
        Me.Controls.Add(Me.AxMDisplay3)
        Me.Controls.Add(Me.AxMDisplay2)
        Me.Controls.Add(Me.AxMDisplay1)
        Me.Controls.Add(Me.AxMDigitizer1)
        Me.Controls.Add(Me.AxMImage1)
        Me.Controls.Add(Me.AxMSystem1)
        Me.Controls.Add(Me.AxMApplication1)
        Me.Name = "ActiveMILApplication1"
        Me.Text = "ActiveMILApplication1"
        CType(Me.AxMApplication1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDigitizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDisplay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDisplay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDisplay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDisplay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDigitizer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDigitizer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMDigitizer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMImage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
