Imports System.Reflection

''' <summary>Drives the program's screens as a user does: opens an item of the main window, runs a screen's
''' own handlers, and answers the modal windows (message boxes, lists, previews) that they open.</summary>
Public Module Finestre
    Private Const Membri As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Opens the screen T from its item in a section of FRM_Principale, as a double click does.</summary>
    Public Function Apri(Of T As Form)(sezione As String) As T
        Dim p As New Magazzino.FRM_Principale
        p.Show()
        CallByName(p, "Carica" & sezione, CallType.Method)
        Dim lista = Ctl(Of ListView)(p, "ListView1")
        lista.Items.Cast(Of ListViewItem).First(Function(v) Equals(v.Tag, GetType(T))).Selected = True
        Esegui(p, "ListView1_ItemActivate", lista, EventArgs.Empty)
        Return Application.OpenForms.OfType(Of T).Last
    End Function

    Public Function Ctl(Of T As Control)(f As Control, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ''' <summary>Calls a (private) method of the screen, e.g. its Salva or a click handler.</summary>
    Public Function Esegui(f As Object, metodo As String, ParamArray argomenti() As Object) As Object
        Return f.GetType.GetMethod(metodo, Membri).Invoke(f, argomenti)
    End Function

    ''' <summary>Runs azione; every modal window it opens goes to risposta, then is closed unless risposta closed it.
    ''' Returns what was seen: a message box's text, or another window's type name.</summary>
    Public Function Rispondi(azione As Action, Optional risposta As Action(Of Form) = Nothing) As List(Of String)
        Dim viste As New List(Of Form), testi As New List(Of String)
        Dim orologio As New Timer With {.Interval = 300}
        AddHandler orologio.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso Not viste.Contains(x)).ToList()
                    viste.Add(f)
                    Dim testo = f.GetType.GetField("msgbox_text", Membri)
                    testi.Add(If(testo Is Nothing, f.GetType.Name, CStr(testo.GetValue(f))))
                    If risposta IsNot Nothing Then risposta(f)
                    If f.Visible And f.DialogResult = DialogResult.None Then f.Close()
                Next
            End Sub
        orologio.Start()
        Try
            azione()
        Finally
            orologio.Stop()
        End Try
        Return testi
    End Function

    ''' <summary>The answer to an FRM_Lista: picks the row showing voce.</summary>
    Public Function Scegli(voce As String) As Action(Of Form)
        Return Sub(f)
                   Dim righe = Ctl(Of ListView)(f, "ListView1").Items.Cast(Of ListViewItem)
                   righe.First(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = voce)).Selected = True
                   Esegui(f, "SelezionaVoce")
               End Sub
    End Function

    ''' <summary>Closes the screens, and the connections some of them leave open (their finalizers would
    ''' otherwise remove the next database's WAL files).</summary>
    Public Sub ChiudiTutto()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
End Module
