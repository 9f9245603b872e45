-- ZenmeRix database schema: the template that a first start restores (DataBase.bak beside the program).
-- SQLite-compatible SQL, one statement per block, each ended by a semicolon. Tables and columns are those that the
-- typed DataSet ZenmeRixDataSet, the forms' bindings and the program's SQL read or write.
-- First account: user admin, password admin (User_Pw and Usrs).

CREATE TABLE [Album] (
    [BranchID] INT,
    [ItemID] INT,
    [TypID] INT,
    [Piccount] INT,
    [MalkID] INT,
    [SernumTx] TEXT,
    [SubSernum] INT,
    [NamFile] TEXT,
    [PicFile] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Amaer] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [CarStop] TEXT,
    [TashtebTyp] TEXT,
    [Masad] BIT,
    [Takeef] BIT,
    [RomAdd] INT,
    [MtofrRomAdd] INT,
    [TawbkAdd] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Egar_No] TEXT,
    [Malk_Id] INT,
    [Egar_Status] TEXT,
    [nasab3] TEXT,
    [Soa3] TEXT,
    [Egar_Price] DECIMAL(18,4),
    [Egar_col] TEXT,
    [Ras_Mal_Ramz_Rkam] TEXT,
    [Egar_age] TEXT,
    [Egar_Date] DATETIME,
    [Egar_sakn] TEXT,
    [Taht7yd_type] TEXT,
    [Malk_No] TEXT,
    [Malk_Name] TEXT,
    [Zmza] TEXT,
    [City_Id] INT,
    [Aqar_Address] TEXT,
    [Egar_Name] TEXT,
    [Egar_No_eng] TEXT,
    [sha2a_raqam] TEXT,
    [Egar_NO_2] TEXT,
    [Mahl_NO] TEXT,
    [Gnob_gba2s] TEXT,
    [TakeefKahrba2y] TEXT,
    [sharq] TEXT,
    [Servce] TEXT,
    [Shmal_gba2s] TEXT,
    [Tawb_raqam] TEXT,
    [Grb_gba2s] TEXT,
    [Mesahh] TEXT,
    [Notes] TEXT,
    [loction] TEXT,
    [Another_Desc_Egar] TEXT,
    [Akd_No] TEXT,
    [IdBaiaa] TEXT,
    [ID_AQAR] INT,
    [Del] TEXT,
    [ListNo] TEXT
);
CREATE TABLE [Arady] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [RkhstBna] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [LinkLoction] TEXT,
    [Mrafqeokhra] TEXT,
    [Khraba] BIT,
    [Maa] BIT,
    [Nor] BIT,
    [Asflt] BIT,
    [Tasrif] BIT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [HojratStra] TEXT,
    [Mro_O_Tx] TEXT,
    [Aslfl] TEXT,
    [Tsrf] TEXT,
    [MapTx] TEXT,
    [Notes] TEXT,
    [Msah] TEXT,
    [Aqar_Sartage] TEXT,
    [Shmal] TEXT,
    [Shrq] TEXT,
    [Gnob] TEXT,
    [AqarNoS] TEXT,
    [AqarAddTafsel] TEXT,
    [City] TEXT,
    [Country] INT,
    [MlkName_NS] TEXT,
    [MlkNoN] TEXT,
    [SakDate] DATETIME,
    [WaghhdhNo] TEXT,
    [VatAqar] DECIMAL(18,4),
    [EgarAqar] TEXT,
    [somPriceAqar] DECIMAL(18,4),
    [MlkNo] TEXT,
    [ContractNo] TEXT,
    [AqarLock] TEXT,
    [AmountNum] INT,
    [AmountLetter] DECIMAL(18,4),
    [NumberV] TEXT
);
CREATE TABLE [Branch] (
    [ID] INT,
    [EditFlg] TEXT,
    [Brnch_No] TEXT,
    [Emp_Dat] DATETIME,
    [DatTx] TEXT,
    [Brnch_BosNam] TEXT,
    [Emp_Nam] TEXT,
    [Brnch_Phon] TEXT,
    [Brnch_Fax] TEXT,
    [Brnch_Adres] TEXT,
    [Branch_ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Merg] TEXT,
    [Code] INT,
    [arb_name] TEXT,
    [Parent] TEXT,
    [Branch] TEXT
);
CREATE TABLE [CardAcc] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AccNo] TEXT,
    [AccNameA] TEXT,
    [AccNameE] TEXT,
    [BranchID] INT,
    [ffather] TEXT,
    [ftype] SMALLINT,
    [StartDebit] DECIMAL(18,4),
    [StartCredit] DECIMAL(18,4),
    [BalanceCredit] DECIMAL(18,4),
    [BalanceDebit] DECIMAL(18,4),
    [haves] SMALLINT,
    [Debit] SMALLINT,
    [Credit] SMALLINT,
    [MaxBalance] DECIMAL(18,4),
    [BudgetSelect] BIT,
    [Print] BIT,
    [SubCardsID] TEXT,
    [fSN] TEXT,
    [fLocation] TEXT,
    [fNote] TEXT,
    [fDecrease] DOUBLE
);
CREATE TABLE [Cities] (
    [CountryID] INT,
    [CKey] TEXT,
    [CCode] INT,
    [AName] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [City] TEXT,
    [namC] TEXT,
    [namB] TEXT,
    [Country_Kod] INT
);
CREATE TABLE [Countries] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [CKey] TEXT,
    [Country] INT,
    [Nation] TEXT,
    [Name] TEXT,
    [namC] TEXT,
    [Country_Kod] INT
);
CREATE TABLE [Customers] (
    [AmelID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT,
    [UserID] INT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AmelNamE] TEXT,
    [Nation] TEXT,
    [NationalID] INT,
    [IDCopy] INT,
    [IqamaNo] TEXT,
    [AmelTyp] TEXT,
    [IDTyp] TEXT,
    [Dat] DATETIME,
    [DatTX] TEXT,
    [Masdrha] TEXT,
    [Job] TEXT,
    [WorkTel] TEXT,
    [HomTel] TEXT,
    [Mobil] TEXT,
    [FaxNo] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [Box] TEXT,
    [Pbox] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [Emil] TEXT,
    [URL] TEXT,
    [Nots] TEXT,
    [KafilNamA] TEXT,
    [KafilNamE] TEXT,
    [KafilNationalID] INT,
    [KafilNo] TEXT,
    [KafilDat] DATETIME,
    [KafilDatTx] TEXT,
    [KafilMasdr] TEXT,
    [KafilAdresA] TEXT,
    [KafilAdresE] TEXT,
    [KafilCountryID] INT,
    [KafilCityID] INT,
    [KafilBox] TEXT,
    [KafilPbox] TEXT,
    [KafilTel] TEXT,
    [KafilTel2] TEXT,
    [KafilMobil] TEXT,
    [KafilFax] TEXT,
    [BankNam] TEXT,
    [BankAccNo] TEXT,
    [PayWay] TEXT,
    [Comision] DECIMAL(18,4),
    [Dat_Now] DATETIME,
    [Customers_Nationality_ID] INT,
    [Customers_Name_A] TEXT,
    [Customers_ID_Copy] TEXT,
    [Customers_IDType] TEXT,
    [Customers_Type] TEXT,
    [Customers_City_ID] INT,
    [Mobile] TEXT,
    [Adres] TEXT,
    [Tel4] TEXT,
    [Tel3] TEXT,
    [Email] TEXT,
    [Fax_No] TEXT,
    [Kafel_Masdr] TEXT,
    [Kafil_Mobile] TEXT,
    [Kafil_Adres_Amel] TEXT,
    [Kafel_Name_A] TEXT,
    [Kafel_No] TEXT,
    [Kafil_Nationalty_ID] INT,
    [Kafel_Dat] DATETIME,
    [Title] TEXT,
    [Bank_Name] TEXT,
    [bank_acc_no] TEXT,
    [Iqama_No] TEXT,
    [Kafel_Pox_NO] TEXT,
    [Customers_IDS] TEXT,
    [Box_No] TEXT,
    [Naam] TEXT,
    [Mail] TEXT,
    [ClintTyp] TEXT,
    [ID] INT,
    [CusLangu] TEXT,
    [CustId] INT,
    [CustName] TEXT,
    [CustAdress] TEXT,
    [CustTyp] TEXT,
    [vat] DECIMAL(18,4),
    [MalkName] TEXT,
    [Naam2] TEXT,
    [ByAdmin] TEXT,
    [Kod_Clints] TEXT
);
CREATE TABLE [Dofat] (
    [DofatID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AqarID] INT,
    [MalkID] INT,
    [AmelID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AkdNo] TEXT,
    [PricEgar] DECIMAL(18,4),
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [StartEgar] DATETIME,
    [StartEgarTx] TEXT,
    [EndEgar] DATETIME,
    [EndEgarTx] TEXT,
    [Typ] TEXT,
    [Emil] INT,
    [Smss] INT,
    [MrafqeenAdd] INT,
    [Mrafqeen] TEXT,
    [MrafqeenTyp] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AqarIdMulti] TEXT,
    [PirodRqm] INT,
    [PirodTyp] TEXT,
    [PayRent] TEXT,
    [Nots] TEXT,
    [Multi] INT,
    [MontNonVat] DECIMAL(18,4),
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Mobil] TEXT,
    [EmilCust] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AkdTyp] TEXT,
    [PyWy] TEXT,
    [aqrTyp] TEXT,
    [Tamin] TEXT,
    [Khdmat] TEXT,
    [Rqm7] TEXT,
    [رقم_المعرف] TEXT,
    [رقم_العقد] TEXT,
    [رقم_الدفعه] TEXT,
    [بداية_الدفعه] TEXT,
    [نهايه_الدفعه] TEXT,
    [تاريخ_بداية_الدفعه] TEXT,
    [تاريخ_نهايه_الدفعه] TEXT,
    [قيمه_الضريبه_القيمه_المضافه] TEXT,
    [نسبه_الضريبه_القيمه_المضافه] TEXT,
    [ملاحظات] TEXT,
    [IDs] TEXT,
    [Canced] TEXT,
    [Cus1ID] INT,
    [Type] TEXT,
    [ID] INT
);
CREATE TABLE [DofatTble] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [DofatID] INT
);
CREATE TABLE [Eshar] (
    [EsharID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AqarID] INT,
    [AmelID] INT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [EsharNo] TEXT,
    [EsharTyp] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AkdNo] TEXT,
    [Typ] TEXT,
    [Modoa] TEXT,
    [Dat_Now] DATETIME,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [No] INT,
    [M_IDm] TEXT,
    [MalkNamA_Mo] TEXT,
    [AqarTypeNO] TEXT,
    [ID] INT
);
CREATE TABLE [Estrha] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [TashtebTyp] TEXT,
    [AqarAge] TEXT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Moagrah] BIT,
    [MagalsAdd] SMALLINT,
    [NomAdd] SMALLINT,
    [MdakhlAdd] SMALLINT,
    [MatabkhAdd] SMALLINT,
    [HamamatAdd] SMALLINT,
    [GrafSum] SMALLINT,
    [EstrhaTyp] TEXT,
    [BrkatSbaha] BIT,
    [Tasreh] BIT,
    [Mlab] BIT,
    [Hadiqa] BIT,
    [Deptman] TEXT,
    [DeptWman] TEXT,
    [LinkLoction] TEXT,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Loction] TEXT,
    [District] TEXT,
    [Beld] TEXT,
    [ValTax] DECIMAL(18,4),
    [Type_Id] INT,
    [Estrha_Id] INT,
    [Malk] TEXT,
    [Malk_No] TEXT,
    [Aqar] TEXT,
    [Aqar_No] TEXT,
    [Sakn] TEXT,
    [Estrha_Dat] DATETIME,
    [Dat_txt] TEXT,
    [Aqar_Stat] TEXT,
    [Tashteb_Typ] TEXT,
    [Aqar_Age] TEXT,
    [Som_Pric] DECIMAL(18,4),
    [Egar_Pric] DECIMAL(18,4),
    [Vat_Tax] DECIMAL(18,4),
    [Shmal_Tol] TEXT,
    [Gnob_Tol] TEXT,
    [Shrq_Tol] TEXT,
    [Grb_Tol] TEXT,
    [Nom_Add] INT,
    [Mdakhl_Add] INT,
    [Matabkh_Add] INT,
    [Hamamat_Add] INT,
    [Estrha_Typ] TEXT,
    [Brkat_Sbaha] TEXT,
    [Eqamah] TEXT,
    [Eqamah_Des] TEXT,
    [Adres] TEXT,
    [Country_Id] INT,
    [City_Id] INT,
    [Agar] TEXT,
    [CDate] DATETIME,
    [NumberV] TEXT
);
CREATE TABLE [Mahal] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AmaerID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [NshatMahal] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [TashtebTyp] TEXT,
    [Takeef] BIT,
    [RomAdd] INT,
    [MdakhlAdd] INT,
    [HamamatAdd] INT,
    [KahrbaAdad] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarNam] TEXT,
    [TypTshtib] TEXT,
    [NshatMahalR] TEXT,
    [Waghah] TEXT,
    [Vatktax] DECIMAL(18,4),
    [Egar] TEXT,
    [KhardAdd] INT,
    [Notes] TEXT,
    [SomPrice] DECIMAL(18,4),
    [ChTakif] TEXT,
    [Akd] TEXT,
    [CustId] INT
);
CREATE TABLE [Malak] (
    [MalkID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchId] INT,
    [UserID] INT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [MalkNamE] TEXT,
    [Nation] TEXT,
    [NationalID] INT,
    [IqamaNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Masdrha] TEXT,
    [Job] TEXT,
    [WorkTel] TEXT,
    [HomTel] TEXT,
    [Mobil] TEXT,
    [FaxNo] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [Emil] TEXT,
    [URL] TEXT,
    [Box] TEXT,
    [PBox] TEXT,
    [BankNam] TEXT,
    [BankAccNo] TEXT,
    [PayWay] TEXT,
    [Comision] DECIMAL(18,4),
    [Comision_total] BIT,
    [Nots] TEXT,
    [Dat_Now] DATETIME,
    [IDTyp] TEXT,
    [Paywayactive] TEXT,
    [BankName] TEXT,
    [NationID] INT,
    [BirthCity] TEXT,
    [BirthCountry] INT,
    [Registration_NO] TEXT,
    [Title] TEXT,
    [BirthDate] DATETIME,
    [Adress] TEXT,
    [gender] TEXT,
    [NatinID] INT,
    [cntryID] INT,
    [CmpanyID] INT,
    [UsrId] INT,
    [MalkNam] TEXT,
    [MalkJns] TEXT,
    [MelekIqama] TEXT,
    [ID] INT,
    [Name] TEXT,
    [Surname] TEXT,
    [NickName] TEXT,
    [Tel] TEXT,
    [Mob] TEXT,
    [Fax] TEXT,
    [NatId] INT,
    [Country] INT,
    [Nationallity] TEXT,
    [BirthPlace] TEXT,
    [Sex] TEXT,
    [Condition] TEXT,
    [HusWifName] TEXT,
    [Bank] TEXT,
    [BnkAcnt] INT,
    [HnAdress] TEXT,
    [HomeTele] TEXT,
    [WrkPlace] TEXT,
    [WorkTele] TEXT,
    [Emails] TEXT,
    [Website] TEXT,
    [Notes] TEXT,
    [DoInsert] TEXT,
    [DoUpdate] DATETIME,
    [BarCode] INT,
    [Malak_Kod] INT,
    [Malak_Onoa] TEXT
);
CREATE TABLE [Mard] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MrakezID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [NshatMard] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [TabeqNo] SMALLINT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [TashtebTyp] TEXT,
    [Takeef] BIT,
    [RomAdd] INT,
    [MtofrRomAdd] INT,
    [MdakhlAdd] INT,
    [HamamatAdd] INT,
    [KahrbaAdad] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarNam] TEXT,
    [Haka] TEXT,
    [Kahrbaa] TEXT,
    [IsTakeef] TEXT,
    [AmarNo] TEXT,
    [Marakez] TEXT,
    [IsMoagrah] TEXT,
    [AqarTypCod] INT,
    [MID] INT,
    [DID] INT,
    [Details] TEXT,
    [Moa] TEXT,
    [Dayen] TEXT,
    [Laf] TEXT,
    [MDesc] TEXT
);
CREATE TABLE [Mathra] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [AqarAge] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [LinkLoction] TEXT,
    [RomAdd] INT,
    [HamamatAdd] INT,
    [MrafqeOkhra] TEXT,
    [Khraba] BIT,
    [MaaBear] BIT,
    [Asflt] BIT,
    [Mstoda] BIT,
    [MoashyRoom] BIT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Loction] TEXT,
    [City] TEXT,
    [Country] INT,
    [Mathra_NO] TEXT,
    [Mathra_ID_U] TEXT,
    [Mathra_ID] INT,
    [نوع_السجل] TEXT,
    [n°_سجل] TEXT,
    [الايجاربشكل_قطعه] TEXT,
    [الايجاربشكل_نسبه] TEXT,
    [نسبه_الايجار] TEXT,
    [مره_لكل_فترة] TEXT,
    [رقم_التسلسل] TEXT
);
CREATE TABLE [Mkhatat] (
    [BranchID] INT,
    [Khatat_Nw1] TEXT,
    [Mkhatat_upuid] INT,
    [Mkhatat_Kod] INT,
    [ownerName] TEXT,
    [Mkhatat_Shmal_vl] TEXT,
    [Mkhatat_Jnob_vl] TEXT,
    [Mkhatat_Shrq_vl] TEXT,
    [Mkhatat_Grb_vl] TEXT,
    [Mkhatat_inc6h1Kod] INT,
    [Bldd_LL2] TEXT,
    [Mkhatat_nts] TEXT,
    [Mkhatat_Adresat] TEXT,
    [localnam_c2] TEXT,
    [localnam_b2] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Mostagreen] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT
);
CREATE TABLE [Mostodat] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [TashtebTyp] TEXT,
    [Takeef] BIT,
    [RomAdd] INT,
    [HamamatAdd] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [h] TEXT,
    [r] TEXT,
    [t] TEXT,
    [Aqargh] TEXT,
    [Lctn] TEXT,
    [AqarMsh] TEXT,
    [AqarGrb] TEXT,
    [AqarShmal] TEXT,
    [AqarShrq] TEXT,
    [AqarGnob] TEXT,
    [AqarAdresA] TEXT,
    [Cty] TEXT,
    [Cnt] INT,
    [MalkNam] TEXT,
    [TashTyp] TEXT,
    [Waggh] TEXT,
    [SomEgar] TEXT,
    [Malk] TEXT,
    [Ageg] TEXT,
    [Agod] TEXT
);
CREATE TABLE [Motakhrat] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AqarID] INT,
    [MalkID] INT,
    [AmelID] INT,
    [BranchID] INT,
    [UserID] INT,
    [Dat] DATETIME,
    [Mount] DECIMAL(18,4),
    [Bayan] TEXT,
    [Typ] TEXT,
    [SandNo] TEXT,
    [DatSand] DATETIME,
    [DatSandTx] TEXT,
    [Nam] TEXT,
    [Naqdy] BIT,
    [SheqNo] TEXT,
    [Bank] TEXT,
    [SheqDat] DATETIME,
    [SheqDattx] TEXT,
    [Dat_Now] DATETIME,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarIdMulti] TEXT,
    [Moqabl] TEXT,
    [AmelNa] TEXT,
    [MalkNa] TEXT,
    [AqarNa] TEXT,
    [CmpID] INT
);
CREATE TABLE [Mrakez] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [CarStop] TEXT,
    [TashtebTyp] TEXT,
    [Masad] BIT,
    [Takeef] BIT,
    [MardAdd] INT,
    [MtofrMardAdd] INT,
    [MoolAdd] INT,
    [MtofrMoolAdd] INT,
    [TawbkAdd] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Mard_Add] INT,
    [Betal_Add] INT,
    [Mol_Add] INT,
    [Net_Egar_Bdon_vat] DECIMAL(18,4),
    [prk_gthl] TEXT,
    [Notes] TEXT,
    [Mesah_wald] TEXT,
    [Khars_wald] TEXT,
    [Shmal_wald] TEXT,
    [Sharq_wald] TEXT,
    [Ganob_wald] TEXT,
    [Aqar_No] TEXT,
    [Aqar_Name] TEXT,
    [Address] TEXT,
    [Add_date] DATETIME,
    [Mdina] TEXT,
    [Kyan] TEXT,
    [اسم المالك] TEXT,
    [تعريفه] TEXT,
    [Nw_Tshteb] TEXT,
    [Sak_No] TEXT,
    [dat_nhayt_sanad] DATETIME,
    [Aqar_Age] TEXT,
    [Mwaky_Syaraat] TEXT,
    [Vat_Tax_NoEgar] DECIMAL(18,4),
    [Net_Egar_With_vat] DECIMAL(18,4),
    [Net_Egar] TEXT,
    [Mostawa_Aqar] TEXT,
    [Malk_ID] INT,
    [Aqar_ID] INT,
    [Akd_No] TEXT,
    [Using_Mokarar] TEXT,
    [Mrakez] TEXT
);
CREATE TABLE [Nashat] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT
);
CREATE TABLE [ReqAqar] (
    [BranchID] INT,
    [UserID] INT,
    [DatTx] TEXT,
    [Mobil] TEXT,
    [Wsf] TEXT,
    [Emil] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [EgarPric] DECIMAL(18,4),
    [Waghh] TEXT,
    [AqarStat] TEXT,
    [Mesah] DOUBLE,
    [AqarGhrd] TEXT,
    [RomAdd] INT,
    [NationalID] INT,
    [Typ] TEXT,
    [Dat_Now] DATETIME,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [Id] INT,
    [OrderNo] TEXT,
    [aqardat] DATETIME,
    [aqarGhr] TEXT,
    [aqarstate] TEXT,
    [Wagh] TEXT,
    [aqarmesah] TEXT,
    [Romad] TEXT,
    [Personalityy] TEXT,
    [CurAddrss] TEXT,
    [OwnersInfo] TEXT,
    [Cellphone] TEXT,
    [describtionAqar] TEXT,
    [EMAIL] TEXT,
    [CusName] TEXT,
    [docement_type] TEXT,
    [T1] TEXT,
    [NtcID] INT,
    [BrnchID] INT,
    [T2] TEXT,
    [N1] TEXT,
    [Dat1] DATETIME,
    [Dat2] DATETIME,
    [T3] TEXT,
    [T4] TEXT,
    [N2] TEXT,
    [N3] TEXT,
    [T5] TEXT,
    [T6] TEXT,
    [T7] TEXT,
    [T8] TEXT,
    [T9] TEXT,
    [N4] TEXT,
    [T16] TEXT,
    [T17] TEXT
);
CREATE TABLE [Room] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AmaerID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [SakNo] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [TashtebTyp] TEXT,
    [AqarAge] TEXT,
    [Masad] BIT,
    [Takeef] BIT,
    [Mesah] DOUBLE,
    [TabeqNo] SMALLINT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [Hamamat] BIT,
    [Sharfat] BIT,
    [AqarTyp] TEXT,
    [Matabkh] BIT,
    [Scurty] BIT,
    [Gaze] BIT,
    [KahrbaAdad] TEXT,
    [Asas] TEXT,
    [AqarGhrd] TEXT,
    [LinkLoction] TEXT,
    [Nots] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarNam] TEXT,
    [CustId] INT
);
CREATE TABLE [Servc_Fil] (
    [BranchID] INT,
    [UserID] INT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Mount] DECIMAL(18,4),
    [AqarID] INT,
    [AmelID] INT,
    [MalkID] INT,
    [Typ] TEXT,
    [Dat_Now] DATETIME,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Shaqaqe] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AmaerID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [SakNo] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [TashtebTyp] TEXT,
    [AqarAge] TEXT,
    [Masad] BIT,
    [Takeef] BIT,
    [Mesah] DOUBLE,
    [TabeqNo] SMALLINT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [MagalsAdd] SMALLINT,
    [NomAdd] SMALLINT,
    [MaishaAdd] SMALLINT,
    [MatabkhAdd] SMALLINT,
    [Hamamatadd] SMALLINT,
    [Sharfatadd] SMALLINT,
    [Grafsum] SMALLINT,
    [AqarTyp] TEXT,
    [MatabkhRofof] BIT,
    [Scurty] BIT,
    [Gaze] BIT,
    [Kahrbaadad] TEXT,
    [Asas] TEXT,
    [AqarGhrd] TEXT,
    [LinkLoction] TEXT,
    [Nots] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarNam] TEXT,
    [CustId] INT,
    [CmpCod] INT,
    [YrCode] INT,
    [Shaqa_ID] INT,
    [Company_ID] INT,
    [SakKerok] INT
);
CREATE TABLE [Shrot] (
    [BranchID] INT,
    [UsrID] INT,
    [YrID] INT,
    [Lst] TEXT,
    [Arg] TEXT,
    [Nme] TEXT,
    [Bayan] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Snd_Kabd] (
    [SandID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT,
    [UserID] INT,
    [SandNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Nam] TEXT,
    [AmelID] INT,
    [AqarID] INT,
    [MalkID] INT,
    [DofatID] INT,
    [Naqdy] BIT,
    [PayWay] TEXT,
    [SheqNo] TEXT,
    [Bank] TEXT,
    [SheqDat] DATETIME,
    [Mount] DECIMAL(18,4),
    [AkdNo] TEXT,
    [DofatNo] INT,
    [Typ] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarIdMulti] TEXT,
    [Multi] INT,
    [MontNonVat] DECIMAL(18,4),
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [PersonNamA] TEXT,
    [ID] INT,
    [Moqabl] TEXT,
    [MontLabl] DECIMAL(18,4)
);
CREATE TABLE [Snd_Sarf] (
    [SandID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT,
    [UserID] INT,
    [SandNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Nam] TEXT,
    [AmelID] INT,
    [AqarID] INT,
    [MalkID] INT,
    [Naqdy] BIT,
    [PayWay] TEXT,
    [SheqNo] TEXT,
    [Bank] TEXT,
    [SheqDat] DATETIME,
    [Comision] DECIMAL(18,4),
    [Mount] DECIMAL(18,4),
    [Typ] TEXT,
    [Dat_Now] DATETIME,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AqarIdMulti] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [Snd_Num] INT,
    [Snd_Mozakker] TEXT,
    [Snd_Nam] TEXT,
    [Snd_Dat] DATETIME,
    [Snd_Br] TEXT,
    [Snd_Mont] DECIMAL(18,4),
    [Snd_Moqabl] TEXT,
    [Snd_Mount] DECIMAL(18,4),
    [Snd_SheqNo] TEXT,
    [Snd_SheqDat] DATETIME,
    [Snd_ComInterest] TEXT,
    [Interest] TEXT,
    [PwsntID] INT,
    [Snd_FirstRe] TEXT,
    [Snd_Rkm] TEXT,
    [Yer] TEXT
);
CREATE TABLE [Syana] (
    [BranchID] INT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [User_Pw] (
    [UserID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [UserNam] TEXT,
    [PassWrd] TEXT,
    [PwOpration] TEXT,
    [PersonNamA] TEXT,
    [PersonNamE] TEXT,
    [Permission] TEXT,
    [NoActive] BIT,
    [ErrLogin] INT,
    [ActivePWOpration] INT,
    [Mobil] TEXT,
    [Nots] TEXT,
    [UserCod] INT,
    [Emil] TEXT,
    [UserName] TEXT,
    [Code] INT
);
CREATE TABLE [Vailge] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [TashtebTyp] TEXT,
    [AqarAge] TEXT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [TabeqAdd] SMALLINT,
    [Moagrah] BIT,
    [MagalsAdd] SMALLINT,
    [NomAdd] SMALLINT,
    [MaishaAdd] SMALLINT,
    [MatabkhAdd] SMALLINT,
    [HamamatAdd] SMALLINT,
    [SharfatAdd] SMALLINT,
    [GrafSum] SMALLINT,
    [BaytTyp] TEXT,
    [Takeef] BIT,
    [ScurtyRoom] BIT,
    [KhadmRoom] BIT,
    [BrkatSbaha] BIT,
    [MatabkhRofof] BIT,
    [CarKrage] BIT,
    [Hadiqa] BIT,
    [LinkLoction] TEXT,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [ghraf_sakn] TEXT,
    [guraf_Mbany] TEXT,
    [Alwarq_distace] TEXT,
    [moaddl_Alsahm] TEXT,
    [sanh_altgary] TEXT,
    [MbanyMsnaa] TEXT,
    [ScurtyFloor] TEXT,
    [TakeeFDawla] TEXT,
    [aqarGhard] TEXT,
    [AqarLoction] TEXT,
    [Loction] TEXT,
    [Aqar_Daf3Al_Oly] TEXT,
    [Mahlat_Grb] TEXT,
    [Mahlat_Shmal] TEXT,
    [Mahlat_Sharq] TEXT,
    [Mahlat_Gnob] TEXT,
    [staat] TEXT,
    [nom_shqa] TEXT,
    [alaaMdaName] TEXT,
    [alaaMdaId] INT,
    [nmt_tshtib] TEXT,
    [EGaratId] INT,
    [date_Anthaa] DATETIME,
    [Egar_bldon_tax] DECIMAL(18,4),
    [ED_Alaagd] TEXT,
    [salary] TEXT,
    [Employeid] INT,
    [ID] INT,
    [alaaServiceNam] TEXT,
    [slaMahls] TEXT
);
CREATE TABLE [Warsh] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [AqarNamE] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [Moagrah] BIT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [TashtebTyp] TEXT,
    [Takeef] BIT,
    [RomAdd] INT,
    [HamamatAdd] INT,
    [AqarGhrd] TEXT,
    [Dat_Now] DATETIME,
    [VatTax] DECIMAL(18,4),
    [AkdNo] TEXT,
    [MalkNo] TEXT,
    [MalkNamA] TEXT,
    [AmelNo] TEXT,
    [AmelNamA] TEXT,
    [AqarDId] INT,
    [WarshId] INT
);
CREATE TABLE [Bros] (
    [MalkID] INT,
    [Selct] BIT,
    [BrosNo] TEXT,
    [BrosNam] TEXT,
    [Serch] TEXT,
    [BrosID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [EgarPric] DECIMAL(18,4),
    [VatTax] DECIMAL(18,4)
);
CREATE TABLE [Company] (
    [Vat] DECIMAL(18,4),
    [Comp_ID] INT,
    [Company_Rec_No] INT,
    [CompanyVatnumber] TEXT,
    [Company_Logo] BLOB,
    [Companysifa] TEXT,
    [Companyname] TEXT,
    [CompanyAddress] TEXT,
    [CompanyCity] TEXT,
    [CompanyState] TEXT,
    [CompanyCountry] TEXT,
    [CompanyPostBox] TEXT,
    [CompanyPostCode] TEXT,
    [Companytel] TEXT,
    [Companymobile] TEXT,
    [CompanyFax] TEXT,
    [Companyurl] TEXT,
    [Companymail] TEXT,
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Image] BLOB,
    [NorthColor] TEXT,
    [SouthColor] TEXT,
    [NorthBorderColor] TEXT,
    [CenterBorderColor] TEXT,
    [SouthBorderColor] TEXT,
    [NorthTextColor] TEXT,
    [CenterTextColor] TEXT,
    [SouthTextColor] TEXT,
    [NorthText] TEXT,
    [NorthTextBold] TEXT,
    [CenterText] TEXT,
    [CenterTextBold] TEXT,
    [SouthText] TEXT,
    [SouthTextBold] TEXT,
    [tagyeed] TEXT,
    [tamded] TEXT,
    [tsgeel] TEXT,
    [twkeel] TEXT,
    [twkeel_letter] TEXT,
    [tsldRkm] TEXT,
    [AyR_Eqrar] TEXT,
    [C1] TEXT,
    [C2] TEXT,
    [C3] TEXT,
    [C4] TEXT,
    [C5] TEXT,
    [C6] TEXT,
    [C7] TEXT,
    [C8] TEXT,
    [C9] TEXT,
    [C10] TEXT,
    [C11] TEXT,
    [L1] TEXT,
    [L2] TEXT,
    [L3] TEXT,
    [L4] TEXT,
    [L5] TEXT,
    [L6] TEXT,
    [L7] TEXT,
    [L8] TEXT,
    [L9] TEXT,
    [L10] TEXT,
    [eastslow] TEXT,
    [westslow] TEXT,
    [ktbsokoon] TEXT,
    [LatinFont] TEXT,
    [ktbsokoonLatin] TEXT,
    [ArcFont] TEXT,
    [FontsColor] TEXT,
    [CommissionRentPer] TEXT,
    [CommissionSalePer] TEXT,
    [TaxExemptionPer] TEXT,
    [NationalFund] TEXT,
    [NationalFundAmount] TEXT,
    [GherMaleenCulcutor] TEXT,
    [MinimumAmounInsuranc] TEXT,
    [MinimumAmounInsuranc2] TEXT,
    [MinimumAmounInsuranc3] TEXT,
    [MinimumAmounInsuranc4] TEXT,
    [Company_Rec_No_Other] INT,
    [Backup_Path] TEXT,
    [DatM] TEXT,
    [Txt_1] TEXT,
    [Txt_2] TEXT,
    [Txt_3] TEXT,
    [Txt_4] TEXT,
    [Txt_5] TEXT,
    [Txt_6] TEXT,
    [Txt_7] TEXT,
    [Txt_8] TEXT,
    [Txt_9] TEXT,
    [Txt_10] TEXT,
    [Txt_11] TEXT,
    [Txt_12] TEXT,
    [Txt_13] TEXT,
    [Txt_14] TEXT,
    [Txt_15] TEXT,
    [Txt_16] TEXT,
    [Txt_17] TEXT,
    [Txt_18] TEXT,
    [Txt_19] TEXT,
    [Txt_20] TEXT,
    [Txt_21] TEXT,
    [Txt_22] TEXT,
    [Txt_23] TEXT,
    [Txt_24] TEXT,
    [Txt_25] TEXT,
    [Txt_26] TEXT
);
CREATE TABLE [CanclCustmer] (
    [AqarID] INT,
    [AmelID] INT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AkdNo] TEXT,
    [StartEgar] DATETIME,
    [StartEgarTx] TEXT,
    [EndEgar] DATETIME,
    [EndEgarTx] TEXT,
    [PricEgar] DECIMAL(18,4),
    [Typ] TEXT,
    [Nots] TEXT
);
CREATE TABLE [BrosNum] (
    [BrosID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BrosNO] TEXT,
    [BrosNam] TEXT
);
CREATE TABLE [HrktSndoq] (
    [SandID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [SandNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Debt] DECIMAL(18,4),
    [Credt] DECIMAL(18,4),
    [AkodServ] DECIMAL(18,4),
    [Balnc] DECIMAL(18,4),
    [Nam] TEXT,
    [AqarNamA] TEXT,
    [Moqabl] TEXT,
    [PayWay] TEXT,
    [SheqNo] TEXT,
    [Bank] TEXT,
    [SheqDatTx] TEXT,
    [SheqDat] DATETIME,
    [AmelID] INT,
    [MalkID] INT,
    [AqarIdMulti] TEXT
);
CREATE TABLE [DofatTahsel] (
    [TblID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [DofatID] INT,
    [AmelID] INT,
    [DofatNo] INT,
    [DatMn] DATETIME,
    [DatTo] DATETIME,
    [DatMnTx] TEXT,
    [DatToTx] TEXT,
    [Monte] DECIMAL(18,4),
    [Msdd] BIT,
    [SandID] INT,
    [SandNo] TEXT,
    [Emil] INT,
    [Smss] INT,
    [VatTax] DECIMAL(18,4),
    [BillNo] TEXT,
    [AqarNamA] TEXT,
    [AkdNo] TEXT,
    [PricEgar] DECIMAL(18,4),
    [Baqy] DECIMAL(18,4),
    [Madfoa] DECIMAL(18,4),
    [ContDofa] INT,
    [MalkNamA] TEXT,
    [AmelNamA] TEXT,
    [Mobil] TEXT,
    [EmilCust] TEXT,
    [MontNonVat] DECIMAL(18,4),
    [Wsf] TEXT,
    [Nots] TEXT,
    [Email] TEXT,
    [DofaaDate] DATETIME,
    [SanadDisc] TEXT,
    [MlkId] INT,
    [AqarTyp] TEXT,
    [ByAdmin] TEXT
);
CREATE TABLE [Bank] (
    [Sec_Key] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Description] TEXT,
    [Bnk_ID] INT,
    [Bnk_Bank] TEXT,
    [Name] TEXT
);
CREATE TABLE [Mydany] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNo] TEXT,
    [AqarNamA] TEXT,
    [Typ] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [Mount] DECIMAL(18,4),
    [Byan] TEXT,
    [N_o] TEXT,
    [Mozf] TEXT,
    [Malk] TEXT,
    [Amel] TEXT,
    [Adrss] TEXT,
    [Mob1] TEXT,
    [Mob2] TEXT,
    [NEW_NO] TEXT,
    [vType] TEXT
);
CREATE TABLE [MydanyD] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [tbID] INT,
    [Byan] TEXT
);
CREATE TABLE [ActionsMv] (
    [InvTemp_Sh] TEXT,
    [BRSlctd] TEXT,
    [UserID] INT,
    [ActDate] DATETIME,
    [FrmNam] TEXT,
    [DoName] TEXT
);
CREATE TABLE [Akds] (
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [OperationsID] INT
);
CREATE TABLE [AkodTb] (
    [AkodNoCod] INT
);
CREATE TABLE [AkodTbl] (
    [AkdNo] TEXT,
    [TypAkod] INT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [AmaerVw] (
    [Offices_ID] INT
);
CREATE TABLE [Amel] (
    [Name] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Aqar] (
    [AqarID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [AqarNo] TEXT,
    [SakKerok] TEXT,
    [Aqar_Serial] TEXT,
    [Natlyat_ID] INT,
    [Malk_ID] INT,
    [User_ID] INT,
    [Aqar_Name] TEXT,
    [Sak_No] TEXT,
    [EgarDateH] DATETIME,
    [Aqar_ID] INT,
    [Aqar_No] TEXT,
    [Type_id] INT,
    [MoSafatTx] TEXT,
    [end_date] DATETIME,
    [is_transfared] TEXT,
    [aqar_not] TEXT,
    [aqar_num] INT,
    [shaks_name] TEXT,
    [MalkID] INT,
    [BranchID] INT,
    [UserID] INT,
    [AqarNamA] TEXT,
    [SakNo] TEXT,
    [Dat] DATETIME,
    [DatTx] TEXT,
    [AqarStat] TEXT,
    [Waghh] TEXT,
    [SomPric] DECIMAL(18,4),
    [EgarPric] DECIMAL(18,4),
    [VatTax] DECIMAL(18,4),
    [ShmalTol] DOUBLE,
    [GnobTol] DOUBLE,
    [ShrqTol] DOUBLE,
    [GrbTol] DOUBLE,
    [Mesah] DOUBLE,
    [Nots] TEXT,
    [AdresA] TEXT,
    [AdresE] TEXT,
    [AqarNamE] TEXT,
    [CountryID] INT,
    [CityID] INT,
    [AqarAge] TEXT,
    [LinkLoction] TEXT,
    [CarStop] TEXT,
    [TashtebTyp] TEXT,
    [Masad] BIT,
    [Takeef] BIT,
    [ShaqaAdd] INT,
    [RomAdd] INT,
    [MahlAdd] INT,
    [TawbkAdd] INT,
    [AqarGhrd] TEXT
);
CREATE TABLE [Aqaresales] (
    [PlanProp] TEXT,
    [AqardDiff] TEXT,
    [startdate] DATETIME,
    [state] TEXT
);
CREATE TABLE [AqarEsharView] (
    [EsharNo] TEXT,
    [FraID] INT,
    [YearID] INT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [EsharTyp] TEXT,
    [Dat] DATETIME,
    [Amel] TEXT,
    [Aqar] TEXT,
    [AqarNo] TEXT,
    [AqarNam] TEXT,
    [Malk] TEXT,
    [ModdaTx] TEXT,
    [Ekd_NO] TEXT,
    [Ekd_Typ] TEXT
);
CREATE TABLE [Aqarmas] (
    [property1] TEXT,
    [Custompropertycat] TEXT,
    [pub_Developer] TEXT,
    [AqarType] TEXT,
    [AqarName] TEXT,
    [UNITPROJECT] TEXT,
    [AqarSubId] INT,
    [id] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [aqarmd] (
    [namepath] TEXT,
    [LastVer] TEXT,
    [LastId] INT,
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Own] TEXT,
    [Ver] TEXT,
    [Maiuser] TEXT,
    [Prog] TEXT
);
CREATE TABLE [Aqars] (
    [AqarID] INT,
    [Aqars] TEXT
);
CREATE TABLE [Aqarsub] (
    [SUBID] INT,
    [SUBName] TEXT
);
CREATE TABLE [ATHr2pCity] (
    [CityRemrk] TEXT,
    [GId] INT,
    [CountId] INT,
    [CityArName] TEXT
);
CREATE TABLE [ATHr2pNatn] (
    [Nid] INT,
    [Natiar] TEXT
);
CREATE TABLE [BANKACCOUNT] (
    [BankName] TEXT,
    [BnkId] INT
);
CREATE TABLE [BankTable] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Bank] TEXT
);
CREATE TABLE [Billd] (
    [IsConnect] TEXT,
    [BlockType] TEXT,
    [Vat] DECIMAL(18,4),
    [BillNo] TEXT,
    [T_Id] INT,
    [BranchId] INT,
    [BillDat] DATETIME,
    [BillTime] DATETIME,
    [Comment] TEXT,
    [CustId] INT,
    [AqarID] INT,
    [Block] TEXT,
    [AmelNam] TEXT,
    [BillClerId] INT,
    [AmelId] INT,
    [KafelId] INT,
    [KafelNo] TEXT,
    [Cash] DECIMAL(18,4),
    [CustDbt] TEXT,
    [DataAll] DATETIME,
    [BillNoRef] TEXT,
    [AssarId] INT,
    [BlockRef] TEXT
);
CREATE TABLE [Bldd] (
    [Bldd_ID] INT,
    [Nam_A] TEXT,
    [Bldd_Kod] INT
);
CREATE TABLE [BrosData] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Cards] (
    [AqarID] INT
);
CREATE TABLE [Citis] (
    [Citis_ID] INT,
    [Citis_Name] TEXT
);
CREATE TABLE [City] (
    [GENNAM] TEXT
);
CREATE TABLE [citytbl] (
    [codecity] TEXT,
    [cntryID] INT
);
CREATE TABLE [ConvDownloade] (
    [Vat] DECIMAL(18,4)
);
CREATE TABLE [Countris] (
    [CountryNam] INT,
    [CountryNams] INT
);
CREATE TABLE [Country] (
    [Country_ID] INT,
    [Country_Name] INT
);
CREATE TABLE [countrytbl] (
    [codecoun] TEXT
);
CREATE TABLE [CustBorasC] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Customers1] (
    [CustNo] TEXT,
    [CustName] TEXT,
    [BranchID] INT
);
CREATE TABLE [D002Mahal] (
    [AqarNo] TEXT,
    [MalkID] INT,
    [Domain] TEXT
);
CREATE TABLE [DofatEgr] (
    [JoBno] TEXT
);
CREATE TABLE [DofatTbles] (
    [DofatID] INT
);
CREATE TABLE [EG_Egazat] (
    [EgarID] INT,
    [MrakezID] INT,
    [EgarNo] TEXT,
    [UserID] INT,
    [NoeEgar] TEXT,
    [HalEgar] TEXT,
    [AghsatCnt] INT,
    [NoeTashtep] TEXT,
    [Takeefe] TEXT,
    [Ghimah] TEXT,
    [MsharahPrice] DECIMAL(18,4),
    [ArdPrice] DECIMAL(18,4),
    [VatTaxes] DECIMAL(18,4),
    [Mizanyet] TEXT,
    [Mebnyet] TEXT,
    [ProfitNonReen] TEXT,
    [MStnd] TEXT,
    [Notes] TEXT
);
CREATE TABLE [EG_EgStatus] (
    [EgarID] INT,
    [EgtyaziID] INT,
    [sTime] DATETIME,
    [HessaEdafy] TEXT,
    [Raseed] TEXT,
    [UpDays] TEXT,
    [Notes] TEXT,
    [InputDate] DATETIME
);
CREATE TABLE [Ejar] (
    [AutoId] INT,
    [BillId] INT,
    [BillNo] TEXT
);
CREATE TABLE [elec_conn] (
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [amar_id] INT,
    [aqar_no] TEXT,
    [sec_no] TEXT,
    [entry_user] TEXT,
    [aqar_Type] TEXT,
    [aqar_stat] TEXT,
    [amil] TEXT,
    [tashtib_type] TEXT,
    [takeef] TEXT,
    [mesah] TEXT,
    [som_price] DECIMAL(18,4),
    [egar_price] DECIMAL(18,4),
    [vat] DECIMAL(18,4),
    [invoice_dur_id] INT,
    [invoice_cat_id] INT,
    [invoice_type_id] INT,
    [kharbadat] DATETIME,
    [note] TEXT
);
CREATE TABLE [elec_conn_val] (
    [elec_conn_id] INT
);
CREATE TABLE [Elect] (
    [ElectNam] TEXT
);
CREATE TABLE [Emp] (
    [VerChk] TEXT,
    [No] INT
);
CREATE TABLE [Eshare_view] (
    [DateDay] DATETIME,
    [السنه] TEXT
);
CREATE TABLE [Estrha_Adwat] (
    [Sakn] TEXT
);
CREATE TABLE [Estrha_Alama] (
    [Sakn] TEXT
);
CREATE TABLE [Estrha_Dat] (
    [Sakn] TEXT
);
CREATE TABLE [Estrha_Drag] (
    [Sakn] TEXT
);
CREATE TABLE [Estrha_Tbnd] (
    [Sakn] TEXT
);
CREATE TABLE [EstrhaTb] (
    [EstrhaNoCod] INT,
    [StatCod] INT,
    [AqarIDCod] INT
);
CREATE TABLE [FaradyatLog] (
    [Aqar_Name] TEXT,
    [F_AqarNatlystID] INT,
    [F_User] TEXT,
    [F_AqarID] INT,
    [F_Dat] DATETIME,
    [F_Log] TEXT,
    [F_AqarSerial] TEXT,
    [F_AqarName] TEXT,
    [F_Price] DECIMAL(18,4)
);
CREATE TABLE [ForActs] (
    [AqarID] INT
);
CREATE TABLE [form_line] (
    [form_master] TEXT,
    [lines_date] DATETIME,
    [lines] TEXT,
    [admin_master_rakm] TEXT,
    [lissences_type] TEXT
);
CREATE TABLE [gencyCb] (
    [LNGMTBID] INT
);
CREATE TABLE [Hop_Rd] (
    [HopDo] TEXT,
    [HopTabl] TEXT
);
CREATE TABLE [ImportPhoto] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [InvVaues] (
    [Aqar_Name] TEXT
);
CREATE TABLE [KASHF] (
    [ACCST] TEXT,
    [ACCA] TEXT,
    [ACCD] TEXT
);
CREATE TABLE [LogHis] (
    [TranDt] TEXT,
    [ComNm] TEXT,
    [Time1] DATETIME,
    [TranNm] TEXT,
    [NoTran] TEXT,
    [Acc] TEXT
);
CREATE TABLE [MainTable] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Photo] TEXT,
    [Customer] TEXT
);
CREATE TABLE [Mal] (
    [Name] TEXT,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [masolat] (
    [TopOfRamz] TEXT,
    [EktsarE] TEXT
);
CREATE TABLE [Mkhass_No] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Mlak] (
    [CustId] INT
);
CREATE TABLE [Mlk] (
    [DatSend] DATETIME,
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ms1] TEXT,
    [Mo] TEXT,
    [Alk] TEXT,
    [Tel] TEXT,
    [Dat] DATETIME,
    [Red] TEXT,
    [Sms1] TEXT,
    [Slc] TEXT,
    [Point] TEXT
);
CREATE TABLE [Moalkas] (
    [Namae] TEXT,
    [Taktnb] TEXT,
    [Adrssa] TEXT,
    [HufzCod] INT,
    [Codno] TEXT,
    [AqarNo] TEXT
);
CREATE TABLE [Move] (
    [MoveID] INT,
    [DocNo] TEXT,
    [MDate] DATETIME,
    [Moa] TEXT,
    [Dayen] TEXT,
    [MoveDpin] TEXT,
    [MDesc] TEXT
);
CREATE TABLE [Mstoda] (
    [CDate] DATETIME,
    [NumberV] TEXT
);
CREATE TABLE [MWNMZ] (
    [WZifIDNo] TEXT
);
CREATE TABLE [MysQoofa] (
    [MsofaM] TEXT,
    [No] INT,
    [MsofaMs] TEXT
);
CREATE TABLE [Naton] (
    [ListNo] TEXT
);
CREATE TABLE [Operetiones] (
    [User_Name] TEXT,
    [No_name] TEXT,
    [time_op] DATETIME,
    [type_op] TEXT,
    [caption_op] TEXT,
    [Bayan_op] TEXT,
    [Botuns] TEXT
);
CREATE TABLE [PaySand] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [PR_SET_Table] (
    [LST_INST_DATE] DATETIME
);
CREATE TABLE [qCaseType] (
    [CaseType_Ser] TEXT
);
CREATE TABLE [Qradat] (
    [Af_Natlyat_ID] INT,
    [Af_Malk] TEXT,
    [Af_Aqar_No] TEXT,
    [Af_ID] INT
);
CREATE TABLE [qrAqar] (
    [AqrNo] TEXT
);
CREATE TABLE [QryAqar] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [queofa] (
    [Byan] TEXT,
    [MsID] INT,
    [MsofaMs] TEXT
);
CREATE TABLE [Rep_QryB] (
    [DaysQry0] TEXT,
    [ShowDate] DATETIME,
    [StatCod] INT
);
CREATE TABLE [ReqAqr] (
    [OrderNo] TEXT,
    [Br] TEXT
);
CREATE TABLE [RptAqar] (
    [datein] DATETIME
);
CREATE TABLE [Sakan] (
    [AmaerID] INT,
    [Offices_ID] INT
);
CREATE TABLE [Saken] (
    [Saken] TEXT,
    [Onor] TEXT,
    [SkType] TEXT
);
CREATE TABLE [sal1] (
    [state] TEXT,
    [custompropertycat] TEXT
);
CREATE TABLE [SbkaDtil] (
    [Aqar_Name] TEXT
);
CREATE TABLE [sndepayrec] (
    [num] INT,
    [frmnam] TEXT,
    [crddat] DATETIME,
    [banknom] TEXT,
    [bankname] TEXT
);
CREATE TABLE [SundDt5] (
    [Sunddt5IDDH] TEXT
);
CREATE TABLE [Tab] (
    [AqarIdTab] TEXT,
    [YearTab] TEXT,
    [TypTab] TEXT,
    [KasemTab] TEXT
);
CREATE TABLE [Tard] (
    [Aqar_Name] TEXT
);
CREATE TABLE [Tbl_Aqar_Dtls] (
    [Aqar_Id] INT,
    [Aqar_No] TEXT,
    [Comp_ID] INT,
    [DateAdd] INT,
    [Malk_ID] INT,
    [Unit_ID] INT,
    [User_ID] INT,
    [Aqar_Name] TEXT,
    [Akdnum_ID] INT,
    [Date_Akd] DATETIME
);
CREATE TABLE [Tbl_Aqar_Dtls_Hsab] (
    [Aqar_Name] TEXT
);
CREATE TABLE [Tbl_Aqar_Dtls_Sakn] (
    [Aqar_Name] TEXT
);
CREATE TABLE [Tbl_Aqar_Map_Det] (
    [Aqar_Name] TEXT
);
CREATE TABLE [TblBank] (
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [TblKabd] (
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [CmpId] INT
);
CREATE TABLE [Tenant] (
    [Malak_Kod] INT,
    [Malak_Onoa] TEXT
);
CREATE TABLE [Tmdu] (
    [Aqar_Name] TEXT
);
CREATE TABLE [Usrs] (
    [UserID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [UserCod] INT,
    [InvTemp_Sh] TEXT,
    [UsrNam] TEXT,
    [Passw] TEXT,
    [BrNchCode] INT,
    [PersonNam] TEXT,
    [PermissionTx] TEXT,
    [NoActive] TEXT,
    [Moble] TEXT,
    [Email] TEXT,
    [Notes] TEXT,
    [ActivePWOpration] INT
);
CREATE TABLE [VillInfo] (
    [Number] TEXT,
    [BarCode] INT,
    [NameArabic] TEXT,
    [ADDate] DATETIME,
    [Mosafa] TEXT,
    [CDate] DATETIME,
    [MO_Nam] TEXT
);
CREATE TABLE [VillShape] (
    [ShapeNum] INT,
    [CDate] DATETIME,
    [SPC_No] TEXT,
    [AREA] TEXT,
    [VillNum] INT
);
CREATE TABLE [VillShapeMahlts] (
    [ShapeNum] INT,
    [CDate] DATETIME,
    [SPC_No] TEXT,
    [AREA] TEXT,
    [NumberV] TEXT
);
CREATE TABLE [VillShapeMards] (
    [ShapeNum] INT,
    [CDate] DATETIME,
    [SPC_No] TEXT,
    [AREA] TEXT,
    [NumberV] TEXT
);
CREATE TABLE [VillShapeShaqqs] (
    [ShapeNum] INT,
    [CDate] DATETIME,
    [SPC_No] TEXT,
    [AREA] TEXT,
    [NumberV] TEXT
);
CREATE TABLE [VillShapeWrsh] (
    [ShapeNum] INT,
    [CDate] DATETIME,
    [SPC_No] TEXT,
    [AREA] TEXT,
    [NumberV] TEXT
);
CREATE TABLE [vw_dofat] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [vw_wodat] (
    [rent_id] INT,
    [Akd_sqft] TEXT,
    [Mb3_sqft] TEXT
);
CREATE TABLE [Warshe] (
    [DivsnNm1Id] INT,
    [AqarNo] TEXT
);
CREATE TABLE [WarshView] (
    [Today] TEXT,
    [TypeWarsh] TEXT,
    [UserCode] INT
);
CREATE TABLE [ZenmeRix_TfkytEgar] (
    [DocNo] TEXT,
    [typidx] INT,
    [AqarIdAkod] INT
);

-- The stored procedures that the program executes (EXEC name arg, arg, ...). Each body is run with the
-- arguments bound, in order, to the parameters that Params lists.
CREATE TABLE [SysProcedures] (
    [Name] TEXT PRIMARY KEY,
    [Params] TEXT,
    [Body] TEXT
);
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('UpdateDofNotes', '@Nots, @DofatID', 'UPDATE [Dofat] SET [Nots] = @Nots WHERE [DofatID] = @DofatID');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_NEWAQAR', '@SakKerok, @MalkID, @AqarNo', 'INSERT INTO [Aqar] ([SakKerok], [MalkID], [AqarNo]) VALUES (@SakKerok, @MalkID, @AqarNo)');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_Updata_Aqar', '@MalkID, @SakKerok, @BranchID, @AqarNo, @AqarNamA, @SakNo, @Dat, @DatTx, @AqarStat, @Waghh, @SomPric, @EgarPric, @VatTax, @ShmalTol, @GnobTol, @ShrqTol, @GrbTol, @Mesah, @Nots, @AdresA, @AdresE, @AqarNamE, @CountryID, @CityID, @AqarAge, @LinkLoction, @CarStop, @TashtebTyp, @Masad, @Takeef, @ShaqaAdd, @RomAdd, @MahlAdd, @TawbkAdd, @AqarGhrd, @AqarID', 'UPDATE [Aqar] SET [MalkID] = @MalkID, [SakKerok] = @SakKerok, [BranchID] = @BranchID, [AqarNo] = @AqarNo, [AqarNamA] = @AqarNamA, [SakNo] = @SakNo, [Dat] = @Dat, [DatTx] = @DatTx, [AqarStat] = @AqarStat, [Waghh] = @Waghh, [SomPric] = @SomPric, [EgarPric] = @EgarPric, [VatTax] = @VatTax, [ShmalTol] = @ShmalTol, [GnobTol] = @GnobTol, [ShrqTol] = @ShrqTol, [GrbTol] = @GrbTol, [Mesah] = @Mesah, [Nots] = @Nots, [AdresA] = @AdresA, [AdresE] = @AdresE, [AqarNamE] = @AqarNamE, [CountryID] = @CountryID, [CityID] = @CityID, [AqarAge] = @AqarAge, [LinkLoction] = @LinkLoction, [CarStop] = @CarStop, [TashtebTyp] = @TashtebTyp, [Masad] = @Masad, [Takeef] = @Takeef, [ShaqaAdd] = @ShaqaAdd, [RomAdd] = @RomAdd, [MahlAdd] = @MahlAdd, [TawbkAdd] = @TawbkAdd, [AqarGhrd] = @AqarGhrd WHERE [AqarID] = @AqarID');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_SET_Aqar_Aqar', '@OldNam, @NewNam', 'UPDATE [Aqar] SET [AqarNamA] = @NewNam WHERE [AqarNamA] = @OldNam');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_SET_Som_Aqar', '@OldNam, @NewNam', 'UPDATE [Dofat] SET [AqarNamA] = @NewNam WHERE [AqarNamA] = @OldNam');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_SET_MalK_Aqar', '@OldNam, @NewNam', 'UPDATE [Motakhrat] SET [AqarNamA] = @NewNam WHERE [AqarNamA] = @OldNam');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_SET_Shk_Aqar', '@OldNam, @NewNam', 'UPDATE [Shaqaqe] SET [AqarNam] = @NewNam WHERE [AqarNam] = @OldNam');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('COA_SET_Waheb', '@OldNam, @NewNam', 'UPDATE [Snd_Kabd] SET [AqarNamA] = @NewNam WHERE [AqarNamA] = @OldNam');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('Coa_NewShkNO', '@AmaerID, @SakKerok, @BranchID, @AqarNo, @AqarTyp, @AqarStat, @Waghh, @TashtebTyp, @Moagrah, @Takeef', 'INSERT INTO [Shaqaqe] ([AmaerID], [SakKerok], [BranchID], [AqarNo], [AqarTyp], [AqarStat], [Waghh], [TashtebTyp], [Moagrah], [Takeef]) VALUES (@AmaerID, @SakKerok, @BranchID, @AqarNo, @AqarTyp, @AqarStat, @Waghh, @TashtebTyp, @Moagrah, @Takeef)');
INSERT INTO [SysProcedures] ([Name], [Params], [Body]) VALUES ('CoOwner35_GetRowById', '@DofatID', 'SELECT [AmelID] AS [intgr], [AmelNo] AS [Cust_No], [AmelNamA] AS [CusANam], [MalkID] AS [BrosID], [MalkNo] AS [Bros_No], [MalkNamA] AS [BrosANam], [AqarID] AS [Prop_No], [AqarNo] AS [PrpNo], [AqarNamA] AS [PrpBrosANam], [Typ] AS [TypID] FROM [Dofat] WHERE [DofatID] = @DofatID');

-- The first account. Usrs keeps the password as GMD5 (lower-case hex MD5) of "admin"; User_Pw as typed.
INSERT INTO [Usrs] ([UserID], [UserCod], [InvTemp_Sh], [UsrNam], [Passw], [BrNchCode], [PersonNam], [PermissionTx], [NoActive]) VALUES (1, 1, 1, 'admin', '21232f297a57a5a743894a0e4a801fc3', '', 'admin', 'HOME:1,CALL:1,MAPB:1', 0);
INSERT INTO [User_Pw] ([UserID], [UserNam], [UserName], [Code], [UserCod], [PassWrd], [PersonNamA], [Permission], [NoActive], [ErrLogin]) VALUES (1, 'admin', 'admin', 1, 1, 'admin', 'admin', 'HOME:1,CALL:1,MAPB:1', 0, 0);
INSERT INTO [Branch] ([Branch_ID], [ID], [Brnch_No], [Brnch_BosNam]) VALUES (1, 1, '1', 'admin');
