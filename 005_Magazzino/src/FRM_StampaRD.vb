' Shows a printable invoice by loading one document's header and lines, plus the company record,
' from an Access database into the form's typed dataset, then binding them to a local report
' viewer. Load opens the shared connection, runs the three fill routines, sets up the report and
' its parameters, and closes the connection last, so each fill routine relies on the connection
' already being open.
Option Compare Text
Imports System.Data.OleDb
Public Class FRM_StampaRD
    Dim conn As New OleDbConnection
    Dim strConn, strsql As String
    ''' <summary>
    ''' Joins path and password into an ACE OLE DB connection string by plain concatenation.
    ''' </summary>
    Public Function Get_ConnectionString(ByVal PathDataBase As String, ByVal Password As String) As String
        dim FC as string
        FC = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + PathDataBase + ";Jet OLEDB:Database Password=" +Password+";"
        
        Get_ConnectionString = FC
    End Function
    Public FolderDB As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\Magazzino"
    Public PathDB As String = FolderDB & "\Magazzino.accdb"
    Public PassDb As String = "<DB_PASSWORD>"
    ''' <summary>
    ''' The caller must set this before the form loads; it is the document key for both document
    ''' queries.
    ''' </summary>
    Public CodFattura As Integer
    Public PATH_LOGO As String = ""
    Public Tipostampa as String = ""
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These locals hide the public fields; the database read is the program's (Modulo1.strConn).
        Dim FolderDB As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\Magazzino"

        Dim PathDB As String = FolderDB & "\Magazzino.accdb"

        ' The connection string comes from Modulo1, not from Get_ConnectionString.
        strConn = Modulo1.strConn
        conn.ConnectionString = strConn
        conn.Open()
        ' The Integer code is passed as a String here and turned back into an Integer by CInt
        ' inside each routine.
        CaricaDSRigheDoc(CodFattura)
        CaricaTestaFattura(CodFattura)
        CaricaAnagAzienda()

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        Me.ReportViewer1.LocalReport.ReportPath = "Fattura.rdlc"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = Me.GetType().Namespace & ".Fattura.rdlc"
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        ' Data sources are picked by table position, so the dataset's table order must line up
        ' with these report names.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DS", DS.Tables(0)))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DSrighe", DS.Tables(1)))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DSAzienda", DS.Tables(2)))
        Me.ReportViewer1.LocalReport.EnableExternalImages = True

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' Appending "" turns Nothing into "", so both unset and empty paths get the default logo
        ' file.
        If PATH_LOGO & "" = "" Then
            PATH_LOGO = "c:\r.jpg"
        End If
        Dim rptParameter As New Microsoft.Reporting.WinForms.ReportParameter("PATH_LOGO", PATH_LOGO)
        Me.ReportViewer1.LocalReport.SetParameters(rptParameter)

         Dim rptParameterStampa As New Microsoft.Reporting.WinForms.ReportParameter("TipoStampa", Tipostampa)
        Me.ReportViewer1.LocalReport.SetParameters(rptParameterStampa)
        ReportViewer1.Refresh()
        Me.ReportViewer1.RefreshReport()
        conn.Close()

    End Sub
    Private Sub CaricaAnagAzienda()
        strsql = "select * from Anagrafica_Azienda"
        Dim da As New OleDb.OleDbDataAdapter(strsql, conn)
        ' No filter, so every company row is loaded.
        da.Fill(Me.DS.Anagrafica_Azienda)
    End Sub
    Private Sub CaricaTestaFattura(ByVal Codice As String)

        ' The right join on Vettori keeps invoices without a carrier, and the left joins keep
        ' those with no client or payment record.
        strsql = "SELECT Anagrafiche.*, Stampa.*, Stampa.Progressivo AS progressivo, Vettori.Nominativo AS vettore, " & _
        " Vettori.CodVettore, ModalitaPagamento.ModalitaPagamento, ModalitaPagamento.CodPagamento " & _
        " FROM Vettori RIGHT JOIN ((Stampa LEFT JOIN Anagrafiche ON Stampa.RcodCliente =  anagrafiche.CodAnagrafica) LEFT JOIN ModalitaPagamento ON Stampa.RcodPagamento =  ModalitaPagamento.CodPagamento) ON Vettori.CodVettore = Stampa.RcodVettore  " & _
        " where CoDdocumento = ?"
        Dim da As New OleDb.OleDbDataAdapter(strsql, conn)
        ' OleDb binds "?" by position, not name; CInt throws if the code is not numeric.
        da.SelectCommand.Parameters.AddWithValue("?", CInt(Codice))
        da.Fill(Me.DS.TestaDoc)

    End Sub
    Private Sub CaricaDSRigheDoc(ByVal Codice As String)

        strsql = "SELECT * from RigheDocumento where RCodDocumento = ?"
        Dim da As New OleDb.OleDbDataAdapter(strsql, conn)
        da.SelectCommand.Parameters.AddWithValue("?", CInt(Codice))
        da.Fill(Me.DS.RigheDocumento)

    End Sub
End Class
