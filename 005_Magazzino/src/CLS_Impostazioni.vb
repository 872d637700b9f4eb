' Reads and writes the application settings held in the impostazioni table and loads the server
' data from the servers table into shared variables. RestituisciNumRecordImpostazioni returns the
' row count, which lets a caller choose between Inserisci and Modifica. CercaImpostazioni fills
' the public fields from the first settings row, joined to Magazzino for the warehouse
' description. The class opens its own connection in the constructor, and ChiudiConnessione closes
' it.
Imports System.Data.OleDb
Public Class CLS_Impostazioni
    Private myconnection As OleDb.OleDbConnection
    Public RcodUtente As Long
    Public MagazzinoScarico As Long
    Public SaldoPedaneInStampa As Boolean
    Public PrezziConIva As Boolean
    Public IvaPredefinita As Integer
    Public LastAccess As String
    Public DescMagazzino As String

    ''' <summary>
    ''' The UPDATE has no WHERE clause, so it rewrites every row of impostazioni. Zero numbers and
    ''' an empty date are written as Null, and the two flags are always written. With RcodUtente 3,
    ''' IvaPredefinita 22, the rest zero, False or empty, the SET part is
    ''' RcodUtente='3',MagazzinoScarico=Null,SaldoPedaneInStampa=false,IvaPredefinita='22',PrezziConIva=false,LastAccess=NULL.
    ''' </summary>
    Public Sub Modifica()
        Dim campo As String
        Dim Stringa As String
        Stringa = ""

        strsql = "update impostazioni SET "
        If RcodUtente <> 0 Then
            ' RcodUtente is a Long, so the Replace converts it to text and back without changing
            ' its value.
            RcodUtente = Replace(RcodUtente, "'", "''")
            campo = "RcodUtente"
            Stringa = Stringa & campo & "='" & RcodUtente & "'"
        Else
            Stringa = Stringa & "RcodUtente=Null"
        End If

        If MagazzinoScarico <> 0 Then
            MagazzinoScarico = Replace(MagazzinoScarico, "'", "''")
            campo = "MagazzinoScarico"
            Stringa = Stringa & "," & campo & "='" & MagazzinoScarico & "'"
        Else
            Stringa = Stringa & ",MagazzinoScarico=Null"
        End If

        If SaldoPedaneInStampa = True Then
            campo = "SaldoPedaneInStampa"
            Stringa = Stringa & "," & campo & "=true"
        Else
            Stringa = Stringa & ",SaldoPedaneInStampa=false"
        End If

        If IvaPredefinita <> 0 Then
            campo = "IvaPredefinita"
            Stringa = Stringa & "," & campo & "='" & IvaPredefinita & "'"
        Else
            Stringa = Stringa & ",IvaPredefinita=Null"
        End If

        If PrezziConIva = True Then
            campo = "PrezziConIva"
            Stringa = Stringa & "," & campo & "=true"
        Else
            Stringa = Stringa & ",PrezziConIva=false"
        End If
        If LastAccess <> "" Then
            campo = "LastAccess"
            Stringa = Stringa & "," & campo & "=cdate('" & Replace(LastAccess, "'", "''") & "')"
        Else
            Stringa = Stringa & ",LastAccess=NULL"
        End If

        strsql = strsql & Stringa & " "
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

    End Sub


    ''' <summary>
    ''' RcodUtente and PrezziConIva are always inserted; SaldoPedaneInStampa is never listed, so it
    ''' takes the table default.
    ''' </summary>
    Public Sub Inserisci()

        Dim campo As String
        Dim valore As String

        RcodUtente = Replace(RcodUtente, "'", "''")
        campo = "RcodUtente"
        valore = "'" & RcodUtente & "'"

        If MagazzinoScarico <> 0 Then
            campo = campo & ",MagazzinoScarico"
            valore = valore & "," & "'" & MagazzinoScarico & "'"
        End If
        If IvaPredefinita <> 0 Then
            campo = campo & ",IvaPredefinita"
            valore = valore & "," & "'" & IvaPredefinita & "'"
        End If
        If PrezziConIva = True Then
            campo = campo & ",PrezziConIva"
            valore = valore & "," & "true"
        Else
            campo = campo & ",PrezziConIva"
            valore = valore & "," & "false"
        End If
        If LastAccess <> "" Then
            campo = campo & ",LastAccess"
            valore = valore & "," & "cdate('" & _
            Replace(LastAccess, "'", "''") & "')"
        End If

        strsql = "insert into impostazioni (" & campo & ")values(" & valore & ")"
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

    End Sub

    Public Function RestituisciNumRecordImpostazioni() As Long

        Dim strsql As String
        strsql = " select count(*) as numero from impostazioni"
        Dim cmd As New OleDbCommand
        Dim dr As OleDb.OleDbDataReader

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        dr = cmd.ExecuteReader
        ' COUNT(*) returns one row, and a Null count is read as 0.
        If dr.HasRows = True Then
            dr.Read()
            RestituisciNumRecordImpostazioni = IIf(IsDBNull(dr.Item("numero")), 0, dr.Item("numero"))
        Else
            RestituisciNumRecordImpostazioni = 0
        End If
        dr.Close()

    End Function

    ''' <summary>
    ''' Copies the first row of servers into shared variables; with no rows, those variables keep
    ''' whatever values they held before.
    ''' </summary>
    Public Sub ImpostaUsrPasOst()
        Dim cmd As New OleDbCommand
        Dim dr As OleDb.OleDbDataReader

        Dim strsql As String = "select * from servers"
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows = True Then
            dtb = dr.Item("db") & ""
            ost = dr.Item("ost") & ""
            usr = dr.Item("usr") & ""
            pas = dr.Item("pas") & ""
            SitoInternet = dr.Item("SitoInternet") & ""
            ' UploadImmaginiArticoli in CLS_ImmaginiArticoli builds its remote folder path from
            ' FTPguid.
            FTPguid = dr.Item("Guid") & ""
        End If
        dr.Close()
    End Sub

    Public Sub CercaImpostazioni()

        Dim strsql As String
        ' The LEFT JOIN keeps the settings row even when MagazzinoScarico matches no warehouse;
        ' DescMagazzino is then empty.
        strsql = "SELECT Impostazioni.*,  Magazzino.Descrizione AS DescMag FROM " & _
        "Impostazioni LEFT JOIN Magazzino ON  Impostazioni.MagazzinoScarico = " & _
        "Magazzino.CodMagazzino"

        Dim cmd As New OleDbCommand
        Dim dr As OleDb.OleDbDataReader

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        dr = cmd.ExecuteReader
        dr.Read()
        If dr.HasRows = True Then
            With dr
                ' Null numeric columns become 0 and a Null LastAccess becomes an empty string, the
                ' same values Modifica turns back into Null.
                RcodUtente = IIf(IsDBNull(dr.Item("RcodUtente")), 0, dr.Item("rcodUtente"))
                MagazzinoScarico = IIf(IsDBNull(dr.Item("MagazzinoScarico")), 0, _
                dr.Item("MagazzinoScarico"))
                DescMagazzino = dr.Item("descMag") & ""
                PrezziConIva = dr.Item("PrezziConIva") & ""
                SaldoPedaneInStampa = dr.Item("SaldoPedaneInStampa") & ""
                IvaPredefinita = IIf(IsDBNull(dr.Item("IvaPredefinita")), 0, _
                dr.Item("IvaPredefinita"))
                LastAccess = IIf(IsDBNull(dr.Item("LastAccess")), "", _
               dr.Item("LastAccess"))
            End With
        End If
        dr.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls.CercaImpostazioni", Err.Description)
        Else
        End If
    End Sub


    ''' <summary>
    ''' Opens a new connection from Modulo1.strConn for this object alone, so it stays open until
    ''' ChiudiConnessione.
    ''' </summary>
    Public Sub New()
        myconnection = New OleDb.OleDbConnection()
        myconnection.ConnectionString = Modulo1.strConn
        myconnection.Open()
    End Sub

    Public Sub ChiudiConnessione()
        myconnection.Close()

    End Sub


End Class
