Imports System.Windows.Forms
Public Class clsNotification

    Public NI As New NotifyIcon

    Public timer1 As New Timer

    ''' <summary>
    ''' This is not a constructor. Call it once to attach the Tick handler and set a 5-second
    ''' interval; the timer is not started here.
    ''' </summary>
    Public Sub New1()

        AddHandler timer1.Tick, AddressOf timer1_Tick
        timer1.Interval = 5000

    End Sub

    Public Sub showSMSNotification(ByVal msg As String)
        NI.Visible = True
        ' The icon is loaded from StartupPath on every call, and a missing file throws. The one
        ' loaded before is released.
        If NI.Icon IsNot Nothing Then NI.Icon.Dispose()
        NI.Icon = New System.Drawing.Icon(Application.StartupPath & "\" & "FACE05.ICO")
        NI.ShowBalloonTip(1000, "PMS SMS", msg, ToolTipIcon.Info)
    End Sub
    Public Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
