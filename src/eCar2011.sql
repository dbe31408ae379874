-- eCar2011.sql: the eCar2011 database schema in plain T-SQL (tables, IDENTITY keys) and the
-- first user. The SQL Server stand-in (stubs/SqlServer) runs this file on an empty database file.
-- First user: login admin, password admin (Employee row with every permission code 0-238).

CREATE TABLE Agreement (
    AgreementID decimal(18,0) IDENTITY(1,1) PRIMARY KEY,
    AgreementNr nvarchar(50),
    ActionType nvarchar(50),
    VeClass nvarchar(50),
    VeYear nvarchar(50),
    VeBrand nvarchar(50),
    VeModel nvarchar(50),
    VePlateNr nvarchar(50),
    CusNr nvarchar(50),
    FName nvarchar(50),
    LName nvarchar(50),
    CusBirth datetime,
    Cell nvarchar(50),
    Address nvarchar(50),
    DLicense nvarchar(50),
    ExpDate datetime,
    ADFName nvarchar(50),
    ADLName nvarchar(50),
    ADBirth datetime,
    ADCell nvarchar(50),
    ADDlicense nvarchar(50),
    ADExpDate datetime,
    PickupDate datetime,
    ReturnDate datetime,
    PickupLocation nvarchar(50),
    ReturnLocation nvarchar(50),
    DepositMethod nvarchar(50),
    DepositAmount money,
    CreditCardType nvarchar(50),
    CreditCardNr nvarchar(50),
    DayR money,
    HourlyR money,
    WeeklyR money,
    MonthlyR money,
    CheckoutFuel nvarchar(50),
    Odometer nvarchar(50),
    FreeKperDay nvarchar(50),
    ExMiR nvarchar(50),
    ExTiR nvarchar(50),
    Totaldays int,
    F1 money,
    MonthRate nvarchar(50),
    F2 money,
    WeekRate nvarchar(50),
    F3 money,
    DailyRate nvarchar(50),
    F4 money,
    HourlyRate nvarchar(50),
    F5 money,
    ChangesTotal money,
    TaxTotal money,
    DiscountTotal money,
    InvoiceTotal money,
    AmountPaid money,
    AmountDue money,
    Status nvarchar(50),
    CheckoutTime nvarchar(50),
    CheckinTime nvarchar(50),
    ETH nvarchar(50),
    ETHCharges money DEFAULT 0,
    EFuel nvarchar(50),
    EFuelCharges money,
    EM nvarchar(50),
    EMCharges money DEFAULT 0,
    RefuelOption nvarchar(50),
    OtherCharges money DEFAULT 0,
    CheckinOdometer decimal(18,0),
    CheckinEFuel decimal(18,0),
    TXM image
);

CREATE TABLE ChargesTax (
    ChargesTaxID int IDENTITY(1,1) PRIMARY KEY,
    AgreementNr nvarchar(50),
    Descri nvarchar(100),
    Calculation nvarchar(50),
    ValuesIn nvarchar(50),
    Rate decimal(18,2),
    Applicable nvarchar(50),
    Amount decimal(18,2),
    CTType nvarchar(50)
);

CREATE TABLE TaxAndCharges (
    TaxAndChargesID int IDENTITY(1,1) PRIMARY KEY,
    Descri nvarchar(100),
    Calculation nvarchar(50),
    ValuesIn nvarchar(50),
    Rate decimal(18,2),
    Applicable nvarchar(50)
);

CREATE TABLE Invoice (
    InvoiceID decimal(18,0) IDENTITY(1,1) PRIMARY KEY,
    AgreementNr nvarchar(50),
    InvoiceNr nvarchar(50),
    Billto nvarchar(50),
    Address nvarchar(50),
    Cell nvarchar(50),
    Email nvarchar(50),
    DateOn datetime,
    Descri nvarchar(50),
    Amount money,
    Payment nvarchar(50),
    SubTotal money,
    Charges money,
    Others money,
    ETHCharges money,
    EFuelCharges money,
    EMCharges money,
    Taxes money,
    AmountDue money,
    Deposit money,
    Payments money,
    BalanceDue money
);

CREATE TABLE Payment (
    PaymentID decimal(18,0) IDENTITY(1,1) PRIMARY KEY,
    InvoiceNr nvarchar(50),
    DateOn datetime,
    PaymentType nvarchar(50),
    PaymentAmount money,
    Details nvarchar(50),
    CCT nvarchar(50),
    NOC nvarchar(50),
    CCNr nvarchar(50),
    AgreementNr nvarchar(50)
);

