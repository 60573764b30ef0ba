-- Excel_Invoice_Manager_DB1: the tables of Excel_Billing_Software_DB1DataSet and the rows a first
-- start reads. The adapters run this script when the database file beside the workbook is missing.

CREATE TABLE Clients (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    ContactPerson TEXT,
    Address TEXT,
    City TEXT,
    State TEXT,
    Country TEXT,
    Zip_Code TEXT,
    Contact TEXT,
    Email TEXT,
    Status TEXT,
    DateCreated DATETIME
);

CREATE TABLE Company (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    Address TEXT,
    Contact TEXT,
    Email TEXT,
    TIN TEXT,
    PayMode TEXT,
    Currency TEXT,
    LogoPath TEXT
);

CREATE TABLE Currency (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    Symbol TEXT
);

CREATE TABLE Defaults (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    templateID TEXT,
    primaryLanguageID TEXT,
    secondaryLanguageID TEXT,
    companyName TEXT,
    clientName TEXT,
    salesRep BOOLEAN,
    poNo BOOLEAN,
    refNo BOOLEAN,
    shipCost BOOLEAN,
    dueDays BOOLEAN,
    notes TEXT,
    userBy TEXT,
    dateChange DATETIME,
    currency TEXT,
    profileName TEXT,
    clientID BOOLEAN
);

CREATE TABLE defaultUser (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserName TEXT,
    Password TEXT,
    SavePassword BOOLEAN,
    AutoLogIn BOOLEAN
);

CREATE TABLE Fields (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Type TEXT,
    Terms_ID TEXT
);

CREATE TABLE InvoiceBody (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ProductID TEXT,
    InvoiceDate DATETIME,
    InvoiceID TEXT,
    Items TEXT,
    Quantities TEXT,
    UnitPrice TEXT,
    Amount TEXT
);

CREATE TABLE InvoiceFields (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    InvoiceID TEXT,
    Name TEXT,
    Fix TEXT,
    Plus TEXT,
    Rate DOUBLE,
    Value DOUBLE
);

CREATE TABLE InvoiceMain (
    InvoiceNo TEXT NOT NULL UNIQUE,
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompanyName TEXT,
    InvoiceDate DATETIME,
    PaymentDate DATETIME,
    PONo TEXT,
    DueDate DATETIME,
    CustomerID TEXT,
    CustomerCompany TEXT,
    ContactPerson TEXT,
    CustomerStreeAddress TEXT,
    City TEXT,
    Phone TEXT,
    SalesRep TEXT,
    SubTotal DOUBLE,
    Email TEXT,
    Zip TEXT,
    Country TEXT,
    RefNo TEXT,
    TaxAmount DOUBLE,
    DiscountAmount DOUBLE,
    GrandTotal DOUBLE,
    PaymentStatus TEXT,
    ShipmentStatus TEXT,
    Notes TEXT,
    PrimaryLanguage TEXT,
    SecondaryLanguage TEXT,
    ShipmentAmount DOUBLE,
    TotalPaidAmount DOUBLE,
    TotalBalanceDue DOUBLE
);

-- A repeated invoice number is refused in Jet's words, which the saving code looks for.
CREATE TRIGGER InvoiceMain_InvoiceNo BEFORE INSERT ON InvoiceMain
WHEN EXISTS (SELECT 1 FROM InvoiceMain WHERE InvoiceNo = NEW.InvoiceNo)
BEGIN
    SELECT RAISE(ABORT, 'The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship.');
END;

CREATE TABLE InvoiceShipment (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    InvoiceID TEXT,
    ShipmentType TEXT,
    ShipmentDate DATETIME,
    ShippingCharge DOUBLE,
    ShippingAddress TEXT,
    BillingAddress TEXT,
    AWBNo TEXT,
    ShipmentStatus TEXT
);

CREATE TABLE Languages (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Language TEXT
);

CREATE TABLE logEnties (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EventDescription TEXT,
    DateTimeIn DATETIME,
    DateTimeOut DATETIME,
    userID TEXT,
    InvoiceID TEXT,
    Remarks TEXT
);

CREATE TABLE PaymentMode (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Type TEXT
);

CREATE TABLE Profile (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    defaultProfile INTEGER
);

CREATE TABLE SalesPersonals (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    JoiningDate DATETIME,
    EmployeeID TEXT,
    IncentiveRate TEXT,
    LastInvoiceDateTime DATETIME
);

CREATE TABLE ShipmentMode (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Type TEXT
);

