' Returns the whole Tabelle table as a DataTable through a caller-supplied OLE DB connection,
' which this class neither opens nor closes.
Imports System.Data.OleDb
Public Class CLS_Tabelle

#Region "Variabili"
    Private MYConn As New OleDbConnection

#End Region

#Region "Select"
    Public Function GET_Lista() As DataTable
        Dim MyDT As New DataTable
        Dim daMyDT As OleDbDataAdapter
        strsql = "SELECT * FROM Tabelle "
        daMyDT = New OleDbDataAdapter(strsql, MyConn)
        daMyDT.Fill(MyDT)
        Return MyDT
    End Function
#End Region

#Region "New - Dispose"
    Public Sub New(ByVal Conn As OleDbConnection)
        MyConn = Conn
    End Sub
#End Region

End Class
