' Sends web-flagged warehouse data to a MagazzinoWEB.Magazzino object: articles inserted or
' changed after today's midnight, their summed stock, related products and article images, each
' tagged with FTPguid.
Imports System.Data.OleDb

Public Class FRM_TestUP
    ''' <summary>
    ''' EsportaArticoli hands this to CLS_Export, so the load handler must have assigned it first.
    ''' </summary>
    Dim Conn As OleDbConnection

    Private Sub FRM_TestUP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Conn = New OleDbConnection(strConn)
        Conn.Open()

        Dim a As New MagazzinoWEB.Magazzino

        Conn.Close()
    End Sub

    Private Sub EsportaArticoli()
        Dim a As New MagazzinoWEB.Magazzino
        Dim dt As New DataTable
        Dim dtF As New DataTable
        Dim DtArt As New CLS_Articoli
        Dim strDataOld As String
        Dim strData As String
        Dim clsExp As New CLS_Export(Conn)
        ' Both cutoffs equal today's midnight, so only rows dated strictly later qualify.
        strDataOld = Now.Date.ToString
        strData = Now.Date.ToString

        strsql = "Select * from articoli where web=true and  (DataInserimento>cdate('" & strData & "') OR DataUltimaModifica > cdate('" & strDataOld & "'))"

        dt = DtArt.Get_DtArticoli(strsql)
        a.SetArticoli(dt, FTPguid)
        ' CodGiacenza is also grouped, so stock rows are summed only when article, type and
        ' CodGiacenza all match.
        strsql = "SELECT  Giacenze.CodGiacenza,Giacenze.RcodArticolo, Sum(Giacenze.Giacenza) AS Giacenza, Giacenze.RcodTipologia  FROM Giacenze INNER JOIN articoli ON Giacenze.RcodArticolo = articoli.CodArticolo  where articoli.web=true and (articoli.DataInserimento>cdate('" & strData & "') OR articoli.DataUltimaModifica > cdate('" & strDataOld & "')) GROUP BY Giacenze.RcodArticolo, Giacenze.RcodTipologia , Giacenze.CodGiacenza"
        dt.Clear()
        dt = clsExp.Get_DT("Giacenze", Conn, strsql)
        a.SetGiacenze(dt, FTPguid)


        dt.Clear()
        ' An empty query is passed for the last two tables, unlike the date-filtered ones above.
        dt = clsExp.Get_DT("ProdottiCorrelati", Conn, "")
        a.SetprodottiCorrelati(dt, FTPguid)

        dt.Clear()
        dt = clsExp.Get_DT("immaginiarticoli", Conn, "")
        a.SetImmaginiArticoli(dt, FTPguid)
    End Sub


End Class
