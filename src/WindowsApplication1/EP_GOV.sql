-- EP_GOV: one table per entity of DataClasses1DataContext, columns as the Column attributes map them.
CREATE TABLE [dbo].[ActivityType] (
    [ID_ActivityType] varchar(2) NOT NULL,
    [ActivityType] varchar(100) NOT NULL,
    PRIMARY KEY ([ID_ActivityType])
);

CREATE TABLE [dbo].[Cities] (
    [UID] int IDENTITY(1,1) NOT NULL,
    [ID_ZippCode_TCity] int NULL,
    [City] varchar(50) NULL,
    [ID_State_TCity] int NULL,
    PRIMARY KEY ([UID])
);

CREATE TABLE [dbo].[Employers] (
    [ID_Employer] int NOT NULL,
    [Name] varchar(250) NOT NULL,
    [Streat] varchar(100) NOT NULL,
    [HouseNo] varchar(50) NOT NULL,
    [UID_CityTEmployers] int NOT NULL,
    [ID_ActivityTypeTEmployers] varchar(2) NOT NULL,
    [ID_StateTEmployers] int NOT NULL,
    [AnticipatedGroosIncome] int NOT NULL,
    [WorkLoad] varchar(20) NOT NULL,
    [IdentificationNo] varchar(35) NOT NULL,
    [VariableSymbol] varchar(8) NULL,
    [StartDate] varchar(15) NOT NULL,
    [StopDate] varchar(15) NOT NULL,
    PRIMARY KEY ([ID_Employer], [IdentificationNo])
);

CREATE TABLE [dbo].[IncomeType] (
    [ID_IncomeType] varchar(2) NOT NULL,
    [IncomeType] varchar(50) NULL,
    PRIMARY KEY ([ID_IncomeType])
);

CREATE TABLE [dbo].[InsuranceCompany] (
    [ID_InsuranceCompany] int NOT NULL,
    [Name] varchar(100) NOT NULL,
    [Street] varchar(48) NOT NULL,
    [HouseNo] varchar(8) NOT NULL,
    [UID_CityTInsurenceCompany] int NOT NULL,
    PRIMARY KEY ([ID_InsuranceCompany])
);

CREATE TABLE [dbo].[MaritalStatuss] (
    [ID_MaritalStatus] int NOT NULL,
    [MaritalStatus] varchar(20) NULL,
    PRIMARY KEY ([ID_MaritalStatus])
);

CREATE TABLE [dbo].[OSSZ] (
    [ID_OSSZ] int NOT NULL,
    [Name] varchar(200) NOT NULL,
    PRIMARY KEY ([ID_OSSZ])
);

CREATE TABLE [dbo].[PKNP] (
    [ID_PKNP] int NOT NULL,
    [ID_PKNPTypeTPKNP] int NOT NULL,
    [AddendaCount] int NOT NULL,
    [Date] varchar(12) NOT NULL,
    [ID_EmployerTPKNP] int NOT NULL,
    [ID_EmployeTPKNP] int NOT NULL,
    [ID_InsurenceCompanyTPKNP] int NULL,
    [ID_OSSZTPKNP] int NOT NULL,
    PRIMARY KEY ([ID_PKNP])
);

CREATE TABLE [dbo].[PKNPType] (
    [ID_PKNPType] int NOT NULL,
    [PKNPType] varchar(20) NOT NULL,
    PRIMARY KEY ([ID_PKNPType])
);

CREATE TABLE [dbo].[Sex] (
    [ID_Sex] varchar(1) NOT NULL,
    [Sex] varchar(50) NOT NULL,
    PRIMARY KEY ([ID_Sex])
);

CREATE TABLE [dbo].[States] (
    [ID_State] int NOT NULL,
    [State] varchar(50) NULL,
    [code_state] varchar(3) NULL,
    PRIMARY KEY ([ID_State])
);

CREATE TABLE [dbo].[ZippCodes] (
    [ID_ZippCode] int NOT NULL,
    [ZippCode] int NULL,
    PRIMARY KEY ([ID_ZippCode])
);

CREATE TABLE [dbo].[Employes] (
    [ID_Employe] int NOT NULL,
    [UID_CityTEmployes] int NOT NULL,
    [UID_CityBirthPlaceTEmployes] int NOT NULL,
    [UID_City2TEmployes] int NOT NULL,
    [ID_IncomeTypeTEmployes] varchar(2) NOT NULL,
    [ID_InsuranceCompanyTEmployes] int NOT NULL,
    [ID_MaritalStatusTEmployes] int NOT NULL,
    [ID_SexTEmployes] varchar(1) NOT NULL,
    [ID_State] int NOT NULL,
    [Citizenship] int NOT NULL,
    PRIMARY KEY ([ID_Employe])
);
