Option Strict Off
Option Explicit On

Namespace PosStockAllTableAdapters
    
    Partial Public Class AcStkAllTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal IsBaseUom As String, ByVal BaseUom As String, ByVal _Operator As String, ByVal Conversion_Rate As Global.System.Nullable(Of Decimal), ByVal UomPrice As Global.System.Nullable(Of Decimal), ByVal BarCode As String, ByVal POSPrice As Global.System.Nullable(Of Decimal), ByVal Description As String, ByVal Description1 As String, ByVal Category As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price1 As Global.System.Nullable(Of Decimal), ByVal Price2 As Global.System.Nullable(Of Decimal), ByVal Price3 As Global.System.Nullable(Of Decimal), ByVal Price4 As Global.System.Nullable(Of Decimal), ByVal Price5 As Global.System.Nullable(Of Decimal), ByVal Margin As Global.System.Nullable(Of Decimal), ByVal MinimumQty As Global.System.Nullable(Of Decimal), ByVal ReOrderQty As Global.System.Nullable(Of Decimal), ByVal BalanceQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal Grp As String, ByVal Brand As String, ByVal SalesAccount As String, ByVal SalesReturn As String, ByVal Colour As String, ByVal Sizes As String, ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal UomPoints As Global.System.Nullable(Of Decimal), ByVal UomRedeemPoints As Global.System.Nullable(Of Decimal), ByVal POSPoints As Global.System.Nullable(Of Decimal), ByVal POSRedeemPoints As Global.System.Nullable(Of Decimal), ByVal ISBN As String, ByVal Pwp As String, ByVal PwpDate As Global.System.Nullable(Of Date), ByVal UomPwpAmount As Global.System.Nullable(Of Decimal), ByVal UomPwpPrice As Global.System.Nullable(Of Decimal), ByVal POSPwpAmount As Global.System.Nullable(Of Decimal), ByVal POSPwpPrice As Global.System.Nullable(Of Decimal), ByVal MixID As String, ByVal DiscQty As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal DownloadBal As Global.System.Nullable(Of Decimal), ByVal CalcBal As Global.System.Nullable(Of Decimal), ByVal UomIsFreeOne As String, ByVal POSIsFreeOne As String, ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal PromoStaTime As Global.System.Nullable(Of Date), ByVal PromoEndTime As Global.System.Nullable(Of Date), ByVal IsSerial As String, ByVal IsWeightItem As String, ByVal StkStaDate As Global.System.Nullable(Of Date), ByVal PwpEndDate As Global.System.Nullable(Of Date), ByVal FreeStaDate As Global.System.Nullable(Of Date), ByVal FreeEndDate As Global.System.Nullable(Of Date), ByVal ChPriceExc As String, ByVal Counter As String, ByVal EditDate As Global.System.Nullable(Of Date), ByVal MixStaDate As Global.System.Nullable(Of Date), ByVal MixEndDate As Global.System.Nullable(Of Date), ByVal MixNoOfItem As Global.System.Nullable(Of Integer), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal PicturePath As String, ByVal Tax As Global.System.Nullable(Of Decimal), ByVal ArticleNo As String, ByVal DiscQtyIsValue As String, ByVal Active As String, ByVal AcGstTaxCodeSupply As String, ByVal IsOpenNotes As String, ByVal sIsGSTCom As String, ByVal sIsGST As String, ByVal Original_Code As String, ByVal Original_Uom As String, ByVal Original_IsBaseUom As String, ByVal Original_BaseUom As String, ByVal Original_Operator As String, ByVal Original_Conversion_Rate As Global.System.Nullable(Of Decimal), ByVal Original_UomPrice As Global.System.Nullable(Of Decimal), ByVal Original_BarCode As String, ByVal Original_POSPrice As Global.System.Nullable(Of Decimal), ByVal Original_Description As String, ByVal Original_Description1 As String, ByVal Original_Category As String, ByVal Original_Cost As Global.System.Nullable(Of Decimal), ByVal Original_Price1 As Global.System.Nullable(Of Decimal), ByVal Original_Price2 As Global.System.Nullable(Of Decimal), ByVal Original_Price3 As Global.System.Nullable(Of Decimal), ByVal Original_Price4 As Global.System.Nullable(Of Decimal), ByVal Original_Price5 As Global.System.Nullable(Of Decimal), ByVal Original_Margin As Global.System.Nullable(Of Decimal), ByVal Original_MinimumQty As Global.System.Nullable(Of Decimal), ByVal Original_ReOrderQty As Global.System.Nullable(Of Decimal), ByVal Original_BalanceQty As Global.System.Nullable(Of Decimal), ByVal Original_Grp As String, ByVal Original_Brand As String, ByVal Original_SalesAccount As String, ByVal Original_SalesReturn As String, ByVal Original_Colour As String, ByVal Original_Sizes As String, ByVal Original_MinimumPrice As Global.System.Nullable(Of Decimal), ByVal Original_UomPoints As Global.System.Nullable(Of Decimal), ByVal Original_UomRedeemPoints As Global.System.Nullable(Of Decimal), ByVal Original_POSPoints As Global.System.Nullable(Of Decimal), ByVal Original_POSRedeemPoints As Global.System.Nullable(Of Decimal), ByVal Original_ISBN As String, ByVal Original_Pwp As String, ByVal Original_PwpDate As Global.System.Nullable(Of Date), ByVal Original_UomPwpAmount As Global.System.Nullable(Of Decimal), ByVal Original_UomPwpPrice As Global.System.Nullable(Of Decimal), ByVal Original_POSPwpAmount As Global.System.Nullable(Of Decimal), ByVal Original_POSPwpPrice As Global.System.Nullable(Of Decimal), ByVal Original_MixID As String, ByVal Original_DiscQty As Global.System.Nullable(Of Decimal), ByVal Original_Discount As Global.System.Nullable(Of Decimal), ByVal Original_DownloadBal As Global.System.Nullable(Of Decimal), ByVal Original_CalcBal As Global.System.Nullable(Of Decimal), ByVal Original_UomIsFreeOne As String, ByVal Original_POSIsFreeOne As String, ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal), ByVal Original_PromoStaTime As Global.System.Nullable(Of Date), ByVal Original_PromoEndTime As Global.System.Nullable(Of Date), ByVal Original_IsSerial As String, ByVal Original_IsWeightItem As String, ByVal Original_StkStaDate As Global.System.Nullable(Of Date), ByVal Original_PwpEndDate As Global.System.Nullable(Of Date), ByVal Original_FreeStaDate As Global.System.Nullable(Of Date), ByVal Original_FreeEndDate As Global.System.Nullable(Of Date), ByVal Original_ChPriceExc As String, ByVal Original_Counter As String, ByVal Original_EditDate As Global.System.Nullable(Of Date), ByVal Original_MixStaDate As Global.System.Nullable(Of Date), ByVal Original_MixEndDate As Global.System.Nullable(Of Date), ByVal Original_MixNoOfItem As Global.System.Nullable(Of Integer), ByVal Original_MixDiscount As Global.System.Nullable(Of Decimal), ByVal Original_PicturePath As String, ByVal Original_Tax As Global.System.Nullable(Of Decimal), ByVal Original_ArticleNo As String, ByVal Original_DiscQtyIsValue As String, ByVal Original_Active As String, ByVal Original_AcGstTaxCodeSupply As String, ByVal Original_IsOpenNotes As String, ByVal Original_sIsGSTCom As String, ByVal Original_sIsGST As String) As Integer
            Return Me.Update(Original_Code, Original_Uom, IsBaseUom, BaseUom, _Operator, Conversion_Rate, UomPrice, BarCode, POSPrice, Description, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, Margin, MinimumQty, ReOrderQty, BalanceQty, Notes, Grp, Brand, SalesAccount, SalesReturn, Colour, Sizes, MinimumPrice, UomPoints, UomRedeemPoints, POSPoints, POSRedeemPoints, ISBN, Pwp, PwpDate, UomPwpAmount, UomPwpPrice, POSPwpAmount, POSPwpPrice, MixID, DiscQty, Discount, DownloadBal, CalcBal, UomIsFreeOne, POSIsFreeOne, PromoPrice, PromoStaTime, PromoEndTime, IsSerial, IsWeightItem, StkStaDate, PwpEndDate, FreeStaDate, FreeEndDate, ChPriceExc, Counter, EditDate, MixStaDate, MixEndDate, MixNoOfItem, MixDiscount, PicturePath, Tax, ArticleNo, DiscQtyIsValue, Active, AcGstTaxCodeSupply, IsOpenNotes, sIsGSTCom, sIsGST, Original_Code, Original_Uom, Original_IsBaseUom, Original_BaseUom, Original_Operator, Original_Conversion_Rate, Original_UomPrice, Original_BarCode, Original_POSPrice, Original_Description, Original_Description1, Original_Category, Original_Cost, Original_Price1, Original_Price2, Original_Price3, Original_Price4, Original_Price5, Original_Margin, Original_MinimumQty, Original_ReOrderQty, Original_BalanceQty, Original_Grp, Original_Brand, Original_SalesAccount, Original_SalesReturn, Original_Colour, Original_Sizes, Original_MinimumPrice, Original_UomPoints, Original_UomRedeemPoints, Original_POSPoints, Original_POSRedeemPoints, Original_ISBN, Original_Pwp, Original_PwpDate, Original_UomPwpAmount, Original_UomPwpPrice, Original_POSPwpAmount, Original_POSPwpPrice, Original_MixID, Original_DiscQty, Original_Discount, Original_DownloadBal, Original_CalcBal, Original_UomIsFreeOne, Original_POSIsFreeOne, Original_PromoPrice, Original_PromoStaTime, Original_PromoEndTime, Original_IsSerial, Original_IsWeightItem, Original_StkStaDate, Original_PwpEndDate, Original_FreeStaDate, Original_FreeEndDate, Original_ChPriceExc, Original_Counter, Original_EditDate, Original_MixStaDate, Original_MixEndDate, Original_MixNoOfItem, Original_MixDiscount, Original_PicturePath, Original_Tax, Original_ArticleNo, Original_DiscQtyIsValue, Original_Active, Original_AcGstTaxCodeSupply, Original_IsOpenNotes, Original_sIsGSTCom, Original_sIsGST)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteBarcode(ByVal Original_Barcode As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Original_Barcode Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Original_Barcode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteStock(ByVal Original_Code As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (Original_Code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Code")
            Else
                command.Parameters(0).Value = CType(Original_Code,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
