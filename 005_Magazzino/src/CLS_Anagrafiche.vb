Imports System.Data.OleDb
''' <summary>
''' Holds one row of the Anagrafiche table in public fields and works with the database through its
''' own OleDbConnection, which the constructor opens. CercaAnagrafica copies a row into the fields,
''' and InserisciAnagrafica and Modifica write the fields back. The count and list methods filter
''' rows by the role flags Cliente, Fornitore, Trasportatore, Mediatore, Vettore, Personale and
''' Agente. ChiudiCOnnessione closes the connection when the caller is done with the instance.
''' </summary>
Public Class CLS_Anagrafiche

    ''' <summary>
    ''' Opened in New and closed only by ChiudiCOnnessione, so every command in the class runs on
    ''' this one connection. Each method closes its reader before it returns, so the next command
    ''' can run on the same connection.
    ''' </summary>
    Dim myconnection As OleDbConnection

    ''' <summary>
    ''' The public fields mirror Anagrafiche columns. DescrizioneDocumento, SiglaDocumento,
    ''' SiglaNazionalita, Nazionalita and Area_Nazionalita come from the joined Nazionalita and
    ''' Tipo_Documento tables. CercaAnagrafica fills them, but InserisciAnagrafica and Modifica
    ''' never write them.
    ''' </summary>
    Public Nominativo As String
    Public DescrizioneDocumento As String
    Public SiglaDocumento As String
    ''' <summary>
    ''' Holds the RCod_Documento value as text. CercaAnagrafica stores "0" when the column is null.
    ''' InserisciAnagrafica leaves the column out only when this field is empty. Modifica writes
    ''' Null only when it is exactly "0".
    ''' </summary>
    Public COd_Documento As String
    ''' <summary>
    ''' Set by CercaAnagrafica from the row it reads. InserisciAnagrafica returns the new key
    ''' instead of storing it here, and Modifica takes the key as a parameter rather than reading
    ''' this field.
    ''' </summary>
    Public CodAnagrafica As Long
    Public codice_documento As String
    Public Indirizzo As String
    Public CodNazionalita As Long
    Public Cap As String
    Public CodCitta As String
    Public CodCittaNascita As String
    Public CapNascita As String
    Public ProvinciaNascita As String
    Public Citta As String
    Public Email As String
    Public Cellulare As String
    Public Telefono As String
    Public Sconto As Double
    Public NoteAnagrafica As String
    Public CittaNascita As String
    ''' <summary>
    ''' Kept as text. InserisciAnagrafica wraps it in cdate(...), while Modifica writes it as a
    ''' quoted string.
    ''' </summary>
    Public DataNascita As String
    ''' <summary>
    ''' A null Sesso column is read as True. InserisciAnagrafica writes the column only when this
    ''' field is True.
    ''' </summary>
    Public Sesso As Boolean
    Public SiglaNazionalita As String
    Public Nazionalita As String
    Public Area_Nazionalita As String
    Public Cognome As String
    Public Fido As String
    Public Provincia As String
    Public CodFiscale As String
    Public IvaPredefinita As Double
    Public PersonaFisica As Boolean
    Public EsenteIva As Boolean
    Public Listino As Long
    Public RigaNominativo As String
    Public Descrizione As String
    Public Descrizione2 As String
    Public Partiva As String
    Public Cliente As Boolean
    Public Fornitore As Boolean
    Public Trasportatore As Boolean
    Public Personale As Boolean
    Public Mediatore As Boolean
    Public Vettore As Boolean
    Public Agente As Boolean
    Public Username As String
    Public Password As String
    ''' <summary>
    ''' Computes the next code as the highest CodAnagrafica plus one. For example, if the highest
    ''' code is 41 the result is 42. On an empty table MAX gives NULL, so the result is 1.
    ''' </summary>
    Function RestituisciProgressivoAnagrafica() As Long
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        strsql = "SELECT max(CodAnagrafica) + 1 as Progressivo from Anagrafiche"
        MyCommand.CommandText = strsql
        MyCommand.Connection = myconnection
        Dim MyData As System.Data.OleDb.OleDbDataReader
        MyData = MyCommand.ExecuteReader
        ' An aggregate query without GROUP BY yields one row, so the 0 branch runs only if the
        ' reader returns no row at all.
        MyData.Read()
        If Not MyData.HasRows Then
            MyData.Close()
            RestituisciProgressivoAnagrafica = 0
        Else
            With MyData
                ' IIf evaluates both branches, but reading a DBNull field only returns an object,
                ' so nothing fails before the test picks 1.
                RestituisciProgressivoAnagrafica = IIf(IsDBNull(!Progressivo), 1, !Progressivo)
                .Close()
            End With
            If Err.Number <> 0 Then Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If
    End Function
    ''' <summary>
    ''' Returns True when at least one row matches both the username and the password. It then
    ''' stores the first matching row's CodAnagrafica in CodUtenteConnesso, a variable this class
    ''' does not declare. On no match, CodUtenteConnesso keeps its previous value.
    ''' </summary>
    Public Function VerificaPassword(ByVal Username As String, ByVal password As String) As Boolean

        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        strsql = " SELECT * from anagrafiche where Username=? and password=?"
        MyCommand.CommandText = strsql
        MyCommand.Connection = myconnection
        ' OleDb binds "?" placeholders by position, not by name, so these two parameters must be
        ' added in the same order as the placeholders. Appending "" turns a Nothing argument into
        ' an empty string.
        MyCommand.Parameters.AddWithValue("@Username", Username & "")
        MyCommand.Parameters.AddWithValue("@password", password & "")

        Dim MyData As System.Data.OleDb.OleDbDataReader
        MyData = MyCommand.ExecuteReader

        If MyData.HasRows = True Then
            MyData.Read()
            CodUtenteConnesso = MyData!CodAnagrafica
            VerificaPassword = True
        Else
            VerificaPassword = False
        End If
        MyData.Close()
    End Function
    ''' <summary>
    ''' Loads one row into the public fields. A nonzero CodCliente selects by key and ignores the
    ''' other arguments. Otherwise a non-empty NomeCampo adds a filter: a parameter when
    ''' ValoreStringa is set, or a numeric literal from ValoerNum when it is not. With neither, the
    ''' first row of the whole join is read. Only the first row returned is ever used.
    ''' </summary>
    Public Sub CercaAnagrafica(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0, Optional ByVal CodCliente As Long = 0)
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        ' The RIGHT JOINs keep every Anagrafiche row, even when it has no matching nationality or
        ' document type. In that case the lookup columns come back null, and the & "" conversions
        ' below turn them into empty strings. "Where 1=1" lets each later condition start with
        ' "and".
        strsql = " SELECT Nazionalita.NA_SIGLA, Nazionalita.Nazionalita, Nazionalita.NA_AREA, Tipo_Documento.Descrizione as DescrizioneDocumento, Tipo_Documento.SIGLA, Anagrafiche.*  FROM Tipo_Documento RIGHT JOIN (Nazionalita RIGHT JOIN Anagrafiche ON Nazionalita.CodNazionalita = Anagrafiche.RCodNazionalita) ON Tipo_Documento.Cod_Documento = Anagrafiche.RCod_Documento  Where 1=1 "
        If CodCliente = 0 Then
            If NomeCampo <> "" Then
                If ValoreStringa <> "" Then
                    ' NomeCampo is written into the SQL text as it stands, so it must be a column
                    ' name the join can resolve. If the same name exists in more than one joined
                    ' table, prefix it with the table name.
                    strsql = strsql & " and " & NomeCampo & " = ?"
                    MyCommand.Parameters.AddWithValue("@Valore", ValoreStringa)
                Else
                    ' This branch is used whenever ValoreStringa is empty, even if ValoerNum is
                    ' left at 0. For example, ("RCodNazionalita", , 3) appends " and
                    ' RCodNazionalita = 3", while ("RCodNazionalita") matches rows where the
                    ' column equals 0.
                    strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
                End If
            End If

        Else
            ' The key path always searches Anagrafiche.CodAnagrafica, whatever NomeCampo holds.
            strsql = strsql & " and Anagrafiche.CodAnagrafica= " & CodCliente
        End If

        MyCommand.CommandText = strsql
        MyCommand.Connection = myconnection


        Dim MyData As OleDbDataReader
        MyData = MyCommand.ExecuteReader
        ' When no row matches, the reader is closed and the fields keep whatever they held before,
        ' whether from an earlier call or their defaults.
        If MyData.HasRows = True Then
            MyData.Read()
            With MyData
                Nominativo = MyData!Nominativo & ""
                Area_Nazionalita = MyData!NA_AREA & ""
                Cap = !cap & ""
                CapNascita = !capnascita & ""
                Cellulare = !cellulare & ""
                Citta = !cittA & ""
                CittaNascita = !CITTANASCITA & ""
                ' Read without a DBNull check; as the lookup key this column is expected to always
                ' hold a value.
                CodAnagrafica = !CodAnagrafica
                codice_documento = !Codice_Documento & ""
                DataNascita = !datanascita & ""
                DescrizioneDocumento = !DescrizioneDocumento & ""
                Email = !email & ""
                Indirizzo = !Indirizzo & ""
                Nazionalita = !Nazionalita & ""
                Nominativo = !Nominativo & ""
                NoteAnagrafica = !NoteAnagrafica & ""
                ' Null numeric columns become 0, except Sesso, which becomes True.
                Sconto = IIf(IsDBNull(!sconto), 0, !sconto)
                Sesso = IIf(IsDBNull(!sesso), True, !sesso)
                SiglaDocumento = !SIGLA & ""
                SiglaNazionalita = !na_sigla & ""
                Telefono = !telefono & ""
                ' A null document type becomes 0, which becomes the string "0" in COd_Documento.
                ' Modifica treats "0" as "no document type".
                COd_Documento = IIf(IsDBNull(!rCod_Documento), 0, !rCod_Documento)
                CodNazionalita = IIf(IsDBNull(!rCodNazionalita), 0, !rCodNazionalita)
                Cognome = !cognome & ""
                Fido = !fido & ""
                CodFiscale = !CodFiscale & ""
                Provincia = !provincia & ""
                ProvinciaNascita = !PROVINCIANASCITA & ""
                RigaNominativo = !RigaNominativo & ""
                ' EsenteIva and PersonaFisica are assigned without a DBNull check, so these
                ' columns must hold a value for the read to succeed.
                EsenteIva = !EsenteIva
                IvaPredefinita = IIf(IsDBNull(!IvaPredefinita), 0, !IvaPredefinita)
                PersonaFisica = !PersonaFIsica
                Listino = IIf(IsDBNull(!Listino), 0, !Listino)
                Descrizione = !Descrizione & ""
                Descrizione2 = !Descrizione2 & ""

                Partiva = !Partiva & ""
                ' The column value is turned into text ("True" or "False") and read back with
                ' CBool. A null becomes an empty string, which CBool cannot convert, so these flag
                ' columns are expected to be filled.
                Cliente = CBool(!Cliente & "")
                Fornitore = CBool(!Fornitore & "")
                Trasportatore = CBool(!Trasportatore & "")
                Personale = CBool(!Personale & "")
                Mediatore = CBool(!Mediatore & "")
                Vettore = CBool(!Vettore & "")
                Agente = CBool(MyData!Agente & "")
                Username = !Username & ""
                Password = !Password & ""

                .Close()
            End With

        Else
            MyData.Close()
        End If
        If Err.Number <> 0 Then Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)

    End Sub
    ''' <summary>
    ''' Counts Anagrafiche rows. filtro is appended as raw SQL right after "where 1=1", so it must
    ''' begin with "and", for example "and Nominativo like 'A%'". Each role flag set to True adds
    ''' its own AND condition, so setting two flags counts only rows that have both roles.
    ''' </summary>
    Function RestituisciNumeroAnagrafiche(Optional ByVal filtro As String = "", Optional ByVal fornitore As Boolean = False, Optional ByVal Trasportatore As Boolean = False, Optional ByVal Anagrafiche As Boolean = False, Optional ByVal Mediatore As Boolean = False, Optional ByVal Vettore As Boolean = False, Optional ByVal Cliente As Boolean = False, Optional ByVal Personale As Boolean = False, Optional ByVal agente As Boolean = False) As Long
        ' This local strsql hides the strsql variable the other methods assign, so calling this
        ' function leaves that variable unchanged.
        Dim strsql As String = " SELECT count(*) as numero from Anagrafiche where 1=1 "
        If filtro <> "" Then
            strsql = strsql & " " & filtro
        End If
        If Trasportatore = True Then
            strsql = strsql & " and Trasportatore =true "
        End If
        ' With fornitore and Cliente both True, the text becomes " SELECT count(*) as numero from
        ' Anagrafiche where 1=1  and fornitore =true  and Cliente =true ".
        If fornitore = True Then
            strsql = strsql & " and fornitore =true "
        End If

        If Mediatore = True Then
            strsql = strsql & " and Mediatore =true "
        End If
        If Vettore = True Then
            strsql = strsql & " and Vettore =true "
        End If
        If Cliente = True Then
            strsql = strsql & " and Cliente =true "
        End If
        If Personale = True Then
            strsql = strsql & " and Personale =true "
        End If
        If agente = True Then
            strsql = strsql & " and agente =true "
        End If

        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        MyCommand.CommandText = strsql
        MyCommand.Connection = myconnection
        Dim MyData As System.Data.OleDb.OleDbDataReader

        MyData = MyCommand.ExecuteReader

        MyData.Read()
        ' COUNT always returns one row, and the DBNull guard maps a null count to 0.
        Dim NumeroAnagrafiche As Long = IIf(IsDBNull(MyData!Numero), 0, MyData!Numero)
        MyData.Close()
        Return NumeroAnagrafiche

    End Function
    ''' <summary>
    ''' Returns every column of the Anagrafiche rows that pass the same role-flag filter, sorted by
    ''' nominativo. The DataTable is named "Articoli", so callers that look tables up by name must
    ''' use that name.
    ''' </summary>
    Function Get_DtAnag(Optional ByVal fornitore As Boolean = False, Optional ByVal Trasportatore As Boolean = False, Optional ByVal Anagrafiche As Boolean = False, Optional ByVal Mediatore As Boolean = False, Optional ByVal Vettore As Boolean = False, Optional ByVal Cliente As Boolean = False, Optional ByVal Personale As Boolean = False, Optional ByVal agente As Boolean = False) As DataTable
        Dim TabellaArt As New DataTable("Articoli")
        strsql = "select * from Anagrafiche where 1=1 "
        If Trasportatore = True Then
            strsql = strsql & " and Trasportatore =true "
        End If
        If fornitore = True Then
            strsql = strsql & " and fornitore =true "
        End If

        If Mediatore = True Then
            strsql = strsql & " and Mediatore =true "
        End If
        If Vettore = True Then
            strsql = strsql & " and Vettore =true "
        End If
        If Cliente = True Then
            strsql = strsql & " and Cliente =true "
        End If
        If Personale = True Then
            strsql = strsql & " and Personale =true "
        End If
        If agente = True Then
            strsql = strsql & " and agente =true "
        End If
        strsql = strsql & " order by nominativo"
        ' The connection is already open, so Fill uses it as it is and leaves it open afterwards.
        Dim q As New OleDbDataAdapter(strsql, myconnection)
        q.Fill(TabellaArt)
        Return TabellaArt
    End Function
    ''' <summary>
    ''' Rebuilds the ListView columns, sets the form caption from resources, then adds one item per
    ''' Anagrafiche row that passes the role-flag filter, sorted by nominativo. Only the columns are
    ''' cleared, so items already in the list stay and new rows are added after them.
    ''' </summary>
    Public Sub CaricaListaAnagrafiche(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal fornitore As Boolean = False, Optional ByVal Trasportatore As Boolean = False, Optional ByVal Anagrafiche As Boolean = False, Optional ByVal Mediatore As Boolean = False, Optional ByVal Vettore As Boolean = False, Optional ByVal Cliente As Boolean = False, Optional ByVal Personale As Boolean = False, Optional ByVal agente As Boolean = False)
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._FRM_Anagrafica.Anagrafiche
        ' Width 0 hides the code column while keeping the code as each item's Text, so the
        ' selected item's Text gives back its CodAnagrafica.
        lst.Columns.Add(My.Resources._FRM_Anagrafica.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Anagrafica.Nominativo, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Anagrafica.Indirizzo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Anagrafica.Telefono, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Anagrafica.Citta, 100, HorizontalAlignment.Left)
        strsql = "select CodAnagrafica,Nominativo,indirizzo,telefono,Citta from Anagrafiche where 1=1 "
        If Trasportatore = True Then
            strsql = strsql & " and Trasportatore =true "
        End If
        If fornitore = True Then
            strsql = strsql & " and fornitore =true "
        End If

        If Mediatore = True Then
            strsql = strsql & " and Mediatore =true "
        End If
        If Vettore = True Then
            strsql = strsql & " and Vettore =true "
        End If
        If Cliente = True Then
            strsql = strsql & " and Cliente =true "
        End If
        If Personale = True Then
            strsql = strsql & " and Personale =true "
        End If
        If agente = True Then
            strsql = strsql & " and agente =true "
        End If
        strsql = strsql & " order by nominativo"
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        MyCommand.CommandText = strsql
        MyCommand.Connection = myconnection
        Dim MyData As System.Data.OleDb.OleDbDataReader

        MyData = MyCommand.ExecuteReader

        Do While MyData.Read
            ' The subitems are added in the same order as the columns above: Nominativo,
            ' indirizzo, telefono, Citta. Appending "" turns null columns into empty cells.
            Dim ua As ListViewItem = lst.Items.Add(MyData!CodAnagrafica)
            Dim ua1 As ListViewItem.ListViewSubItem = ua.SubItems.Add(MyData!Nominativo & "")
            Dim ua2 As ListViewItem.ListViewSubItem = ua.SubItems.Add(MyData!indirizzo & "")
            Dim ua4 As ListViewItem.ListViewSubItem = ua.SubItems.Add(MyData!telefono & "")
            Dim ua5 As ListViewItem.ListViewSubItem = ua.SubItems.Add(MyData!Citta & "")
        Loop
        MyData.Close()
        If Err.Number <> 0 Then Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)

    End Sub
    Public Sub CaricaListaRiepilogoOrdiniAnagrafiche(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal RcodAnagrafica As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0)
        Dim ua As ListViewItem
    End Sub
    ''' <summary>
    ''' Builds the column list (Campi) and the value list (valori) side by side, one pair at a time,
    ''' so position n in one always matches position n in the other. Empty strings, zero numbers and
    ''' False flags are left out, so those columns take whatever the table gives them. Single quotes
    ''' in text are doubled so they stay inside the SQL literals. Returns the new autonumber key.
    ''' </summary>
    Public Function InserisciAnagrafica() As Long

        ' Nominativo is always included, so the list never starts with a comma and the insert
        ' always has at least one column.
        Dim NominativoSql As String = Replace(Nominativo, "'", "''")
        Dim Campi As String = "Nominativo"
        Dim valori As String = "'" & NominativoSql & "'"
        If COd_Documento <> "" Then
            Campi = Campi & ",RCod_Documento"
            valori = valori & ",'" & Replace(COd_Documento, "'", "''") & "'"
        End If
        If codice_documento <> "" Then
            Campi = Campi & ",Codice_Documento"
            valori = valori & ",'" & Replace(codice_documento, "'", "''") & "'"
        End If
        If Indirizzo <> "" Then
            Campi = Campi & ",Indirizzo"
            valori = valori & ",'" & Replace(Indirizzo, "'", "''") & "'"
        End If
        If RigaNominativo <> "" Then
            Campi = Campi & ",RigaNominativo"
            valori = valori & ",'" & Replace(RigaNominativo, "'", "''") & "'"
        End If
        ' The nationality code is the only numeric value written without quotes.
        If CodNazionalita <> 0 Then
            Campi = Campi & ",RCodNazionalita"
            valori = valori & "," & CodNazionalita & ""
        End If
        If Cap <> "" Then
            Campi = Campi & ",CAP"
            valori = valori & ",'" & Replace(Cap, "'", "''") & "'"
        End If
        If CapNascita <> "" Then
            Campi = Campi & ",CapNascita"
            valori = valori & ",'" & Replace(CapNascita, "'", "''") & "'"
        End If
        If Citta <> "" Then
            Campi = Campi & ",Citta"
            valori = valori & ",'" & Replace(Citta, "'", "''") & "'"
        End If
        If Email <> "" Then
            Campi = Campi & ",Email"
            valori = valori & ",'" & Replace(Email, "'", "''") & "'"
        End If
        If Cellulare <> "" Then
            Campi = Campi & ",Cellulare"
            valori = valori & ",'" & Replace(Cellulare, "'", "''") & "'"
        End If
        If Telefono <> "" Then
            Campi = Campi & ",Telefono"
            valori = valori & ",'" & Replace(Telefono, "'", "''") & "'"
        End If
        ' Sconto, Listino and IvaPredefinita are written as quoted text that the database
        ' converts. The Double values are turned into text using the current culture, so the
        ' decimal separator depends on the machine's settings.
        If Sconto <> 0 Then
            Campi = Campi & ",Sconto"
            valori = valori & ",'" & Sconto & "'"
        End If
        If Listino <> 0 Then
            Campi = Campi & ",Listino"
            valori = valori & ",'" & Listino & "'"
        End If
        If NoteAnagrafica <> "" Then
            Campi = Campi & ",NoteAnagrafica"
            valori = valori & ",'" & Replace(NoteAnagrafica, "'", "''") & "'"
        End If
        If CittaNascita <> "" Then
            Campi = Campi & ",CittaNascita"
            valori = valori & ",'" & Replace(CittaNascita, "'", "''") & "'"
        End If
        If DataNascita <> "" Then
            Campi = Campi & ",DataNascita"
            ' cdate makes the database parse the stored text as a date while running the insert.
            valori = valori & ",cdate('" & Replace(DataNascita, "'", "''") & "')"
        End If
        ' Boolean columns are added only when True, with the literal true. False leaves them to
        ' the column default.
        If Sesso = True Then
            Campi = Campi & ",Sesso"
            valori = valori & ",true"
        End If
        If PersonaFisica Then
            Campi = Campi & ",PersonaFisica"
            valori = valori & ",true"
        End If
        If EsenteIva Then
            Campi = Campi & ",EsenteIva"
            valori = valori & ",true"
        End If
        If IvaPredefinita <> 0 Then
            Campi = Campi & ",IvaPredefinita"
            valori = valori & ",'" & IvaPredefinita & "'"
        End If
        If Cognome <> "" Then
            Campi = Campi & ",Cognome"
            valori = valori & ",'" & Replace(Cognome, "'", "''") & "'"
        End If
        If Fido <> "" Then
            Campi = Campi & ",Fido"
            valori = valori & ",'" & Replace(Fido, "'", "''") & "'"
        End If
        If Provincia <> "" Then
            Campi = Campi & ",Provincia"
            valori = valori & ",'" & Replace(Provincia, "'", "''") & "'"
        End If
        If ProvinciaNascita <> "" Then
            Campi = Campi & ",ProvinciaNascita"
            valori = valori & ",'" & Replace(ProvinciaNascita, "'", "''") & "'"
        End If
        If CodFiscale <> "" Then
            Campi = Campi & ",CodFiscale"
            valori = valori & ",'" & Replace(CodFiscale, "'", "''") & "'"
        End If

        If Descrizione <> "" Then
            Campi = Campi & ",Descrizione"
            valori = valori & ",'" & Replace(Descrizione, "'", "''") & "'"
        End If
        If Descrizione2 <> "" Then
            Campi = Campi & ",Descrizione2"
            valori = valori & ",'" & Replace(Descrizione2, "'", "''") & "'"
        End If
        If Partiva <> "" Then
            Campi = Campi & ",Partiva"
            valori = valori & ",'" & Replace(Partiva, "'", "''") & "'"
        End If
        If Cliente = True Then
            Campi = Campi & ",Cliente"
            ' A True Boolean concatenated to a string becomes the text True, which the SQL reads
            ' as a boolean literal. For example, Cliente adds ",Cliente" to Campi and ",True" to
            ' valori.
            valori = valori & "," & Cliente & ""
        End If
        If Fornitore = True Then
            Campi = Campi & ",Fornitore"
            valori = valori & "," & Fornitore & ""
        End If
        If Trasportatore = True Then
            Campi = Campi & ",Trasportatore"
            valori = valori & "," & Trasportatore & ""
        End If
        If Personale = True Then
            Campi = Campi & ",Personale"
            valori = valori & "," & Personale & ""
        End If
        If Mediatore = True Then
            Campi = Campi & ",Mediatore"
            valori = valori & "," & Mediatore & ""
        End If
        If Vettore = True Then
            Campi = Campi & ",Vettore"
            valori = valori & "," & Vettore & ""
        End If
        If Agente = True Then
            Campi = Campi & ",Agente"
            valori = valori & "," & Agente & ""
        End If
        If Username <> "" Then
            Campi = Campi & ",Username"
            valori = valori & ",'" & Replace(Username, "'", "''") & "'"
        End If
        If Password <> "" Then
            ' Password is bracketed because it is a reserved word in Access SQL; without the
            ' brackets the statement would not parse.
            Campi = Campi & ",[Password]"
            valori = valori & ",'" & Replace(Password, "'", "''") & "'"
        End If
        ' For example, Nominativo "Bar dell'Angolo" with only Cliente set gives: insert into
        ' Anagrafiche (Nominativo,Cliente)values('Bar dell''Angolo',True).
        strsql = "insert into Anagrafiche (" & Campi & ")values(" & valori & ")"
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand(strsql, myconnection)
        MyCommand.ExecuteNonQuery()
        ' @@IDENTITY returns the last autonumber generated on this connection, so it must run on
        ' the same connection, right after the insert.
        Dim cmd As New OleDbCommand("SELECT@@IDENTITY", myconnection)
        Dim Pkey As Integer
        Pkey = cmd.ExecuteScalar()
        Return Pkey
    End Function
    ''' <summary>
    ''' Rewrites every editable column of the row whose key is the CodAnagrafica parameter. Empty
    ''' strings and zero numbers are written as Null, and False flags as false. Any field not loaded
    ''' beforehand, for example by CercaAnagrafica, therefore clears its column.
    ''' </summary>
    Public Sub Modifica(ByVal CodAnagrafica As Long)
        Dim strCampi As String
        strsql = "update Anagrafiche SET "
        ' Nominativo is always the first assignment and has no leading comma; every later piece
        ' starts with ",". The order of the other assignments does not matter.
        If Nominativo <> "" Then
            strCampi = "Nominativo"
            strsql = strsql & strCampi & "='" & Replace(Nominativo, "'", "''") & "'"
        Else
            strsql = strsql & "Nominativo=Null"
        End If
        If RigaNominativo <> "" Then
            strCampi = "RigaNominativo"
            strsql = strsql & "," & strCampi & "='" & Replace(RigaNominativo, "'", "''") & "'"
        Else
            strsql = strsql & ",RigaNominativo=Null"
        End If
        If ProvinciaNascita <> "" Then
            strCampi = "ProvinciaNascita"
            strsql = strsql & "," & strCampi & "='" & Replace(ProvinciaNascita, "'", "''") & "'"
        Else
            strsql = strsql & ",ProvinciaNascita=Null"
        End If
        ' Only "0" counts as "no document type". That is the value CercaAnagrafica stores for a
        ' null column, so a row read and saved back keeps its Null. An empty string is not treated
        ' the same way.
        If COd_Documento <> "0" Then
            strCampi = "rCOd_Documento"
            strsql = strsql & "," & strCampi & "='" & Replace(COd_Documento, "'", "''") & "'"
        Else
            strsql = strsql & ",rCOd_Documento=Null"
        End If
        If Listino <> 0 Then
            strCampi = "Listino"
            ' Numeric values are quoted here, unlike RCodNazionalita in the insert. The database
            ' converts the text to the column type.
            strsql = strsql & "," & strCampi & "='" & Listino & "'"
        Else
            strsql = strsql & ",Listino=Null"
        End If
        If codice_documento <> "" Then
            strCampi = "codice_documento"
            strsql = strsql & "," & strCampi & "='" & Replace(codice_documento, "'", "''") & "'"
        Else
            strsql = strsql & ",codice_documento=Null"
        End If
        If Indirizzo <> "" Then
            strCampi = "Indirizzo"
            strsql = strsql & "," & strCampi & "='" & Replace(Indirizzo, "'", "''") & "'"
        Else
            strsql = strsql & ",Indirizzo=Null"
        End If
        If CodNazionalita <> 0 Then
            strCampi = "rCodNazionalita"
            strsql = strsql & "," & strCampi & "='" & CodNazionalita & "'"
        Else
            strsql = strsql & ",rCodNazionalita=Null"
        End If
        If Cap <> "" Then
            strCampi = "Cap"
            strsql = strsql & "," & strCampi & "='" & Replace(Cap, "'", "''") & "'"
        Else
            strsql = strsql & ",Cap=Null"
        End If
        If CapNascita <> "" Then
            strCampi = "CapNascita"
            strsql = strsql & "," & strCampi & "='" & Replace(CapNascita, "'", "''") & "'"
        Else
            strsql = strsql & ",CapNascita=Null"
        End If
        If Citta <> "" Then
            strCampi = "Citta"
            strsql = strsql & "," & strCampi & "='" & Replace(Citta, "'", "''") & "'"
        Else
            strsql = strsql & ",Citta=Null"
        End If
        If Email <> "" Then
            strCampi = "Email"
            strsql = strsql & "," & strCampi & "='" & Replace(Email, "'", "''") & "'"
        Else
            strsql = strsql & ",Email=Null"
        End If
        If Cellulare <> "" Then
            strCampi = "Cellulare"
            strsql = strsql & "," & strCampi & "='" & Replace(Cellulare, "'", "''") & "'"
        Else
            strsql = strsql & ",Cellulare=Null"
        End If
        If Telefono <> "" Then
            strCampi = "Telefono"
            strsql = strsql & "," & strCampi & "='" & Replace(Telefono, "'", "''") & "'"
        Else
            strsql = strsql & ",Telefono=Null"
        End If
        If Sconto <> 0 Then
            strCampi = "Sconto"
            strsql = strsql & "," & strCampi & "='" & Sconto & "'"
        Else
            strsql = strsql & ",Sconto=Null"
        End If

        If NoteAnagrafica <> "" Then
            strCampi = "NoteAnagrafica"
            strsql = strsql & "," & strCampi & "='" & Replace(NoteAnagrafica, "'", "''") & "'"
        Else
            strsql = strsql & ",NoteAnagrafica=Null"
        End If
        If CittaNascita <> "" Then
            strCampi = "CittaNascita"
            strsql = strsql & "," & strCampi & "='" & Replace(CittaNascita, "'", "''") & "'"
        Else
            strsql = strsql & ",CittaNascita=Null"
        End If
        If DataNascita <> "" Then
            strCampi = "DataNascita"
            ' Written as quoted text without cdate, so the database's own string-to-date
            ' conversion decides how the text is read.
            strsql = strsql & "," & strCampi & "='" & Replace(DataNascita, "'", "''") & "'"
        Else
            strsql = strsql & ",DataNascita=Null"
        End If
        ' Unlike the insert, each Boolean column is always assigned, either true or false.
        If Sesso = True Then
            strCampi = "Sesso"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Sesso=false"
        End If
        If EsenteIva = True Then
            strCampi = "EsenteIva"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",EsenteIva=false"
        End If
        If PersonaFisica = True Then
            strCampi = "PersonaFisica"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",PersonaFisica=false"
        End If
        If IvaPredefinita <> 0 Then
            strCampi = "IvaPredefinita"
            strsql = strsql & "," & strCampi & "='" & IvaPredefinita & "'"
        Else
            strsql = strsql & ",IvaPredefinita=Null"
        End If

        If Cognome <> "" Then
            strCampi = "Cognome"
            strsql = strsql & "," & strCampi & "='" & Replace(Cognome, "'", "''") & "'"
        Else
            strsql = strsql & ",Cognome=Null"
        End If
        If Fido <> "" Then
            strCampi = "Fido"
            strsql = strsql & "," & strCampi & "='" & Replace(Fido, "'", "''") & "'"
        Else
            strsql = strsql & ",Fido=Null"
        End If
        If Provincia <> "" Then
            strCampi = "Provincia"
            strsql = strsql & "," & strCampi & "='" & Replace(Provincia, "'", "''") & "'"
        Else
            strsql = strsql & ",Provincia=Null"
        End If
        If CodFiscale <> "" Then
            strCampi = "CodFiscale"
            strsql = strsql & "," & strCampi & "='" & Replace(CodFiscale, "'", "''") & "'"
        Else
            strsql = strsql & ",CodFiscale=Null"
        End If
        If Descrizione <> "" Then
            strCampi = "Descrizione"
            strsql = strsql & "," & strCampi & "='" & Replace(Descrizione, "'", "''") & "'"
        Else
            strsql = strsql & ",Descrizione=Null"
        End If
        If Descrizione2 <> "" Then
            strCampi = "Descrizione2"
            strsql = strsql & "," & strCampi & "='" & Replace(Descrizione2, "'", "''") & "'"
        Else
            strsql = strsql & ",Descrizione2=Null"
        End If
        If Partiva <> "" Then
            strCampi = "Partiva"
            strsql = strsql & "," & strCampi & "='" & Replace(Partiva, "'", "''") & "'"
        Else
            strsql = strsql & ",Partiva=Null"
        End If
        If Cliente = True Then
            strCampi = "Cliente"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Cliente=False"
        End If
        If Fornitore = True Then
            strCampi = "Fornitore"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Fornitore=False"
        End If
        If Trasportatore = True Then
            strCampi = "Trasportatore"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Trasportatore=False"
        End If
        If Personale = True Then
            strCampi = "Personale"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Personale=False"
        End If
        If Mediatore = True Then
            strCampi = "Mediatore"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Mediatore=False"
        End If
        If Vettore = True Then
            strCampi = "Vettore"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Vettore=False"
        End If

        If Agente = True Then
            strCampi = "Agente"
            strsql = strsql & "," & strCampi & "=true"
        Else
            strsql = strsql & ",Agente=False"
        End If

        If Username <> "" Then
            strCampi = "Username"
            strsql = strsql & "," & strCampi & "='" & Replace(Username, "'", "''") & "'"
        Else
            strsql = strsql & ",Username=Null"
        End If
        If Password <> "" Then
            strCampi = "[Password]"
            strsql = strsql & "," & strCampi & "='" & Replace(Password, "'", "''") & "'"
        Else
            strsql = strsql & ",[Password]=Null"
        End If
        ' The target row comes from the parameter. If the key matches no row, nothing is updated
        ' and no error is raised.
        strsql = strsql & " where CodAnagrafica = " & CodAnagrafica
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand(strsql, myconnection)
        MyCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Counts every row of Anagrafiche without a filter, the same figure
    ''' RestituisciNumeroAnagrafiche gives with no arguments.
    ''' </summary>
    Function NumeroAnagrafiche() As Long
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand
        MyCommand.CommandType = CommandType.Text
        MyCommand.CommandText = "select count(*) as Numero from Anagrafiche"
        MyCommand.Connection = myconnection
        Dim MyData As System.Data.OleDb.OleDbDataReader
        MyData = MyCommand.ExecuteReader

        MyData.Read()
        If MyData.HasRows Then
            NumeroAnagrafiche = IIf(IsDBNull(MyData!Numero), 0, MyData!numero)
        End If
        MyData.Close()
        If Err.Number <> 0 Then Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)

    End Function
    ''' <summary>
    ''' Deletes the row with the given key. If the key matches no row, the statement changes
    ''' nothing.
    ''' </summary>
    Public Sub CancellaAnagrafica(ByVal CodiceCliente As Long)
        strsql = "DELETE  FROM Anagrafiche WHERE CodAnagrafica = " & CodiceCliente
        Dim MyCommand As OleDbCommand
        MyCommand = New OleDbCommand(strsql, myconnection)
        MyCommand.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Opens the connection as soon as the object is created, so construction fails if the
    ''' connection string in strConn cannot be opened.
    ''' </summary>
    Public Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    ''' <summary>
    ''' After this call, methods that run commands through ExecuteReader or ExecuteNonQuery fail
    ''' because the connection is closed. Get_DtAnag still works, since its data adapter opens and
    ''' closes a closed connection by itself.
    ''' </summary>
    Public Sub ChiudiCOnnessione()
        myconnection.Close()
    End Sub

End Class
