' Wraps raw DataRow storage in typed rows for several tables of the POSTCC data set, so callers
' read and write columns through named properties instead of column objects and Object casts. Each
' row class keeps a reference to its own typed table, taken once in its constructor, and every
' property, null test and null setter reaches its column through that reference. Getters cast the
' stored Object to the property type and turn a failed cast, such as one on DBNull, into a
' StrongTypingException, so callers are expected to test the matching IsXNull function first.
' Setters and SetXNull methods write through the DataRow indexer, so the table's column types,
' constraints and change events apply to every write.
Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCAcPosItemMenuRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the Position cell of this row by storing DBNull, after which DataRow.IsNull on
        ''' that column returns True. The write goes through the DataRow indexer, so the column's
        ''' null and read-only rules and the table's column-change events apply just as they do for
        ''' an ordinary assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker DataRow uses for a
            ' missing value.
            Me(Me.tableTCAcPosItemMenu.PositionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSysItemUpdateDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, cached so that each accessor below can reach its column
        ''' objects without casting Me.Table again on every call.
        ''' </summary>
        Private tableTCSysItemUpdateDate As TCSysItemUpdateDateDataTable
        
        ''' <summary>
        ''' A DataRowBuilder is supplied by the DataTable itself when it creates a row, so rows of
        ''' this class come from the table, for example through DataTable.NewRow or a load into the
        ''' table, rather than from outside code calling this Friend constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, so Me.Table is usable only after
            ' this call; the cast on the next line depends on this order.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row's table is not a
            ' TCSysItemUpdateDateDataTable, so once construction succeeds the cached field can be
            ' trusted to have this type.
            Me.tableTCSysItemUpdateDate = CType(Me.Table,TCSysItemUpdateDateDataTable)
        End Sub
        
        ''' <summary>
        ''' Date access to the POSMenu cell. Assigning a Date and reading it back returns that Date;
        ''' after SetPOSMenuNull the same read throws StrongTypingException rather than returning a
        ''' default Date, so test IsPOSMenuNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSMenu() As Date
            Get
                ' The indexer returns the stored Object, which is DBNull for an empty cell, and
                ' CType cannot turn DBNull into a Date, so that case ends in the Catch below.
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.POSMenuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' low-level cast failure stays visible while the message names the column and
                    ' table involved.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSMenu' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer checks the value against the column's data type and raises
                ' the table's ColumnChanging and ColumnChanged events; inside BeginEdit the value
                ' stays proposed until EndEdit commits it.
                Me(Me.tableTCSysItemUpdateDate.POSMenuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as POSMenu, applied to the POSCatPosition cell. Each Date
        ''' column of this row is independent, so nulling one leaves the others readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSCatPosition() As Date
            Get
                ' Only the cast can fail here; the column lookup uses the cached table field, so
                ' the column object is the same on every call.
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.POSCatPositionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSCatPosition' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date value is stored as given; no rounding or time-of-day trimming happens in
                ' this setter.
                Me(Me.tableTCSysItemUpdateDate.POSCatPositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the POSItemPosition cell, throwing StrongTypingException when the cell is
        ''' DBNull and writing through the indexer on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSItemPosition() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.POSItemPositionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSItemPosition' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysItemUpdateDate.POSItemPositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the TerminalMenu cell; like the other Date properties of this row, it has
        ''' no default value to fall back on when the cell is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerminalMenu() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.TerminalMenuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalMenu' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysItemUpdateDate.TerminalMenuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the VoucherMaintenance cell, with the same
        ''' DBNull-to-StrongTypingException conversion as the other getters of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VoucherMaintenance() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.VoucherMaintenanceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message is built by joining two string literals with a line
                    ' continuation; the result is one sentence naming the column and table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherMaintenance' in table 'TCSysItemUpdateDate' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysItemUpdateDate.VoucherMaintenanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the ModifierMenu cell; reading it while empty throws, and writing it goes
        ''' through the same indexer checks and events as every other setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierMenu() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.ModifierMenuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierMenu' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysItemUpdateDate.ModifierMenuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the ItemModifier cell, the last of this row's Date columns, following the
        ''' same get, set and null pattern as the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemModifier() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSysItemUpdateDate.ItemModifierColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemModifier' in table 'TCSysItemUpdateDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSysItemUpdateDate.ItemModifierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the POSMenu cell holds DBNull. Call it before reading POSMenu,
        ''' because that getter throws in the null case instead of returning a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.POSMenuColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in POSMenu. A later IsPOSMenuNull returns True and a later read of POSMenu
        ''' throws until a Date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSMenuNull()
            Me(Me.tableTCSysItemUpdateDate.POSMenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for POSCatPosition, answered by DataRow.IsNull on the cached column rather
        ''' than by catching the getter's exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSCatPositionNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.POSCatPositionColumn)
        End Function
        
        ''' <summary>
        ''' Empties POSCatPosition by writing DBNull through the indexer; calling it on a cell that
        ''' is already null stores DBNull again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSCatPositionNull()
            Me(Me.tableTCSysItemUpdateDate.POSCatPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for POSItemPosition; it never throws for a DBNull cell, unlike the property
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSItemPositionNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.POSItemPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSItemPositionNull()
            Me(Me.tableTCSysItemUpdateDate.POSItemPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TerminalMenu, the guard to pair with the TerminalMenu getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.TerminalMenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalMenuNull()
            Me(Me.tableTCSysItemUpdateDate.TerminalMenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for VoucherMaintenance, used the same way as the other IsXNull functions of
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoucherMaintenanceNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.VoucherMaintenanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoucherMaintenanceNull()
            Me(Me.tableTCSysItemUpdateDate.VoucherMaintenanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifierMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.ModifierMenuColumn)
        End Function
        
        ''' <summary>
        ''' Empties ModifierMenu; the same column-change events fire as for an assignment of a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifierMenuNull()
            Me(Me.tableTCSysItemUpdateDate.ModifierMenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemModifierNull() As Boolean
            Return Me.IsNull(Me.tableTCSysItemUpdateDate.ItemModifierColumn)
        End Function
        
        ''' <summary>
        ''' Empties ItemModifier, after which IsItemModifierNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemModifierNull()
            Me(Me.tableTCSysItemUpdateDate.ItemModifierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosMenuRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning TCAcPosMenu table, set once in the constructor and used by
        ''' every accessor of this row.
        ''' </summary>
        Private tableTCAcPosMenu As TCAcPosMenuDataTable
        
        ''' <summary>
        ''' As with the other row classes, the builder comes from the table, and the cast of
        ''' Me.Table after MyBase.New throws if the row belongs to a table of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcPosMenu = CType(Me.Table,TCAcPosMenuDataTable)
        End Sub
        
        ''' <summary>
        ''' String access to the Code cell. An empty string is stored and read back as an empty
        ''' string, while a DBNull cell makes this getter throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                ' CType on DBNull to String raises InvalidCastException, so a null Code is
                ' reported by the Catch rather than being returned as Nothing.
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to the Description cell, with the same null handling as Code: check
        ''' IsDescriptionNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to the CreateBy cell; this row fills no value by itself, so the cell holds
        ''' whatever the caller or the loaded data put there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the CreateDate cell. Nothing here sets it automatically when the row is
        ''' added, and reading it while it is DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to the EditBy cell; this row does not tie it to EditDate, so each can be
        ''' set or nulled alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the EditDate cell, read and written independently of CreateDate and
        ''' EditBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosMenu.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'TCAcPosMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosMenu.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when Code holds DBNull; an empty string is not DBNull, so it returns False for
        ''' "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.CodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Code, which is different from storing an empty string: afterwards the
        ''' Code getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableTCAcPosMenu.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableTCAcPosMenu.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CreateBy, paired with SetCreateByNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreateByNull()
            Me(Me.tableTCAcPosMenu.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CreateDate, the guard before reading that Date property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableTCAcPosMenu.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditByNull()
            Me(Me.tableTCAcPosMenu.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosMenu.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Empties EditDate by writing DBNull; EditBy keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditDateNull()
            Me(Me.tableTCAcPosMenu.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcVoucherMainRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning TCAcVoucherMain table, set once in the constructor.
        ''' </summary>
        Private tableTCAcVoucherMain As TCAcVoucherMainDataTable
        
        ''' <summary>
        ''' The constructor binds the row to its table through the base class first, then casts
        ''' Me.Table to the voucher table type; that cast throws if the types do not match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcVoucherMain = CType(Me.Table,TCAcVoucherMainDataTable)
        End Sub
        
        ''' <summary>
        ''' String access to the DocumentNo cell; this row does no format check, so any string the
        ''' column accepts is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.DocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNo' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VoucherNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.VoucherNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherNo' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.VoucherNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to the Amount cell. Assigning 19.99D stores 19.99 and reads back as
        ''' 19.99D; Decimal keeps exact base-10 digits, so amounts added together do not pick up
        ''' binary rounding error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date access to the ExpiredDate cell. This row does no comparison with the current date,
        ''' so any expiry test is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpiredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.ExpiredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiredDate' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.ExpiredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer access to the VoucherType cell; the row stores and returns the number only and
        ''' gives no meaning to any value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VoucherType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.VoucherTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherType' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.VoucherTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MasterActive is held as a String, not a Boolean, and this row neither parses nor limits
        ''' its content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.MasterActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterActive' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.MasterActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DetailActive is likewise a String that this row does not interpret, and it is set
        ''' independently of MasterActive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.DetailActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailActive' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.DetailActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to the IsUse cell; despite the Is prefix it is a property, and its null
        ''' test is IsIsUseNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsUse() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherMain.IsUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUse' in table 'TCAcVoucherMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherMain.IsUseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when DocumentNo holds DBNull; check it before reading the DocumentNo property,
        ''' which throws in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.DocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableTCAcVoucherMain.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoucherNoNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.VoucherNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoucherNoNull()
            Me(Me.tableTCAcVoucherMain.VoucherNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Amount is DBNull. A zero amount is a stored value, so for 0D this returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.AmountColumn)
        End Function
        
        ''' <summary>
        ''' Empties Amount by writing DBNull, which is different from setting it to 0D: afterwards
        ''' the Amount getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableTCAcVoucherMain.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpiredDateNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.ExpiredDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpiredDateNull()
            Me(Me.tableTCAcVoucherMain.ExpiredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for VoucherType; a stored 0 is a value, not a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.VoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoucherTypeNull()
            Me(Me.tableTCAcVoucherMain.VoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterActiveNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.MasterActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterActiveNull()
            Me(Me.tableTCAcVoucherMain.MasterActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailActiveNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.DetailActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailActiveNull()
            Me(Me.tableTCAcVoucherMain.DetailActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the IsUse cell; the doubled prefix comes from joining Is to the property
        ''' name IsUse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsUseNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherMain.IsUseColumn)
        End Function
        
        ''' <summary>
        ''' Empties IsUse by writing DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsUseNull()
            Me(Me.tableTCAcVoucherMain.IsUseColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcVoucherInActiveRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning TCAcVoucherInActive table, which this row uses for its single
        ''' DocumentNo column.
        ''' </summary>
        Private tableTCAcVoucherInActive As TCAcVoucherInActiveDataTable
        
        ''' <summary>
        ''' Same construction order as the other rows: bind through MyBase.New, then cast Me.Table
        ''' to the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcVoucherInActive = CType(Me.Table,TCAcVoucherInActiveDataTable)
        End Sub
        
        ''' <summary>
        ''' String access to the only cell this row exposes; reading it while DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcVoucherInActive.DocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNo' in table 'TCAcVoucherInActive' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcVoucherInActive.DocumentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when DocumentNo holds DBNull; this is the guard before reading the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableTCAcVoucherInActive.DocumentNoColumn)
        End Function
        
        ''' <summary>
        ''' Empties DocumentNo, after which the DocumentNo getter throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableTCAcVoucherInActive.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCAcModifierRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds the row from the table's builder and caches its typed table, which the three
        ''' accessors below depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs after MyBase.New so that Me.Table is already set, and it throws if the
            ' row's table is not a TCAcModifierDataTable.
            Me.tableTCAcModifier = CType(Me.Table,TCAcModifierDataTable)
        End Sub
        
        ''' <summary>
        ''' String access to the ModifierGroup cell; a DBNull cell makes this getter throw instead
        ''' of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifier.ModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroup' in table 'TCAcModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifier.ModifierGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String access to the Modifier cell, independent of ModifierGroup: setting or nulling one
        ''' does not touch the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifier.ModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modifier' in table 'TCAcModifier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcModifier.ModifierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsStk is a String, not a Boolean, and this row does not interpret its content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsStk() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcModifier.IsStkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStk' in table 'TCAcModifier' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, so the column's type and null rules and the table's
                ' change events apply here as for every other setter in these rows.
                Me(Me.tableTCAcModifier.IsStkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