CREATE TABLE Terms (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Defined_Names TEXT,
    CellAddress TEXT,
    English TEXT,
    Hindi TEXT,
    Marathi TEXT,
    Gujarati TEXT,
    Punjabi TEXT,
    Bengali TEXT,
    Telugu TEXT,
    Tamil TEXT
);

CREATE TABLE userMaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    AccessLevel TEXT,
    Password TEXT,
    AllowEdit BOOLEAN,
    AllowNew BOOLEAN,
    AllowDelete BOOLEAN,
    AllowView BOOLEAN,
    AllowFull BOOLEAN,
    EditOwnAccount BOOLEAN,
    EditAdmin BOOLEAN,
    EditOtherAccount BOOLEAN,
    AllowUndo BOOLEAN
);

CREATE TABLE InvoicePayment (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    InvoiceID TEXT,
    InvoiceDate DATETIME,
    TotalPayment DOUBLE,
    PaymentMode TEXT,
    PaymentDate DATETIME,
    PaidAmount DOUBLE,
    BalanceDue DOUBLE,
    Notes TEXT,
    ClientName TEXT
);

CREATE TABLE Products (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    UnitPrice TEXT,
    MRP TEXT,
    Taxable BOOLEAN,
    Description TEXT,
    Stock TEXT,
    StockCount INTEGER,
    StockWarnAt INTEGER
);

-- The login user: every permission, password "admin".
INSERT INTO userMaster (ID, Name, AccessLevel, Password, AllowEdit, AllowNew, AllowDelete, AllowView, AllowFull, EditOwnAccount, EditAdmin, EditOtherAccount, AllowUndo) VALUES (1, 'Administrator', 'Admin', 'admin', 1, 1, 1, 1, 1, 1, 1, 1, 1);

-- Row 1 is the one the login form reads and UpdateUser writes.
INSERT INTO defaultUser (ID, UserName, Password, SavePassword, AutoLogIn) VALUES (1, 'Administrator', '', 0, 0);

-- Profile 1 names the Defaults row in use; profile 2 holds the wizard-at-start switch (1 = on).
INSERT INTO Profile (ID, defaultProfile) VALUES (1, 1);
INSERT INTO Profile (ID, defaultProfile) VALUES (2, 1);

INSERT INTO Defaults (ID, templateID, primaryLanguageID, secondaryLanguageID, companyName, clientName, salesRep, poNo, refNo, shipCost, dueDays, notes, userBy, dateChange, currency, profileName, clientID) VALUES (1, 'VAT', '1', '0', 'Demo Company 1', 'Cash', 1, 1, 1, 1, 1, 'E.&.O.E.', 'Administrator', '2024-01-01 00:00:00', 'Rs.', 'Default', 0);

-- The invoice fields (taxes, charges and deductions). Terms_ID is the position of the field's
-- row in Terms.
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (1, 'Tax', '1');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (2, 'VAT', '2');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (3, 'Service Tax', '3');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (4, 'Excise Duty', '4');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (5, 'CST', '5');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (6, 'Octroi', '6');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (7, 'Packing Charges', '7');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (8, 'Rebate', '8');
INSERT INTO Fields (ID, Type, Terms_ID) VALUES (9, 'Discount', '9');

