' Reads, searches, inserts, updates and deletes rows of the Articoli table through OleDb, and
' fills WinForms ListView controls with lists of articles. The public fields act as one article
' record: CercaArticolo and CercaArticoloNero copy a row into them, InserisciArticolo and Modifica
' write them back, and the two Carica methods use every non-empty, non-zero field as an equality
' filter. Each SELECT is assembled as text in strsql, starting from WHERE 1=1 so that every
' optional condition can simply be appended with AND. Most methods run on the connection opened by
' New and closed by ChiudiCOnnessione, while the two Nero methods open and close their own
' connection to a second database.
Imports System.Data.OleDb
Public Class CLS_RicercaModArticoli
    ''' <summary>
    ''' Main connection, used by every method except CercaArticoloNero and AggiuntiArticoliNero; it
    ''' is created in New and opened there unless Connetti is False.
    ''' </summary>
    Dim myconnection As OleDbConnection
    ''' <summary>
    ''' An empty string or zero in any of these fields means "not set": Modifica, InserisciArticolo
    ''' (except for Descrizione) and the list filters skip such fields, so none of them can store a
    ''' zero or blank value. CodArticolo itself never goes into an INSERT or UPDATE; Modifica
    ''' selects its rows by the codes in a ListView instead.
    ''' </summary>
    Public CodArticolo As Long
    ''' <summary>
    ''' CercaArticoloNero prefixes this value with '*', and Modifica strips that marker before
    ''' saving; InserisciArticolo writes it even when it is empty.
    ''' </summary>
    Public Descrizione As String
    Public CodiceBarre As String
    Public RcodPosizMagazzino As Long
    Public UnitaMisura As String
    Public Peso As Double
    Public Capienza As String
    ''' <summary>
    ''' The position, category, subcategory and warehouse codes are joined to their lookup tables in
    ''' the search and list queries to obtain readable descriptions.
    ''' </summary>
    Public RcodCatmerceologica As Long
    Public RcodSottoCatMerceologica As Long
    ''' <summary>
    ''' Dates are held as text: InserisciArticolo and the list filters wrap them in cdate(...)
    ''' inside the SQL, while Modifica writes them as quoted text.
    ''' </summary>
    Public DataInserimento As String
    Public DataUltimaModifica As String
    Public RcodFornitore As Long
    Public PrezzoAcquisto As Double
    Public RicaricoBase As Long
    Public PrezzoVendita As Double
    Public Iva As Double
    Public NoteArticolo As String
    Public DataScadenza As String
    Public Giacenza As Long
    Public ScortaMinima As Long
    Public RcodMagazzino As Long
    ''' <summary>
    ''' Text article code, separate from the numeric key CodArticolo; both are filled by the Cerca
    ''' methods and both can be shown in the lists.
    ''' </summary>
    Public CodiceArticolo As String
    ''' <summary>
    ''' This field and the three description fields below are filled only from the joined lookup
    ''' tables in CercaArticolo; no method writes them back.
    ''' </summary>
    Public Magazzino As String
    Public PosizioneMagazzino As String
    Public CategoriaMerceologica As String
    Public SottoCategoriaMerceologica As String

    ''' <summary>
    ''' Returns True when at least one Articoli row has column NomeCampo equal to ValoreStringa, or
    ''' equal to ValoerNum when ValoreStringa is empty, optionally ignoring the article
    ''' DiversoCodArticolo. For example, NomeCampo "CodiceBarre", ValoreStringa "ABC" and
    ''' DiversoCodArticolo 42 append and CodiceBarre = 'ABC' and codarticolo &lt;&gt; 42, which
    ''' tells whether another article already uses that barcode. With NomeCampo empty, it only
    ''' reports whether Articoli has any row at all.
    ''' </summary>
    Public Function EsistenzaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0, Optional ByVal DiversoCodArticolo As Long = 0) As Boolean

        Dim mycommand As OleDbCommand = New OleDbCommand
        mycommand.CommandType = System.Data.CommandType.Text
        ' Doubling single quotes turns a value such as l'olio into l''olio, so it stays one SQL
        ' string literal.
        ValoreStringa = Replace(ValoreStringa, "'", "''")
        strsql = " SELECT Articoli.* FROM ARTICOLI WHERE 1=1 "
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = " & "'" & ValoreStringa & "'"
            Else
                ' When ValoreStringa is empty the numeric value is used instead, so the default 0
                ' is compared whenever no number is passed.
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        ' A Long used as a condition is true when it is non-zero, so the default 0 adds no
        ' exclusion.
        If DiversoCodArticolo Then
            strsql = strsql & " and codarticolo <> " & DiversoCodArticolo
        End If
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        Dim RdrData As OleDbDataReader = mycommand.ExecuteReader()
        ' HasRows reports whether the query returned any row, whatever the Read before it
        ' returned; the reader is closed on both branches.
        RdrData.Read()
        If RdrData.HasRows Then
            EsistenzaArticolo = True
            RdrData.Close()
        Else
            EsistenzaArticolo = False
            RdrData.Close()
        End If
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "CArticoli.esistenzaartrifolo", Err.Description)
        End If
    End Function
    ''' <summary>
    ''' Loads one article from Magazzino.accdb, in the folder returned by RestituisciPErcorsoNero,
    ''' into the public fields, using a connection it opens and closes itself. Rows are selected as
    ''' in CercaArticolo, but only Articoli columns are read: RcodMagazzino and the four description
    ''' fields are not assigned and keep their previous values.
    ''' </summary>
    Public Sub CercaArticoloNero(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)
        Dim percorso As String
        percorso = RestituisciPErcorsoNero()
        ' When the file is missing, the method returns with every field unchanged and raises no
        ' error.
        If Not IO.File.Exists(percorso & "\Magazzino.accdb") Then
            Exit Sub
        End If

        Dim strConnNero As String

        ' The connection string is built from the folder path and PassDb.
        strConnNero = Get_ConnectionString(percorso, PassDb)

        Dim connectionNero As OleDbConnection
        connectionNero = New OleDbConnection(strConnNero)
        connectionNero.Open()

        Dim mycommand As OleDbCommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        strsql = " SELECT Articoli.* FROM ((Articoli LEFT JOIN PosizioneMagazzino ON Articoli.RcodPosizMagazzino " & _
        " = PosizioneMagazzino.CodPosizioneMagazzino) LEFT JOIN Categoria_Merceologica ON " & _
        " Articoli.RcodCatMerceologica = Categoria_Merceologica.Codice_Categoria) LEFT JOIN " & _
        " SottoCategoria_Merc ON Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria " & _
        " WHERE  1 = 1 "
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = " & "'" & Replace(ValoreStringa, "'", "''") & "'"
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        mycommand.CommandText = strsql
        mycommand.Connection = connectionNero
        Dim RdrData As OleDbDataReader = mycommand.ExecuteReader()
        ' Only the first returned row is copied. EsistenzaArticolo can tell beforehand whether any
        ' row matches, but it queries the main connection, not this file.
        RdrData.Read()
        With RdrData
            ' IIf with IsDBNull turns NULL numbers into 0 and NULL dates into empty strings;
            ' concatenating "" does the same for text columns, because VB's & treats DBNull as
            ' empty text.
            Me.CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            ' The leading '*' marks the article as coming from this second database; Modifica
            ' removes it before writing Descrizione back.
            Me.Descrizione = "*" & RdrData.Item("Descrizione") & ""
            Me.CodiceBarre = RdrData.Item("CodiceBarre") & ""
            Me.RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            Me.UnitaMisura = RdrData.Item("UnitaMisura") & ""
            Me.Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))
            Me.Capienza = RdrData.Item("Capienza") & ""
            Me.RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            Me.RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            Me.DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            Me.DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))
            Me.RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            Me.PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))
            Me.RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))
            Me.PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))
            Me.Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))
            Me.NoteArticolo = RdrData.Item("NoteArticolo") & ""
            Me.DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Me.Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            Me.ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))
            Me.CodiceArticolo = .Item("CodiceArticolo") & ""
        End With
        RdrData.Close()
        RdrData = Nothing
        connectionNero.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Copies into the public fields the first Articoli row whose NomeCampo column matches
    ''' ValoreStringa, or ValoerNum when ValoreStringa is empty, using the main connection. The
    ''' position and warehouse descriptions are aliased PosMag and DescMag because those tables also
    ''' name the column Descrizione, so Descrizione keeps meaning the article's own text.
    ''' </summary>
    Public Sub CercaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)
        Dim mycommand As OleDbCommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        ' The LEFT JOINs and the outer Magazzino RIGHT JOIN keep an article even when a lookup
        ' code has no match; the missing description then arrives as NULL and becomes "" below.
        strsql = " SELECT Articoli.*, PosizioneMagazzino.Descrizione as PosMag, " & _
        " Categoria_Merceologica.Descrizione_Categoria, SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
        "  Magazzino.Descrizione as DescMag" & _
                   " FROM Magazzino RIGHT JOIN (((Articoli LEFT JOIN " & _
                   " PosizioneMagazzino ON Articoli.RcodPosizMagazzino = PosizioneMagazzino.CodPosizioneMagazzino) " & _
                   " LEFT JOIN Categoria_Merceologica ON Articoli.RcodCatMerceologica = " & _
                   " Categoria_Merceologica.Codice_Categoria) LEFT JOIN SottoCategoria_Merc ON " & _
                   " Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria) ON " & _
                   "  Magazzino.CodMagazzino = Articoli.RcodMagazzino" & _
                   " WHERE 1=1 "
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = " & "'" & Replace(ValoreStringa, "'", "''") & "'"
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection
        Dim RdrData As OleDbDataReader = mycommand.ExecuteReader()
        ' Only the first row is read; EsistenzaArticolo can check beforehand that one exists.
        RdrData.Read()
        With RdrData
            Me.CodArticolo = IIf(IsDBNull(.Item("codarticolo")), 0, .Item("codarticolo"))
            Me.Descrizione = RdrData.Item("Descrizione") & ""
            Me.CodiceBarre = RdrData.Item("CodiceBarre") & ""
            Me.RcodPosizMagazzino = IIf(IsDBNull(.Item("RcodPosizMagazzino")), 0, .Item("RcodPosizMagazzino"))
            Me.UnitaMisura = RdrData.Item("UnitaMisura") & ""
            Me.Peso = IIf(IsDBNull(.Item("Peso")), 0, .Item("Peso"))
            Me.Capienza = RdrData.Item("Capienza") & ""
            Me.RcodCatmerceologica = IIf(IsDBNull(.Item("RcodCatmerceologica")), 0, .Item("RcodCatmerceologica"))
            Me.RcodSottoCatMerceologica = IIf(IsDBNull(.Item("RcodSottoCatMerceologica")), 0, .Item("RcodSottoCatMerceologica"))
            Me.DataInserimento = IIf(IsDBNull(.Item("DataInserimento")), "", .Item("DataInserimento"))
            Me.DataUltimaModifica = IIf(IsDBNull(.Item("DataUltimaModifica")), "", .Item("DataUltimaModifica"))
            Me.RcodFornitore = IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore"))
            Me.PrezzoAcquisto = IIf(IsDBNull(.Item("PrezzoAcquisto")), 0, .Item("PrezzoAcquisto"))
            Me.RicaricoBase = IIf(IsDBNull(.Item("RicaricoBase")), 0, .Item("RicaricoBase"))
            Me.PrezzoVendita = IIf(IsDBNull(.Item("PrezzoVendita")), 0, .Item("PrezzoVendita"))
            Me.Iva = IIf(IsDBNull(.Item("Iva")), 0, .Item("Iva"))
            Me.NoteArticolo = RdrData.Item("NoteArticolo") & ""
            Me.DataScadenza = IIf(IsDBNull(.Item("DataScadenza")), "", .Item("DataScadenza"))
            Me.Giacenza = IIf(IsDBNull(.Item("Giacenza")), 0, .Item("Giacenza"))
            Me.ScortaMinima = IIf(IsDBNull(.Item("ScortaMinima")), 0, .Item("ScortaMinima"))
            Me.RcodMagazzino = IIf(IsDBNull(.Item("RcodMagazzino")), 0, .Item("RcodMagazzino"))
            Me.PosizioneMagazzino = .Item("PosMag") & ""
            Me.CategoriaMerceologica = .Item("Descrizione_Categoria") & ""
            Me.SottoCategoriaMerceologica = .Item("Descrizione_Sottocategoria") & ""
            Me.Magazzino = .Item("DescMag") & ""
            Me.CodiceArticolo = .Item("CodiceArticolo") & ""
        End With
        RdrData.Close()
        RdrData = Nothing
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Applies the same values to every article listed in lst. Each non-empty or non-zero field
    ''' becomes a column='value' pair of a single UPDATE, and the Text of each ListView item is
    ''' taken as a CodArticolo. That matches the layout of CaricaListaArticoliListView, where the
    ''' item text is CodArticolo; CaricaListaArticoli puts the description there instead.
    ''' </summary>
    Public Sub Modifica(ByVal lst As ListView)
        Dim stringa As String
        Dim stringa1 As String
        If Descrizione <> "" Then
            ' Quotes are doubled in the field itself, so after the call Descrizione and the other
            ' text fields escaped this way hold the doubled form.
            Descrizione = Replace(Descrizione, "'", "''")
            ' Removes the '*' marker added by CercaArticoloNero, along with any other asterisk in
            ' the text.
            Descrizione = Replace(Descrizione, "*", "")
            Dim CampoA As String = "Descrizione"
            ' Every pair starts with a comma; the first comma is cut off once all the fields have
            ' been checked.
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Descrizione & "'"
        End If
        If CodiceBarre <> "" Then
            CodiceBarre = Replace(CodiceBarre, "'", "''")
            Dim CampoA As String = "CodiceBarre"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & CodiceBarre & "'"
        End If
        If CodiceArticolo <> "" Then
            CodiceArticolo = Replace(CodiceArticolo, "'", "''")
            Dim CampoA As String = "CodiceArticolo"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & CodiceArticolo & "'"
        End If
        If RcodPosizMagazzino <> 0 Then
            Dim CampoA As String = "RcodPosizMagazzino"
            ' Key and numeric values are written inside quotes in the SET list as well.
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RcodPosizMagazzino & "'"
        End If
        If RcodMagazzino <> 0 Then
            Dim CampoA As String = "RcodMagazzino"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RcodMagazzino & "'"
        End If
        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            Dim CampoA As String = "UnitaMisura"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & UnitaMisura & "'"
        End If
        If Peso <> 0 Then
            Dim CampoA As String = "Peso"
            ' Doubles become text in the current culture, so 2.5 is written as '2,5' under a
            ' comma-decimal culture.
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Peso & "'"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            Dim CampoA As String = "Capienza"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Capienza & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            Dim CampoA As String = "RcodCatmerceologica"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RcodCatmerceologica & "'"
        End If
        If RcodSottoCatMerceologica <> 0 Then
            Dim CampoA As String = "RcodSottoCatMerceologica"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RcodSottoCatMerceologica & "'"
        End If
        If DataInserimento <> "" Then
            Dim CampoA As String = "DataInserimento"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Replace(DataInserimento, "'", "''") & "'"
        End If
        If DataUltimaModifica <> "" Then
            Dim CampoA As String = "DataUltimaModifica"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Replace(DataUltimaModifica, "'", "''") & "'"
        End If
        If RcodFornitore <> 0 Then
            Dim CampoA As String = "RcodFornitore"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RcodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            Dim CampoA As String = "PrezzoAcquisto"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            Dim CampoA As String = "RicaricoBase"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & RicaricoBase & "'"
        End If
        If PrezzoVendita <> 0 Then
            Dim CampoA As String = "PrezzoVendita"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            Dim CampoA As String = "Iva"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            NoteArticolo = Replace(NoteArticolo, "'", "''")
            Dim CampoA As String = "NoteArticolo"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & NoteArticolo & "'"
        End If
        If DataScadenza <> "" Then
            Dim CampoA As String = "DataScadenza"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Replace(DataScadenza, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            Dim CampoA As String = "Giacenza"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & Giacenza & "'"
        End If
        If ScortaMinima <> 0 Then
            Dim CampoA As String = "ScortaMinima"
            stringa1 = stringa1 & "," & CampoA & "=" & "'" & ScortaMinima & "'"
        End If


        ' Worked example: Descrizione "Vite" and Giacenza 5, with all other fields empty or 0,
        ' give ,Descrizione='Vite',Giacenza='5'; Mid from position 2 drops the first comma.
        stringa1 = Mid(stringa1, 2, Len(stringa1))
        Dim i As Integer
        ' Items with text 3, 7 and 9 build 3,7,9, to which a trailing comma is then dropped,
        ' giving the list used by the IN clause.
        For i = 0 To lst.Items.Count - 1
            stringa = stringa & lst.Items(i).Text & ","
        Next
        stringa = Mid(stringa, 1, Len(stringa) - 1)

        ' With no field set there is nothing to change, so no statement is run.
        If stringa1 = "" Then
            Exit Sub
        End If
        strsql = " update articoli set " & stringa1 & "  where codarticolo in  (" & stringa & ")"

        Dim mycommand As OleDbCommand
        mycommand = New OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Deletes the article with the given CodArticolo on the main connection.
    ''' </summary>
    Public Sub CancellaArticolo(ByVal codArticolo As Long)
        On Error Resume Next
        strsql = "DELETE * From Articoli where codarticolo = " & codArticolo & ""
        Dim mycommand As OleDbCommand
        mycommand = New OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
        ' Err is set here only because of On Error Resume Next; it is raised again with the same
        ' number but with a message warning that the article may be linked to other data, which
        ' should be deleted first.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "objarticli.cancellarticolo", "Attenzione L'articolo portrebbe essere condiviso con altri dati si consiglia di cancellare prima i dati correlati")
        End If
    End Sub
    ''' <summary>
    ''' Inserts one Articoli row from the public fields, building the column list in CampoA and the
    ''' value list in valore side by side, so the two always stay in the same order. Descrizione is
    ''' always the first column; every other field is added only when non-empty or non-zero, leaving
    ''' the rest of the columns to the database.
    ''' </summary>
    Public Sub InserisciArticolo()

        ' As in Modifica, the quotes in Descrizione, UnitaMisura and Capienza are doubled in the
        ' fields themselves; the other text fields are escaped only inside the SQL.
        Descrizione = Replace(Descrizione, "'", "''")
        Dim CampoA As String = "Descrizione"
        Dim valore As String = "'" & Descrizione & "'"

        If CodiceBarre <> "" Then
            CampoA = CampoA & ",CodiceBarre"
            valore = valore & "," & "'" & Replace(Me.CodiceBarre, "'", "''") & "'"
        End If
        If RcodPosizMagazzino <> 0 Then
            CampoA = CampoA & ",RcodPosizMagazzino"
            ' The lookup codes are written unquoted, while most numeric fields further down are
            ' quoted: RcodMagazzino 3 adds ,3 but Giacenza 10 adds ,'10'.
            valore = valore & "," & Me.RcodPosizMagazzino & ""
        End If
        If RcodMagazzino <> 0 Then
            CampoA = CampoA & ",RcodMagazzino"
            valore = valore & "," & Me.RcodMagazzino & ""
        End If
        If CodiceArticolo <> "" Then
            CampoA = CampoA & ",CodiceArticolo"
            valore = valore & "," & "'" & Replace(Me.CodiceArticolo, "'", "''") & "'"
        End If
        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            CampoA = CampoA & ",UnitaMisura"
            valore = valore & "," & "'" & Me.UnitaMisura & "'"
        End If
        If Peso <> 0 Then
            CampoA = CampoA & ",Peso"
            valore = valore & "," & "'" & Me.Peso & "'"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            CampoA = CampoA & ",Capienza"
            valore = valore & "," & "'" & Me.Capienza & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            CampoA = CampoA & ",RcodCatmerceologica"
            valore = valore & "," & Me.RcodCatmerceologica & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            CampoA = CampoA & ",RcodSottoCatMerceologica"
            valore = valore & "," & Me.RcodSottoCatMerceologica & ""
        End If
        If DataInserimento <> "" Then
            CampoA = CampoA & ",DataInserimento"
            ' Dates go through cdate(...) inside the SQL, so the text stored in the field is
            ' converted to a date by the database.
            valore = valore & ",cdate('" & Replace(DataInserimento, "'", "''") & "')"
        End If
        If DataUltimaModifica <> "" Then
            CampoA = CampoA & ",DataUltimaModifica"
            valore = valore & ",cdate('" & Replace(DataUltimaModifica, "'", "''") & "')"
        End If
        If RcodFornitore <> 0 Then
            CampoA = CampoA & ",RcodFornitore"
            valore = valore & "," & "'" & RcodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            CampoA = CampoA & ",PrezzoAcquisto"
            valore = valore & "," & "'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            CampoA = CampoA & ",RicaricoBase"
            valore = valore & "," & "'" & RicaricoBase & "'"
        End If
        If PrezzoVendita <> 0 Then
            CampoA = CampoA & ",PrezzoVendita"
            valore = valore & "," & "'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            CampoA = CampoA & ",Iva"
            valore = valore & "," & "'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            CampoA = CampoA & ",NoteArticolo"
            valore = valore & "," & "'" & Replace(NoteArticolo, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            CampoA = CampoA & ",DataScadenza"
            valore = valore & ",cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Giacenza <> 0 Then
            CampoA = CampoA & ",Giacenza"
            valore = valore & "," & "'" & Giacenza & "'"
        End If
        If ScortaMinima <> 0 Then
            CampoA = CampoA & ",ScortaMinima"
            valore = valore & "," & "'" & ScortaMinima & "'"
        End If


        ' Example: with only Descrizione "Vite" and Giacenza 10 set, this gives insert into
        ' Articoli (Descrizione,Giacenza)values('Vite','10').
        strsql = "insert into Articoli (" & CampoA & ")values(" & valore & ")"

        Dim mycommand As OleDbCommand
        mycommand = New OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Refills lst with the articles that match every non-empty or non-zero public field, ordered
    ''' by description. The first column shows Descrizione and the zero-width second column carries
    ''' CodArticolo, so the key travels with each row without being visible. The RIGHT JOIN chain
    ''' keeps every article even when its warehouse, position or categories have no match; those
    ''' descriptions then show as empty.
    ''' </summary>
    Public Sub CaricaListaArticoli(ByVal lst As ListView)
        Dim RdrData As OleDbDataReader
        lst.View = View.Details
        ' Both columns and items are cleared, so each call replaces the whole list.
        lst.Columns.Clear()
        lst.Items.Clear()
        lst.Columns.Add("Descrizione", 95, HorizontalAlignment.Left)
        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)


        Dim Mycommand As OleDbCommand
        Dim strsql As String


        strsql = "SELECT Articoli.Descrizione,CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, " & _
                   " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " & _
                   " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, SottoCategoria_Merc.Descrizione_Sottocategoria" & _
                   " FROM SottoCategoria_Merc " & _
                   " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " & _
                   " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = Articoli.RcodCatMerceologica) " & _
                   " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON PosizioneMagazzino.CodPosizioneMagazzino " & _
                   " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " & _
                   " Articoli.RcodSottoCatMerceologica" & _
                   " where 1=1 "

        ' Each field that is set adds one AND condition; with none set, WHERE 1=1 returns every
        ' article.
        If CodiceArticolo <> "" Then
            strsql = strsql & " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        End If

        If CodiceBarre <> "" Then
            strsql = strsql & " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        End If

        ' The expiry date is compared through cdate, so the stored text is converted to a date
        ' before the comparison.
        If DataScadenza <> "" Then
            strsql = strsql & " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Descrizione <> "" Then
            strsql = strsql & " and articoli.Descrizione = '" & Replace(Descrizione, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            strsql = strsql & " and Giacenza = " & Giacenza & ""
        End If

        If Iva <> 0 Then
            strsql = strsql & " and Iva = " & Iva & ""
        End If
        If Peso <> 0 Then
            strsql = strsql & " and Peso = '" & Peso & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            ' Doubles become text in the current culture; replacing ',' with '.' turns 12,5 into
            ' 12.5, a decimal literal the SQL accepts.
            strsql = strsql & " and PrezzoAcquisto = " & Replace(PrezzoAcquisto, ",", ".") & ""
        End If
        If PrezzoVendita <> 0 Then
            strsql = strsql & " and PrezzoVendita =" & Replace(PrezzoVendita, ",", ".") & ""
        End If
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If

        If RcodFornitore <> 0 Then
            strsql = strsql & " and RcodFornitore = " & RcodFornitore & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        If RicaricoBase <> 0 Then
            strsql = strsql & " and RicaricoBase = " & RicaricoBase & ""
        End If

        If ScortaMinima <> 0 Then
            strsql = strsql & " and ScortaMinima = " & ScortaMinima & ""
        End If
        If UnitaMisura <> "" Then
            strsql = strsql & " and UnitaMisura = '" & Replace(UnitaMisura, "'", "''") & "'"
        End If
        ' Fine Controlli campi
        strsql = strsql & " Order by articoli.descrizione "

        Mycommand = New OleDbCommand
        Mycommand.CommandType = CommandType.Text
        Mycommand.CommandText = strsql
        Mycommand.Connection = myconnection
        RdrData = Mycommand.ExecuteReader

        While RdrData.Read
            Dim Articolitmp As OleDbDataReader = RdrData
            Dim DatiArticoli As ListViewItem
            Dim Sottodati As ListViewItem.ListViewSubItem
            DatiArticoli = lst.Items.Add(Articolitmp("Descrizione") & "")
            ' The zero-width column holds the key, next to the description shown in the item text.
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("CodArticolo"))
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("CodiceArticolo") & "")
            ' A NULL IVA or Giacenza is shown as 0, and a NULL lookup description as empty text.
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("IVA")), 0, Articolitmp("IVA")))
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("Giacenza")), 0, Articolitmp("Giacenza")))
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("DescMag") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("DescPos") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("Descrizione_Categoria") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("Descrizione_Sottocategoria") & "")
        End While
        RdrData.Close()
    End Sub
    ''' <summary>
    ''' Runs the same query and filters as CaricaListaArticoli, but CodArticolo becomes the hidden
    ''' item text and Descrizione the first subitem. This is the layout Modifica relies on when it
    ''' reads item texts as keys. Peso, PrezzoAcquisto and PrezzoVendita are compared with quoted
    ''' text here.
    ''' </summary>
    Public Sub CaricaListaArticoliListView(ByVal lst As ListView)
        Dim RdrData As OleDbDataReader
        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()
        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)


        Dim Mycommand As OleDbCommand
        Dim strsql As String


        strsql = "SELECT Articoli.Descrizione,CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, " & _
                   " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " & _
                   " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, SottoCategoria_Merc.Descrizione_Sottocategoria" & _
                   " FROM SottoCategoria_Merc " & _
                   " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " & _
                   " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = Articoli.RcodCatMerceologica) " & _
                   " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON PosizioneMagazzino.CodPosizioneMagazzino " & _
                   " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " & _
                   " Articoli.RcodSottoCatMerceologica" & _
                   " where 1=1 "

        If CodiceArticolo <> "" Then
            strsql = strsql & " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        End If

        If CodiceBarre <> "" Then
            strsql = strsql & " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        End If

        If DataScadenza <> "" Then
            strsql = strsql & " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Descrizione <> "" Then
            strsql = strsql & " and articoli.Descrizione = '" & Replace(Descrizione, "'", "''") & "'"
        End If
        If Giacenza <> 0 Then
            strsql = strsql & " and Giacenza = " & Giacenza & ""
        End If

        If Iva <> 0 Then
            strsql = strsql & " and Iva = " & Iva & ""
        End If
        If Peso <> 0 Then
            strsql = strsql & " and Peso = '" & Peso & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            ' The price is quoted as culture-formatted text rather than converted to a dot decimal
            ' as in CaricaListaArticoli.
            strsql = strsql & " and PrezzoAcquisto = '" & PrezzoAcquisto & "'"
        End If
        If PrezzoVendita <> 0 Then
            strsql = strsql & " and PrezzoVendita ='" & PrezzoVendita & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If

        If RcodFornitore <> 0 Then
            strsql = strsql & " and RcodFornitore = " & RcodFornitore & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        If RicaricoBase <> 0 Then
            strsql = strsql & " and RicaricoBase = " & RicaricoBase & ""
        End If

        If ScortaMinima <> 0 Then
            strsql = strsql & " and ScortaMinima = " & ScortaMinima & ""
        End If
        If UnitaMisura <> "" Then
            strsql = strsql & " and UnitaMisura = '" & Replace(UnitaMisura, "'", "''") & "'"
        End If
        ' Fine Controlli campi
        strsql = strsql & " Order by articoli.descrizione "

        Mycommand = New OleDbCommand
        Mycommand.CommandType = CommandType.Text
        Mycommand.CommandText = strsql
        Mycommand.Connection = myconnection
        RdrData = Mycommand.ExecuteReader

        While RdrData.Read
            Dim Articolitmp As OleDbDataReader = RdrData
            Dim DatiArticoli As ListViewItem
            Dim Sottodati As ListViewItem.ListViewSubItem
            ' The item text is the key, which Modifica collects into the IN list of its UPDATE.
            DatiArticoli = lst.Items.Add(Articolitmp("CodArticolo"))
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("Descrizione") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("CodiceArticolo") & "")
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("IVA")), 0, Articolitmp("IVA")))
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("Giacenza")), 0, Articolitmp("Giacenza")))
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("DescMag") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("DescPos") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("Descrizione_Categoria") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("Descrizione_Sottocategoria") & "")
        End While
        RdrData.Close()
    End Sub
    ''' <summary>
    ''' Appends to lst the articles of the database named by Database, using a connection opened and
    ''' closed here, and sets FRM's title to "Lista Articoli". The columns are rebuilt with an extra
    ''' PrezzoVendita column, but existing items are kept, so these rows follow the ones already
    ''' loaded. Only the four lookup codes act as filters; the other public fields are ignored.
    ''' </summary>
    Public Sub AggiuntiArticoliNero(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "", Optional ByVal Database As String = "")
        Dim RdrData As OleDbDataReader
        Dim strConnNero As String
        strConnNero = Get_ConnectionString(Database, PassDb)
        Dim connectionNero As OleDbConnection
        connectionNero = New OleDbConnection(strConnNero)
        connectionNero.Open()


        lst.View = View.Details
        ' Only the columns are cleared, unlike in the two Carica methods, which clear the items as
        ' well.
        lst.Columns.Clear()
        FRM.Text = "Lista Articoli"
        lst.Columns.Add("CodArticolo", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 105, HorizontalAlignment.Left)
        lst.Columns.Add("Codice", 95, HorizontalAlignment.Right)
        lst.Columns.Add("PrezzoVendita", 75, HorizontalAlignment.Right)
        lst.Columns.Add("IVA", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Giacenza", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Magazzino", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Posiz. Mag.", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 75, HorizontalAlignment.Left)
        lst.Columns.Add("SottoCategoria", 75, HorizontalAlignment.Left)

        Dim Mycommand As OleDbCommand
        Dim strsql As String

        ' Same join chain as the Carica methods, which keeps every article whatever its lookups;
        ' PrezzoVendita is also selected for the extra column.
        strsql = "SELECT Articoli.Descrizione, Articoli.CodArticolo,codiceArticolo, Articoli.PrezzoVendita, " & _
                   " Articoli.Iva, Articoli.Giacenza, Categoria_Merceologica.Descrizione_Categoria, " & _
                   " Magazzino.Descrizione as DescMag, PosizioneMagazzino.Descrizione as DescPos, SottoCategoria_Merc.Descrizione_Sottocategoria" & _
                   " FROM SottoCategoria_Merc " & _
                   " RIGHT JOIN (PosizioneMagazzino RIGHT JOIN (Magazzino RIGHT JOIN (Categoria_Merceologica " & _
                   " RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = Articoli.RcodCatMerceologica) " & _
                   " ON Magazzino.CodMagazzino = Articoli.RcodMagazzino) ON PosizioneMagazzino.CodPosizioneMagazzino " & _
                   " = Articoli.RcodPosizMagazzino) ON SottoCategoria_Merc.Codice_Sottocategoria = " & _
                   " Articoli.RcodSottoCatMerceologica" & _
                   " where 1=1 "
        If RcodCatmerceologica <> 0 Then
            strsql = strsql & " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql = strsql & " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql = strsql & " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql = strsql & " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If

        strsql = strsql & " Order by articoli.descrizione "

        Mycommand = New OleDbCommand
        Mycommand.CommandType = CommandType.Text
        Mycommand.CommandText = strsql
        Mycommand.Connection = connectionNero
        RdrData = Mycommand.ExecuteReader

        ' From here on a failing statement is skipped and execution continues with the next one,
        ' so one row's error leaves a partial item instead of ending the loop.
        On Error Resume Next
        While RdrData.Read
            Dim Articolitmp As OleDbDataReader = RdrData
            Dim DatiArticoli As ListViewItem
            Dim Sottodati As ListViewItem.ListViewSubItem
            ' A '*' before the code and before the description marks rows from this database, so
            ' their item text is '*' followed by the key.
            DatiArticoli = lst.Items.Add("*" & Articolitmp("CodArticolo"))
            Sottodati = DatiArticoli.SubItems.Add("*" & Articolitmp("Descrizione") & "")
            Sottodati = DatiArticoli.SubItems.Add(Articolitmp("CodiceArticolo") & "")
            ' A NULL PrezzoVendita, IVA or Giacenza is shown as 0.
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("PrezzoVendita")), 0, Articolitmp("PrezzoVendita")))

            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("IVA")), 0, Articolitmp("IVA")))
            Sottodati = DatiArticoli.SubItems.Add(IIf(IsDBNull(Articolitmp("Giacenza")), 0, Articolitmp("Giacenza")))
            Sottodati = DatiArticoli.SubItems.Add(RdrData.Item("DescMag") & "")
            Sottodati = DatiArticoli.SubItems.Add(RdrData.Item("DescPos") & "")
            Sottodati = DatiArticoli.SubItems.Add(RdrData.Item("Descrizione_Categoria") & "")
            Sottodati = DatiArticoli.SubItems.Add(RdrData.Item("Descrizione_Sottocategoria") & "")
        End While
        RdrData.Close()
        connectionNero.Close()

    End Sub
    ''' <summary>
    ''' Builds the main connection from strConn and opens it unless Connetti is False. With it
    ''' closed, only the Nero methods, which use their own connection, can run their queries.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        Me.myconnection = New OleDbConnection(strConn)
        Me.myconnection.ConnectionString = strConn
        If Connetti Then
            myconnection.Open()
        End If
    End Sub
    ''' <summary>
    ''' Closes the main connection opened in New; the public fields keep their values.
    ''' </summary>
    Public Sub ChiudiCOnnessione()

        Me.myconnection.Close()

    End Sub
End Class
