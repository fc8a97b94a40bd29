Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILL_HEADERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBILL_HEADERRow( _
                    ByVal ID As String,  _
                    ByVal BILL_NO As String,  _
                    ByVal KEEPER As String,  _
                    ByVal CUSTOMER As String,  _
                    ByVal BILL_DATE As String,  _
                    ByVal TOTAL_AMOUNT As String,  _
                    ByVal GST_NO As String,  _
                    ByVal GST As String,  _
                    ByVal GST_AMOUNT As String,  _
                    ByVal GSTAMOUNT As String,  _
                    ByVal DESIGN_CHARGE As String,  _
                    ByVal FINAL_AMOUNT As Decimal,  _
                    ByVal ADVANCE As Decimal,  _
                    ByVal PENDING_AMOUNT As Decimal,  _
                    ByVal TRANS_DATE As String,  _
                    ByVal CGST_NUM As Integer,  _
                    ByVal CGST_AMT As Decimal,  _
                    ByVal SGST_NUM As Integer,  _
                    ByVal SGST_AMT As Decimal,  _
                    ByVal IGST_NUM As Integer,  _
                    ByVal IGST_AMT As Decimal,  _
                    ByVal AMTINWORD As String) As BILL_HEADERRow
            Dim rowBILL_HEADERRow As BILL_HEADERRow = CType(Me.NewRow,BILL_HEADERRow)
            Dim columnValuesArray() As Object = New Object() {ID, BILL_NO, KEEPER, CUSTOMER, BILL_DATE, TOTAL_AMOUNT, GST_NO, GST, GST_AMOUNT, GSTAMOUNT, DESIGN_CHARGE, FINAL_AMOUNT, ADVANCE, PENDING_AMOUNT, TRANS_DATE, CGST_NUM, CGST_AMT, SGST_NUM, SGST_AMT, IGST_NUM, IGST_AMT, AMTINWORD}
            rowBILL_HEADERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBILL_HEADERRow)
            Return rowBILL_HEADERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BILL_HEADERDataTable = CType(MyBase.Clone,BILL_HEADERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BILL_HEADERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBILL_NO = MyBase.Columns("BILL_NO")
            Me.columnKEEPER = MyBase.Columns("KEEPER")
            Me.columnCUSTOMER = MyBase.Columns("CUSTOMER")
            Me.columnBILL_DATE = MyBase.Columns("BILL_DATE")
            Me.columnTOTAL_AMOUNT = MyBase.Columns("TOTAL_AMOUNT")
            Me.columnGST_NO = MyBase.Columns("GST_NO")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnGST_AMOUNT = MyBase.Columns("GST_AMOUNT")
            Me.columnGSTAMOUNT = MyBase.Columns("GSTAMOUNT")
            Me.columnDESIGN_CHARGE = MyBase.Columns("DESIGN_CHARGE")
            Me.columnFINAL_AMOUNT = MyBase.Columns("FINAL_AMOUNT")
            Me.columnADVANCE = MyBase.Columns("ADVANCE")
            Me.columnPENDING_AMOUNT = MyBase.Columns("PENDING_AMOUNT")
            Me.columnTRANS_DATE = MyBase.Columns("TRANS_DATE")
            Me.columnCGST_NUM = MyBase.Columns("CGST_NUM")
            Me.columnCGST_AMT = MyBase.Columns("CGST_AMT")
            Me.columnSGST_NUM = MyBase.Columns("SGST_NUM")
            Me.columnSGST_AMT = MyBase.Columns("SGST_AMT")
            Me.columnIGST_NUM = MyBase.Columns("IGST_NUM")
            Me.columnIGST_AMT = MyBase.Columns("IGST_AMT")
            Me.columnAMTINWORD = MyBase.Columns("AMTINWORD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBILL_NO = New Global.System.Data.DataColumn("BILL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_NO)
            Me.columnKEEPER = New Global.System.Data.DataColumn("KEEPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKEEPER)
            Me.columnCUSTOMER = New Global.System.Data.DataColumn("CUSTOMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER)
            Me.columnBILL_DATE = New Global.System.Data.DataColumn("BILL_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_DATE)
            Me.columnTOTAL_AMOUNT = New Global.System.Data.DataColumn("TOTAL_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMOUNT)
            Me.columnGST_NO = New Global.System.Data.DataColumn("GST_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_NO)
            Me.columnGST = New Global.System.Data.DataColumn("GST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST)
            Me.columnGST_AMOUNT = New Global.System.Data.DataColumn("GST_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_AMOUNT)
            Me.columnGSTAMOUNT = New Global.System.Data.DataColumn("GSTAMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAMOUNT)
            Me.columnDESIGN_CHARGE = New Global.System.Data.DataColumn("DESIGN_CHARGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESIGN_CHARGE)
            Me.columnFINAL_AMOUNT = New Global.System.Data.DataColumn("FINAL_AMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINAL_AMOUNT)
            Me.columnADVANCE = New Global.System.Data.DataColumn("ADVANCE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADVANCE)
            Me.columnPENDING_AMOUNT = New Global.System.Data.DataColumn("PENDING_AMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENDING_AMOUNT)
            Me.columnTRANS_DATE = New Global.System.Data.DataColumn("TRANS_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANS_DATE)
            Me.columnCGST_NUM = New Global.System.Data.DataColumn("CGST_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST_NUM)
            Me.columnCGST_AMT = New Global.System.Data.DataColumn("CGST_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST_AMT)
            Me.columnSGST_NUM = New Global.System.Data.DataColumn("SGST_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST_NUM)
            Me.columnSGST_AMT = New Global.System.Data.DataColumn("SGST_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST_AMT)
            Me.columnIGST_NUM = New Global.System.Data.DataColumn("IGST_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST_NUM)
            Me.columnIGST_AMT = New Global.System.Data.DataColumn("IGST_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST_AMT)
            Me.columnAMTINWORD = New Global.System.Data.DataColumn("AMTINWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMTINWORD)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBILL_HEADERRow() As BILL_HEADERRow
            Return CType(Me.NewRow,BILL_HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BILL_HEADERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BILL_HEADERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BILL_HEADERRowChangedEvent) Is Nothing) Then
                RaiseEvent BILL_HEADERRowChanged(Me, New BILL_HEADERRowChangeEvent(CType(e.Row,BILL_HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BILL_HEADERRowChangingEvent) Is Nothing) Then
                RaiseEvent BILL_HEADERRowChanging(Me, New BILL_HEADERRowChangeEvent(CType(e.Row,BILL_HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BILL_HEADERRowDeletedEvent) Is Nothing) Then
                RaiseEvent BILL_HEADERRowDeleted(Me, New BILL_HEADERRowChangeEvent(CType(e.Row,BILL_HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BILL_HEADERRowDeletingEvent) Is Nothing) Then
                RaiseEvent BILL_HEADERRowDeleting(Me, New BILL_HEADERRowChangeEvent(CType(e.Row,BILL_HEADERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBILL_HEADERRow(ByVal row As BILL_HEADERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BILL_HEADERDataTable"
            type.Attributes.Add(attribute2)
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
        
        Private Sub BILL_HEADERDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.PENDING_AMOUNTColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BILL_DETAILDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnINVOICE_NO As Global.System.Data.DataColumn
        
        Private columnPRINT_TYPE As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnSIZE_H As Global.System.Data.DataColumn
        
        Private columnSIZE_V As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnAMOUNT As Global.System.Data.DataColumn
        
        Private columnSQFT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BILL_DETAIL"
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
        Public ReadOnly Property INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRINT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZE_VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZE_V
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SQFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQFT
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BILL_DETAILRow
            Get
                Return CType(Me.Rows(index),BILL_DETAILRow)
            End Get
        End Property
        
        Public Event BILL_DETAILRowChanging As BILL_DETAILRowChangeEventHandler
        
        Public Event BILL_DETAILRowChanged As BILL_DETAILRowChangeEventHandler
        
        Public Event BILL_DETAILRowDeleting As BILL_DETAILRowChangeEventHandler
        
        Public Event BILL_DETAILRowDeleted As BILL_DETAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBILL_DETAILRow(ByVal row As BILL_DETAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBILL_DETAILRow(ByVal ID As String, ByVal INVOICE_NO As String, ByVal PRINT_TYPE As String, ByVal DESCRIPTION As String, ByVal SIZE_H As String, ByVal SIZE_V As String, ByVal RATE As String, ByVal QUANTITY As String, ByVal AMOUNT As String, ByVal SQFT As String) As BILL_DETAILRow
            Dim rowBILL_DETAILRow As BILL_DETAILRow = CType(Me.NewRow,BILL_DETAILRow)
            Dim columnValuesArray() As Object = New Object() {ID, INVOICE_NO, PRINT_TYPE, DESCRIPTION, SIZE_H, SIZE_V, RATE, QUANTITY, AMOUNT, SQFT}
            rowBILL_DETAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBILL_DETAILRow)
            Return rowBILL_DETAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BILL_DETAILDataTable = CType(MyBase.Clone,BILL_DETAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BILL_DETAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnINVOICE_NO = MyBase.Columns("INVOICE_NO")
            Me.columnPRINT_TYPE = MyBase.Columns("PRINT_TYPE")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnSIZE_H = MyBase.Columns("SIZE_H")
            Me.columnSIZE_V = MyBase.Columns("SIZE_V")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
            Me.columnSQFT = MyBase.Columns("SQFT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnINVOICE_NO = New Global.System.Data.DataColumn("INVOICE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NO)
            Me.columnPRINT_TYPE = New Global.System.Data.DataColumn("PRINT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINT_TYPE)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnSIZE_H = New Global.System.Data.DataColumn("SIZE_H", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_H)
            Me.columnSIZE_V = New Global.System.Data.DataColumn("SIZE_V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_V)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnAMOUNT = New Global.System.Data.DataColumn("AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
            Me.columnSQFT = New Global.System.Data.DataColumn("SQFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQFT)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBILL_DETAILRow() As BILL_DETAILRow
            Return CType(Me.NewRow,BILL_DETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BILL_DETAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BILL_DETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BILL_DETAILRowChangedEvent) Is Nothing) Then
                RaiseEvent BILL_DETAILRowChanged(Me, New BILL_DETAILRowChangeEvent(CType(e.Row,BILL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BILL_DETAILRowChangingEvent) Is Nothing) Then
                RaiseEvent BILL_DETAILRowChanging(Me, New BILL_DETAILRowChangeEvent(CType(e.Row,BILL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BILL_DETAILRowDeletedEvent) Is Nothing) Then
                RaiseEvent BILL_DETAILRowDeleted(Me, New BILL_DETAILRowChangeEvent(CType(e.Row,BILL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BILL_DETAILRowDeletingEvent) Is Nothing) Then
                RaiseEvent BILL_DETAILRowDeleting(Me, New BILL_DETAILRowChangeEvent(CType(e.Row,BILL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBILL_DETAILRow(ByVal row As BILL_DETAILRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
