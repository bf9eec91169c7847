''' <summary>
''' Loading window, shown from the start until frmMaster_Load has a connected channel.
''' </summary>
Public Class frmLoad
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblLoad As System.Windows.Forms.Label

    Public Sub New()
        LblLoad = New System.Windows.Forms.Label()
        ' Fill docking with centred alignment keeps the message in the middle of the window at any
        ' size.
        LblLoad.Dock = System.Windows.Forms.DockStyle.Fill
        LblLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LblLoad.Text = "Loading ... checking interface"
        Controls.Add(LblLoad)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        ' With no control box the user cannot close the window, so code must close it.
        ControlBox = False
        ShowInTaskbar = False
        Size = New System.Drawing.Size(320, 120)
        Text = "MUSTER MESSTECHNIK GMBH"
    End Sub

End Class
