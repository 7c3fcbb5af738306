Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCSalesConfirmTerminalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFrom' in table 'TCSalesConfirmTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.DateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTo' in table 'TCSalesConfirmTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.DateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Confirmation() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.ConfirmationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confirmation' in table 'TCSalesConfirmTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.ConfirmationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrataZoTotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.DrataZoTotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrataZoTotalSales' in table 'TCSalesConfirmTerminal' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.DrataZoTotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICenterTotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.ICenterTotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICenterTotalSales' in table 'TCSalesConfirmTerminal' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.ICenterTotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'TCSalesConfirmTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TCSalesConfirmTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrataZoSalesCheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmTerminal.DrataZoSalesCheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrataZoSalesCheck' in table 'TCSalesConfirmTerminal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmTerminal.DrataZoSalesCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.DocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableTCSalesConfirmTerminal.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCounterNull()
            Me(Me.tableTCSalesConfirmTerminal.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateFromNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.DateFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateFromNull()
            Me(Me.tableTCSalesConfirmTerminal.DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateToNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.DateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateToNull()
            Me(Me.tableTCSalesConfirmTerminal.DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfirmationNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.ConfirmationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfirmationNull()
            Me(Me.tableTCSalesConfirmTerminal.ConfirmationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrataZoTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.DrataZoTotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrataZoTotalSalesNull()
            Me(Me.tableTCSalesConfirmTerminal.DrataZoTotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsICenterTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.ICenterTotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetICenterTotalSalesNull()
            Me(Me.tableTCSalesConfirmTerminal.ICenterTotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableTCSalesConfirmTerminal.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.TerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalNull()
            Me(Me.tableTCSalesConfirmTerminal.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrataZoSalesCheckNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmTerminal.DrataZoSalesCheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrataZoSalesCheckNull()
            Me(Me.tableTCSalesConfirmTerminal.DrataZoSalesCheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCSalesConfirmRequestRepostRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCSalesConfirmRequestRepost As TCSalesConfirmRequestRepostDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCSalesConfirmRequestRepost = CType(Me.Table,TCSalesConfirmRequestRepostDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmRequestRepost.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'TCSalesConfirmRequestRepost' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmRequestRepost.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmRequestRepost.TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TCSalesConfirmRequestRepost' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmRequestRepost.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmRequestRepost.DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFrom' in table 'TCSalesConfirmRequestRepost' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmRequestRepost.DateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCSalesConfirmRequestRepost.DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTo' in table 'TCSalesConfirmRequestRepost' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCSalesConfirmRequestRepost.DateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmRequestRepost.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCounterNull()
            Me(Me.tableTCSalesConfirmRequestRepost.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmRequestRepost.TerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalNull()
            Me(Me.tableTCSalesConfirmRequestRepost.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateFromNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmRequestRepost.DateFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateFromNull()
            Me(Me.tableTCSalesConfirmRequestRepost.DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateToNull() As Boolean
            Return Me.IsNull(Me.tableTCSalesConfirmRequestRepost.DateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateToNull()
            Me(Me.tableTCSalesConfirmRequestRepost.DateToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosCounterMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcPosCounterMenu As TCAcPosCounterMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcPosCounterMenu = CType(Me.Table,TCAcPosCounterMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCounterMenu.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'TCAcPosCounterMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCounterMenu.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCounterMenu.TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TCAcPosCounterMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCounterMenu.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCounterMenu.MenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menu' in table 'TCAcPosCounterMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCounterMenu.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCounterNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCounterMenu.CounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCounterNull()
            Me(Me.tableTCAcPosCounterMenu.CounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCounterMenu.TerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalNull()
            Me(Me.tableTCAcPosCounterMenu.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCounterMenu.MenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMenuNull()
            Me(Me.tableTCAcPosCounterMenu.MenuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TCAcPosCatMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcPosCatMenu As TCAcPosCatMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcPosCatMenu = CType(Me.Table,TCAcPosCatMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCatMenu.MenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menu' in table 'TCAcPosCatMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCatMenu.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Page() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCatMenu.PageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Page' in table 'TCAcPosCatMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCatMenu.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCatMenu.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TCAcPosCatMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCatMenu.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosCatMenu.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'TCAcPosCatMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosCatMenu.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCatMenu.MenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMenuNull()
            Me(Me.tableTCAcPosCatMenu.MenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPageNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCatMenu.PageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPageNull()
            Me(Me.tableTCAcPosCatMenu.PageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCatMenu.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableTCAcPosCatMenu.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosCatMenu.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableTCAcPosCatMenu.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCAcPosItemMenuRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCAcPosItemMenu As TCAcPosItemMenuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCAcPosItemMenu = CType(Me.Table,TCAcPosItemMenuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosItemMenu.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barcode' in table 'TCAcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosItemMenu.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Menu() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosItemMenu.MenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menu' in table 'TCAcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosItemMenu.MenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosItemMenu.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'TCAcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosItemMenu.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Page() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosItemMenu.PageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Page' in table 'TCAcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosItemMenu.PageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCAcPosItemMenu.PositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'TCAcPosItemMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcPosItemMenu.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosItemMenu.BarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarcodeNull()
            Me(Me.tableTCAcPosItemMenu.BarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMenuNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosItemMenu.MenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMenuNull()
            Me(Me.tableTCAcPosItemMenu.MenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosItemMenu.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableTCAcPosItemMenu.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPageNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosItemMenu.PageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPageNull()
            Me(Me.tableTCAcPosItemMenu.PageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableTCAcPosItemMenu.PositionColumn)
        End Function
        
    End Class
    
End Class
