' Checks whether processes are running by process name, optionally also by window title, and
' probes one fixed web page to test internet reachability. The three public flags are shared,
' module-wide state. No code in this module reads or writes them.
Imports System.Net

Module asMdlUtilities
    Public CheckProc As Boolean = False
    Public AccessItem As String = ""
    Public AdminLogin As Boolean = False
    ''' <summary>
    ''' Counts the processes whose name matches exactly, with no ".exe". It returns True only for
    ''' two or more matches. For example, one running copy gives a count of 1 and returns False.
    ''' </summary>
    Public Function isAppRunning1(ByVal asAppName As String) As Boolean

        Dim oProcess As Process
        Dim colProcesses() As Process
        colProcesses = Process.GetProcesses()
        Dim pros As Integer
        For Each oProcess In colProcesses
            If oProcess.ProcessName = asAppName Then
                pros = pros + 1
            End If
        Next

        If pros > 1 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' A process matches only when its name is equal and its window title equals the trimmed title,
    ''' ignoring case. With asKillProcess set, the first match is killed and False is returned at
    ''' once, so any later matches are neither counted nor killed.
    ''' </summary>
    Public Function isAppRunning(ByVal asAppName As String, ByVal asFormTitle As String, Optional ByVal asKillProcess As Boolean = False) As Boolean

        Dim oProcess As Process
        Dim colProcesses() As Process
        colProcesses = Process.GetProcesses()
        Dim pros As Integer
        For Each oProcess In colProcesses
            If oProcess.ProcessName = asAppName And oProcess.MainWindowTitle.ToUpper = asFormTitle.Trim.ToUpper Then
                pros = pros + 1
                If asKillProcess Then
                    oProcess.Kill()
                    Return False
                End If
            End If
        Next

        If pros > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns True only when the whole page is read with no exception. Any failure, such as DNS,
    ''' timeout or an HTTP error status, returns False.
    ''' </summary>
    Public Function asCheckInternetConnection() As Boolean


        Dim myClient As New WebClient
        Dim address As String = ""
        address = "http://www.vendor-site.example/fl/index.aspx"
        Dim stream As System.IO.Stream = Nothing
        Try
            stream = myClient.OpenRead(address)
            Dim myReader As System.IO.StreamReader = New System.IO.StreamReader(stream)
            myReader.ReadToEnd()

            stream.Close()
            myReader.Close()
            Return True
        Catch ex As Exception
            Return False
        Finally
            ' Runs on every path, including after the explicit close on success, so the stream and
            ' client are released even when OpenRead or the read throws.
            If stream IsNot Nothing Then stream.Close()
            myClient.Dispose()
        End Try

    End Function

End Module
