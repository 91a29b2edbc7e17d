Module asMdlMain
    ''' <summary>
    ''' The day's list of queue files already read. It lies outside OPERATION\SMSMAIL, whose files
    ''' are all read as XML.
    ''' </summary>
    Public logPath As String = Application.StartupPath & "\OPERATION\SMSMAILReadList.txt"
    ''' <summary>
    ''' The name of the queue file being read, recorded in logPath once it has been sent.
    ''' </summary>
    Public fileNameOnly As String = ""
    Public PartyName As String = ""

    ''' <summary>
    ''' Appends the note with its time to Note{n}.txt beside the program.
    ''' </summary>
    Public Sub asCreateNote(ByVal note As String, ByVal n As Integer)
        IO.File.AppendAllText(Application.StartupPath & "\Note" & n.ToString & ".txt", Format(Now, "dd/MM/yyyy hh:mm:ss tt") & " : " & note & vbCrLf)
    End Sub
End Module
