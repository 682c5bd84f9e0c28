-- gp.sql: the clinic database (catalog gp) the program reads and writes, as a T-SQL script.
-- Tables and views carry the names and columns the program's SQL, typed datasets and
-- TableAdapters use; dates are kept as dd-MM-yyyy text, as the program writes them and reads
-- them back through CONVERT(datetime, x, 105). Views come after the tables they read.
-- The seed rows at the end are the ones the program cannot be used without: the administrator
-- account (admin / admin) with every right, its default-doctor row, the screen list of the
-- user permission screen, the setting rows and the single-row tables the screens update.
-- Batches are separated by GO lines.

-- ===================================================================== patients and visits

CREATE TABLE PatientMast (
    ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PatientName nvarchar(100) NULL,
    RegDate nvarchar(50) NULL,
    BirthDate nvarchar(50) NULL,
    Age nvarchar(10) NULL,
    Gender nvarchar(10) NULL,
    Relation nvarchar(50) NULL,
    Familyid nvarchar(10) NULL,
    Familyname nvarchar(50) NULL,
    BloodGroup nvarchar(50) NULL,
    Allergy nvarchar(50) NULL,
    RefBy nvarchar(50) NULL,
    Address nvarchar(max) NULL,
    CityTownVillage nvarchar(max) NULL,
    State nvarchar(20) NULL,
    ContactNo nvarchar(50) NULL,
    Area nvarchar(max) NULL,
    Pin nvarchar(50) NULL,
    Country nvarchar(50) NULL,
    Email nvarchar(100) NULL,
    Actiontime nvarchar(50) NULL,
    allergym nvarchar(max) NULL,
    smoke nvarchar(50) NULL,
    alcohol nvarchar(50) NULL,
    Occupation nvarchar(50) NULL,
    drugabuse nvarchar(50) NULL,
    month nvarchar(5) NULL,
    days nvarchar(5) NULL,
    contact2 nvarchar(50) NULL,
    aadhar nvarchar(50) NULL,
    ration nvarchar(50) NULL,
    maritalstatus nvarchar(50) NULL,
    mothername nvarchar(250) NULL,
    mrn nvarchar(50) NULL,
    emergencyname nvarchar(250) NULL,
    emergencycontactno nvarchar(50) NULL,
    emergencyrelation nvarchar(250) NULL,
    countrybirth nvarchar(50) NULL,
    referenceid nvarchar(150) NULL,
    nib nvarchar(50) NULL
)
GO

CREATE TABLE FamilyMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    address nvarchar(50) NULL,
    city nvarchar(50) NULL,
    state nvarchar(50) NULL,
    contactno nvarchar(30) NULL,
    area nvarchar(50) NULL,
    pin nvarchar(10) NULL,
    country nvarchar(10) NULL,
    panno nvarchar(50) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE VisitDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    VisitDate nvarchar(50) NULL,
    Visit nvarchar(10) NULL,
    Patientid bigint NOT NULL,
    Visitcomplaints nvarchar(max) NULL,
    VisitPastMedicalHistory nvarchar(max) NULL,
    VisitInvistigation nvarchar(max) NULL,
    VisitFindings nvarchar(max) NULL,
    VisitFianlDiagnosis nvarchar(max) NULL,
    VisitRemarks nvarchar(max) NULL,
    Followupdt nvarchar(50) NULL,
    RefferedTo nvarchar(50) NULL,
    Receipt int NULL,
    BMI float NULL,
    Height nvarchar(10) NULL,
    Weight nvarchar(50) NULL,
    Pressure nvarchar(10) NULL,
    Plus nvarchar(10) NULL,
    Temp nvarchar(10) NULL,
    Resp nvarchar(10) NULL,
    Weist nvarchar(10) NULL,
    Hip nvarchar(10) NULL,
    visittime nvarchar(50) NULL,
    visitat nvarchar(50) NULL,
    proceduredetail nvarchar(max) NULL,
    proceduretype nvarchar(50) NULL,
    spo2 nvarchar(50) NULL,
    doctor nvarchar(150) NULL,
    doctorid int NULL,
    status nvarchar(50) NULL,
    rxamount float NULL,
    rxdiscount float NULL,
    rxtotal float NULL,
    echo nvarchar(max) NULL,
    inter nvarchar(50) NULL
)
GO

-- Older per-visit record; the 3C register screen also refills it (followupdt holds the
-- receipt number, refferedto the receipt's descriptions, receipt its total).
CREATE TABLE PatientDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PatientID bigint NOT NULL,
    Visitid bigint NOT NULL,
    Followupdt nvarchar(50) NULL,
    RefferedTo nvarchar(max) NULL,
    Receipt decimal(18, 2) NULL,
    Height decimal(18, 2) NULL,
    Weight decimal(18, 2) NULL,
    BMI decimal(18, 2) NULL,
    Pressure decimal(18, 2) NULL,
    Plus decimal(18, 2) NULL,
    Temp decimal(18, 2) NULL,
    Resp decimal(18, 2) NULL,
    Weist decimal(18, 2) NULL,
    Hip decimal(18, 2) NULL
)
GO

CREATE TABLE vital2 (
    pid bigint NULL,
    visitid bigint NULL,
    appetite nvarchar(50) NULL,
    thirst nvarchar(50) NULL,
    stool nvarchar(50) NULL,
    urine nvarchar(50) NULL,
    waist nvarchar(50) NULL,
    chest nvarchar(50) NULL,
    abdomen nvarchar(50) NULL,
    thigh nvarchar(50) NULL,
    midarm nvarchar(50) NULL,
    fbs nvarchar(50) NULL,
    ppbs nvarchar(50) NULL,
    tsh nvarchar(50) NULL,
    sleep nvarchar(50) NULL,
    bowel nvarchar(50) NULL,
    bladder nvarchar(50) NULL,
    pallor nvarchar(50) NULL,
    icterus nvarchar(50) NULL,
    koiloncyhia nvarchar(50) NULL,
    clubbing nvarchar(50) NULL,
    edema nvarchar(50) NULL,
    lymphadenopathy nvarchar(50) NULL,
    pfer nvarchar(50) NULL,
    dpfer nvarchar(50) NULL
)
GO

CREATE TABLE visitimage (
    visitid bigint NULL,
    patientid bigint NULL,
    com1 nvarchar(max) NULL,
    com2 nvarchar(max) NULL,
    com3 nvarchar(max) NULL,
    com4 nvarchar(max) NULL,
    img1 varbinary(max) NULL,
    img2 varbinary(max) NULL,
    img3 varbinary(max) NULL,
    img4 varbinary(max) NULL
)
GO

CREATE TABLE PrescriptionDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Patientid bigint NOT NULL,
    Visitid bigint NOT NULL,
    MedicineName nvarchar(50) NULL,
    IE nvarchar(50) NULL,
    Type nvarchar(50) NULL,
    Drug nvarchar(50) NULL,
    Medicine nvarchar(50) NULL,
    Dosage nvarchar(50) NULL,
    Duration nvarchar(50) NULL,
    Total nvarchar(50) NULL,
    DosageRemarks nvarchar(max) NULL,
    SpecialNotes nvarchar(max) NULL,
    mid bigint NULL,
    Notes nvarchar(max) NULL,
    price float NULL,
    purchaseamount float NULL,
    difference float NULL,
    prescriptiontype nvarchar(50) NULL
)
GO

