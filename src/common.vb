' Holds shared connection state for three password-protected Jet databases and opens them as OleDb
' and ADODB connections in public fields. The first is pms4 under the startup folder. The second
' is pms3 relative to the current directory. The third is the path held in fileExt. The module
' also provides scalar lookups on con, numeric next/previous lookup, Enter and Up key focus moves,
' and a duplicate check. AS_Load, MainLoad or JK_LoadMain must run before code uses their fields.
' Nothing here opens con, so its callers must open it first.
Imports System.Data.OleDb

Module common
    Public WArea As String = Application.StartupPath
    Private File As String = WArea & "\pms4"
    Private D_Pwd As String = "YOUR_DB_PASSWORD"
    Public File11 As String = "pms3"

    Public conX As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection
    Public con As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection
    Public fileExt As String
    Public G_OleConn As OleDbConnection = New OleDbConnection
    Public G_OleConnExt As OleDbConnection = New OleDbConnection



    Public G_ConExt As ADODB.Connection = New ADODB.Connection
    Dim fileName As String
    Dim constr As String
    Public ConOldbStringExt As String = ""
    Public ConAdodbStringExt As String = ""
    Public ADOStrConnOle As String = ""

    ''' <summary>
    ''' Replaces G_OleConn with a new, opened connection to pms4. AS_ConClose closes only this
    ''' field.
    ''' </summary>
    Public Sub AS_Load()


        ADOStrConnOle = "Provider=Microsoft.Jet.Oledb.4.0; Ole DB Services=-4; Data Source=" & File _
        & ".mdb; Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd

        G_OleConn = New OleDb.OleDbConnection(ADOStrConnOle)
        G_OleConn.Open()


    End Sub
    ''' <summary>
    ''' The final G_Con is a new ADODB connection opened on pms4. Any failure throws to the caller.
    ''' </summary>
    Public Sub MainLoad()

        ' A failure, such as a missing file or a wrong password, throws to the caller.
        ADOStrConnOle = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                  File & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd

        G_Con.ConnectionString = ADOStrConnOle
        ADOStrcnn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                  File & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd
        G_Con = New ADODB.Connection
        G_Con.Open(ADOStrcnn)


    End Sub


    Public G_Con1 As New ADODB.Connection
    Public G_OleConn1 As New OleDbConnection
    Public Sub JK_LoadMain()

        ' The first open that fails throws to the caller.

        ConOldbString = "Provider=Microsoft.Jet.Oledb.4.0; Ole DB Services=-4; Data Source=" & File11 _
           & ".mdb; Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd

        G_OleConn1 = New OleDb.OleDbConnection(ConOldbString)
        G_OleConn1.Open()

        ConAdodbString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & File11 & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd
        G_Con1 = New ADODB.Connection
        G_Con1.Open(ConAdodbString)


        ' fileExt must hold a path without ".mdb" before this runs. Otherwise the open fails.
        ConOldbStringExt = "Provider=Microsoft.Jet.Oledb.4.0; Ole DB Services=-4; Data Source=" & fileExt _
          & ".mdb; Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd

        G_OleConnExt = New OleDb.OleDbConnection(ConOldbStringExt)
        G_OleConnExt.Open()

        ConAdodbStringExt = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & fileExt & ".mdb;Persist Security Info=False;Jet OLEDB:Database Password=" & D_Pwd
        G_ConExt = New ADODB.Connection
        G_ConExt.Open(ConAdodbStringExt)

    End Sub

    Public Sub AS_ConClose()
        If G_OleConn.State = ConnectionState.Open Then
            G_OleConn.Close()
        End If
    End Sub

    ''' <summary>
    ''' The scalar is converted to String. No rows give Nothing. A null value cannot convert and
    ''' throws.
    ''' </summary>
    Public Function GetValue(ByVal fldname As String, ByVal TableName As String) As String
        Dim Bstr As String = ""
        Bstr = "Select " & fldname & " from " & TableName
        Dim qry As New OleDbCommand(Bstr, con)
        Return qry.ExecuteScalar
    End Function
    ''' <summary>
    ''' condValue is bound as a positional OLE DB parameter. The field, table and condition column
    ''' names go into the SQL text exactly as given.
    ''' </summary>
    Public Function GetValue(ByVal fldname As String, ByVal TableName As String, ByVal condFiled As String, ByVal condValue As String) As String
        Dim Bstr As String = ""
        Bstr = "Select " & fldname & " from " & TableName & " where " & condFiled & "=?"
        Dim qry As New OleDbCommand(Bstr, con)
        qry.Parameters.AddWithValue("?", condValue)
        Return qry.ExecuteScalar
    End Function

    Friend cdt1 As Date
    Friend cdt2 As Date

    ''' <summary>
    ''' "Up" finds the smallest numeric value above Value. Any other kcode finds the largest value
    ''' below it. For stored values 3, 7 and 12 with Value "7", "Up" gives 12 and "Down" gives 3.
    ''' When no row exists, the result is 0. The query runs twice, once for the null test and once
    ''' for the value.
    ''' </summary>
    Public Function AS_PageUpDown(ByVal kcode As String, ByVal TableName As String, ByVal ValueField As String, ByVal Value As String, ByVal connectionName As OleDbConnection) As Integer
        Dim retval As Integer = 0
        Dim selQry As String = ""
        If kcode = "Up" Then
            selQry = "Select top 1 " & ValueField & " from " & TableName & " where val(" & ValueField & ")>" & Val(Value) & " order by val(" & ValueField & ") asc"
        Else
            selQry = "Select top 1 " & ValueField & " from " & TableName & " where val(" & ValueField & ")<" & Val(Value) & " order by val(" & ValueField & ") desc"
        End If

        Dim QrySelect As New OleDbCommand(selQry, connectionName)
        retval = IIf(IsDBNull(QrySelect.ExecuteScalar), 0, QrySelect.ExecuteScalar)
        Return retval

    End Function

    ''' <summary>
    ''' Turns Enter into a Tab keystroke so focus moves to the next control. No value is assigned,
    ''' so the result is always 0. On Error Resume Next hides any SendKeys error.
    ''' </summary>
    Public Function KeyF(ByVal K As System.Windows.Forms.KeyPressEventArgs) As Integer
        On Error Resume Next
        If Asc(K.KeyChar) = Keys.Enter Then
            SendKeys.Send(Chr(Keys.Tab))

        End If
    End Function

    ''' <summary>
    ''' Turns the Up arrow into Shift+Tab to move focus back. The result is always 0.
    ''' </summary>
    Public Function Keyb(ByVal K As System.Windows.Forms.KeyEventArgs) As Integer
        On Error Resume Next
        If K.KeyCode = Keys.Up Then
            SendKeys.Send("+" & Chr(Keys.Tab))
        End If

    End Function
    ''' <summary>
    ''' True when a row's trimmed P_RName equals the trimmed value, with single quotes doubled. The
    ''' keyset cursor makes RecordCount an actual count. An error throws to the caller.
    ''' </summary>
    Public Function JK_FindDplRecord(ByVal P_RName As String, ByVal P_Tbl As String, ByVal P_Rvalue As String, ByVal P_Cnn1 As ADODB.Connection) As Boolean
        Dim RetDpl As Boolean = False
        Dim rsFindDpl1 As New ADODB.Recordset

        rsFindDpl1.Open("Select * from " & P_Tbl & " Where Ltrim(Rtrim(" & P_RName & ")) = '" & Replace(LTrim(RTrim(P_Rvalue)), "'", "''") & "'", P_Cnn1, _
        ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockUnspecified)
        Dim intRecCount As Long
        intRecCount = rsFindDpl1.RecordCount
        If intRecCount > 0 Then
            RetDpl = True
        End If

        rsFindDpl1.Close()
        Return RetDpl
    End Function
    Public G_Con As New ADODB.Connection
    Public ADOStrcnn As String = ""
    Public ConOldbString As String = ""
    Public ConAdodbString As String = ""


    ''' <summary>
    ''' Works the same as clsGlobalData.as_TableDataListInDataTable, but callers can use it
    ''' unqualified through this module.
    ''' </summary>
    Public Function as_TableDataListInDataTable(ByVal Query As String, ByVal con As OleDbConnection) As DataTable
        '-------------------------------------------------------
        ' [con] : is Connection Object
        ' [Query] : is the select sql command
        '-------------------------------------------------------

        Dim Adapter As New OleDbDataAdapter(Query, con)
        Dim DT As New DataTable
        Adapter.Fill(DT)
        Adapter.Dispose()
        Return DT
    End Function

End Module
