Namespace PosStockAllTableAdapters
    
    Partial Public Class AcStkAllTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Code As String, ByVal Uom As String, ByVal IsBaseUom As String, ByVal BaseUom As String, ByVal _Operator As String, ByVal Conversion_Rate As Global.System.Nullable(Of Decimal), ByVal UomPrice As Global.System.Nullable(Of Decimal), ByVal BarCode As String, ByVal POSPrice As Global.System.Nullable(Of Decimal), ByVal Description As String, ByVal Description1 As String, ByVal Category As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price1 As Global.System.Nullable(Of Decimal), ByVal Price2 As Global.System.Nullable(Of Decimal), ByVal Price3 As Global.System.Nullable(Of Decimal), ByVal Price4 As Global.System.Nullable(Of Decimal), ByVal Price5 As Global.System.Nullable(Of Decimal), ByVal Margin As Global.System.Nullable(Of Decimal), ByVal MinimumQty As Global.System.Nullable(Of Decimal), ByVal ReOrderQty As Global.System.Nullable(Of Decimal), ByVal BalanceQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal Grp As String, ByVal Brand As String, ByVal SalesAccount As String, ByVal SalesReturn As String, ByVal Colour As String, ByVal Sizes As String, ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal UomPoints As Global.System.Nullable(Of Decimal), ByVal UomRedeemPoints As Global.System.Nullable(Of Decimal), ByVal POSPoints As Global.System.Nullable(Of Decimal), ByVal POSRedeemPoints As Global.System.Nullable(Of Decimal), ByVal ISBN As String, ByVal Pwp As String, ByVal PwpDate As Global.System.Nullable(Of Date), ByVal UomPwpAmount As Global.System.Nullable(Of Decimal), ByVal UomPwpPrice As Global.System.Nullable(Of Decimal), ByVal POSPwpAmount As Global.System.Nullable(Of Decimal), ByVal POSPwpPrice As Global.System.Nullable(Of Decimal), ByVal MixID As String, ByVal DiscQty As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal DownloadBal As Global.System.Nullable(Of Decimal), ByVal CalcBal As Global.System.Nullable(Of Decimal), ByVal UomIsFreeOne As String, ByVal POSIsFreeOne As String, ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal PromoStaTime As Global.System.Nullable(Of Date), ByVal PromoEndTime As Global.System.Nullable(Of Date), ByVal IsSerial As String, ByVal IsWeightItem As String, ByVal StkStaDate As Global.System.Nullable(Of Date), ByVal PwpEndDate As Global.System.Nullable(Of Date), ByVal FreeStaDate As Global.System.Nullable(Of Date), ByVal FreeEndDate As Global.System.Nullable(Of Date), ByVal ChPriceExc As String, ByVal Counter As String, ByVal EditDate As Global.System.Nullable(Of Date), ByVal MixStaDate As Global.System.Nullable(Of Date), ByVal MixEndDate As Global.System.Nullable(Of Date), ByVal MixNoOfItem As Global.System.Nullable(Of Integer), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal PicturePath As String, ByVal Tax As Global.System.Nullable(Of Decimal), ByVal ArticleNo As String, ByVal DiscQtyIsValue As String, ByVal Active As String, ByVal AcGstTaxCodeSupply As String, ByVal IsOpenNotes As String, ByVal sIsGSTCom As String, ByVal sIsGST As String) As Integer
            If (Code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Code")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Code,String)
            End If
            If (Uom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Uom")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Uom,String)
            End If
            If (IsBaseUom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IsBaseUom,String)
            End If
            If (BaseUom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BaseUom,String)
            End If
            If (_Operator Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(_Operator,String)
            End If
            If (Conversion_Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Conversion_Rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (UomPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(UomPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(BarCode,String)
            End If
            If (POSPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(POSPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Description,String)
            End If
            If (Description1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Description1,String)
            End If
            If (Category Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Category,String)
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Price1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Price1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Price2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Price2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Price3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Price3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Price4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Price4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Price5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Price5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Margin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Margin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MinimumQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MinimumQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ReOrderQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ReOrderQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (BalanceQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(BalanceQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Notes,String)
            End If
            If (Grp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Grp,String)
            End If
            If (Brand Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Brand,String)
            End If
            If (SalesAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SalesAccount,String)
            End If
            If (SalesReturn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SalesReturn,String)
            End If
            If (Colour Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Colour,String)
            End If
            If (Sizes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Sizes,String)
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (UomPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(UomPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (UomRedeemPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(UomRedeemPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (POSPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(POSPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (POSRedeemPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(POSRedeemPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ISBN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ISBN,String)
            End If
            If (Pwp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Pwp,String)
            End If
            If (PwpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PwpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (UomPwpAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(UomPwpAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (UomPwpPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(UomPwpPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (POSPwpAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(POSPwpAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (POSPwpPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(POSPwpPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MixID,String)
            End If
            If (DiscQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DiscQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DownloadBal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DownloadBal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (CalcBal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CalcBal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (UomIsFreeOne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UomIsFreeOne,String)
            End If
            If (POSIsFreeOne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(POSIsFreeOne,String)
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PromoStaTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PromoStaTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PromoEndTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PromoEndTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (IsSerial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(IsSerial,String)
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(IsWeightItem,String)
            End If
            If (StkStaDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(StkStaDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PwpEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PwpEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (FreeStaDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(FreeStaDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FreeEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FreeEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ChPriceExc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ChPriceExc,String)
            End If
            If (Counter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Counter,String)
            End If
            If (EditDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EditDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (MixStaDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(MixStaDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MixEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MixEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(MixNoOfItem.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PicturePath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PicturePath,String)
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ArticleNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ArticleNo,String)
            End If
            If (DiscQtyIsValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DiscQtyIsValue,String)
            End If
            If (Active Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Active,String)
            End If
            If (AcGstTaxCodeSupply Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(AcGstTaxCodeSupply,String)
            End If
            If (IsOpenNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(IsOpenNotes,String)
            End If
            If (sIsGSTCom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(sIsGSTCom,String)
            End If
            If (sIsGST Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(sIsGST,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