CREATE TABLE ReceiptDetails (
    ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    receiptno bigint NULL,
    visitid bigint NULL,
    Patientid bigint NULL,
    Description nvarchar(max) NULL,
    Amount decimal(18, 2) NULL,
    TotalAmount decimal(18, 2) NULL,
    type nvarchar(50) NULL,
    paid decimal(18, 2) NULL,
    unpaid decimal(18, 2) NULL,
    VisitDate nvarchar(50) NULL,
    doctorid int NULL,
    discountpercent float NULL,
    discount decimal(18, 2) NULL,
    grossamount decimal(18, 2) NULL,
    paymentmode nvarchar(50) NULL,
    remarks nvarchar(500) NULL,
    username nvarchar(50) NULL
)
GO

-- Payments against outstanding amounts (and the family account's entries).
CREATE TABLE paidunpaid (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    paid int NULL,
    unpaid int NULL,
    pdate nvarchar(50) NULL,
    pid nvarchar(10) NULL,
    remarks nvarchar(max) NULL,
    fid nvarchar(10) NULL
)
GO

CREATE TABLE familyaccount (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fid nvarchar(10) NULL,
    paymentdate nvarchar(50) NULL,
    outstandingamount decimal(18, 2) NULL,
    receivedamount decimal(18, 2) NULL
)
GO

CREATE TABLE inpatient (
    patientid int NULL,
    visitid int NULL,
    DOA nvarchar(50) NULL,
    DOO nvarchar(50) NULL,
    DOD nvarchar(50) NULL,
    operationdetails nvarchar(max) NULL,
    dischargedetails nvarchar(max) NULL,
    operationname nvarchar(max) NULL,
    finaldiagnosis nvarchar(max) NULL,
    adminssiontime nvarchar(50) NULL,
    operationstarttime nvarchar(50) NULL,
    operationendtime nvarchar(50) NULL,
    dischargetime nvarchar(50) NULL,
    ipno nvarchar(50) NULL,
    courseinhospital nvarchar(max) NULL,
    authorizationnumber nvarchar(50) NULL
)
GO

CREATE TABLE investigationdata (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pid int NULL,
    pname nvarchar(250) NULL,
    visitid int NULL,
    investigator nvarchar(250) NULL,
    investigation nvarchar(500) NULL,
    remark nvarchar(max) NULL
)
GO

CREATE TABLE appointment (
    aptid int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    doctor nvarchar(150) NULL,
    pname nvarchar(250) NULL,
    gnender nvarchar(10) NULL,
    birthdate nvarchar(50) NULL,
    age nvarchar(50) NULL,
    address nvarchar(max) NULL,
    area nvarchar(250) NULL,
    city nvarchar(250) NULL,
    contact nvarchar(50) NULL,
    refby nvarchar(150) NULL,
    aptdate nvarchar(50) NULL,
    apttime nvarchar(50) NULL,
    apttime1 nvarchar(50) NULL,
    aptfor nvarchar(250) NULL,
    aptstatus nvarchar(50) NULL,
    neworold nvarchar(50) NULL,
    pid int NULL,
    height nvarchar(50) NULL,
    weight nvarchar(50) NULL,
    bp nvarchar(50) NULL,
    pulse nvarchar(50) NULL,
    temp nvarchar(50) NULL,
    respiratory nvarchar(50) NULL,
    rbs nvarchar(50) NULL
)
GO

CREATE TABLE todaypatient (
    patientid bigint NULL,
    tdate nvarchar(50) NULL,
    visitno bigint NULL
)
GO

CREATE TABLE VaccineDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Patientid bigint NOT NULL,
    visitid bigint NOT NULL,
    Age nvarchar(3) NULL,
    Vaccine nvarchar(50) NULL,
    DueOn nvarchar(50) NULL,
    GivenOn nvarchar(50) NULL,
    Weight nvarchar(3) NULL,
    status nvarchar(50) NULL
)
GO

CREATE TABLE vaccination (
    pid bigint NULL,
    patientname nvarchar(250) NULL,
    vaccine nvarchar(250) NULL,
    vdate nvarchar(50) NULL,
    yrs nvarchar(10) NULL,
    months nvarchar(10) NULL,
    days nvarchar(10) NULL
)
GO

-- ===================================================================== certificates

CREATE TABLE certificate (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pname nvarchar(max) NULL,
    type nvarchar(50) NULL,
    fromdate nvarchar(50) NULL,
    todate nvarchar(50) NULL,
    certificatedate nvarchar(50) NULL,
    dieasesname nvarchar(max) NULL,
    gender nvarchar(5) NULL,
    drname nvarchar(50) NULL,
    referto nvarchar(250) NULL,
    pid int NULL
)
GO

CREATE TABLE certificate2 (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pid int NULL,
    pname nvarchar(250) NULL,
    type nvarchar(50) NULL,
    age nvarchar(50) NULL,
    cdate nvarchar(50) NULL,
    [time] nvarchar(50) NULL,
    mark nvarchar(max) NULL,
    ht float NULL,
    wt float NULL,
    bmi float NULL,
    pulse int NULL,
    bp nvarchar(50) NULL,
    blood nvarchar(50) NULL,
    doctor nvarchar(250) NULL
)
GO

CREATE TABLE customcerti (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pname nvarchar(100) NULL,
    cdate nvarchar(50) NULL,
    cdetail nvarchar(max) NULL,
    cname nvarchar(50) NULL,
    pid int NULL
)
GO

CREATE TABLE certificatetemp (
    certname nvarchar(250) NULL,
    certdata nvarchar(max) NULL
)
GO

CREATE TABLE deathcertificate (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pid int NULL,
    pname nvarchar(max) NULL,
    relation nvarchar(50) NULL,
    psname nvarchar(max) NULL,
    resident nvarchar(max) NULL,
    datefrom nvarchar(50) NULL,
    dateto nvarchar(50) NULL,
    deathdate nvarchar(50) NULL,
    deathtime nvarchar(50) NULL,
    sex nvarchar(50) NULL,
    age int NULL,
    manner nvarchar(50) NULL,
    causeofdeath nvarchar(max) NULL,
    doctor nvarchar(100) NULL,
    pregnancy nvarchar(50) NULL,
    delivery nvarchar(50) NULL,
    doctorreg nvarchar(50) NULL
)
GO

CREATE TABLE xraytemplate (
    name nvarchar(250) NULL,
    report nvarchar(max) NULL
)
GO

-- ===================================================================== masters

CREATE TABLE DoctMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    Degree nvarchar(150) NULL,
    RegNo nvarchar(150) NULL,
    Designation nvarchar(50) NULL,
    Specialization nvarchar(50) NULL,
    Address nvarchar(max) NULL,
    CityTownVillage nvarchar(50) NULL,
    State nvarchar(20) NULL,
    ContactNo nvarchar(50) NULL,
    Fax nvarchar(50) NULL,
    Pin nvarchar(50) NULL,
    Country nvarchar(50) NULL,
    Email nvarchar(100) NULL,
    Website nvarchar(100) NULL,
    ActionTime nvarchar(50) NULL,
    department nvarchar(100) NULL
)
GO

