'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSOrder"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSOrder
    Inherits Global.System.Data.DataSet
    
    Private tableOrderCustomer As OrderCustomerDataTable
    
    Private tableTagih As TagihDataTable
    
    Private tableKeuangan As KeuanganDataTable
    
    Private tableLapJual As LapJualDataTable
    
    Private tableLapHPP As LapHPPDataTable
    
    Private tableKartuPiutang As KartuPiutangDataTable
    
    Private tableLapBiaya As LapBiayaDataTable
    
    Private tableJurnal As JurnalDataTable
    
    Private tableKas As KasDataTable
    
    Private tableBank As BankDataTable
    
    Private tablePiutang As PiutangDataTable
    
    Private tablePersediaan As PersediaanDataTable
    
    Private tableHutang As HutangDataTable
    
    Private tableModal As ModalDataTable
    
    Private tablePendapatan As PendapatanDataTable
    
    Private tableHPP As HPPDataTable
    
    Private tableLapLain2 As LapLain2DataTable
    
    Private tableNeraca As NeracaDataTable
    
    Private tableKewajiban As KewajibanDataTable
    
    Private tableNModal As NModalDataTable
    
    Private tabletandaterima As tandaterimaDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("OrderCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New OrderCustomerDataTable(ds.Tables("OrderCustomer")))
            End If
            If (Not (ds.Tables("Tagih")) Is Nothing) Then
                MyBase.Tables.Add(New TagihDataTable(ds.Tables("Tagih")))
            End If
            If (Not (ds.Tables("Keuangan")) Is Nothing) Then
                MyBase.Tables.Add(New KeuanganDataTable(ds.Tables("Keuangan")))
            End If
            If (Not (ds.Tables("LapJual")) Is Nothing) Then
                MyBase.Tables.Add(New LapJualDataTable(ds.Tables("LapJual")))
            End If
            If (Not (ds.Tables("LapHPP")) Is Nothing) Then
                MyBase.Tables.Add(New LapHPPDataTable(ds.Tables("LapHPP")))
            End If
            If (Not (ds.Tables("KartuPiutang")) Is Nothing) Then
                MyBase.Tables.Add(New KartuPiutangDataTable(ds.Tables("KartuPiutang")))
            End If
            If (Not (ds.Tables("LapBiaya")) Is Nothing) Then
                MyBase.Tables.Add(New LapBiayaDataTable(ds.Tables("LapBiaya")))
            End If
            If (Not (ds.Tables("Jurnal")) Is Nothing) Then
                MyBase.Tables.Add(New JurnalDataTable(ds.Tables("Jurnal")))
            End If
            If (Not (ds.Tables("Kas")) Is Nothing) Then
                MyBase.Tables.Add(New KasDataTable(ds.Tables("Kas")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("Piutang")) Is Nothing) Then
                MyBase.Tables.Add(New PiutangDataTable(ds.Tables("Piutang")))
            End If
            If (Not (ds.Tables("Persediaan")) Is Nothing) Then
                MyBase.Tables.Add(New PersediaanDataTable(ds.Tables("Persediaan")))
            End If
            If (Not (ds.Tables("Hutang")) Is Nothing) Then
                MyBase.Tables.Add(New HutangDataTable(ds.Tables("Hutang")))
            End If
            If (Not (ds.Tables("Modal")) Is Nothing) Then
                MyBase.Tables.Add(New ModalDataTable(ds.Tables("Modal")))
            End If
            If (Not (ds.Tables("Pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New PendapatanDataTable(ds.Tables("Pendapatan")))
            End If
            If (Not (ds.Tables("HPP")) Is Nothing) Then
                MyBase.Tables.Add(New HPPDataTable(ds.Tables("HPP")))
            End If
            If (Not (ds.Tables("LapLain2")) Is Nothing) Then
                MyBase.Tables.Add(New LapLain2DataTable(ds.Tables("LapLain2")))
            End If
            If (Not (ds.Tables("Neraca")) Is Nothing) Then
                MyBase.Tables.Add(New NeracaDataTable(ds.Tables("Neraca")))
            End If
            If (Not (ds.Tables("Kewajiban")) Is Nothing) Then
                MyBase.Tables.Add(New KewajibanDataTable(ds.Tables("Kewajiban")))
            End If
            If (Not (ds.Tables("NModal")) Is Nothing) Then
                MyBase.Tables.Add(New NModalDataTable(ds.Tables("NModal")))
            End If
            If (Not (ds.Tables("tandaterima")) Is Nothing) Then
                MyBase.Tables.Add(New tandaterimaDataTable(ds.Tables("tandaterima")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderCustomer() As OrderCustomerDataTable
        Get
            Return Me.tableOrderCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tagih() As TagihDataTable
        Get
            Return Me.tableTagih
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Keuangan() As KeuanganDataTable
        Get
            Return Me.tableKeuangan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LapJual() As LapJualDataTable
        Get
            Return Me.tableLapJual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LapHPP() As LapHPPDataTable
        Get
            Return Me.tableLapHPP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KartuPiutang() As KartuPiutangDataTable
        Get
            Return Me.tableKartuPiutang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LapBiaya() As LapBiayaDataTable
        Get
            Return Me.tableLapBiaya
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Jurnal() As JurnalDataTable
        Get
            Return Me.tableJurnal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kas() As KasDataTable
        Get
            Return Me.tableKas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bank() As BankDataTable
        Get
            Return Me.tableBank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Piutang() As PiutangDataTable
        Get
            Return Me.tablePiutang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Persediaan() As PersediaanDataTable
        Get
            Return Me.tablePersediaan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hutang() As HutangDataTable
        Get
            Return Me.tableHutang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modal() As ModalDataTable
        Get
            Return Me.tableModal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pendapatan() As PendapatanDataTable
        Get
            Return Me.tablePendapatan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HPP() As HPPDataTable
        Get
            Return Me.tableHPP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LapLain2() As LapLain2DataTable
        Get
            Return Me.tableLapLain2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Neraca() As NeracaDataTable
        Get
            Return Me.tableNeraca
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kewajiban() As KewajibanDataTable
        Get
            Return Me.tableKewajiban
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NModal() As NModalDataTable
        Get
            Return Me.tableNModal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tandaterima() As tandaterimaDataTable
        Get
            Return Me.tabletandaterima
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSOrder = CType(MyBase.Clone,DSOrder)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("OrderCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New OrderCustomerDataTable(ds.Tables("OrderCustomer")))
            End If
            If (Not (ds.Tables("Tagih")) Is Nothing) Then
                MyBase.Tables.Add(New TagihDataTable(ds.Tables("Tagih")))
            End If
            If (Not (ds.Tables("Keuangan")) Is Nothing) Then
                MyBase.Tables.Add(New KeuanganDataTable(ds.Tables("Keuangan")))
            End If
            If (Not (ds.Tables("LapJual")) Is Nothing) Then
                MyBase.Tables.Add(New LapJualDataTable(ds.Tables("LapJual")))
            End If
            If (Not (ds.Tables("LapHPP")) Is Nothing) Then
                MyBase.Tables.Add(New LapHPPDataTable(ds.Tables("LapHPP")))
            End If
            If (Not (ds.Tables("KartuPiutang")) Is Nothing) Then
                MyBase.Tables.Add(New KartuPiutangDataTable(ds.Tables("KartuPiutang")))
            End If
            If (Not (ds.Tables("LapBiaya")) Is Nothing) Then
                MyBase.Tables.Add(New LapBiayaDataTable(ds.Tables("LapBiaya")))
            End If
            If (Not (ds.Tables("Jurnal")) Is Nothing) Then
                MyBase.Tables.Add(New JurnalDataTable(ds.Tables("Jurnal")))
            End If
            If (Not (ds.Tables("Kas")) Is Nothing) Then
                MyBase.Tables.Add(New KasDataTable(ds.Tables("Kas")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("Piutang")) Is Nothing) Then
                MyBase.Tables.Add(New PiutangDataTable(ds.Tables("Piutang")))
            End If
            If (Not (ds.Tables("Persediaan")) Is Nothing) Then
                MyBase.Tables.Add(New PersediaanDataTable(ds.Tables("Persediaan")))
            End If
            If (Not (ds.Tables("Hutang")) Is Nothing) Then
                MyBase.Tables.Add(New HutangDataTable(ds.Tables("Hutang")))
            End If
            If (Not (ds.Tables("Modal")) Is Nothing) Then
                MyBase.Tables.Add(New ModalDataTable(ds.Tables("Modal")))
            End If
            If (Not (ds.Tables("Pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New PendapatanDataTable(ds.Tables("Pendapatan")))
            End If
            If (Not (ds.Tables("HPP")) Is Nothing) Then
                MyBase.Tables.Add(New HPPDataTable(ds.Tables("HPP")))
            End If
            If (Not (ds.Tables("LapLain2")) Is Nothing) Then
                MyBase.Tables.Add(New LapLain2DataTable(ds.Tables("LapLain2")))
            End If
            If (Not (ds.Tables("Neraca")) Is Nothing) Then
                MyBase.Tables.Add(New NeracaDataTable(ds.Tables("Neraca")))
            End If
            If (Not (ds.Tables("Kewajiban")) Is Nothing) Then
                MyBase.Tables.Add(New KewajibanDataTable(ds.Tables("Kewajiban")))
            End If
            If (Not (ds.Tables("NModal")) Is Nothing) Then
                MyBase.Tables.Add(New NModalDataTable(ds.Tables("NModal")))
            End If
            If (Not (ds.Tables("tandaterima")) Is Nothing) Then
                MyBase.Tables.Add(New tandaterimaDataTable(ds.Tables("tandaterima")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOrderCustomer = CType(MyBase.Tables("OrderCustomer"),OrderCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderCustomer) Is Nothing) Then
                Me.tableOrderCustomer.InitVars
            End If
        End If
        Me.tableTagih = CType(MyBase.Tables("Tagih"),TagihDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTagih) Is Nothing) Then
                Me.tableTagih.InitVars
            End If
        End If
        Me.tableKeuangan = CType(MyBase.Tables("Keuangan"),KeuanganDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKeuangan) Is Nothing) Then
                Me.tableKeuangan.InitVars
            End If
        End If
        Me.tableLapJual = CType(MyBase.Tables("LapJual"),LapJualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLapJual) Is Nothing) Then
                Me.tableLapJual.InitVars
            End If
        End If
        Me.tableLapHPP = CType(MyBase.Tables("LapHPP"),LapHPPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLapHPP) Is Nothing) Then
                Me.tableLapHPP.InitVars
            End If
        End If
        Me.tableKartuPiutang = CType(MyBase.Tables("KartuPiutang"),KartuPiutangDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKartuPiutang) Is Nothing) Then
                Me.tableKartuPiutang.InitVars
            End If
        End If
        Me.tableLapBiaya = CType(MyBase.Tables("LapBiaya"),LapBiayaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLapBiaya) Is Nothing) Then
                Me.tableLapBiaya.InitVars
            End If
        End If
        Me.tableJurnal = CType(MyBase.Tables("Jurnal"),JurnalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJurnal) Is Nothing) Then
                Me.tableJurnal.InitVars
            End If
        End If
        Me.tableKas = CType(MyBase.Tables("Kas"),KasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKas) Is Nothing) Then
                Me.tableKas.InitVars
            End If
        End If
        Me.tableBank = CType(MyBase.Tables("Bank"),BankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank) Is Nothing) Then
                Me.tableBank.InitVars
            End If
        End If
        Me.tablePiutang = CType(MyBase.Tables("Piutang"),PiutangDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePiutang) Is Nothing) Then
                Me.tablePiutang.InitVars
            End If
        End If
        Me.tablePersediaan = CType(MyBase.Tables("Persediaan"),PersediaanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersediaan) Is Nothing) Then
                Me.tablePersediaan.InitVars
            End If
        End If
        Me.tableHutang = CType(MyBase.Tables("Hutang"),HutangDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHutang) Is Nothing) Then
                Me.tableHutang.InitVars
            End If
        End If
        Me.tableModal = CType(MyBase.Tables("Modal"),ModalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModal) Is Nothing) Then
                Me.tableModal.InitVars
            End If
        End If
        Me.tablePendapatan = CType(MyBase.Tables("Pendapatan"),PendapatanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendapatan) Is Nothing) Then
                Me.tablePendapatan.InitVars
            End If
        End If
        Me.tableHPP = CType(MyBase.Tables("HPP"),HPPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHPP) Is Nothing) Then
                Me.tableHPP.InitVars
            End If
        End If
        Me.tableLapLain2 = CType(MyBase.Tables("LapLain2"),LapLain2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableLapLain2) Is Nothing) Then
                Me.tableLapLain2.InitVars
            End If
        End If
        Me.tableNeraca = CType(MyBase.Tables("Neraca"),NeracaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNeraca) Is Nothing) Then
                Me.tableNeraca.InitVars
            End If
        End If
        Me.tableKewajiban = CType(MyBase.Tables("Kewajiban"),KewajibanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKewajiban) Is Nothing) Then
                Me.tableKewajiban.InitVars
            End If
        End If
        Me.tableNModal = CType(MyBase.Tables("NModal"),NModalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNModal) Is Nothing) Then
                Me.tableNModal.InitVars
            End If
        End If
        Me.tabletandaterima = CType(MyBase.Tables("tandaterima"),tandaterimaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletandaterima) Is Nothing) Then
                Me.tabletandaterima.InitVars
            End If
        End If
    End Sub
    
End Class
