' A pick-list dialog that shows rows in ListView1 and hands the chosen row back through public
' fields, closing with DialogResult OK. The user picks a column by clicking its header or pressing
' a mouse button over it, and that index, held in Colonna, drives both the prefix search box and
' the context-menu filters. Column boundaries are computed once at load into _PosYColumn, and
' MouseDown relies on them to map the cursor to a column. A left click selects the row, while any
' other button opens the filter menu, because MouseDown records the button before the Click
' handlers read it.
Option Explicit On 

Imports System.Drawing.Printing

Public Class FRM_Lista

    ''' <summary>
    ''' Filled by SelezionaVoce from the first selected row so the caller can read them after
    ''' ShowDialog returns.
    ''' </summary>
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    Public DescrizioneSub2 As String

    ''' <summary>
    ''' Index of the column used by the search and the filters, set by ColumnClick and by MouseDown.
    ''' </summary>
    Public Colonna As Integer
    ''' <summary>
    ''' When False, SelezionaVoce returns at once, so neither clicks nor the Seleziona button close
    ''' the dialog.
    ''' </summary>
    Public SelezionaAClick As Boolean = True
    ''' <summary>
    ''' Set in ListView1_MouseDown to True only for the left button; the Click handlers read it to
    ''' choose between selecting a row and showing the filter menu.
    ''' </summary>
    Private ClickSin As Boolean = True


    ''' <summary>
    ''' Cumulative right edges of the columns in client pixels, used along X. For example, widths
    ''' 100, 200 and 80 give 100, 300 and 380.
    ''' </summary>
    Private _PosYColumn() As Integer


    Public Enum TipoRicerca
        Tra
        Maggiore
        Minore
        Uguale
    End Enum


    ''' <summary>
    ''' Same branching as ListView1_Click, but for clicks on the form itself.
    ''' </summary>
    Private Sub FRM_Lista_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Click
        If ClickSin Then
            SelezionaVoce()
        Else
            TOOL_LBLFIltra.Text = "Filtra " & ListView1.Columns.Item(Colonna).Text & My.Resources._FRM_Lista.per
            ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y)
        End If

    End Sub

    Private Sub FRM_Lista_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown


    End Sub
  
    
    ''' <summary>
    ''' The UI culture is switched before Traduci so that the resource lookups return the translated
    ''' strings. Column positions reflect the widths at load time.
    ''' </summary>
    Private Sub FRM_Lista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Dim myCurrentCulture As New Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()
        End If
        StatusBar1.Text = My.Resources._FRM_Lista.RecordInseriti & ListView1.Items.Count

        EstraiValoriPosizione()


    End Sub

    ''' <summary>
    ''' Needs at least two subitems in the selected row, because SubItems(1) is read without a
    ''' check.
    ''' </summary>
    Private Sub SelezionaVoce()

        'riempe le stringhe di ritorno

        If Not SelezionaAClick Then Exit Sub
        If ListView1.SelectedItems.Count = 0 Then Exit Sub

        Codice_Selezionato = ListView1.SelectedItems.Item(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems.Item(0).SubItems(1).Text

        ' The third subitem is read only when the list has more than two columns. The fourth is
        ' read inside a Try, so a missing fourth subitem is ignored and DescrizioneSub2 keeps
        ' whatever value it held before.
        If ListView1.Columns.Count > 2 Then

            DescrizioneSub1 = ListView1.SelectedItems.Item(0).SubItems(2).Text
        End If
        If ListView1.Columns.Count > 2 Then
            Try
                DescrizioneSub2 = ListView1.SelectedItems.Item(0).SubItems(3).Text
            Catch ex As Exception
                Exit Try
            End Try
        End If

        ' Setting OK lets the ShowDialog caller tell a real selection apart from closing with Esc.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each header click flips the ListView's built-in sort, which compares the item text, between
    ''' ascending and descending. It also makes the clicked column the search column.
    ''' </summary>
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick

        Colonna = e.Column

        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If

        Label1.Text = My.Resources._FRM_Lista.Ricercaper & ListView1.Columns.Item(Colonna).Text


    End Sub

    ''' <summary>
    ''' Case-insensitive prefix search. For example, typing "Ab" gives NumLettere 2, so an item
    ''' "abcd" matches because Mid("abcd", 1, 2) = "ab". Only the first match is selected and
    ''' scrolled into view.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)

        If ListView1.Items.Count > 0 Then
            ' The first row is selected before the search, so an empty or unmatched search leaves
            ' the top of the list in view.
            ListView1.Items.Item(0).Selected = True
            ListView1.Items.Item(0).EnsureVisible()
        End If

        Dim Testo As String
        Dim NumLettere As Integer


        Testo = LCase(Me.TXT_Ricerca.Text)
        NumLettere = Len(Testo)


        ' Whitespace-only input stops here, after the list has been reset to the first row.
        If Trim(Testo) = "" Then
            Exit Sub
        End If


        With ListView1
            For lng_i As Integer = 0 To .Items.Count - 1
                ' Column 0 is the item's own Text; every other column is read from SubItems.
                If Colonna = 0 Then
                    If LCase(Microsoft.VisualBasic.Mid(.Items(lng_i).Text, _
                               1, NumLettere)) = Testo Then
                        .Select()
                        .Items(lng_i).Selected = True
                        .Items(lng_i).EnsureVisible()
                        Exit Sub
                    End If
                Else
                    If LCase(Microsoft.VisualBasic.Mid(Me.ListView1.Items(lng_i).SubItems(Colonna).Text, _
                               1, NumLettere)) = Testo Then
                        .Select()
                        .Items(lng_i).Selected = True
                        .Items(lng_i).EnsureVisible()
                        Exit Sub
                    End If
                End If

            Next
            ' Reached only when no row matched; it keeps the current selection visible after focus
            ' returns to the text box.
            .HideSelection = False
        End With

    End Sub


    ''' <summary>
    ''' Every keystroke reruns the search. Focus and the caret are put back because a match calls
    ''' ListView1.Select, which moves focus to the list.
    ''' </summary>
    Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)
        TXT_Ricerca.Focus()
        TXT_Ricerca.SelectionStart = TXT_Ricerca.Text.Length

    End Sub

    ''' <summary>
    ''' Buttons are dispatched by their Tag. Annulla clears the box, which fires TextChanged and
    ''' selects the first row again.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Annulla"

                TXT_Ricerca.Text = ""

            Case "Esc"

                Me.Close()

            Case "Seleziona"

                SelezionaVoce()

            Case "Stampa"

                Stampa()

        End Select
    End Sub

    ''' <summary>
    ''' The print form receives the ListView itself together with this form's title as its header.
    ''' </summary>
    Private Sub Stampa()
        Dim FRM As New FRM_PrintList
        FRM.LST = Me.ListView1
        FRM.tbHeader.Text = Me.Text
        FRM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Enter in either range box applies the range filter with both values. The five menu boxes take
    ''' Enter on KeyUp: in a context menu Mono raises no KeyDown for it, Windows raises both.
    ''' </summary>
    Private Sub TOOL_Tra_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TOOL_Da.KeyUp

        If e.KeyCode = Keys.Enter Then
            VisualizzaRecordCercati(Colonna, TOOL_Da.Text, TOOL_A.Text, TipoRicerca.Tra)
        End If

    End Sub

    ''' <summary>
    ''' Removes every row whose column text fails the test; the rows stay out of the list once
    ''' removed. Comparisons are between strings, so order is textual, and "10" sorts before "9".
    ''' After each removal the GoTo restarts from row 0, because the indexes shift and the For bound
    ''' was fixed on entry.
    ''' </summary>
    Private Sub VisualizzaRecordCercati(ByVal NumCol As Integer, _
                                        ByVal valoreA As String, _
                                        ByVal valoreB As String, _
                                        ByVal Tiporicerca As TipoRicerca)

