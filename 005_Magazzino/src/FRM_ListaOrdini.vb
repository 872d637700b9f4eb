' Shows customer orders in ListView1, loaded through CLS_OrdineCliente as a summary or a detail
' view depending on CHK_Dettaglio, and filtered by date range, customer code and article code. The
' filter boxes are filled from lookup dialogs (FRM_Lista, frm_Data), and most filter changes
' reload the list. Clicking a row or pressing Enter on it copies its values into public fields and
' closes the form with OK, so the caller reads them after ShowDialog. Clicking a column header
' picks the column that the incremental search in TXT_Ricerca matches. The shared conn is opened
' before each load and closed after it.
Imports System.Data.OleDb

Public Class FRM_ListaOrdini

	''' <summary>
	''' Reopened by Connect for every load and closed again at the end of CaricaLista.
	''' </summary>
	Dim conn As New OleDbConnection
	Public Codice_Selezionato As String
	Public Descrizione_Selezionata As String
	''' <summary>
	''' Set only when the list has more than two columns; otherwise it keeps its previous value.
	''' </summary>
	Public DescrizioneSub1 As String
	''' <summary>
	''' Column index used by the incremental search; it stays 0 (the item text) until a header is
	''' clicked.
	''' </summary>
	Public Colonna As Integer

	''' <summary>
	''' On failure it shows a message and returns False, so CaricaLista exits without touching the
	''' list.
	''' </summary>
	Private Function Connect() As Boolean
		Try
			conn.ConnectionString = strConn
			conn.Open()
			Connect = True
		Catch Myerror As Exception
			MsgBox(My.Resources._FRM_Principale.Errorenellaconnessioneallabasedati)
			Connect = False
		End Try
	End Function

	''' <summary>
	''' Panels are set before loading so their visibility matches the checkbox. Selecting row 0 lets
	''' Enter pick a row at once.
	''' </summary>
	Private Sub FRM_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim MyUSerCulture As System.Globalization.CultureInfo

		impostaFiltri()
		CaricaLista()
		If nameCult <> "it-IT" Then
			MyUSerCulture = New System.Globalization.CultureInfo(nameCult)
			System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
		End If
		StatusBar1.Panels(1).Text = My.Resources._FRM_ListaVendita.RecordInseriti & ListView1.Items.Count
		If ListView1.Items.Count > 0 Then
			ListView1.Focus()
			ListView1.Items(0).Selected = True
		End If

	End Sub

	''' <summary>
	''' Val turns an empty or non-numeric code box into 0, and that 0 is passed on as the code. The
	''' dates are passed as raw text.
	''' </summary>
	Private Sub CaricaLista()
		If Connect() = False Then Exit Sub
		Dim CLS_OC As New CLS_OrdineCliente(conn)

		If CHK_Dettaglio.Checked Then
			CLS_OC.CaricaListaDettaglio(ListView1, TXT_DataInizio.Text, TXT_DataFIne.Text, Val(TXT_CodCliente.Text), Val(TXT_CodArticolo.Text))
		Else
			CLS_OC.CaricaLista(ListView1, TXT_DataInizio.Text, TXT_DataFIne.Text, Val(TXT_CodCliente.Text), Val(TXT_CodArticolo.Text))
		End If
		conn.Close()
	End Sub

	''' <summary>
	''' Needs a selected row with at least two columns; SubItems(1) holds the description.
	''' </summary>
	Private Sub SelezionaVoce()
		If ListView1.SelectedItems.Count = 0 Then Exit Sub
		Codice_Selezionato = ListView1.SelectedItems(0).Text
		Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
		If ListView1.Columns.Count > 2 Then
			DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
		End If
		DialogResult = Windows.Forms.DialogResult.OK
		Close()
	End Sub

	''' <summary>
	''' Each click flips the list's Sorting between ascending and descending, and also moves the
	''' search to the clicked column.
	''' </summary>
	Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
		Colonna = e.Column
		If ListView1.Sorting = SortOrder.Ascending Then
			ListView1.Sorting = SortOrder.Descending
		Else
			ListView1.Sorting = SortOrder.Ascending
		End If
		Me.Label1.Text = My.Resources._FRM_ListaVendita.Ricercaper & Me.ListView1.Columns(Colonna).Text
	End Sub

	''' <summary>
	''' Case-insensitive prefix match: for "ros", Mid takes the first 3 characters of each cell, so
	''' "Rossi" matches. Row 0 is selected first, so an empty search or no match leaves row 0
	''' selected.
	''' </summary>
	Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
		Dim i As Integer, tmp As String, lenText As Integer
		Dim lstv As System.Windows.Forms.ListView

		If ListView1.Items.Count > 0 Then
			ListView1.Items(0).Selected = True
			ListView1.Items(0).EnsureVisible()
		End If

		tmp = LCase(TXT_Ricerca.Text)

		lenText = Len(tmp)
		If Trim(tmp) = "" Then Exit Sub

		lstv = ListView1

		For i = 0 To lstv.Items.Count - 1
			If Colonna = 0 Then
				If LCase(Mid(lstv.Items(i).Text, 1, lenText)) = tmp Then
					lstv.Select()
					lstv.Items(i).Selected = True
					lstv.Items(i).EnsureVisible()
					Exit Sub
				End If
			Else
				If LCase(Mid(ListView1.Items(i).SubItems(Colonna).Text, 1, lenText)) = tmp Then
					lstv.Select()
					lstv.Items(i).Selected = True
					lstv.Items(i).EnsureVisible()
					Exit Sub
				End If
			End If

		Next i
		lstv = Nothing
		ListView1.HideSelection = False

	End Sub

	''' <summary>
	''' The search runs on every keystroke. The caret goes to the end so that typing continues after
	''' selection changes in the list.
	''' </summary>
	Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
		Ricerca_Colonna(Colonna)
		TXT_Ricerca.Focus()
		TXT_Ricerca.SelectionStart = TXT_Ricerca.Text.Length
	End Sub

	''' <summary>
	''' Dispatches on the button Tag. Clearing the text in "Annulla" raises TextChanged, which
	''' resets the selection to row 0.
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
			Case "Cerca"
				CaricaLista()
		End Select

	End Sub


	''' <summary>
	''' The print form receives the ListView itself, with this form's caption as the header.
	''' </summary>
	Private Sub Stampa()
		Dim MyPrn As New FRM_PrintList
		MyPrn.LST = ListView1
		MyPrn.tbHeader.Text = Me.Text
		MyPrn.ShowDialog()
	End Sub

	Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
		SelezionaVoce()
	End Sub

	''' <summary>
	''' Clearing the name also clears the code, so the reload drops the customer filter.
	''' </summary>
	Private Sub TXT_Cliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Cliente.TextChanged
		If TXT_Cliente.Text = "" Then
			TXT_CodCliente.Text = ""
			CaricaLista()
		End If
	End Sub

	''' <summary>
	''' The date changes only on OK; the list is not reloaded until "Cerca".
	''' </summary>
	Private Sub CMD_DataInizio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInizio.Click
		Dim FRM_D As New frm_Data
		FRM_D.ShowDialog()
		If FRM_D.DialogResult = Windows.Forms.DialogResult.OK Then
			TXT_DataInizio.Text = FRM_D.in_DataSelezionata
		End If
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Dim FRM_D As New frm_Data
		FRM_D.ShowDialog()
		If FRM_D.DialogResult = Windows.Forms.DialogResult.OK Then
			TXT_DataFIne.Text = FRM_D.in_DataSelezionata
		End If
	End Sub

	Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown

	End Sub

	''' <summary>
	''' Enter (13) picks the current row, like a click does.
	''' </summary>
	Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
		Select Case CShort(Asc(e.KeyChar))
			Case 13
				SelezionaVoce()
		End Select
	End Sub

	''' <summary>
	''' The lookup list's connection is closed before the dialog is shown; only OK updates the boxes
	''' and reloads.
	''' </summary>
	Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim MyList As New FRM_Lista
		Dim CLS_A As New CLS_Anagrafiche

		CLS_A.CaricaListaAnagrafiche(MyList.ListView1, MyList, False, False, False, False, False, False, False, False)
		CLS_A.ChiudiCOnnessione()
		CLS_A = Nothing

		MyList.ShowDialog()
		If MyList.DialogResult = Windows.Forms.DialogResult.OK Then
			TXT_Cliente.Text = MyList.Descrizione_Selezionata
			TXT_CodArticolo.Text = MyList.Codice_Selezionato

			CaricaLista()
		End If
	End Sub

	Private Sub TXT_Anagrafiche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Articolo.TextChanged
		If TXT_Articolo.Text = "" Then
			TXT_CodArticolo.Text = ""
			CaricaLista()
		End If
	End Sub

	''' <summary>
	''' Same lookup pattern as above; the chosen code becomes the customer filter.
	''' </summary>
	Private Sub CMD_ListaClienti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaClienti.Click
		Dim CLS_An As New CLS_Anagrafiche
		Dim MyLST As New FRM_Lista
		CLS_An.CaricaListaAnagrafiche(MyLST.ListView1, MyLST, False, False, False, False, False, False, False, False)
		CLS_An.ChiudiCOnnessione()
		CLS_An = Nothing
		MyLST.ShowDialog()
		If MyLST.DialogResult = Windows.Forms.DialogResult.OK Then
			TXT_Cliente.Text = MyLST.Descrizione_Selezionata
			TXT_CodCliente.Text = MyLST.Codice_Selezionato
			CaricaLista()
		End If
	End Sub

	''' <summary>
	''' The article list is loaded with an empty filter string, and the chosen code becomes the
	''' article filter.
	''' </summary>
	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Dim CLSA As New CLS_Articoli
		Dim MyLST As New FRM_Lista
		CLSA.CaricaListaArticoli(MyLST.ListView1, MyLST, "")
		CLSA.ChiudiCOnnessione()
		CLSA = Nothing
		MyLST.ShowDialog()
		If MyLST.DialogResult = Windows.Forms.DialogResult.OK Then
			TXT_Articolo.Text = MyLST.Descrizione_Selezionata
			TXT_CodArticolo.Text = MyLST.Codice_Selezionato
			CaricaLista()
		End If
	End Sub

	Private Sub CHK_Dettaglio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_Dettaglio.CheckedChanged
		impostaFiltri()
		CaricaLista()
	End Sub

	''' <summary>
	''' The detail view shows only the article filter, and the summary view shows the customer and
	''' date filters. The hidden boxes keep their text and are still passed to CaricaLista.
	''' </summary>
	Private Sub impostaFiltri()
		If CHK_Dettaglio.Checked Then
			PNL_Articolo.Visible = True
			PNL_Cliente.Visible = False
			PNL_Date.Visible = False
		Else
			PNL_Articolo.Visible = False
			PNL_Cliente.Visible = True
			PNL_Date.Visible = True
		End If
	End Sub
End Class
