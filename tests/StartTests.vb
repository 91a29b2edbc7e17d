Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Collection("app")>
Public Class StartTests
    <Fact>
    Public Sub Form1Button1TurnsRtfIntoHtml()
        Dim frm As New Form1()
        frm.Show()
        ' A minimal RTF document with one bold run; the HTML must render the run as strong and
        ' keep the plain text.
        frm.TextBox1.Text = "{\rtf1\ansi{\fonttbl\f0\fswiss Helvetica;}\f0 Hello {\b bold} world\par}"
        frm.Button1.PerformClick()
        Assert.Contains("<strong>bold</strong>", frm.TextBox2.Text)
        Assert.Contains("Hello", frm.TextBox2.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Form1Button3ShowsFalseThenTheWarningWhereTheSiteIsOutOfReach()
        Dim frm As New Form1()
        frm.Show()
        ' Button3 shows two message boxes, each answered OK: first the check result False, then
        ' the warning, because the site cannot be reached from the test run.
        Assert.Equal({"False", "No internet connection found!"}, Answering(DialogResult.OK, Sub() frm.Button3.PerformClick()))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Mono never raises FirstChanceException itself (mono/mono#21111), so the test raises it as
    ''' .NET Framework does for a thrown exception, through the handler the program attached.
    ''' </summary>
    <Fact>
    Public Sub ThrownExceptionsAreLoggedOnlyWhenErrorLogAIsPresent()
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Dim firstChanceField As FieldInfo = GetType(AppDomain).GetField("FirstChanceException", BindingFlags.NonPublic Or BindingFlags.Instance)
        File.Delete(Path.Combine(dir, "ErrorLog.txt"))
        InitGlobalErrorHandler()
        ' Without ErrorLogA.txt no handler is attached, so the event's backing field stays
        ' Nothing.
        Assert.Null(firstChanceField.GetValue(AppDomain.CurrentDomain))
        File.WriteAllText(Path.Combine(dir, "ErrorLogA.txt"), "")
        InitGlobalErrorHandler()
        ' The marker matters only when InitGlobalErrorHandler runs; the handler stays attached
        ' after the file is deleted.
        File.Delete(Path.Combine(dir, "ErrorLogA.txt"))
        Try
            Throw New InvalidOperationException("logged ""on purpose""")
        Catch ex As InvalidOperationException
            ' The delegate stored in the field is invoked directly with the caught exception.
            CType(firstChanceField.GetValue(AppDomain.CurrentDomain), EventHandler(Of FirstChanceExceptionEventArgs))(AppDomain.CurrentDomain, New FirstChanceExceptionEventArgs(ex))
        End Try
        Dim log As String = File.ReadAllText(Path.Combine(dir, "ErrorLog.txt"))
        ' The log is JSON-like, and double quotes inside the message are written as single quotes.
        ' The entry also names this test method.
        Assert.Contains("""message"":""logged 'on purpose'"",", log)
        Assert.Contains("ThrownExceptionsAreLoggedOnlyWhenErrorLogAIsPresent", log)
    End Sub
End Class
