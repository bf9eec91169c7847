Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>
        ''' The loading window shows on this thread before frmMaster loads, so that frmMaster_Load
        ''' closes this same window once a channel is connected. Mono raises Load before it maps a
        ''' form that opens in the Normal state, and Load runs the measuring loop, so there the
        ''' form opens in another state, which Mono maps before Load.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Global.WindowsApplication_PST.frmLoad.Show()
            Global.WindowsApplication_PST.frmLoad.Refresh()
            If Global.System.Type.GetType("Mono.Runtime") IsNot Nothing Then
                Global.WindowsApplication_PST.frmMaster.WindowState = Global.System.Windows.Forms.FormWindowState.Maximized
            End If
            Me.MainForm = Global.WindowsApplication_PST.frmMaster
        End Sub

    End Class

End Namespace
