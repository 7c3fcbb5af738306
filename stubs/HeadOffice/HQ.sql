-- Schema of the head-office server stand-in's HQ database (stubs/HeadOffice), not the real head-office server's.
-- A logical table named in remoteDataAdapter.Fill is the table of the same name here (columns of the program's
-- typed DataTable, then the filter fields and the fields the code reads that the typed table lacks); command
-- Insert_X inserts its parameters into table X, Delete_X deletes from X; SQL texts run here as sent.
-- T-SQL, one statement per batch, batches separated by GO. No keys, indexes, views (PosCSMissingB aside) or procedures
-- (dbo.pfReCalConfirmSales, called with EXEC, exists only on the real server).

-- Columns: typed POSMisc.AcArea.
CREATE TABLE AcArea (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSMisc.AcBrand.
CREATE TABLE AcBrand (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSMisc.AcCardGroup.
CREATE TABLE AcCardGroup (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime,
    IsStaff nvarchar(1)
)
GO

-- Columns: typed POSMisc.AcIncome.
CREATE TABLE AcIncome (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSMisc.AcOccupation.
CREATE TABLE AcOccupation (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSMisc.AcRace.
CREATE TABLE AcRace (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(50),
    EditDate datetime
)
GO

-- Columns: typed POSMisc.AcCardGroupDisc.
CREATE TABLE AcCardGroupDisc (
    CardGrpID nvarchar(10),
    DiscountType nvarchar(5),
    DiscountTypeDesc nvarchar(10),
    Discount decimal(18,4),
    StartDate datetime,
    EndDate datetime,
    StartTime datetime,
    EndTime datetime,
    DiscFrom datetime,
    DiscTo datetime
)
GO

-- Columns: typed POSMisc.AcCat.
CREATE TABLE AcCat (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- The code also reads seven fields the typed table lacks (frmMain.MiscDownload.vb).
-- Columns: typed AcDefacc.AcDefacc, then PointMethod, fGSTRate, GSTAccount, fNonGSTRate, NonGstAccount, DefaultDepartment, Cash.
CREATE TABLE AcDefAcc (
    Card1 nvarchar(10),
    Card2 nvarchar(10),
    Card3 nvarchar(10),
    Card4 nvarchar(10),
    Card5 nvarchar(10),
    AllowPoint nvarchar(1),
    Points float,
    PointAmount decimal(18,4),
    PwpGrp1 nvarchar(10),
    PwpGrp2 nvarchar(10),
    PwpGrp3 nvarchar(10),
    Card1Desc nvarchar(100),
    Card2Desc nvarchar(100),
    Card3Desc nvarchar(100),
    Card4Desc nvarchar(100),
    Card5Desc nvarchar(100),
    Currency nvarchar(10),
    GstSalesTaxCode nvarchar(10),
    GstNonTaxCode nvarchar(10),
    GSTEffectiveDate datetime,
    sIsGST nvarchar(1),
    PointMethod varchar(10),
    fGSTRate decimal(18,4),
    GSTAccount varchar(10),
    fNonGSTRate decimal(18,4),
    NonGstAccount varchar(10),
    DefaultDepartment varchar(10),
    Cash varchar(10)
)
GO

-- Columns: typed POSMisc.AcErrorCshUpload.
CREATE TABLE AcErrorCshUpload (
    Counter nvarchar(50),
    DocumentNo nvarchar(20)
)
GO

-- Columns: typed POSMisc.AcGHLCardType.
CREATE TABLE AcGHLCardType (
    GHLCardTypeID nvarchar(10),
    GHLCardTypeDesc nvarchar(60),
    CardAccount nvarchar(10)
)
GO

-- Columns: typed POSMisc.AcGroup.
CREATE TABLE AcGroup (
    Code nvarchar(10),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime,
    Points decimal(18,4),
    PointAmount decimal(18,4)
)
GO

-- Columns: typed POSMisc.AcGstTax.
CREATE TABLE AcGstTax (
    AcGstTaxCode nvarchar(10),
    AcGstTaxDesc nvarchar(300),
    Account nvarchar(10),
    Description nvarchar(300),
    Department nvarchar(10),
    GSTTax decimal(18,4),
    TaxOption nvarchar(10),
    EditBy nvarchar(10),
    EditDate datetime,
    TaxControl nvarchar(10)
)
GO

-- Also the target of command Insert_AcPersonal (parameter Password) and read by SQL text.
-- Columns: typed POSMisc.AcPersonal, then Password.
CREATE TABLE AcPersonal (
    Code nvarchar(10),
    Name nvarchar(50),
    FNBPassword nvarchar(20),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime,
    Active nvarchar(1),
    IsSupervisor nvarchar(1),
    MaxDiscPercD decimal(18,4),
    Password varchar(50)
)
GO

-- Also the target of command Insert_AcPosCatMenu.
-- Columns: typed POSMisc.AcPosCatMenu.
CREATE TABLE AcPosCatMenu (
    Menu nvarchar(30),
    Page int,
    Position int,
    Category nvarchar(50)
)
GO

-- Also the target of command Insert_AcPosItemMenu.
-- Columns: typed POSMisc.AcPosItemMenu.
CREATE TABLE AcPosItemMenu (
    Barcode nvarchar(20),
    Menu nvarchar(30),
    Category nvarchar(50),
    Page int,
    Position int
)
GO

-- Also the target of command Insert_AcPosMenu.
-- Columns: typed POSMisc.AcPosMenu.
CREATE TABLE AcPosMenu (
    Code nvarchar(50),
    Description nvarchar(100)
)
GO

-- Also truncated and filled by SQL text.
-- Columns: typed POSMisc.AcPosModifier.
CREATE TABLE AcPosModifier (
    ModifierGroup nvarchar(50),
    Modifier nvarchar(50),
    IsStk nvarchar(1),
    Barcode nvarchar(20),
    Price decimal(18,4)
)
GO

-- Also truncated and filled by SQL text.
-- Columns: typed POSMisc.AcPosModifierGroup.
CREATE TABLE AcPosModifierGroup (
    Code nvarchar(50)
)
GO

-- Also the target of command Insert_AcPosSysModuleUser (TranID, UserCode).
-- Columns: typed POSMisc.AcPosSysModuleUser.
CREATE TABLE AcPosSysModuleUser (
    TranId int,
    UserCode nvarchar(20)
)
GO

-- Also the target of command Insert_Acsm and read by SQL text.
-- Columns: typed POSMisc.AcSm.
CREATE TABLE AcSM (
    Code nvarchar(10),
    Name nvarchar(100),
    Commission float,
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime,
    Active nvarchar(1)
)
GO

-- Also read by SQL text (b.Code).
-- Columns: typed POSTCC.AcStkCt.
CREATE TABLE AcStkCt (
    Code nvarchar(10),
    Description nvarchar(100),
    CurrencyCode nvarchar(10),
    CounterPrefix varchar(10)
)
GO

-- Columns: typed POSMisc.AcTempMember.
CREATE TABLE AcTempMember (
    code nvarchar(20),
    DeleteDate datetime
)
GO

-- Columns: typed POSMisc.AcTempStk.
CREATE TABLE AcTempStk (
    Code nvarchar(20),
    DeleteDate datetime
)
GO

-- Columns: Code ... Notes as in the POSCustomer/TCPOSCustomer typed tables, the filter fields Type and PosUpdateDate,
-- then sIsGst, GstCode, Currency (read by frmMain.CustomerDownload.vb and frmMain.MemberDownload.vb). Filtered on Type, Active, IsMember, EditDate, PosUpdateDate, Code.
CREATE TABLE POSCustomer (
    Code varchar(20),
    Name nvarchar(100),
    Address1 nvarchar(50),
    Address2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    Area varchar(10),
    Tel1 varchar(20),
    Tel2 varchar(20),
    Fax varchar(20),
    Email varchar(50),
    Password varchar(50),
    Race varchar(10),
    DOB datetime,
    Occupation varchar(10),
    MaritalStatus nvarchar(1),
    IncomeCode varchar(10),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    SalesPerson varchar(10),
    Gender nvarchar(1),
    Name1 nvarchar(100),
    HandPhone varchar(20),
    Contact1 nvarchar(50),
    Contact2 nvarchar(50),
    AllowExceed nvarchar(1),
    IsMember nvarchar(1),
    ICNo varchar(20),
    MemberNo varchar(20),
    PointMethod int,
    PriceCode int,
    CustomerDiscount1 decimal(18,4),
    CustomerDiscount2 decimal(18,4),
    CustomerDiscount3 decimal(18,4),
    CustomerDiscount4 decimal(18,4),
    CardGroup varchar(10),
    CustomerTermID varchar(10),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    Active nvarchar(1),
    PointBal1 decimal(18,4),
    PointBal2 decimal(18,4),
    Notes ntext,
    Type varchar(10),
    PosUpdateDate datetime,
    sIsGST nvarchar(1),
    GSTCode nvarchar(30),
    Currency varchar(10)
)
GO

-- Columns: typed POSMisc.POSGetServerDate (ServerDate is text yyyy-MM-dd or similar, read with CDate).
CREATE TABLE POSGetServerDate (
    ServerDate varchar(10),
    ServerDateTime datetime
)
GO

-- IsBaseUom and ArticleNo are read by frmMain.StockDownload.vb but are not in the typed table; PosUpdateDate is a filter field.
-- Columns: typed PosStockAll.PosStockAll, then IsBaseUom, ArticleNo, PosUpdateDate.
CREATE TABLE POSStockAll (
    stockid nvarchar(20),
    barcode nvarchar(20),
    uom nvarchar(5),
    Description nvarchar(100),
    PosPrice decimal(18,4),
    Description1 nvarchar(100),
    Category nvarchar(10),
    Cost decimal(18,4),
    Price1 decimal(18,4),
    Price2 decimal(18,4),
    Price3 decimal(18,4),
    Price4 decimal(18,4),
    Price5 decimal(18,4),
    BalanceQty float,
    Notes ntext,
    Grp nvarchar(10),
    Brand nvarchar(10),
    Colour nvarchar(10),
    Sizes nvarchar(10),
    ISBN nvarchar(30),
    Pwp nvarchar(1),
    PwpDate datetime,
    PwpEndDate datetime,
    DiscQty float,
    Discount decimal(18,4),
    chPriceExc nvarchar(1),
    EditDate datetime,
    MinimumPrice decimal(18,4),
    PosPoints float,
    PosRedeemPoints float,
    PosPwpAmount decimal(18,4),
    PosPwpPrice decimal(18,4),
    PosIsFreeOne nvarchar(1),
    PromoPrice decimal(18,4),
    PromoStaTime datetime,
    PromoEndTime datetime,
    StkStaDate datetime,
    FreeStaDate datetime,
    Counter nvarchar(10),
    FreeEndDate datetime,
    MixId nvarchar(20),
    MixStaDate datetime,
    MixEndDate datetime,
    MixNoItem int,
    MixDiscount decimal(18,4),
    Tax float,
    Active nvarchar(1),
    NextModifierGroup nvarchar(50),
    IsValue nvarchar(1),
    BaseUom varchar(5),
    Operator nvarchar(1),
    Conversion_Rate decimal(18,4),
    UomPrice decimal(18,4),
    sIsGstCom nvarchar(1),
    sIsGstItem nvarchar(1),
    AcGstTaxCodeSupply varchar(10),
    IsOpenNotes nvarchar(1),
    IsBaseUom nvarchar(1),
    ArticleNo varchar(20),
    PosUpdateDate datetime
)
GO

-- Columns: typed POSTCC.TCAcCardCounter.
CREATE TABLE TCAcCardCounter (
    CardID nvarchar(20),
    Counter nvarchar(10),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoBuyNFreeN, then Counter, DocumentType, QtyDiscType, QtyFreeStockType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoBuyNFreeN (
    StockID nvarchar(20),
    UOM nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    Counter varchar(10),
    DocumentType varchar(10),
    QtyDiscType int,
    QtyFreeStockType int,
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoCardGroup, then Counter, DocumentType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoCardGroup (
    CardGroup nvarchar(10),
    DiscountType nvarchar(10),
    DiscountTypeDesc nvarchar(10),
    Discount decimal(18,4),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    Counter varchar(10),
    DocumentType varchar(10),
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoDiscountQty, then Counter, DocumentType, QtyDiscType, Confirmation.
CREATE TABLE TCAcDrataZoPromoDiscountQty (
    StockID nvarchar(20),
    UOM nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    BuyFixedQty decimal(18,4),
    FixedQtyDiscount decimal(18,4),
    Counter varchar(10),
    DocumentType varchar(10),
    QtyDiscType int,
    Confirmation nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoFreeDiffItem, then Counter, DocumentType, QtyDiscType, QtyFreeStockType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoFreeDiffItem (
    DocumentNo nvarchar(20),
    MainStockID nvarchar(20),
    MainStockUom nvarchar(5),
    FreeStockID nvarchar(20),
    FreeStockUom nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    PurchaseQty decimal(18,4),
    FreeQty decimal(18,4),
    Counter varchar(10),
    DocumentType varchar(10),
    QtyDiscType int,
    QtyFreeStockType int,
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoMixNMatch, then Counter, DocumentType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoMixNMatch (
    StockID nvarchar(20),
    UOM nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    MixID nvarchar(20),
    MIxQty decimal(18,4),
    Discount decimal(18,4),
    Counter varchar(10),
    DocumentType varchar(10),
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoPWP, then Counter, DocumentType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoPWP (
    StockID nvarchar(20),
    UOM nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    PWPPrice decimal(18,4),
    PWPAmount decimal(18,4),
    Counter varchar(10),
    DocumentType varchar(10),
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoPromoRangeDiscount, then Counter, DocumentType, Confirmation, Active.
CREATE TABLE TCAcDrataZoPromoRangeDiscount (
    DocumentNo nvarchar(20),
    DiscountType nvarchar(50),
    IsUsePercentage nvarchar(1),
    StockID nvarchar(20),
    Uom nvarchar(5),
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    Range1From decimal(18,4),
    Range1To decimal(18,4),
    Range1Discount decimal(18,4),
    Range2From decimal(18,4),
    Range2To decimal(18,4),
    Range2Discount decimal(18,4),
    Range3From decimal(18,4),
    Range3To decimal(18,4),
    Range3Discount decimal(18,4),
    Range4From decimal(18,4),
    Range4To decimal(18,4),
    Range4Discount decimal(18,4),
    Range5From decimal(18,4),
    Range5To decimal(18,4),
    Range5Discount decimal(18,4),
    Range6From decimal(18,4),
    Range6To decimal(18,4),
    Range6Discount decimal(18,4),
    Range7From decimal(18,4),
    Range7To decimal(18,4),
    Range7Discount decimal(18,4),
    Range8From decimal(18,4),
    Range8To decimal(18,4),
    Range8Discount decimal(18,4),
    Range9From decimal(18,4),
    Range9To decimal(18,4),
    Range9Discount decimal(18,4),
    Range10From decimal(18,4),
    Range10To decimal(18,4),
    Range10Discount decimal(18,4),
    Counter varchar(10),
    DocumentType varchar(10),
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcDrataZoStockPromo, then Counter, Confirmation, Active.
CREATE TABLE TCAcDrataZoStockPromo (
    DateStart datetime,
    DateEnd datetime,
    TimeStart datetime,
    TimeEnd datetime,
    DocumentType nvarchar(10),
    StockID nvarchar(20),
    Uom nvarchar(10),
    PromoPrice decimal(18,4),
    BuyFixedQty decimal(18,4),
    QtyDiscValue decimal(18,4),
    IsQtyDiscValue nvarchar(1),
    Counter varchar(10),
    Confirmation nvarchar(1),
    Active nvarchar(1)
)
GO

-- CreateDate/EditDate are String in the typed table; datetime here because the filter compares EditDate with a date.
-- Columns: typed POSTCC.TCAcGroup.
CREATE TABLE TCAcGroup (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSTCC.TCAcModifier.
CREATE TABLE TCAcModifier (
    ModifierGroup nvarchar(50),
    Modifier nvarchar(50),
    IsStk nvarchar(1),
    Price decimal(18,4),
    Barcode nvarchar(20)
)
GO

-- Columns: typed POSTCC.TCAcModifierGroup.
CREATE TABLE TCAcModifierGroup (
    Code varchar(50),
    Printer int,
    ModifierGroupQty int,
    NextModifierGroup nvarchar(50)
)
GO

-- Columns: typed POSTCC.TCAcModifierItem.
CREATE TABLE TCAcModifierItem (
    Barcode nvarchar(20),
    ModifierGroup nvarchar(50),
    ModifierGroupQty int,
    NextModifierGroup nvarchar(50)
)
GO

-- Columns: typed POSTCC.TCAcPersonalCounter.
CREATE TABLE TCAcPersonalCounter (
    UserCode nvarchar(10),
    Counter nvarchar(10),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcPosCatMenu.
CREATE TABLE TCAcPosCatMenu (
    Menu nvarchar(30),
    Page int,
    Position int,
    Category nvarchar(10)
)
GO

-- Columns: typed POSTCC.TCAcPosCounterMenu.
CREATE TABLE TCAcPosCounterMenu (
    Counter nvarchar(10),
    Terminal nvarchar(50),
    Menu nvarchar(50)
)
GO

-- Columns: typed POSTCC.TCAcPosItemMenu.
CREATE TABLE TCAcPosItemMenu (
    Barcode nvarchar(20),
    Menu nvarchar(30),
    Category nvarchar(10),
    Page int,
    Position int
)
GO

-- Columns: typed POSTCC.TCAcPosMenu.
CREATE TABLE TCAcPosMenu (
    Code nvarchar(50),
    Description nvarchar(100),
    CreateBy nvarchar(10),
    CreateDate datetime,
    EditBy nvarchar(10),
    EditDate datetime
)
GO

-- Columns: typed POSTCC.TCAcSmCounter (AddTCAcSmCounterRow arguments).
CREATE TABLE TCAcSmCounter (
    SalesPersonCode varchar(10),
    Counter varchar(10),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcStkBal.
CREATE TABLE TCAcStkBal (
    Code nvarchar(20),
    Counter nvarchar(10),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcStkMultiBarcode, then Counter.
CREATE TABLE TCAcStkMultiBarcode (
    StockID nvarchar(20),
    Uom nvarchar(5),
    Barcode nvarchar(20),
    Counter varchar(10)
)
GO

-- Columns: typed POSTCC.TCAcVoucherInActive, then Active.
CREATE TABLE TCAcVoucherInActive (
    DocumentNo nvarchar(20),
    Active nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCAcVoucherMain.
CREATE TABLE TCAcVoucherMain (
    DocumentNo nvarchar(20),
    VoucherNo nvarchar(50),
    Amount decimal(18,4),
    ExpiredDate datetime,
    VoucherType int,
    MasterActive nvarchar(1),
    DetailActive nvarchar(1),
    IsUse nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCPOSCustomer (Code ... Notes), then PosUpdateDate (filter field).
CREATE TABLE TCPOSCustomer (
    Code varchar(20),
    Name nvarchar(100),
    Address1 nvarchar(50),
    Address2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    Area varchar(10),
    Tel1 varchar(20),
    Tel2 varchar(20),
    Fax varchar(20),
    Email varchar(50),
    Password varchar(50),
    Race varchar(10),
    DOB datetime,
    Occupation varchar(10),
    MaritalStatus nvarchar(1),
    IncomeCode varchar(10),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    SalesPerson varchar(10),
    Gender nvarchar(1),
    Name1 nvarchar(100),
    HandPhone varchar(20),
    Contact1 nvarchar(50),
    Contact2 nvarchar(50),
    AllowExceed nvarchar(1),
    IsMember nvarchar(1),
    ICNo varchar(20),
    MemberNo varchar(20),
    PointMethod int,
    PriceCode int,
    CustomerDiscount1 decimal(18,4),
    CustomerDiscount2 decimal(18,4),
    CustomerDiscount3 decimal(18,4),
    CustomerDiscount4 decimal(18,4),
    CardGroup varchar(10),
    CustomerTermID varchar(10),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    Active nvarchar(1),
    PointBal1 decimal(18,4),
    PointBal2 decimal(18,4),
    Notes ntext,
    PosUpdateDate datetime
)
GO

-- Also the target of command Insert_TCPosSysModuleUser (TranID, UserCode).
-- Columns: typed POSTCC.TCPosSysModuleUser, then Active, Counter, POSSyncModuleAccess.
CREATE TABLE TCPosSysModuleUser (
    TranID smallint,
    UserCode nvarchar(10),
    Active nvarchar(1),
    Counter varchar(10),
    POSSyncModuleAccess nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCSalesConfirm, then IsSyncBackend.
CREATE TABLE TCSalesConfirm (
    DocumentNo nvarchar(20),
    Counter nvarchar(10),
    DateFrom datetime,
    DateTo datetime,
    Confirmation nvarchar(1),
    DrataZoTotalSales decimal(18,4),
    ICenterTotalSales decimal(18,4),
    Active nvarchar(1),
    DrataZoSalesCheck nvarchar(1),
    IsSyncBackend nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCSalesConfirmRequestRepost.
CREATE TABLE TCSalesConfirmRequestRepost (
    Counter nvarchar(10),
    Terminal nvarchar(10),
    DateFrom datetime,
    DateTo datetime
)
GO

-- Columns: typed POSTCC.TCSalesConfirmTerminal.
CREATE TABLE TCSalesConfirmTerminal (
    DocumentNo nvarchar(20),
    Counter nvarchar(10),
    DateFrom datetime,
    DateTo datetime,
    Confirmation nvarchar(1),
    DrataZoTotalSales decimal(18,4),
    ICenterTotalSales decimal(18,4),
    Active nvarchar(1),
    Terminal nvarchar(10),
    DrataZoSalesCheck nvarchar(1)
)
GO

-- Columns: typed POSTCC.TCSysItemUpdateDate.
CREATE TABLE TCSysItemUpdateDate (
    POSMenu datetime,
    POSCatPosition datetime,
    POSItemPosition datetime,
    TerminalMenu datetime,
    VoucherMaintenance datetime,
    ModifierMenu datetime,
    ItemModifier datetime
)
GO

-- Columns: typed POSTCC.TCSysSetting.
CREATE TABLE TCSysSetting (
    Card1 nvarchar(10),
    Card2 nvarchar(10),
    Card3 nvarchar(10),
    Card4 nvarchar(10),
    Card5 nvarchar(10),
    Other nvarchar(10),
    Card1Desc nvarchar(100),
    Card2Desc nvarchar(100),
    Card3Desc nvarchar(100),
    Card4Desc nvarchar(100),
    Card5Desc nvarchar(100),
    OtherDesc nvarchar(100)
)
GO

-- Columns: typed POSTCC.TCSysSyncPOSSetting.
CREATE TABLE TCSysSyncPOSSetting (
    POSSyncModuleAccess nvarchar(1),
    POSUploadSM nvarchar(1),
    POSUploadUser nvarchar(1)
)
GO

-- Target of command Insert_AcCshInOut.
CREATE TABLE AcCshInOut (
    DocumentNo varchar(20),
    DocumentDate datetime,
    DocumentTime datetime,
    CashierId varchar(10),
    SupervisorId varchar(10),
    Amount money,
    CshInOut varchar(10),
    Terminal varchar(10),
    Notes nvarchar(255),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    Counter varchar(10)
)
GO

-- Target of command Insert_AcCshCnt (61 parameters).
CREATE TABLE AcCshCnt (
    DocumentNo varchar(20),
    DocumentTime datetime,
    CashierId varchar(10),
    Terminal varchar(10),
    DocumentDate datetime,
    Qty100 int,
    Qty50 int,
    Qty10 int,
    Qty5 int,
    Qty2 int,
    Qty1 int,
    Qty05 int,
    Qty02 int,
    Qty01 int,
    Qty005 int,
    Qty001 int,
    Amt100 money,
    Amt50 money,
    Amt10 money,
    Amt5 money,
    Amt2 money,
    Amt1 money,
    Amt05 money,
    Amt02 money,
    Amt01 money,
    Amt005 money,
    Amt001 money,
    CountTotal money,
    OpeningAmt money,
    CashIn money,
    CashOut money,
    TotalSales money,
    Balance money,
    Amt20 money,
    Qty20 int,
    CashDeposit money,
    CardDeposit money,
    CardReceived money,
    OtherDeposit money,
    OtherReceived money,
    SumCash money,
    SumOther money,
    CashReceived money,
    StartDateTime datetime,
    EndDateTime datetime,
    BankChargesCash money,
    Counter varchar(10),
    AmtVoucher money,
    AmtCoupon money,
    AmtCardMaster money,
    AmtCardVisa money,
    AmtCardOther money,
    TotalVoucher money,
    TotalCoupon money,
    TotalCardVisa money,
    TotalCardMaster money,
    TotalCardOther money,
    Type varchar(10),
    IsClosed nvarchar(1),
    IsVoid nvarchar(1),
    DefaultType varchar(10)
)
GO

-- Target of command Insert_TCAcCshCnt (71 parameters).
CREATE TABLE TCAcCshCnt (
    DocumentNo varchar(20),
    DocumentTime datetime,
    CashierId varchar(10),
    Terminal varchar(10),
    DocumentDate datetime,
    Qty100 int,
    Qty50 int,
    Qty10 int,
    Qty5 int,
    Qty2 int,
    Qty1 int,
    Qty05 int,
    Qty02 int,
    Qty01 int,
    Qty005 int,
    Qty001 int,
    Amt100 money,
    Amt50 money,
    Amt10 money,
    Amt5 money,
    Amt2 money,
    Amt1 money,
    Amt05 money,
    Amt02 money,
    Amt01 money,
    Amt005 money,
    Amt001 money,
    CountTotal money,
    OpeningAmt money,
    CashIn money,
    CashOut money,
    TotalSales money,
    Balance money,
    Amt20 money,
    Qty20 int,
    CashDeposit money,
    CardDeposit money,
    CardReceived money,
    OtherDeposit money,
    OtherReceived money,
    SumCash money,
    SumOther money,
    CashReceived money,
    StartDateTime datetime,
    EndDateTime datetime,
    BankChargesCash money,
    BankChargesCard money,
    Counter varchar(10),
    IsSync nvarchar(1),
    AmtVoucher money,
    AmtCoupon money,
    AmtCardMaster money,
    AmtCardVisa money,
    AmtCardOther money,
    TotalVoucher money,
    TotalCoupon money,
    TotalCardVisa money,
    TotalCardMaster money,
    TotalCardOther money,
    NetTotal money,
    TotalCashCollect money,
    Type varchar(10),
    IsVoid nvarchar(1),
    DefaultType varchar(10),
    IsClosed nvarchar(1),
    CentBalance money,
    TotalCardCollect money,
    TotalOtherCollect money,
    DepositCash money,
    DepositCard money,
    DepositOther money
)
GO

-- Target of command Delete_PosMenu (no parameters: deletes every row). Nothing else names it; columns guessed as AcPosMenu.
CREATE TABLE PosMenu (
    Code varchar(50),
    Description nvarchar(100)
)
GO

-- Target of command Insert_AcCSDPosUpload (72 parameters); also DELETEd by SQL text.
CREATE TABLE AcCSDPosUpload (
    DocumentNo varchar(20),
    ItemNo int,
    StockID varchar(20),
    Qty decimal(18,4),
    Cost money,
    Price money,
    Discount money,
    Notes nvarchar(255),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    BarCode varchar(20),
    UOM varchar(5),
    UomQty decimal(18,4),
    StkPoint1 decimal(18,4),
    StkPoint2 decimal(18,4),
    StkPoint3 decimal(18,4),
    StkPointMethod nvarchar(1),
    IsWeight nvarchar(1),
    IsPwp nvarchar(1),
    MixID varchar(20),
    IsSent nvarchar(1),
    IsStkQty nvarchar(1),
    IsFreeOne nvarchar(1),
    FOC nvarchar(1),
    MinPriceLogin varchar(10),
    RecNo int,
    ItemAmount money,
    ItemTotal money,
    NegativeQtyLogin varchar(10),
    DiscPercent decimal(18,4),
    DiscountLogin varchar(10),
    StkPoint4 decimal(18,4),
    StkPoints decimal(18,4),
    StkPointAmt decimal(18,4),
    IsWeightItem nvarchar(1),
    MinimumPrice money,
    PromoPrice money,
    StkDiscQty decimal(18,4),
    StkDiscount money,
    PwpPrice money,
    PwpAmount money,
    DiscountPromo money,
    DiscountQtyDisc money,
    DiscountMixMatch money,
    DiscountPWP money,
    MixNoOfItem int,
    MixDiscount money,
    DiscountUser money,
    FreeOneQty decimal(18,4),
    StkGroupPoints decimal(18,4),
    StkGroupPointAmount decimal(18,4),
    TaxPerc decimal(18,4),
    SMCode varchar(10),
    fGSTAmt money,
    GSTRateD decimal(18,4),
    sIsGSTCom nvarchar(1),
    GSTComAmt money,
    GSTPrice money,
    sIsGST nvarchar(1),
    PriceWGST money,
    PriceWOGST money,
    DiscWGST money,
    DiscWOGST money,
    ItemTotalWGST money,
    GSTAccD varchar(10),
    GSTDeptD varchar(10),
    IsGSTTaxExc nvarchar(1),
    AcGSTTaxCode varchar(10),
    PriceInput money,
    IsTradeIn nvarchar(1)
)
GO

-- Target of command Insert_AcCSMPosUpload (85 parameters, in order); also DELETEd by SQL text.
CREATE TABLE AcCSMPosUpload (
    DocumentNo varchar(20),
    CardID varchar(20),
    DocumentDate datetime,
    SalesPerson varchar(10),
    Area varchar(10),
    ShipVia nvarchar(50),
    ShipAttention nvarchar(50),
    ShipAddress1 nvarchar(50),
    ShipAddress2 nvarchar(50),
    ShipAddress3 nvarchar(50),
    ShipAddress4 nvarchar(50),
    ShipTel1 varchar(20),
    ShipTel2 varchar(20),
    Amount money,
    Discount money,
    Tax money,
    Remark nvarchar(255),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    Counter varchar(10),
    IsSync nvarchar(1),
    Terminal varchar(10),
    Cash money,
    Cashier varchar(10),
    TotalQty decimal(18,4),
    Change money,
    DocumentTime datetime,
    Card money,
    Other money,
    CardNo varchar(30),
    BankCharges money,
    ApprovalCode varchar(20),
    CardType varchar(20),
    CardAccount varchar(10),
    TableNo varchar(20),
    Tax1 money,
    BankChargesType varchar(10),
    Point1 decimal(18,4),
    Point2 decimal(18,4),
    Point3 decimal(18,4),
    PointMethod nvarchar(1),
    Points decimal(18,4),
    PointAmount decimal(18,4),
    AllowPoint nvarchar(1),
    UploadDate datetime,
    PointExcludeDiscount nvarchar(1),
    SupervisorLogin varchar(10),
    Void nvarchar(1),
    IsVoidSync nvarchar(1),
    TermID varchar(20),
    JobNo varchar(20),
    DeleteLogin varchar(10),
    Point4 decimal(18,4),
    VoidLogin varchar(10),
    DiscountLogin varchar(10),
    ItemDiscount money,
    NetAmount money,
    PointCollect decimal(18,4),
    Status nvarchar(1),
    Pax int,
    Type varchar(10),
    ReceiptNo varchar(20),
    CentBalance money,
    RefundReceiptNo varchar(20),
    Deposit money,
    DepositNo varchar(20),
    ReSync nvarchar(1),
    fGSTAmt money,
    fGSTRate decimal(18,4),
    IsCheque nvarchar(1),
    GSTAcc varchar(10),
    NonGSTAcc varchar(10),
    GSTDept varchar(10),
    IsGSTReg nvarchar(1),
    fGSTAmtExc money,
    Tax1fGSTAmt money,
    Tax1WGST money,
    IsTax1CompoundTax nvarchar(1),
    fGSTAmtDep money,
    Tax1AcGSTTaxCode varchar(10),
    Tax1WOGST money,
    IsInv nvarchar(1),
    IsGSTFullTaxInv nvarchar(1)
)
GO

-- Logical table PosCSMissingB (Repost Cash Sales, frmMain.RepostCashSales.vb): the cash sales uploaded to this server.
CREATE VIEW PosCSMissingB AS SELECT DocumentNo, Counter, DocumentDate FROM AcCSMPosUpload
GO

-- Target of command Insert_AccstempDUpload (32 parameters); also updated/deleted by SQL text as AccsTempDUpload.
CREATE TABLE AcCSTempDUpload (
    DocumentNo varchar(20),
    ItemNo int,
    DocumentDate datetime,
    StockID varchar(20),
    Qty decimal(18,4),
    Cost money,
    Price money,
    Discount money,
    Notes nvarchar(255),
    StockCode varchar(20),
    Uom varchar(5),
    UomQty decimal(18,4),
    Conversion_Rate decimal(18,4),
    BaseUom varchar(5),
    Operator nvarchar(1),
    ItemAmount money,
    ItemTotal money,
    NegativeQtyLogin varchar(10),
    Promotype varchar(10),
    SmCode varchar(10),
    fGSTAmt money,
    sIsGSTCom nvarchar(1),
    ChgPriceLogin varchar(10),
    DiscountLogin varchar(10),
    OnHoldDate datetime,
    PriceWGST money,
    PriceWOGST money,
    DiscWGST money,
    DiscWOGST money,
    ItemTotalWGST money,
    AcGstTaxCode varchar(10),
    PriceInput money
)
GO

-- Target of command Insert_AcCsTempMUpload (42 parameters); also updated/deleted by SQL text as AccsTempMUpload.
CREATE TABLE AcCSTempMUpload (
    DocumentNo varchar(20),
    MatchDocument varchar(20),
    DocumentDate datetime,
    CardID varchar(20),
    SalesPerson varchar(10),
    Amount money,
    Discount money,
    Tax money,
    Remark nvarchar(255),
    Terminal varchar(10),
    Cash money,
    Card money,
    Other money,
    Cashier varchar(10),
    CardNo varchar(30),
    ApprovalCode varchar(20),
    CardType varchar(20),
    CardAccount varchar(10),
    CashAccount varchar(10),
    OtherAccount varchar(10),
    TrxDate datetime,
    IsVoid nvarchar(1),
    TableNo varchar(20),
    Counter varchar(10),
    Tax1 money,
    CollectionDate datetime,
    DocumentTime datetime,
    isSync nvarchar(1),
    IsUpdate nvarchar(1),
    IsRehold nvarchar(1),
    IsPaid nvarchar(1),
    fGSTAmt money,
    fGSTRate decimal(18,4),
    VoidLogin varchar(10),
    IsDeposit nvarchar(1),
    DeleteLogin varchar(10),
    JobNo varchar(20),
    IsGSTReg nvarchar(1),
    sAllowGST nvarchar(1),
    RefHoldSales varchar(20),
    fGSTAmtDep money,
    Tax1AcGstTaxCode varchar(10)
)
GO

-- Target of command Insert_ICenter-AcConfirmSalesTerminal (6 parameters).
CREATE TABLE [ICenter-AcConfirmSalesTerminal] (
    DocumentNo varchar(20),
    Counter varchar(10),
    Terminal varchar(10),
    DrataZoTotalSales decimal(18,4),
    ICenterTotalSales decimal(18,4),
    DrataZoSalesCheck nvarchar(1)
)
GO

-- Target of command Insert_AcVoucherTrx.
CREATE TABLE AcVoucherTrx (
    Counter varchar(10),
    Terminal varchar(10),
    ReceiptNo varchar(20),
    ReceiptDocDate datetime,
    VoucherNo varchar(50),
    DocumentNo varchar(20),
    CreateBy varchar(10),
    CreateDate datetime,
    ApprovalBy varchar(10)
)
GO

-- Target of command Insert_AcAuditTrack (26 parameters).
CREATE TABLE AcAuditTrack (
    Counter varchar(10),
    Terminal varchar(10),
    DocumentDate datetime,
    DocumentNo varchar(20),
    ItemNo int,
    Barcode varchar(20),
    TableType varchar(50),
    ModifyType varchar(50),
    BeforeQty decimal(18,4),
    AfterQty decimal(18,4),
    BeforePrice money,
    AfterPrice money,
    BeforeDiscount money,
    AfterDiscount money,
    BeforeTax money,
    AfterTax money,
    BeforeCashier varchar(10),
    AfterCashier varchar(10),
    BeforeCustomer varchar(20),
    AfterCustomer varchar(20),
    BeforeSalesPerson varchar(10),
    AfterSalesPerson varchar(10),
    BeforeTableNo varchar(20),
    AfterTableNo varchar(20),
    EditBy varchar(10),
    EditDate datetime
)
GO

-- Target of command Insert_AcAuditTrailM.
CREATE TABLE AcAuditTrailM (
    DocumentType varchar(20),
    DocumentNo varchar(20),
    CardID varchar(20),
    DocumentDate datetime,
    DocumentTime datetime,
    SalesPerson varchar(10),
    Cashier varchar(10),
    Counter varchar(10),
    Terminal varchar(10),
    Area varchar(10),
    TableNo varchar(20),
    AuditDate datetime,
    UserCode varchar(10)
)
GO

-- Target of command Insert_AcAuditTrailD (every value is sent as text).
CREATE TABLE AcAuditTrailD (
    DocumentNo varchar(20),
    ItemNo int,
    StockID varchar(20),
    UomQty decimal(18,4),
    Qty decimal(18,4),
    Cost money,
    Price money,
    Discount money,
    UOM varchar(5),
    Barcode varchar(20),
    DeleteType varchar(20),
    CreateDate datetime,
    UserCode varchar(10)
)
GO

-- Target of command Insert_AcCSMFullTaxInv (7 parameters): the buyer's details of a GST full tax invoice.
CREATE TABLE AcCSMFullTaxInv (
    DocumentNo varchar(20),
    Name nvarchar(100),
    Address1 nvarchar(50),
    Address2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    GSTRegNo varchar(30)
)
GO

-- Target of command Insert_AcCard (42 parameters).
CREATE TABLE AcCard (
    Code varchar(20),
    Name nvarchar(100),
    Address1 nvarchar(50),
    Address2 nvarchar(50),
    Contact1 nvarchar(50),
    Contact2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    Area varchar(10),
    Tel1 varchar(20),
    Tel2 varchar(20),
    Fax varchar(20),
    Email varchar(50),
    Race varchar(10),
    DOB datetime,
    Occupation varchar(10),
    MaritalStatus nvarchar(1),
    IncomeCode varchar(10),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    SalesPerson varchar(10),
    Gender nvarchar(1),
    Name1 nvarchar(100),
    HandPhone varchar(20),
    ICNo varchar(20),
    MemberNo varchar(20),
    PointMethod nvarchar(1),
    PriceCode int,
    CustomerDiscount1 decimal(18,4),
    CustomerDiscount2 decimal(18,4),
    CustomerDiscount3 decimal(18,4),
    CustomerDiscount4 decimal(18,4),
    CardGroup varchar(10),
    CustomerTermID varchar(10),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    Notes ntext,
    Active nvarchar(1),
    Currency varchar(10)
)
GO

-- Target of command Insert_ICenterAcCard (41 parameters).
CREATE TABLE ICenterAcCard (
    Code varchar(20),
    Name nvarchar(100),
    Address1 nvarchar(50),
    Address2 nvarchar(50),
    Contact1 nvarchar(50),
    Contact2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    Area varchar(10),
    Tel1 varchar(20),
    Tel2 varchar(20),
    Fax varchar(20),
    Email varchar(50),
    Race varchar(10),
    DOB datetime,
    Occupation varchar(10),
    MaritalStatus nvarchar(1),
    IncomeCode varchar(10),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    SalesPerson varchar(10),
    Gender nvarchar(1),
    Name1 nvarchar(100),
    HandPhone varchar(20),
    ICNo varchar(20),
    MemberNo varchar(20),
    PointMethod nvarchar(1),
    PriceCode int,
    CustomerDiscount1 decimal(18,4),
    CustomerDiscount2 decimal(18,4),
    CustomerDiscount3 decimal(18,4),
    CustomerDiscount4 decimal(18,4),
    CardGroup varchar(10),
    CustomerTermID varchar(10),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    Notes ntext,
    Active nvarchar(1)
)
GO

-- Named by SQL text (INSERT ... SELECT from AcPersonal, AcStkCt; UPDATE).
CREATE TABLE AcPersonalCounter (
    UserCode varchar(10),
    Counter varchar(10),
    Active nvarchar(1),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

-- Named by SQL text (INSERT ... SELECT from AcSM, AcStkCt; UPDATE).
CREATE TABLE AcSMCounter (
    SalesPersonCode varchar(10),
    Counter varchar(10),
    Active nvarchar(1),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

-- Named by SQL text (UPDATE ... WHERE DocumentNo, Counter, Terminal).
CREATE TABLE AcConfirmSalesTerminal (
    DocumentNo varchar(20),
    Counter varchar(10),
    Terminal varchar(10),
    DrataZoTotalSales decimal(18,4),
    ICenterTotalSales decimal(18,4),
    DrataZoSalesCheck nvarchar(1)
)
GO

-- Named by SQL text (DELETE ... WHERE Counter, Terminal).
CREATE TABLE AcConfirmSalesRequestReSync (
    Counter varchar(10),
    Terminal varchar(10)
)
GO

-- Stand-in setting: the answer to the remote call ClientSocketCompatibleVersion (SmartUpdaterInfo.IsVersionCompatible);
-- the program refuses to sync when it compares (ordinal) greater than "2014.2 Build 0007". One row, seeded below.
CREATE TABLE SysParam (
    ClientSocketCompatibleVersion varchar(50)
)
GO

INSERT INTO SysParam (ClientSocketCompatibleVersion)
VALUES ('2014.2 Build 0007')
GO