CREATE TABLE Customer (
    CustomerID int IDENTITY(1,1) PRIMARY KEY,
    CustomerName nvarchar(50),
    Licence nvarchar(50),
    Card nvarchar(50),
    Address nvarchar(50),
    PostID nvarchar(50),
    Phone nvarchar(50),
    Email nvarchar(50),
    LoginName nvarchar(50),
    Passwords nvarchar(50),
    MyType nvarchar(50),
    Fax nvarchar(50),
    Delegate nvarchar(50),
    DPhone nvarchar(50),
    MyBank nvarchar(50),
    BankNumber nvarchar(50),
    Charter nvarchar(50),
    Contract nvarchar(50),
    discount nvarchar(50),
    Descriptio nvarchar(200),
    CustomerNumber nvarchar(50),
    CType nvarchar(50),
    Status nvarchar(50),
    ShenHe nvarchar(50),
    Account money,
    LJGLS nvarchar(50),
    JF float,
    Image1 image,
    Image2 image,
    Image3 image,
    Image4 image,
    Age datetime,
    Sex nvarchar(50),
    DBRName nvarchar(50),
    DBRSFZ nvarchar(50),
    DBRMP nvarchar(50),
    DBRPhone nvarchar(50),
    BDate datetime,
    MDate datetime,
    PhoneJ nvarchar(50),
    PostIDJ nvarchar(50),
    AddressJ nvarchar(50),
    LRSJ datetime,
    RHSJ datetime,
    HKB image,
    SFZ image,
    JSZ image,
    ZP image,
    FZRLX nvarchar(50),
    DJZK nvarchar(50),
    RShop nvarchar(50)
);

CREATE TABLE CusCL (
    CusCLID int IDENTITY(1,1) PRIMARY KEY,
    CLMC nvarchar(50),
    cusnb nvarchar(50),
    zp image
);

CREATE TABLE cus (
    CustomerName nvarchar(50),
    Phone nvarchar(50),
    SSFB nvarchar(50),
    SerialNumber nvarchar(50)
);

CREATE TABLE HY (
    HYID int IDENTITY(1,1) PRIMARY KEY,
    HName nvarchar(50),
    Price nvarchar(50),
    ZKL nvarchar(50),
    ZQ nvarchar(50)
);

CREATE TABLE Employee (
    EmployeeID int IDENTITY(1,1) PRIMARY KEY,
    UserN nvarchar(50),
    EmployeeName nvarchar(50),
    Sex nvarchar(50),
    Age nvarchar(50),
    Card nvarchar(50),
    License nvarchar(50),
    Address nvarchar(50),
    Phone nvarchar(50),
    PyTime datetime,
    Status nvarchar(50),
    Logo nvarchar(50),
    Password nvarchar(50),
    Degreen nvarchar(50),
    Descri nvarchar(100),
    PMiaoShu nvarchar(100),
    EType nvarchar(100),
    Powers nvarchar(max),
    Posi nvarchar(50),
    NSSJ datetime,
    DPhone nvarchar(50)
);

CREATE TABLE YHDLJL1 (
    YHDLJLID int IDENTITY(1,1) PRIMARY KEY,
    ZJM nvarchar(50),
    IPADDRESS nvarchar(50),
    DLMC nvarchar(50),
    DLSJ datetime,
    TCSJ datetime
);

CREATE TABLE VehicleType (
    VehicleTypeID int IDENTITY(1,1) PRIMARY KEY,
    VehicleTypeName nvarchar(50)
);

CREATE TABLE Vehicle (
    VehicleID int IDENTITY(1,1) PRIMARY KEY,
    ManufactureID int,
    VehicleTypeID int,
    VehicleName nvarchar(50),
    Description nvarchar(100),
    DailyHireCharge decimal(10,2),
    WeekHireCharge decimal(10,2),
    MonthHireCharge decimal(10,2),
    PictureFileName nvarchar(50),
    Deposit decimal(18,0),
    [Limit] int,
    UnitPaiy float,
    HourPaiy float,
    DailyHireChargeW float,
    SXFY float,
    BXFY float,
    DJFY float,
    LimitM float,
    LimitW float,
    TypeEn nvarchar(50),
    TankVol nvarchar(50),
    ZWS nvarchar(20),
    CLJJ nvarchar(max),
    CLTP image
);

