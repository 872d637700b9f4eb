Imports System.Data.OleDb
''' <summary>
''' The company's own data (the Anagrafica_Azienda row) over its own connection, opened in New and
''' closed by ChiudiCOnnessione.
''' </summary>
Public Class CLS_AnagraficaAzienda
    Private myconnection As OleDbConnection
    Public RagioneSociale As String
    Public Indirizzo As String
    Public PartitaIVA As String
    Public Telefono As String
    Public CodiceFiscale As String
    Public EMail As String
    Public Immagine_Logo As String

    ''' <summary>
    ''' Reads the first row; null columns become empty strings. With no row the fields stay as they were.
    ''' </summary>
    Public Sub Cerca()
        Dim cmd As New OleDbCommand("select * from Anagrafica_Azienda", myconnection)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        If dr.Read Then
            RagioneSociale = dr.Item("RagioneSociale") & ""
            Indirizzo = dr.Item("Indirizzo") & ""
            PartitaIVA = dr.Item("PartitaIva") & ""
            Telefono = dr.Item("Telefono") & ""
            CodiceFiscale = dr.Item("CodiceFiscale") & ""
            EMail = dr.Item("Email") & ""
            Immagine_Logo = dr.Item("Immagine_Logo") & ""
        End If
        dr.Close()
    End Sub

    Public Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.Open()
    End Sub

    Public Sub ChiudiCOnnessione()
        myconnection.Close()
    End Sub
End Class
