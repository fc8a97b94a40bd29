' Wraps rows of two tables, BILL_DETAIL and ALLDATA, held inside a DataSet subclass, so callers
' read and write columns through named properties instead of indexing by column objects. Each
' property goes through the row's cached table reference (tableBILL_DETAIL or tableALLDATA) to get
' its DataColumn, then uses the base DataRow indexer to get or set the stored value. Getters
' convert the stored Object with CType and turn an InvalidCastException, such as the one a DBNull
' value causes, into a StrongTypingException. The paired IsXNull and SetXNull methods test for and
' store DBNull. Callers check IsXNull before reading a column that may be empty, because no getter
' supplies a default.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BILL_DETAILRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes the RATE column as text. The attribute makes the debugger step over this
        ''' accessor, so a failure here shows up at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RATE() As String
            Get
                ' Any InvalidCastException from the cast reaches the caller as a
                ' StrongTypingException, whatever its cause. It carries the DBNull message and
                ' keeps the original as InnerException, so a handler catching InvalidCastException
                ' will not see it.
                Try 
                    ' Me(column) reads the default row version: the proposed value while an edit
                    ' is open, otherwise the current one. CType then applies Visual Basic
                    ' conversion rules, and a DBNull value fails here and is caught below.
                    Return CType(Me(Me.tableBILL_DETAIL.RATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing is rejected by the DataRow indexer with an ArgumentException
                ' that asks for DBNull, so clearing RATE goes through SetRATENull instead.
                Me(Me.tableBILL_DETAIL.RATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' QUANTITY comes back as a String, so a caller doing arithmetic parses it first. For
        ''' example, "3" must become 3 before it can be multiplied by a parsed rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As String
            Get
                Try 
                    ' Same lookup as RATE: the typed column object from tableBILL_DETAIL indexes
                    ' the row, which avoids a name lookup on each read.
                    Return CType(Me(Me.tableBILL_DETAIL.QUANTITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing raises the table's ColumnChanging and ColumnChanged events. Outside
                ' BeginEdit it commits at once, and an Unchanged attached row becomes Modified.
                Me(Me.tableBILL_DETAIL.QUANTITYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this row computes AMOUNT from RATE and QUANTITY; whatever value the caller
        ''' assigns is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always blames DBNull, even when the stored value is simply not
                    ' convertible to String.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBILL_DETAIL.AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In BILL_DETAIL, SQFT is typed String, unlike the Integer SQFT on ALLDATARow, so a value
        ''' copied between the two rows needs an explicit conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SQFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableBILL_DETAIL.SQFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQFT' in table 'BILL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow converts the assigned value to the column's DataType. If it cannot,
                ' it throws ArgumentException and leaves the old value in place.
                Me(Me.tableBILL_DETAIL.SQFTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull(DataColumn) is True only for DBNull, so an ID holding an empty string counts as
        ''' not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableBILL_DETAIL.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column's AllowDBNull is
            ' False, storing it fails with NoNullAllowedException once the row is attached and the
            ' edit ends.
            Me(Me.tableBILL_DETAIL.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICE_NONull() As Boolean
            ' Tests INVOICE_NO for DBNull without reading it, so no conversion or exception is
            ' involved.
            Return Me.IsNull(Me.tableBILL_DETAIL.INVOICE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICE_NONull()
            ' Marks INVOICE_NO as holding no value; IsINVOICE_NONull returns True afterwards until
            ' a real value is assigned.
            Me(Me.tableBILL_DETAIL.INVOICE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRINT_TYPENull() As Boolean
            ' A True result means a read through an accessor for PRINT_TYPE would fail on the cast
            ' rather than yield an empty string.
            Return Me.IsNull(Me.tableBILL_DETAIL.PRINT_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRINT_TYPENull()
            ' Counts as a change to the row like any other assignment, so RowState and the
            ' column-change events behave as for a normal write.
            Me(Me.tableBILL_DETAIL.PRINT_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            ' Lets callers branch on an absent DESCRIPTION instead of catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tableBILL_DETAIL.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            ' Clears DESCRIPTION to DBNull, the only empty state IsDESCRIPTIONNull recognises.
            Me(Me.tableBILL_DETAIL.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_HNull() As Boolean
            ' SIZE_H and SIZE_V are checked separately; one being null says nothing about the
            ' other.
            Return Me.IsNull(Me.tableBILL_DETAIL.SIZE_HColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_HNull()
            ' Storing DBNull in SIZE_H leaves SQFT untouched, because this row recalculates
            ' nothing.
            Me(Me.tableBILL_DETAIL.SIZE_HColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZE_VNull() As Boolean
            ' Same DBNull test as SIZE_H, applied to the SIZE_V column.
            Return Me.IsNull(Me.tableBILL_DETAIL.SIZE_VColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZE_VNull()
            Me(Me.tableBILL_DETAIL.SIZE_VColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before the RATE getter: a row created by NewRow with no value or default for
        ''' RATE holds DBNull, so this returns True and the getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableBILL_DETAIL.RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRATENull()
            ' This is the supported way to empty RATE, since the setter refuses Nothing.
            Me(Me.tableBILL_DETAIL.RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            ' Guards the QUANTITY getter in the same way as IsRATENull guards RATE.
            Return Me.IsNull(Me.tableBILL_DETAIL.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            ' Sets QUANTITY to DBNull; a later read through QUANTITY then raises
            ' StrongTypingException.
            Me(Me.tableBILL_DETAIL.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            ' AMOUNT can be DBNull even when RATE and QUANTITY hold values, since no rule links
            ' them here.
            Return Me.IsNull(Me.tableBILL_DETAIL.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            ' Clears only AMOUNT; the other money and size columns keep their values.
            Me(Me.tableBILL_DETAIL.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSQFTNull() As Boolean
            ' Checks the text-typed SQFT column of BILL_DETAIL, not the Integer one on ALLDATARow.
            Return Me.IsNull(Me.tableBILL_DETAIL.SQFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSQFTNull()
            ' Empties SQFT in the same way as the other Set…Null methods, through the indexer with
            ' DBNull.
            Me(Me.tableBILL_DETAIL.SQFTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ALLDATARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only a DataRowBuilder, which the owning DataTable supplies when it builds a row (for
        ''' example through NewRow), can reach this constructor. Rows are therefore obtained from
        ''' the table rather than created with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first because it ties the row to its table. Me.Table has
            ' no value before that call, and the next line needs it.
            MyBase.New(rb)
            ' Caches the owning table with its typed column objects, which every property below
            ' uses. The cast throws InvalidCastException if the row was built for a table of
            ' another type.
            Me.tableALLDATA = CType(Me.Table,ALLDATADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    ' ID is read as a String here, so any numeric stored value is converted to its
                    ' text form by Visual Basic rules.
                    Return CType(Me(Me.tableALLDATA.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BILL_NO is text; whether it is unique across rows is not checked by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.BILL_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_NO' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a new BILL_NO marks the row Modified but does not touch any
                ' BILL_DETAIL row.
                Me(Me.tableALLDATA.BILL_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KEEPER is a plain text column with the usual DBNull-to-StrongTypingException behaviour
        ''' on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEEPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.KEEPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEEPER' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.KEEPERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CUSTOMER, ADDRESS and CONTACT_NO are separate text columns, each with its own null
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.CUSTOMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.CUSTOMERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because BILL_DATE is returned as a String, comparisons on it are textual: "10-01" orders
        ''' before "9-30".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BILL_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.BILL_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILL_DATE' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.BILL_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ADDRESS follows the same read-convert-or-throw pattern as the other text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.CONTACT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_NO' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.CONTACT_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TOTAL_AMOUNT is returned as text, so adding it to GST_AMOUNT requires parsing both
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.TOTAL_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL_AMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.TOTAL_AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GST_NO and GST are distinct columns; GST_NO is not consulted when GST is read or
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.GST_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST_NO' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.GST_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.GSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.GSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GST_AMOUNT and GSTAMOUNT map to two separate columns, and writing one leaves the other
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GST_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.GST_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST_AMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.GST_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSTAMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.GSTAMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.GSTAMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DESIGN_CHARGE is text like the other charges; no total is adjusted when it changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESIGN_CHARGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.DESIGN_CHARGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESIGN_CHARGE' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.DESIGN_CHARGEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No relation among FINAL_AMOUNT, ADVANCE and PENDING_AMOUNT is enforced by this row; each
        ''' setter writes only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINAL_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.FINAL_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINAL_AMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.FINAL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADVANCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.ADVANCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADVANCE' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.ADVANCEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PENDING_AMOUNT is stored as given, so a caller that derives it from FINAL_AMOUNT minus
        ''' ADVANCE writes the result here itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PENDING_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.PENDING_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PENDING_AMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.PENDING_AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRINT_TYPE on ALLDATA is read as text, with the same exception path as the columns
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRINT_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.PRINT_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINT_TYPE' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.PRINT_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SIZE_H and SIZE_V are text here, while SQFT below is an Integer, so deriving SQFT from
        ''' them requires parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_H() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.SIZE_HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_H' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.SIZE_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZE_V() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.SIZE_VColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE_V' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.SIZE_VColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This SQFT is an Integer. CType from Object uses Visual Basic numeric conversion, so
        ''' DBNull throws, while another numeric type is converted: a stored Decimal 12.5 would
        ''' round to even and give 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SQFT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.SQFTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQFT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and handed to the indexer, which converts it to the
                ' column's DataType or throws ArgumentException.
                Me(Me.tableALLDATA.SQFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.RATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.QUANTITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.AMOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CGST_NUM is read as Integer and CGST_AMT as Decimal. Nothing here derives the amount
        ''' from the number, so the two are set independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.CGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST_NUM' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.CGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CGST_AMT() As Decimal
            Get
                Try 
                    ' Decimal keeps the amount exact in base ten: for example, 0.1 plus 0.2 gives
                    ' exactly 0.3, unlike Double.
                    Return CType(Me(Me.tableALLDATA.CGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGST_AMT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.CGST_AMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SGST_NUM and SGST_AMT mirror the CGST pair in types and behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.SGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST_NUM' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.SGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGST_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.SGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGST_AMT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.SGST_AMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IGST_NUM is independent of the CGST and SGST columns; no rule excludes one when another
        ''' is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGST_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.IGST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST_NUM' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.IGST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGST_AMT() As Decimal
            Get
                Try 
                    ' A DBNull IGST_AMT makes this Decimal cast fail, which surfaces as
                    ' StrongTypingException like the other columns.
                    Return CType(Me(Me.tableALLDATA.IGST_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGST_AMT' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.IGST_AMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AMTINWORD is plain text. The row performs no number-to-words conversion, so any wording
        ''' is written by the caller to match the amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMTINWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableALLDATA.AMTINWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMTINWORD' in table 'ALLDATA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALLDATA.AMTINWORDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ALLDATA offers null checks here only for ID, BILL_NO, KEEPER, CUSTOMER and BILL_DATE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableALLDATA.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' After this, the ID getter throws until a non-null value is assigned again.
            Me(Me.tableALLDATA.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_NONull() As Boolean
            ' A True result means the BILL_NO getter would raise StrongTypingException, so callers
            ' test this first.
            Return Me.IsNull(Me.tableALLDATA.BILL_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_NONull()
            ' Clears BILL_NO to DBNull, subject to the column's AllowDBNull setting.
            Me(Me.tableALLDATA.BILL_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEEPERNull() As Boolean
            ' Tests KEEPER for DBNull; an empty string still reports False.
            Return Me.IsNull(Me.tableALLDATA.KEEPERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEEPERNull()
            Me(Me.tableALLDATA.KEEPERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNull() As Boolean
            ' Lets a caller skip an unset CUSTOMER without an exception.
            Return Me.IsNull(Me.tableALLDATA.CUSTOMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNull()
            Me(Me.tableALLDATA.CUSTOMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBILL_DATENull() As Boolean
            ' BILL_DATE counts as null only when it holds DBNull, not when it holds an empty date
            ' string.
            Return Me.IsNull(Me.tableALLDATA.BILL_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBILL_DATENull()
            ' Empties BILL_DATE through the indexer, which raises the column-change events like
            ' any write.
            Me(Me.tableALLDATA.BILL_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