CREATE TABLE VehicleT (
    VehicleID int,
    VehicleName nvarchar(50)
);

CREATE TABLE VehicleItem (
    VehicleItemID int IDENTITY(1,1) PRIMARY KEY,
    VehicleID int,
    SerialNumber nvarchar(20),
    DatePurchased datetime,
    Color nvarchar(50),
    Status nvarchar(50),
    MoID nvarchar(30),
    BodyID nvarchar(30),
    Descri nvarchar(100),
    RShopName nvarchar(50),
    EmployeeName nvarchar(50),
    BeiJian nvarchar(100),
    BS float,
    XBYS float,
    NSSJ datetime,
    ZWS nvarchar(10),
    EJWH datetime
);

CREATE TABLE BuySafety (
    BuySafetyID int IDENTITY(1,1) PRIMARY KEY,
    SN nvarchar(50),
    SafetyName nvarchar(50),
    SafetyTypeName nvarchar(150),
    DateOn datetime,
    DateOff datetime,
    EmployeeName nvarchar(50),
    Price money,
    Description nvarchar(150),
    BaoDanID nvarchar(50),
    BH nvarchar(50),
    Status nvarchar(50)
);

CREATE TABLE Fix (
    FixID int IDENTITY(1,1) PRIMARY KEY,
    RepairShopName nvarchar(50),
    EmployeeName nvarchar(50),
    SN nvarchar(50),
    FixName nvarchar(100),
    DateOn datetime,
    DateOffYJ datetime,
    DateOff datetime,
    FeeYuJi decimal(18,0),
    FeeFix decimal(18,0),
    Descr nvarchar(100),
    BH nvarchar(50),
    Status nvarchar(50)
);

CREATE TABLE OtherFee (
    OtherFeeID int IDENTITY(1,1) PRIMARY KEY,
    OtherFeeName nvarchar(50),
    SN nvarchar(50),
    EmployeeName nvarchar(50),
    DatePut datetime,
    Fee decimal(18,2),
    Descr nvarchar(100),
    BH nvarchar(50),
    Status nvarchar(50)
);

CREATE TABLE YZHS (
    YZHSID decimal(18,0) IDENTITY(1,1) PRIMARY KEY,
    SerialNumber nvarchar(50),
    DateOn datetime,
    HireFee money,
    OilFee money,
    FixFee money,
    BXFee money,
    OtherFee money,
    WZFee money,
    BH nvarchar(50)
);

CREATE TABLE YuDing (
    YuDingID int IDENTITY(1,1) PRIMARY KEY,
    YuDingNumber nvarchar(50),
    SN nvarchar(50),
    KH nvarchar(50),
    DateOn datetime,
    DateOff datetime,
    Driver nvarchar(50),
    Status nvarchar(50),
    Descri nvarchar(50),
    EmployeeName nvarchar(50),
    Position1 nvarchar(50),
    Position2 nvarchar(50),
    PCDD nvarchar(100),
    FS nvarchar(50)
);

