Option Strict Off
Option Explicit On

Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RigheDocumentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RigheDocumentoRow)
        
        Private columnCodRIgaDOcumento As Global.System.Data.DataColumn
        
        Private columnRCoDdocumento As Global.System.Data.DataColumn
        
        Private columnNumRiga As Global.System.Data.DataColumn
        
        Private columnRcodArticolo As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnUnitaMisura As Global.System.Data.DataColumn
        
        Private columnQuantita As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnSconto1 As Global.System.Data.DataColumn
        
        Private columnSconto2 As Global.System.Data.DataColumn
        
        Private columnimporto As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnimponibile As Global.System.Data.DataColumn
        
        Private columnScorporoIva1 As Global.System.Data.DataColumn
        
        Private columnScorporoIva2 As Global.System.Data.DataColumn
        
        Private columnScorporoIva3 As Global.System.Data.DataColumn
        
        Private columnPercScorporoIva1 As Global.System.Data.DataColumn
        
        Private columnPercScorporoIva2 As Global.System.Data.DataColumn
        
        Private columnPercScorporoIva3 As Global.System.Data.DataColumn
        
        Private columnRcodTipologia As Global.System.Data.DataColumn
        
        Private columnDescTipologia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RigheDocumento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodRIgaDOcumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRIgaDOcumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCoDdocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCoDdocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RcodArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitaMisuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitaMisura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sconto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sconto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property imponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScorporoIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScorporoIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScorporoIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercScorporoIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercScorporoIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercScorporoIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RcodTipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodTipologia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescTipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescTipologia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RigheDocumentoRow
            Get
                Return CType(Me.Rows(index),RigheDocumentoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RigheDocumentoRowChanging As RigheDocumentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RigheDocumentoRowChanged As RigheDocumentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RigheDocumentoRowDeleting As RigheDocumentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RigheDocumentoRowDeleted As RigheDocumentoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRigheDocumentoRow(ByVal row As RigheDocumentoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRigheDocumentoRow( _
                    ByVal parentTestaDocRowByTestaDoc_RigheDocumento As TestaDocRow,  _
                    ByVal NumRiga As Short,  _
                    ByVal RcodArticolo As Integer,  _
                    ByVal CodiceArticolo As String,  _
                    ByVal Descrizione As String,  _
                    ByVal UnitaMisura As String,  _
                    ByVal Quantita As Double,  _
                    ByVal Prezzo As Double,  _
                    ByVal Sconto1 As Double,  _
                    ByVal Sconto2 As Double,  _
                    ByVal importo As Double,  _
                    ByVal Iva As Double,  _
                    ByVal imponibile As Double,  _
                    ByVal ScorporoIva1 As Double,  _
                    ByVal ScorporoIva2 As Double,  _
                    ByVal ScorporoIva3 As Double,  _
                    ByVal PercScorporoIva1 As Double,  _
                    ByVal PercScorporoIva2 As Double,  _
                    ByVal PercScorporoIva3 As Double,  _
                    ByVal RcodTipologia As Integer,  _
                    ByVal DescTipologia As String) As RigheDocumentoRow
            Dim rowRigheDocumentoRow As RigheDocumentoRow = CType(Me.NewRow,RigheDocumentoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NumRiga, RcodArticolo, CodiceArticolo, Descrizione, UnitaMisura, Quantita, Prezzo, Sconto1, Sconto2, importo, Iva, imponibile, ScorporoIva1, ScorporoIva2, ScorporoIva3, PercScorporoIva1, PercScorporoIva2, PercScorporoIva3, RcodTipologia, DescTipologia}
            If (Not (parentTestaDocRowByTestaDoc_RigheDocumento) Is Nothing) Then
                columnValuesArray(1) = parentTestaDocRowByTestaDoc_RigheDocumento(39)
            End If
            rowRigheDocumentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRigheDocumentoRow)
            Return rowRigheDocumentoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodRIgaDOcumento(ByVal CodRIgaDOcumento As Integer) As RigheDocumentoRow
            Return CType(Me.Rows.Find(New Object() {CodRIgaDOcumento}),RigheDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RigheDocumentoDataTable = CType(MyBase.Clone,RigheDocumentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RigheDocumentoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodRIgaDOcumento = MyBase.Columns("CodRIgaDOcumento")
            Me.columnRCoDdocumento = MyBase.Columns("RCoDdocumento")
            Me.columnNumRiga = MyBase.Columns("NumRiga")
            Me.columnRcodArticolo = MyBase.Columns("RcodArticolo")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnUnitaMisura = MyBase.Columns("UnitaMisura")
            Me.columnQuantita = MyBase.Columns("Quantita")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnimporto = MyBase.Columns("importo")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnimponibile = MyBase.Columns("imponibile")
            Me.columnScorporoIva1 = MyBase.Columns("ScorporoIva1")
            Me.columnScorporoIva2 = MyBase.Columns("ScorporoIva2")
            Me.columnScorporoIva3 = MyBase.Columns("ScorporoIva3")
            Me.columnPercScorporoIva1 = MyBase.Columns("PercScorporoIva1")
            Me.columnPercScorporoIva2 = MyBase.Columns("PercScorporoIva2")
            Me.columnPercScorporoIva3 = MyBase.Columns("PercScorporoIva3")
            Me.columnRcodTipologia = MyBase.Columns("RcodTipologia")
            Me.columnDescTipologia = MyBase.Columns("DescTipologia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodRIgaDOcumento = New Global.System.Data.DataColumn("CodRIgaDOcumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRIgaDOcumento)
            Me.columnRCoDdocumento = New Global.System.Data.DataColumn("RCoDdocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCoDdocumento)
            Me.columnNumRiga = New Global.System.Data.DataColumn("NumRiga", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRiga)
            Me.columnRcodArticolo = New Global.System.Data.DataColumn("RcodArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodArticolo)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnUnitaMisura = New Global.System.Data.DataColumn("UnitaMisura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitaMisura)
            Me.columnQuantita = New Global.System.Data.DataColumn("Quantita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantita)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnimporto = New Global.System.Data.DataColumn("importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporto)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnimponibile = New Global.System.Data.DataColumn("imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimponibile)
            Me.columnScorporoIva1 = New Global.System.Data.DataColumn("ScorporoIva1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva1)
            Me.columnScorporoIva2 = New Global.System.Data.DataColumn("ScorporoIva2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva2)
            Me.columnScorporoIva3 = New Global.System.Data.DataColumn("ScorporoIva3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva3)
            Me.columnPercScorporoIva1 = New Global.System.Data.DataColumn("PercScorporoIva1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva1)
            Me.columnPercScorporoIva2 = New Global.System.Data.DataColumn("PercScorporoIva2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva2)
            Me.columnPercScorporoIva3 = New Global.System.Data.DataColumn("PercScorporoIva3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva3)
            Me.columnRcodTipologia = New Global.System.Data.DataColumn("RcodTipologia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodTipologia)
            Me.columnDescTipologia = New Global.System.Data.DataColumn("DescTipologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescTipologia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodRIgaDOcumento}, true))
            Me.columnCodRIgaDOcumento.AutoIncrement = true
            Me.columnCodRIgaDOcumento.AutoIncrementSeed = -1
            Me.columnCodRIgaDOcumento.AutoIncrementStep = -1
            Me.columnCodRIgaDOcumento.AllowDBNull = false
            Me.columnCodRIgaDOcumento.Unique = true
            Me.columnCodiceArticolo.MaxLength = 50
            Me.columnDescrizione.MaxLength = 255
            Me.columnUnitaMisura.MaxLength = 50
            Me.columnDescTipologia.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRigheDocumentoRow() As RigheDocumentoRow
            Return CType(Me.NewRow,RigheDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RigheDocumentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RigheDocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RigheDocumentoRowChangedEvent) Is Nothing) Then
                RaiseEvent RigheDocumentoRowChanged(Me, New RigheDocumentoRowChangeEvent(CType(e.Row,RigheDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RigheDocumentoRowChangingEvent) Is Nothing) Then
                RaiseEvent RigheDocumentoRowChanging(Me, New RigheDocumentoRowChangeEvent(CType(e.Row,RigheDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RigheDocumentoRowDeletedEvent) Is Nothing) Then
                RaiseEvent RigheDocumentoRowDeleted(Me, New RigheDocumentoRowChangeEvent(CType(e.Row,RigheDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RigheDocumentoRowDeletingEvent) Is Nothing) Then
                RaiseEvent RigheDocumentoRowDeleting(Me, New RigheDocumentoRowChangeEvent(CType(e.Row,RigheDocumentoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRigheDocumentoRow(ByVal row As RigheDocumentoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
