Imports System.Reflection
Imports System.Resources
Imports Magazzino
Imports Xunit

''' <summary>The main program's start and its screens, with the strings and pictures they read from the resources.</summary>
Public Class AvvioTests
    Private ReadOnly Programma As Assembly = GetType(FRM_Principale).Assembly

    Public Sub New()
        BaseDati.Nuova()
    End Sub

    <Fact>
    Public Sub OgniSchermataTrovaLeSueRisorse()
        For Each tipo In Programma.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t))
            Dim ex = Record.Exception(Sub() CType(Activator.CreateInstance(tipo), Form).Dispose())
            Assert.False(TypeOf ex?.GetBaseException() Is MissingManifestResourceException, tipo.Name & ": " & ex?.GetBaseException().Message)
        Next
        ' every string and picture of My.Resources is found under its key
        For Each classe In Programma.GetTypes().Where(Function(t) t.Namespace = "Magazzino.My.Resources")
            For Each chiave In classe.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(p) p.PropertyType IsNot GetType(ResourceManager) AndAlso p.PropertyType IsNot GetType(Globalization.CultureInfo))
                Assert.True(chiave.GetValue(Nothing) IsNot Nothing, classe.Name & "." & chiave.Name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PrincipaleApreLaSchermataDiOgniVoceEContaGliAvvii()
        Dim app = Activator.CreateInstance(Programma.GetType("Magazzino.My.MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim principale = CType(app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(app), FRM_Principale)
        principale.Show()
        Dim albero = CType(principale.Controls.Find("TreeView1", False)(0), TreeView)
        Dim lista = CType(principale.Controls.Find("ListView1", False)(0), ListView)
        For Each sezione As TreeNode In albero.Nodes(0).Nodes
            albero.SelectedNode = sezione
            Assert.NotEmpty(lista.Items)
            ' Prove shows its list of trials first (MagazzinoTests)
            For Each voce In lista.Items.Cast(Of ListViewItem).Where(Function(v) TypeOf v.Tag Is Type AndAlso v.Tag IsNot GetType(FRM_Prove)).ToList()
                voce.Selected = True
                GetType(ListView).GetMethod("OnItemActivate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {EventArgs.Empty})
                Dim schermata = Assert.Single(principale.OwnedForms)
                Assert.IsType(CType(voce.Tag, Type), schermata)
                schermata.Dispose()
            Next
        Next
        principale.Dispose()

        Dim avvii = Programma.GetType("Magazzino.Modulo_Registrazione").GetMethod("GetAvviiRismasti")
        Dim rimasti = CInt(avvii.Invoke(Nothing, Nothing))
        Assert.Equal(rimasti - 1, CInt(avvii.Invoke(Nothing, Nothing)))
    End Sub
End Class