CREATE TABLE YCD (
    YCDID int IDENTITY(1,1) PRIMARY KEY,
    SN nvarchar(50),
    HTBH nvarchar(50),
    CName nvarchar(50),
    Phone nvarchar(50),
    FGLS nvarchar(50),
    HGLS nvarchar(50),
    FYL nvarchar(50),
    HYL nvarchar(50),
    FSM nvarchar(50),
    HSM nvarchar(50),
    FQL nvarchar(50),
    HQL nvarchar(50),
    FHL nvarchar(50),
    HHL nvarchar(50),
    FFDBL nvarchar(50),
    HFDBL nvarchar(50),
    FYSQ nvarchar(50),
    HYSQ nvarchar(50),
    FFGJ nvarchar(50),
    HFGJ nvarchar(50),
    FCMBS nvarchar(50),
    HCMBS nvarchar(50),
    FCCBL nvarchar(50),
    HCCBL nvarchar(50),
    FTC nvarchar(50),
    HTC nvarchar(50),
    FCD nvarchar(50),
    HCD nvarchar(50),
    FLB nvarchar(50),
    HLB nvarchar(50),
    FCDKG nvarchar(50),
    HCDKG nvarchar(50),
    FYSQKG nvarchar(50),
    HYSQKG nvarchar(50),
    FSS nvarchar(50),
    HSS nvarchar(50),
    FSC nvarchar(50),
    HSC nvarchar(50),
    FKT nvarchar(50),
    HKT nvarchar(50),
    FYX nvarchar(50),
    HYX nvarchar(50),
    FDYQ nvarchar(50),
    HDYQ nvarchar(50),
    FZYB nvarchar(50),
    HZYB nvarchar(50),
    FTCKG nvarchar(50),
    HTCKG nvarchar(50),
    FZYKG nvarchar(50),
    HZYKG nvarchar(50),
    FNS nvarchar(50),
    HNS nvarchar(50),
    FJD nvarchar(50),
    HJD nvarchar(50),
    FTB nvarchar(50),
    HTB nvarchar(50),
    FGPS nvarchar(50),
    HGPS nvarchar(50),
    FETZY nvarchar(50),
    HETZY nvarchar(50),
    FCYS nvarchar(50),
    HCYS nvarchar(50),
    FGJB nvarchar(50),
    HGJB nvarchar(50),
    FJSP nvarchar(50),
    HJSP nvarchar(50),
    FBT nvarchar(50),
    HBT nvarchar(50),
    FMHQ nvarchar(50),
    HMHQ nvarchar(50),
    FYBP nvarchar(50),
    HYBP nvarchar(50),
    FSND nvarchar(50),
    HSND nvarchar(50),
    FZXD nvarchar(50),
    HZXD nvarchar(50),
    FFXP nvarchar(50),
    HFXP nvarchar(50),
    FAQD nvarchar(50),
    HAQD nvarchar(50),
    FHSJ nvarchar(50),
    HHSJ nvarchar(50),
    FCCSJ nvarchar(50),
    HCCSJ nvarchar(50),
    FXSZ nvarchar(50),
    HXSZ nvarchar(50),
    FSCSC nvarchar(50),
    HSCSC nvarchar(50),
    FYHG nvarchar(50),
    HYHG nvarchar(50),
    FCWH nvarchar(50),
    HCWH nvarchar(50),
    FQJD nvarchar(50),
    HQJD nvarchar(50),
    Status nvarchar(50)
);

CREATE TABLE GeneralOptions (
    GeneralOptionsID int IDENTITY(1,1) PRIMARY KEY,
    InspectionDate int,
    NextServiceDate int,
    TaxExpirationDate int,
    InsuranceExpDate int,
    Kilometer int,
    Months int,
    Currencystring nvarchar(50),
    DistanceString nvarchar(50)
);

CREATE TABLE RefulOption (
    RefulOptionID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50),
    GasPrice decimal(18,2),
    Diesel decimal(18,2)
);

CREATE TABLE FuelLevel (
    FuelLevelID int IDENTITY(1,1) PRIMARY KEY,
    FuelValue int,
    FuelImage image
);

CREATE TABLE RepairShop (
    RepairShopID int IDENTITY(1,1) PRIMARY KEY,
    RepairShopName nvarchar(50),
    Address nvarchar(100),
    City nvarchar(50),
    State nvarchar(50),
    Zip nvarchar(50),
    Phone nvarchar(50),
    Fax nvarchar(50),
    Email nvarchar(50),
    Contract nvarchar(50),
    LCode nvarchar(50),
    Notes nvarchar(200)
);

CREATE TABLE WelraLio (
    WelraLioID int IDENTITY(1,1) PRIMARY KEY,
    CompanyName nvarchar(100),
    Address nvarchar(100),
    Zip nvarchar(50),
    City nvarchar(50),
    State nvarchar(50),
    Country nvarchar(50),
    Phone nvarchar(50),
    Fax nvarchar(50),
    Email nvarchar(50),
    WebPage nvarchar(100),
    Notes nvarchar(200)
);

-- The prints' company details: the row frmCompanyInfor saves to WelraLio, under a second name.
GO
CREATE VIEW CanIn AS
SELECT WelraLioID AS CanInID, CompanyName, Address, Zip, City, State, Country, Phone, Fax, Email, WebPage, Notes
FROM WelraLio;
GO

CREATE TABLE Reservation (
    ReservationNr nvarchar(50),
    Class nvarchar(50),
    Year nvarchar(50),
    Make nvarchar(50),
    Model nvarchar(50),
    PlateNumber nvarchar(50),
    Location nvarchar(50),
    PickupDate datetime,
    ReturnDate datetime
);

