''' <summary>
''' Reads and writes the lines of a document in the RigheDocumento table through one OleDb
''' connection, which the constructor opens and ChiudiConnessione closes, so every other method must
''' run between those two calls. Line values are staged in the public fields, mostly as strings.
''' They are then written by ModificaRigaDocumento, which updates a row by its line key, or by
''' InserisciRigheDocumento, which inserts a row and returns the new identity. CaricaDatagridRighe
''' fills a DataGridView with a document's lines and checks each line's type against the full type
''' table through EsisteDescTipologiaXArt, which sets TipologiaMancante when no match exists.
''' Loading the grid also overwrites RcodTipologia row by row, so the fields should be set again
''' before a later save.
''' </summary>
Public Class CLS_StampeRighe
    Dim myconnection As New OleDb.OleDbConnection
    Public RCOdArticolo, CodiceArticolo, Descrizione, UnitaMisura, Quantita, Prezzo, Sconto1, Sconto2, Importo, IVa, Imponibile As String
    Public NumRIga As Short
    Public RcodTipologia As Integer
    Public DescTipologia As String
    ''' <summary>
    ''' Starts False and is only ever set to True, by EsisteDescTipologiaXArt; nothing in this class
    ''' sets it back, so once one line misses, it stays True for the life of the instance.
    ''' </summary>
    Public TipologiaMancante As Boolean = False
    Public Function RestituisciTipologia(ByVal CodRigaDOcumento As Long) As Integer
        Dim objCOmmand As OleDb.OleDbCommand
        Dim rcOd As Object
        Dim strsql As String
        strsql = "SELECT RCodTipologia FROM RIgheDOcumento where CodRigaDOcumento=" & CodRigaDOcumento
        objCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        rcOd = objCOmmand.ExecuteScalar
        ' ExecuteScalar gives Nothing when no row matches and DBNull when the column is empty;
        ' both cases yield 0.
        If rcOd IsNot Nothing Then
            Return IIf(IsDBNull(rcOd), 0, rcOd)
        Else
            Return 0
        End If
    End Function
    Public Function RestituisciValoreDBQuantita(ByVal CodRigaDOcumento As Long) As Integer
        Dim objCOmmand As OleDb.OleDbCommand
        Dim rcOd As Long
        Dim strsql As String
        strsql = "SELECT Quantita FROM RIgheDOcumento where CodRigaDOcumento=" & CodRigaDOcumento
        objCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        Dim valore As Object = objCOmmand.ExecuteScalar
        ' A missing row gives Nothing, for which IsDBNull is False and CInt(Nothing) is 0, so the
        ' result is still 0. A fractional quantity is rounded by CInt, e.g. 2.5 becomes 2 and 3.5
        ' becomes 4.
        rcOd = If(IsDBNull(valore), 0, CInt(valore))
        Return rcOd
    End Function
    ''' <summary>
    ''' OleDb matches "?" placeholders by position, not by name, so each AddWithValue must stay in
    ''' the same order as its "?" in the text. Moving one block without its parameter shifts every
    ''' later value into the wrong column.
    ''' </summary>
    Public Sub ModificaRigaDocumento(ByVal CodRIgaDOcumento As Long)
        Dim myCOmmand2 As OleDb.OleDbCommand
        Dim sTs, acmp As String
        myCOmmand2 = New OleDb.OleDbCommand()
        myCOmmand2.Connection = myconnection
        sTs = "update RigheDocumento SET "

        ' The article key and the line number are written only when nonzero; otherwise the column
        ' keeps its stored value. Val("") and Val(Nothing) are both 0.
        If Val(RCOdArticolo) <> 0 Then
            acmp = "RCOdArticolo"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, RCOdArticolo)
        End If
        If NumRIga <> 0 Then
            acmp = "NumRIga"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, NumRIga)
        End If

        ' In VB a Nothing string equals "", so a field never assigned is also written as Null
        ' here, as a literal in the SQL with no parameter.
        If CodiceArticolo <> "" Then
            acmp = "CodiceArticolo"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, CodiceArticolo)
        Else
            acmp = "CodiceArticolo"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Descrizione <> "" Then
            acmp = "Descrizione"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Descrizione)
        Else
            acmp = "Descrizione"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If UnitaMisura <> "" Then
            acmp = "UnitaMisura"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, UnitaMisura)
        Else
            acmp = "UnitaMisura"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Quantita <> "" Then
            acmp = "Quantita"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Quantita)
        Else
            acmp = "Quantita"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Prezzo <> "" Then
            acmp = "Prezzo"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Prezzo)
        Else
            acmp = "Prezzo"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Sconto1 <> "" Then
            acmp = "Sconto1"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Sconto1)
        Else
            acmp = "Sconto1"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Sconto2 <> "" Then
            acmp = "Sconto2"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Sconto2)
        Else
            acmp = "Sconto2"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Importo <> "" Then
            acmp = "Importo"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Importo)
        Else
            acmp = "Importo"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If IVa <> "" Then
            acmp = "IVa"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, IVa)
        Else
            acmp = "IVa"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        If Imponibile <> "" Then
            acmp = "Imponibile"
            sTs = sTs & acmp & "=?,"
            myCOmmand2.Parameters.AddWithValue(acmp, Imponibile)
        Else
            acmp = "Imponibile"
            sTs = sTs & acmp & "=" & "Null" & ","
        End If
        ' The type key and description are always written, so a row loaded with no type gets
        ' RcodTipologia 0 and an empty description.
        acmp = "RcodTipologia"
        sTs = sTs & acmp & "=?,"
        myCOmmand2.Parameters.AddWithValue(acmp, RcodTipologia)

        acmp = "DescTipologia"
        sTs = sTs & acmp & "=?,"
        myCOmmand2.Parameters.AddWithValue(acmp, If(DescTipologia, ""))

        ' Drops the trailing comma. The last character is always a comma, because the two type
        ' columns above are always appended.
        sTs = Mid(sTs, 1, Len(sTs) - 1)

        strsql = sTs & " where CodRIgaDOcumento = " & CodRIgaDOcumento
        myCOmmand2.CommandText = strsql
        myCOmmand2.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The document key is concatenated as a literal and the other values are bound in column
    ''' order. Descrizione is always inserted, with "" in place of Nothing. Other columns are left
    ''' out when empty, and the database default applies to them.
    ''' </summary>
    Public Function InserisciRigheDocumento(ByVal RcodDocumento As Long) As Long
        Dim myCOmmand, myCOmmand2 As OleDb.OleDbCommand
        Dim valcmp, acmp, valcmpnews As String
        Dim id_doc As Long
        myCOmmand2 = New OleDb.OleDbCommand()
        myCOmmand2.Connection = myconnection
        id_doc = RcodDocumento
        acmp = "rCoDdocumento"
        valcmpnews = "" & id_doc & ""

        If CodiceArticolo <> "" Then
            acmp = acmp & "," & "CodiceArticolo"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("CodiceArticolo", CodiceArticolo)
        End If
        If NumRIga <> 0 Then
            acmp = acmp & "," & "NumRiga"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("NumRiga", NumRIga)
        End If
        ' Unlike the update, this test is a plain string test, so "0" is inserted as an article
        ' key, while the update would skip it.
        If RCOdArticolo <> "" Then
            acmp = acmp & "," & "RCOdArticolo"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("RCOdArticolo", RCOdArticolo)
        End If
        acmp = acmp & "," & "Descrizione"
        valcmpnews = valcmpnews & "," & "?"
        myCOmmand2.Parameters.AddWithValue("Descrizione", If(Descrizione, ""))
        If UnitaMisura <> "" Then
            acmp = acmp & "," & "UnitaMisura"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("UnitaMisura", UnitaMisura)
        End If
        If Quantita <> "" Then
            acmp = acmp & "," & "Quantita"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Quantita", Quantita)
        End If
        If Prezzo <> "" Then
            acmp = acmp & "," & "Prezzo"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Prezzo", Prezzo)
        End If
        If Sconto1 <> "" Then
            acmp = acmp & "," & "Sconto1"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Sconto1", Sconto1)
        End If
        If Sconto2 <> "" Then
            acmp = acmp & "," & "Sconto2"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Sconto2", Sconto2)
        End If
        If Importo <> "" Then
            acmp = acmp & "," & "Importo"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Importo", Importo)
        End If
        If Imponibile <> "" Then
            acmp = acmp & "," & "Imponibile"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("Imponibile", Imponibile)
        End If
        If IVa <> "" Then
            acmp = acmp & "," & "iva"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("iva", IVa)
        End If

        ' Comparing an Integer with Nothing compares with 0, so a type key of 0 is left out.
        If RcodTipologia <> Nothing Then
            acmp = acmp & "," & "RcodTipologia"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("RcodTipologia", RcodTipologia)
        End If

        If DescTipologia <> "" Then
            acmp = acmp & "," & "DescTipologia"
            valcmpnews = valcmpnews & "," & "?"
            myCOmmand2.Parameters.AddWithValue("DescTipologia", DescTipologia)
        End If

        strsql = "insert into RigheDocumento (" & acmp & ")values(" & valcmpnews & ")"
        myCOmmand2.CommandText = strsql
        myCOmmand2.ExecuteNonQuery()
        ' @@IDENTITY is scoped to the connection, so it must run on the same connection straight
        ' after the insert to return this row's key. CInt narrows the key to Integer before it is
        ' widened to Long.
        myCOmmand = New OleDb.OleDbCommand("SELECT@@IDENTITY", myconnection)
        Return CInt(myCOmmand.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Replaces the grid contents with the document's lines. Rows for a document with no lines
    ''' leave the grid empty.
    ''' </summary>
    Public Sub CaricaDatagridRighe(ByVal RcodDocumento As Long, ByVal DG As DataGridView)
        Dim myDataread As OleDb.OleDbDataReader
        Dim Conta_righe As Integer = DG.RowCount
        Dim myCOmmand As New OleDb.OleDbCommand
        Dim lcodarticolo As Long
        myCOmmand.CommandType = CommandType.Text
        Dim i As Integer
        Dim DtTipologieRIghe As DataTable
        Dim clsTipologieRighe As CLS_TipologieRighe

        DG.Rows.Clear()
        strsql = "SELECT * FROM RigheDocumento  where rCoDdocumento = " & RcodDocumento
        myCOmmand.CommandText = strsql
        myCOmmand.Connection = myconnection

        myDataread = myCOmmand.ExecuteReader()
        Try
        DtTipologieRIghe = New DataTable
        clsTipologieRighe = New CLS_TipologieRighe
        ' The type table is loaded once and the helper's connection is closed right away, so each
        ' line checks in memory rather than with a query per row.
        DtTipologieRIghe = clsTipologieRighe.Get_DTtipologieRigheFull
        clsTipologieRighe.ChiudiConnessione()
        If Not myDataread.HasRows = True Then
            myDataread.Close()
            Exit Sub
        End If
        ' Keeps one spare row ahead of the one being filled. Each Read adds a row and fills row
        ' i-1. With two lines the grid holds rows 0, 1 and 2, i ends at 3, and row 2 is removed
        ' after the loop.
        DG.Rows.Add(1)
        i = 1

        While (myDataread.Read())
            With myDataread
                DG.Rows.Add(1)
                lcodarticolo = IIf(IsDBNull(!Rcodarticolo), 0, !Rcodarticolo)
                ' Writes to the instance field for each line, so after loading it holds the last
                ' line's type key.
                RcodTipologia = IIf(IsDBNull(!RcodTipologia), 0, !RcodTipologia)
                DG.Rows.Item(i - 1).Cells("DG_CodRIgaDOcumento").Value = !CodRIgaDOcumento
                DG.Rows.Item(i - 1).Cells("DG_RCodarticolo").Value = lcodarticolo
                DG.Rows.Item(i - 1).Cells("DG_Codarticolo").Value = !CodiceArticolo
                ' Appending "" turns a DBNull description into an empty string.
                DG.Rows.Item(i - 1).Cells("DG_Descrizione").Value = !Descrizione & ""
                ' The type cell is filled only for a nonzero type that the type table confirms for
                ' this article; otherwise it stays empty.
                If RcodTipologia <> Nothing Then
                    If EsisteDescTipologiaXArt(lcodarticolo, RcodTipologia, !DescTipologia & "", DtTipologieRIghe) = True Then
                        DG.Rows.Item(i - 1).Cells("DG_Tipologia").Value = !DescTipologia & ""
                    End If
                End If

                DG.Rows.Item(i - 1).Cells("DG_UnitaMisura").Value = !UnitaMisura
                DG.Rows.Item(i - 1).Cells("DG_Quantita").Value = !quantita
                DG.Rows.Item(i - 1).Cells("DG_Prezzo").Value = !prezzo
                DG.Rows.Item(i - 1).Cells("DG_ScontoUno").Value = !Sconto1
                DG.Rows.Item(i - 1).Cells("DG_ScontoDue").Value = !Sconto2
                DG.Rows.Item(i - 1).Cells("DG_Iva").Value = !iva
                DG.Rows.Item(i - 1).Cells("DG_Imponibile").Value = !Imponibile
                DG.Rows.Item(i - 1).Cells("DG_Importo").Value = !importo
                i = i + 1
            End With
        End While
        ' Removes the spare row added on the last pass, which was never filled.
        DG.Rows.RemoveAt(DG.Rows.Item(i - 1).Index)
        Finally
            myDataread.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Scans the type table linearly. A row counts as a match when it has the same article and
    ''' either the same type key or the same description text. A miss sets TipologiaMancante before
    ''' returning False.
    ''' </summary>
    Private Function EsisteDescTipologiaXArt(ByVal Rcodarticolo As Long, ByVal RcodTipologia As Long, ByVal descTipologia As String, ByVal DT As DataTable) As Boolean
        Dim primoindex As Integer = 0
        Dim ultimoindex As Integer = DT.Rows.Count - 1
        For h = primoindex To ultimoindex
            If DT.Rows(h).Item("Rcodarticolo") = Rcodarticolo Then
                If DT.Rows(h).Item("RcodTipologia") = RcodTipologia Or DT.Rows(h).Item("DescTipologia") = descTipologia Then
                    Return True
                End If
            End If
        Next
        TipologiaMancante = True
        Return False
    End Function
    ''' <summary>
    ''' Removes every line of the document that carries this article, so repeated lines of one
    ''' article all go together. The count of rows removed is not returned.
    ''' </summary>
    Public Sub EliminaRigaStampa(ByVal RcodDocumento As Long, ByVal Rcodarticolo As Long)
        Dim myCOmmand As OleDb.OleDbCommand
        Dim i As Integer
        myCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        ' "DELETE * FROM" is the Access SQL form; the key values are concatenated straight into
        ' the text.
        strsql = "DElete * from RigheDocumento where RCoDdocumento = " & RcodDocumento & " AND Rcodarticolo=" & Rcodarticolo
        myCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        i = (myCOmmand.ExecuteNonQuery())
    End Sub
    ''' <summary>
    ''' Removes a single line by its own key. A key with no row removes nothing and raises no error.
    ''' </summary>
    Public Sub EliminaRigacodRigaDocumento(ByVal codRigaDocumento As Long)
        Dim myCOmmand As OleDb.OleDbCommand
        Dim i As Integer
        myCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        strsql = "DElete * from RigheDocumento where CodRIgaDOcumento = " & codRigaDocumento
        myCOmmand = New OleDb.OleDbCommand(strsql, myconnection)
        i = (myCOmmand.ExecuteNonQuery())
    End Sub

    ''' <summary>
    ''' Opens the connection at construction, so a bad connection string or an unreachable database
    ''' makes New throw. The caller owns the open connection until ChiudiConnessione.
    ''' </summary>
    Public Sub New()
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    ''' <summary>
    ''' Must be called once the caller is done. After it, every query method fails until a new
    ''' instance is made.
    ''' </summary>
    Public Sub ChiudiConnessione()
        Me.myconnection.Close()
    End Sub
End Class
