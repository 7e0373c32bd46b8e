-- WELDEFEN.mdb: the schema of the typed DataSet WELDEFENDataSet (WELDEFENDataSet*.vb), as a SQLite database the build makes
-- with sqlite3. Names, keys and text sizes are the DataSet's; Jet Memo text (MaxLength 536870910) is MEMO.
-- Text compares without regard to case, as Jet does.

CREATE TABLE accountnames (
    accountname TEXT(50) COLLATE NOCASE NOT NULL,
    pass TEXT(15) COLLATE NOCASE,
    level INTEGER,
    personsname TEXT(50) COLLATE NOCASE,
    lastlog DATETIME,
    k9 TEXT(25) COLLATE NOCASE,
    teamtype TEXT(25) COLLATE NOCASE,
    PRIMARY KEY (accountname)
);
CREATE TABLE activitycodes (
    ACT_Type TEXT(50) COLLATE NOCASE NOT NULL,
    ACT_IsNew BIT,
    ACT_Stamp DATETIME,
    PRIMARY KEY (ACT_Type)
);
CREATE TABLE AgencyInfo (
    AGY_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    AGY_AgencyName TEXT(50) COLLATE NOCASE,
    AGY_Address1 TEXT(100) COLLATE NOCASE,
    AGY_URL TEXT(50) COLLATE NOCASE,
    AGY_Email TEXT(50) COLLATE NOCASE,
    AGY_Phone TEXT(20) COLLATE NOCASE,
    AGY_FAX TEXT(20) COLLATE NOCASE,
    AGY_Administrator TEXT(50) COLLATE NOCASE,
    AGY_REG1 TEXT(50) COLLATE NOCASE,
    AGY_REG2 TEXT(50) COLLATE NOCASE,
    AGY_REG3 TEXT(50) COLLATE NOCASE,
    AGY_REG4 TEXT(50) COLLATE NOCASE,
    AGY_REG5 TEXT(50) COLLATE NOCASE,
    AGY_CurrentDate DATETIME,
    AGY_Registered TEXT(10) COLLATE NOCASE,
    AGY_Uses REAL,
    AGY_BudgetYR TEXT(50) COLLATE NOCASE,
    AGY_Pref1 TEXT(255) COLLATE NOCASE,
    AGY_Pref2 TEXT(50) COLLATE NOCASE,
    AGY_Pref3 TEXT(50) COLLATE NOCASE,
    AGY_Pref4 TEXT(50) COLLATE NOCASE,
    AGY_TempRegDate DATETIME,
    AGY_FinalREG TEXT(50) COLLATE NOCASE,
    AGY_BudgStart DATETIME,
    AGY_BudgEnd DATETIME,
    AGY_BAKPathName TEXT(255) COLLATE NOCASE
);
CREATE TABLE aidtypes (
    Aidtype_ID TEXT(50) COLLATE NOCASE NOT NULL,
    aidtype TEXT(25) COLLATE NOCASE,
    Aidtype_IsNew BIT,
    Aidtype_Stamp DATETIME,
    PRIMARY KEY (Aidtype_ID)
);
CREATE TABLE certs (
    Cert_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Cert_Org TEXT(50) COLLATE NOCASE,
    Cert_Date DATETIME,
    Cert_Exp DATETIME,
    Cert_K9name TEXT(25) COLLATE NOCASE,
    Cert_Handler TEXT(50) COLLATE NOCASE,
    Cert_Loc TEXT(50) COLLATE NOCASE,
    Cert_Status TEXT(15) COLLATE NOCASE,
    Cert_Team TEXT(50) COLLATE NOCASE,
    Cert_For TEXT(50) COLLATE NOCASE,
    Cert_IsNew BIT,
    Cert_Stamp DATETIME,
    PRIMARY KEY (Cert_ID)
);
CREATE TABLE certtypes (
    CertType_ID TEXT(50) COLLATE NOCASE NOT NULL,
    CertType_Type TEXT(50) COLLATE NOCASE,
    Cert_ID TEXT(50) COLLATE NOCASE,
    CertType_IsNew BIT,
    CertType_Stamp DATETIME,
    PRIMARY KEY (CertType_ID)
);
CREATE TABLE Contactkeyword (
    keyword TEXT(50) COLLATE NOCASE NOT NULL,
    ContKey_IsNew BIT,
    ContKey_Stamp TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (keyword)
);
CREATE TABLE contacts (
    Contact_Name TEXT(50) COLLATE NOCASE NOT NULL,
    Contact_HomePhone TEXT(50) COLLATE NOCASE,
    Contact_WorkPhone TEXT(50) COLLATE NOCASE,
    Contact_Cell TEXT(50) COLLATE NOCASE,
    Contact_Fax TEXT(50) COLLATE NOCASE,
    Contact_Keyword TEXT(50) COLLATE NOCASE,
    Contact_Address TEXT(50) COLLATE NOCASE,
    Contact_City TEXT(50) COLLATE NOCASE,
    Contact_State TEXT(50) COLLATE NOCASE,
    Contact_Zip TEXT(50) COLLATE NOCASE,
    Contact_Notes MEMO COLLATE NOCASE,
    Contact_Cname1 TEXT(50) COLLATE NOCASE,
    Contact_Cname2 TEXT(50) COLLATE NOCASE,
    Contact_Handler TEXT(50) COLLATE NOCASE,
    Contact_Email TEXT(50) COLLATE NOCASE,
    Contact_IsNew BIT,
    Contact_Stamp DATETIME,
    PRIMARY KEY (Contact_Name)
);
CREATE TABLE districts (
    districtID TEXT(50) COLLATE NOCASE NOT NULL,
    districtexpl TEXT(50) COLLATE NOCASE,
    Dist_IsNew BIT,
    Dist_Stamp DATETIME,
    PRIMARY KEY (districtID)
);
CREATE TABLE groundcond (
    Ground_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Ground_Condition TEXT(50) COLLATE NOCASE,
    Ground_IsNew BIT,
    Ground_Stamp DATETIME,
    PRIMARY KEY (Ground_ID)
);
CREATE TABLE handlerinfo (
    Handler_Info TEXT(50) COLLATE NOCASE NOT NULL,
    Handler_Badge TEXT(50) COLLATE NOCASE,
    Handler_Rank TEXT(50) COLLATE NOCASE,
    Handler_DOB DATETIME,
    Handler_SSN TEXT(50) COLLATE NOCASE,
    Handler_StartDate DATETIME,
    Handler_Pic BLOB,
    Handler_Hphone TEXT(50) COLLATE NOCASE,
    Handler_IsOfficer BIT,
    Handler_CertState TEXT(75) COLLATE NOCASE,
    Handler_Address TEXT(50) COLLATE NOCASE,
    Handler_City TEXT(50) COLLATE NOCASE,
    Handler_PagerNum TEXT(50) COLLATE NOCASE,
    Handler_PagerID TEXT(50) COLLATE NOCASE,
    Handler_District TEXT(50) COLLATE NOCASE,
    Handler_Wphone TEXT(50) COLLATE NOCASE,
    Handler_Jurisdiction TEXT(50) COLLATE NOCASE,
    Handler_WorkCity TEXT(50) COLLATE NOCASE,
    Handler_Wstate TEXT(50) COLLATE NOCASE,
    Handler_EmergContact TEXT(50) COLLATE NOCASE,
    Handler_ContactPhone TEXT(50) COLLATE NOCASE,
    Handler_Cell TEXT(50) COLLATE NOCASE,
    Acct_Pass TEXT(50) COLLATE NOCASE,
    Acct_Username TEXT(50) COLLATE NOCASE,
    Acct_Level TEXT(50) COLLATE NOCASE,
    Handler_DefaultK9 TEXT(50) COLLATE NOCASE,
    Handler_LastLog DATETIME,
    PRIMARY KEY (Handler_Info)
);
CREATE TABLE hideloc (
    hidelocsel TEXT(50) COLLATE NOCASE NOT NULL,
    HideLoc_IsNew BIT,
    HideLoc_Stamp DATETIME,
    PRIMARY KEY (hidelocsel)
);
CREATE TABLE k9info (
    K9_Name TEXT(50) COLLATE NOCASE NOT NULL,
    K9_Type TEXT(50) COLLATE NOCASE,
    K9_KennelName TEXT(50) COLLATE NOCASE,
    K9_DOB DATETIME,
    K9_IDnum TEXT(50) COLLATE NOCASE,
    K9_POB TEXT(50) COLLATE NOCASE,
    K9_Trainer TEXT(50) COLLATE NOCASE,
    K9_TrainerPhone TEXT(50) COLLATE NOCASE,
    K9_Allergies MEMO COLLATE NOCASE,
    K9_Pic BLOB,
    K9_StartDate DATETIME,
    K9_RetireDate DATETIME,
    K9_RtireReaseon MEMO COLLATE NOCASE,
    K9_Vet TEXT(50) COLLATE NOCASE,
    K9_VetPhone TEXT(50) COLLATE NOCASE,
    K9_Notes MEMO COLLATE NOCASE,
    K9_Fixed BIT,
    K9_Active TEXT(50) COLLATE NOCASE,
    K9_Gender TEXT(50) COLLATE NOCASE,
    K9Info_TypeTraining TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (K9_Name)
);
CREATE TABLE resumeentries (
    Resume_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Resume_Date DATETIME,
    Resume_Title TEXT(50) COLLATE NOCASE,
    Resume_Entry MEMO COLLATE NOCASE,
    Resume_Handler TEXT(50) COLLATE NOCASE,
    Resume_K9 TEXT(50) COLLATE NOCASE,
    Resume_IsNew BIT,
    Resume_Stamp DATETIME,
    PRIMARY KEY (Resume_ID)
);
CREATE TABLE sessiontype (
    sessiontype TEXT(50) COLLATE NOCASE NOT NULL,
    Session_IsNew BIT,
    Session_Stamp DATETIME,
    PRIMARY KEY (sessiontype)
);
CREATE TABLE statetable (
    abbreviation TEXT(2) COLLATE NOCASE NOT NULL,
    Statename TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (abbreviation)
);
CREATE TABLE suspects (
    SUS_ID TEXT(50) COLLATE NOCASE NOT NULL,
    SUS_Last TEXT(35) COLLATE NOCASE,
    SUS_First TEXT(35) COLLATE NOCASE,
    SUS_Middle TEXT(35) COLLATE NOCASE,
    SUS_DOB DATETIME,
    SUS_SSN TEXT(11) COLLATE NOCASE,
    SUS_HGT TEXT(8) COLLATE NOCASE,
    SUS_WGT TEXT(4) COLLATE NOCASE,
    SUS_Address TEXT(50) COLLATE NOCASE,
    SUS_JailedAt TEXT(50) COLLATE NOCASE,
    SUS_City TEXT(50) COLLATE NOCASE,
    SUS_State TEXT(2) COLLATE NOCASE,
    SUS_Zip TEXT(10) COLLATE NOCASE,
    SUS_Phone TEXT(18) COLLATE NOCASE,
    USE_ID TEXT(50) COLLATE NOCASE,
    SUS_Arrested TEXT(3) COLLATE NOCASE,
    SUS_Charges TEXT(255) COLLATE NOCASE,
    SUS_DateOfOcc DATETIME,
    SUS_HasParent BIT,
    SUS_IsNew BIT,
    SUS_Stamp DATETIME,
    SUS_Type TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (SUS_ID)
);
CREATE TABLE teamtypes (
    Teamtype TEXT(50) COLLATE NOCASE NOT NULL,
    PRIMARY KEY (Teamtype)
);
CREATE TABLE trainingacts (
    TngAct_ID TEXT(50) COLLATE NOCASE NOT NULL,
    TNG_ID TEXT(50) COLLATE NOCASE,
    TngAct_Type TEXT(40) COLLATE NOCASE,
    TngAct_Amount INTEGER,
    TngAct_Unit TEXT(50) COLLATE NOCASE,
    TngAct_Date DATETIME,
    TngAct_Wgt DECIMAL,
    TngAct_WgtUnit TEXT(20) COLLATE NOCASE,
    TngAct_WgtLbs DECIMAL,
    TngAct_BakeTime TEXT(50) COLLATE NOCASE,
    TngAct_Located BIT,
    TngAct_Released BIT,
    TngAct_EngProperly TEXT(35) COLLATE NOCASE,
    TngAct_HideLoc TEXT(50) COLLATE NOCASE,
    TngAct_NarcLoc TEXT(50) COLLATE NOCASE,
    TngAct_Performance TEXT(50) COLLATE NOCASE,
    TngAct_Hgt TEXT(20) COLLATE NOCASE,
    TngAct_Depth TEXT(20) COLLATE NOCASE,
    TngAct_Note MEMO COLLATE NOCASE,
    TngAct_HasParent BIT,
    TngAct_IsNew BIT,
    TngAct_Stamp DATETIME,
    TngAct_SearchEval INTEGER,
    TngAct_IndicateEval INTEGER,
    TngAct_DifficultyEval INTEGER,
    TngAct_TrackDistFt DECIMAL,
    TngAct_TrackScentItemUsed BIT,
    TngAct_TrackScentItem TEXT(50) COLLATE NOCASE,
    TngAct_DistractionExpl TEXT(50) COLLATE NOCASE,
    TngAct_TrackDistType TEXT(25) COLLATE NOCASE,
    TngAct_TrackDistCommon TEXT(15) COLLATE NOCASE,
    PRIMARY KEY (TngAct_ID)
);
CREATE TABLE trainingaids (
    TngAids_ID TEXT(50) COLLATE NOCASE NOT NULL,
    TngAids_Type TEXT(50) COLLATE NOCASE,
    TngAids_Wgt DECIMAL,
    TngAids_ContainerWgt DECIMAL,
    TngAids_DateRec DATETIME,
    TngAids_RecFrom TEXT(50) COLLATE NOCASE,
    TngAids_OrigCaseNum TEXT(50) COLLATE NOCASE,
    TngAids_AssnTo TEXT(50) COLLATE NOCASE,
    TngAids_AssDate TEXT(50) COLLATE NOCASE,
    TngAids_FinWgt DECIMAL,
    TngAids_DateRet DATETIME,
    TngAids_RetTo TEXT(50) COLLATE NOCASE,
    TngAids_ContainerType TEXT(50) COLLATE NOCASE,
    TngAids_WgtUnit TEXT(50) COLLATE NOCASE,
    TngAids_ContWgtUnit TEXT(50) COLLATE NOCASE,
    TngAids_Active TEXT(50) COLLATE NOCASE,
    extra1 TEXT(50) COLLATE NOCASE,
    extra2 TEXT(50) COLLATE NOCASE,
    TngAids_IsNew BIT,
    TngAids_Stamp DATETIME,
    PRIMARY KEY (TngAids_ID)
);
CREATE TABLE trainingtypes (
    TngTypes_Type TEXT(50) COLLATE NOCASE NOT NULL,
    TngTypes_Expl TEXT(50) COLLATE NOCASE,
    TngTypes_NarcBite TEXT(50) COLLATE NOCASE,
    TngTypes_IsNew BIT,
    TngTypes_Stamp DATETIME,
    PRIMARY KEY (TngTypes_Type)
);
CREATE TABLE trainsched (
    trainschedID TEXT(50) COLLATE NOCASE NOT NULL,
    traindate DATETIME,
    trainheader TEXT(50) COLLATE NOCASE,
    trainexp TEXT(50) COLLATE NOCASE,
    trainmand TEXT(50) COLLATE NOCASE,
    trainspons TEXT(50) COLLATE NOCASE,
    trainstarttime DATETIME,
    trainendtime DATETIME,
    TngSched_IsNew BIT,
    TngSched_Stamp DATETIME,
    PRIMARY KEY (trainschedID)
);
CREATE TABLE treatmenttypes (
    TreatTypes_Type TEXT(50) COLLATE NOCASE NOT NULL,
    TreatTypes_Expl TEXT(50) COLLATE NOCASE,
    TreatTypes_IsNew BIT,
    TreatTypes_Stamp DATETIME,
    PRIMARY KEY (TreatTypes_Type)
);
CREATE TABLE Unittable (
    unittype TEXT(50) COLLATE NOCASE NOT NULL,
    Unit_IsNew BIT,
    Unit_Stamp DATETIME,
    PRIMARY KEY (unittype)
);
CREATE TABLE UOF (
    UOF_ID TEXT(50) COLLATE NOCASE NOT NULL,
    UOF_Type TEXT(50) COLLATE NOCASE,
    UOF_RptDate DATETIME,
    UOF_OccDate DATETIME,
    UOF_OccTime DATETIME,
    UOF_Loc TEXT(100) COLLATE NOCASE,
    UOF_CaseID TEXT(50) COLLATE NOCASE,
    UOF_ImmSup TEXT(50) COLLATE NOCASE,
    UOF_Subject TEXT(50) COLLATE NOCASE,
    UOF_SubjDOB DATETIME,
    UOF_SubjAge INTEGER,
    UOF_SubjSoc TEXT(50) COLLATE NOCASE,
    UOF_SubjAddress TEXT(100) COLLATE NOCASE,
    UOF_SubjCity TEXT(50) COLLATE NOCASE,
    UOF_SubjState TEXT(50) COLLATE NOCASE,
    UOF_SubjZip TEXT(50) COLLATE NOCASE,
    UOF_SubjPhone TEXT(50) COLLATE NOCASE,
    UOF_SubjGender TEXT(50) COLLATE NOCASE,
    UOF_VisInjury TEXT(50) COLLATE NOCASE,
    UOF_Examined TEXT(50) COLLATE NOCASE,
    UOF_ReqTreatment TEXT(50) COLLATE NOCASE,
    UOF_TreatmentExpl MEMO COLLATE NOCASE,
    UOF_Physician TEXT(50) COLLATE NOCASE,
    UOF_ExamLoc TEXT(50) COLLATE NOCASE,
    UOF_ExamTime DATETIME,
    UOF_SubjActions MEMO COLLATE NOCASE,
    UOF_ApprOffLeash TEXT(50) COLLATE NOCASE,
    UOF_ContOnLeash TEXT(50) COLLATE NOCASE,
    UOF_VerbalGiven TEXT(50) COLLATE NOCASE,
    UOF_ReasonNoVerbal MEMO COLLATE NOCASE,
    UOF_NumOfBites TEXT(50) COLLATE NOCASE,
    UOF_K9Obeyed TEXT(50) COLLATE NOCASE,
    UOF_K9Assaulted TEXT(50) COLLATE NOCASE,
    UOF_K9Injured TEXT(50) COLLATE NOCASE,
    UOF_K9Injuries MEMO COLLATE NOCASE,
    UOF_K9TreatCost DECIMAL,
    UOF_Narrative MEMO COLLATE NOCASE,
    UOF_K9 TEXT(50) COLLATE NOCASE,
    UOF_Handler TEXT(50) COLLATE NOCASE,
    UOF_Badge TEXT(50) COLLATE NOCASE,
    UOF_ReviewBy TEXT(50) COLLATE NOCASE,
    UOF_RevDate DATETIME,
    UOF_Vet TEXT(50) COLLATE NOCASE,
    UOF_WaiveTreatment TEXT(50) COLLATE NOCASE,
    USE_ID TEXT(50) COLLATE NOCASE,
    UOF_IsNew BIT,
    UOF_Stamp DATETIME,
    PRIMARY KEY (UOF_ID)
);
CREATE TABLE UOFofficers (
    UOFoff_ID TEXT(50) COLLATE NOCASE NOT NULL,
    UOFoff_Name TEXT(50) COLLATE NOCASE,
    UOF_ID TEXT(50) COLLATE NOCASE,
    UOFoff_HasParent BIT,
    UOFoff_IsNew BIT,
    UOFoff_Stamp DATETIME,
    PRIMARY KEY (UOFoff_ID)
);
CREATE TABLE usageacts (
    UseAct_ID TEXT(50) COLLATE NOCASE NOT NULL,
    USE_ID TEXT(50) COLLATE NOCASE,
    UseAct_Type TEXT(50) COLLATE NOCASE,
    UseAct_Notes TEXT(150) COLLATE NOCASE,
    UseAct_Date DATETIME,
    UseAct_Count INTEGER,
    UseAct_Wgt DECIMAL,
    UseAct_WgtUnit TEXT(20) COLLATE NOCASE,
    UseAct_WgtLbs DECIMAL,
    UseAct_Value DECIMAL,
    UseAct_JailLoc TEXT(50) COLLATE NOCASE,
    UseAct_LocType TEXT(30) COLLATE NOCASE,
    UseAct_FindType TEXT(30) COLLATE NOCASE,
    UseAct_PropertyNum TEXT(50) COLLATE NOCASE,
    UseAct_Amount INTEGER,
    UseAct_ProperRelease BIT,
    UseAct_HasParent BIT,
    UseAct_IsNew BIT,
    UseAct_Stamp DATETIME,
    UseAct_SearchEval INTEGER,
    UseAct_IndicateEval INTEGER,
    UseAct_DifficultyEval INTEGER,
    UseAct_TrackDistFt DECIMAL,
    UseAct_TrackScentItemUsed BIT,
    UseAct_TrackScentItem TEXT(50) COLLATE NOCASE,
    UseAct_TrackDistType TEXT(25) COLLATE NOCASE,
    UseAct_TrackDistCommon TEXT(15) COLLATE NOCASE,
    PRIMARY KEY (UseAct_ID)
);
CREATE TABLE usagefindtypes (
    findtype TEXT(50) COLLATE NOCASE NOT NULL,
    UseFindType_IsNew BIT,
    UseFindType_Stamp DATETIME,
    PRIMARY KEY (findtype)
);
CREATE TABLE usagetypes (
    UseType_Type TEXT(50) COLLATE NOCASE NOT NULL,
    UseType_Expl TEXT(50) COLLATE NOCASE,
    UseType_IsNew BIT,
    UseType_Stamp DATETIME,
    PRIMARY KEY (UseType_Type)
);
CREATE TABLE vehicles (
    VEH_ID TEXT(50) COLLATE NOCASE NOT NULL,
    USE_ID TEXT(50) COLLATE NOCASE,
    VEH_Owner TEXT(25) COLLATE NOCASE,
    VEH_OtherOperator TEXT(25) COLLATE NOCASE,
    VEH_LICnum TEXT(15) COLLATE NOCASE,
    VEH_LICstate TEXT(2) COLLATE NOCASE,
    VEH_LICyear TEXT(4) COLLATE NOCASE,
    VEH_LICtype TEXT(20) COLLATE NOCASE,
    VEH_Year TEXT(4) COLLATE NOCASE,
    VEH_Make TEXT(50) COLLATE NOCASE,
    VEH_Model TEXT(50) COLLATE NOCASE,
    VEH_Style TEXT(20) COLLATE NOCASE,
    VEH_VIN TEXT(18) COLLATE NOCASE,
    VEH_Color1 TEXT(10) COLLATE NOCASE,
    VEH_Color2 TEXT(10) COLLATE NOCASE,
    VEH_HasParent BIT,
    VEH_IsNew BIT,
    VEH_Stamp DATETIME,
    PRIMARY KEY (VEH_ID)
);
CREATE TABLE vettreatment (
    VetRecord_ID TEXT(50) COLLATE NOCASE NOT NULL,
    VetRecord_K9 TEXT(50) COLLATE NOCASE,
    VetRecord_Date DATETIME,
    VetRecord_Type TEXT(50) COLLATE NOCASE,
    VetRecord_Meds TEXT(255) COLLATE NOCASE,
    VetRecord_ExpRecExists BIT,
    VetRecord_Notes MEMO COLLATE NOCASE,
    VetRecord_Instr MEMO COLLATE NOCASE,
    VetRecord_ExpenseId TEXT(50) COLLATE NOCASE,
    VetRecord_Handler TEXT(50) COLLATE NOCASE,
    VetRecord_NextVisit DATETIME,
    VetRecord_Vet TEXT(50) COLLATE NOCASE,
    Vet_IsNew BIT,
    Vet_Stamp DATETIME,
    PRIMARY KEY (VetRecord_ID)
);
CREATE TABLE weather (
    weatherID TEXT(50) COLLATE NOCASE NOT NULL,
    weathercond TEXT(50) COLLATE NOCASE,
    Weather_IsNew BIT,
    Weather_Stamp DATETIME,
    PRIMARY KEY (weatherID)
);
CREATE TABLE wgtunits (
    wgtunit TEXT(50) COLLATE NOCASE NOT NULL,
    wgtexpl TEXT(50) COLLATE NOCASE,
    PRIMARY KEY (wgtunit)
);
CREATE TABLE USEMain (
    USE_ID TEXT(50) COLLATE NOCASE NOT NULL,
    USE_AgyNum TEXT(25) COLLATE NOCASE,
    USE_Date DATETIME,
    USE_LocAddress TEXT(50) COLLATE NOCASE,
    USE_LocCity TEXT(50) COLLATE NOCASE,
    USE_District TEXT(40) COLLATE NOCASE,
    USE_Type TEXT(40) COLLATE NOCASE,
    USE_DepartTime DATETIME,
    USE_ArriveTime DATETIME,
    USE_ClearTime DATETIME,
    USE_TotTime DECIMAL,
    USE_ReqOfficer TEXT(50) COLLATE NOCASE,
    USE_ReqAgy TEXT(50) COLLATE NOCASE,
    USE_ReqFor TEXT(50) COLLATE NOCASE,
    USE_Handler TEXT(35) COLLATE NOCASE,
    USE_K9 TEXT(35) COLLATE NOCASE,
    USE_Count INTEGER,
    USE_BegMiles INTEGER,
    USE_EndMiles INTEGER,
    USE_TotMiles INTEGER,
    USE_Team TEXT(50) COLLATE NOCASE,
    USE_UOF TEXT(3) COLLATE NOCASE,
    USE_ReqMethod TEXT(25) COLLATE NOCASE,
    USE_Callout BIT,
    USE_Warrant TEXT(3) COLLATE NOCASE,
    USE_WarrantNum TEXT(25) COLLATE NOCASE,
    USE_WarrantByk9 BIT,
    USE_DutyStat TEXT(25) COLLATE NOCASE,
    USE_GroundCond TEXT(50) COLLATE NOCASE,
    USE_Weather1 TEXT(50) COLLATE NOCASE,
    USE_Weather2 TEXT(50) COLLATE NOCASE,
    USE_Temp TEXT(10) COLLATE NOCASE,
    USE_Wind TEXT(8) COLLATE NOCASE,
    USE_Arrests TEXT(3) COLLATE NOCASE,
    USE_NumArrests INTEGER,
    USE_CompTime DECIMAL,
    USE_UnCompTime DECIMAL,
    USE_Narrative MEMO COLLATE NOCASE,
    USE_ActPresent BIT,
    USE_IsNew BIT,
    USE_Stamp DATETIME,
    PRIMARY KEY (USE_ID)
);
CREATE TABLE aggressacts (
    aggressionaction TEXT(50) COLLATE NOCASE NOT NULL,
    AgActs_IsNew BIT,
    AgActs_Stamp DATETIME,
    PRIMARY KEY (aggressionaction)
);
CREATE TABLE training (
    TNG_ID TEXT(50) COLLATE NOCASE NOT NULL,
    TNG_Date DATETIME,
    TNG_Start DATETIME,
    TNG_Finish DATETIME,
    TNG_TotalTime DECIMAL,
    TNG_Handler TEXT(50) COLLATE NOCASE,
    TNG_K9 TEXT(35) COLLATE NOCASE,
    TNG_Location TEXT(100) COLLATE NOCASE,
    TNG_City TEXT(50) COLLATE NOCASE,
    TNG_District TEXT(40) COLLATE NOCASE,
    TNG_Summary MEMO COLLATE NOCASE,
    TNG_HandlerComments MEMO COLLATE NOCASE,
    TNG_Count INTEGER,
    TNG_TeamType TEXT(25) COLLATE NOCASE,
    TNG_StartMiles INTEGER,
    TNG_EndMiles INTEGER,
    TNG_TotalMiles INTEGER,
    TNG_GroundCond TEXT(35) COLLATE NOCASE,
    TNG_Weather1 TEXT(25) COLLATE NOCASE,
    TNG_Weather2 TEXT(25) COLLATE NOCASE,
    TNG_Temp INTEGER,
    TNG_WindDir TEXT(10) COLLATE NOCASE,
    TNG_DutyStat INTEGER,
    TNG_HandlerTraining BIT,
    TNG_Type TEXT(50) COLLATE NOCASE,
    TNG_TeamID TEXT(35) COLLATE NOCASE,
    TNG_CompTime DECIMAL,
    TNG_NonComp DECIMAL,
    TNG_ClassName TEXT(50) COLLATE NOCASE,
    TNG_Classinfo MEMO COLLATE NOCASE,
    TNG_ClassToResume BIT,
    TNG_AgyNumber TEXT(20) COLLATE NOCASE,
    TNG_ActPresent BIT,
    TNG_IsNew BIT,
    TNG_Stamp DATETIME,
    PRIMARY KEY (TNG_ID)
);
CREATE TABLE PicInfo (
    Pic_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Pic_Name TEXT(50) COLLATE NOCASE,
    Pic_Process TEXT(50) COLLATE NOCASE,
    Pic_Description TEXT(50) COLLATE NOCASE,
    Pic_Author TEXT(50) COLLATE NOCASE,
    Pic_Date DATETIME,
    Pic_Keyword TEXT(50) COLLATE NOCASE,
    Pic_Misc TEXT(50) COLLATE NOCASE,
    Pic_FileType TEXT(8) COLLATE NOCASE,
    PRIMARY KEY (Pic_ID)
);
CREATE TABLE Bolo (
    Bolo_ID TEXT(50) COLLATE NOCASE NOT NULL,
    Bolo_Name TEXT(120) COLLATE NOCASE,
    Bolo_DOB DATETIME,
    Bolo_SSN TEXT(11) COLLATE NOCASE,
    Bolo_Gender TEXT(1) COLLATE NOCASE,
    Bolo_Race TEXT(20) COLLATE NOCASE,
    Bolo_Hgt TEXT(5) COLLATE NOCASE,
    Bolo_Wgt TEXT(5) COLLATE NOCASE,
    Bolo_EyeColor TEXT(7) COLLATE NOCASE,
    Bolo_HairColor TEXT(7) COLLATE NOCASE,
    BoloVeh_ID TEXT(50) COLLATE NOCASE,
    Bolo_Reason TEXT(50) COLLATE NOCASE,
    Bolo_Notes TEXT(255) COLLATE NOCASE,
    PRIMARY KEY (Bolo_ID)
);
CREATE TABLE BoloVeh (
    BoloVeh_ID TEXT(50) COLLATE NOCASE NOT NULL,
    BoloVeh_LICnum TEXT(50) COLLATE NOCASE,
    BoloVeh_LICstate TEXT(50) COLLATE NOCASE,
    BoloVeh_VEHyear TEXT(50) COLLATE NOCASE,
    BoloVeh_VEHmake TEXT(50) COLLATE NOCASE,
    BoloVeh_VEHmodel TEXT(50) COLLATE NOCASE,
    BoloVeh_VEHstyle TEXT(50) COLLATE NOCASE,
    BoloVeh_VIN TEXT(50) COLLATE NOCASE,
    BoloVeh_color1 TEXT(10) COLLATE NOCASE,
    BoloVeh_color2 TEXT(10) COLLATE NOCASE,
    Bolo_Id TEXT(50) COLLATE NOCASE,
    BoloVeh_Reason TEXT(50) COLLATE NOCASE,
    BoloVeh_Notes TEXT(255) COLLATE NOCASE,
    PRIMARY KEY (BoloVeh_ID)
);

-- The agency row of an unregistered copy (AgencyInfo.2.vb and AgencyInfo.3.vb blank the key fields
-- and keep the name UNREGISTERED and the level NO until a key is entered).
INSERT INTO AgencyInfo (AGY_ID, AGY_AgencyName, AGY_REG1, AGY_REG2, AGY_REG3, AGY_REG4, AGY_REG5, AGY_Registered, AGY_Uses, AGY_FinalREG)
    VALUES (1, 'UNREGISTERED', '', '', '', '', '', 'NO', 0, '');

-- The first user account (README: user admin, password 9999, level 3).
INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Administrator', 'admin', '9999', '3');
