' Previews, prints and exports the rows of a ListView that the caller places in Listview1. During
' printing, BeginPrint resets the counters, and then each PrintPage call draws the header, the
' rows and the optional grid, in that order. The header pass fills the Colonna x positions that
' the row and grid passes read. Pages break after 56 rows, and RigaArrivato carries the resume
' point between calls. The page-navigation handlers keep the zero-based Pagina and the one-based
' TXT_Pagina box in step, and InScrittura stops the box's own change handler from reacting to
' those updates. The toolbar's export command writes the visible columns to an HTML, text or XML
' file.
Imports System.Math
Public Class FRM_StampaListView
    ''' <summary>
    ''' Source of every header, row and exported value; all print and export methods read it, so it
    ''' must be set before the document is previewed, printed or exported.
    ''' </summary>
    Public Listview1 As ListView

    ''' <summary>
    ''' Number of pages closed by the 56-row break. It feeds the "Pagina:" footer, limits the title
    ''' to the first page, and bounds the page navigation.
    ''' </summary>
    Public PagineStampate As Int64 = 0
    ''' <summary>
    ''' Index of the first ListView row to draw on the next PrintPage call.
    ''' </summary>
    Public RigaArrivato As Int64 = 0
    ''' <summary>
    ''' Rows already placed on the current page; it also sets each row's vertical offset below the
    ''' top margin.
    ''' </summary>
    Public RighePerPagina As Int64
    Public ColonneCanGrow As String
    Public RIgaFinale As String
    ''' <summary>
    ''' When False, PrintPage skips DisegniaGriglia and no frame or column lines are drawn.
    ''' </summary>
    Public VisualizzaGriglia As Boolean = True
    Dim Zoom As Double
    ''' <summary>
    ''' Zero-based page shown in the preview, while TXT_Pagina shows it one-based.
    ''' </summary>
    Dim Pagina As Int64 = 0
    ''' <summary>
    ''' Raised while code writes TXT_Pagina, so TXT_Pagina_TextChanged ignores those writes and
    ''' reacts only to typing.
    ''' </summary>
    Dim InScrittura As Boolean
    Dim CanGrow(50) As Boolean
    Public Titolo As String
    ''' <summary>
    ''' Left x of each column by column index, written by InserisciIntestazione and read by the row
    ''' and grid passes. Hidden columns (width 0) are not written.
    ''' </summary>
    Dim Colonna(100) As Int64
    Dim DimensioneColonna As Integer
    Dim NumCol As Integer
    Dim PrintFOnt As New Font("Courier New", 10)
    Dim PrintTitolo As New Font("Courier New", 12)
    Dim PrintFOntIntestazione As New Font("Courier New", 10, FontStyle.Bold)
    Dim spazio As String = "  "



#Region " Gestione Stampa "



    ' Each run of the document (the preview's, then the printer's) begins from the first row and page.
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        RigaArrivato = 0
        RighePerPagina = 0
        PagineStampate = 0
    End Sub

    ' Disegna il documento e lo stampa
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage


        ' Red rule at y 90, just under the header cells, which sit at y 70 with a height of 15.
        e.Graphics.DrawLine(Pens.Red, e.MarginBounds.Left, 90, e.MarginBounds.Right, 90)

        'Inserisco Spazio per la intestazione righe
        Dim spazio As String = "  "
        Dim Numero As Integer
        Numero = Listview1.Columns.Count - 1
        Select Case Numero

            Case 3, 4
                spazio = "     "
            Case 5, 6
                spazio = "    "
            Case 7, 8
                spazio = "  "
            Case Is > 9
                spazio = " "
        End Select

        ' The header must be drawn first, because it computes the Colonna positions that the rows
        ' and the grid use.
        InserisciIntestazione(e)
        InserisciRigheDocumento(e)
        If VisualizzaGriglia = True Then
            DisegniaGriglia(e)
        End If
        ' The closing text sits at a fixed y of 1030 on every page, whatever the margins.
        e.Graphics.DrawString(RIgaFinale, PrintFOntIntestazione, Brushes.Black, e.MarginBounds.Left, 1030, New StringFormat())

    End Sub

    Private Sub InserisciRigheDocumento(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'Scrivo Riga per Riga il records
        Dim Yline As Single = 0
        Dim testored As String

        Dim BrushColonna As New SolidBrush(Listview1.BackColor)

        Dim p As Pen = New Pen(System.Drawing.Color.White)

        Dim PrintNumRows As Single

        PrintNumRows = e.MarginBounds.Height / PrintFOnt.GetHeight(e.Graphics)
        For riga As Integer = RigaArrivato To Listview1.Items.Count - 1
            RighePerPagina += 1S
            ' The counter is raised before the y is computed, so the first row sits one line below
            ' the top margin. With a top of 100 and a line height of 16, rows land at 116, 132 and
            ' so on.
            Yline = e.MarginBounds.Top + RighePerPagina * PrintFOnt.GetHeight(e.Graphics)
            'Scrivo colonna per Colonna il records
            For NumColonna = 0 To Listview1.Columns.Count - 1
                DimensioneColonna = Listview1.Columns(NumColonna).Width
                ' Columns of width 0 count as hidden and print nothing.
                If DimensioneColonna > 0 Then


                    ' When a row has fewer subitems than columns, the lookup throws and the
                    ' cell is printed empty.
                    Try
                        If NumColonna = 0 Then
                            testored = Listview1.Items(riga).Text
                        Else
                            testored = Listview1.Items(riga).SubItems(NumColonna).Text
                        End If
                    Catch ex As Exception
                        testored = ""
                    End Try

                    If CanGrow(NumColonna) = True Then
                    End If

                    ' Cell box at the column's stored x, as wide as the ListView column and a
                    ' fixed 15 high, whatever the font size.
                    Dim rectangle As Rectangle = _
                    New Rectangle(Colonna(NumColonna), Yline, _
                    Listview1.Columns(NumColonna).Width, 15)
                    e.Graphics.FillRectangle(BrushColonna, rectangle)
                    e.Graphics.DrawRectangle(p, rectangle)
                    e.Graphics.DrawString(testored, Listview1.Font, _
                    Brushes.SlateBlue, rectangle)


                End If

                ' For checkbox lists, an image matching the item's Checked state goes 50 units
                ' left of the margin, on the row's line.
                If Listview1.CheckBoxes = True Then
                    If Listview1.Items(riga).Checked Then
                        e.Graphics.DrawImage(IMGCheckTrue.Image, New Point(e.MarginBounds.Left - 50, Yline))
                    Else
                        e.Graphics.DrawImage(IMGCheckFalse.Image, New Point(e.MarginBounds.Left - 50, Yline))
                    End If
                End If
            Next

            testored = ""


            ' After 56 rows the page closes. The next row index goes into RigaArrivato, and
            ' HasMorePages makes PrintPage fire again, resuming from that row. PagineStampate and
            ' RighePerPagina keep their values between calls for the same reason; BeginPrint resets them.
            If RighePerPagina >= 56 Then
                RighePerPagina = 0
                PagineStampate += 1
                RigaArrivato = riga + 1
                e.HasMorePages = True
                Return
            End If
        Next

    End Sub

    ''' <summary>
    ''' Draws the title on the first page only, the header cell of each visible column and the
    ''' bottom rule with the date and page footer. Along the way it stores each visible column's x
    ''' in Colonna.
    ''' </summary>
    Sub InserisciIntestazione(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim x As Int64
        Dim i As Integer
        Dim xline As Int64

        Dim BrushColonna As New SolidBrush(Listview1.BackColor)
        Dim IntestazioneColonnaTrattata As String
        Dim PenColonna As Pen = New Pen(System.Drawing.Color.White)

        If PagineStampate = 0 Then
            e.Graphics.DrawString(Titolo, PrintTitolo, Brushes.Red, _
                 (e.MarginBounds.Right - e.MarginBounds.Left) / 1.5 - 100, 30)

        End If

        For NumCol = 0 To Listview1.Columns.Count - 1
            DimensioneColonna = Listview1.Columns(NumCol).Width
            If DimensioneColonna > 0 Then
                ' x counts the visible columns met so far, so the first visible column takes the
                ' branch below and later ones take this one.
                x += 1
                i = DimensioneColonna
                If i > 150 Then
                    IntestazioneColonnaTrattata = SettaCaratteri((Listview1.Columns(NumCol).Text), DimensioneColonna / 9, 0) + spazio
                Else
                    If i >= 100 And i <= 150 Then
                        IntestazioneColonnaTrattata = spazio & Listview1.Columns(NumCol).Text & spazio
                    Else
                        If i < 100 Then
                            IntestazioneColonnaTrattata = " " & (Listview1.Columns(NumCol).Text)
                        End If
                    End If

                End If


                If x > 1 Then
                    ' Each later visible column moves xline by Left - 30 plus the previous visible
                    ' column's width, minus 50. With a Left of 100, the first column at index 0
                    ' and 80 wide sits at 150. A second column then adds 100 - 30 + 80 - 50 = 100,
                    ' putting it at 250.
                    xline += e.MarginBounds.Left - 30 + Listview1.Columns(RestituisciUltimaColonnaVisibile(NumCol)).Width - 50

                    Colonna(NumCol) = xline
                Else

                    ' When the first visible column is not at index 0, its offset uses the width
                    ' of the column just before it.
                    If NumCol > 0 Then
                        xline += e.MarginBounds.Left - 30 + Listview1.Columns(NumCol - 1).Width
                        Colonna(NumCol) = xline
                    Else
                        xline += e.MarginBounds.Left - 30 + Listview1.Columns(NumCol).Width
                        Colonna(NumCol) = xline
                    End If
                End If

                'dimensioni della colonna
                Dim rectangle As Rectangle = _
                 New Rectangle(xline, 70, Listview1.Columns(NumCol).Width, 15)
                'disegno il rettangolo
                e.Graphics.FillRectangle(BrushColonna, rectangle) 'interno
                e.Graphics.DrawRectangle(PenColonna, rectangle) 'contorno
                'scrivo la testata della colonna
                e.Graphics.DrawString(Listview1.Columns(NumCol).Text, Listview1.Font, Brushes.Red, rectangle)

            End If
        Next


        'disegno linea carta

        e.Graphics.DrawLine(Pens.Red, e.MarginBounds.Left - 30, e.MarginBounds.Bottom, e.MarginBounds.Right, e.MarginBounds.Bottom)

        ' Footer at y 1100 holding today's date and the page number. PagineStampate grows only
        ' when a page closes, so adding 1 gives the one-based number of the page being drawn.
        e.Graphics.DrawString(CType(Date.Today, String) & "                                            Pagina: " & CType(PagineStampate + 1, String) _
                          , PrintFOnt, Brushes.Black, e.MarginBounds.Left, 1100, New StringFormat())

    End Sub

    ''' <summary>
    ''' Draws a silver frame from y 100, 900 high, and one vertical line per column index from 2 to
    ''' Count - 2 at the x stored in Colonna. With 6 columns, lines go at indexes 2, 3 and 4; with
    ''' fewer than 4 columns, only the frame is drawn.
    ''' </summary>
    Private Sub DisegniaGriglia(ByVal e As System.Drawing.Printing.PrintPageEventArgs)



        'linea rettangolo totale
        e.Graphics.DrawRectangle(New Pen(System.Drawing.Color.Silver, 1), e.MarginBounds.Left - 35, 100, e.MarginBounds.Right - 25, 900)

        For i As Integer = 2 To Listview1.Columns.Count - 2 'riporto le colonne
            e.Graphics.DrawLine(Pens.Silver, Colonna(i), 100, Colonna(i), 1000)
        Next

    End Sub


    ''' <summary>
    ''' Walks back from numCol to the nearest earlier column whose width is above 0, and returns 0
    ''' when none is found. Example: for numCol 3, with column 2 hidden and column 1 at width 50, it
    ''' checks 2 and then returns 1.
    ''' </summary>
    Private Function RestituisciUltimaColonnaVisibile(ByVal numCol As Integer) As Integer
        Dim uscita As Integer
        Dim c As Integer
        For i = numCol To 0 Step -1
            c += 1
            If numCol - c = -1 Then Exit For 'loop until reach the first element
            If Listview1.Columns(numCol - c).Width > 0 Then ' if is visibile
                uscita = numCol - c
                Exit For
            End If
        Next
        Return uscita
    End Function

    ''' <summary>
    ''' Fits a string to numRichiesti characters. Shorter text is padded with spaces, and longer
    ''' text is cut with Mid to its first numRichiesti characters. Padding goes in front only when
    ''' NumColonna is not 0 and that column is right-aligned.
    ''' </summary>
    Private Function SettaCaratteri(ByVal Stringa As String, ByVal numRichiesti As Integer, Optional ByVal NumColonna As Integer = 0) As String
        Dim StringaColmata As String
        Dim CARspazio As String = " "
        Dim Numero As Integer
        Dim i As Integer

        If Len(Stringa) < numRichiesti Then
            Numero = numRichiesti - Len(Stringa) - 1
            ' The loop runs Numero + 1 times, which adds exactly numRichiesti - Len spaces. For
            ' example, "Cod" padded to 12 gets 9 spaces.
            For i = 0 To Numero

                StringaColmata = StringaColmata & CARspazio


            Next
            If NumColonna <> 0 And Listview1.Columns(NumColonna).TextAlign = HorizontalAlignment.Right Then
                Return StringaColmata & Stringa
            Else
                Return Stringa & StringaColmata
            End If

        Else
            If Len(Stringa) > numRichiesti Then
                Stringa = Mid(Stringa, 1, numRichiesti)
                Return Stringa
            Else
                Return Stringa
            End If

        End If

    End Function
#End Region


#Region "Gestione Toolbar"


    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' ToolBarButton9 has no Tag, so it is skipped. Print, dialog and export errors are shown
        ' in a message.
        If e.Button.Tag Is Nothing Then Return
        Try
        ' The command is chosen by the button's Tag text, and the comparison is case-sensitive.
        Select Case e.Button.Tag.ToString
            Case "stampa"

                StampaDocumento(Me.PrintDocument1)

            Case "esci"
                Me.Close()
            Case "zoom+"
                ' Each press adds 0.5 to the preview zoom, with no upper limit checked here.
                PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom + 0.5
            Case "zoom-"
                ' PrintPreviewControl rejects a zoom of zero or less, so the zoom is lowered
                ' only while it is above 0.5.
                If PrintPreviewControl1.Zoom > 0.5 Then PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom - 0.5
            Case "imposta"
                PageSetupDialog1.ShowDialog()
            Case "export"
                Esporta()
            Case "totali"
                VisualizzaTotali()

        End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Stampa")
        End Try

    End Sub

    ''' <summary>
    ''' Opens FRM_Totali on the same ListView and passes its Totali array to the overload only when
    ''' that dialog ends with OK.
    ''' </summary>
    Private Sub VisualizzaTotali() ' modifica per nuova stampa
        Dim frm As New FRM_Totali
        frm.Lst = Listview1
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            VisualizzaTotali(frm.Totali)
        End If
    End Sub

    Private Sub VisualizzaTotali(ByVal Totali() As Integer)
        Dim objt As New TextBox
        objt.Text = "ciao"


    End Sub

#End Region

#Region "Esportazione DOcumenti"
    Private Sub EsportaExcel(ByVal FileName As String)
    End Sub

    ''' <summary>
    ''' Writes the visible columns as fixed 12-character fields, each followed by a space. The
    ''' header line comes first, then two blank lines, then one line per item. AppendText adds to
    ''' the end of an existing file rather than replacing it.
    ''' </summary>
    Private Sub EsportaTXT(ByVal FileName As String)
        Dim documento As String
        Dim w As System.IO.StreamWriter = System.IO.File.AppendText(FileName)
        Dim i As Integer
        Dim DimColonna As Long
        Dim k As Integer

        Try
            'scrivo prima intestazione
            For i = 0 To Listview1.Columns.Count - 1
                DimColonna = Listview1.Columns(i).Width
                If DimColonna > 0 Then
                    documento = documento & SettaCaratteri(Listview1.Columns(i).Text, 12, i) & " "
                End If

            Next

            w.WriteLine(documento)
            documento = ""

            'riga vuota
            w.WriteLine("")
            w.WriteLine("")
            'ora scrivo il resto del documento

            Dim j As Integer
            For k = 0 To Listview1.Items.Count - 1
                For j = 0 To Listview1.Columns.Count - 1
                    DimColonna = Listview1.Columns(j).Width
                    If DimColonna > 0 Then
                        If j = 0 Then
                            documento = documento & SettaCaratteri(Listview1.Items(k).Text, 12, j) & " "
                        Else
                            ' An item with fewer subitems than columns throws here, and the Catch
                            ' below reports it. Lines already written stay in the file, because
                            ' closing the writer flushes them.
                            documento = documento & SettaCaratteri(Listview1.Items(k).SubItems(j).Text, 12, j) & " "
                        End If

                    End If
                Next
                w.WriteLine(documento)
                documento = ""
            Next

            w.Flush()
            w.Close()

            Return

        Catch ex As Exception
            MsgBox(Err.Description)
            w.Close()
            Exit Sub
        End Try



    End Sub
    ''' <summary>
    ''' Writes one element per item, named after Titolo with its spaces removed, holding one child
    ''' per visible column named after the header text with its spaces removed.
    ''' </summary>
    Private Sub EsportaXml(ByVal FileName As String)
        ' Unlike EsportaTXT, an existing file is replaced by the new document.
        Dim w As System.IO.StreamWriter = System.IO.File.CreateText(FileName)
        Dim i As Integer
        Dim riga As String
        Dim DimColonna As Long
        Dim k As Integer
        Dim Colonna As String

        Try
            'scrivo prima intestazione
            w.WriteLine("<?xml version='1.0' encoding='UTF-8'?>")
            ' The generated attribute takes Now() converted to text, so its format follows the
            ' current culture.
            w.WriteLine("<dataroot xmlns:od='urn:schemas-microsoft-com:officedata' generated='" & Now() & "'>")
            For k = 0 To Listview1.Items.Count - 1
                w.WriteLine("<" & Replace(Titolo, " ", "") & ">")
                For i = 0 To Listview1.Columns.Count - 1
                    DimColonna = Listview1.Columns(i).Width
                    If DimColonna > 0 Then
                        Colonna = Replace(Listview1.Columns(i).Text, " ", "")
                        If i = 0 Then
                            riga = Listview1.Items(k).Text
                            ' The & is replaced first, so the & of later &lt; and &gt; entities is
                            ' not escaped again. For example, a<b&c becomes a&lt;b&amp;c.
                            riga = Replace(Replace(Replace(riga, "&", "&amp;"), "<", "&lt;"), ">", "&gt;")
                            w.WriteLine("<" & Colonna & ">" & riga & "</" & Colonna & ">")
                        Else
                            riga = Listview1.Items(k).SubItems(i).Text
                            riga = Replace(Replace(Replace(riga, "&", "&amp;"), "<", "&lt;"), ">", "&gt;")
                            w.WriteLine("<" & Colonna & ">" & riga & "</" & Colonna & ">")
                        End If

                    End If
                Next

                w.WriteLine("</" & Replace(Titolo, " ", "") & ">")

            Next
            w.WriteLine("</dataroot>")

            w.Flush()
            w.Close()

            Return

        Catch ex As Exception
            MsgBox(Err.Description)
            w.Close()
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Writes an HTML table with a bold, centred header row and one row per item, covering only the
    ''' visible columns.
    ''' </summary>
    Private Sub EsportaHTML(ByVal FIleName As String)
        ' Create truncates an existing file, so none of its old bytes stay after the closing tag.
        Dim fs As System.IO.FileStream = New System.IO.FileStream(FIleName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        Dim bs As System.IO.BufferedStream = New System.IO.BufferedStream(fs)
        ' The writer sits over a buffer over the file. The Finally block closes them writer first,
        ' so buffered text reaches the file before the stream closes.
        Dim w As New System.IO.StreamWriter(bs)
        Dim i As Integer
        Dim DimColonna As Long




        Try
        'intestazione
        w.WriteLine("<html>")
        w.WriteLine("<head>")
        w.WriteLine("<title>")
        w.WriteLine(Me.Text)
        w.WriteLine("</title>")
        w.WriteLine("</head>")
        w.WriteLine("<body>")
        w.WriteLine("<table border=1 style='border-style: solid; padding: 0' bordercolorlight='#0000FF' bordercolordark='#FFFFFF' bordercolor='#C0C0C0'>")

        'riga intestazione
        w.WriteLine("<tr>")
        For i = 0 To Listview1.Columns.Count - 1
            DimColonna = Listview1.Columns(i).Width
            If DimColonna > 0 Then
                w.Write("<td><b><p align='center'>" & Listview1.Columns(i).Text & "</b></td>")
            End If
        Next
        w.WriteLine("</tr>")


        'ciclo for per righe del listview
        For riga As Integer = 0 To Listview1.Items.Count - 1

            w.WriteLine("<tr>")
            'ciclo for per le colonne del listview
            For NumColonna As Integer = 0 To Listview1.Columns.Count - 1
                DimColonna = Listview1.Columns(NumColonna).Width
                If DimColonna > 0 Then
                    If NumColonna = 0 Then
                        ' Write fills the {0} placeholder with the cell text, which is inserted as
                        ' it is.
                        w.Write("<td><font face='Verdana' size='2'>{0}</font></td>", Listview1.Items(riga).Text)
                    Else
                        w.Write("<td><font face='Verdana' size='2'>{0}</font></td>", Listview1.Items(riga).SubItems(NumColonna).Text)
                    End If
                End If
            Next
            w.WriteLine("</tr>")
        Next


        w.WriteLine("</table>")
        w.WriteLine("</hr>")
        w.WriteLine("</body>")
        w.WriteLine("</html>")

        Finally
            w.Close()
            bs.Close()
            fs.Close()
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Asks for a target file and sends it to the writer that matches its extension, starting the
    ''' dialog on the HTML filter.
    ''' </summary>
    Public Sub Esporta()
        Dim FileName As String
        FileName = SaveFileDialog1.FileName
        SaveFileDialog1.InitialDirectory = "c:\"
        Dim tipo As String

        SaveFileDialog1.Filter = _
            "Html files (*.htm)|*.htm|Pdf Files (*.Pdf)|*.pdf|File Testo (*.txt)|*.txt|File Xml (*.xml)|*.xml"

        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True


        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return


        End If
        FileName = SaveFileDialog1.FileName
        ' The format comes from the extension, in any case. Only .htm, .html, .txt and .xml write
        ' a file; any other extension is reported and nothing is written.
        tipo = LCase(System.IO.Path.GetExtension(FileName))

        If tipo = ".htm" OrElse tipo = ".html" Then
            EsportaHTML(FileName)

        ElseIf tipo = ".txt" Then
            EsportaTXT(FileName)
        ElseIf tipo = ".xml" Then
            EsportaXml(FileName)
        Else
            MsgBox("Formato non supportato per l'esportazione", MsgBoxStyle.Exclamation, "Esportazione")
            Return
        End If

        If Err.Number = 0 Then
            MsgBox("Documento esportato Correttamente", MsgBoxStyle.Information, "Esportazione")
        End If


    End Sub

#Region "Zoom aumento Diminuzione"
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom + 0.5
    End Sub

    Private Sub MNUDiminuisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MNUDiminuisci.Click
        ' The control rejects a zoom of zero or less, so the zoom is lowered only above 0.5.
        If PrintPreviewControl1.Zoom > 0.5 Then PrintPreviewControl1.Zoom = PrintPreviewControl1.Zoom - 0.5
    End Sub


#End Region


#Region "Numero Pagine In visualizzazione"

    ''' <summary>
    ''' Each of these menu entries sets how many pages the preview shows at once, as rows by
    ''' columns: 1x1, 1x2, 3x2, 4x4 and 1x3.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Columns = 1
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Columns = 2
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.Rows = 3
        PrintPreviewControl1.Columns = 2
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.Rows = 4
        PrintPreviewControl1.Columns = 4
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Columns = 3
    End Sub


#End Region

#Region "N° Pagina"

    ''' <summary>
    ''' Moves the preview back one page, staying on page 0 when already there, and then shows the
    ''' new page one-based in the box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Pagina = 0 Then
            PrintPreviewControl1.StartPage = Pagina
            Return
        End If
        Pagina = Pagina - 1
        PrintPreviewControl1.StartPage = Pagina

        InScrittura = True
        TXT_Pagina.Text = Pagina + 1
        InScrittura = False
    End Sub

    ''' <summary>
    ''' Moves the preview forward one page and shows the new page one-based in the box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TXT_Pagina.Text <> "" Then

            If Not IsNumeric(TXT_Pagina.Text) Then Exit Sub
            Dim paginaRichiesta As Int64 = TXT_Pagina.Text
            ' PagineStampate equals the last page's zero-based index, since the final page never
            ' closes through the 56-row break. With 3 pages it is 2, so a box holding 3 or more
            ' blocks the move.
            If paginaRichiesta > PagineStampate Then
                Exit Sub
            End If
        End If

        If Pagina = 0 Then
            Pagina = 1
        Else
            Pagina = Pagina + 1


        End If

        InScrittura = True
        TXT_Pagina.Text = Pagina + 1
        InScrittura = False
        PrintPreviewControl1.StartPage = Pagina

    End Sub

    ''' <summary>
    ''' Handles a page number typed in the box. Empty text is ignored. Non-numeric text is reported
    ''' and selected so it can be retyped.
    ''' </summary>
    Private Sub TXT_Pagina_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Pagina.TextChanged
        If InScrittura = True Then
            Return
        End If
        If TXT_Pagina.Text = "" Then
            Exit Sub
        End If
        If Not IsNumeric(TXT_Pagina.Text) Then
            MsgBox("Attenzione inserire valore numerico per numero Pagina", MsgBoxStyle.Critical, "Stampa")
            TXT_Pagina.Focus()
            TXT_Pagina.SelectionStart = 0
            TXT_Pagina.SelectionLength = Len(TXT_Pagina.Text)
            Exit Sub
        End If

        Dim numeroPagine As Int64

        If TXT_Pagina.Text <> "" Then
            numeroPagine = TXT_Pagina.Text
            ' Numbers past the last page are clamped. With 3 pages, typing 7 becomes 3. Writing
            ' the clamped value raises this handler again, and that inner call sees a valid
            ' number.
            If numeroPagine > PagineStampate + 1 Then
                TXT_Pagina.Text = PagineStampate + 1
            End If
        End If

        If Pagina = 0 Then Pagina = 1

        Dim TMPPagine As Int64
        TMPPagine = TXT_Pagina.Text

        ' The box holds a one-based page number, while StartPage and Pagina are zero-based.
        PrintPreviewControl1.StartPage = Max(TMPPagine - 1, 0)

        ' Pagina stays zero-based, matching StartPage.
        Pagina = TMPPagine - 1

        If Pagina < 0 Then Pagina = 0


    End Sub
#End Region

    Private Sub FRM_StampaListView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