CREATE TABLE RefMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    ReferenceType nvarchar(50) NULL,
    Profession nvarchar(50) NULL,
    Address nvarchar(max) NULL,
    CityTownVillage nvarchar(50) NULL,
    State nvarchar(20) NULL,
    ContactNo nvarchar(50) NULL,
    Fax nvarchar(50) NULL,
    Pin nvarchar(50) NULL,
    Country nvarchar(50) NULL,
    Email nvarchar(100) NULL,
    Website nvarchar(100) NULL,
    ActionTime nvarchar(50) NULL
)
GO

-- Companies, also the suppliers of the purchase screens.
CREATE TABLE CompMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    ContactPerson nvarchar(50) NULL,
    Designation nvarchar(50) NULL,
    Address nvarchar(max) NULL,
    City nvarchar(50) NULL,
    State nvarchar(20) NULL,
    ContactNo nvarchar(50) NULL,
    Fax nvarchar(50) NULL,
    Pin nvarchar(50) NULL,
    Country nvarchar(50) NULL,
    Email nvarchar(100) NULL,
    Website nvarchar(100) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE ChargesMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Description nvarchar(max) NULL,
    Amount decimal(18, 2) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE DrugMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(50) NULL,
    Description nvarchar(max) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE DosageMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MedicineType nvarchar(50) NULL,
    Dosage nvarchar(50) NULL,
    DosageRemarks nvarchar(max) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE dosageremark (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Dose nvarchar(50) NULL,
    english nvarchar(50) NULL,
    gujarati nvarchar(50) NULL,
    hindi nvarchar(50) NULL,
    VALUE float NULL,
    type nvarchar(50) NULL,
    isone nvarchar(5) NULL,
    marathi nvarchar(50) NULL
)
GO

CREATE TABLE specialnotes (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    spenglish nvarchar(max) NULL,
    spgujarati nvarchar(max) NULL,
    sphindi nvarchar(max) NULL,
    spmarathi nvarchar(max) NULL
)
GO

CREATE TABLE MedicineMast (
    ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NULL,
    Drug nvarchar(50) NULL,
    Instractiondrug nvarchar(50) NULL,
    InternalExternal nvarchar(50) NULL,
    MedicineType nvarchar(50) NULL,
    Dosage nvarchar(50) NULL,
    DosageRemarks nvarchar(50) NULL,
    Notes nvarchar(max) NULL,
    Duration nvarchar(50) NULL,
    CompanyName nvarchar(50) NULL,
    OpeningQT nvarchar(50) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE MedicineQtyMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MedicineName nvarchar(50) NULL,
    Quantity decimal(18, 2) NULL,
    actiontime nvarchar(50) NULL
)
GO

-- Each medicine with its drug and the drug's description (its group): the OPD's drug-wise and
-- group-wise medicine selection (Medgroup, Medgroup1).
CREATE VIEW medcinecategory AS
SELECT MedicineMast.Name, MedicineMast.Drug AS drug, MedicineMast.MedicineType, DrugMast.Description AS description
FROM MedicineMast LEFT OUTER JOIN DrugMast ON MedicineMast.Drug = DrugMast.Name
GO

CREATE TABLE VaccineMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name nvarchar(max) NULL,
    SchedayfromBrithday decimal(18, 0) NULL,
    Remarks nvarchar(max) NULL,
    ActionTime nvarchar(50) NULL
)
GO

CREATE TABLE holidaymaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    description nvarchar(250) NULL,
    leavedate nvarchar(50) NULL,
    doctor nvarchar(150) NULL,
    doctorid int NULL
)
GO

CREATE TABLE mrmaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    mrid int NULL,
    name nvarchar(150) NULL,
    designation nvarchar(150) NULL,
    company nvarchar(150) NULL,
    appointmentdate nvarchar(50) NULL,
    appointmenttime nvarchar(50) NULL,
    remarks nvarchar(max) NULL,
    doctor nvarchar(150) NULL
)
GO

