-- ZenroTro local POS database schema (database POS), T-SQL.
-- Plainest form: only the tables and columns the program reads or writes; no indexes, foreign keys,
-- views or procedures. One statement per batch, batches separated by GO. Primary keys only where the
-- program's typed DataTables declare them (and on the cash-sale tables by document/line number).

-- Stock items. Columns in the order of the typed table PosStockAll.AcStkAll (without its twelve unused
-- ...1 Decimal copies), then the columns only the download code writes (IsFromICenter ... RangeDiscEndDate).
-- No column may be named ItemNo, StockID, Qty, Price or DocumentNo (unqualified in the deposit line SELECTs).
CREATE TABLE AcStkAll (
    Code varchar(20) NOT NULL,
    Uom varchar(5) NOT NULL,
    IsBaseUom nvarchar(1),
    BaseUom varchar(5),
    Operator nvarchar(1),
    Conversion_Rate float,
    UomPrice money,
    BarCode varchar(20),
    POSPrice money,
    Description nvarchar(100),
    Description1 nvarchar(100),
    Category varchar(10),
    Cost money,
    Price1 money,
    Price2 money,
    Price3 money,
    Price4 money,
    Price5 money,
    Margin float,
    MinimumQty float,
    ReOrderQty float,
    BalanceQty float,
    Notes ntext,
    Grp varchar(10),
    Brand varchar(10),
    SalesAccount varchar(10),
    SalesReturn varchar(10),
    Colour varchar(10),
    Sizes varchar(10),
    MinimumPrice money,
    UomPoints float,
    UomRedeemPoints float,
    POSPoints float,
    POSRedeemPoints float,
    ISBN nvarchar(30),
    Pwp nvarchar(1),
    PwpDate datetime,
    UomPwpAmount money,
    UomPwpPrice money,
    POSPwpAmount money,
    POSPwpPrice money,
    MixID varchar(20),
    DiscQty float,
    Discount money,
    DownloadBal float,
    CalcBal float,
    UomIsFreeOne nvarchar(1),
    POSIsFreeOne nvarchar(1),
    PromoPrice money,
    PromoStaTime datetime,
    PromoEndTime datetime,
    IsSerial nvarchar(1),
    IsWeightItem nvarchar(1),
    StkStaDate datetime,
    PwpEndDate datetime,
    FreeStaDate datetime,
    FreeEndDate datetime,
    ChPriceExc nvarchar(1),
    Counter varchar(10),
    EditDate datetime,
    MixStaDate datetime,
    MixEndDate datetime,
    MixNoOfItem int,
    MixDiscount money,
    PicturePath nvarchar(500),
    Tax decimal(18,2),
    ArticleNo varchar(20),
    DiscQtyIsValue nvarchar(1),
    Active nvarchar(1),
    AcGstTaxCodeSupply varchar(10),
    IsOpenNotes nvarchar(1),
    sIsGSTCom nchar(1),
    sIsGST nchar(1),
    IsFromICenter nvarchar(1),
    NextModifierGroup varchar(50),
    IsFreeDiffItem nvarchar(1),
    FreeDiffItemStaDate datetime,
    FreeDiffItemEndDate datetime,
    IsStkGiveFreeDiffItem nvarchar(1),
    GiveFreeDiffItemStaDate datetime,
    GiveFreeDiffItemEndDate datetime,
    IsRangeDisc nvarchar(1),
    RangeDiscStaDate datetime,
    RangeDiscEndDate datetime,
    PRIMARY KEY (Code, Uom)
)
GO

-- Exactly (Barcode, PicturePath) in this order: filled by INSERT ... SELECT Barcode,PicturePath without a column list.
CREATE TABLE AcStkPicPath (
    Barcode varchar(20),
    PicturePath nvarchar(500)
)
GO

CREATE TABLE AcStkAllFirstModGrp (
    Barcode varchar(20),
    FirstModifierGroup varchar(50)
)
GO

CREATE TABLE AcStkMultiBarcode (
    StockID varchar(20),
    Uom varchar(5),
    Barcode varchar(20)
)
GO

