-- Database GALNEVEX: the tables of BradeDex and of the LINQ to SQL entities, with the rows the
-- program needs to start (code lists, states, cities, a few employers, employees and foreign
-- insurers, and the gateway's error numbers).

CREATE TABLE [dbo].[ActivityType] (
    [ID_ActivityType] varchar(2) NOT NULL PRIMARY KEY,
    [ActivityType] varchar(100) NOT NULL
)
GO
CREATE TABLE [dbo].[IncomeType] (
    [ID_IncomeType] varchar(2) NOT NULL PRIMARY KEY,
    [IncomeType] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[MaritalStatuss] (
    [ID_MaritalStatus] int NOT NULL PRIMARY KEY,
    [MaritalStatus] varchar(20) NULL
)
GO
CREATE TABLE [dbo].[OSSZ] (
    [ID_OSSZ] int NOT NULL PRIMARY KEY,
    [Name] varchar(200) NOT NULL
)
GO
CREATE TABLE [dbo].[PKNPType] (
    [ID_PKNPType] int NOT NULL PRIMARY KEY,
    [PKNPType] varchar(20) NOT NULL
)
GO
CREATE TABLE [dbo].[Sex] (
    [ID_Sex] varchar(1) NOT NULL PRIMARY KEY,
    [Sex] varchar(50) NOT NULL
)
GO
CREATE TABLE [dbo].[States] (
    [ID_State] int NOT NULL PRIMARY KEY,
    [State] varchar(50) NULL,
    [code_state] varchar(3) NULL
)
GO
CREATE TABLE [dbo].[ZippCodes] (
    [ID_ZippCode] int NOT NULL PRIMARY KEY,
    [ZippCode] int NULL
)
GO
CREATE TABLE [dbo].[Cities] (
    [UID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ID_ZippCode_TCity] int NULL CONSTRAINT [FK_Cities_ZippCodes] REFERENCES [dbo].[ZippCodes] ([ID_ZippCode]),
    [City] varchar(50) NULL,
    [ID_State_TCity] int NULL CONSTRAINT [FK_Cities_States] REFERENCES [dbo].[States] ([ID_State])
)
GO
CREATE TABLE [dbo].[InsuranceCompany] (
    [ID_InsuranceCompany] int NOT NULL PRIMARY KEY,
    [Name] varchar(100) NOT NULL,
    [Street] varchar(48) NOT NULL,
    [HouseNo] varchar(8) NOT NULL,
    [UID_CityTInsurenceCompany] int NOT NULL CONSTRAINT [FK_InsuranceCompany_Cities] REFERENCES [dbo].[Cities] ([UID])
)
GO
CREATE TABLE [dbo].[Employers] (
    [ID_Employer] int NOT NULL,
    [Name] varchar(250) NOT NULL,
    [Streat] varchar(100) NOT NULL,
    [HouseNo] varchar(50) NOT NULL,
    [UID_CityTEmployers] int NOT NULL CONSTRAINT [FK_Employers_Cities] REFERENCES [dbo].[Cities] ([UID]),
    [ID_ActivityTypeTEmployers] varchar(2) NOT NULL CONSTRAINT [FK_Employers_ActivityType] REFERENCES [dbo].[ActivityType] ([ID_ActivityType]),
    [ID_StateTEmployers] int NOT NULL CONSTRAINT [FK_Employers_States] REFERENCES [dbo].[States] ([ID_State]),
    [AnticipatedGroosIncome] int NOT NULL,
    [WorkLoad] varchar(20) NOT NULL,
    [IdentificationNo] varchar(35) NOT NULL,
    [VariableSymbol] varchar(8) NULL,
    [StartDate] varchar(15) NOT NULL,
    [StopDate] varchar(15) NOT NULL,
    CONSTRAINT [PK_Employers] PRIMARY KEY ([ID_Employer], [IdentificationNo])
)
GO
CREATE TABLE [dbo].[Employes] (
    [ID_Employe] int NOT NULL,
    [LastName] varchar(35) NOT NULL,
    [FirstName] varchar(24) NOT NULL,
    [Titular] varchar(10) NULL,
    [DateOfBirth] varchar(10) NOT NULL,
    [PIN] varchar(10) NOT NULL,
    [Streat] varchar(48) NOT NULL,
    [HouseNo] varchar(8) NOT NULL,
    [UID_CityTEmployes] int NOT NULL CONSTRAINT [FK_Employes_Cities] REFERENCES [dbo].[Cities] ([UID]),
    [ID_SexTEmployes] varchar(1) NOT NULL CONSTRAINT [FK_Employes_Sex] REFERENCES [dbo].[Sex] ([ID_Sex]),
    [Surname] varchar(35) NULL,
    [ID_MaritalStatusTEmployes] int NOT NULL CONSTRAINT [FK_Employes_MaritalStatuss] REFERENCES [dbo].[MaritalStatuss] ([ID_MaritalStatus]),
    [UID_CityBirthPlaceTEmployes] int NOT NULL CONSTRAINT [FK_Employes_Cities1] REFERENCES [dbo].[Cities] ([UID]),
    [ID_State] int NOT NULL CONSTRAINT [States_Employes] REFERENCES [dbo].[States] ([ID_State]),
    [ChildrenCount] int NULL,
    [Citizenship] int NOT NULL CONSTRAINT [States_Employes1] REFERENCES [dbo].[States] ([ID_State]),
    [OtherLastName] varchar(100) NULL,
    [Street2] varchar(48) NULL,
    [HouseNo2] varchar(8) NULL,
    [UID_City2TEmployes] int NULL CONSTRAINT [FK_Employes_Cities2] REFERENCES [dbo].[Cities] ([UID]),
    [ID_IncomeTypeTEmployes] varchar(2) NOT NULL CONSTRAINT [FK_Employes_IncomeType] REFERENCES [dbo].[IncomeType] ([ID_IncomeType]),
    [StartDateIncome] varchar(12) NULL,
    [ID_InsuranceCompanyTEmployes] int NULL CONSTRAINT [FK_Employes_InsuranceCompany] REFERENCES [dbo].[InsuranceCompany] ([ID_InsuranceCompany]),
    [InsurenceNo] varchar(25) NULL,
    CONSTRAINT [PK_Employes] PRIMARY KEY ([ID_Employe], [PIN])
)
GO
CREATE TABLE [dbo].[PKNP] (
    [ID_PKNP] int NOT NULL PRIMARY KEY,
    [ID_PKNPTypeTPKNP] int NOT NULL CONSTRAINT [FK_PKNP_PKNPType] REFERENCES [dbo].[PKNPType] ([ID_PKNPType]),
    [AddendaCount] int NOT NULL,
    [Date] varchar(12) NOT NULL,
    [ID_EmployerTPKNP] int NOT NULL,
    [ID_EmployeTPKNP] int NOT NULL,
    [ID_InsurenceCompanyTPKNP] int NULL CONSTRAINT [FK_PKNP_InsuranceCompany] REFERENCES [dbo].[InsuranceCompany] ([ID_InsuranceCompany]),
    [ID_OSSZTPKNP] int NOT NULL CONSTRAINT [FK_PKNP_OSSZ] REFERENCES [dbo].[OSSZ] ([ID_OSSZ])
)
GO
CREATE TABLE [dbo].[ErrTable] (
    [ID] int NOT NULL,
    [Description] varchar(300) NOT NULL
)
GO

INSERT INTO [dbo].[Sex] ([ID_Sex], [Sex]) VALUES ('M', N'muž');
INSERT INTO [dbo].[Sex] ([ID_Sex], [Sex]) VALUES ('Z', N'žena');
INSERT INTO [dbo].[MaritalStatuss] ([ID_MaritalStatus], [MaritalStatus]) VALUES (1, N'svobodný/á');
INSERT INTO [dbo].[MaritalStatuss] ([ID_MaritalStatus], [MaritalStatus]) VALUES (2, N'ženatý/vdaná');
INSERT INTO [dbo].[MaritalStatuss] ([ID_MaritalStatus], [MaritalStatus]) VALUES (3, N'rozvedený/á');
INSERT INTO [dbo].[MaritalStatuss] ([ID_MaritalStatus], [MaritalStatus]) VALUES (4, N'ovdovělý/á');
INSERT INTO [dbo].[ActivityType] ([ID_ActivityType], [ActivityType]) VALUES ('1', N'Pracovní poměr');
INSERT INTO [dbo].[ActivityType] ([ID_ActivityType], [ActivityType]) VALUES ('4', N'Dohoda o pracovní činnosti');
INSERT INTO [dbo].[ActivityType] ([ID_ActivityType], [ActivityType]) VALUES ('Z', N'Zaměstnání malého rozsahu');
INSERT INTO [dbo].[IncomeType] ([ID_IncomeType], [IncomeType]) VALUES ('0', N'Nepobírá důchod');
INSERT INTO [dbo].[IncomeType] ([ID_IncomeType], [IncomeType]) VALUES ('S', N'Starobní důchod');
INSERT INTO [dbo].[IncomeType] ([ID_IncomeType], [IncomeType]) VALUES ('I', N'Invalidní důchod');
INSERT INTO [dbo].[IncomeType] ([ID_IncomeType], [IncomeType]) VALUES ('V', N'Vdovský/vdovecký důchod');
INSERT INTO [dbo].[OSSZ] ([ID_OSSZ], [Name]) VALUES (101, N'Pražská správa sociálního zabezpečení');
INSERT INTO [dbo].[OSSZ] ([ID_OSSZ], [Name]) VALUES (340, N'OSSZ Brno-město');
INSERT INTO [dbo].[OSSZ] ([ID_OSSZ], [Name]) VALUES (470, N'OSSZ Ostrava');
INSERT INTO [dbo].[PKNPType] ([ID_PKNPType], [PKNPType]) VALUES (1, N'Přihláška');
INSERT INTO [dbo].[PKNPType] ([ID_PKNPType], [PKNPType]) VALUES (2, N'Odhláška');
INSERT INTO [dbo].[PKNPType] ([ID_PKNPType], [PKNPType]) VALUES (3, N'Oprava');
INSERT INTO [dbo].[States] ([ID_State], [State], [code_state]) VALUES (1, N'Česká republika', 'CZ');
INSERT INTO [dbo].[States] ([ID_State], [State], [code_state]) VALUES (2, N'Slovensko', 'SK');
INSERT INTO [dbo].[States] ([ID_State], [State], [code_state]) VALUES (3, N'Německo', 'DE');
INSERT INTO [dbo].[States] ([ID_State], [State], [code_state]) VALUES (4, N'Rakousko', 'AT');
INSERT INTO [dbo].[States] ([ID_State], [State], [code_state]) VALUES (5, N'Jiné', 'XX');
INSERT INTO [dbo].[ZippCodes] ([ID_ZippCode], [ZippCode]) VALUES (1, 11000);
INSERT INTO [dbo].[ZippCodes] ([ID_ZippCode], [ZippCode]) VALUES (2, 60200);
INSERT INTO [dbo].[ZippCodes] ([ID_ZippCode], [ZippCode]) VALUES (3, 70200);
INSERT INTO [dbo].[ZippCodes] ([ID_ZippCode], [ZippCode]) VALUES (4, 81101);
INSERT INTO [dbo].[ZippCodes] ([ID_ZippCode], [ZippCode]) VALUES (5, 1010);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (1, N'Praha', 1);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (2, N'Brno', 1);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (3, N'Ostrava', 1);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (4, N'Bratislava', 2);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (5, N'Wien', 4);
INSERT INTO [dbo].[Cities] ([ID_ZippCode_TCity], [City], [ID_State_TCity]) VALUES (NULL, N'Jiné', 5);
INSERT INTO [dbo].[InsuranceCompany] ([ID_InsuranceCompany], [Name], [Street], [HouseNo], [UID_CityTInsurenceCompany]) VALUES (1, N'Všeobecná zdravotná poisťovňa', N'Panónska cesta', '2', 4);
INSERT INTO [dbo].[InsuranceCompany] ([ID_InsuranceCompany], [Name], [Street], [HouseNo], [UID_CityTInsurenceCompany]) VALUES (2, N'Österreichische Gesundheitskasse', N'Wienerbergstraße', '15', 5);
INSERT INTO [dbo].[Employers] ([ID_Employer], [Name], [Streat], [HouseNo], [UID_CityTEmployers], [ID_ActivityTypeTEmployers], [ID_StateTEmployers], [AnticipatedGroosIncome], [WorkLoad], [IdentificationNo], [VariableSymbol], [StartDate], [StopDate]) VALUES (1, N'Strojírny Brno a.s.', N'Hlavní', '12', 2, '1', 1, 32000, '5 40', '25596641', '1234567', '01.02.2020', '31.12.2030');
INSERT INTO [dbo].[Employers] ([ID_Employer], [Name], [Streat], [HouseNo], [UID_CityTEmployers], [ID_ActivityTypeTEmployers], [ID_StateTEmployers], [AnticipatedGroosIncome], [WorkLoad], [IdentificationNo], [VariableSymbol], [StartDate], [StopDate]) VALUES (2, N'Pekárna Ostrava s.r.o.', N'Nádražní', '3', 3, '4', 1, 12000, '3 20', '45678901', '7654321', '15.06.2022', '30.06.2027');
INSERT INTO [dbo].[Employes] ([ID_Employe], [LastName], [FirstName], [Titular], [DateOfBirth], [PIN], [Streat], [HouseNo], [UID_CityTEmployes], [ID_SexTEmployes], [Surname], [ID_MaritalStatusTEmployes], [UID_CityBirthPlaceTEmployes], [ID_State], [ChildrenCount], [Citizenship], [OtherLastName], [Street2], [HouseNo2], [UID_City2TEmployes], [ID_IncomeTypeTEmployes], [StartDateIncome], [ID_InsuranceCompanyTEmployes], [InsurenceNo]) VALUES (1, N'Novák', N'Jan', NULL, '15.03.1980', '8003151233', N'Dlouhá', '5', 1, 'M', N'Novák', 2, 2, 1, 2, 1, NULL, NULL, NULL, NULL, '0', NULL, NULL, NULL);
INSERT INTO [dbo].[Employes] ([ID_Employe], [LastName], [FirstName], [Titular], [DateOfBirth], [PIN], [Streat], [HouseNo], [UID_CityTEmployes], [ID_SexTEmployes], [Surname], [ID_MaritalStatusTEmployes], [UID_CityBirthPlaceTEmployes], [ID_State], [ChildrenCount], [Citizenship], [OtherLastName], [Street2], [HouseNo2], [UID_City2TEmployes], [ID_IncomeTypeTEmployes], [StartDateIncome], [ID_InsuranceCompanyTEmployes], [InsurenceNo]) VALUES (2, N'Svobodová', N'Eva', N'Ing.', '22.07.1985', '8557224005', N'Krátká', '8', 3, 'Z', N'Horáková', 1, 4, 1, 0, 2, NULL, NULL, NULL, NULL, 'S', '01.09.2020', 1, 'SK123456');
INSERT INTO [dbo].[ErrTable] ([ID], [Description]) VALUES (1001, N'Neznámé ID korelace (CorrelationID)');
INSERT INTO [dbo].[ErrTable] ([ID], [Description]) VALUES (1002, N'Tělo zprávy nelze dešifrovat certifikátem podatelny');
INSERT INTO [dbo].[ErrTable] ([ID], [Description]) VALUES (1003, N'Elektronický podpis neodpovídá obsahu zprávy');
INSERT INTO [dbo].[ErrTable] ([ID], [Description]) VALUES (1004, N'Zpráva neobsahuje přihlášku PRIHL');
INSERT INTO [dbo].[ErrTable] ([ID], [Description]) VALUES (1005, N'Neznámá třída nebo funkce zprávy');
GO