RiselezionaValore:
        For I90 As Integer = 0 To ListView1.Items.Count - 1
            Select Case Tiporicerca
                Case TipoRicerca.Tra
                    ' Tra keeps rows with valoreA <= text <= valoreB. For example, with "B" and
                    ' "D", row "A" is removed, "C" stays and "E" is removed.
                    If ListView1.Items.Item(I90).SubItems(NumCol).Text < valoreA Or _
                    ListView1.Items.Item(I90).SubItems(NumCol).Text > valoreB Then
                        ListView1.Items.Item(I90).Remove()
                        GoTo RiselezionaValore
                    End If

                ' Maggiore keeps only text strictly greater than valoreA, and Minore keeps only
                ' text strictly smaller. Uguale keeps exact matches only.
                Case TipoRicerca.Maggiore
                    If ListView1.Items.Item(I90).SubItems(NumCol).Text <= valoreA Then
                        ListView1.Items.Item(I90).Remove()
                        GoTo RiselezionaValore
                    End If

                Case TipoRicerca.Minore
                    If ListView1.Items.Item(I90).SubItems(NumCol).Text >= valoreA Then
                        ListView1.Items.Item(I90).Remove()
                        GoTo RiselezionaValore
                    End If

                Case TipoRicerca.Uguale
                    If valoreA <> ListView1.Items.Item(I90).SubItems(NumCol).Text Then
                        ListView1.Items.Item(I90).Remove()
                        GoTo RiselezionaValore
                    End If

            End Select
        Next

    End Sub

    ''' <summary>
    ''' The single-value filters pass an empty valoreB, which VisualizzaRecordCercati reads only for
    ''' Tra.
    ''' </summary>
    Private Sub Tool_MinoreDi_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tool_MinoreDi.KeyUp
        If e.KeyCode = Keys.Enter Then
            VisualizzaRecordCercati(Colonna, Tool_MinoreDi.Text, "", TipoRicerca.Minore)
        End If

    End Sub

    Private Sub ToolMaggioreDi_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolMaggioreDi.KeyUp
        If e.KeyCode = Keys.Enter Then
            VisualizzaRecordCercati(Colonna, ToolMaggioreDi.Text, "", TipoRicerca.Maggiore)
        End If

    End Sub

    Private Sub TOOL_ugualeA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TOOL_ugualeA.KeyUp
        If e.KeyCode = Keys.Enter Then
            VisualizzaRecordCercati(Colonna, TOOL_ugualeA.Text, "", TipoRicerca.Uguale)
        End If

    End Sub

    Private Sub TOOL_A_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TOOL_A.KeyUp
        If e.KeyCode = Keys.Enter Then
            VisualizzaRecordCercati(Colonna, TOOL_Da.Text, TOOL_A.Text, TipoRicerca.Tra)
        End If

    End Sub

    ''' <summary>
    ''' Each entry adds the column's width to the previous edge, and prec starts at 0.
    ''' </summary>
    Private Sub EstraiValoriPosizione()
        'Serve per la gestione della posizione della colonna x selezionarla
        ' per ordinare

        Dim prec As Integer

        ' With no columns this creates an empty array, and MouseDown then finds no column.
        ReDim Me._PosYColumn(ListView1.Columns.Count - 1)
        For I90 As Integer = 0 To ListView1.Columns.Count - 1

            Me._PosYColumn(I90) = Val(ListView1.Columns.Item(I90).Width) + prec
            prec = Me._PosYColumn(I90)
        Next


    End Sub

    Private Sub ListView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp

    End Sub

    ''' <summary>
    ''' When the last mouse press was not the left button, the menu label names the current Colonna,
    ''' and the menu opens at the screen cursor.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click

        If ClickSin Then
            SelezionaVoce()
        Else
            TOOL_LBLFIltra.Text = "Filtra " & ListView1.Columns.Item(Colonna).Text & My.Resources._FRM_Lista.per
            ContextMenuStrip1.Show(Cursor.Position.X, Cursor.Position.Y)
        End If


    End Sub

    ''' <summary>
    ''' Records the button and then takes the first column whose right edge lies past the cursor.
    ''' With edges 100, 300 and 380, X = 150 gives Colonna 1, while X = 400 leaves Colonna
    ''' unchanged.
    ''' </summary>
    Private Sub ListView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ClickSin = True
        Else
            ClickSin = False

        End If

        ' Cursor.Position is in screen coordinates, and the edges are relative to the list, so the
        ' point is converted first.
        Dim pos As Point = Me.ListView1.PointToClient(New Point(Cursor.Position.X, Cursor.Position.Y))

        For I As Integer = 0 To _PosYColumn.GetUpperBound(0)
            If pos.X < _PosYColumn(I) Then
                Colonna = I
                Exit Sub
            End If
        Next

    End Sub

  
    ''' <summary>
    ''' Loads every visible caption and tooltip from the resources of the UI culture set in Load.
    ''' </summary>
    Private Sub Traduci()
        Label1.Text = My.Resources._FRM_Lista.RicercaPerDescrizione
        ToolTip1.SetToolTip(TXT_Ricerca, My.Resources._FRM_Lista.Selezionarelacolonnasucuieffettuarelaricercae & Chr(13) & Chr(10) & My.Resources._FRM_Lista.digitarelinizialedella)
        ToolBarButton1.Text = My.Resources._FRM_Lista.Seleziona
        ToolBarButton5.Text = My.Resources._FRM_Lista.Annulla
        ToolBarButton6.Text = My.Resources._FRM_Lista.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Lista.Esc

        Anagrafiche.Text = My.Resources._FRM_Lista.AnagraficheInseriti
        StatusBarPanel1.Text = My.Resources._FRM_Lista.StatusBarPanelUno
        ' The font family name itself comes from the resources, at 8.25 points bold.
        StatusBar1.Font = New Font(My.Resources._FRM_Lista.MicrosoftSansSerif, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ToolTip1.SetToolTip(ListView1, My.Resources._FRM_Lista.Tastosinistroperselezionare & Chr(13) & Chr(10) & "Tasto destro per opzioni")
        ToolTip1.SetToolTip(Me.ListView1, My.Resources._FRM_Lista.Tastosinistroperselezionare & Chr(13) & Chr(10) & My.Resources._FRM_Lista.Tastodestroperopzioni)
        TOOL_LBLFIltra.Text = My.Resources._FRM_Lista.Filtra
        ToolStripMenuItem1.Text = My.Resources._FRM_Lista.Tra
        ToolStripMenuItem2.Text = My.Resources._FRM_Lista.Ugualea
        ToolStripMenuItem3.Text = My.Resources._FRM_Lista.Minoredi
        ToolStripMenuItem4.Text = My.Resources._FRM_Lista.Maggioredi
        ToolTip1.ToolTipTitle = My.Resources._FRM_Lista.Informazioni

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
End Class