CREATE TABLE AcCat (
    Code varchar(50) NOT NULL,
    Description nvarchar(100),
    CreateBy varchar(50),
    CreateDate datetime,
    EditBy varchar(50),
    EditDate datetime,
    Printer1 int,
    PRIMARY KEY (Code)
)
GO

CREATE TABLE AcMultiPrinter (
    Code int
)
GO

CREATE TABLE AcBrand (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcArea (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcRace (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcCardGroup (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcIncome (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcOccupation (
    Code varchar(10),
    Description nvarchar(100),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcGroup (
    Code varchar(20) NOT NULL,
    Description nvarchar(100),
    CreateBy varchar(20),
    CreateDate datetime,
    EditBy varchar(20),
    EditDate datetime,
    Points decimal(18,4),
    PointAmount decimal(18,4),
    PRIMARY KEY (Code)
)
GO

-- Customers and members. Columns in the order of the typed table PosStockAll.AcCard (the order of
-- AcCardTableAdapter.Insert), then the columns only the download/upload SQL uses.
CREATE TABLE AcCard (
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
    IsNew nvarchar(1),
    IsMember nvarchar(1),
    ICNo varchar(20),
    MemberNo varchar(20),
    PointMethod nvarchar(1),
    PriceCode int,
    CustomerDiscount1 money,
    CustomerDiscount2 money,
    CustomerDiscount3 money,
    CustomerDiscount4 money,
    CardGroup varchar(10),
    CustomerTermID varchar(10),
    JoinDate datetime,
    ExpireDate datetime,
    MarriageDate datetime,
    PointBal1 float,
    PointBal2 float,
    Notes ntext,
    Active nvarchar(10),
    IsSync nvarchar(1),
    sIsGST nvarchar(1),
    GSTCode nvarchar(30),
    Currency varchar(10),
    IsCardGroupDisc nvarchar(1)
)
GO

CREATE TABLE AcPersonal (
    Code varchar(10) NOT NULL,
    Name nvarchar(50),
    FNBPassword varchar(20),
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    Active nvarchar(1),
    IsNew nvarchar(1),
    IsSupervisor nvarchar(1),
    MaxDiscPercD decimal(5,2),
    PRIMARY KEY (Code)
)
GO

CREATE TABLE SysModuleUser (
    TranID int NOT NULL,
    UserCode varchar(20) NOT NULL,
    PRIMARY KEY (TranID, UserCode)
)
GO

CREATE TABLE AcSM (
    Code varchar(10) NOT NULL,
    Name nvarchar(100),
    Commission float,
    CreateBy varchar(10),
    CreateDate datetime,
    EditBy varchar(10),
    EditDate datetime,
    IsNew nvarchar(1),
    Active nvarchar(1),
    PRIMARY KEY (Code)
)
GO

-- Default accounts. The program only UPDATEs it (no WHERE) and joins it on DefaultCardID; one row is seeded below.
CREATE TABLE AcDefacc (
    DefaultCardID varchar(20),
    CashAccount varchar(10),
    OtherAccount varchar(10),
    Card1Account varchar(10),
    Card1 nvarchar(100),
    Card2Account varchar(10),
    Card2 nvarchar(100),
    Card3Account varchar(10),
    Card3 nvarchar(100),
    Card4Account varchar(10),
    Card4 nvarchar(100),
    Card5Account varchar(10),
    Card5 nvarchar(100),
    PwpGrp1 varchar(10),
    PwpGrp2 varchar(10),
    PwpGrp3 varchar(10),
    PointAmount decimal(18,4),
    Points float,
    AllowPoint nvarchar(1),
    PointMethod varchar(10),
    fGSTRate decimal(18,4),
    fGSTAccount varchar(10),
    nonfGSTRate decimal(18,4),
    NonfGSTAccount varchar(10),
    sDefaultDepartment varchar(10),
    Currency varchar(10),
    GstSalesTaxCode varchar(10),
    GstNonTaxCode varchar(10)
)
GO

-- One row (seeded below). GetValue reads the first row; GSTEffectiveDate/IsGSTEnable are only written.
CREATE TABLE sysSetting (
    DownCounter varchar(10),
    DownHost varchar(255),
    DownPort varchar(10),
    UpCounter varchar(10),
    UpHost varchar(255),
    UpPort varchar(10),
    IsUploadModifier nvarchar(1),
    GSTEffectiveDate datetime,
    IsGSTEnable nvarchar(1)
)
GO

-- Exactly one row (read as scalar subqueries, updated without WHERE).
CREATE TABLE SysItemUpdateDate (
    POSMenu datetime,
    POSCatPosition datetime,
    POSItemPosition datetime,
    TerminalMenu datetime,
    VoucherMaintenance datetime,
    ModifierMenu datetime,
    ItemModifier datetime
)
GO

-- Updated only: CounterPrefix without WHERE, Menu WHERE Terminal = the terminal of the server menu row.
CREATE TABLE SysTerminalSetting (
    Terminal varchar(10),
    CounterPrefix varchar(10),
    Menu varchar(50)
)
GO

-- At least one row; row 0 must not compare (ordinal) greater than ProgramVersion & " Build " & ProgramBuildNo.
CREATE TABLE SysParam (
    ClientSocketCompatibleVersion varchar(50)
)
GO

CREATE TABLE AcGstTax (
    AcGstTaxCode varchar(10),
    AcGstTaxDesc nvarchar(300),
    Account varchar(10),
    Description nvarchar(300),
    Department varchar(10),
    GSTTax decimal(18,4),
    TaxOption varchar(10),
    EditBy varchar(10),
    EditDate datetime
)
GO

CREATE TABLE AcGHLCardType (
    GHLCardTypeID varchar(10),
    GHLCardTypeDesc nvarchar(60),
    CardAccount varchar(10)
)
GO

CREATE TABLE AcPosMenu (
    Code varchar(50) NOT NULL,
    Description nvarchar(100),
    PRIMARY KEY (Code)
)
GO

CREATE TABLE AcPosCatMenu (
    Menu varchar(30) NOT NULL,
    Page int NOT NULL,
    Position int NOT NULL,
    Category varchar(10),
    PRIMARY KEY (Menu, Page, Position)
)
GO

CREATE TABLE AcPosItemMenu (
    Barcode varchar(20) NOT NULL,
    Menu varchar(30) NOT NULL,
    Category varchar(10),
    Page int,
    Position int,
    PRIMARY KEY (Barcode, Menu)
)
GO

CREATE TABLE AcModifierGroup (
    Code varchar(50) NOT NULL,
    Printer int,
    PRIMARY KEY (Code)
)
GO

CREATE TABLE AcModifier (
    ModifierGroup varchar(50) NOT NULL,
    Modifier varchar(50) NOT NULL,
    IsStk nvarchar(1),
    Barcode varchar(20),
    Price decimal(18,4),
    PRIMARY KEY (ModifierGroup, Modifier)
)
GO

CREATE TABLE AcModifierItem (
    Barcode varchar(20),
    ModifierGroup varchar(50),
    ModifierGroupQty int,
    NextModifierGroup varchar(50)
)
GO

CREATE TABLE AcDrataZoPromoCardGroup (
    CardGroup varchar(10),
    DiscountType varchar(10),
    DiscountTypeDesc varchar(10),
    Discount decimal(18,4),
    StartDate datetime,
    EndDate datetime,
    StartTime datetime,
    EndTime datetime
)
GO

CREATE TABLE AcDrataZoPromoFreeItem (
    DocumentNo varchar(20),
    MainStockID varchar(20),
    MainStockUom varchar(5),
    FreeStockID varchar(20),
    FreeStockUom varchar(5),
    StaDate datetime,
    EndDate datetime,
    PurchaseQty decimal(18,4),
    FreeQty decimal(18,4)
)
GO

CREATE TABLE AcDrataZoPromoDiscRange (
    DocumentNo varchar(20),
    DiscountType varchar(50),
    IsUsePercentage nvarchar(1),
    StockID varchar(20),
    UOM varchar(5),
    StartDate datetime,
    EndDate datetime,
    StartTime datetime,
    EndTime datetime,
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
    Range10Discount decimal(18,4)
)
GO

CREATE TABLE AcVoucherMain (
    DocumentNo varchar(20),
    VoucherNo varchar(50),
    Amount money,
    ExpiredDate datetime,
    VoucherType int,
    IsUse nvarchar(1)
)
GO

CREATE TABLE AcVoucherTrx (
    Terminal varchar(10),
    ReceiptNo varchar(20),
    ReceiptDocDate datetime,
    VoucherNo varchar(50),
    DocumentNo varchar(20),
    CreateBy varchar(10),
    CreateDate datetime,
    ApprovalBy varchar(10),
    IsSync nvarchar(1)
)
GO

CREATE TABLE AcAuditTrack (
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
    EditDate datetime,
    IsSync nvarchar(1)
)
GO

CREATE TABLE AcAuditTrailM (
    DocumentType varchar(20),
    DocumentNo varchar(20),
    CardID varchar(20),
    DocumentDate datetime,
    DocumentTime datetime,
    SalesPerson varchar(10),
    Cashier varchar(10),
    Terminal varchar(10),
    Area varchar(10),
    TableNo varchar(20),
    AuditDate datetime,
    UserCode varchar(10),
    IsSync nvarchar(1)
)
GO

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
    UserCode varchar(10),
    IsSync nvarchar(1)
)
GO

-- Cash-sale headers, written by the POS front end; the columns of SelectAcCSM and the deposit/confirm queries.
CREATE TABLE AcCSM (
    DocumentNo varchar(20) NOT NULL,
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
    PointExcludeDiscount nvarchar(1),
    AllowPoint nvarchar(1),
    UploadDate datetime,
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
    IsSync nvarchar(1),
    RefHoldSales varchar(20),
    fGSTAmtExc money,
    Tax1fGSTAmt money,
    Tax1WGST money,
    IsTax1CompoundTax nvarchar(1),
    fGSTAmtDep money,
    Tax1AcGSTTaxCode varchar(10),
    Tax1WOGST money,
    IsInv nvarchar(1),
    IsGSTFullTaxInv nvarchar(1),
    PRIMARY KEY (DocumentNo)
)
GO

-- Cash-sale lines (also read as AccsD): the columns of SelectAcCSD and the deposit line query.
CREATE TABLE AcCSD (
    DocumentNo varchar(20) NOT NULL,
    ItemNo int NOT NULL,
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
    SmCode varchar(10),
    fGSTAmt money,
    fGSTRate decimal(18,4),
    sIsGSTCom nvarchar(1),
    GSTPrice money,
    sIsGST nvarchar(1),
    PriceWGST money,
    PriceWOGST money,
    DiscWGST money,
    DiscWOGST money,
    ItemTotalWGST money,
    GSTComAmt money,
    GSTAccD varchar(10),
    GSTDeptD varchar(10),
    IsGstTaxExc nvarchar(1),
    AcGstTaxCode varchar(10),
    PriceInput money,
    IsTradeIn nvarchar(1),
    PRIMARY KEY (DocumentNo, ItemNo)
)
GO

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
    Counter varchar(10),
    IsSync nvarchar(1)
)
GO

CREATE TABLE AcCshCnt (
    DocumentNo varchar(20),
    DocumentTime datetime,
    CashierId varchar(10),
    Terminal varchar(10),
    DocumentDate datetime,
    Qty100 int,
    Qty50 int,
    Qty20 int,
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
    Amt20 money,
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
    CentBalance money,
    Balance money,
    CashDeposit money,
    CardDeposit money,
    CardReceived money,
    OtherDeposit money,
    OtherReceived money,
    CashReceived money,
    BankChargesCash money,
    BankChargesCard money,
    SumCash money,
    SumOther money,
    StartDateTime datetime,
    EndDateTime datetime,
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
    NetTotal money,
    TotalCashCollect money,
    TotalCardCollect money,
    TotalOtherCollect money,
    DepositCash money,
    DepositCard money,
    DepositOther money,
    Type varchar(10),
    IsClosed nvarchar(1),
    IsVoid nvarchar(1),
    DefaultType varchar(10),
    IsSync nvarchar(1)
)
GO

CREATE TABLE AcDeposit (
    DocumentNo varchar(20),
    DocumentDate datetime,
    Counter varchar(10),
    MatchDocument varchar(20),
    DocumentTime datetime,
    Terminal varchar(10),
    Cashier varchar(10),
    CardID varchar(20),
    Remark nvarchar(255),
    DepositType varchar(10),
    Amount money,
    CardNo varchar(30),
    CardApprovalCode varchar(20),
    CardType varchar(20),
    IsSync nvarchar(1),
    IsVoid nvarchar(1),
    TableNo varchar(20),
    SalesPerson varchar(10),
    TrxDate datetime,
    CardAccount varchar(10),
    Cash money,
    Card money,
    Other money,
    CollectDate datetime
)
GO

CREATE TABLE AcCSMVoidDeposit (
    DocumentNo varchar(20),
    MatchDocument varchar(20),
    TrxDate datetime,
    Remark nvarchar(255),
    IsSync nvarchar(1),
    SalesPerson varchar(10),
    Amount money,
    Discount money,
    Tax money,
    Tax1 money,
    JobNo varchar(20),
    Terminal varchar(10),
    Counter varchar(10),
    ApprovalCode varchar(20),
    CardType varchar(20),
    TableNo varchar(20),
    fGSTAmt money,
    fGSTRate decimal(18,4),
    IsGSTReg nvarchar(1)
)
GO

CREATE TABLE AcCSDVoidDeposit (
    DocumentNo varchar(20),
    ItemNo int,
    DocumentDate datetime,
    StockID varchar(20),
    Qty decimal(18,4),
    Cost money,
    Price money,
    Discount money,
    Notes nvarchar(255),
    Uom varchar(5),
    UomQty decimal(18,4),
    Smcode varchar(10),
    fGSTAmt money,
    sIsGSTCom nvarchar(1),
    ItemAmount money,
    ItemTotal money,
    PriceWGST money,
    PriceWOGST money,
    DiscWGST money,
    DiscWOGST money,
    ItemTotalWGST money,
    AcGstTaxCode varchar(10),
    PriceInput money
)
GO

-- ---------------------------------------------------------------- seed rows
-- One-row configuration tables the program reads (or only updates, so the row must exist).
INSERT INTO sysSetting (DownCounter, DownHost, DownPort, UpCounter, UpHost, UpPort, IsUploadModifier)
VALUES ('01', '127.0.0.1', '8099', '01', '127.0.0.1', '8099', 'N')
GO
INSERT INTO SysItemUpdateDate (POSMenu, POSCatPosition, POSItemPosition, TerminalMenu, VoucherMaintenance, ModifierMenu, ItemModifier)
VALUES ('1900-01-01 00:00:00.000', '1900-01-01 00:00:00.000', '1900-01-01 00:00:00.000', '1900-01-01 00:00:00.000',
        '1900-01-01 00:00:00.000', '1900-01-01 00:00:00.000', '1900-01-01 00:00:00.000')
GO
-- Compared as text with SmartUpdaterInfo ProgramVersion & " Build " & ProgramBuildNo = '2014.2 Build 0007'.
INSERT INTO SysParam (ClientSocketCompatibleVersion)
VALUES ('2014.2 Build 0007')
GO
INSERT INTO SysTerminalSetting (Terminal, CounterPrefix, Menu)
VALUES ('01', '', '')
GO
INSERT INTO AcDefacc (DefaultCardID, CashAccount, OtherAccount, AllowPoint, Points, PointAmount)
VALUES ('CASH', '', '', 'N', 0, 0)
GO
