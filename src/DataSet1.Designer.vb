Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableBILL_HEADER As BILL_HEADERDataTable
    
    Private tableBILL_DETAIL As BILL_DETAILDataTable
    
    Private tableALLDATA As ALLDATADataTable
    
    Private tableSHOP_DETAILS As SHOP_DETAILSDataTable
    
    Private tableBILLPRINT As BILLPRINTDataTable
    
    Private tableBILL_DETAILS As BILL_DETAILSDataTable
    
    Private tableRECEIPT As RECEIPTDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("BILL_HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_HEADERDataTable(ds.Tables("BILL_HEADER")))
            End If
            If (Not (ds.Tables("BILL_DETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_DETAILDataTable(ds.Tables("BILL_DETAIL")))
            End If
            If (Not (ds.Tables("ALLDATA")) Is Nothing) Then
                MyBase.Tables.Add(New ALLDATADataTable(ds.Tables("ALLDATA")))
            End If
            If (Not (ds.Tables("SHOP_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New SHOP_DETAILSDataTable(ds.Tables("SHOP_DETAILS")))
            End If
            If (Not (ds.Tables("BILLPRINT")) Is Nothing) Then
                MyBase.Tables.Add(New BILLPRINTDataTable(ds.Tables("BILLPRINT")))
            End If
            If (Not (ds.Tables("BILL_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_DETAILSDataTable(ds.Tables("BILL_DETAILS")))
            End If
            If (Not (ds.Tables("RECEIPT")) Is Nothing) Then
                MyBase.Tables.Add(New RECEIPTDataTable(ds.Tables("RECEIPT")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BILL_HEADER() As BILL_HEADERDataTable
        Get
            Return Me.tableBILL_HEADER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BILL_DETAIL() As BILL_DETAILDataTable
        Get
            Return Me.tableBILL_DETAIL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ALLDATA() As ALLDATADataTable
        Get
            Return Me.tableALLDATA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHOP_DETAILS() As SHOP_DETAILSDataTable
        Get
            Return Me.tableSHOP_DETAILS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BILLPRINT() As BILLPRINTDataTable
        Get
            Return Me.tableBILLPRINT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BILL_DETAILS() As BILL_DETAILSDataTable
        Get
            Return Me.tableBILL_DETAILS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RECEIPT() As RECEIPTDataTable
        Get
            Return Me.tableRECEIPT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BILL_HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_HEADERDataTable(ds.Tables("BILL_HEADER")))
            End If
            If (Not (ds.Tables("BILL_DETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_DETAILDataTable(ds.Tables("BILL_DETAIL")))
            End If
            If (Not (ds.Tables("ALLDATA")) Is Nothing) Then
                MyBase.Tables.Add(New ALLDATADataTable(ds.Tables("ALLDATA")))
            End If
            If (Not (ds.Tables("SHOP_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New SHOP_DETAILSDataTable(ds.Tables("SHOP_DETAILS")))
            End If
            If (Not (ds.Tables("BILLPRINT")) Is Nothing) Then
                MyBase.Tables.Add(New BILLPRINTDataTable(ds.Tables("BILLPRINT")))
            End If
            If (Not (ds.Tables("BILL_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New BILL_DETAILSDataTable(ds.Tables("BILL_DETAILS")))
            End If
            If (Not (ds.Tables("RECEIPT")) Is Nothing) Then
                MyBase.Tables.Add(New RECEIPTDataTable(ds.Tables("RECEIPT")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBILL_HEADER = CType(MyBase.Tables("BILL_HEADER"),BILL_HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBILL_HEADER) Is Nothing) Then
                Me.tableBILL_HEADER.InitVars
            End If
        End If
        Me.tableBILL_DETAIL = CType(MyBase.Tables("BILL_DETAIL"),BILL_DETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBILL_DETAIL) Is Nothing) Then
                Me.tableBILL_DETAIL.InitVars
            End If
        End If
        Me.tableALLDATA = CType(MyBase.Tables("ALLDATA"),ALLDATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableALLDATA) Is Nothing) Then
                Me.tableALLDATA.InitVars
            End If
        End If
        Me.tableSHOP_DETAILS = CType(MyBase.Tables("SHOP_DETAILS"),SHOP_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHOP_DETAILS) Is Nothing) Then
                Me.tableSHOP_DETAILS.InitVars
            End If
        End If
        Me.tableBILLPRINT = CType(MyBase.Tables("BILLPRINT"),BILLPRINTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBILLPRINT) Is Nothing) Then
                Me.tableBILLPRINT.InitVars
            End If
        End If
        Me.tableBILL_DETAILS = CType(MyBase.Tables("BILL_DETAILS"),BILL_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBILL_DETAILS) Is Nothing) Then
                Me.tableBILL_DETAILS.InitVars
            End If
        End If
        Me.tableRECEIPT = CType(MyBase.Tables("RECEIPT"),RECEIPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECEIPT) Is Nothing) Then
                Me.tableRECEIPT.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBILL_HEADER = New BILL_HEADERDataTable()
        MyBase.Tables.Add(Me.tableBILL_HEADER)
        Me.tableBILL_DETAIL = New BILL_DETAILDataTable()
        MyBase.Tables.Add(Me.tableBILL_DETAIL)
        Me.tableALLDATA = New ALLDATADataTable()
        MyBase.Tables.Add(Me.tableALLDATA)
        Me.tableSHOP_DETAILS = New SHOP_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableSHOP_DETAILS)
        Me.tableBILLPRINT = New BILLPRINTDataTable()
        MyBase.Tables.Add(Me.tableBILLPRINT)
        Me.tableBILL_DETAILS = New BILL_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableBILL_DETAILS)
        Me.tableRECEIPT = New RECEIPTDataTable()
        MyBase.Tables.Add(Me.tableRECEIPT)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBILL_HEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBILL_DETAIL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeALLDATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHOP_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBILLPRINT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBILL_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRECEIPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BILL_HEADERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBILL_NO As Global.System.Data.DataColumn
        
        Private columnKEEPER As Global.System.Data.DataColumn
        
        Private columnCUSTOMER As Global.System.Data.DataColumn
        
        Private columnBILL_DATE As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnGST_NO As Global.System.Data.DataColumn
        
        Private columnGST As Global.System.Data.DataColumn
        
        Private columnGST_AMOUNT As Global.System.Data.DataColumn
        
        Private columnGSTAMOUNT As Global.System.Data.DataColumn
        
        Private columnDESIGN_CHARGE As Global.System.Data.DataColumn
        
        Private columnFINAL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnADVANCE As Global.System.Data.DataColumn
        
        Private columnPENDING_AMOUNT As Global.System.Data.DataColumn
        
        Private columnTRANS_DATE As Global.System.Data.DataColumn
        
        Private columnCGST_NUM As Global.System.Data.DataColumn
        
        Private columnCGST_AMT As Global.System.Data.DataColumn
        
        Private columnSGST_NUM As Global.System.Data.DataColumn
        
        Private columnSGST_AMT As Global.System.Data.DataColumn
        
        Private columnIGST_NUM As Global.System.Data.DataColumn
        
        Private columnIGST_AMT As Global.System.Data.DataColumn
        
        Private columnAMTINWORD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BILL_HEADER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEEPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEEPER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BILL_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GST_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GST_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSTAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESIGN_CHARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESIGN_CHARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINAL_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINAL_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADVANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADVANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PENDING_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPENDING_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANS_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGST_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGST_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGST_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGST_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGST_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGST_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGST_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGST_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGST_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMTINWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMTINWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BILL_HEADERRow
            Get
                Return CType(Me.Rows(index),BILL_HEADERRow)
            End Get
        End Property
        
        Public Event BILL_HEADERRowChanging As BILL_HEADERRowChangeEventHandler
        
        Public Event BILL_HEADERRowChanged As BILL_HEADERRowChangeEventHandler
        
        Public Event BILL_HEADERRowDeleting As BILL_HEADERRowChangeEventHandler
        
        Public Event BILL_HEADERRowDeleted As BILL_HEADERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBILL_HEADERRow(ByVal row As BILL_HEADERRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
