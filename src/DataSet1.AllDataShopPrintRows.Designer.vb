Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ALLDATARow
        Inherits Global.System.Data.DataRow
        
        Private tableALLDATA As ALLDATADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tableALLDATA.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_NONull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.CONTACT_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_NONull()
            Me(Me.tableALLDATA.CONTACT_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.TOTAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMOUNTNull()
            Me(Me.tableALLDATA.TOTAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGST_NONull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.GST_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGST_NONull()
            Me(Me.tableALLDATA.GST_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.GSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTNull()
            Me(Me.tableALLDATA.GSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGST_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.GST_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGST_AMOUNTNull()
            Me(Me.tableALLDATA.GST_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.GSTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTAMOUNTNull()
            Me(Me.tableALLDATA.GSTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESIGN_CHARGENull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.DESIGN_CHARGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESIGN_CHARGENull()
            Me(Me.tableALLDATA.DESIGN_CHARGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.FINAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINAL_AMOUNTNull()
            Me(Me.tableALLDATA.FINAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADVANCENull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.ADVANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADVANCENull()
            Me(Me.tableALLDATA.ADVANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPENDING_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.PENDING_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPENDING_AMOUNTNull()
            Me(Me.tableALLDATA.PENDING_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRINT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.PRINT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRINT_TYPENull()
            Me(Me.tableALLDATA.PRINT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableALLDATA.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_HNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.SIZE_HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_HNull()
            Me(Me.tableALLDATA.SIZE_HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_VNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.SIZE_VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_VNull()
            Me(Me.tableALLDATA.SIZE_VColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSQFTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.SQFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSQFTNull()
            Me(Me.tableALLDATA.SQFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRATENull()
            Me(Me.tableALLDATA.RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableALLDATA.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableALLDATA.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.CGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGST_NUMNull()
            Me(Me.tableALLDATA.CGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.CGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGST_AMTNull()
            Me(Me.tableALLDATA.CGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.SGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGST_NUMNull()
            Me(Me.tableALLDATA.SGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.SGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGST_AMTNull()
            Me(Me.tableALLDATA.SGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.IGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGST_NUMNull()
            Me(Me.tableALLDATA.IGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.IGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGST_AMTNull()
            Me(Me.tableALLDATA.IGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMTINWORDNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.AMTINWORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMTINWORDNull()
            Me(Me.tableALLDATA.AMTINWORDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHOP_DETAILSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHOP_DETAILS As SHOP_DETAILSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHOP_DETAILS = CType(Me.Table,SHOP_DETAILSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_NAME' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_ADDRESS' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_CONTACT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_CONTACT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_CONTACT1' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_CONTACT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_CONTACT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_CONTACT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_CONTACT2' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_CONTACT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_GSTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_GSTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_GSTNO' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_GSTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_EMAILID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHOP_DETAILS.SHOP_EMAILIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_EMAILID' in table 'SHOP_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHOP_DETAILS.SHOP_EMAILIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_NAMENull()
            Me(Me.tableSHOP_DETAILS.SHOP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_ADDRESSNull()
            Me(Me.tableSHOP_DETAILS.SHOP_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_CONTACT1Null() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_CONTACT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_CONTACT1Null()
            Me(Me.tableSHOP_DETAILS.SHOP_CONTACT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_CONTACT2Null() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_CONTACT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_CONTACT2Null()
            Me(Me.tableSHOP_DETAILS.SHOP_CONTACT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_GSTNONull() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_GSTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_GSTNONull()
            Me(Me.tableSHOP_DETAILS.SHOP_GSTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_EMAILIDNull() As Boolean
            Return Me.IsNull(Me.tableSHOP_DETAILS.SHOP_EMAILIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_EMAILIDNull()
            Me(Me.tableSHOP_DETAILS.SHOP_EMAILIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BILLPRINTRow
        Inherits Global.System.Data.DataRow
        
        Private tableBILLPRINT As BILLPRINTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBILLPRINT = CType(Me.Table,BILLPRINTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.BILL_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_DATE' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.BILL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_SQFT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.TOTAL_SQFTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_SQFT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.TOTAL_SQFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADVANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.ADVANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADVANCE' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.ADVANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINAL_AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.FINAL_AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINAL_AMOUNT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.FINAL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMTINWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.AMTINWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMTINWORD' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.AMTINWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHITECT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.ARCHITECT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARCHITECT_NAME' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.ARCHITECT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHITECT_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.ARCHITECT_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARCHITECT_ADDRESS' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.ARCHITECT_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHITECT_CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.ARCHITECT_CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARCHITECT_CONTACT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.ARCHITECT_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARCHITECT_EMAILID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.ARCHITECT_EMAILIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARCHITECT_EMAILID' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.ARCHITECT_EMAILIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.CLIENT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_NAME' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.CLIENT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_OF_PROJECT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.NAME_OF_PROJECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_OF_PROJECT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.NAME_OF_PROJECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBJECT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SUBJECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBJECT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SUBJECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLOOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.FLOOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLOOR_NAME' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.FLOOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_NO() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.BILL_NOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_NO' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.BILL_NOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
