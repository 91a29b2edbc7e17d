' Test form with three buttons: one calls pmsService to create an SMS XML entry for a fixed
' number, one reads the SMS XML back into a DataTable, and one asks pmsWebService for the
' connection string for the licence number in TextBox1.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data
Imports pmsUtility4.pmsTestWebService
Imports System.Net.Mail


Public Class frmCheck
    ''' <summary>
    ''' Appended to each message text. It starts at 0 for each form instance, so messages read
    ''' "Message No: 0", then 1, then 2.
    ''' </summary>
    Dim ind As Integer = 0
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim l_pmsService As pmsService = New pmsService()

        l_pmsService.asCreateXMLFileForSMSCollection("5550100123", "Message No: " + ind.ToString())
        ind += 1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim l_pmsService As pmsService = New pmsService()
        Dim l_DataTable As DataTable = l_pmsService.asReadXMLFileForSMS()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim l_pmsWebService As pmsWebService = New pmsWebService()
        Dim ls_Res As String = l_pmsWebService.asGetConnectionSTringAccordingToLicNo(Me.TextBox1.Text)
        Me.TextBox2.Text = ls_Res
    End Sub
End Class
