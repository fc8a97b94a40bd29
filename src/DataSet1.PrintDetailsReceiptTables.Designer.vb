Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILLPRINTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBILL_DATE As Global.System.Data.DataColumn
        
        Private columnTOTAL_SQFT As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnADVANCE As Global.System.Data.DataColumn
        
        Private columnFINAL_AMOUNT As Global.System.Data.DataColumn
        
        Private columnAMTINWORD As Global.System.Data.DataColumn
        
        Private columnARCHITECT_NAME As Global.System.Data.DataColumn
        
        Private columnARCHITECT_ADDRESS As Global.System.Data.DataColumn
        
        Private columnARCHITECT_CONTACT As Global.System.Data.DataColumn
        
        Private columnARCHITECT_EMAILID As Global.System.Data.DataColumn
        
        Private columnCLIENT_NAME As Global.System.Data.DataColumn
        
        Private columnNAME_OF_PROJECT As Global.System.Data.DataColumn
        
        Private columnSUBJECT As Global.System.Data.DataColumn
        
        Private columnFLOOR_NAME As Global.System.Data.DataColumn
        
        Private columnBILL_NO As Global.System.Data.DataColumn
        
        Private columnINVOICE_NO As Global.System.Data.DataColumn
        
        Private columnFLOOR_ID As Global.System.Data.DataColumn
        
        Private columnWORKINSQFT As Global.System.Data.DataColumn
        
        Private columnPAY_DATE As Global.System.Data.DataColumn
        
        Private columnDEBIT As Global.System.Data.DataColumn
        
        Private columnCREDIT As Global.System.Data.DataColumn
        
        Private columnPAY_DESC As Global.System.Data.DataColumn
        
        Private columnCONTACT_NO As Global.System.Data.DataColumn
        
        Private columnEMAIL_ID As Global.System.Data.DataColumn
        
        Private columnCGSTNUM As Global.System.Data.DataColumn
        
        Private columnCGSTAMOUNT As Global.System.Data.DataColumn
        
        Private columnSGSTNUM As Global.System.Data.DataColumn
        
        Private columnSGSTAMOUNT As Global.System.Data.DataColumn
        
        Private columnSHOP_NAME As Global.System.Data.DataColumn
        
        Private columnSHOP_ADDRESS As Global.System.Data.DataColumn
        
        Private columnSHOP_CONTACT1 As Global.System.Data.DataColumn
        
        Private columnSHOP_CONTACT2 As Global.System.Data.DataColumn
        
        Private columnSHOP_GSTNO As Global.System.Data.DataColumn
        
        Private columnSHOP_EMAILID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BILLPRINT"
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
        Public ReadOnly Property BILL_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_SQFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_SQFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADVANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADVANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FINAL_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINAL_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMTINWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMTINWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_CONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_EMAILIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_EMAILID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLIENT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_OF_PROJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_OF_PROJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLOOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLOOR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKINSQFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKINSQFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAY_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAY_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAIL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGSTNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGSTNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CGSTAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGSTAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGSTNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGSTNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGSTAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGSTAMOUNT
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BILLPRINTRow
            Get
                Return CType(Me.Rows(index),BILLPRINTRow)
            End Get
        End Property
        
        Public Event BILLPRINTRowChanging As BILLPRINTRowChangeEventHandler
        
        Public Event BILLPRINTRowChanged As BILLPRINTRowChangeEventHandler
        
        Public Event BILLPRINTRowDeleting As BILLPRINTRowChangeEventHandler
        
        Public Event BILLPRINTRowDeleted As BILLPRINTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBILLPRINTRow(ByVal row As BILLPRINTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBILLPRINTRow( _
                    ByVal BILL_DATE As Date,  _
                    ByVal TOTAL_SQFT As Decimal,  _
                    ByVal RATE As Decimal,  _
                    ByVal ADVANCE As Decimal,  _
                    ByVal FINAL_AMOUNT As Decimal,  _
                    ByVal AMTINWORD As String,  _
                    ByVal ARCHITECT_NAME As String,  _
                    ByVal ARCHITECT_ADDRESS As String,  _
                    ByVal ARCHITECT_CONTACT As String,  _
                    ByVal ARCHITECT_EMAILID As String,  _
                    ByVal CLIENT_NAME As String,  _
                    ByVal NAME_OF_PROJECT As String,  _
                    ByVal SUBJECT As String,  _
                    ByVal FLOOR_NAME As String,  _
                    ByVal BILL_NO As Long,  _
                    ByVal INVOICE_NO As Long,  _
                    ByVal FLOOR_ID As String,  _
                    ByVal WORKINSQFT As Decimal,  _
                    ByVal PAY_DATE As Date,  _
                    ByVal DEBIT As Decimal,  _
                    ByVal CREDIT As Decimal,  _
                    ByVal PAY_DESC As String,  _
                    ByVal CONTACT_NO As String,  _
                    ByVal EMAIL_ID As String,  _
                    ByVal CGSTNUM As Decimal,  _
                    ByVal CGSTAMOUNT As Decimal,  _
                    ByVal SGSTNUM As Decimal,  _
                    ByVal SGSTAMOUNT As Decimal,  _
                    ByVal SHOP_NAME As String,  _
                    ByVal SHOP_ADDRESS As String,  _
                    ByVal SHOP_CONTACT1 As String,  _
                    ByVal SHOP_CONTACT2 As String,  _
                    ByVal SHOP_GSTNO As String,  _
                    ByVal SHOP_EMAILID As String) As BILLPRINTRow
            Dim rowBILLPRINTRow As BILLPRINTRow = CType(Me.NewRow,BILLPRINTRow)
            Dim columnValuesArray() As Object = New Object() {BILL_DATE, TOTAL_SQFT, RATE, ADVANCE, FINAL_AMOUNT, AMTINWORD, ARCHITECT_NAME, ARCHITECT_ADDRESS, ARCHITECT_CONTACT, ARCHITECT_EMAILID, CLIENT_NAME, NAME_OF_PROJECT, SUBJECT, FLOOR_NAME, BILL_NO, INVOICE_NO, FLOOR_ID, WORKINSQFT, PAY_DATE, DEBIT, CREDIT, PAY_DESC, CONTACT_NO, EMAIL_ID, CGSTNUM, CGSTAMOUNT, SGSTNUM, SGSTAMOUNT, SHOP_NAME, SHOP_ADDRESS, SHOP_CONTACT1, SHOP_CONTACT2, SHOP_GSTNO, SHOP_EMAILID}
            rowBILLPRINTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBILLPRINTRow)
            Return rowBILLPRINTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BILLPRINTDataTable = CType(MyBase.Clone,BILLPRINTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BILLPRINTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBILL_DATE = MyBase.Columns("BILL_DATE")
            Me.columnTOTAL_SQFT = MyBase.Columns("TOTAL_SQFT")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnADVANCE = MyBase.Columns("ADVANCE")
            Me.columnFINAL_AMOUNT = MyBase.Columns("FINAL_AMOUNT")
            Me.columnAMTINWORD = MyBase.Columns("AMTINWORD")
            Me.columnARCHITECT_NAME = MyBase.Columns("ARCHITECT_NAME")
            Me.columnARCHITECT_ADDRESS = MyBase.Columns("ARCHITECT_ADDRESS")
            Me.columnARCHITECT_CONTACT = MyBase.Columns("ARCHITECT_CONTACT")
            Me.columnARCHITECT_EMAILID = MyBase.Columns("ARCHITECT_EMAILID")
            Me.columnCLIENT_NAME = MyBase.Columns("CLIENT_NAME")
            Me.columnNAME_OF_PROJECT = MyBase.Columns("NAME_OF_PROJECT")
            Me.columnSUBJECT = MyBase.Columns("SUBJECT")
            Me.columnFLOOR_NAME = MyBase.Columns("FLOOR_NAME")
            Me.columnBILL_NO = MyBase.Columns("BILL_NO")
            Me.columnINVOICE_NO = MyBase.Columns("INVOICE_NO")
            Me.columnFLOOR_ID = MyBase.Columns("FLOOR_ID")
            Me.columnWORKINSQFT = MyBase.Columns("WORKINSQFT")
            Me.columnPAY_DATE = MyBase.Columns("PAY_DATE")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnPAY_DESC = MyBase.Columns("PAY_DESC")
            Me.columnCONTACT_NO = MyBase.Columns("CONTACT_NO")
            Me.columnEMAIL_ID = MyBase.Columns("EMAIL_ID")
            Me.columnCGSTNUM = MyBase.Columns("CGSTNUM")
            Me.columnCGSTAMOUNT = MyBase.Columns("CGSTAMOUNT")
            Me.columnSGSTNUM = MyBase.Columns("SGSTNUM")
            Me.columnSGSTAMOUNT = MyBase.Columns("SGSTAMOUNT")
            Me.columnSHOP_NAME = MyBase.Columns("SHOP_NAME")
            Me.columnSHOP_ADDRESS = MyBase.Columns("SHOP_ADDRESS")
            Me.columnSHOP_CONTACT1 = MyBase.Columns("SHOP_CONTACT1")
            Me.columnSHOP_CONTACT2 = MyBase.Columns("SHOP_CONTACT2")
            Me.columnSHOP_GSTNO = MyBase.Columns("SHOP_GSTNO")
            Me.columnSHOP_EMAILID = MyBase.Columns("SHOP_EMAILID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBILL_DATE = New Global.System.Data.DataColumn("BILL_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_DATE)
            Me.columnTOTAL_SQFT = New Global.System.Data.DataColumn("TOTAL_SQFT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_SQFT)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnADVANCE = New Global.System.Data.DataColumn("ADVANCE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADVANCE)
            Me.columnFINAL_AMOUNT = New Global.System.Data.DataColumn("FINAL_AMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINAL_AMOUNT)
            Me.columnAMTINWORD = New Global.System.Data.DataColumn("AMTINWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMTINWORD)
            Me.columnARCHITECT_NAME = New Global.System.Data.DataColumn("ARCHITECT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_NAME)
            Me.columnARCHITECT_ADDRESS = New Global.System.Data.DataColumn("ARCHITECT_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_ADDRESS)
            Me.columnARCHITECT_CONTACT = New Global.System.Data.DataColumn("ARCHITECT_CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_CONTACT)
            Me.columnARCHITECT_EMAILID = New Global.System.Data.DataColumn("ARCHITECT_EMAILID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_EMAILID)
            Me.columnCLIENT_NAME = New Global.System.Data.DataColumn("CLIENT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_NAME)
            Me.columnNAME_OF_PROJECT = New Global.System.Data.DataColumn("NAME_OF_PROJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_OF_PROJECT)
            Me.columnSUBJECT = New Global.System.Data.DataColumn("SUBJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBJECT)
            Me.columnFLOOR_NAME = New Global.System.Data.DataColumn("FLOOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOOR_NAME)
            Me.columnBILL_NO = New Global.System.Data.DataColumn("BILL_NO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_NO)
            Me.columnINVOICE_NO = New Global.System.Data.DataColumn("INVOICE_NO", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NO)
            Me.columnFLOOR_ID = New Global.System.Data.DataColumn("FLOOR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOOR_ID)
            Me.columnWORKINSQFT = New Global.System.Data.DataColumn("WORKINSQFT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKINSQFT)
            Me.columnPAY_DATE = New Global.System.Data.DataColumn("PAY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAY_DATE)
            Me.columnDEBIT = New Global.System.Data.DataColumn("DEBIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT)
            Me.columnCREDIT = New Global.System.Data.DataColumn("CREDIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT)
            Me.columnPAY_DESC = New Global.System.Data.DataColumn("PAY_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAY_DESC)
            Me.columnCONTACT_NO = New Global.System.Data.DataColumn("CONTACT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_NO)
            Me.columnEMAIL_ID = New Global.System.Data.DataColumn("EMAIL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_ID)
            Me.columnCGSTNUM = New Global.System.Data.DataColumn("CGSTNUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGSTNUM)
            Me.columnCGSTAMOUNT = New Global.System.Data.DataColumn("CGSTAMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGSTAMOUNT)
            Me.columnSGSTNUM = New Global.System.Data.DataColumn("SGSTNUM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGSTNUM)
            Me.columnSGSTAMOUNT = New Global.System.Data.DataColumn("SGSTAMOUNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGSTAMOUNT)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBILLPRINTRow() As BILLPRINTRow
            Return CType(Me.NewRow,BILLPRINTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BILLPRINTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BILLPRINTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BILLPRINTRowChanged(Me, New BILLPRINTRowChangeEvent(CType(e.Row,BILLPRINTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BILLPRINTRowChanging(Me, New BILLPRINTRowChangeEvent(CType(e.Row,BILLPRINTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BILLPRINTRowDeleted(Me, New BILLPRINTRowChangeEvent(CType(e.Row,BILLPRINTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BILLPRINTRowDeleting(Me, New BILLPRINTRowChangeEvent(CType(e.Row,BILLPRINTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBILLPRINTRow(ByVal row As BILLPRINTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BILLPRINTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub BILLPRINTDataTable_BILLPRINTRowChanging(ByVal sender As Object, ByVal e As BILLPRINTRowChangeEvent) Handles Me.BILLPRINTRowChanging
        End Sub
        
        Private Sub BILLPRINTDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.BILL_NOColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BILL_DETAILSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFLOOR_ID As Global.System.Data.DataColumn
        
        Private columnWORKINSQFT As Global.System.Data.DataColumn
        
        Private columnFLOOR_NAME As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnBILL_NO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BILL_DETAILS"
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
        Public ReadOnly Property FLOOR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKINSQFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKINSQFT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLOOR_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOOR_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_NO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BILL_DETAILSRow
            Get
                Return CType(Me.Rows(index),BILL_DETAILSRow)
            End Get
        End Property
        
        Public Event BILL_DETAILSRowChanging As BILL_DETAILSRowChangeEventHandler
        
        Public Event BILL_DETAILSRowChanged As BILL_DETAILSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFLOOR_ID = MyBase.Columns("FLOOR_ID")
            Me.columnWORKINSQFT = MyBase.Columns("WORKINSQFT")
            Me.columnFLOOR_NAME = MyBase.Columns("FLOOR_NAME")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnBILL_NO = MyBase.Columns("BILL_NO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFLOOR_ID = New Global.System.Data.DataColumn("FLOOR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOOR_ID)
            Me.columnWORKINSQFT = New Global.System.Data.DataColumn("WORKINSQFT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKINSQFT)
            Me.columnFLOOR_NAME = New Global.System.Data.DataColumn("FLOOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOOR_NAME)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnBILL_NO = New Global.System.Data.DataColumn("BILL_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_NO)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RECEIPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBILL_NO As Global.System.Data.DataColumn
        
        Private columnPAY_DATE As Global.System.Data.DataColumn
        
        Private columnDEBIT As Global.System.Data.DataColumn
        
        Private columnCREDIT As Global.System.Data.DataColumn
        
        Private columnPAY_ID As Global.System.Data.DataColumn
        
        Private columnNAME_OF_PROJECT As Global.System.Data.DataColumn
        
        Private columnSUBJECT As Global.System.Data.DataColumn
        
        Private columnARCHITECT_NAME As Global.System.Data.DataColumn
        
        Private columnARCHITECT_ADDRESS As Global.System.Data.DataColumn
        
        Private columnAMTINWORD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RECEIPT"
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
        Public ReadOnly Property BILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_OF_PROJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_OF_PROJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARCHITECT_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARCHITECT_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMTINWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMTINWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBILL_NO = MyBase.Columns("BILL_NO")
            Me.columnPAY_DATE = MyBase.Columns("PAY_DATE")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnPAY_ID = MyBase.Columns("PAY_ID")
            Me.columnNAME_OF_PROJECT = MyBase.Columns("NAME_OF_PROJECT")
            Me.columnSUBJECT = MyBase.Columns("SUBJECT")
            Me.columnARCHITECT_NAME = MyBase.Columns("ARCHITECT_NAME")
            Me.columnARCHITECT_ADDRESS = MyBase.Columns("ARCHITECT_ADDRESS")
            Me.columnAMTINWORD = MyBase.Columns("AMTINWORD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBILL_NO = New Global.System.Data.DataColumn("BILL_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILL_NO)
            Me.columnPAY_DATE = New Global.System.Data.DataColumn("PAY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAY_DATE)
            Me.columnDEBIT = New Global.System.Data.DataColumn("DEBIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT)
            Me.columnCREDIT = New Global.System.Data.DataColumn("CREDIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT)
            Me.columnPAY_ID = New Global.System.Data.DataColumn("PAY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAY_ID)
            Me.columnNAME_OF_PROJECT = New Global.System.Data.DataColumn("NAME_OF_PROJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_OF_PROJECT)
            Me.columnSUBJECT = New Global.System.Data.DataColumn("SUBJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBJECT)
            Me.columnARCHITECT_NAME = New Global.System.Data.DataColumn("ARCHITECT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_NAME)
            Me.columnARCHITECT_ADDRESS = New Global.System.Data.DataColumn("ARCHITECT_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARCHITECT_ADDRESS)
            Me.columnAMTINWORD = New Global.System.Data.DataColumn("AMTINWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMTINWORD)
        End Sub
    End Class
    
End Class
