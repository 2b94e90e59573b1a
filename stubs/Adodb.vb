' Stand-in for ADO (the COM classes ADODB.Connection and ADODB.Recordset), which this machine lacks.
' It hands the statements on to the Jet OLE DB stand-in in OleDb.vb.
' Compiled into the program only when it is built off Windows.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

<ProgId("ADODB.Connection")> _
Public Class AdodbConnection
    Friend Connection As OleDbConnection

    Public Sub Open(ByVal connectionString As String)
        Connection = New OleDbConnection(connectionString)
        Connection.Open()
    End Sub

    Public Sub Close()
        Connection.Close()
    End Sub
End Class

<ProgId("ADODB.Recordset")> _
Public Class AdodbRecordset
    Public Sub Open(ByVal source As String, ByVal activeConnection As AdodbConnection, _
                    Optional ByVal cursorType As Integer = 0, Optional ByVal lockType As Integer = 1)
        Call New OleDbCommand(source, activeConnection.Connection).ExecuteReader().Close()
    End Sub
End Class
