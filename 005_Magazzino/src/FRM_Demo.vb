' Runs two scripted demos of the warehouse program: clicking either play image moves this form to
' the bottom-right corner, then drives FRM_Principale and a newly opened FRM_Articoli or
' FRM_Fattura step by step. Each step outlines the target in red and glides the real cursor to it
' (SpostaMouse, which hands a screen point to MoveMouse), sets the help label, types text one
' character at a time or shows a toolbar button as pressed, and finally closes the opened form.
' Everything runs on the UI thread inside the click handler, so DoEvents plus Sleep pauses are
' what let the other forms repaint between steps.
Imports System.Globalization
Imports System.Threading
Imports Magazzino.Modulo1
Public Class FRM_Demo
    ''' <summary>
    ''' MoveMouse falls back to this control only when it is given neither a point nor a rectangle.
    ''' </summary>
    Dim control As Control ' controllo che DEFINISCE la Posizione iniziale del Mouse
    ''' <summary>
    ''' Set by Timer1_Tick; MoveMouse declares its own local flag, so this field does not stop its
    ''' loop.
    ''' </summary>
    Dim flag As Boolean = False ' variabili di supporto
    ''' <summary>
    ''' Overwritten by every SpostaMouse call with the current target's rectangle.
    ''' </summary>
    Dim rect As New Rectangle
    ''' <summary>
    ''' One 3-pixel red pen, reused for every outline.
    ''' </summary>
    Dim RedPen As New Pen(Color.Red, 3)
    ''' <summary>
    ''' Created fresh in each SpostaMouse call and disposed right after drawing.
    ''' </summary>
    Dim graphics As System.Drawing.Graphics

    ''' <summary>
    ''' invia 1 doEvent per ogni cicli dati
    ''' Serve a eseguire VB.NET MyBase Events di controllo (bloccati dalla routine chiamante)
    ''' </summary>
    Private Sub inviaDoEvents(ByVal cicli As Integer)
        ' The range is inclusive, so the loop runs cicli + 1 times: inviaDoEvents(2) pumps
        ' messages three times and blocks about 1.5 seconds.
        For i As Integer = 0 To cicli
            Application.DoEvents()
            Threading.Thread.Sleep(500)
        Next
    End Sub

    Private Sub ScriviTesto(ByVal txt As TextBox, ByVal testo As String)
        ' The box is cleared, then one character is appended per pass with a 100 ms pause, so "new
        ' item" (8 characters) takes about 0.8 seconds to appear.
        txt.Text = ""
        For i As Integer = 1 To Len(testo)
            txt.Text += Mid(testo, i, 1)
            Application.DoEvents()
            Thread.Sleep(100)
        Next
    End Sub

    Private Sub SpostaInBasso()
        With Screen.PrimaryScreen.WorkingArea
            ' Width and height differences put the form's bottom-right corner on the working
            ' area's: with a 1920x1040 area and a 400x300 form the location becomes (1520, 740).
            Dim h As Integer = .Width - Me.Width
            Dim v As Integer = .Height - Me.Height
            Me.Location = New Point(h, v)
        End With
    End Sub

    Private Sub CentraForm()
        With Screen.PrimaryScreen.WorkingArea
            Dim h As Integer = .Width
            Dim v As Integer = .Height

        End With
    End Sub

    Private Sub avviaTooltip(Optional ByVal control As Control = Nothing, Optional ByVal TBL As ToolBarButton = Nothing, Optional ByVal testo As String = "")
        ' A new balloon ToolTip is created on every call; a toolbar button is not a Control, so
        ' its text is shown over the button's parent toolbar, and the thread then blocks one
        ' second.
        Dim tooltip As New ToolTip()
        tooltip.Active = True
        tooltip.AutomaticDelay = 100
        tooltip.UseAnimation = True
        tooltip.IsBalloon = True
        If Not control Is Nothing Then tooltip.Show(testo, control)
        If Not TBL Is Nothing Then tooltip.Show(testo, TBL.Parent)

        Threading.Thread.Sleep(1000)
    End Sub

    Private Sub SpostaMouse(ByVal CTRL As Object, Optional ByVal parent As Object = Nothing, Optional ByVal H As Integer = 0, Optional ByVal W As Integer = 0)
        Dim MousePos As System.Drawing.Point
        Dim CtrlPos As System.Drawing.Point
        ' The rectangle comes from a late-bound member that depends on the type: toolbar buttons
        ' and grid cells give coordinates relative to their toolbar or grid, anything else gives
        ' Bounds relative to its parent.
        If TypeOf (CTRL) Is ToolBarButton Then
            rect = CTRL.Rectangle
        ElseIf TypeOf (CTRL) Is DataGridViewTextBoxCell Then
            rect = CTRL.DataGridView.GetCellDisplayRectangle(CTRL.ColumnIndex, CTRL.RowIndex, False)
        Else
            rect = CTRL.Bounds
        End If

        ' The drawing surface must be the control the rectangle is relative to: tree nodes, list
        ' items and grid cells need their tree, list or grid passed as parent, while plain
        ' controls use their own Parent.
        If Not parent Is Nothing Then
            graphics = parent.CreateGraphics
        Else
            graphics = CTRL.parent.CreateGraphics
        End If
        graphics.DrawRectangle(RedPen, rect) '<----- Draws a rectangle in the location of the control on the form.
        ' The outline is drawn straight onto the window and is not kept, so it disappears at that
        ' window's next repaint.
        graphics.Dispose()

        CtrlPos = New Point(rect.X, rect.Y)

        If Not parent Is Nothing Then
            ' The same parent converts the rectangle's top-left corner to screen coordinates, so
            ' the cursor heads for that corner.
            MousePos = parent.PointToScreen(CtrlPos) '<----- Gets the screen coordinates of the upper left corner of the control by calling PointToScreen method.
        Else
            MousePos = CTRL.parent.PointToScreen(CtrlPos) '<----- Gets the screen coordinates of the upper left corner of the control by calling PointToScreen method.
        End If

        ' MoveMouse reads H and W only in its branch for an empty point.
        MoveMouse(H, W, Nothing, MousePos)

    End Sub

    Private Sub SetHelp(ByVal CTRL As Object)
        Dim TOOL As New ToolTip
        Dim help As New HelpProvider
        Dim TXT As String
        ' TXT stays Nothing for any type other than the two checked here, and the label is then
        ' cleared.
        If TypeOf (CTRL) Is ToolBarButton Then
            Dim TBL As ToolBarButton = CTRL
            TXT = TBL.ToolTipText
        End If

        If TypeOf (CTRL) Is TextBox Then
            Dim TXT_CTRL As TextBox = CTRL
            TXT = TOOL.GetToolTip(TXT_CTRL)
            If TXT = "" Then TXT = help.GetHelpString(TXT_CTRL)
        End If

        LBL_Help.Text = TXT
        Application.DoEvents()
    End Sub

    Private Sub IMG_itemToSELL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IMG_itemToSELL.Click
        SpostaInBasso()

        ' The second child of the first root node is outlined, with TreeView1 as the surface
        ' because node rectangles are relative to the tree.
        SpostaMouse(FRM_Principale.TreeView1.Nodes(0).Nodes(1), FRM_Principale.TreeView1)
        SetHELPLabel(My.Resources._FRM_Principale.Magazzino)

        ' The list is loaded first and DoEvents lets it repaint before its items are scanned.
        FRM_Principale.CaricaArchivi()
        Application.DoEvents()


        SetHELPLabel(My.Resources._FRM_Articoli.Articoli)
        For i As Integer = 0 To FRM_Principale.ListView1.Items.Count - 1
            FRM_Principale.ListView1.FullRowSelect = True
            ' Every item whose text equals the localized resource string is pointed at, so
            ' duplicates are each visited in list order.
            If FRM_Principale.ListView1.Items(i).Text = My.Resources._FRM_Articoli.Articoli Then SpostaMouse(FRM_Principale.ListView1.Items(i), FRM_Principale.ListView1)

        Next


        '============ NUOVO ARTICOLO ===============

        Dim form As FRM_Articoli
        form = New FRM_Articoli
        form.Show(Me)
        inviaDoEvents(1)


        SpostaMouse(form.ToolBarButton1)
        SetHELPLabel(My.Resources._FRM_Articoli.Nuovo)
        ' Setting Pushed only changes how the button looks; the new-article action itself runs
        ' through form.Nuovo() below.
        form.ToolBarButton1.Pushed = True
        inviaDoEvents(2)
        form.ToolBarButton1.Pushed = False
        form.Nuovo()

        SpostaMouse(form.TXT_Descrizione, form)
        ScriviTesto(form.TXT_Descrizione, "new item")

        SetHELPLabel(My.Resources._FRM_Articoli.ListinoUno)
        ' The tab page's bounds are relative to TabControl1, which is therefore passed as the
        ' drawing surface before the tab is selected by name.
        SpostaMouse(form.TabListini, form.TabControl1)
        form.TabControl1.SelectTab(form.TabListini.Name)
        inviaDoEvents(2)
        SpostaMouse(form.TXT_Listino1)
        SetHELPLabel(My.Resources._FRM_Articoli.prezzodivenditainbaseallistinodelclientepredefinitoUno)
        ' The integer 1000 is converted implicitly to the string "1000", so four characters are
        ' typed.
        ScriviTesto(form.TXT_Listino1, 1000)

        inviaDoEvents(1)
        SpostaMouse(form.ToolBarButton2)
        SetHELPLabel(My.Resources._FRM_Articoli.SalvaFtre)
        ' Only the button's Pushed look is toggled here.
        form.ToolBarButton2.Pushed = True
        inviaDoEvents(2)
        form.ToolBarButton2.Pushed = False

        ' Four pumps of 500 ms leave about 2 seconds before the form closes.
        inviaDoEvents(3)
        form.Close()

        CentraForm()
        LBL_Help.Text = ""


    End Sub

    Private Sub SetHELPLabel(ByVal message As String)
        LBL_Help.Text = message
        ' The pause after pumping lets the new label text paint before the caller's next blocking
        ' step.
        Application.DoEvents()
        Thread.Sleep(50)
    End Sub

    Private Sub MoveMouse(Optional ByVal Ho As Integer = 0, Optional ByVal Wo As Integer = 0, Optional ByVal Rect As System.Drawing.Rectangle = Nothing, Optional ByVal p As System.Drawing.Point = Nothing)
        Dim flag As Boolean = False
        Dim h As Integer = 0
        Dim w As Integer = 0
        Dim ra As New Point(w, h)
        ' A Point compared with Nothing is equal only at (0, 0).
        If p = Nothing Then
            If Rect <> Nothing Then
                ra = New Point(Rect.X, Rect.Y)
                p = Me.PointToScreen(ra)
            Else
                p = control.PointToScreen(ra)
                If Wo <> 0 Then
                    w = Wo
                Else
                    w = control.Width / 2
                End If
                If Ho <> 0 Then
                    h = Ho
                Else
                    h = control.Height / 2
                End If
            End If
        End If

        Dim wRUN As Boolean = False
        Dim hRUN As Boolean = False
        ' Each pass sleeps 25 ms and moves each still-running axis 5 px toward the target. An axis
        ' stops once its difference was within 10 px at the start of the pass: from a difference
        ' of 40, passes at 40 through 10 each move +5 and the cursor stops 5 px short. A
        ' difference of exactly 5 meets both tests, moves -5 then +5 and ends in place.
        Do Until flag = True
            Dim rand As Integer = 5
            Dim randX2 As Integer = rand * 2
            System.Threading.Thread.Sleep(5 * rand)

            Dim DIFFerenceX As Integer = p.X - Cursor.Position.X
            Dim DIFFerenceY As Integer = p.Y - Cursor.Position.Y

            If DIFFerenceX <= rand And (wRUN = False) Then
                Cursor.Position = New Point(Cursor.Position.X - rand, Cursor.Position.Y)
            End If

            If DIFFerenceX >= rand And (wRUN = False) Then
                Cursor.Position = New Point(Cursor.Position.X + rand, Cursor.Position.Y)
            End If

            If DIFFerenceY <= rand And (hRUN = False) Then
                Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - rand)
            End If

            If DIFFerenceY >= rand And (hRUN = False) Then
                Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + rand)
            End If

            If Math.Abs(DIFFerenceX) <= (randX2) Then wRUN = True
            If Math.Abs(DIFFerenceY) <= (randX2) Then hRUN = True
            If wRUN = True And hRUN = True Then flag = True
        Loop

        wRUN = False
        hRUN = False
        flag = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot: the timer disables itself after its first tick.
        flag = True
        Timer1.Enabled = False
    End Sub

    Private Sub FRM_Demo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Italian needs no change; for any other name the thread's UI culture is switched, so
        ' later My.Resources lookups use that culture.
        If nameCult = "it-IT" Then Exit Sub
        Dim CI As New CultureInfo(nameCult)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
    End Sub

    Private Sub IMG_itemToSELL_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles IMG_itemToSELL.MouseHover, IMG_NewBill.MouseHover
        ' Late-bound Image assignment on the sender, shared by both play images for hover and
        ' leave.
        sender.Image = My.Resources.Player_Play
    End Sub

    Private Sub IMG_itemToSELL_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles IMG_itemToSELL.MouseLeave, IMG_NewBill.MouseLeave
        sender.Image = My.Resources.playbutton
    End Sub

    Private Sub IMG_NewBill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IMG_NewBill.Click
        SpostaInBasso()

        SpostaMouse(FRM_Principale.TreeView1.Nodes(0).Nodes(1), FRM_Principale.TreeView1)
        SetHELPLabel(My.Resources._FRM_Principale.Magazzino)

        ' CaricaMagazzino is called here, where the article demo uses CaricaArchivi.
        FRM_Principale.CaricaMagazzino()
        Application.DoEvents()


        SetHELPLabel(My.Resources._FRM_Articoli.Articoli)
        Dim stringa As String
        For i As Integer = 0 To FRM_Principale.ListView1.Items.Count - 1
            FRM_Principale.ListView1.FullRowSelect = True
            If FRM_Principale.ListView1.Items(i).Text = My.Resources._FRM_Principale.AutoComposizioneStampa Then
                stringa = FRM_Principale.ListView1.Items(i).Text
                SpostaMouse(FRM_Principale.ListView1.Items(i), FRM_Principale.ListView1)
            End If
        Next

        Dim form As FRM_Fattura
        form = New FRM_Fattura
        form.Show(Me)

        inviaDoEvents(1)
        SpostaMouse(form.ToolBarButton1)
        SetHELPLabel(My.Resources._FRM_Fattura.NuovoFott)
        form.ToolBarButton1.Pushed = True
        inviaDoEvents(2)
        form.ToolBarButton1.Pushed = False
        ' Pulisci resets the invoice form before the demo fills it.
        form.Pulisci()

        SpostaMouse(form.TXT_Nominativo)
        ScriviTesto(form.TXT_Nominativo, "MR Customer")

        SpostaMouse(form.TXT_TipoFattura)
        form.TXT_TipoFattura.SelectedItem = My.Resources._FRM_Fattura.Fattura


        ' Row 0 must exist or the cell lookup throws; the grid is the drawing surface because cell
        ' rectangles are relative to it, and values are written as strings straight into the
        ' cells.
        SpostaMouse(form.DataGridView1.Rows(0).Cells("DG_Descrizione"), form.DataGridView1, 0, 50)
        form.DataGridView1.Rows(0).Cells("DG_Descrizione").Value = "item 2"

        inviaDoEvents(1)
        SpostaMouse(form.DataGridView1.Rows(0).Cells("DG_Prezzo"), form.DataGridView1, 0, 100)
        form.DataGridView1.Rows(0).Cells("DG_Prezzo").Value = "10"
        inviaDoEvents(1)

        SpostaMouse(form.DataGridView1.Rows(0).Cells("DG_Quantita"), form.DataGridView1, 0, 150)
        form.DataGridView1.Rows(0).Cells("DG_Quantita").Value = "2"
        inviaDoEvents(1)

        SpostaMouse(form.TBL_Salva)
        SetHELPLabel(My.Resources._FRM_Articoli.SalvaFtre)

        form.TBL_Salva.Pushed = True
        inviaDoEvents(2)
        form.TBL_Salva.Pushed = False

        inviaDoEvents(3)
        form.Close()

        CentraForm()
        LBL_Help.Text = ""
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Dim stringa As String
        stringa = e.Button.Text
        ' Only a button whose text is "Esc" is handled; any other button does nothing.
        Select Case stringa
            Case "Esc"
                Me.Close()
        End Select
    End Sub


End Class
