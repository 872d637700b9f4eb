''' <summary>
''' Lets the user choose, for each column of the list view Lst after the first, one total (sum,
''' minimum, maximum or average) and stores the choices as numeric codes in Totali. Lst must be set
''' before the form loads, because loading builds one label and one combo box per column from it.
''' Calcola fills Totali and closes with DialogResult.OK. Esc also closes with OK but leaves Totali
''' unchanged.
''' </summary>
Public Class FRM_Totali
    Public Lst As ListView
    Public Totali(50) As Integer
    Private Sub FRM_Totali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If nameCult <> "it-IT" Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()
        End If
        Call AggiungiControlli()
    End Sub
    Private Sub AggiungiControlli()
        Dim Lbl As Label
        Dim CB As ComboBox
        Dim Col As Byte
        Dim Top(50) As Long
        'Creazione delle etichette
        For Col = 1 To Lst.Columns.Count - 1
            Lbl = New Label
            With Lbl
                Me.Controls.Add(Lbl)
                .AutoSize = True
                .Text = Lst.Columns.Item(Col).Text
                .Left = 30
                ' Rows are 20 pixels apart: column 1 gets 1*20+20+30 = 70 and column 2 gets 90.
                ' Top() keeps each value so the matching combo box lines up.
                .Top = Col * 20 + 20 + 30
                .Visible = True
                Top(Col) = .Top
            End With
        Next
        For Col = 1 To Lst.Columns.Count - 1
            CB = New ComboBox
            With CB
                ' The blank first item lets a column be left without a total.
                .Name = CStr(Col)
                .Items.AddRange(New Object() {"", My.Resources._FRM_Totali.Somma, My.Resources._FRM_Totali.Minimo, My.Resources._FRM_Totali.Massimo, My.Resources._FRM_Totali.Media})
                Me.Controls.Add(CB)
                .Left = 160
                .Top = Top(Col)
                .Visible = True
            End With
        Next
    End Sub
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Esc"
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Case "Calcola"
                Call Calcola()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
        End Select
    End Sub
    Private Sub Calcola()
        Dim Cb As ComboBox
        Dim Ctl As Control
        Dim Co As Integer
        For Each Ctl In Me.Controls
            If TypeOf Ctl Is ComboBox Then
                Cb = CType(Ctl, ComboBox)
                ' Blank choices are skipped, so codes are packed from Totali(1) upward in the
                ' order the controls are enumerated.
                If Cb.Text <> "" Then
                    Co += 1
                    Totali(Co) = RestituisciCOdiceDaTestoCBB(Cb.Text)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 for sum, 2 for minimum, 3 for maximum and 4 for average; any other text leaves the
    ''' default 0.
    ''' </summary>
    Private Function RestituisciCOdiceDaTestoCBB(ByVal Testo As String) As Long
        Select Case Testo
            Case My.Resources._FRM_Totali.Somma
                RestituisciCOdiceDaTestoCBB = 1
            Case My.Resources._FRM_Totali.Minimo
                RestituisciCOdiceDaTestoCBB = 2
            Case My.Resources._FRM_Totali.Massimo
                RestituisciCOdiceDaTestoCBB = 3
            Case My.Resources._FRM_Totali.Media
                RestituisciCOdiceDaTestoCBB = 4
        End Select
    End Function
    ''' <summary>
    ''' Runs after CurrentUICulture is set, so these lookups resolve against that culture.
    ''' </summary>
    Private Sub Traduci()
        StatusBar1.Text = My.Resources._FRM_Totali.StatusBarUno

        ToolBarButton1.Text = My.Resources._FRM_Totali.Calcola
        ToolBarButton1.ToolTipText = My.Resources._FRM_Totali.Calcolairisultati

        ToolBarButton2.Text = My.Resources._FRM_Totali.Esc
        ToolBarButton2.ToolTipText = My.Resources._FRM_Totali.Escedallaschermatadicalcolo

        Me.Text = My.Resources._FRM_Totali.Totali
    End Sub
End Class