CREATE TABLE ReplaceVe (
    ReplaceVeID int IDENTITY(1,1) PRIMARY KEY,
    AgreementNr nvarchar(50),
    OldVePlateNr nvarchar(50),
    NewVePlateNr nvarchar(50),
    ReplaceDate datetime
);

CREATE TABLE YDXQ (
    YDXQID int IDENTITY(1,1) PRIMARY KEY,
    KH nvarchar(50),
    MC nvarchar(50),
    Phone nvarchar(50),
    VeType nvarchar(50),
    DateOn datetime,
    Status nvarchar(50),
    Descri nvarchar(200)
);

CREATE TABLE Orders (
    order_id int IDENTITY(1,1) PRIMARY KEY,
    repairShopID int,
    VehicleID int,
    MC nvarchar(50),
    Phone nvarchar(50),
    startTime datetime,
    Days int,
    Descri nvarchar(200),
    amountMoney decimal(18,2),
    deposit decimal(18,2),
    premium decimal(18,2),
    serviceCharge decimal(18,2),
    paymentTime datetime,
    Status nvarchar(50),
    Status1 nvarchar(50),
    createTime datetime,
    updateTime datetime
);

CREATE TABLE sys_dict_data (
    dict_code int IDENTITY(1,1) PRIMARY KEY,
    dict_sort int,
    dict_label nvarchar(100)
);

CREATE TABLE BXGS (
    BXGSID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50),
    Phone nvarchar(50),
    LXR nvarchar(50),
    Address nvarchar(100),
    Descri nvarchar(100)
);