-- Group / subgroup / detail lists picked from in the OPD screen.
CREATE TABLE complaints (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE findings (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE history (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE remarks (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE finaldiagnosis (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE echomaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(max) NULL
)
GO

CREATE TABLE interventmaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    subgroup nvarchar(50) NULL,
    detail nvarchar(50) NULL
)
GO

CREATE TABLE investigation (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    groupname nvarchar(50) NULL,
    testname nvarchar(50) NULL
)
GO

-- ===================================================================== templates

CREATE TABLE VisitTemplates (
    ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Templates nvarchar(50) NULL,
    Visitcomplaints nvarchar(max) NULL,
    VisitPastMedicalHistory nvarchar(max) NULL,
    VisitInvistigation nvarchar(max) NULL,
    VisitFindings nvarchar(max) NULL,
    VisitFianlDiagnosis nvarchar(max) NULL,
    VisitRemarks nvarchar(max) NULL
)
GO

CREATE TABLE PrescriptionTemplates (
    ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Templates nvarchar(50) NULL,
    IE nvarchar(50) NULL,
    Type nvarchar(50) NULL,
    Drug nvarchar(50) NULL,
    Medicine nvarchar(50) NULL,
    Dosage nvarchar(50) NULL,
    Duration nvarchar(50) NULL,
    Total nvarchar(50) NULL,
    DosageRemarks nvarchar(max) NULL,
    Notes nvarchar(max) NULL,
    price float NULL,
    purchaseamount float NULL,
    difference float NULL,
    specialnotes nvarchar(max) NULL,
    mid bigint NULL
)
GO

CREATE TABLE templateinvestigation (
    tempname nvarchar(250) NULL,
    investigator nvarchar(250) NULL,
    investigation nvarchar(500) NULL,
    remark nvarchar(max) NULL
)
GO

CREATE TABLE proceduretemp (
    template nvarchar(250) NULL,
    detail nvarchar(max) NULL
)
GO

CREATE TABLE OperationTemplate (
    templatename nvarchar(250) NULL,
    templatedetails nvarchar(max) NULL
)
GO

CREATE TABLE DischargeTemplate (
    templatename nvarchar(250) NULL,
    templatedetails nvarchar(max) NULL
)
GO

-- ===================================================================== purchase and expense

CREATE TABLE purchasebill (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    supplierid int NULL,
    supplier nvarchar(50) NULL,
    invoiceno nvarchar(50) NULL,
    invoicedate nvarchar(50) NULL,
    totalitems int NULL,
    supplierperson nvarchar(150) NULL,
    grossamount decimal(18, 2) NULL,
    sgst decimal(18, 2) NULL,
    cgst decimal(18, 2) NULL,
    igst decimal(18, 2) NULL,
    totalamount decimal(18, 2) NULL,
    remarks nvarchar(max) NULL
)
GO

-- medpurchaseid is the number the purchase screen shows and gives (max + 1); id orders the list.
CREATE TABLE purchasemedicine (
    medpurchaseid int NULL,
    medid int NULL,
    medicinename nvarchar(100) NULL,
    type nvarchar(50) NULL,
    purchasedate nvarchar(50) NULL,
    purchaseqnt int NULL,
    medmrp decimal(18, 2) NULL,
    pono nvarchar(50) NULL,
    batch nvarchar(50) NULL,
    purchaseid int NULL,
    purchaserate decimal(18, 2) NULL,
    expiry nvarchar(50) NULL,
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY
)
GO

CREATE TABLE purchasepayment (
    paymentno int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    purchaseid int NULL,
    paidamount decimal(18, 2) NULL,
    paiddate nvarchar(50) NULL,
    paidnotes nvarchar(max) NULL,
    paymenttype nvarchar(50) NULL,
    receivedby nvarchar(150) NULL
)
GO

CREATE TABLE categorymaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    category nvarchar(150) NULL
)
GO

CREATE TABLE descriptionmaster (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    description nvarchar(150) NULL,
    category nvarchar(150) NULL
)
GO

CREATE TABLE expense (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    expdate nvarchar(50) NULL,
    particular nvarchar(150) NULL,
    qnt decimal(18, 2) NULL,
    unit nvarchar(50) NULL,
    amount decimal(18, 2) NULL,
    total decimal(18, 2) NULL
)
GO

-- ===================================================================== users and settings

-- One row per user and screen; status / Save / Edit / Delete hold 'True' or 'False'.
CREATE TABLE UserPermissionMast (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    username nvarchar(50) NULL,
    password nvarchar(50) NULL,
    formname nvarchar(100) NULL,
    status nvarchar(10) NULL,
    [Save] nvarchar(10) NULL,
    Edit nvarchar(10) NULL,
    [Delete] nvarchar(10) NULL
)
GO

-- The screens listed in the user permission screen.
CREATE TABLE formmaster (
    formname nvarchar(100) NULL
)
GO

CREATE TABLE UserMast (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    USERID nvarchar(16) NULL,
    PASSID nvarchar(10) NULL
)
GO

-- Users who may not edit an OPD visit.
CREATE TABLE opdedit (
    username nvarchar(50) NULL
)
GO

-- Default doctor per user ('All' lists every doctor).
CREATE TABLE defaultdata (
    username nvarchar(50) NULL,
    defaultdr nvarchar(150) NULL
)
GO

-- Options by id: 1 language, 2 background colour (ARGB), 3 text colour (ARGB), 4 days a visit
-- counts as old, 5 SMS sending (AUTO/MANUAL), 6 receipt (BEFORE/AFTER), 7 printed medicines
-- (Internal/External/Both), 8 default prescription SMS text, 9 medicines in SMS
-- (Internal/External/Both), 10 drug composition (ON/OFF), 11 auto remarks (YES/NO).
CREATE TABLE setting (
    language nvarchar(max) NULL,
    id int NOT NULL PRIMARY KEY
)
GO

CREATE TABLE currency (
    currency nvarchar(50) NULL
)
GO

CREATE TABLE reportheader (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    header1 nvarchar(max) NULL,
    header2 nvarchar(max) NULL,
    header3 nvarchar(max) NULL,
    topm float NULL,
    bottomm float NULL,
    leftm float NULL,
    rightm float NULL,
    state nvarchar(50) NULL,
    page nvarchar(10) NULL,
    username nvarchar(50) NULL
)
GO

CREATE TABLE headerimg (
    header varbinary(max) NULL,
    enable int NULL,
    username nvarchar(50) NULL
)
GO

CREATE TABLE footer (
    footer varbinary(max) NULL,
    enable int NULL,
    username nvarchar(50) NULL
)
GO

CREATE TABLE smslogin (
    id int NOT NULL PRIMARY KEY,
    username nvarchar(150) NULL,
    password nvarchar(150) NULL,
    senderid nvarchar(50) NULL,
    peid nvarchar(50) NULL,
    company nvarchar(150) NULL,
    appointment nvarchar(max) NULL
)
GO

CREATE TABLE smstemplate (
    templateid nvarchar(100) NULL,
    name nvarchar(150) NULL,
    smstext nvarchar(max) NULL
)
GO

-- Commission of each referring doctor: type_cop 'Percentage' or 'Value'.
CREATE TABLE referralcop (
    referral nvarchar(50) NULL,
    type_cop nvarchar(50) NULL,
    value_cop nvarchar(50) NULL
)
GO

CREATE TABLE FinancianYearMast (
    id int NOT NULL PRIMARY KEY,
    YearFrom nvarchar(50) NULL,
    YearTo nvarchar(50) NULL
)
GO

CREATE TABLE backupdbinfo (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    servername nvarchar(max) NULL,
    username nvarchar(50) NULL,
    password nvarchar(50) NULL,
    dbname nvarchar(50) NULL,
    dbbackuppath nvarchar(max) NULL,
    actiontime nvarchar(50) NULL
)
GO

-- Support requests of the help screen (the help screen's support server is this database).
CREATE TABLE support (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    username nvarchar(50) NULL,
    request nvarchar(max) NULL,
    replay nvarchar(max) NULL,
    [date] nvarchar(50) NULL,
    [time] nvarchar(50) NULL,
    contact nvarchar(50) NULL,
    macid nvarchar(100) NULL,
    status nvarchar(50) NULL
)
GO

-- ===================================================================== working tables of screens and prints

CREATE TABLE tempmedication (
    id int NULL,
    dosageremarks nvarchar(max) NULL,
    mname nvarchar(max) NULL,
    dosage nvarchar(max) NULL,
    days nvarchar(20) NULL,
    total nvarchar(5) NULL,
    ie nvarchar(10) NULL,
    type nvarchar(50) NULL,
    language nvarchar(50) NULL,
    notes nvarchar(max) NULL,
    price float NULL,
    drug nvarchar(max) NULL,
    purchaseprice float NULL,
    difference float NULL
)
GO

CREATE TABLE dischargemedication (
    id int NULL,
    dosageremarks nvarchar(max) NULL,
    mname nvarchar(max) NULL,
    dosage nvarchar(max) NULL,
    days nvarchar(20) NULL,
    total nvarchar(5) NULL,
    ie nvarchar(10) NULL,
    type nvarchar(50) NULL,
    language nvarchar(50) NULL,
    notes nvarchar(max) NULL,
    price float NULL,
    drug nvarchar(max) NULL,
    purchaseprice float NULL,
    difference float NULL
)
GO

CREATE TABLE tempsp (
    spnotes nvarchar(max) NULL,
    id int NOT NULL PRIMARY KEY
)
GO

CREATE TABLE tempdate (
    date1 nvarchar(50) NULL,
    date2 nvarchar(50) NULL,
    id int NOT NULL PRIMARY KEY
)
GO

CREATE TABLE tempreceipt (
    id smallint NOT NULL PRIMARY KEY,
    patientname nvarchar(250) NULL,
    fromdate nvarchar(50) NULL,
    todate nvarchar(50) NULL,
    amount decimal(18, 2) NULL,
    diagnosis nvarchar(max) NULL,
    payment nvarchar(250) NULL
)
GO

CREATE TABLE temppaidunpaid (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    paid int NULL,
    unpaid int NULL,
    pdate nvarchar(20) NULL,
    pid int NULL
)
GO

CREATE TABLE temppaidunpaidfamily (
    paid decimal(18, 2) NULL,
    unpaid decimal(18, 2) NULL,
    familyid nvarchar(10) NULL
)
GO

CREATE TABLE tempsticker (
    id int NULL
)
GO

CREATE TABLE multisticker (
    id int NOT NULL PRIMARY KEY,
    s1 int NULL,
    s2 int NULL,
    s3 int NULL,
    s4 int NULL,
    s5 int NULL,
    s6 int NULL,
    s7 int NULL,
    s8 int NULL,
    s9 int NULL,
    s10 int NULL,
    s11 int NULL,
    s12 int NULL
)
GO

CREATE TABLE habit4_graph (
    id int NOT NULL PRIMARY KEY,
    smoke int NULL,
    alcohol int NULL,
    totalpatient int NULL,
    fromdate nvarchar(50) NULL,
    todate nvarchar(50) NULL,
    drugabuse int NULL
)
GO

CREATE TABLE finaldiag (
    patientid nvarchar(10) NULL,
    visitid nvarchar(50) NULL,
    findg nvarchar(500) NULL,
    vdate nvarchar(50) NULL,
    patientname nvarchar(250) NULL,
    address nvarchar(max) NULL,
    area nvarchar(max) NULL,
    city nvarchar(250) NULL,
    contact nvarchar(50) NULL
)
GO

CREATE TABLE followprint (
    pid int NULL,
    patientname nvarchar(200) NULL,
    lastvisitdate nvarchar(50) NULL,
    contact nvarchar(150) NULL,
    doctor nvarchar(150) NULL,
    followdate nvarchar(50) NULL
)
GO

CREATE TABLE appointmentprint (
    patientname nvarchar(250) NULL,
    [date] nvarchar(50) NULL,
    [time] nvarchar(50) NULL,
    aptfor nvarchar(250) NULL,
    doctor nvarchar(150) NULL
)
GO

-- ===================================================================== views: patients and visits

CREATE VIEW family_view AS
SELECT id, Name, address, city, state, contactno, area, pin, country, panno, ActionTime
FROM FamilyMast
GO

CREATE VIEW View_SearchPatient1 AS
SELECT PatientMast.*,
    (SELECT VisitDetails.VisitDate FROM VisitDetails
     WHERE VisitDetails.id = (SELECT MAX(v2.id) FROM VisitDetails v2 WHERE v2.Patientid = PatientMast.ID)) AS lastvisit
FROM PatientMast
GO

CREATE VIEW View_SearchPatient AS
SELECT VisitDetails.id AS visitno, VisitDetails.VisitDate, VisitDetails.Visit, VisitDetails.Patientid,
    VisitDetails.Visitcomplaints, VisitDetails.VisitPastMedicalHistory, VisitDetails.VisitInvistigation,
    VisitDetails.VisitFindings, VisitDetails.VisitFianlDiagnosis, VisitDetails.VisitRemarks,
    VisitDetails.Followupdt, VisitDetails.RefferedTo, VisitDetails.Receipt, VisitDetails.Height,
    VisitDetails.Weight, VisitDetails.BMI, VisitDetails.Pressure, VisitDetails.Plus, VisitDetails.Temp,
    VisitDetails.Resp, VisitDetails.Weist, VisitDetails.Hip, VisitDetails.visittime, VisitDetails.visitat,
    VisitDetails.proceduredetail, VisitDetails.proceduretype, VisitDetails.spo2, VisitDetails.doctor,
    VisitDetails.doctorid, VisitDetails.status, VisitDetails.rxamount, VisitDetails.rxdiscount,
    VisitDetails.rxtotal, VisitDetails.echo, VisitDetails.inter,
    PatientMast.PatientName, PatientMast.RegDate, PatientMast.BirthDate, PatientMast.Age, PatientMast.Gender,
    PatientMast.Relation, PatientMast.Familyid, PatientMast.Familyname, PatientMast.BloodGroup,
    PatientMast.Allergy, PatientMast.Address, PatientMast.RefBy, PatientMast.CityTownVillage,
    PatientMast.State, PatientMast.ContactNo, PatientMast.Area, PatientMast.Pin, PatientMast.Country,
    PatientMast.Email, PatientMast.allergym, PatientMast.smoke, PatientMast.alcohol, PatientMast.Occupation,
    PatientMast.drugabuse, PatientMast.month, PatientMast.days, PatientMast.aadhar, PatientMast.ration
FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID
GO

CREATE VIEW view_Searchvisit AS
SELECT PatientMast.PatientName, PatientMast.RegDate, PatientDetails.id AS ID, PatientMast.Familyid,
    PatientDetails.PatientID, PatientDetails.Followupdt, PatientDetails.RefferedTo, PatientDetails.Height,
    PatientDetails.Receipt, PatientDetails.Weight, PatientDetails.BMI, PatientDetails.Plus, PatientDetails.Temp,
    PatientDetails.Pressure, PatientDetails.Resp, PatientDetails.Weist, PatientDetails.Hip,
    PatientMast.BirthDate, PatientMast.Gender, PatientMast.Age, PatientMast.Relation, PatientMast.Familyname,
    PatientMast.Allergy, PatientMast.RefBy, PatientMast.BloodGroup, PatientMast.Address,
    PatientMast.CityTownVillage, PatientMast.State, PatientMast.ContactNo, PatientMast.Area, PatientMast.Pin,
    PatientMast.Country, PatientMast.Email
FROM PatientDetails INNER JOIN PatientMast ON PatientDetails.PatientID = PatientMast.ID
GO

CREATE VIEW viewopdall AS
SELECT VisitDetails.id AS visitno, VisitDetails.VisitDate, PatientMast.ID, PatientMast.PatientName,
    PatientMast.RegDate, PatientMast.BirthDate, PatientMast.Age, PatientMast.month, PatientMast.days,
    PatientMast.Gender, PatientMast.Relation, PatientMast.Familyid, PatientMast.Familyname,
    PatientMast.BloodGroup, PatientMast.Allergy, PatientMast.RefBy, PatientMast.Address,
    PatientMast.CityTownVillage, PatientMast.State, PatientMast.ContactNo, PatientMast.Area, PatientMast.Pin,
    PatientMast.Country, PatientMast.Email, PatientMast.allergym, PatientMast.Occupation, PatientMast.smoke,
    PatientMast.alcohol, PatientMast.drugabuse, VisitDetails.Height, VisitDetails.Weight, VisitDetails.BMI,
    VisitDetails.Pressure, VisitDetails.Plus, VisitDetails.Temp, VisitDetails.Resp, VisitDetails.spo2, VisitDetails.Weist,
    VisitDetails.Visitcomplaints, VisitDetails.VisitPastMedicalHistory, VisitDetails.VisitInvistigation,
    VisitDetails.VisitFindings, VisitDetails.VisitFianlDiagnosis, VisitDetails.VisitRemarks,
    VisitDetails.Followupdt, VisitDetails.RefferedTo, PrescriptionDetails.Type, PrescriptionDetails.MedicineName,
    PrescriptionDetails.Drug, PrescriptionDetails.Dosage, PrescriptionDetails.Duration, PrescriptionDetails.Total,
    PrescriptionDetails.SpecialNotes, PrescriptionDetails.DosageRemarks, VisitDetails.Receipt,
    VisitDetails.proceduretype, VisitDetails.proceduredetail, VisitDetails.echo, VisitDetails.inter,
    VisitDetails.doctor
FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID
    LEFT OUTER JOIN PrescriptionDetails ON PrescriptionDetails.Visitid = VisitDetails.id
GO

CREATE VIEW viewopdall2 AS
SELECT VisitDetails.id AS visitno, VisitDetails.VisitDate, VisitDetails.visittime, VisitDetails.Visit,
    VisitDetails.Patientid, PatientMast.PatientName, PatientMast.Age, PatientMast.Gender, PatientMast.Address,
    PatientMast.Area, PatientMast.CityTownVillage, PatientMast.ContactNo, VisitDetails.Visitcomplaints,
    VisitDetails.VisitFianlDiagnosis, VisitDetails.Followupdt, VisitDetails.doctor
FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID
GO

CREATE VIEW viewvitals AS
SELECT VisitDetails.Patientid AS pid, VisitDetails.VisitDate AS visitdate, VisitDetails.Height,
    VisitDetails.Weight, VisitDetails.BMI, VisitDetails.Pressure, VisitDetails.Temp, VisitDetails.Plus,
    VisitDetails.Resp, VisitDetails.Weist, VisitDetails.Hip, VisitDetails.spo2, PatientMast.PatientName,
    vital2.appetite, vital2.thirst, vital2.stool, vital2.urine, vital2.waist, vital2.chest, vital2.abdomen,
    vital2.thigh, vital2.midarm, vital2.fbs, vital2.ppbs, vital2.tsh, vital2.sleep, vital2.bowel,
    vital2.bladder, vital2.pallor, vital2.icterus, vital2.koiloncyhia, vital2.clubbing, vital2.edema,
    vital2.lymphadenopathy, VisitDetails.id AS visitid, vital2.pfer, vital2.dpfer
FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID
    LEFT OUTER JOIN vital2 ON vital2.visitid = VisitDetails.id
GO

CREATE VIEW ViewInPatientSummary AS
SELECT inpatient.patientid AS PatientId, PatientMast.PatientName, inpatient.DOA, inpatient.adminssiontime,
    inpatient.DOO, inpatient.operationstarttime, inpatient.operationendtime, inpatient.DOD,
    inpatient.dischargetime, inpatient.OperationName, inpatient.FinalDiagnosis, PatientMast.Age,
    PatientMast.Gender, PatientMast.RegDate, PatientMast.Address, PatientMast.Area, PatientMast.CityTownVillage,
    PatientMast.ContactNo, inpatient.ipno, inpatient.visitid
FROM inpatient INNER JOIN PatientMast ON inpatient.patientid = PatientMast.ID
GO

CREATE VIEW viewinvest AS
SELECT investigationdata.pid, investigationdata.pname, investigationdata.investigator,
    investigationdata.investigation, investigationdata.remark, DoctMast.Address, DoctMast.CityTownVillage,
    VisitDetails.VisitDate, DoctMast.Name, DoctMast.Degree, DoctMast.RegNo, investigationdata.visitid,
    PatientMast.Age, PatientMast.Gender, PatientMast.ContactNo, PatientMast.Address AS Expr1,
    PatientMast.CityTownVillage AS Expr2, DoctMast.State
FROM investigationdata INNER JOIN VisitDetails ON investigationdata.visitid = VisitDetails.id
    INNER JOIN PatientMast ON investigationdata.pid = PatientMast.ID
    LEFT OUTER JOIN DoctMast ON VisitDetails.doctorid = DoctMast.id
GO

CREATE VIEW viewinvestsummary AS
SELECT DISTINCT investigationdata.investigator, investigationdata.pid, investigationdata.visitid,
    VisitDetails.VisitDate
FROM investigationdata INNER JOIN VisitDetails ON investigationdata.visitid = VisitDetails.id
GO

CREATE VIEW ViewReferCertificate AS
SELECT fromdate, dieasesname, referto, pid
FROM certificate
WHERE type = 'Referring'
GO

CREATE VIEW vaccinedetaills_view AS
SELECT DISTINCT VaccineDetails.Patientid AS patientid, VaccineDetails.visitid, PatientMast.PatientName AS patientname
FROM VaccineDetails INNER JOIN PatientMast ON VaccineDetails.Patientid = PatientMast.ID
GO

CREATE VIEW viewsmsvaccine AS
SELECT VaccineDetails.Patientid AS patientid, PatientMast.PatientName AS patientname,
    PatientMast.Familyname AS familyname, PatientMast.ContactNo, VaccineDetails.Vaccine AS vaccine,
    VaccineDetails.DueOn AS dueon
FROM VaccineDetails INNER JOIN PatientMast ON VaccineDetails.Patientid = PatientMast.ID
GO

CREATE VIEW viewpatientsms AS
SELECT ID AS id, PatientName, RegDate, BirthDate, Familyname, Area, CityTownVillage, ContactNo
FROM PatientMast
GO

CREATE VIEW habitsummaryview AS
SELECT ID AS id, PatientName, RegDate, smoke, alcohol, drugabuse
FROM PatientMast
GO

CREATE VIEW viewallergy AS
SELECT Allergy, COUNT(*) AS [Total Patient]
FROM PatientMast
GROUP BY Allergy
GO

CREATE VIEW viewallergym AS
SELECT allergym, COUNT(*) AS [Total Patient]
FROM PatientMast
GROUP BY allergym
GO

CREATE VIEW viewarea AS
SELECT DISTINCT Area FROM PatientMast
GO

CREATE VIEW viewcity AS
SELECT DISTINCT CityTownVillage FROM PatientMast
GO

CREATE VIEW viewpin AS
SELECT DISTINCT Pin FROM PatientMast
GO

CREATE VIEW ViewNewFollowGraph AS
SELECT VisitDate,
    CASE WHEN Visit = 'New' THEN 1 ELSE 0 END AS NewCase,
    CASE WHEN Visit = 'New' THEN 0 ELSE 1 END AS FollowupCase,
    DATENAME(month, CONVERT(datetime, VisitDate, 105)) AS [Month],
    MONTH(CONVERT(datetime, VisitDate, 105)) AS M,
    YEAR(CONVERT(datetime, VisitDate, 105)) AS [Year]
FROM VisitDetails
GO

-- ===================================================================== views: receipts and accounts

-- One row per receipt (ReceiptDetails holds one row per charge line, each carrying the
-- receipt's total, paid and unpaid amounts).
CREATE VIEW patientreceipt AS
SELECT DISTINCT ReceiptDetails.Patientid, ReceiptDetails.TotalAmount, ReceiptDetails.paid,
    ReceiptDetails.unpaid, PatientMast.Familyid, PatientMast.Familyname, ReceiptDetails.VisitDate,
    PatientMast.PatientName, ReceiptDetails.receiptno, ReceiptDetails.visitid
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
GO

-- The typed dataset's spelling of patientreceipt.
CREATE VIEW PatientReciept AS
SELECT Patientid, TotalAmount, paid, unpaid, Familyid, Familyname, VisitDate, PatientName, receiptno
FROM patientreceipt
GO

CREATE VIEW patientsummary AS
SELECT paid, unpaid, Familyid, Familyname, VisitDate, TotalAmount, receiptno, visitid, PatientName, Patientid
FROM patientreceipt
GO

CREATE VIEW familysummary AS
SELECT paid, unpaid, Familyid, Familyname, VisitDate, TotalAmount, receiptno, visitid, PatientName,
    Patientid AS ID
FROM patientreceipt
WHERE Familyid <> ''
GO

CREATE VIEW familyreceipt AS
SELECT TotalAmount, unpaid, paid, Familyid, Familyname, VisitDate
FROM patientreceipt
WHERE Familyid <> ''
GO

CREATE VIEW daywisereceipt AS
SELECT TotalAmount, paid, unpaid, VisitDate
FROM patientreceipt
GO

CREATE VIEW Viewtodayreceipt AS
SELECT VisitDate, receiptno, Patientid, TotalAmount, PatientName
FROM patientreceipt
GO

CREATE VIEW Viewreceipt AS
SELECT DISTINCT ReceiptDetails.VisitDate, ReceiptDetails.receiptno, ReceiptDetails.TotalAmount,
    ReceiptDetails.paid, ReceiptDetails.unpaid, ReceiptDetails.grossamount, ReceiptDetails.discount,
    ReceiptDetails.paymentmode, ReceiptDetails.remarks, ReceiptDetails.Patientid, PatientMast.PatientName,
    PatientMast.RegDate
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
GO

CREATE VIEW viewuserwisereceipt AS
SELECT DISTINCT ReceiptDetails.username AS Username, ReceiptDetails.receiptno, ReceiptDetails.VisitDate,
    ReceiptDetails.grossamount, ReceiptDetails.discount, ReceiptDetails.TotalAmount, ReceiptDetails.paid,
    ReceiptDetails.unpaid, ReceiptDetails.paymentmode, ReceiptDetails.remarks, PatientMast.PatientName,
    ReceiptDetails.Patientid, DoctMast.Name
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
    LEFT OUTER JOIN DoctMast ON ReceiptDetails.doctorid = DoctMast.id
GO

CREATE VIEW viewdeptdetail AS
SELECT DISTINCT DoctMast.department, DoctMast.Name AS name, PatientMast.PatientName, ReceiptDetails.VisitDate,
    ReceiptDetails.receiptno, ReceiptDetails.TotalAmount
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
    INNER JOIN DoctMast ON ReceiptDetails.doctorid = DoctMast.id
GO

CREATE VIEW viewdescription AS
SELECT ReceiptDetails.Description, ReceiptDetails.Amount AS Amt, DoctMast.Name, ReceiptDetails.VisitDate
FROM ReceiptDetails LEFT OUTER JOIN DoctMast ON ReceiptDetails.doctorid = DoctMast.id
GO

CREATE VIEW viewdescription2 AS
SELECT ReceiptDetails.receiptno, ReceiptDetails.VisitDate, PatientMast.PatientName, ReceiptDetails.Description,
    ReceiptDetails.Amount, DoctMast.Name
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
    LEFT OUTER JOIN DoctMast ON ReceiptDetails.doctorid = DoctMast.id
GO

-- One row a receipt, its first line: the 3C register sums TotalAmount, which each line holds for the whole receipt.
CREATE VIEW view3cregister AS
SELECT ReceiptDetails.VisitDate, ReceiptDetails.receiptno, ReceiptDetails.TotalAmount, ReceiptDetails.Patientid,
    PatientMast.PatientName, ReceiptDetails.Description, DoctMast.Name
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
    LEFT OUTER JOIN DoctMast ON ReceiptDetails.doctorid = DoctMast.id
WHERE ReceiptDetails.ID IN (SELECT MIN(ID) FROM ReceiptDetails GROUP BY receiptno)
GO

-- Reads PatientDetails as the 3C register screen fills it (followupdt = receipt number).
CREATE VIEW Registerview AS
SELECT ReceiptDetails.receiptno, ReceiptDetails.VisitDate, PatientMast.PatientName, PatientDetails.RefferedTo,
    PatientDetails.Receipt
FROM PatientDetails INNER JOIN ReceiptDetails ON PatientDetails.Followupdt = ReceiptDetails.receiptno
    INNER JOIN PatientMast ON PatientDetails.PatientID = PatientMast.ID
GO

CREATE VIEW View_Threec AS
SELECT VisitDate, PatientName, receiptno, Receipt, RefferedTo
FROM Registerview
GO

CREATE VIEW viewreferredaccount AS
SELECT DISTINCT PatientMast.RefBy, ReceiptDetails.VisitDate, PatientMast.PatientName, ReceiptDetails.Patientid,
    ReceiptDetails.receiptno, ReceiptDetails.TotalAmount
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
WHERE PatientMast.RefBy <> ''
GO

CREATE VIEW viewreferredcop_opd AS
SELECT DISTINCT referralcop.referral, referralcop.type_cop, referralcop.value_cop, PatientMast.PatientName,
    PatientMast.RegDate, ReceiptDetails.VisitDate, ReceiptDetails.receiptno, ReceiptDetails.TotalAmount
FROM ReceiptDetails INNER JOIN PatientMast ON ReceiptDetails.Patientid = PatientMast.ID
    INNER JOIN referralcop ON PatientMast.RefBy = referralcop.referral
GO

CREATE VIEW viewreferredcop_opd2 AS
SELECT referral, type_cop, value_cop, PatientName, RegDate, VisitDate, receiptno, TotalAmount
FROM viewreferredcop_opd
GO

-- Filled by the unpaid screens into temppaidunpaid just before they read this view.
CREATE VIEW View_PaidUnpaid AS
SELECT temppaidunpaid.pid, PatientMast.PatientName, PatientMast.Familyid, PatientMast.Familyname,
    SUM(temppaidunpaid.unpaid) AS Unpaid, SUM(temppaidunpaid.paid) AS Paid
FROM temppaidunpaid INNER JOIN PatientMast ON temppaidunpaid.pid = PatientMast.ID
GROUP BY temppaidunpaid.pid, PatientMast.PatientName, PatientMast.Familyid, PatientMast.Familyname
GO

-- Money received: receipts' paid amounts and payments of outstanding amounts.
CREATE VIEW viewtotalcollection AS
SELECT 0 AS [outstanding paid], paid AS Receiptpaid, VisitDate, PatientName, Patientid AS patientid, visitid
FROM patientreceipt
UNION ALL
SELECT paidunpaid.paid, 0, paidunpaid.pdate, PatientMast.PatientName, PatientMast.ID, 0
FROM paidunpaid INNER JOIN PatientMast ON paidunpaid.pid = PatientMast.ID
WHERE paidunpaid.paid > 0
GO

CREATE VIEW viewmonthwisecollection AS
SELECT YEAR(CONVERT(datetime, VisitDate, 105)) AS [year], MONTH(CONVERT(datetime, VisitDate, 105)) AS [month],
    DATENAME(month, CONVERT(datetime, VisitDate, 105)) AS monthname, SUM(Receiptpaid) AS receiptpaid,
    SUM([outstanding paid]) AS [outstanding paid]
FROM viewtotalcollection
GROUP BY YEAR(CONVERT(datetime, VisitDate, 105)), MONTH(CONVERT(datetime, VisitDate, 105)),
    DATENAME(month, CONVERT(datetime, VisitDate, 105))
GO

CREATE VIEW ViewMonthwiseReceipt AS
SELECT YEAR(CONVERT(datetime, VisitDate, 105)) AS [year], MONTH(CONVERT(datetime, VisitDate, 105)) AS [month],
    DATENAME(month, CONVERT(datetime, VisitDate, 105)) AS monthname, SUM(TotalAmount) AS totalamount
FROM patientreceipt
GROUP BY YEAR(CONVERT(datetime, VisitDate, 105)), MONTH(CONVERT(datetime, VisitDate, 105)),
    DATENAME(month, CONVERT(datetime, VisitDate, 105))
GO

-- Receipts' paid amounts count positive, payments of outstanding amounts negative.
CREATE VIEW ViewPaidUnpaidGraph AS
SELECT VisitDate, paid AS paidreceipt, YEAR(CONVERT(datetime, VisitDate, 105)) AS [Year]
FROM patientreceipt
UNION ALL
SELECT pdate, 0 - paid, YEAR(CONVERT(datetime, pdate, 105))
FROM paidunpaid
WHERE paid > 0
GO

CREATE VIEW viewhistorysummary AS
SELECT VisitDetails.id, VisitDetails.VisitDate, VisitDetails.Visitcomplaints, VisitDetails.VisitPastMedicalHistory,
    VisitDetails.VisitInvistigation, VisitDetails.VisitFindings, VisitDetails.VisitFianlDiagnosis,
    (SELECT SUM(patientreceipt.TotalAmount) FROM patientreceipt
     WHERE patientreceipt.visitid = VisitDetails.id) AS TotalAmount,
    (SELECT STRING_AGG(PrescriptionDetails.MedicineName, ', ') FROM PrescriptionDetails
     WHERE PrescriptionDetails.Visitid = VisitDetails.id) AS Medicine,
    VisitDetails.Patientid, PatientMast.PatientName,
    (SELECT STRING_AGG(investigationdata.investigation, ', ') FROM investigationdata
     WHERE investigationdata.visitid = VisitDetails.id) AS investigation,
    VisitDetails.VisitRemarks, VisitDetails.visittime, VisitDetails.rxamount, VisitDetails.rxdiscount,
    VisitDetails.rxtotal, VisitDetails.echo, VisitDetails.inter
FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID
GO

-- ===================================================================== views: medicines and purchase

CREATE VIEW View_Company AS
SELECT DISTINCT Name FROM CompMast
GO

CREATE VIEW view_medicine AS
SELECT Name, Drug, Instractiondrug, InternalExternal, MedicineType, Dosage, DosageRemarks, Duration, ID
FROM MedicineMast
GO

-- Medicines given on prescriptions: Qty is the prescription line's total.
CREATE VIEW MedicineDetail AS
SELECT CONVERT(float, PrescriptionDetails.Total) AS Qty, VisitDetails.VisitDate, PrescriptionDetails.MedicineName,
    PrescriptionDetails.Type, PrescriptionDetails.MedicineName AS Name, PrescriptionDetails.price
FROM PrescriptionDetails INNER JOIN VisitDetails ON PrescriptionDetails.Visitid = VisitDetails.id
GO

CREATE VIEW viewpurchasemedicinetotal AS
SELECT medicinename, medid, SUM(purchaseqnt) AS Expr1
FROM purchasemedicine
GROUP BY medicinename, medid
GO

-- Stock: each purchased medicine (Expr1 = quantity bought) against each prescription line
-- that gave it (Total1); the stock screen sums Total1 per medicine.
CREATE VIEW currentstock AS
SELECT viewpurchasemedicinetotal.medicinename, ISNULL(CONVERT(float, PrescriptionDetails.Total), 0) AS Total1,
    viewpurchasemedicinetotal.medid, viewpurchasemedicinetotal.Expr1, PrescriptionDetails.mid AS medid1,
    MedicineMast.MedicineType AS type
FROM viewpurchasemedicinetotal
    LEFT OUTER JOIN PrescriptionDetails ON PrescriptionDetails.mid = viewpurchasemedicinetotal.medid
    LEFT OUTER JOIN MedicineMast ON MedicineMast.ID = viewpurchasemedicinetotal.medid
GO

-- Lines the purchase medicine screen saves carry no purchase rate; they count 0.
CREATE VIEW medicinepurchasesummary AS
SELECT purchasedate, medicinename, type, purchaseqnt * ISNULL(purchaserate, 0) AS Expr1, purchaseqnt, purchaserate
FROM purchasemedicine
GO

CREATE VIEW ViewPurchaseInvoicePaymentDetails AS
SELECT purchasebill.supplierid, purchasebill.supplier, purchasebill.invoiceno, purchasebill.invoicedate,
    purchasebill.totalamount, purchasepayment.paidamount, purchasepayment.paiddate, purchasepayment.paidnotes,
    purchasepayment.paymenttype, purchasepayment.receivedby, purchasepayment.paymentno
FROM purchasebill INNER JOIN purchasepayment ON purchasebill.id = purchasepayment.purchaseid
GO

-- ===================================================================== seed rows

-- The administrator account: user admin, password admin, every right on every screen the
-- menus and screens check.
INSERT INTO formmaster (formname) VALUES ('PatientRegistration')
INSERT INTO formmaster (formname) VALUES ('OPD')
INSERT INTO formmaster (formname) VALUES ('OPDReceipt')
INSERT INTO formmaster (formname) VALUES ('Appointment')
INSERT INTO formmaster (formname) VALUES ('Certificates')
INSERT INTO formmaster (formname) VALUES ('Paid Unpaid')
INSERT INTO formmaster (formname) VALUES ('Todays Prescription')
INSERT INTO formmaster (formname) VALUES ('Purchase Medicine')
INSERT INTO formmaster (formname) VALUES ('SMS')
INSERT INTO formmaster (formname) VALUES ('Master')
INSERT INTO formmaster (formname) VALUES ('Summary')
INSERT INTO formmaster (formname) VALUES ('Utility')
GO

INSERT INTO UserPermissionMast (username, password, formname, status, [Save], Edit, [Delete])
SELECT 'admin', 'admin', formname, 'True', 'True', 'True', 'True' FROM formmaster
GO

INSERT INTO defaultdata (username, defaultdr) VALUES ('admin', 'All')
GO

INSERT INTO setting (id, language) VALUES (1, 'English')
INSERT INTO setting (id, language) VALUES (2, '-1')
INSERT INTO setting (id, language) VALUES (3, '-16777216')
INSERT INTO setting (id, language) VALUES (4, '7')
INSERT INTO setting (id, language) VALUES (5, 'MANUAL')
INSERT INTO setting (id, language) VALUES (6, 'BEFORE')
INSERT INTO setting (id, language) VALUES (7, 'Both')
INSERT INTO setting (id, language) VALUES (8, '')
INSERT INTO setting (id, language) VALUES (9, 'Both')
INSERT INTO setting (id, language) VALUES (10, 'ON')
INSERT INTO setting (id, language) VALUES (11, 'YES')
GO

INSERT INTO currency (currency) VALUES ('INR')
GO

INSERT INTO reportheader (header1, header2, header3, topm, bottomm, leftm, rightm, state, page, username)
VALUES ('', '', '', 0, 0, 0, 0, 'enable', 'A4', 'admin')
INSERT INTO reportheader (header1, header2, header3, topm, bottomm, leftm, rightm, state, page, username)
VALUES ('', '', '', 0, 0, 0, 0, 'enable', 'A5', 'admin')
GO

INSERT INTO smslogin (id, username, password, senderid, peid, company, appointment)
VALUES (1, '', '', '', '', '', '')
GO

INSERT INTO tempdate (id, date1, date2) VALUES (1, '', '')
INSERT INTO tempsp (id, spnotes) VALUES (1, '')
INSERT INTO tempreceipt (id, patientname, fromdate, todate, amount, diagnosis, payment) VALUES (1, '', '', '', 0, '', '')
INSERT INTO habit4_graph (id, smoke, alcohol, totalpatient, fromdate, todate, drugabuse) VALUES (1, 0, 0, 0, '', '', 0)
INSERT INTO multisticker (id, s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11, s12) VALUES (1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0)
GO
