Namespace My

    Partial Friend Class MyApplication
        ''' <summary>
        ''' Sets the form the application framework shows at launch, using its default instance.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.pmsUtility4.Form1
        End Sub

        ''' <summary>
        ''' Startup fires before the main form is created, so error handling is set up ahead of any
        ''' form code.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            InitGlobalErrorHandler()
        End Sub
    End Class
End Namespace