CREATE TABLE BXDLGS (
    BXDLGSID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE bm (
    bmID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    MC nvarchar(50),
    Phone nvarchar(50),
    FZR nvarchar(50)
);

CREATE TABLE ck (
    ckID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE zhxx (
    zhxxID int IDENTITY(1,1) PRIMARY KEY,
    bh nvarchar(50),
    mc nvarchar(50),
    zh nvarchar(50),
    Descri nvarchar(100),
    YE decimal(18,2)
);

CREATE TABLE gys (
    GYSID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50),
    LX nvarchar(50),
    phone nvarchar(50),
    fax nvarchar(50),
    WebSite nvarchar(50),
    Email nvarchar(50),
    Address nvarchar(50),
    PostID nvarchar(50),
    DJ nvarchar(50),
    LY nvarchar(100),
    GSXZ nvarchar(100),
    HY nvarchar(50),
    ZYYW nvarchar(50),
    GSGM nvarchar(50),
    KYSJ nvarchar(50),
    ZCZJ nvarchar(50),
    FR nvarchar(50),
    XYDJ nvarchar(50),
    KHYH nvarchar(50),
    YHZH nvarchar(50),
    SH nvarchar(50),
    XCLXSJ nvarchar(50),
    JLSJ nvarchar(50),
    XZBM nvarchar(50),
    Employee nvarchar(50),
    Descri nvarchar(100)
);

CREATE TABLE gysdj (
    gysdjID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE gyslx (
    gyslxID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE gysly (
    gyslyID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE GYSXZ (
    GYSXZID int IDENTITY(1,1) PRIMARY KEY,
    gys nvarchar(50)
);

CREATE TABLE cgsq (
    cgsqID int IDENTITY(1,1) PRIMARY KEY,
    bh nvarchar(50),
    dateon nvarchar(50),
    lx nvarchar(50),
    ck nvarchar(50),
    employee nvarchar(50),
    bm nvarchar(50),
    descri nvarchar(100),
    Status nvarchar(50)
);

CREATE TABLE cgsqnr (
    cgsqnrID int IDENTITY(1,1) PRIMARY KEY,
    bh nvarchar(50),
    mc nvarchar(50),
    guig nvarchar(50),
    jldw nvarchar(50),
    sl nvarchar(50),
    bm nvarchar(50),
    descri nvarchar(100)
);

CREATE TABLE cgxjd (
    cgxjdID int IDENTITY(1,1) PRIMARY KEY,
    bh nvarchar(50),
    DateOn nvarchar(50),
    bm nvarchar(50),
    gldd nvarchar(50),
    DateOff nvarchar(50),
    GYS nvarchar(50),
    Employee nvarchar(50),
    shr nvarchar(50),
    descri nvarchar(100),
    Status nvarchar(50)
);

CREATE TABLE cgxjnr (
    cgxjnrID int IDENTITY(1,1) PRIMARY KEY,
    bh nvarchar(50),
    mc nvarchar(50),
    bm nvarchar(50),
    guig nvarchar(50),
    price nvarchar(50),
    shuil nvarchar(50),
    jldw nvarchar(50),
    gys nvarchar(50),
    gldd nvarchar(50),
    zonge nvarchar(50),
    descri nvarchar(100)
);

CREATE TABLE jldw (
    jldwID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE cplx (
    CPLXID int IDENTITY(1,1) PRIMARY KEY,
    mc nvarchar(50)
);

CREATE TABLE cpmc (
    CPmcID int IDENTITY(1,1) PRIMARY KEY,
    CPLXID nvarchar(50),
    mc nvarchar(50)
);

CREATE TABLE HWXX (
    HWXXID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    CPLX nvarchar(50),
    CPMC nvarchar(50),
    GuiG nvarchar(50),
    TXM nvarchar(50),
    PP nvarchar(50),
    JLDW nvarchar(50),
    JHJ nvarchar(50),
    Price nvarchar(50),
    Price1 nvarchar(50),
    Price2 nvarchar(50),
    Price3 nvarchar(50),
    Price4 nvarchar(50),
    Descri nvarchar(100),
    dkc nvarchar(50),
    gkc nvarchar(50)
);

CREATE TABLE lx (
    LXID int IDENTITY(1,1) PRIMARY KEY,
    lx nvarchar(50)
);

CREATE TABLE mc (
    mcID int IDENTITY(1,1) PRIMARY KEY,
    LXID nvarchar(50),
    mc nvarchar(50)
);

CREATE TABLE hire (
    hireID int IDENTITY(1,1) PRIMARY KEY,
    PactID nvarchar(50),
    kh nvarchar(50),
    hiremodal nvarchar(50),
    status nvarchar(50)
);

INSERT INTO Employee (UserN, Password, EmployeeName, Posi, Powers)
VALUES (N'admin', N'admin', N'管理员', N'总店', N',0,,1,,2,,3,,4,,5,,6,,7,,8,,9,,10,,11,,12,,13,,14,,15,,16,,17,,18,,19,,20,,21,,22,,23,,24,,25,,26,,27,,28,,29,,30,,31,,32,,33,,34,,35,,36,,37,,38,,39,,40,,41,,42,,43,,44,,45,,46,,47,,48,,49,,50,,51,,52,,53,,54,,55,,56,,57,,58,,59,,60,,61,,62,,63,,64,,65,,66,,67,,68,,69,,70,,71,,72,,73,,74,,75,,76,,77,,78,,79,,80,,81,,82,,83,,84,,85,,86,,87,,88,,89,,90,,91,,92,,93,,94,,95,,96,,97,,98,,99,,100,,101,,102,,103,,104,,105,,106,,107,,108,,109,,110,,111,,112,,113,,114,,115,,116,,117,,118,,119,,120,,121,,122,,123,,124,,125,,126,,127,,128,,129,,130,,131,,132,,133,,134,,135,,136,,137,,138,,139,,140,,141,,142,,143,,144,,145,,146,,147,,148,,149,,150,,151,,152,,153,,154,,155,,156,,157,,158,,159,,160,,161,,162,,163,,164,,165,,166,,167,,168,,169,,170,,171,,172,,173,,174,,175,,176,,177,,178,,179,,180,,181,,182,,183,,184,,185,,186,,187,,188,,189,,190,,191,,192,,193,,194,,195,,196,,197,,198,,199,,200,,201,,202,,203,,204,,205,,206,,207,,208,,209,,210,,211,,212,,213,,214,,215,,216,,217,,218,,219,,220,,221,,222,,223,,224,,225,,226,,227,,228,,229,,230,,231,,232,,233,,234,,235,,236,,237,,238,');

INSERT INTO WelraLio (CompanyName) VALUES (NULL);

INSERT INTO GeneralOptions (Currencystring) VALUES (NULL);

-- The check-in prints find the fuel level by FuelValue, in twelfths of a tank; the art is missing, so no image.
INSERT INTO FuelLevel (FuelValue) VALUES (0), (1), (2), (3), (4), (5), (6), (7), (8), (9), (10), (11), (12);
