Partial Public Class DrareNexLiveLinker

    ' The main entry point for the process
    <MTAThread()> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    Shared Sub Main()
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New DrareNexLiveLinker}
        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer = New System.Timers.Timer()
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Timer
        '
        Me.Timer.AutoReset = False
        Me.Timer.Interval = 60000
        '
        'DrareNexLiveLinker
        '
        Me.ServiceName = "DrareNexLive"
        CType(Me.Timer, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
