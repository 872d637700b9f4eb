Imports System.Windows.Forms.ListViewItem
Imports System.Drawing.Design
Imports System.Security.Principal
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.ComponentModel

''' <summary>
''' Holds one article as public fields and reads and writes the Articoli table of an Access database
''' through an OleDb connection that New opens and ChiudiCOnnessione closes; most methods run their
''' commands on that one connection. CercaArticolo copies one row, plus any promotion active now,
''' into the fields, while Modifica and InserisciArticolo turn the fields back into UPDATE and
''' INSERT text, and each insert also adds a zero-stock Giacenze row for every warehouse.
''' DT_Articoli, CaricaListaArticoli and AggiuntiArticoliNero treat every non-zero or non-empty
''' field as a search filter, so callers set or clear those fields before calling them. A second
''' Access file found through RestituisciPErcorsoNero is read on its own short-lived connection, and
''' the rows taken from it are marked with a leading asterisk. The list loaders rebuild the columns
''' of a ListView and fill it row by row from a data reader.
''' </summary>
Public Class CLS_Articoli
    ''' <summary>
    ''' Opened in New and used directly by most commands, none of which open it themselves, so it
    ''' must stay open until ChiudiCOnnessione is called.
    ''' </summary>
    Private myconnection As OleDbConnection
    ''' <summary>
    ''' The public fields serve three roles: CercaArticolo writes them, Modifica and
    ''' InserisciArticolo read them, and the search methods use them as filters. Zero and ""
    ''' therefore mean "not set", and a real value of zero can be neither stored nor searched for.
    ''' </summary>
    Public CodArticolo As Long
    Public Descrizione As String
    Public CodiceBarre As String
    Public RcodPosizMagazzino As Long
    Public UnitaMisura As String
    Public Peso As Double
    Public Capienza As String
    Public RcodCatmerceologica As Long
    Public RcodSottoCatMerceologica As Long
    ''' <summary>
    ''' Dates are kept as text. InserisciArticolo wraps them in cdate('...'), Modifica writes them
    ''' as quoted strings, and CercaArticolo fills them with "" when the column is Null.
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
    ''' Unlike the other fields, Novita and Web are always written by Modifica and
    ''' InserisciArticolo, with False as the value when they are not set.
    ''' </summary>
    Public Novita As Boolean
    Public CodiceArticolo As String
    Public Web As Boolean
    ''' <summary>
    ''' Price lists 1 to 6 are read only by CercaArticolo. A zero value is stored as Null by
    ''' Modifica and is left out of the column list by InserisciArticolo.
    ''' </summary>
    Public Listino1 As Double
    Public Listino2 As Double
    Public Listino3 As Double
    Public Listino4 As Double
    Public Listino5 As Double
    Public Listino6 As Double
    ''' <summary>
    ''' CercaArticolo first reads Sconto1 from Articoli and then may overwrite it, together with
    ''' Sconto2 and PrezzoFisso, from an active row of sconti_E_Promozioni. Sconto2 and PrezzoFisso
    ''' are filled only from that promotion row.
    ''' </summary>
    Public Sconto1 As Double
    Public Sconto2 As Double
    Public PrezzoFisso As Double
    ''' <summary>
    ''' These four descriptions come from the joined lookup tables in CercaArticolo and are for
    ''' display only; neither update nor insert writes them back.
    ''' </summary>
    Public Magazzino As String
    Public PosizioneMagazzino As String
    Public CategoriaMerceologica As String
    Public SottoCategoriaMerceologica As String

    ''' <summary>
    ''' Runs the caller's SELECT text unchanged, or "SELECT * FRom articoli" when it is empty. The
    ''' result is returned in a DataTable named "Articoli" built on the shared Access connection.
    ''' </summary>
    Public Function Get_DtArticoli(Optional ByVal _strsql As String = "") As DataTable
        Dim dta As OleDbDataAdapter, dt As New DataTable("Articoli")

        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom articoli "
        End If
        dta = New OleDbDataAdapter(strsql, myconnection)
        dta.Fill(dt)
        Return dt
    End Function


    ''' <summary>
    ''' The MySQL counterpart of Get_DtArticoli. It uses only the connection passed in, never
    ''' myconnection, and returns an unnamed DataTable.
    ''' </summary>
    Public Function Get_DtArticoliMysql(Optional ByVal _strsql As String = "", Optional ByVal MysqlConn As MySqlConnection = Nothing) As DataTable
        Dim dta As MySqlDataAdapter, dt As New DataTable

        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom articoli "
        End If
        dta = New MySqlDataAdapter(strsql, MysqlConn)
        dta.Fill(dt)
        Return dt
    End Function

    ''' <summary>
    ''' Counts the rows of articoli. The filter is pasted after "where 1=1", so it must start with
    ''' its own AND or OR: for example, "and Web = True" produces "... where 1=1 and Web = True".
    ''' </summary>
    Public Function RestituisciNumeroArticoli(Optional ByVal filtro As String = "") As Long
        Dim cmd As OleDbCommand, rs As OleDbDataReader, ret As Long

        Dim Strsql As String = " SELECT count(*) as numero from articoli where 1=1 "
        If filtro <> "" Then
            Strsql &= " " & filtro
        End If
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = Strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        ' count(*) returns exactly one row, so a single Read is enough. The DBNull guard turns a
        ' Null result into 0.
        rs.Read()
        ret = IIf(IsDBNull(rs("Numero")), 0, rs("Numero"))
        rs.Close()
        Return ret
    End Function

    ''' <summary>
    ''' Lists the articles whose minimum stock is at least the quantity held in the chosen
    ''' warehouse. The first column has width 0, so it holds the key CodArticolo without showing it,
    ''' and the later code reads the key from there.
    ''' </summary>
    Public Sub CaricaListaArticoliDaOrdinare(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal RcodMagazzino As Long = 0, Optional ByVal RcodPosizMagazzino As Long = 0, Optional ByVal RcodSottoCatMerceologica As Long = 0, Optional ByVal RcodCatmerceologica As Long = 0)
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._FRM_Articoli.ListaArticoli
        lst.Columns.Add(My.Resources._FRM_Articoli.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Descrizione, 215, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.ScortaMinima, 115, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._FRM_Articoli.Giacenza, 95, HorizontalAlignment.Right)

        Dim cmd As OleDbCommand, rs As OleDbDataReader
        Dim myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        Dim Strsql As String = "SELECT * FROM giacenze where Giacenza <= ScortaMinima and scortaMinima >= giacenza "
        ' The query groups by article and warehouse and keeps a group when ScortaMinima >=
        ' giacenza. For example, ScortaMinima 10 and giacenza 4 in warehouse 2 give a row that
        ' shows 10 and 4, while giacenza 12 drops the row. The filters that follow are appended to
        ' this HAVING clause with AND.
        Strsql = "SELECT Sum(Giacenze.Giacenza) AS SommaDiGiacenza, " & _
                "Articoli.Descrizione, Articoli.CodArticolo,  Giacenze.RcodMagazzino, " & _
                "Articoli.ScortaMinima, Articoli.RcodCatMerceologica, " & _
                " Articoli.RcodSottoCatMerceologica,  Articoli.RcodPosizMagazzino FROM " & _
                "Articoli INNER JOIN Giacenze ON Articoli.CodArticolo =  Giacenze.RcodArticolo " & _
                "GROUP BY Articoli.Descrizione, Articoli.CodArticolo, Giacenze.RcodMagazzino,  " & _
                "articoli.ScortaMinima, (Articoli.ScortaMinima)>=[giacenze].[giacenza], Articoli.RcodCatMerceologica,  " & _
                "Articoli.RcodSottoCatMerceologica, Articoli.RcodPosizMagazzino " & _
                "HAVING (Articoli.ScortaMinima)>=[giacenze].[giacenza] "

        ' When no warehouse is passed, MagazzinoScaricare is used instead, so the list is limited
        ' to a single warehouse either way.
        If RcodMagazzino <> 0 Then
            Strsql &= " AND giacenze.rcodMagazzino = " & RcodMagazzino & ""
        Else
            Strsql &= " AND giacenze.rcodMagazzino = " & MagazzinoScaricare & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            Strsql &= " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If

        If RcodSottoCatMerceologica <> 0 Then
            Strsql &= " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If

        If RcodCatmerceologica <> 0 Then
            Strsql &= " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If
        ' Sorting is by description. This must stay the last clause appended, after all the AND
        ' filters.
        Strsql &= " ORDER BY DESCRIZIONE "


        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = Strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        While rs.Read()
            ' Concatenating with "" turns a DBNull column into an empty string instead of putting
            ' a Null into the ListView.
            myitem = lst.Items.Add(rs("CodArticolo") & "")
            ImTxt = myitem.SubItems.Add(rs("Descrizione") & "")
            ImTxt = myitem.SubItems.Add(rs("scortaMinima") & "")
            ImTxt = myitem.SubItems.Add(rs("SommaDiGiacenza") & "")
        End While
        rs.Close()
        ' Re-raises any pending Err with this method's name as the source. Otherwise the method
        ' ends silently.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_articoli.CaricaListaArticoliDaOrdinare", Err.Description)
        Else

        End If
    End Sub
    ''' <summary>
    ''' Adds up the stock of one article across all of its Giacenze rows, whatever the warehouse.
    ''' </summary>
    Public Function GetGiacenzaArticolo(ByVal CodArticolo As Long) As Long
        Dim cmd As OleDbCommand, rs As OleDbDataReader, myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        Dim ret As Long
        strsql = "SELECT Sum(Giacenze.Giacenza) AS SommaDiGiacenza FROM Articoli INNER JOIN Giacenze " & _
                " ON Articoli.CodArticolo = Giacenze.RcodArticolo WHERE Articoli.CodArticolo=" & CodArticolo
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        ' The aggregate returns one row even when no Giacenze rows match, with a Null sum. The
        ' guard turns that Null into 0, and ret also stays 0 when there is no row at all.
        rs.Read()

        If rs.HasRows Then
            ret = IIf(IsDBNull(rs("SommaDiGiacenza")), 0, rs("SommaDiGiacenza"))
        End If
        rs.Close()
        Return ret

    End Function
    ''' <summary>
    ''' Returns True when at least one article has NomeCampo equal to the given value. A non-empty
    ''' ValoreStringa is compared as quoted text; otherwise ValoerNum is compared, and it defaults
    ''' to 0. DiversoCodArticolo leaves one article out: NomeCampo "CodiceBarre", ValoreStringa
    ''' "ABC" and DiversoCodArticolo 15 give True only when some article other than 15 has that
    ''' barcode.
    ''' </summary>
    Public Function EsistenzaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0, Optional ByVal DiversoCodArticolo As Long = 0) As Boolean
        Dim cmd As OleDbCommand, rs As OleDbDataReader, myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        Dim ret As Boolean
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        ' Doubling single quotes lets a value such as O'Neil sit inside the quoted literal as
        ' 'O''Neil'.
        ValoreStringa = Replace(ValoreStringa, "'", "''")
        strsql = " SELECT Articoli.* FROM ARTICOLI WHERE 1=1 "
        ' When NomeCampo is empty and DiversoCodArticolo is 0, no condition is added, so the
        ' result is True whenever the table has any row.
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = '" & ValoreStringa & "'"
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        If DiversoCodArticolo <> 0 Then strsql &= " and codarticolo <> " & DiversoCodArticolo
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        rs.Read()
        ' HasRows is all that is checked; the row's content is never read.
        If rs.HasRows Then
            ret = True
            rs.Close()
        Else
            ret = False
            rs.Close()
        End If
        ' Re-raises any pending Err with a fixed source name.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "CArticoli.esistenzaartrifolo", Err.Description)
        End If
        Return ret
    End Function


    ''' <summary>
    ''' Loads an article from Magazzino.accdb in the folder returned by RestituisciPErcorsoNero into
    ''' the fields, and puts "*" in front of Descrizione to mark where it came from. When the file
    ''' is missing, or no row matches, the fields keep whatever values they had before.
    ''' </summary>
    Public Sub CercaArticoloNero(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)
        Dim File As String = RestituisciPErcorsoNero()
        If Not System.IO.File.Exists(File & "\Magazzino.accdb") Then
        Else
            ' The connection is built from the folder path and PassDb; myconnection is not used
            ' here.
            Dim Connection As String = Get_ConnectionString(File, PassDb)
            Dim MyCOnnectionAccess As New OleDbConnection(Connection)
            MyCOnnectionAccess.Open()
            Dim cmd As OleDbCommand, rs As OleDbDataReader
            cmd = New OleDbCommand()
            cmd.CommandType = CommandType.Text
            ValoreStringa = Replace(ValoreStringa, "'", "''")
            ' The joins add no columns because only Articoli.* is selected. The filter uses the
            ' same NomeCampo rules as EsistenzaArticolo.
            strsql = " SELECT Articoli.* FROM ((Articoli LEFT JOIN PosizioneMagazzino ON Articoli.RcodPosizMagazzino " & _
                    " = PosizioneMagazzino.CodPosizioneMagazzino) LEFT JOIN Categoria_Merceologica ON " & _
                    " Articoli.RcodCatMerceologica = Categoria_Merceologica.Codice_Categoria) LEFT JOIN " & _
                    " SottoCategoria_Merc ON Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria  WHERE  1 = 1 "

            If NomeCampo <> "" Then
                If ValoreStringa <> "" Then
                    strsql = strsql & " and " & NomeCampo & " = '" & ValoreStringa & "'"
                Else
                    strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
                End If
            End If
            cmd.CommandText = strsql
            cmd.Connection = MyCOnnectionAccess
            rs = cmd.ExecuteReader()
            rs.Read()
            If rs.HasRows Then
            With rs
                ' Only a subset of the fields is set here. The Listino fields, Novita, Web,
                ' RcodMagazzino and the four description fields keep their previous values.
                Me.CodArticolo = IIf(IsDBNull(rs("codarticolo")), 0, rs("codarticolo"))
                ' This asterisk is the same marker that AggiuntiArticoliNero puts on list rows
                ' from the second database.
                Me.Descrizione = "*" & rs("Descrizione") & ""
                Me.CodiceBarre = rs("CodiceBarre") & ""
                Me.RcodPosizMagazzino = IIf(IsDBNull(rs("RcodPosizMagazzino")), 0, rs("RcodPosizMagazzino"))
                Me.UnitaMisura = rs("UnitaMisura") & ""
                Me.Peso = IIf(IsDBNull(rs("Peso")), 0, rs("Peso"))
                Me.Capienza = rs("Capienza") & ""
                Me.RcodCatmerceologica = IIf(IsDBNull(rs("RcodCatmerceologica")), 0, rs("RcodCatmerceologica"))
                Me.RcodSottoCatMerceologica = IIf(IsDBNull(rs("RcodSottoCatMerceologica")), 0, rs("RcodSottoCatMerceologica"))
                Me.DataInserimento = IIf(IsDBNull(rs("DataInserimento")), "", rs("DataInserimento"))
                Me.DataUltimaModifica = IIf(IsDBNull(rs("DataUltimaModifica")), "", rs("DataUltimaModifica"))
                Me.RcodFornitore = IIf(IsDBNull(rs("RcodFornitore")), 0, rs("RcodFornitore"))
                Me.PrezzoAcquisto = IIf(IsDBNull(rs("PrezzoAcquisto")), 0, rs("PrezzoAcquisto"))
                Me.RicaricoBase = IIf(IsDBNull(rs("RicaricoBase")), 0, rs("RicaricoBase"))
                Me.PrezzoVendita = IIf(IsDBNull(rs("PrezzoVendita")), 0, rs("PrezzoVendita"))
                Me.Iva = IIf(IsDBNull(rs("Iva")), 0, rs("Iva"))
                Me.NoteArticolo = rs("NoteArticolo") & ""
                Me.DataScadenza = IIf(IsDBNull(rs("DataScadenza")), "", rs("DataScadenza"))
                Me.Giacenza = IIf(IsDBNull(rs("Giacenza")), 0, rs("Giacenza"))
                Me.ScortaMinima = IIf(IsDBNull(rs("ScortaMinima")), 0, rs("ScortaMinima"))
                Me.Sconto1 = IIf(IsDBNull(rs("Sconto1")), 0, rs("Sconto1"))
                Me.CodiceArticolo = "" & rs("CodiceArticolo")
                rs.Close()
                rs = Nothing
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
                End If
            End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the fields from the first article where NomeCampo matches, following the value rules
    ''' of EsistenzaArticolo. A second query then applies any promotion valid at the current time.
    ''' When no article matches, the fields are left unchanged.
    ''' </summary>
    Public Sub CercaArticolo(ByVal NomeCampo As String, Optional ByVal ValoreStringa As String = "", Optional ByVal ValoerNum As Long = 0)
        Dim cmd As OleDbCommand, rs As OleDbDataReader, myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        ValoreStringa = Replace(ValoreStringa, "'", "''")
        ' The LEFT JOINs keep the article even when its position or category codes point at
        ' nothing; in that case PosMag and the category descriptions come back Null and are stored
        ' as "". Magazzino RIGHT JOIN does the same for the warehouse.
        strsql = " SELECT Articoli.*, PosizioneMagazzino.Descrizione as PosMag, " & _
                " Categoria_Merceologica.Descrizione_Categoria, SottoCategoria_Merc.Descrizione_Sottocategoria,  " & _
                " Magazzino.Descrizione as DescMag FROM Magazzino RIGHT JOIN (((Articoli LEFT JOIN " & _
                " PosizioneMagazzino ON Articoli.RcodPosizMagazzino = PosizioneMagazzino.CodPosizioneMagazzino) " & _
                " LEFT JOIN Categoria_Merceologica ON Articoli.RcodCatMerceologica = " & _
                " Categoria_Merceologica.Codice_Categoria) LEFT JOIN SottoCategoria_Merc ON " & _
                " Articoli.RcodSottoCatMerceologica = SottoCategoria_Merc.Codice_Sottocategoria) ON  " & _
                " Magazzino.CodMagazzino = Articoli.RcodMagazzino WHERE 1=1 "

        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = '" & ValoreStringa & "'"
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        rs.Read()
        ' Only the first matching row is read, even if NomeCampo matches several articles.
        If rs.HasRows Then
            With rs
                Me.CodArticolo = IIf(IsDBNull(rs("codarticolo")), 0, rs("codarticolo"))
                Me.Descrizione = rs("Descrizione") & ""
                Me.CodiceBarre = rs("CodiceBarre") & ""
                Me.RcodPosizMagazzino = IIf(IsDBNull(rs("RcodPosizMagazzino")), 0, rs("RcodPosizMagazzino"))
                Me.UnitaMisura = rs("UnitaMisura") & ""
                Me.Peso = IIf(IsDBNull(rs("Peso")), 0, rs("Peso"))
                Me.Capienza = rs("Capienza") & ""
                Me.RcodCatmerceologica = IIf(IsDBNull(rs("RcodCatmerceologica")), 0, rs("RcodCatmerceologica"))
                Me.RcodSottoCatMerceologica = IIf(IsDBNull(rs("RcodSottoCatMerceologica")), 0, rs("RcodSottoCatMerceologica"))
                Me.DataInserimento = IIf(IsDBNull(rs("DataInserimento")), "", rs("DataInserimento"))
                Me.DataUltimaModifica = IIf(IsDBNull(rs("DataUltimaModifica")), "", rs("DataUltimaModifica"))
                Me.RcodFornitore = IIf(IsDBNull(rs("RcodFornitore")), 0, rs("RcodFornitore"))
                Me.PrezzoAcquisto = IIf(IsDBNull(rs("PrezzoAcquisto")), 0, rs("PrezzoAcquisto"))
                Me.RicaricoBase = IIf(IsDBNull(rs("RicaricoBase")), 0, rs("RicaricoBase"))
                Me.PrezzoVendita = IIf(IsDBNull(rs("PrezzoVendita")), 0, rs("PrezzoVendita"))
                Me.Iva = IIf(IsDBNull(rs("Iva")), 0, rs("Iva"))
                Me.NoteArticolo = rs("NoteArticolo") & ""
                Me.DataScadenza = IIf(IsDBNull(rs("DataScadenza")), "", rs("DataScadenza"))
                Me.Giacenza = IIf(IsDBNull(rs("Giacenza")), 0, rs("Giacenza"))
                Me.ScortaMinima = IIf(IsDBNull(rs("ScortaMinima")), 0, rs("ScortaMinima"))
                Me.Novita = rs("Novita")
                Me.Web = rs("web")
                ' Sconto1 from Articoli is stored first. The promotion query below overwrites it
                ' when an active promotion exists.
                Me.Sconto1 = IIf(IsDBNull(rs("Sconto1")), 0, rs("Sconto1"))
                Me.Listino1 = IIf(IsDBNull(rs("Listino1")), 0, rs("Listino1"))
                Me.Listino2 = IIf(IsDBNull(rs("Listino2")), 0, rs("Listino2"))
                Me.Listino3 = IIf(IsDBNull(rs("Listino3")), 0, rs("Listino3"))
                Me.Listino4 = IIf(IsDBNull(rs("Listino4")), 0, rs("Listino4"))
                Me.Listino5 = IIf(IsDBNull(rs("Listino5")), 0, rs("Listino5"))
                Me.Listino6 = IIf(IsDBNull(rs("Listino6")), 0, rs("Listino6"))
                Me.RcodMagazzino = IIf(IsDBNull(rs("RcodMagazzino")), 0, rs("RcodMagazzino"))
                Me.PosizioneMagazzino = rs("PosMag") & ""
                Me.CategoriaMerceologica = rs("Descrizione_Categoria") & ""
                Me.SottoCategoriaMerceologica = rs("Descrizione_Sottocategoria") & ""
                Me.Magazzino = rs("DescMag") & ""
                Me.CodiceArticolo = "" & rs("CodiceArticolo")
                rs.Close()
                rs = Nothing
            End With
        End If
        ' Finds a promotion whose dal..al range contains now. The WHERE clause drops rows where
        ' dal or al is Null, so a row comes back only while a promotion is active. When several
        ' overlap, only the first row returned is used.
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        strsql = "SELECT  sconti_E_Promozioni.sconto1, sconti_E_Promozioni.sconto2, " & _
                " sconti_E_Promozioni.PrezzoFisso FROM sconti_E_Promozioni RIGHT JOIN Articoli ON  " & _
                " sconti_E_Promozioni.RcodArticolo = Articoli.CodArticolo WHERE now between dal and al "
        ' The same NomeCampo condition is applied again so that the promotion belongs to the
        ' article just loaded.
        If NomeCampo <> "" Then
            If ValoreStringa <> "" Then
                strsql = strsql & " and " & NomeCampo & " = '" & ValoreStringa & "'"
            Else
                strsql = strsql & " and " & NomeCampo & " = " & ValoerNum & ""
            End If
        End If
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        rs.Read()
        ' With no active promotion, Sconto1 keeps the article's value, while Sconto2 and
        ' PrezzoFisso keep whatever they held before this call.
        If Not rs.HasRows Then
            rs.Close()
        Else
            With rs
                Me.Sconto1 = IIf(IsDBNull(rs("Sconto1")), 0, rs("Sconto1"))
                Me.Sconto2 = IIf(IsDBNull(rs("Sconto2")), 0, rs("Sconto2"))
                Me.PrezzoFisso = IIf(IsDBNull(rs("PrezzoFisso")), 0, rs("PrezzoFisso"))
                rs.Close()
                rs = Nothing
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
                End If
            End With
        End If

    End Sub
    ''' <summary>
    ''' Rewrites every column of one article from the fields. A zero or empty field becomes Null,
    ''' Giacenza becomes 0, and Novita and Web are always written. The object should therefore be
    ''' filled completely, for example by CercaArticolo, before it is edited and saved.
    ''' </summary>
    Public Sub Modifica(ByVal codArticolo As Long)

        Dim cmd As OleDbCommand
        Dim strcampo As String
        strsql = "update Articoli SET "

        ' Descrizione is the only clause with no leading comma and the only one skipped when
        ' empty, and every later clause starts with a comma. The statement is therefore only well
        ' formed when Descrizione is set.
        If Descrizione <> "" Then
            ' Quote doubling writes back into the field itself. After this call "O'Neil" is held
            ' as "O''Neil", and a second Modifica would double the quotes again.
            Descrizione = Replace(Descrizione, "'", "''")
            strcampo = "Descrizione"
            strsql &= strcampo & "='" & Descrizione & "'"
        End If
        If CodiceBarre <> "" Then
            CodiceBarre = Replace(CodiceBarre, "'", "''")
            strcampo = "CodiceBarre"
            strsql &= "," & strcampo & "='" & CodiceBarre & "'"
        Else
            strsql &= ",CodiceBarre=Null"
        End If
        If CodiceArticolo <> "" Then
            CodiceArticolo = Replace(CodiceArticolo, "'", "''")
            strcampo = "CodiceArticolo"
            strsql &= "," & strcampo & "='" & CodiceArticolo & "'"
        Else
            strsql &= ",CodiceArticolo=Null"
        End If

        If RcodPosizMagazzino <> 0 Then
            strcampo = "RcodPosizMagazzino"
            ' Numbers are joined as quoted text through the current culture's conversion. For
            ' example, Peso 12.5 becomes '12,5' under a culture that uses a comma for decimals,
            ' and Access then converts that text to the column type.
            strsql &= "," & strcampo & "='" & RcodPosizMagazzino & "'"
        Else
            strsql &= ",RcodPosizMagazzino=Null"
        End If
        If RcodMagazzino <> 0 Then
            strcampo = "RcodMagazzino"
            strsql &= "," & strcampo & "='" & RcodMagazzino & "'"
        Else
            strsql &= ",RcodMagazzino=Null"
        End If
        If Sconto1 <> 0 Then
            strcampo = "Sconto1"
            strsql &= "," & strcampo & "='" & Sconto1 & "'"
        Else
            strsql &= ",Sconto1=Null"
        End If
        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            strcampo = "UnitaMisura"
            strsql &= "," & strcampo & "='" & UnitaMisura & "'"
        Else
            strsql &= ",UnitaMisura=Null"
        End If
        If Peso <> 0 Then
            strcampo = "Peso"
            strsql &= "," & strcampo & "='" & Peso & "'"
        Else
            strsql &= ",Peso=Null"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            strcampo = "Capienza"
            strsql &= "," & strcampo & "='" & Capienza & "'"
        Else
            strsql &= ",Capienza=Null"
        End If
        If RcodCatmerceologica <> 0 Then
            strcampo = "RcodCatmerceologica"
            strsql &= "," & strcampo & "='" & RcodCatmerceologica & "'"
        Else
            strsql &= ",RcodCatmerceologica=Null"
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strcampo = "RcodSottoCatMerceologica"
            strsql &= "," & strcampo & "='" & RcodSottoCatMerceologica & "'"
        Else
            strsql &= ",RcodSottoCatMerceologica=Null"
        End If
        If DataInserimento <> "" Then
            strcampo = "DataInserimento"
            strsql &= "," & strcampo & "='" & Replace(DataInserimento, "'", "''") & "'"
        Else
            strsql &= ",DataInserimento=Null"
        End If
        If DataUltimaModifica <> "" Then
            strcampo = "DataUltimaModifica"
            strsql &= "," & strcampo & "='" & Replace(DataUltimaModifica, "'", "''") & "'"
        Else
            strsql &= ",DataUltimaModifica=Null"
        End If
        If RcodFornitore <> 0 Then
            strcampo = "RcodFornitore"
            strsql &= "," & strcampo & "='" & RcodFornitore & "'"
        Else
            strsql &= ",RcodFornitore=Null"
        End If
        If PrezzoAcquisto <> 0 Then
            strcampo = "PrezzoAcquisto"
            strsql &= "," & strcampo & "='" & PrezzoAcquisto & "'"
        Else
            strsql &= ",PrezzoAcquisto=Null"
        End If
        If RicaricoBase <> 0 Then
            strcampo = "RicaricoBase"
            strsql &= "," & strcampo & "='" & RicaricoBase & "'"
        Else
            strsql &= ",RicaricoBase=Null"
        End If
        If PrezzoVendita <> 0 Then
            strcampo = "PrezzoVendita"
            strsql &= "," & strcampo & "='" & PrezzoVendita & "'"
        Else
            strsql &= ",PrezzoVendita=Null"
        End If
        If Iva <> 0 Then
            strcampo = "Iva"
            strsql &= "," & strcampo & "='" & Iva & "'"
        Else
            strsql &= ",Iva=Null"
        End If
        If NoteArticolo <> "" Then
            NoteArticolo = Replace(NoteArticolo, "'", "''")
            strcampo = "NoteArticolo"
            strsql &= "," & strcampo & "='" & NoteArticolo & "'"
        Else
            strsql &= ",NoteArticolo=Null"
        End If
        If DataScadenza <> "" Then
            strcampo = "DataScadenza"
            strsql &= "," & strcampo & "='" & Replace(DataScadenza, "'", "''") & "'"
        Else
            strsql &= ",DataScadenza=Null"
        End If
        ' Giacenza is the one numeric field that falls back to 0 rather than Null, which keeps the
        ' stock column numeric.
        If Giacenza <> 0 Then
            strcampo = "Giacenza"
            strsql &= "," & strcampo & "='" & Giacenza & "'"
        Else
            strsql &= ",Giacenza=0"
        End If
        If ScortaMinima <> 0 Then
            strcampo = "ScortaMinima"
            strsql &= "," & strcampo & "='" & ScortaMinima & "'"
        Else
            strsql &= ",ScortaMinima=Null"
        End If
        If Listino1 <> 0 Then
            strcampo = "listino1"
            strsql &= "," & strcampo & "='" & Listino1 & "'"
        Else
            strsql &= ",listino1=Null"
        End If
        If Listino2 <> 0 Then
            strcampo = "listino2"
            strsql &= "," & strcampo & "='" & Listino2 & "'"
        Else
            strsql &= ",listino2=Null"
        End If
        If Listino3 <> 0 Then
            strcampo = "listino3"
            strsql &= "," & strcampo & "='" & Listino3 & "'"
        Else
            strsql &= ",listino3=Null"
        End If
        If Listino4 <> 0 Then
            strcampo = "listino4"
            strsql &= "," & strcampo & "='" & Listino4 & "'"
        Else
            strsql &= ",listino4=Null"
        End If
        If Listino5 <> 0 Then
            strcampo = "listino5"
            strsql &= "," & strcampo & "='" & Listino5 & "'"
        Else
            strsql &= ",listino5=Null"
        End If
        If Listino6 <> 0 Then
            strcampo = "listino6"
            strsql &= "," & strcampo & "='" & Listino6 & "'"
        Else
            strsql &= ",listino6=Null"
        End If

        ' Concatenating True gives the text True, which Access reads as a boolean literal.
        If Novita = True Then
            strcampo = "Novita"
            strsql &= "," & strcampo & "=" & True & ""
        Else
            strsql &= ",Novita=" & False
        End If

        If Web = True Then
            strcampo = "web"
            strsql &= "," & strcampo & "=" & True & ""
        Else
            strsql &= ",web=" & False
        End If

        ' The row is picked by the parameter, not by the CodArticolo field, so the fields can be
        ' copied onto another article.
        strsql &= " where codarticolo = " & codArticolo
        Dim cmd1 As New OleDbCommand(strsql, myconnection)
        cmd1.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Removes an article together with its image folder, its TipologieRighe rows and its
    ''' ProdottiCorrelati links in both directions, and records its code in ArticoliCancellati.
    ''' </summary>
    Public Sub CancellaArticolo(ByVal codArticolo As String)
        Dim cmd As OleDbCommand
        ' GetFullPath resolves any ".." in the code. The folder is deleted only when the result
        ' stays strictly inside imgArt: a code of "..\x" resolves outside and is skipped, and an
        ' empty code resolves to imgArt itself with equal length and is skipped as well.
        Dim cartellaImmagini As String = System.IO.Path.GetFullPath(Application.StartupPath & "\imgArt\")
        Dim cartellaArticolo As String = System.IO.Path.GetFullPath(cartellaImmagini & codArticolo)
        If cartellaArticolo.StartsWith(cartellaImmagini, StringComparison.OrdinalIgnoreCase) AndAlso cartellaArticolo.Length > cartellaImmagini.Length AndAlso My.Computer.FileSystem.DirectoryExists(cartellaArticolo) Then
            ' The folder goes to the Recycle Bin, and a dialog is shown only if an error occurs.
            My.Computer.FileSystem.DeleteDirectory(cartellaArticolo, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
        End If
        strsql = "DELETE * From Articoli where codarticolo = ?"
        cmd = New OleDbCommand(strsql, myconnection)
        ' OleDb binds "?" placeholders by position, so the name given to AddWithValue has no
        ' effect. Each statement has exactly one placeholder.
        cmd.Parameters.AddWithValue("?", codArticolo)
        cmd.ExecuteNonQuery()
        ' The code is logged right after the delete, so ArticoliCancellati holds every article
        ' removed through this method.
        strsql = "insert INTO ArticoliCancellati (Rcodarticolo) values(?)"
        cmd = New OleDbCommand(strsql, myconnection)
        cmd.Parameters.AddWithValue("?", codArticolo)
        cmd.ExecuteNonQuery()
        strsql = "DELETE * From TipologieRighe where Rcodarticolo = ?"
        cmd = New OleDbCommand(strsql, myconnection)
        cmd.Parameters.AddWithValue("?", codArticolo)
        cmd.ExecuteNonQuery()
        strsql = "DELETE * From ProdottiCorrelati where Rcodarticolo = ?"
        cmd = New OleDbCommand(strsql, myconnection)
        cmd.Parameters.AddWithValue("?", codArticolo)
        cmd.ExecuteNonQuery()
        ' Links are stored in both directions, so the article is removed both as the owner and as
        ' the related product.
        strsql = "DELETE * From ProdottiCorrelati where RcodArticoloCorrelato = ?"
        cmd = New OleDbCommand(strsql, myconnection)
        cmd.Parameters.AddWithValue("?", codArticolo)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Inserts a row built from the fields and returns the new CodArticolo, after adding zero-stock
    ''' Giacenze rows for it. Descrizione is always written. Every other field is included only when
    ''' non-zero or non-empty, so the table's defaults apply to the rest.
    ''' </summary>
    Public Function InserisciArticolo() As Long

        ' As in Modifica, quote doubling rewrites Descrizione, UnitaMisura and Capienza in place.
        Descrizione = Replace(Descrizione, "'", "''")
        Dim campi As String = "Descrizione", insInto As OleDbCommand, ulcod As Long
        Dim valori As String = "'" & Descrizione & "'"
        If CodiceBarre <> "" Then
            campi &= ",CodiceBarre"
            valori &= ",'" & Replace(CodiceBarre, "'", "''") & "'"
        End If
        If RcodPosizMagazzino <> 0 Then
            campi &= ",RcodPosizMagazzino"
            valori &= "," & RcodPosizMagazzino & ""
        End If
        If RcodMagazzino <> 0 Then
            campi &= ",RcodMagazzino"
            valori &= "," & RcodMagazzino & ""
        End If
        If CodiceArticolo <> "" Then
            campi &= ",CodiceArticolo"
            valori &= ",'" & Replace(CodiceArticolo, "'", "''") & "'"
        End If
        If UnitaMisura <> "" Then
            UnitaMisura = Replace(UnitaMisura, "'", "''")
            campi &= ",UnitaMisura"
            valori &= ",'" & UnitaMisura & "'"
        End If
        If Peso <> 0 Then
            campi &= ",Peso"
            valori &= ",'" & Peso & "'"
        End If
        If Capienza <> "" Then
            Capienza = Replace(Capienza, "'", "''")
            campi &= ",Capienza"
            valori &= ",'" & Capienza & "'"
        End If
        If RcodCatmerceologica <> 0 Then
            campi &= ",RcodCatmerceologica"
            valori &= "," & RcodCatmerceologica & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            campi &= ",RcodSottoCatMerceologica"
            valori &= "," & RcodSottoCatMerceologica & ""
        End If
        ' cdate converts the text inside Access, so the date text must be in a form that Access
        ' can parse.
        If DataInserimento <> "" Then
            campi &= ",DataInserimento"
            valori &= ",cdate('" & Replace(DataInserimento, "'", "''") & "')"
        End If
        If DataUltimaModifica <> "" Then
            campi &= ",DataUltimaModifica"
            valori &= ",cdate('" & Replace(DataUltimaModifica, "'", "''") & "')"
        End If
        If RcodFornitore <> 0 Then
            campi &= ",RcodFornitore"
            valori &= ",'" & RcodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            campi &= ",PrezzoAcquisto"
            valori &= ",'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            campi &= ",RicaricoBase"
            valori &= ",'" & RicaricoBase & "'"
        End If
        If PrezzoVendita <> 0 Then
            campi &= ",PrezzoVendita"
            valori &= ",'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            campi &= ",Iva"
            valori &= ",'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            campi &= ",NoteArticolo"
            valori &= ",'" & Replace(NoteArticolo, "'", "''") & "'"
        End If
        If DataScadenza <> "" Then
            campi &= ",DataScadenza"
            valori &= ",cdate('" & Replace(DataScadenza, "'", "''") & "')"
        End If
        If Giacenza <> 0 Then
            campi &= ",Giacenza"
            valori &= ",'" & Giacenza & "'"
        End If
        If ScortaMinima <> 0 Then
            campi &= ",ScortaMinima"
            valori &= ",'" & ScortaMinima & "'"
        End If
        If Listino1 <> 0 Then
            campi &= ",Listino1"
            valori &= ",'" & Listino1 & "'"
        End If
        If Listino2 <> 0 Then
            campi &= ",Listino2"
            valori &= ",'" & Listino2 & "'"
        End If
        If Listino3 <> 0 Then
            campi &= ",Listino3"
            valori &= ",'" & Listino3 & "'"
        End If
        If Listino4 <> 0 Then
            campi &= ",Listino4"
            valori &= ",'" & Listino4 & "'"
        End If
        If Listino5 <> 0 Then
            campi &= ",Listino5"
            valori &= ",'" & Listino5 & "'"
        End If
        If Listino6 <> 0 Then
            campi &= ",Listino6"
            valori &= ",'" & Listino6 & "'"
        End If

        ' Novita and Web are always included, with False as the value when they are not set.
        If Novita = True Then
            campi &= ",novita"
            valori &= "," & True & ""
        Else
            campi &= ",novita"
            valori &= "," & False & ""
        End If

        If Web = True Then
            campi &= ",web"
            valori &= "," & True & ""
        Else
            campi &= ",web"
            valori &= "," & False & ""
        End If

        strsql = "insert into Articoli (" & campi & ")values(" & valori & ")"
        insInto = New OleDbCommand(strsql, myconnection)
        insInto.ExecuteNonQuery()

        Dim recInserito As OleDbCommand
        ' @@IDENTITY returns the last autonumber created on this connection. It must run straight
        ' after the insert and before InserisciRigaGiacenze adds its own rows.
        recInserito = New OleDbCommand("SELECT@@IDENTITY", myconnection)
        ulcod = CInt(recInserito.ExecuteScalar)

        ' Gives the new article a zero-stock row in every warehouse, which the stock queries that
        ' INNER JOIN Giacenze rely on to list it.
        InserisciRigaGiacenze(ulcod)
        Return ulcod
    End Function
    ''' <summary>
    ''' Sets the same RcodTipologia on every Giacenze row of the article in all warehouses, and 0
    ''' clears it to NULL.
    ''' </summary>
    Public Sub ModificaRigaGiacenzeperTipologia(ByVal rCodarticolo As Long, ByVal RcodTipologia As Long)
        If RcodTipologia = 0 Then
            strsql = "UPDATE Giacenze set rcodTipologia=NULL WHERE Rcodarticolo=" & rCodarticolo
        Else
            strsql = "UPDATE Giacenze set rcodTipologia=" & RcodTipologia & " WHERE Rcodarticolo=" & rCodarticolo
        End If

        Dim cmd1 As New OleDbCommand(strsql, myconnection)
        cmd1.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Adds one Giacenze row with quantity 0 for each row of Magazzino. With three warehouses,
    ''' article 57 gets three rows, (57,1,0), (57,2,0) and (57,3,0) if those are the codes. With no
    ''' warehouses, nothing is inserted.
    ''' </summary>
    Public Sub InserisciRigaGiacenze(ByVal Codarticolo As Long, Optional ByVal RcodTipologia As Long = 0)
        Dim insInto As OleDbCommand
        Dim rs As OleDbDataReader
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select CodMagazzino from Magazzino "
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        While rs.Read()
            ' RcodTipologia is written only when non-zero; otherwise the column is left out and
            ' receives its default.
            If RcodTipologia <> 0 Then
                strsql = "insert into giacenze (RcodArticolo,RcodMagazzino,giacenza,RcodTipologia)values(" & Codarticolo & "," & rs("codMagazzino") & "," & 0 & "," & RcodTipologia & ")"
            Else
                strsql = "insert into giacenze (RcodArticolo,RcodMagazzino,giacenza)values(" & Codarticolo & "," & rs("codMagazzino") & "," & 0 & ")"
            End If
            insInto = New OleDbCommand(strsql, myconnection)
            insInto.ExecuteNonQuery()
        End While
        rs.Close()
    End Sub
    ''' <summary>
    ''' Returns the highest CodArticolo. An empty table gives a Null max, which becomes 0.
    ''' </summary>
    Public Function RestituisciUltimoCOdarticolo() As Long
        Dim rs As OleDbDataReader, cmd As OleDbCommand, ret As Long
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select max(codarticolo) as numero from articoli "
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        rs.Read()
        If rs.HasRows Then
            ret = IIf(IsDBNull(rs("Numero")), 0, rs("Numero"))
        End If
        rs.Close()
        Return ret
    End Function
    ''' <summary>
    ''' Counts the articles whose barcode is not Null and adds one, so 40 such articles give 41.
    ''' count never returns Null, so the result is at least 1, and empty-string barcodes are counted
    ''' as well.
    ''' </summary>
    Public Function RestituisciCountCOdiciBarre() As Long
        Dim rs As OleDbDataReader, cmd As OleDbCommand, ret As Long
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select count(CodiceBarre) +1 as Numero from Articoli where isnull(codiceBarre) = false "
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        rs.Read()
        If rs.HasRows Then
            ret = IIf(IsDBNull(rs("Numero")), 0, rs("Numero"))
        End If
        rs.Close()
        Return ret
    End Function
    ''' <summary>
    ''' Returns the articles as a DataTable sorted by description. Unlike RestituisciNumeroArticoli,
    ''' this adds AND itself, so filtro is a bare condition: "Giacenza &gt; 0" becomes "where 1 = 1
    ''' AND Giacenza &gt; 0".
    ''' </summary>
    Public Function DT_Articoli(Optional ByVal filtro As String = "") As DataTable
        Dim dta As OleDbDataAdapter, dt As New DataTable

        strsql = "SELECT * FROm Articoli where  1 = 1 "
        If filtro <> "" Then
            strsql &= " AND " & filtro
        End If
        ' The code fields add equality filters when non-zero, so they must be cleared to 0 before
        ' a search that should not use them.
        If RcodCatmerceologica <> 0 Then
            strsql &= " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        End If
        If RcodMagazzino <> 0 Then
            strsql &= " and RcodMagazzino = " & RcodMagazzino & ""
        End If
        If RcodPosizMagazzino <> 0 Then
            strsql &= " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        End If
        If RcodSottoCatMerceologica <> 0 Then
            strsql &= " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        End If
        ' Web filters only when True, so this method cannot select only the articles that are not
        ' on the web.
        If Web = True Then
            strsql &= " and web = " & True & ""
        End If
        strsql &= " Order by Descrizione"
        dta = New OleDbDataAdapter(strsql, myconnection)
        dta.Fill(dt)
        Return dt
    End Function
    ''' <summary>
    ''' Lists the articles linked to one supplier through Forniture, in the same column layout as
    ''' CaricaListaArticoli without the Iva and Giacenza columns. An article with several Forniture
    ''' rows for that supplier appears once for each row.
    ''' </summary>
    Public Sub CaricaListaArticoliFornitore(ByVal lst As ListView, ByVal RcodFornitore As Integer, ByVal FRM As Form)
        Dim cmd As OleDbCommand, rs As OleDbDataReader
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Articoli.ListaArticoli
        lst.Items.Clear()
        lst.Columns.Add(My.Resources._FRM_Articoli.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Descrizione, 135, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.CodiceArticolo, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Codicebarre, 95, HorizontalAlignment.Left)
        Dim myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        strsql = "SELECT Articoli.CodArticolo, Articoli.Descrizione, Articoli.CodiceArticolo,CodiceBarre  " & _
                " FROM Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo " & _
                " WHERE Forniture.RCodFornitore= " & RcodFornitore & " order by Descrizione "
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        While rs.Read()
            ' The hidden first column holds CodArticolo, which callers read back to identify the
            ' selected row.
            myitem = lst.Items.Add(rs("CodArticolo"))
            ImTxt = myitem.SubItems.Add(rs("Descrizione") & "")
            ImTxt = myitem.SubItems.Add(rs("CodiceArticolo") & "")
            ImTxt = myitem.SubItems.Add(rs("CodiceBarre") & "")
        End While
        rs.Close()
    End Sub
    ''' <summary>
    ''' Fills the ListView with the articles that match the filter fields, with summed stock, and
    ''' then appends the matching articles from the second database. Items.Clear runs first, so the
    ''' list holds only this search.
    ''' </summary>
    Public Sub CaricaListaArticoli(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        Dim cmd As OleDbCommand, rs As OleDbDataReader, myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Articoli.ListaArticoli
        lst.Items.Clear()
        lst.Columns.Add(My.Resources._FRM_Articoli.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Descrizione, 135, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.CodiceArticolo, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Codicebarre, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Articoli.Iva, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._FRM_Articoli.Giacenza, 75, HorizontalAlignment.Right)
        ' Each active code filter is added to the GROUP BY through txtCampi so that the HAVING
        ' clause below can name it. For example, RcodCatmerceologica 3 gives "GROUP BY
        ' RcodCatmerceologica, Articoli.Descrizione ..." and later "HAVING 1= 1 and
        ' RcodCatmerceologica = 3".
        Dim txtCampi As String = ""
        If RcodCatmerceologica <> 0 Then
            txtCampi = txtCampi & "  RcodCatmerceologica,"
        End If
        If RcodMagazzino <> 0 Then
            txtCampi = txtCampi & "  giacenze.RcodMagazzino,"
        End If
        If RcodPosizMagazzino <> 0 Then
            txtCampi = txtCampi & "  RcodPosizMagazzino,"
        End If
        If RcodSottoCatMerceologica <> 0 Then
            txtCampi = txtCampi & "  RcodSottoCatMerceologica,"
        End If

        Dim STR As String = "SELECT Articoli.Descrizione, Articoli.CodiceArticolo, Articoli.CodArticolo, " & _
                " Articoli.PrezzoVendita, Articoli.Iva, Articoli.Giacenza, Articoli.CodiceBarre, Sum(Giacenze.Giacenza) " & _
                " AS SommaDiGiacenza, Giacenze.RcodMagazzino " & _
                " FROM Articoli LEFT JOIN Giacenze ON Giacenze.RcodArticolo = " & _
                " Articoli.CodArticolo GROUP BY " & txtCampi & " Articoli.Descrizione, Articoli.CodiceArticolo, Articoli.CodArticolo, " & _
                " Articoli.PrezzoVendita, Articoli.Iva, Articoli.Giacenza, Articoli.CodiceBarre, 1, Giacenze.RcodMagazzino "

        ' The INNER JOIN leaves out any article with no Giacenze row. The sum covers all
        ' warehouses unless RcodMagazzino adds a warehouse filter.
        STR = "SELECT Articoli.Descrizione, Articoli.CodiceArticolo, Articoli.CodArticolo, " & _
                " Articoli.PrezzoVendita, Articoli.Iva, Articoli.Giacenza, Articoli.CodiceBarre, " & _
                " Sum(Giacenze.Giacenza) AS SommaDiGiacenza FROM Giacenze INNER JOIN Articoli ON " & _
                " Giacenze.RcodArticolo = Articoli.CodArticolo GROUP BY " & txtCampi & " Articoli.Descrizione, " & _
                " Articoli.CodiceArticolo, Articoli.CodArticolo, Articoli.PrezzoVendita, Articoli.Iva, " & _
                " Articoli.Giacenza, Articoli.CodiceBarre  HAVING 1= 1 "

        If Me.CodiceArticolo <> "" Then STR &= " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        If Me.CodiceBarre <> "" Then STR &= " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        If Me.DataScadenza <> "" Then STR &= " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        ' Descrizione is matched as a substring here, so "vite" also finds "Viteria". In
        ' AggiuntiArticoliNero the match is exact.
        If Me.Descrizione <> "" Then STR &= " and Descrizione like '%" & Replace(Me.Descrizione, "'", "''") & "%'"
        If Me.Giacenza <> 0 Then STR &= " and Giacenza = " & Giacenza & ""
        If Me.Iva <> 0 Then STR &= " and Iva = " & Iva & ""
        If Me.Peso <> 0 Then STR &= " and Peso = '" & Me.Peso & "'"
        If Me.PrezzoAcquisto <> 0 Then STR &= " and PrezzoAcquisto = '" & Me.PrezzoAcquisto & "'"
        If Me.PrezzoVendita <> 0 Then STR &= " and PrezzoVendita ='" & Me.PrezzoVendita & "'"
        If Me.RcodCatmerceologica <> 0 Then STR &= " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        If Me.RcodFornitore <> 0 Then STR &= " and RcodFornitore = " & RcodFornitore & ""
        If Me.RcodMagazzino <> 0 Then STR &= " and giacenze.RcodMagazzino = " & RcodMagazzino & ""
        If Me.RcodPosizMagazzino <> 0 Then STR &= " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        If Me.RcodSottoCatMerceologica <> 0 Then STR &= " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        If Me.RicaricoBase <> 0 Then STR &= " and RicaricoBase = " & RicaricoBase & ""
        If Me.ScortaMinima <> 0 Then STR &= " and ScortaMinima = " & ScortaMinima & ""
        If Me.UnitaMisura <> "" Then STR &= " and UnitaMisura = '" & Replace(Me.UnitaMisura, "'", "''") & "'"
        STR &= " Order by articoli.descrizione "

        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = STR
        cmd.Connection = myconnection
        rs = cmd.ExecuteReader()
        With rs
            While rs.Read()
                myitem = lst.Items.Add(rs("CodArticolo"))
                ImTxt = myitem.SubItems.Add(rs("Descrizione") & "")
                ImTxt = myitem.SubItems.Add(rs("CodiceArticolo") & "")
                ImTxt = myitem.SubItems.Add(rs("CodiceBarre") & "")
                ' Iva and the summed stock fall back to 0 when Null, so the numeric columns are
                ' never blank.
                ImTxt = myitem.SubItems.Add(IIf(IsDBNull(rs("IVA")), 0, rs("IVA")))
                ImTxt = myitem.SubItems.Add(IIf(IsDBNull(rs("SommaDiGiacenza")), 0, rs("SommaDiGiacenza")))
            End While
        End With
        rs.Close()
        'ricerca articoli su nero
        Dim PercorsoNero As String = RestituisciPErcorsoNero()
        If System.IO.File.Exists(PercorsoNero & "\Magazzino.accdb") Then
            AggiuntiArticoliNero(lst, FRM, , PercorsoNero & "\Magazzino.accdb")
        Else
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
            Else

            End If
        End If


    End Sub
    ''' <summary>
    ''' Appends to lst the articles from another Access file that match the same filter fields,
    ''' prefixing the key and the description with "*". Columns are not cleared or added, so the
    ''' list must already have the layout set by CaricaListaArticoli.
    ''' </summary>
    Public Sub AggiuntiArticoliNero(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "", Optional ByVal Database As String = "")
        Dim cmd As OleDbCommand, rs As OleDbDataReader, myitem As ListViewItem, ImTxt As ListViewItem.ListViewSubItem
        ' Database is the full path to the file. This connection is opened here and closed at the
        ' end, separately from myconnection.
        Dim Connection As String = Get_ConnectionString(Database, PassDb)
        Dim Conn As New OleDbConnection(Connection)
        Conn.Open()

        ' Every active filter field goes into the GROUP BY so that the HAVING conditions below can
        ' refer to it.
        Dim txtCampi As String = ""
        If CodiceArticolo <> "" Then
            txtCampi = txtCampi & " codiceArticolo,"
        End If

        If CodiceBarre <> "" Then
            txtCampi = txtCampi & "  CodiceBarre,"
        End If
        If DataScadenza <> "" Then
            txtCampi = txtCampi & "  DataScadenza,"
        End If
        If Descrizione <> "" Then
            txtCampi = txtCampi & "  Descrizione,"
        End If
        If Giacenza <> 0 Then
            txtCampi = txtCampi & "  Giacenza,"
        End If
        If Iva <> 0 Then
            txtCampi = txtCampi & "  Iva,"
        End If
        If Peso <> 0 Then
            txtCampi = txtCampi & "  Peso,"
        End If
        If PrezzoAcquisto <> 0 Then
            txtCampi = txtCampi & "  PrezzoAcquisto,"
        End If

        If PrezzoVendita <> 0 Then
            txtCampi = txtCampi & "  PrezzoVendita,"
        End If
        If RcodCatmerceologica <> 0 Then
            txtCampi = txtCampi & "  RcodCatmerceologica,"
        End If
        If RcodFornitore <> 0 Then
            txtCampi = txtCampi & "  RcodFornitore,"
        End If
        If RcodMagazzino <> 0 Then
            txtCampi = txtCampi & "  giacenze.RcodMagazzino,"
        End If
        If RcodPosizMagazzino <> 0 Then
            txtCampi = txtCampi & "  RcodPosizMagazzino,"
        End If

        If RcodSottoCatMerceologica <> 0 Then
            txtCampi = txtCampi & "  RcodSottoCatMerceologica,"
        End If
        If RicaricoBase <> 0 Then
            txtCampi = txtCampi & "  RicaricoBase,"
        End If
        If ScortaMinima <> 0 Then
            txtCampi = txtCampi & "  ScortaMinima,"
        End If
        If UnitaMisura <> "" Then
            txtCampi = txtCampi & "  UnitaMisura,"
        End If

        ' The LEFT JOIN keeps articles that have no Giacenze row, with a Null sum shown as 0.
        ' Grouping by RcodMagazzino gives one row per article and warehouse.
        Dim STR As String = "SELECT Articoli.Descrizione, Articoli.CodiceArticolo, Articoli.CodArticolo, " & _
                " Articoli.PrezzoVendita, Articoli.Iva, Articoli.Giacenza, Articoli.CodiceBarre, Sum(Giacenze.Giacenza) " & _
                " AS SommaDiGiacenza, Giacenze.RcodMagazzino " & _
                " FROM Articoli LEFT JOIN Giacenze ON Giacenze.RcodArticolo = " & _
                " Articoli.CodArticolo GROUP BY " & txtCampi & " Articoli.Descrizione, Articoli.CodiceArticolo, Articoli.CodArticolo, " & _
                " Articoli.PrezzoVendita, Articoli.Iva, Articoli.Giacenza, Articoli.CodiceBarre, 1, Giacenze.RcodMagazzino HAVING 1=1 "

        ' A non-zero MagazzinoScaricare limits the rows to that warehouse, in addition to any
        ' RcodMagazzino filter.
        If MagazzinoScaricare <> 0 Then
            STR &= " and Giacenze.RcodMagazzino=" & MagazzinoScaricare
        End If
        If Me.CodiceArticolo <> "" Then STR &= " and codiceArticolo = '" & Replace(CodiceArticolo, "'", "''") & "'"
        If Me.CodiceBarre <> "" Then STR &= " and CodiceBarre = '" & Replace(CodiceBarre, "'", "''") & "'"
        If Me.DataScadenza <> "" Then STR &= " and DataScadenza = cdate('" & Replace(DataScadenza, "'", "''") & "')"
        If Me.Descrizione <> "" Then STR &= " and Descrizione = '" & Replace(Me.Descrizione, "'", "''") & "'"
        If Me.Giacenza <> 0 Then STR &= " and Giacenza = " & Giacenza & ""
        If Me.Iva <> 0 Then STR &= " and Iva = " & Iva & ""
        If Me.Peso <> 0 Then STR &= " and Peso = '" & Me.Peso & "'"
        If Me.PrezzoAcquisto <> 0 Then STR &= " and PrezzoAcquisto = '" & Me.PrezzoAcquisto & "'"
        If Me.PrezzoVendita <> 0 Then STR &= " and PrezzoVendita ='" & Me.PrezzoVendita & "'"
        If Me.RcodCatmerceologica <> 0 Then STR &= " and RcodCatmerceologica = " & RcodCatmerceologica & ""
        If Me.RcodFornitore <> 0 Then STR &= " and RcodFornitore = " & RcodFornitore & ""
        If Me.RcodMagazzino <> 0 Then STR &= " and giacenze.RcodMagazzino = " & RcodMagazzino & ""
        If Me.RcodPosizMagazzino <> 0 Then STR &= " and RcodPosizMagazzino = " & RcodPosizMagazzino & ""
        If Me.RcodSottoCatMerceologica <> 0 Then STR &= " and RcodSottoCatMerceologica = " & RcodSottoCatMerceologica & ""
        If Me.RicaricoBase <> 0 Then STR &= " and RicaricoBase = " & RicaricoBase & ""
        If Me.ScortaMinima <> 0 Then STR &= " and ScortaMinima = " & ScortaMinima & ""
        If Me.UnitaMisura <> "" Then STR &= " and UnitaMisura = '" & Replace(Me.UnitaMisura, "'", "''") & "'"
        STR &= " Order by articoli.descrizione "
        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = STR
        cmd.Connection = Conn
        rs = cmd.ExecuteReader()
        With rs
            While rs.Read()
                ' The asterisk on the hidden key marks the row as coming from the second database.
                ' Any code that reads the key back must remove it before using it as a number.
                myitem = lst.Items.Add("*" & rs("CodArticolo"))
                ImTxt = myitem.SubItems.Add("*" & rs("Descrizione") & "")
                ImTxt = myitem.SubItems.Add(rs("CodiceArticolo") & "")
                ImTxt = myitem.SubItems.Add(rs("CodiceBarre") & "")
                ImTxt = myitem.SubItems.Add(IIf(IsDBNull(rs("IVA")), 0, rs("IVA")))
                ImTxt = myitem.SubItems.Add(IIf(IsDBNull(rs("SommaDiGiacenza")), 0, rs("SommaDiGiacenza")))
            End While
        End With
        rs.Close()
        Conn.Close()
        If Err.Number <> 0 Then
        Else

        End If
    End Sub
    ''' <summary>
    ''' Each instance opens its own connection from strConn at construction, so an instance is ready
    ''' to use as soon as it exists.
    ''' </summary>
    Public Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    ''' <summary>
    ''' Closes the shared connection. After this, every method that uses myconnection fails until a
    ''' new instance is created.
    ''' </summary>
    Public Sub ChiudiCOnnessione()
        myconnection.Close()
    End Sub
End Class
