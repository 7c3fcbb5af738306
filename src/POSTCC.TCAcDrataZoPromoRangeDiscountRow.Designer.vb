Option Strict Off
Option Explicit On

Partial Public Class POSTCC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TCAcDrataZoPromoRangeDiscountRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.DocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNo' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountType' in table 'TCAcDrataZoPromoRangeDiscount' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsUsePercentage() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.IsUsePercentageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUsePercentage' in table 'TCAcDrataZoPromoRangeDiscount' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.IsUsePercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.StockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockID' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.StockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.UomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uom' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.UomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.DateStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateStart' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.DateStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.DateEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStart' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range1From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range1From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range1To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range1To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range1Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range1Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range1DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range2From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range2From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range2To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range2To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range2Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range2Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range2DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range3From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range3From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range3To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range3To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range3Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range3Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range3DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range4From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range4From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range4To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range4To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range4Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range4Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range4DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range5From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range5From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range5To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range5To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range5Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range5Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range5DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range6From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range6From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range6To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range6To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range6Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range6Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range6DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range7From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range7From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range7To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range7To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range7Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range7Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range7DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range8From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range8From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range8To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range8To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range8Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range8Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range8DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range9From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range9From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range9To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range9To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range9Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range9Discount' in table 'TCAcDrataZoPromoRangeDiscount' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range9DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range10From() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10FromColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range10From' in table 'TCAcDrataZoPromoRangeDiscount' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range10To() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10ToColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range10To' in table 'TCAcDrataZoPromoRangeDiscount' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Range10Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Range10Discount' in table 'TCAcDrataZoPromoRangeDiscount' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTCAcDrataZoPromoRangeDiscount.Range10DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoRangeDiscount.DocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentNoNull()
            Me(Me.tableTCAcDrataZoPromoRangeDiscount.DocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoRangeDiscount.DiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountTypeNull()
            Me(Me.tableTCAcDrataZoPromoRangeDiscount.DiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsUsePercentageNull() As Boolean
            Return Me.IsNull(Me.tableTCAcDrataZoPromoRangeDiscount.IsUsePercentageColumn)
        End Function
        
    End Class
    
End Class
