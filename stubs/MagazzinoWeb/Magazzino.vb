' Stands in for the shop website's SOAP service Magazzino (magazzino.asmx, namespace http://tempuri.org/)
' that the program reaches through its proxy MagazzinoWEB.Magazzino. Only the operations the program
' calls are here. Each stores what it receives for the company RcodDitta in the website's MariaDB
' tables (stubs/website/magazzinoweb.sql); GetStatoUpload answers from the rows arrived so far.
Imports System.Web.Services
Imports MySql.Data.MySqlClient

<WebService(Namespace:="http://tempuri.org/")> _
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
Public Class Magazzino
    Inherits WebService

    Private Function Connetti() As MySqlConnection
        Dim Conn As New MySqlConnection(System.Configuration.ConfigurationManager.AppSettings("ConnMysql"))
        Conn.Open()
        Return Conn
    End Function

    ''' <summary>
    ''' Finds the company by name and VAT number, or adds it, and answers its id.
    ''' </summary>
    <WebMethod()> _
    Public Function GETidAnagrafica(ByVal Ragione_Sociale As String, ByVal Indirizzo As String, ByVal Codice_Fiscale As String, ByVal Partita_Iva As String, ByVal telefono As String, ByVal Email As String) As Integer
        Using Conn As MySqlConnection = Connetti()
            Dim Cmd As New MySqlCommand("SELECT IdAnagrafica FROM anagrafica_azienda WHERE Ragione_Sociale=@Ragione_Sociale AND Partita_Iva=@Partita_Iva", Conn)
            Cmd.Parameters.AddWithValue("@Ragione_Sociale", Ragione_Sociale & "")
            Cmd.Parameters.AddWithValue("@Partita_Iva", Partita_Iva & "")
            Cmd.Parameters.AddWithValue("@Indirizzo", Indirizzo & "")
            Cmd.Parameters.AddWithValue("@Codice_Fiscale", Codice_Fiscale & "")
            Cmd.Parameters.AddWithValue("@Telefono", telefono & "")
            Cmd.Parameters.AddWithValue("@Email", Email & "")
            Dim Id As Object = Cmd.ExecuteScalar()
            If Id IsNot Nothing Then Return CInt(Id)
            Cmd.CommandText = "INSERT INTO anagrafica_azienda (Ragione_Sociale,Indirizzo,Codice_Fiscale,Partita_Iva,Telefono,Email) " & _
                "VALUES (@Ragione_Sociale,@Indirizzo,@Codice_Fiscale,@Partita_Iva,@Telefono,@Email)"
            Cmd.ExecuteNonQuery()
            Return CInt(Cmd.LastInsertedId)
        End Using
    End Function

    ''' <summary>
    ''' Replaces the company's rows of Tabella with those of DT, column by column where the site's
    ''' table has a column of the same name. statoupload names the table being filled and its size.
    ''' </summary>
    Private Sub Salva(ByVal Tabella As String, ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Using Conn As MySqlConnection = Connetti()
            Dim Cmd As New MySqlCommand("DELETE FROM " & Tabella & " WHERE RcodDitta=@RcodDitta", Conn)
            Cmd.Parameters.AddWithValue("@RcodDitta", RcodDitta)
            Cmd.Parameters.AddWithValue("@Tabella", Tabella)
            Cmd.Parameters.AddWithValue("@NumRecord", DT.Rows.Count)
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "REPLACE INTO statoupload (RcodDitta,Tabella,NumRecord) VALUES (@RcodDitta,@Tabella,@NumRecord)"
            Cmd.ExecuteNonQuery()

            Dim Colonne As New List(Of String)
            Cmd.CommandText = "SELECT * FROM " & Tabella & " WHERE 1=2"
            Using Rs As MySqlDataReader = Cmd.ExecuteReader()
                For i As Integer = 0 To Rs.FieldCount - 1
                    If DT.Columns.Contains(Rs.GetName(i)) And Rs.GetName(i) <> "RcodDitta" Then Colonne.Add(Rs.GetName(i))
                Next
            End Using
            Dim Ins As New MySqlCommand("INSERT INTO " & Tabella & " (RcodDitta", Conn)
            Dim Valori As String = "@RcodDitta"
            Ins.Parameters.AddWithValue("@RcodDitta", RcodDitta)
            For i As Integer = 0 To Colonne.Count - 1
                Ins.CommandText &= "," & Colonne(i)
                Valori &= ",@p" & i
                Ins.Parameters.AddWithValue("@p" & i, DBNull.Value)
            Next
            Ins.CommandText &= ") VALUES (" & Valori & ")"
            For Each Riga As DataRow In DT.Rows
                For i As Integer = 0 To Colonne.Count - 1
                    Ins.Parameters(i + 1).Value = Riga(Colonne(i))
                Next
                Ins.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Percentage of the rows of the company's running upload that are in the site's table; 100
    ''' when none is running or it is complete.
    ''' </summary>
    <WebMethod()> _
    Public Function GetStatoUpload(ByVal RcodDitta As Integer) As Integer
        Using Conn As MySqlConnection = Connetti()
            Dim Cmd As New MySqlCommand("SELECT Tabella,NumRecord FROM statoupload WHERE RcodDitta=@RcodDitta", Conn)
            Cmd.Parameters.AddWithValue("@RcodDitta", RcodDitta)
            Dim Tabella As String, NumRecord As Integer
            Using Rs As MySqlDataReader = Cmd.ExecuteReader()
                If Not Rs.Read() Then Return 100
                Tabella = Rs("Tabella")
                NumRecord = Rs("NumRecord")
            End Using
            If NumRecord = 0 Then Return 100
            Cmd.CommandText = "SELECT COUNT(*) FROM " & Tabella & " WHERE RcodDitta=@RcodDitta"
            Return Math.Min(100, CInt(Cmd.ExecuteScalar()) * 100 \ NumRecord)
        End Using
    End Function

    Private Sub SalvaImmagine(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal RcodArticolo As Object)
        Using Conn As MySqlConnection = Connetti()
            Dim Cmd As New MySqlCommand("DELETE FROM immagini WHERE RcodDitta=@RcodDitta AND RcodArticolo<=>@RcodArticolo AND NomeFile=@NomeFile", Conn)
            Cmd.Parameters.AddWithValue("@RcodDitta", RcodDitta)
            Cmd.Parameters.AddWithValue("@RcodArticolo", RcodArticolo)
            Cmd.Parameters.AddWithValue("@NomeFile", filename)
            Cmd.Parameters.AddWithValue("@Immagine", img)
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO immagini (RcodDitta,RcodArticolo,NomeFile,Immagine) VALUES (@RcodDitta,@RcodArticolo,@NomeFile,@Immagine)"
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    <WebMethod()> _
    Public Sub SalvaImg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer, ByVal rcodarticolo As Integer)
        SalvaImmagine(img, filename, RcodDitta, rcodarticolo)
    End Sub

    <WebMethod()> _
    Public Sub SalvaImgCateg(ByVal img() As Byte, ByVal filename As String, ByVal RcodDitta As Integer)
        SalvaImmagine(img, filename, RcodDitta, DBNull.Value)
    End Sub

    <WebMethod()> _
    Public Sub SetAnagrafiche(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("anagrafiche", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SetArticoli(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("articoli", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SetprodottiCorrelati(ByVal DT As DataTable, ByVal guid As Integer)
        Salva("prodotticorrelati", DT, guid)
    End Sub

    <WebMethod()> _
    Public Sub SeTrigheCategoria(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("righecategoria", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTCategorie(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("categoria_merceologica", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTModalitaPagamento(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("modalitapagamento", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTRigheSUperSuperCategorie(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("righesupercategoria", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTScontiPromozioni(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("sconti_e_promozioni", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTSottoCategorie(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("sottocategoria_merc", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTSuperCategorie(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("supercategorie", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTTipoligie(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("tipologie", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTImpostazioni(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("impostazioni", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SeTTipoligieRighe(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("tipologierighe", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SetGiacenze(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("giacenze", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub SetImmaginiArticoli(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("immaginiarticoli", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub Setnazioni(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("nazioni", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Sub Setprovince(ByVal DT As DataTable, ByVal RcodDitta As Integer)
        Salva("province", DT, RcodDitta)
    End Sub

    <WebMethod()> _
    Public Function Setcitta(ByVal _DT As DataTable, ByVal _RcodDitta As Integer) As Object
        Salva("citta", _DT, _RcodDitta)
        Return Nothing
    End Function
End Class
