''' <summary>
''' Test form: one button converts the RTF text in TextBox1 to HTML via pmsService into TextBox2;
''' the other checks the internet connection.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim l_pmsService As pmsService = New pmsService
        Me.TextBox2.Text = l_pmsService.asRTFToHTML(Me.TextBox1.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim isConnected As Boolean = asMdlUtilities.asCheckInternetConnection()

        ' The raw Boolean is always shown, so a failed check shows two boxes.
        MsgBox(isConnected)
        If isConnected = False Then
            MsgBox("No internet connection found!")
            Return
        End If
        Return

    End Sub
End Class
