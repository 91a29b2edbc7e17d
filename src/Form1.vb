Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim l_dsTaxReturn As pmsService = New pmsService
        ' Shows the raw True or False first; the warning below appears only when no connection is
        ' found.
        Me.TextBox2.Text = l_dsTaxReturn.asRTFToHTML(Me.TextBox1.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim x As Boolean = asMdlUtilities.asCheckInternetConnection()

        MsgBox(x)
        If x = False Then
            MsgBox("No internet connection found!")
            Return
        End If
        Return

    End Sub
End Class
