' Stand-in for ADO (ADODB), a Windows COM library: the Connection and Recordset that common.vb
' uses, and the two enums it names. It works over the same SQLite files as the OleDb stand-in,
' through that stand-in's connection.
Namespace Global.ADODB

    Public Enum CursorTypeEnum
        adOpenKeyset = 1
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
    End Enum

    Public Class Connection
        Friend asOleConn As New System.Data.OleDb.OleDbConnection

        Public Property ConnectionString As String
            Get
                Return asOleConn.ConnectionString
            End Get
            Set(ByVal value As String)
                asOleConn.ConnectionString = value
            End Set
        End Property

        Public Sub Open(Optional ByVal ConnectionString As String = "")
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            asOleConn.Open()
        End Sub
    End Class

    ''' <summary>
    ''' The rows are read whole on Open, so RecordCount is the real count whatever the cursor.
    ''' </summary>
    Public Class Recordset
        Private asRows As System.Data.DataTable

        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
            asRows = New System.Data.DataTable()
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter(Source, ActiveConnection.asOleConn)
            adapter.Fill(asRows)
            adapter.Dispose()
        End Sub

        Public ReadOnly Property RecordCount As Integer
            Get
                Return asRows.Rows.Count
            End Get
        End Property

        Public Sub Close()
            asRows = Nothing
        End Sub
    End Class
End Namespace