-- Terms 1 to 9 are the texts of the fields above; the rest are the invoice labels, found by
-- the defined name of the label less its sheet suffix, but for 11, which names no cell:
-- AMOUNT_WORDS_LABEL holds the amount in words itself.
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (1, 'NA', 'NA', 'Tax', 'कर', 'कर', 'કર', 'ਟੈਕਸ', 'কর', 'పన్ను', 'வரி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (2, 'NA', 'NA', 'VAT', 'वैट', 'व्हॅट', 'વેટ', 'ਵੈਟ', 'ভ্যাট', 'వ్యాట్', 'வாட்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (3, 'NA', 'NA', 'Service Tax', 'सेवा कर', 'सेवा कर', 'સેવા કર', 'ਸੇਵਾ ਟੈਕਸ', 'সেবা কর', 'సేవా పన్ను', 'சேவை வரி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (4, 'NA', 'NA', 'Excise Duty', 'उत्पाद शुल्क', 'उत्पादन शुल्क', 'આબકારી જકાત', 'ਆਬਕਾਰੀ ਡਿਊਟੀ', 'আবগারি শুল্ক', 'ఎక్సైజ్ సుంకం', 'கலால் வரி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (5, 'NA', 'NA', 'CST', 'केंद्रीय बिक्री कर', 'केंद्रीय विक्री कर', 'કેન્દ્રીય વેચાણ વેરો', 'ਕੇਂਦਰੀ ਵਿਕਰੀ ਟੈਕਸ', 'কেন্দ্রীয় বিক্রয় কর', 'కేంద్ర అమ్మకపు పన్ను', 'மத்திய விற்பனை வரி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (6, 'NA', 'NA', 'Octroi', 'चुंगी', 'जकात', 'ઓક્ટ્રોય', 'ਚੁੰਗੀ', 'চুঙ্গি', 'ఆక్ట్రాయ్', 'நுழைவு வரி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (7, 'NA', 'NA', 'Packing Charges', 'पैकिंग शुल्क', 'पॅकिंग खर्च', 'પેકિંગ ખર્ચ', 'ਪੈਕਿੰਗ ਖਰਚਾ', 'প্যাকিং খরচ', 'ప్యాకింగ్ ఖర్చు', 'பொதியிடல் கட்டணம்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (8, 'NA', 'NA', 'Rebate', 'रियायत', 'सवलत', 'વળતર', 'ਰਿਆਇਤ', 'রেয়াত', 'రిబేట్', 'சலுகை');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (9, 'NA', 'NA', 'Discount', 'छूट', 'सूट', 'વટાવ', 'ਛੋਟ', 'ছাড়', 'డిస్కౌంట్', 'தள்ளுபடி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (10, 'AMOUNT_LABEL', 'NA', 'Amount', 'राशि', 'रक्कम', 'રકમ', 'ਰਕਮ', 'পরিমাণ', 'మొత్తం', 'தொகை');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (11, 'NA', 'NA', 'Amount in Words', 'शब्दों में राशि', 'अक्षरी रक्कम', 'શબ્દોમાં રકમ', 'ਸ਼ਬਦਾਂ ਵਿੱਚ ਰਕਮ', 'কথায় পরিমাণ', 'అక్షరాల్లో మొత్తం', 'எழுத்தில் தொகை');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (12, 'BILL_TO_LABEL', 'NA', 'Bill To', 'बिल प्राप्तकर्ता', 'बिल घेणार', 'બિલ મેળવનાર', 'ਬਿੱਲ ਪ੍ਰਾਪਤਕਰਤਾ', 'বিল প্রাপক', 'బిల్లు గ్రహీత', 'பெறுநர்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (13, 'CUSTOMER_ID_LABEL', 'NA', 'Customer ID', 'ग्राहक आईडी', 'ग्राहक क्रमांक', 'ગ્રાહક નંબર', 'ਗਾਹਕ ਆਈਡੀ', 'গ্রাহক আইডি', 'కస్టమర్ ఐడి', 'வாடிக்கையாளர் எண்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (14, 'DESCRIPTION_LABEL', 'NA', 'Description', 'विवरण', 'तपशील', 'વિગત', 'ਵੇਰਵਾ', 'বিবরণ', 'వివరణ', 'விவரம்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (15, 'DUE_DATE_LABEL', 'NA', 'Due Date', 'देय तिथि', 'देय दिनांक', 'નિયત તારીખ', 'ਨਿਯਤ ਮਿਤੀ', 'নির্ধারিত তারিখ', 'గడువు తేదీ', 'செலுத்த வேண்டிய தேதி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (16, 'GRAND_TOTAL_LABEL', 'NA', 'Grand Total', 'कुल योग', 'एकूण रक्कम', 'કુલ રકમ', 'ਕੁੱਲ ਜੋੜ', 'সর্বমোট', 'పూర్తి మొత్తం', 'மொத்தத் தொகை');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (17, 'INVOICE_DATE_LABEL', 'NA', 'Invoice Date', 'बीजक तिथि', 'बीजक दिनांक', 'બિલ તારીખ', 'ਬਿੱਲ ਮਿਤੀ', 'চালানের তারিখ', 'ఇన్వాయిస్ తేదీ', 'விலைப்பட்டியல் தேதி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (18, 'INVOICE_NO_LABEL', 'NA', 'Invoice No.', 'बीजक क्रमांक', 'बीजक क्रमांक', 'બિલ નંબર', 'ਬਿੱਲ ਨੰਬਰ', 'চালান নম্বর', 'ఇన్వాయిస్ సంఖ్య', 'விலைப்பட்டியல் எண்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (19, 'NOTES_LABEL', 'NA', 'Notes', 'टिप्पणी', 'टीप', 'નોંધ', 'ਨੋਟ', 'মন্তব্য', 'గమనికలు', 'குறிப்புகள்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (20, 'PO_NO_LABEL', 'NA', 'P.O. No.', 'क्रय आदेश क्रमांक', 'खरेदी आदेश क्रमांक', 'ખરીદ ઓર્ડર નંબર', 'ਖਰੀਦ ਆਰਡਰ ਨੰਬਰ', 'ক্রয় আদেশ নম্বর', 'కొనుగోలు ఆర్డర్ సంఖ్య', 'கொள்முதல் ஆணை எண்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (21, 'QUANTITY_LABEL', 'NA', 'Quantity', 'मात्रा', 'संख्या', 'જથ્થો', 'ਮਾਤਰਾ', 'সংখ্যা', 'పరిమాణం', 'அளவு');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (22, 'REF_NO_LABEL', 'NA', 'Ref. No.', 'संदर्भ क्रमांक', 'संदर्भ क्रमांक', 'સંદર્ભ નંબર', 'ਹਵਾਲਾ ਨੰਬਰ', 'সূত্র নম্বর', 'సూచన సంఖ్య', 'குறிப்பு எண்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (23, 'SALES_REP_LABEL', 'NA', 'Sales Rep.', 'विक्रय प्रतिनिधि', 'विक्री प्रतिनिधी', 'વેચાણ પ્રતિનિધિ', 'ਵਿਕਰੀ ਪ੍ਰਤੀਨਿਧੀ', 'বিক্রয় প্রতিনিধি', 'అమ్మకాల ప్రతినిధి', 'விற்பனை பிரதிநிதி');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (24, 'SHIPPING_LABEL', 'NA', 'Shipping', 'ढुलाई', 'वाहतूक खर्च', 'પરિવહન ખર્ચ', 'ਢੋਆ-ਢੁਆਈ', 'পরিবহন খরচ', 'రవాణా ఖర్చు', 'போக்குவரத்து கட்டணம்');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (25, 'SUB_TOTAL_LABEL', 'NA', 'Sub Total', 'उप योग', 'उप एकूण', 'પેટા સરવાળો', 'ਉਪ ਜੋੜ', 'উপমোট', 'ఉప మొత్తం', 'கூட்டுத்தொகை');
INSERT INTO Terms (ID, Defined_Names, CellAddress, English, Hindi, Marathi, Gujarati, Punjabi, Bengali, Telugu, Tamil) VALUES (26, 'UNIT_PRICE_LABEL', 'NA', 'Unit Price', 'इकाई मूल्य', 'दर', 'એકમ કિંમત', 'ਇਕਾਈ ਕੀਮਤ', 'একক মূল্য', 'యూనిట్ ధర', 'அலகு விலை');

INSERT INTO Languages (ID, Language) VALUES (1, 'English');
INSERT INTO Languages (ID, Language) VALUES (2, 'Hindi');
INSERT INTO Languages (ID, Language) VALUES (3, 'Marathi');
INSERT INTO Languages (ID, Language) VALUES (4, 'Gujarati');
INSERT INTO Languages (ID, Language) VALUES (5, 'Punjabi');
INSERT INTO Languages (ID, Language) VALUES (6, 'Bengali');
INSERT INTO Languages (ID, Language) VALUES (7, 'Telugu');
INSERT INTO Languages (ID, Language) VALUES (8, 'Tamil');

INSERT INTO Currency (ID, Name, Symbol) VALUES (1, 'Indian Rupee', 'Rs.');
INSERT INTO Currency (ID, Name, Symbol) VALUES (2, 'US Dollar', '$');
INSERT INTO Currency (ID, Name, Symbol) VALUES (3, 'Euro', '€');
INSERT INTO Currency (ID, Name, Symbol) VALUES (4, 'Pound Sterling', '£');

INSERT INTO PaymentMode (ID, Type) VALUES (1, 'Cash');
INSERT INTO PaymentMode (ID, Type) VALUES (2, 'Cheque');
INSERT INTO PaymentMode (ID, Type) VALUES (3, 'Credit Card');
INSERT INTO PaymentMode (ID, Type) VALUES (4, 'Bank Transfer');

INSERT INTO ShipmentMode (ID, Type) VALUES (1, 'By Hand');
INSERT INTO ShipmentMode (ID, Type) VALUES (2, 'Courier');
INSERT INTO ShipmentMode (ID, Type) VALUES (3, 'Post');
INSERT INTO ShipmentMode (ID, Type) VALUES (4, 'Transport');

-- The default client.
INSERT INTO Clients (ID, Name, ContactPerson, Address, City, State, Country, Zip_Code, Contact, Email, Status, DateCreated) VALUES (1, 'Cash', 'Cash', 'NA', 'NA', 'NA', 'NA', 'NA', 'NA', 'NA', 'Active', '2024-01-01 00:00:00');
