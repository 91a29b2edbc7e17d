Imports System.Windows.Forms

''' <summary>
''' Does the host program's part: SmsHost "connection string" "licence no" starts the tray SMS and
''' mail service and runs until the tray's Close; with no arguments it shows the check form.
''' </summary>
Module SmsHost
    <STAThread>
    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Application.Run(New pmsUtility4.frmCheck())
            Return
        End If
        Dim service As New pmsUtility4.pmsService()
        service.asLoadSMSForm(args(0), args(1))
        Application.Run()
    End Sub
End Module
