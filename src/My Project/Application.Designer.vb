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
        ''' form opens in another state, which Mono maps before Load. Closed inside that loop, the
        ''' form goes back to the Normal state, for Mono applies any other state to its window
        ''' after Load returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Global.WindowsApplication_PST.frmLoad.Show()
            Global.WindowsApplication_PST.frmLoad.Refresh()
            If Global.System.Type.GetType("Mono.Runtime") IsNot Nothing Then
                Global.WindowsApplication_PST.frmMaster.WindowState = Global.System.Windows.Forms.FormWindowState.Maximized
                AddHandler Global.WindowsApplication_PST.frmMaster.FormClosed, Sub(sender, e) CType(sender, Global.System.Windows.Forms.Form).WindowState = Global.System.Windows.Forms.FormWindowState.Normal
            End If
            Me.MainForm = Global.WindowsApplication_PST.frmMaster
        End Sub

        ''' <summary>
        ''' Closed inside the measuring loop, frmMaster is gone within Application.DoEvents, and Mono
        ''' loses the quit message that ends the message loop, which it sends to the closed form's
        ''' window. Mono raises Idle only in the message loop itself, so there the program ends.
        ''' </summary>
        Protected Overrides Sub OnRun()
            AddHandler Global.System.Windows.Forms.Application.Idle, AddressOf Me.ExitOnceMainFormClosed
            MyBase.OnRun()
        End Sub

        Private Sub ExitOnceMainFormClosed(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            If Me.MainForm.IsDisposed Then
                RemoveHandler Global.System.Windows.Forms.Application.Idle, AddressOf Me.ExitOnceMainFormClosed
                Me.ApplicationContext.MainForm = Nothing
                Global.System.Windows.Forms.Application.Exit()
            End If
        End Sub

    End Class

End Namespace
