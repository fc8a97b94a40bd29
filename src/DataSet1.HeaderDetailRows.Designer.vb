Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILL_HEADERRow
        Inherits Global.System.Data.DataRow
        
        Private tableBILL_HEADER As BILL_HEADERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBILL_HEADER = CType(Me.Table,BILL_HEADERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.BILL_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_NO' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.BILL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEEPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.KEEPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEEPER' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.KEEPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.CUSTOMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.CUSTOMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.BILL_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_DATE' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.BILL_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.TOTAL_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMOUNT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.TOTAL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.GST_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST_NO' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.GST_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.GSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.GSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.GST_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST_AMOUNT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.GST_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTAMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.GSTAMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAMOUNT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.GSTAMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESIGN_CHARGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.DESIGN_CHARGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESIGN_CHARGE' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.DESIGN_CHARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINAL_AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.FINAL_AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINAL_AMOUNT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.FINAL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADVANCE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.ADVANCEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADVANCE' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.ADVANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PENDING_AMOUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.PENDING_AMOUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PENDING_AMOUNT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.PENDING_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.TRANS_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANS_DATE' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.TRANS_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.CGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST_NUM' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.CGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGST_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.CGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST_AMT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.CGST_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.SGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST_NUM' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.SGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGST_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.SGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST_AMT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.SGST_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.IGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST_NUM' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.IGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGST_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.IGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST_AMT' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.IGST_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMTINWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_HEADER.AMTINWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMTINWORD' in table 'BILL_HEADER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_HEADER.AMTINWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableBILL_HEADER.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_NONull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.BILL_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_NONull()
            Me(Me.tableBILL_HEADER.BILL_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEEPERNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.KEEPERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEEPERNull()
            Me(Me.tableBILL_HEADER.KEEPERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.CUSTOMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNull()
            Me(Me.tableBILL_HEADER.CUSTOMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_DATENull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.BILL_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_DATENull()
            Me(Me.tableBILL_HEADER.BILL_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.TOTAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMOUNTNull()
            Me(Me.tableBILL_HEADER.TOTAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGST_NONull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.GST_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGST_NONull()
            Me(Me.tableBILL_HEADER.GST_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.GSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTNull()
            Me(Me.tableBILL_HEADER.GSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGST_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.GST_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGST_AMOUNTNull()
            Me(Me.tableBILL_HEADER.GST_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSTAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.GSTAMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSTAMOUNTNull()
            Me(Me.tableBILL_HEADER.GSTAMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESIGN_CHARGENull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.DESIGN_CHARGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESIGN_CHARGENull()
            Me(Me.tableBILL_HEADER.DESIGN_CHARGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFINAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.FINAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFINAL_AMOUNTNull()
            Me(Me.tableBILL_HEADER.FINAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADVANCENull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.ADVANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADVANCENull()
            Me(Me.tableBILL_HEADER.ADVANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPENDING_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.PENDING_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPENDING_AMOUNTNull()
            Me(Me.tableBILL_HEADER.PENDING_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANS_DATENull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.TRANS_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANS_DATENull()
            Me(Me.tableBILL_HEADER.TRANS_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.CGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGST_NUMNull()
            Me(Me.tableBILL_HEADER.CGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.CGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCGST_AMTNull()
            Me(Me.tableBILL_HEADER.CGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.SGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGST_NUMNull()
            Me(Me.tableBILL_HEADER.SGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.SGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSGST_AMTNull()
            Me(Me.tableBILL_HEADER.SGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGST_NUMNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.IGST_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGST_NUMNull()
            Me(Me.tableBILL_HEADER.IGST_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGST_AMTNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.IGST_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGST_AMTNull()
            Me(Me.tableBILL_HEADER.IGST_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMTINWORDNull() As Boolean
            Return Me.IsNull(Me.tableBILL_HEADER.AMTINWORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMTINWORDNull()
            Me(Me.tableBILL_HEADER.AMTINWORDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BILL_DETAILRow
        Inherits Global.System.Data.DataRow
        
        Private tableBILL_DETAIL As BILL_DETAILDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBILL_DETAIL = CType(Me.Table,BILL_DETAILDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.INVOICE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NO' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.INVOICE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRINT_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.PRINT_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINT_TYPE' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.PRINT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_H() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.SIZE_HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_H' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.SIZE_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_V() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.SIZE_VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_V' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.SIZE_VColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
