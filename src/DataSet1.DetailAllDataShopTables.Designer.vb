Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILL_DETAILDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "BILL_DETAILDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ALLDATADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBILL_NO As Global.System.Data.DataColumn
        
        Private columnKEEPER As Global.System.Data.DataColumn
        
        Private columnCUSTOMER As Global.System.Data.DataColumn
        
        Private columnBILL_DATE As Global.System.Data.DataColumn
        
        Private columnADDRESS As Global.System.Data.DataColumn
        
        Private columnCONTACT_NO As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnGST_NO As Global.System.Data.DataColumn
        
        Private columnGST As Global.System.Data.DataColumn
        
        Private columnGST_AMOUNT As Global.System.Data.DataColumn
        
        Private columnGSTAMOUNT As Global.System.Data.DataColumn
        
        Private columnDESIGN_CHARGE As Global.System.Data.DataColumn
        
        Private columnFINAL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnADVANCE As Global.System.Data.DataColumn
        
        Private columnPENDING_AMOUNT As Global.System.Data.DataColumn
        
        Private columnPRINT_TYPE As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnSIZE_H As Global.System.Data.DataColumn
        
        Private columnSIZE_V As Global.System.Data.DataColumn
        
        Private columnSQFT As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnAMOUNT As Global.System.Data.DataColumn
        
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
            Me.TableName = "ALLDATA"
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
        Public ReadOnly Property ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_NO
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
        Public ReadOnly Property SQFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQFT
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
        
        Public Event ALLDATARowChanging As ALLDATARowChangeEventHandler
        
        Public Event ALLDATARowChanged As ALLDATARowChangeEventHandler
        
        Public Event ALLDATARowDeleting As ALLDATARowChangeEventHandler
        
        Public Event ALLDATARowDeleted As ALLDATARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddALLDATARow(ByVal row As ALLDATARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddALLDATARow(ByVal ID As String, ByVal BILL_NO As String, ByVal KEEPER As String, ByVal CUSTOMER As String, ByVal BILL_DATE As String, ByVal ADDRESS As String, ByVal CONTACT_NO As String, ByVal TOTAL_AMOUNT As String, ByVal GST_NO As String, ByVal GST As String, ByVal GST_AMOUNT As String, ByVal GSTAMOUNT As String, ByVal DESIGN_CHARGE As String, ByVal FINAL_AMOUNT As String, ByVal ADVANCE As String, ByVal PENDING_AMOUNT As String, ByVal PRINT_TYPE As String, ByVal DESCRIPTION As String, ByVal SIZE_H As String, ByVal SIZE_V As String, ByVal SQFT As Integer, ByVal RATE As String, ByVal QUANTITY As String, ByVal AMOUNT As String, ByVal CGST_NUM As Integer, ByVal CGST_AMT As Decimal, ByVal SGST_NUM As Integer, ByVal SGST_AMT As Decimal, ByVal IGST_NUM As Integer, ByVal IGST_AMT As Decimal, ByVal AMTINWORD As String) As ALLDATARow
            Dim rowALLDATARow As ALLDATARow = CType(Me.NewRow,ALLDATARow)
            Dim columnValuesArray() As Object = New Object() {ID, BILL_NO, KEEPER, CUSTOMER, BILL_DATE, ADDRESS, CONTACT_NO, TOTAL_AMOUNT, GST_NO, GST, GST_AMOUNT, GSTAMOUNT, DESIGN_CHARGE, FINAL_AMOUNT, ADVANCE, PENDING_AMOUNT, PRINT_TYPE, DESCRIPTION, SIZE_H, SIZE_V, SQFT, RATE, QUANTITY, AMOUNT, CGST_NUM, CGST_AMT, SGST_NUM, SGST_AMT, IGST_NUM, IGST_AMT, AMTINWORD}
            rowALLDATARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowALLDATARow)
            Return rowALLDATARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ALLDATADataTable = CType(MyBase.Clone,ALLDATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ALLDATADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBILL_NO = MyBase.Columns("BILL_NO")
            Me.columnKEEPER = MyBase.Columns("KEEPER")
            Me.columnCUSTOMER = MyBase.Columns("CUSTOMER")
            Me.columnBILL_DATE = MyBase.Columns("BILL_DATE")
            Me.columnADDRESS = MyBase.Columns("ADDRESS")
            Me.columnCONTACT_NO = MyBase.Columns("CONTACT_NO")
            Me.columnTOTAL_AMOUNT = MyBase.Columns("TOTAL_AMOUNT")
            Me.columnGST_NO = MyBase.Columns("GST_NO")
            Me.columnGST = MyBase.Columns("GST")
            Me.columnGST_AMOUNT = MyBase.Columns("GST_AMOUNT")
            Me.columnGSTAMOUNT = MyBase.Columns("GSTAMOUNT")
            Me.columnDESIGN_CHARGE = MyBase.Columns("DESIGN_CHARGE")
            Me.columnFINAL_AMOUNT = MyBase.Columns("FINAL_AMOUNT")
            Me.columnADVANCE = MyBase.Columns("ADVANCE")
            Me.columnPENDING_AMOUNT = MyBase.Columns("PENDING_AMOUNT")
            Me.columnPRINT_TYPE = MyBase.Columns("PRINT_TYPE")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnSIZE_H = MyBase.Columns("SIZE_H")
            Me.columnSIZE_V = MyBase.Columns("SIZE_V")
            Me.columnSQFT = MyBase.Columns("SQFT")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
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
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnCONTACT_NO = New Global.System.Data.DataColumn("CONTACT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_NO)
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
            Me.columnFINAL_AMOUNT = New Global.System.Data.DataColumn("FINAL_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINAL_AMOUNT)
            Me.columnADVANCE = New Global.System.Data.DataColumn("ADVANCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADVANCE)
            Me.columnPENDING_AMOUNT = New Global.System.Data.DataColumn("PENDING_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENDING_AMOUNT)
            Me.columnPRINT_TYPE = New Global.System.Data.DataColumn("PRINT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINT_TYPE)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnSIZE_H = New Global.System.Data.DataColumn("SIZE_H", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_H)
            Me.columnSIZE_V = New Global.System.Data.DataColumn("SIZE_V", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZE_V)
            Me.columnSQFT = New Global.System.Data.DataColumn("SQFT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQFT)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnAMOUNT = New Global.System.Data.DataColumn("AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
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
        Public Function NewALLDATARow() As ALLDATARow
            Return CType(Me.NewRow,ALLDATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ALLDATARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ALLDATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ALLDATARowChangedEvent) Is Nothing) Then
                RaiseEvent ALLDATARowChanged(Me, New ALLDATARowChangeEvent(CType(e.Row,ALLDATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ALLDATARowChangingEvent) Is Nothing) Then
                RaiseEvent ALLDATARowChanging(Me, New ALLDATARowChangeEvent(CType(e.Row,ALLDATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ALLDATARowDeletedEvent) Is Nothing) Then
                RaiseEvent ALLDATARowDeleted(Me, New ALLDATARowChangeEvent(CType(e.Row,ALLDATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ALLDATARowDeletingEvent) Is Nothing) Then
                RaiseEvent ALLDATARowDeleting(Me, New ALLDATARowChangeEvent(CType(e.Row,ALLDATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveALLDATARow(ByVal row As ALLDATARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ALLDATARow
            Get
                Return CType(Me.Rows(index),ALLDATARow)
            End Get
        End Property
        
        Private Sub ALLDATADataTable_ALLDATARowChanging(ByVal sender As Object, ByVal e As ALLDATARowChangeEvent) Handles Me.ALLDATARowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHOP_DETAILSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSHOP_NAME As Global.System.Data.DataColumn
        
        Private columnSHOP_ADDRESS As Global.System.Data.DataColumn
        
        Private columnSHOP_CONTACT1 As Global.System.Data.DataColumn
        
        Private columnSHOP_CONTACT2 As Global.System.Data.DataColumn
        
        Private columnSHOP_GSTNO As Global.System.Data.DataColumn
        
        Private columnSHOP_EMAILID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHOP_DETAILS"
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
        Public ReadOnly Property SHOP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOP_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOP_CONTACT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_CONTACT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOP_CONTACT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_CONTACT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOP_GSTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_GSTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHOP_EMAILIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHOP_EMAILID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSHOP_NAME = MyBase.Columns("SHOP_NAME")
            Me.columnSHOP_ADDRESS = MyBase.Columns("SHOP_ADDRESS")
            Me.columnSHOP_CONTACT1 = MyBase.Columns("SHOP_CONTACT1")
            Me.columnSHOP_CONTACT2 = MyBase.Columns("SHOP_CONTACT2")
            Me.columnSHOP_GSTNO = MyBase.Columns("SHOP_GSTNO")
            Me.columnSHOP_EMAILID = MyBase.Columns("SHOP_EMAILID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSHOP_NAME = New Global.System.Data.DataColumn("SHOP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_NAME)
            Me.columnSHOP_ADDRESS = New Global.System.Data.DataColumn("SHOP_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_ADDRESS)
            Me.columnSHOP_CONTACT1 = New Global.System.Data.DataColumn("SHOP_CONTACT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_CONTACT1)
            Me.columnSHOP_CONTACT2 = New Global.System.Data.DataColumn("SHOP_CONTACT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_CONTACT2)
            Me.columnSHOP_GSTNO = New Global.System.Data.DataColumn("SHOP_GSTNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_GSTNO)
            Me.columnSHOP_EMAILID = New Global.System.Data.DataColumn("SHOP_EMAILID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHOP_EMAILID)
        End Sub
    End Class
    
End Class
