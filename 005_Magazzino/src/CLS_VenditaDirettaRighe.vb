' Reads and writes rows of the RigheSCarico table over one OleDb connection, which the constructor
' opens and ChiudiConnessione closes. Callers fill the public fields for one row, then call
' InserisciRigheScarico to add it and get its new key, or ModificaRigaDocumento to overwrite an
' existing row by CodRIgaDOcumento. CaricaDatagridRighe lists all rows of a document in a grid,
' checking each article and typology pair against the table from CLS_TipologieRighe. SQL text
' passes through strsql and the connection string through strConn, neither declared in this class.
' The fields keep their values between calls, so leftovers from one row reach the next insert or
' update unless reset.
Option Strict Off
Imports System.Data.OleDb


Public Class CLS_VenditaDirettaRighe
    ''' <summary>
    ''' Opened in New and used by every method, so the object can run queries only from construction
    ''' until ChiudiConnessione.
    ''' </summary>
    Private myconnection As New OleDbConnection

    ''' <summary>
    ''' A zero number or an empty string in these fields means "no value": the insert leaves that
    ''' column out, and the update writes Null.
    ''' </summary>
    Public RcodArticolo As Long
    Public CodiceArticolo, Descrizione, UnitaMisura As String
    Public Quantita, Prezzo, Sconto1, Sconto2, IVa, Imponibile, Importo, Totale As Double
    Public NumOrdine As Long
    Public Movimento As String
    Public DescTipologia As String
    Public RcodTipologia As Int32
    ''' <summary>
    ''' Builds the column list and the value list side by side, so they always match. Strings are
    ''' sent as positional ? parameters, added to Parametri in the same order as their placeholders,
    ''' because OleDb binds by position. Numbers go straight into the SQL text. For example,
    ''' RcodDocumento 5, RcodArticolo 12, Descrizione "X" and Quantita 2 give insert into
    ''' RigheSCarico (rCoDdocumento,RcodArticolo,Descrizione,Quantita)values(5,12,?,'2').
    ''' </summary>
    Public Function InserisciRigheScarico(RcodDocumento As Long) As Long
        Dim Codice As Long
        Dim cmd1 As OleDbCommand
        Dim Campo, Valore As String
        Dim LREG As OleDbCommand
        Dim Parametri As New List(Of OleDbParameter)

        Campo = "rCoDdocumento"
        Valore = "" & RcodDocumento & ""
        If RcodArticolo <> 0 Then
            Campo = Campo & ",RcodArticolo"
            Valore = Valore & "," & RcodArticolo & ""
        End If
        If CodiceArticolo <> "" Then
            Campo = Campo & ",CodiceArticolo"
            Valore = Valore & ",?"
            Parametri.Add(New OleDbParameter("@CodiceArticolo", CodiceArticolo))
        End If

        If Descrizione <> "" Then
            Campo = Campo & ",Descrizione"
            Valore = Valore & ",?"
            Parametri.Add(New OleDbParameter("@Descrizione", Descrizione))
        End If
        If UnitaMisura <> "" Then
            Campo = Campo & ",UnitaMisura"
            Valore = Valore & ",?"
            Parametri.Add(New OleDbParameter("@UnitaMisura", UnitaMisura))
        End If
        ' Double values are written as quoted text, unlike the Long keys, which go in unquoted.
        If Quantita <> 0 Then
            Campo = Campo & ",Quantita"
            Valore = Valore & ",'" & Quantita & "'"
        End If
        If Prezzo <> 0 Then
            Campo = Campo & ",Prezzo"
            Valore = Valore & ",'" & Prezzo & "'"
        End If
        If Sconto1 <> 0 Then
            Campo = Campo & ",Sconto1"
            Valore = Valore & ",'" & Sconto1 & "'"
        End If
        If Sconto2 <> 0 Then
            Campo = Campo & ",Sconto2"
            Valore = Valore & ",'" & Sconto2 & "'"
        End If
        If IVa <> 0 Then
            Campo = Campo & ",IVa"
            Valore = Valore & ",'" & IVa & "'"
        End If
        If Imponibile <> 0 Then
            Campo = Campo & ",Imponibile"
            Valore = Valore & ",'" & Imponibile & "'"
        End If
        If Importo <> 0 Then
            Campo = Campo & ",Importo"
            Valore = Valore & ",'" & Importo & "'"
        End If
        If Totale <> 0 Then
            Campo = Campo & ",Totale"
            Valore = Valore & ",'" & Totale & "'"
        End If
        If NumOrdine <> 0 Then
            Campo = Campo & ",NumOrdine"
            Valore = Valore & "," & NumOrdine & ""
        End If
        If Movimento <> "" Then
            Campo = Campo & ",Movimento"
            Valore = Valore & ",?"
            Parametri.Add(New OleDbParameter("@Movimento", Movimento))
        End If
        ' For an Int32, comparing with Nothing is the same as comparing with 0, so typology 0 is
        ' left out.
        If RcodTipologia <> Nothing Then
            Campo = Campo & ",RcodTipologia"
            Valore = Valore & "," & RcodTipologia & ""
        End If
        If DescTipologia <> "" Then
            Campo = Campo & ",DescTipologia"
            Valore = Valore & ",?"
            Parametri.Add(New OleDbParameter("@DescTipologia", DescTipologia))
        End If


        strsql = "insert into RigheSCarico (" & Campo & ")values(" & Valore & ")"
        cmd1 = New OleDbCommand(strsql, myconnection)
        cmd1.Parameters.AddRange(Parametri.ToArray())
        cmd1.ExecuteNonQuery()

        'CodRIgaDOcumento 
        LREG = New OleDbCommand("SELECT@@IDENTITY", myconnection)
        ' @@IDENTITY gives the key made by the last insert on this connection, so this query must
        ' run right after the insert and on the same connection. CInt narrows the result to Int32
        ' before it is stored in the Long.
        Codice = CInt(LREG.ExecuteScalar)

        InserisciRigheScarico = Codice
    End Function
    ''' <summary>
    ''' Rewrites every column of the row, not just the changed ones. Any field that is zero or empty
    ''' becomes Null, so the caller must fill all fields before calling. Parameters are added in the
    ''' same order as their ? placeholders.
    ''' </summary>
    Public Sub ModificaRigaDocumento(CodRIgaDOcumento As Long)
        Dim campo As String
        Dim Comando As OleDbCommand
        Dim strUpdate As String
        Dim Parametri As New List(Of OleDbParameter)
        strUpdate = "update RigheSCarico SET "

        If RcodArticolo <> 0 Then
            campo = "RcodArticolo"
            strUpdate = strUpdate & "" & campo & "=" & RcodArticolo & ","
        Else
            campo = "RCOdArticolo"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If


        If CodiceArticolo <> "" Then
            campo = "CodiceArticolo"
            strUpdate = strUpdate & "" & campo & "=?,"
            Parametri.Add(New OleDbParameter("@" & campo, CodiceArticolo))
        Else
            campo = "CodiceArticolo"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Descrizione <> "" Then
            campo = "Descrizione"
            strUpdate = strUpdate & "" & campo & "=?,"
            Parametri.Add(New OleDbParameter("@" & campo, Descrizione))
        Else
            campo = "Descrizione"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If


        If UnitaMisura <> "" Then
            campo = "UnitaMisura"
            strUpdate = strUpdate & "" & campo & "=?,"
            Parametri.Add(New OleDbParameter("@" & campo, UnitaMisura))
        Else
            campo = "UnitaMisura"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If


        If Quantita <> 0 Then
            campo = "quantita"
            strUpdate = strUpdate & "" & campo & "='" & Quantita & "',"
        Else

            campo = "quantita"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Prezzo <> 0 Then
            campo = "Prezzo"
            strUpdate = strUpdate & "" & campo & "='" & Prezzo & "',"
        Else
            campo = "Prezzo"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Sconto1 <> 0 Then
            campo = "Sconto1"
            strUpdate = strUpdate & "" & campo & "='" & Sconto1 & "',"
        Else
            campo = "Sconto1"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Sconto2 <> 0 Then
            campo = "Sconto2"
            strUpdate = strUpdate & "" & campo & "='" & Sconto2 & "',"
        Else
            campo = "Sconto2"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If IVa <> 0 Then
            campo = "IVa"
            strUpdate = strUpdate & "" & campo & "='" & IVa & "',"
        Else
            campo = "IVa"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Imponibile <> 0 Then
            campo = "Imponibile"
            strUpdate = strUpdate & "" & campo & "='" & Imponibile & "',"
        Else
            campo = "Imponibile"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Importo <> 0 Then
            campo = "importo"
            strUpdate = strUpdate & "" & campo & "='" & Importo & "',"
        Else
            campo = "importo"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If NumOrdine <> 0 Then
            campo = "NumOrdine"
            strUpdate = strUpdate & "" & campo & "=" & NumOrdine & ","
        Else
            campo = "NumOrdine"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Totale <> 0 Then
            campo = "Totale"
            strUpdate = strUpdate & "" & campo & "='" & Totale & "',"
        Else
            campo = "Totale"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        If Movimento <> "" Then
            campo = "Movimento"
            strUpdate = strUpdate & "" & campo & "=?,"
            Parametri.Add(New OleDbParameter("@" & campo, Movimento))
        Else
            campo = "Movimento"
            strUpdate = strUpdate & "" & campo & "=Null,"
        End If

        ' These two columns are always written: RcodTipologia as its number (0 when unset), and
        ' DescTipologia as an empty string when the field is Nothing.
        campo = "RcodTipologia"
        strUpdate = strUpdate & "" & campo & "=" & RcodTipologia & ","
        campo = "DescTipologia"
        strUpdate = strUpdate & "" & campo & "=?,"
        Parametri.Add(New OleDbParameter("@" & campo, If(DescTipologia, "")))


        ' Cuts off the trailing comma. The list can never be empty, because the DescTipologia
        ' assignment is always appended.
        strUpdate = Mid(strUpdate, 1, Len(strUpdate) - 1)
        strsql = strUpdate & " where CodRIgaDOcumento = " & CodRIgaDOcumento
        Comando = New OleDbCommand(strsql, myconnection)
        Comando.Parameters.AddRange(Parametri.ToArray())

        Comando.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Empties the grid, then loads the typology table and closes that helper's connection before
    ''' reading this document's rows. The riga value from RowCount is replaced later and never used.
    ''' </summary>
    Public Sub CaricaDatagridRighe(RcodDocumento As Long, DG As DataGridView)
        Dim cmd As OleDbCommand
        Dim LETTORE As OleDbDataReader
        Dim riga As Int32
        Dim DT As DataTable
        Dim EsiseTipologia As Boolean
        Dim RcodArticolo As Long


        riga = DG.RowCount

        cmd = New OleDbCommand
        cmd.CommandType = CommandType.Text

        DG.Rows.Clear()

        DT = New DataTable
        Dim CLS As New CLS_TipologieRighe

        DT = CLS.Get_DTtipologieRighe()
        CLS.ChiudiConnessione()
        strsql = "SELECT * FROM RigheSCarico  where rCoDdocumento = " & RcodDocumento

        cmd.CommandText = strsql
        cmd.Connection = myconnection
        LETTORE = cmd.ExecuteReader()

        ' With no rows the grid stays empty and the spare-row step below is skipped.
        If Not LETTORE.HasRows Then
            LETTORE.Close()
            Exit Sub
        End If

        ' Adds one spare row ahead, and each read adds another, so the grid always has one more
        ' row than has been filled. Trace with two records: 1 row before the loop, 2 after the
        ' first read (row 0 filled, riga 2), and 3 after the second read (row 1 filled, riga 3).
        ' RemoveAt then removes index 2.
        DG.Rows.Add(1)
        riga = 1

        Do While LETTORE.Read()

            With LETTORE
                DG.Rows.Add(1)

                RcodArticolo = IIf(IsDBNull(!Rcodarticolo), 0, !Rcodarticolo)
                ' This sets the class field RcodTipologia, not a local, so after loading it holds
                ' the last row's value. A later insert or update from this object will use it.
                RcodTipologia = IIf(IsDBNull(!RcodTipologia), 0, !RcodTipologia)

                DG.Rows(riga - 1).Cells(1).Value = !CodRIgaDOcumento
                DG.Rows(riga - 1).Cells(2).Value = !rcodarticolo
                DG.Rows(riga - 1).Cells(3).Value = !CodiceArticolo
                DG.Rows(riga - 1).Cells(4).Value = !Descrizione & ""
                ' Cell 5 is filled only when the row has a typology and the article and typology
                ' pair is found in DT. Otherwise it stays blank.
                If RcodTipologia <> Nothing Then
                    EsiseTipologia = EsisteDescTipologiaXArt(RcodArticolo, RcodTipologia, DT)
                    If EsiseTipologia Then
                        DG.Rows(riga - 1).Cells(5).Value = !DescTipologia & ""
                    End If

                End If

                DG.Rows(riga - 1).Cells(6).Value = !UnitaMisura
                DG.Rows(riga - 1).Cells(7).Value = !quantita
                DG.Rows(riga - 1).Cells(8).Value = !prezzo
                DG.Rows(riga - 1).Cells(9).Value = !Sconto1
                DG.Rows(riga - 1).Cells(10).Value = !Sconto2
                DG.Rows(riga - 1).Cells(11).Value = !iva
                DG.Rows(riga - 1).Cells(12).Value = !Imponibile
                DG.Rows(riga - 1).Cells(13).Value = !importo
                DG.Rows(riga - 1).Cells(14).Value = !movimento

                riga = riga + 1

            End With

        Loop
        ' Removes the spare row left by the add-ahead pattern.
        DG.Rows.RemoveAt(DG.Rows(riga - 1).Index)
        LETTORE.Close()
    End Sub
    ''' <summary>
    ''' Scans the whole table in order and returns True at the first row whose article and typology
    ''' both match. Because Option Strict is Off, the comparisons are late-bound on the cell values.
    ''' </summary>
    Private Function EsisteDescTipologiaXArt(Rcodarticolo As Long, RcodTipologia As Long, DT As DataTable) As Boolean

        Dim inizio As Int32
        inizio = 0
        For Indice As Int32 = inizio To DT.Rows.Count - 1

            If DT.Rows(Indice)("Rcodarticolo") = Rcodarticolo Then
                If DT.Rows(Indice)("RcodTipologia") = RcodTipologia Then
                    Return True
                End If
            End If
        Next
        ' Once set to True it is never set back to False in this class, so the flag records a miss
        ' on any earlier load made by the same object.
        TipologiaMancante = True
        Return False
    End Function
    Public TipologiaMancante As Boolean = False

    Public Sub EliminaRigaStampa(CodRigaDOcumento As Long)
        Dim Comando As OleDbCommand

        Comando = New OleDbCommand(strsql, myconnection)

        ' Deletes the row or rows whose CodRigaDOcumento equals the given key.
        strsql = "DElete * from RigheSCarico where CodRigaDOcumento = " & CodRigaDOcumento
        Comando = New OleDbCommand(strsql, myconnection)
        Comando.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' CInt rounds a fractional quantity using banker's rounding (2.5 gives 2, 3.5 gives 4). When
    ''' no row matches, ExecuteScalar returns Nothing and the result is 0.
    ''' </summary>
    Public Function RestituisciValoreDBQuantita(CodRigaDOcumento As Long) As Int32
        'ESTRARRE QUANTITA DA STAMPARE
        Dim strCOdArticoloDb As String
        Dim ComandoScalar As OleDbCommand

        strCOdArticoloDb = "SELECT Quantita FROM RigheSCarico where CodRigaDOcumento=" & CodRigaDOcumento
        ComandoScalar = New OleDbCommand(strCOdArticoloDb, myconnection)
        Return CInt(ComandoScalar.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Returns 0 when no row matches. It also returns 0 when the conversion throws, for example on
    ''' a Null typology, because that exception is caught and ignored.
    ''' </summary>
    Public Function RestituisciTipologia(CodRigaDOcumento As Long) As Int32
        Dim strCOdArticoloDb As String
        Dim ComandoScalar As OleDbCommand
        Dim CodTipologia As Long

        strCOdArticoloDb = "SELECT RCodTipologia FROM RigheSCarico where CodRigaDOcumento=" & CodRigaDOcumento
        ComandoScalar = New OleDbCommand(strCOdArticoloDb, myconnection)


        Try
            CodTipologia = CInt(ComandoScalar.ExecuteScalar)
        Catch ex As Exception

        End Try

        Return CodTipologia
    End Function
    ''' <summary>
    ''' Opens the connection straight away, so creating the object fails at once if strConn cannot
    ''' connect.
    ''' </summary>
    Sub New()
        myconnection.ConnectionString = strConn

        myconnection.Open()
    End Sub
    ''' <summary>
    ''' After this call, every other method here fails until a new instance is created, because
    ''' nothing reopens the connection.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
