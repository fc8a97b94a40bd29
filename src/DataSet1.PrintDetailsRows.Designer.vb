Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILLPRINTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICE_NO() As Long
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.INVOICE_NOColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NO' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.INVOICE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLOOR_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.FLOOR_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLOOR_ID' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.FLOOR_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORKINSQFT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.WORKINSQFTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKINSQFT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.WORKINSQFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.PAY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAY_DATE' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.PAY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.DEBITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.CREDITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAY_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.PAY_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAY_DESC' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.PAY_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.CONTACT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_NO' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.CONTACT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.EMAIL_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL_ID' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.EMAIL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGSTNUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.CGSTNUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGSTNUM' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.CGSTNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGSTAMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.CGSTAMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGSTAMOUNT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.CGSTAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGSTNUM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SGSTNUMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGSTNUM' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SGSTNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGSTAMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SGSTAMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGSTAMOUNT' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SGSTAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_NAME' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_ADDRESS' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_CONTACT1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_CONTACT1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_CONTACT1' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_CONTACT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_CONTACT2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_CONTACT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_CONTACT2' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_CONTACT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_GSTNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_GSTNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_GSTNO' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_GSTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHOP_EMAILID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILLPRINT.SHOP_EMAILIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHOP_EMAILID' in table 'BILLPRINT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILLPRINT.SHOP_EMAILIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_DATENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.BILL_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_DATENull()
            Me(Me.tableBILLPRINT.BILL_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_SQFTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.TOTAL_SQFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_SQFTNull()
            Me(Me.tableBILLPRINT.TOTAL_SQFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRATENull()
            Me(Me.tableBILLPRINT.RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADVANCENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.ADVANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADVANCENull()
            Me(Me.tableBILLPRINT.ADVANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.FINAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINAL_AMOUNTNull()
            Me(Me.tableBILLPRINT.FINAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMTINWORDNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.AMTINWORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMTINWORDNull()
            Me(Me.tableBILLPRINT.AMTINWORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHITECT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.ARCHITECT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHITECT_NAMENull()
            Me(Me.tableBILLPRINT.ARCHITECT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHITECT_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.ARCHITECT_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHITECT_ADDRESSNull()
            Me(Me.tableBILLPRINT.ARCHITECT_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHITECT_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.ARCHITECT_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHITECT_CONTACTNull()
            Me(Me.tableBILLPRINT.ARCHITECT_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHITECT_EMAILIDNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.ARCHITECT_EMAILIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHITECT_EMAILIDNull()
            Me(Me.tableBILLPRINT.ARCHITECT_EMAILIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLIENT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.CLIENT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLIENT_NAMENull()
            Me(Me.tableBILLPRINT.CLIENT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_OF_PROJECTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.NAME_OF_PROJECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_OF_PROJECTNull()
            Me(Me.tableBILLPRINT.NAME_OF_PROJECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBJECTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SUBJECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBJECTNull()
            Me(Me.tableBILLPRINT.SUBJECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLOOR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.FLOOR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLOOR_NAMENull()
            Me(Me.tableBILLPRINT.FLOOR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_NONull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.BILL_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_NONull()
            Me(Me.tableBILLPRINT.BILL_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICE_NONull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.INVOICE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICE_NONull()
            Me(Me.tableBILLPRINT.INVOICE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLOOR_IDNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.FLOOR_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLOOR_IDNull()
            Me(Me.tableBILLPRINT.FLOOR_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORKINSQFTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.WORKINSQFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORKINSQFTNull()
            Me(Me.tableBILLPRINT.WORKINSQFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAY_DATENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.PAY_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAY_DATENull()
            Me(Me.tableBILLPRINT.PAY_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableBILLPRINT.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableBILLPRINT.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAY_DESCNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.PAY_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAY_DESCNull()
            Me(Me.tableBILLPRINT.PAY_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACT_NONull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.CONTACT_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACT_NONull()
            Me(Me.tableBILLPRINT.CONTACT_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAIL_IDNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.EMAIL_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAIL_IDNull()
            Me(Me.tableBILLPRINT.EMAIL_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGSTNUMNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.CGSTNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGSTNUMNull()
            Me(Me.tableBILLPRINT.CGSTNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGSTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.CGSTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGSTAMOUNTNull()
            Me(Me.tableBILLPRINT.CGSTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGSTNUMNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SGSTNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGSTNUMNull()
            Me(Me.tableBILLPRINT.SGSTNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGSTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SGSTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGSTAMOUNTNull()
            Me(Me.tableBILLPRINT.SGSTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_NAMENull()
            Me(Me.tableBILLPRINT.SHOP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_ADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_ADDRESSNull()
            Me(Me.tableBILLPRINT.SHOP_ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_CONTACT1Null() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_CONTACT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_CONTACT1Null()
            Me(Me.tableBILLPRINT.SHOP_CONTACT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_CONTACT2Null() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_CONTACT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_CONTACT2Null()
            Me(Me.tableBILLPRINT.SHOP_CONTACT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_GSTNONull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_GSTNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_GSTNONull()
            Me(Me.tableBILLPRINT.SHOP_GSTNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHOP_EMAILIDNull() As Boolean
            Return Me.IsNull(Me.tableBILLPRINT.SHOP_EMAILIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHOP_EMAILIDNull()
            Me(Me.tableBILLPRINT.SHOP_EMAILIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BILL_DETAILSRow
        Inherits Global.System.Data.DataRow
        
        Private tableBILL_DETAILS As BILL_DETAILSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBILL_DETAILS = CType(Me.Table,BILL_DETAILSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLOOR_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAILS.FLOOR_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLOOR_ID' in table 'BILL_DETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAILS.FLOOR_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
