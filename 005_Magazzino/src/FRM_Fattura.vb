' Holds the state of a Windows Forms window: an OleDb connection, helper objects of the CLS_
' classes and two DataTables, plus WithEvents labels, text boxes and buttons. Only the constructor
' and Dispose run code here, so these fields take their values from other members of the class.
Imports System.Data.OleDb

Partial Public Class FRM_Fattura
    Inherits System.Windows.Forms.Form

    Private IndiceListaSelezionato As Integer

    '---- INIZIALIZZA OGGETTO CLIENTE/FORNITORE
    Private ObjAnagrafica As CLS_Anagrafiche


    '---- INIZIALIZZA STAMPE
    Private ObjStampe As CLS_Stampe
    '---- INIZIALIZZA RIGHE DOCUMENTO
    Private ObjRigheDocumento As CLS_StampeRighe
    '---- CONNESSIONE AL DATABASE
    Private Conn As New OleDbConnection

    Private NuovoCliente As Boolean = False
    '----- VARIABILE CONTENENTE IL CODICE  DEL DOCUMENTO
    Private CodFattura As Long
    '----- VARIABILE PER LA GESTIONE DELL'OGGETTO ARTICLO
    Private ObjArticoli As CLS_Articoli

    Private Inscrittura As Boolean

    '--- VARIABILE PER MEMORIZZARE IL DATATABLE DELLE RIGHE DEL DOCUMENTO
    Private DT_Righe As DataTable

    ''' <summary>
    ''' DT_Tipologie is created with the form and is never Nothing, while DT_Righe stays Nothing
    ''' until some code assigns it.
    ''' </summary>
    Private DT_Tipologie As DataTable = New DataTable

    Private RcodMagazzinoScarico As Long

    Private Blocco As Boolean

    Private ListinoCliente As Long
    Private IvaCliente As Integer
    ''' <summary>
    ''' EsenteIva is set to False explicitly, but every other field here starts at its type default:
    ''' 0 for the Long and Integer fields, False for the Boolean ones and Nothing for the objects.
    ''' </summary>
    Private EsenteIva As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs first, before any other constructor code that might touch the
    ''' WithEvents controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form override dispose per pulire la lista dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the component container is
        ' released then and never from the finalizer path.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs on both paths, whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LBL_TotImponibile As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TXT_UsoInterno As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Cliente As System.Windows.Forms.Button
    Friend WithEvents CMD_Data As System.Windows.Forms.Button
    Friend WithEvents TXT_Nominativo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Indirizzo As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Cap As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Citta As System.Windows.Forms.TextBox
    Friend WithEvents TXT_Telefono As System.Windows.Forms.TextBox

End Class
