Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PosStockAllDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnstockid = MyBase.Columns("stockid")
            Me.columnbarcode = MyBase.Columns("barcode")
            Me.columnuom = MyBase.Columns("uom")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPosPrice = MyBase.Columns("PosPrice")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice1 = MyBase.Columns("Price1")
            Me.columnPrice2 = MyBase.Columns("Price2")
            Me.columnPrice3 = MyBase.Columns("Price3")
            Me.columnPrice4 = MyBase.Columns("Price4")
            Me.columnPrice5 = MyBase.Columns("Price5")
            Me.columnBalanceQty = MyBase.Columns("BalanceQty")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGrp = MyBase.Columns("Grp")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnSizes = MyBase.Columns("Sizes")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnPwp = MyBase.Columns("Pwp")
            Me.columnPwpDate = MyBase.Columns("PwpDate")
            Me.columnPwpEndDate = MyBase.Columns("PwpEndDate")
            Me.columnDiscQty = MyBase.Columns("DiscQty")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnchPriceExc = MyBase.Columns("chPriceExc")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnMinimumPrice = MyBase.Columns("MinimumPrice")
            Me.columnPosPoints = MyBase.Columns("PosPoints")
            Me.columnPosRedeemPoints = MyBase.Columns("PosRedeemPoints")
            Me.columnPosPwpAmount = MyBase.Columns("PosPwpAmount")
            Me.columnPosPwpPrice = MyBase.Columns("PosPwpPrice")
            Me.columnPosIsFreeOne = MyBase.Columns("PosIsFreeOne")
            Me.columnPromoPrice = MyBase.Columns("PromoPrice")
            Me.columnPromoStaTime = MyBase.Columns("PromoStaTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnStkStaDate = MyBase.Columns("StkStaDate")
            Me.columnFreeStaDate = MyBase.Columns("FreeStaDate")
            Me.columnCounter = MyBase.Columns("Counter")
            Me.columnFreeEndDate = MyBase.Columns("FreeEndDate")
            Me.columnMixId = MyBase.Columns("MixId")
            Me.columnMixStaDate = MyBase.Columns("MixStaDate")
            Me.columnMixEndDate = MyBase.Columns("MixEndDate")
            Me.columnMixNoItem = MyBase.Columns("MixNoItem")
            Me.columnMixDiscount = MyBase.Columns("MixDiscount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnNextModifierGroup = MyBase.Columns("NextModifierGroup")
            Me.columnIsValue = MyBase.Columns("IsValue")
            Me.columnBaseUom = MyBase.Columns("BaseUom")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnConversion_Rate = MyBase.Columns("Conversion_Rate")
            Me.columnUomPrice = MyBase.Columns("UomPrice")
            Me.columnsIsGstCom = MyBase.Columns("sIsGstCom")
            Me.columnsIsGstItem = MyBase.Columns("sIsGstItem")
            Me.columnAcGstTaxCodeSupply = MyBase.Columns("AcGstTaxCodeSupply")
            Me.columnIsOpenNotes = MyBase.Columns("IsOpenNotes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnstockid = New Global.System.Data.DataColumn("stockid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockid)
            Me.columnbarcode = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode)
            Me.columnuom = New Global.System.Data.DataColumn("uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuom)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPosPrice = New Global.System.Data.DataColumn("PosPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosPrice)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice1 = New Global.System.Data.DataColumn("Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1)
            Me.columnPrice2 = New Global.System.Data.DataColumn("Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2)
            Me.columnPrice3 = New Global.System.Data.DataColumn("Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3)
            Me.columnPrice4 = New Global.System.Data.DataColumn("Price4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice4)
            Me.columnPrice5 = New Global.System.Data.DataColumn("Price5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice5)
            Me.columnBalanceQty = New Global.System.Data.DataColumn("BalanceQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceQty)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnGrp = New Global.System.Data.DataColumn("Grp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrp)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnSizes = New Global.System.Data.DataColumn("Sizes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizes)
            Me.columnISBN = New Global.System.Data.DataColumn("ISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISBN)
            Me.columnPwp = New Global.System.Data.DataColumn("Pwp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwp)
            Me.columnPwpDate = New Global.System.Data.DataColumn("PwpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpDate)
            Me.columnPwpEndDate = New Global.System.Data.DataColumn("PwpEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpEndDate)
            Me.columnDiscQty = New Global.System.Data.DataColumn("DiscQty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscQty)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnchPriceExc = New Global.System.Data.DataColumn("chPriceExc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchPriceExc)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnMinimumPrice = New Global.System.Data.DataColumn("MinimumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumPrice)
            Me.columnPosPoints = New Global.System.Data.DataColumn("PosPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosPoints)
            Me.columnPosRedeemPoints = New Global.System.Data.DataColumn("PosRedeemPoints", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosRedeemPoints)
            Me.columnPosPwpAmount = New Global.System.Data.DataColumn("PosPwpAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosPwpAmount)
            Me.columnPosPwpPrice = New Global.System.Data.DataColumn("PosPwpPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosPwpPrice)
            Me.columnPosIsFreeOne = New Global.System.Data.DataColumn("PosIsFreeOne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosIsFreeOne)
            Me.columnPromoPrice = New Global.System.Data.DataColumn("PromoPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoPrice)
            Me.columnPromoStaTime = New Global.System.Data.DataColumn("PromoStaTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStaTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
            Me.columnStkStaDate = New Global.System.Data.DataColumn("StkStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkStaDate)
            Me.columnFreeStaDate = New Global.System.Data.DataColumn("FreeStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeStaDate)
            Me.columnCounter = New Global.System.Data.DataColumn("Counter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounter)
            Me.columnFreeEndDate = New Global.System.Data.DataColumn("FreeEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreeEndDate)
            Me.columnMixId = New Global.System.Data.DataColumn("MixId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixId)
            Me.columnMixStaDate = New Global.System.Data.DataColumn("MixStaDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixStaDate)
            Me.columnMixEndDate = New Global.System.Data.DataColumn("MixEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixEndDate)
            Me.columnMixNoItem = New Global.System.Data.DataColumn("MixNoItem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixNoItem)
            Me.columnMixDiscount = New Global.System.Data.DataColumn("MixDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixDiscount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnNextModifierGroup = New Global.System.Data.DataColumn("NextModifierGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextModifierGroup)
            Me.columnIsValue = New Global.System.Data.DataColumn("IsValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValue)
            Me.columnBaseUom = New Global.System.Data.DataColumn("BaseUom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseUom)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
            MyBase.Columns.Add(Me.columnOperator)
            Me.columnConversion_Rate = New Global.System.Data.DataColumn("Conversion_Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversion_Rate)
            Me.columnUomPrice = New Global.System.Data.DataColumn("UomPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUomPrice)
            Me.columnsIsGstCom = New Global.System.Data.DataColumn("sIsGstCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGstCom)
            Me.columnsIsGstItem = New Global.System.Data.DataColumn("sIsGstItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsIsGstItem)
            Me.columnAcGstTaxCodeSupply = New Global.System.Data.DataColumn("AcGstTaxCodeSupply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGstTaxCodeSupply)
            Me.columnIsOpenNotes = New Global.System.Data.DataColumn("IsOpenNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOpenNotes)
            Me.columnstockid.AutoIncrementStep = -1
            Me.columnstockid.AllowDBNull = false
            Me.columnstockid.Caption = ""
            Me.columnstockid.MaxLength = 20
            Me.columnbarcode.AutoIncrementStep = -1
            Me.columnbarcode.AllowDBNull = false
            Me.columnbarcode.Caption = ""
            Me.columnbarcode.MaxLength = 20
            Me.columnuom.AutoIncrementStep = -1
            Me.columnuom.AllowDBNull = false
            Me.columnuom.Caption = ""
            Me.columnuom.MaxLength = 5
            Me.columnDescription.AutoIncrementStep = -1
            Me.columnDescription.Caption = ""
            Me.columnDescription.MaxLength = 100
            Me.columnPosPrice.AutoIncrementStep = -1
            Me.columnPosPrice.Caption = ""
            Me.columnPosPrice.DefaultValue = CType(0,Decimal)
            Me.columnDescription1.AutoIncrementStep = -1
            Me.columnDescription1.Caption = ""
            Me.columnDescription1.MaxLength = 100
            Me.columnCategory.AutoIncrementStep = -1
            Me.columnCategory.Caption = ""
            Me.columnCategory.MaxLength = 10
            Me.columnCost.AutoIncrementStep = -1
            Me.columnCost.Caption = ""
            Me.columnCost.DefaultValue = CType(0,Decimal)
            Me.columnPrice1.AutoIncrementStep = -1
            Me.columnPrice1.Caption = ""
            Me.columnPrice1.DefaultValue = CType(0,Decimal)
            Me.columnPrice2.AutoIncrementStep = -1
            Me.columnPrice2.Caption = ""
            Me.columnPrice2.DefaultValue = CType(0,Decimal)
            Me.columnPrice3.AutoIncrementStep = -1
            Me.columnPrice3.Caption = ""
            Me.columnPrice3.DefaultValue = CType(0,Decimal)
            Me.columnPrice4.AutoIncrementStep = -1
            Me.columnPrice4.Caption = ""
            Me.columnPrice4.DefaultValue = CType(0,Decimal)
            Me.columnPrice5.AutoIncrementStep = -1
            Me.columnPrice5.Caption = ""
            Me.columnPrice5.DefaultValue = CType(0,Decimal)
            Me.columnBalanceQty.AutoIncrementStep = -1
            Me.columnBalanceQty.Caption = ""
            Me.columnBalanceQty.DefaultValue = CType(0,Double)
            Me.columnNotes.AutoIncrementStep = -1
            Me.columnNotes.Caption = ""
            Me.columnGrp.AutoIncrementStep = -1
            Me.columnGrp.Caption = ""
            Me.columnGrp.MaxLength = 10
            Me.columnBrand.AutoIncrementStep = -1
            Me.columnBrand.Caption = ""
            Me.columnBrand.MaxLength = 10
            Me.columnColour.AutoIncrementStep = -1
            Me.columnColour.Caption = ""
            Me.columnColour.MaxLength = 10
            Me.columnSizes.AutoIncrementStep = -1
            Me.columnSizes.Caption = ""
            Me.columnSizes.MaxLength = 10
            Me.columnISBN.AutoIncrementStep = -1
            Me.columnISBN.Caption = ""
            Me.columnISBN.MaxLength = 30
            Me.columnPwp.AutoIncrementStep = -1
            Me.columnPwp.Caption = ""
            Me.columnPwp.MaxLength = 1
            Me.columnPwpDate.AutoIncrementStep = -1
            Me.columnPwpDate.Caption = ""
            Me.columnPwpDate.DefaultValue = Me.columnPwpDate_defaultValue
            Me.columnPwpEndDate.AutoIncrementStep = -1
            Me.columnPwpEndDate.Caption = ""
            Me.columnPwpEndDate.DefaultValue = Me.columnPwpEndDate_defaultValue
            Me.columnDiscQty.AutoIncrementStep = -1
            Me.columnDiscQty.Caption = ""
            Me.columnDiscQty.DefaultValue = CType(0,Double)
            Me.columnDiscount.AutoIncrementStep = -1
            Me.columnDiscount.Caption = ""
            Me.columnDiscount.DefaultValue = CType(0,Decimal)
            Me.columnchPriceExc.AutoIncrementStep = -1
            Me.columnchPriceExc.Caption = ""
            Me.columnchPriceExc.MaxLength = 1
            Me.columnEditDate.AutoIncrementStep = -1
            Me.columnEditDate.Caption = ""
            Me.columnEditDate.DefaultValue = Me.columnEditDate_defaultValue
            Me.columnMinimumPrice.AutoIncrementStep = -1
            Me.columnMinimumPrice.Caption = ""
            Me.columnMinimumPrice.DefaultValue = CType(0,Decimal)
            Me.columnPosPoints.AutoIncrementStep = -1
            Me.columnPosPoints.Caption = ""
            Me.columnPosPoints.DefaultValue = CType(0,Double)
            Me.columnPosRedeemPoints.AutoIncrementStep = -1
            Me.columnPosRedeemPoints.Caption = ""
            Me.columnPosRedeemPoints.DefaultValue = CType(0,Double)
            Me.columnPosPwpAmount.AutoIncrementStep = -1
            Me.columnPosPwpAmount.Caption = ""
            Me.columnPosPwpAmount.DefaultValue = CType(0,Decimal)
            Me.columnPosPwpPrice.AutoIncrementStep = -1
            Me.columnPosPwpPrice.Caption = ""
            Me.columnPosPwpPrice.DefaultValue = CType(0,Decimal)
            Me.columnPosIsFreeOne.AutoIncrementStep = -1
            Me.columnPosIsFreeOne.Caption = ""
            Me.columnPosIsFreeOne.MaxLength = 1
            Me.columnPromoPrice.AutoIncrementStep = -1
            Me.columnPromoPrice.Caption = ""
            Me.columnPromoPrice.DefaultValue = CType(0,Decimal)
            Me.columnPromoStaTime.AutoIncrementStep = -1
            Me.columnPromoStaTime.Caption = ""
            Me.columnPromoStaTime.DefaultValue = Me.columnPromoStaTime_defaultValue
            Me.columnPromoEndTime.AutoIncrementStep = -1
            Me.columnPromoEndTime.Caption = ""
            Me.columnPromoEndTime.DefaultValue = Me.columnPromoEndTime_defaultValue
            Me.columnStkStaDate.AutoIncrementStep = -1
            Me.columnStkStaDate.Caption = ""
            Me.columnStkStaDate.DefaultValue = Me.columnStkStaDate_defaultValue
            Me.columnFreeStaDate.AutoIncrementStep = -1
            Me.columnFreeStaDate.Caption = ""
            Me.columnFreeStaDate.DefaultValue = Me.columnFreeStaDate_defaultValue
            Me.columnCounter.AutoIncrementStep = -1
            Me.columnCounter.Caption = ""
            Me.columnCounter.MaxLength = 10
            Me.columnFreeEndDate.AutoIncrementStep = -1
            Me.columnFreeEndDate.Caption = ""
            Me.columnFreeEndDate.DefaultValue = Me.columnFreeEndDate_defaultValue
            Me.columnMixId.AutoIncrementStep = -1
            Me.columnMixId.Caption = ""
            Me.columnMixId.MaxLength = 20
            Me.columnMixStaDate.AutoIncrementStep = -1
            Me.columnMixStaDate.Caption = ""
            Me.columnMixStaDate.DefaultValue = Me.columnMixStaDate_defaultValue
            Me.columnMixEndDate.AutoIncrementStep = -1
            Me.columnMixEndDate.Caption = ""
            Me.columnMixEndDate.DefaultValue = Me.columnMixEndDate_defaultValue
            Me.columnMixNoItem.AutoIncrementStep = -1
            Me.columnMixNoItem.Caption = ""
            Me.columnMixNoItem.DefaultValue = CType(0,Integer)
            Me.columnMixDiscount.AutoIncrementStep = -1
            Me.columnMixDiscount.Caption = ""
            Me.columnMixDiscount.DefaultValue = CType(0,Decimal)
            Me.columnTax.AllowDBNull = false
            Me.columnTax.DefaultValue = CType(0,Double)
            Me.columnActive.DefaultValue = CType("",String)
            Me.columnNextModifierGroup.MaxLength = 50
            Me.columnIsValue.DefaultValue = CType("N",String)
            Me.ExtendedProperties.Add("Generator_TablePropName", "_PosStockAll")
            Me.ExtendedProperties.Add("Generator_UserTableName", "PosStockAll")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPosStockAllRow() As PosStockAllRow
            Return CType(Me.NewRow,PosStockAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PosStockAllRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PosStockAllRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PosStockAllRowChangedEvent) Is Nothing) Then
                RaiseEvent PosStockAllRowChanged(Me, New PosStockAllRowChangeEvent(CType(e.Row,PosStockAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PosStockAllRowChangingEvent) Is Nothing) Then
                RaiseEvent PosStockAllRowChanging(Me, New PosStockAllRowChangeEvent(CType(e.Row,PosStockAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PosStockAllRowDeletedEvent) Is Nothing) Then
                RaiseEvent PosStockAllRowDeleted(Me, New PosStockAllRowChangeEvent(CType(e.Row,PosStockAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PosStockAllRowDeletingEvent) Is Nothing) Then
                RaiseEvent PosStockAllRowDeleting(Me, New PosStockAllRowChangeEvent(CType(e.Row,PosStockAllRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePosStockAllRow(ByVal row As PosStockAllRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PosStockAll = New PosStockAll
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
            attribute2.FixedValue = "PosStockAllDataTable"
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
        
        Private Sub PosStockAllDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.uomColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AcStkAllRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcStkAll As AcStkAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStkAll = CType(Me.Table,AcStkAllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcStkAll.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcStkAll.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uom() As String
            Get
                Return CType(Me(Me.tableAcStkAll.UomColumn),String)
            End Get
            Set
                Me(Me.tableAcStkAll.UomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsBaseUom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsBaseUomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBaseUom' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsBaseUomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseUom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.BaseUomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseUom' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.BaseUomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Operator() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.OperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operator' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.OperatorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
