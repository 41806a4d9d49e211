-- Zenrerix database (SQLite). The tables are generated from the data layer's mapping
-- (004 PersistenceInfoProviderCore, keys from 003 FieldInfoProviderCore); the rows at the end are what a first start needs.
-- Columns that may not be null have a default (0, or '' for text) outside the keys: the program inserts rows without them.
-- The build turns this file into Zenrerix.db beside Zenrerix.exe when none is there.

CREATE TABLE "Accounts" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(255),
  "Enabled" BIT NOT NULL DEFAULT 0,
  "InitialAmount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "AccountTransfer" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostID" INT,
  "DuesID" INT,
  "SourceAccountID" INT,
  "TargetAccountID" INT,
  "TransferDate" NVARCHAR(10),
  "TransferTime" NVARCHAR(8),
  "Amount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Asnad" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostID" INT NOT NULL DEFAULT 0,
  "Comment" NVARCHAR(255),
  "NoteID" INT,
  "RecMoneyID" INT,
  "DuesID" INT,
  "PersonID" INT,
  "IssuedChequeID" INT,
  "PersonUnitID" INT,
  "ProjectID" INT,
  "ContractID" INT,
  "ContractTypeID" INT,
  "ContractPeriodicServiceID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "AssetHistory" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "ActionDate" NVARCHAR(10),
  "Action" NVARCHAR(30),
  "CountAmount" DOUBLE,
  "PersonID" INT,
  "CostID" INT,
  "AssetserialID" INT,
  "AssetID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Assets" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AssetTypeID" INT,
  "GroupID" INT,
  "CountAmount" DOUBLE,
  "Description" NTEXT,
  "IsFund" BIT NOT NULL DEFAULT 0,
  "StockThresholdAlarm" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "AssetSerial" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AssetID" INT,
  "SerialNumber" NVARCHAR(100),
  "AssetNumber" NVARCHAR(100),
  "Status" NVARCHAR(20),
  "Description" NTEXT,
  "InstallDate" NVARCHAR(10),
  "InstallPlace" NVARCHAR(255),
  "ServiceAlarmDays" SMALLINT,
  "InitialValue" DOUBLE,
  "CurrentValue" DOUBLE,
  "WarrantyDate" NVARCHAR(10),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "AssetType" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "TopGroup" NVARCHAR(255),
  "Group" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Calls" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "PersonID" INT,
  "CallDateTime" NVARCHAR(20),
  "Number" NVARCHAR(20),
  "Answered" BIT NOT NULL DEFAULT 0,
  "Note" NTEXT
);
CREATE TABLE "CheckBook" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(150),
  "AccountID" INT,
  "IssueDate" NVARCHAR(10),
  "StartNumber" INT,
  "EndNumber" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "CoefficientStage" (
  "StageNO" SMALLINT NOT NULL,
  "StageValue" DOUBLE NOT NULL DEFAULT 0,
  "GroupID" INT NOT NULL,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("StageNO", "GroupID")
);
CREATE TABLE "ContractPeriodicServices" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "ServiceDate" NVARCHAR(10),
  "Description" NTEXT,
  "ContractID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Contracts" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "StartDate" NVARCHAR(10),
  "EndDate" NVARCHAR(10),
  "ContractTypeID" INT,
  "ProjectID" INT,
  "HaveReminder" BIT NOT NULL DEFAULT 0,
  "ContractorID" INT,
  "Amount" DOUBLE,
  "PaymentsNumber" SMALLINT,
  "PaymentsAmount" DOUBLE,
  "PeriodicServicesDays" SMALLINT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ContractType" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Mandatory" BIT NOT NULL DEFAULT 0,
  "HaveReminder" BIT NOT NULL DEFAULT 0,
  "CostKindID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Cost" (
  "CostKindID" INT,
  "Amount" DOUBLE,
  "CostDate" NVARCHAR(10),
  "StartDate" NVARCHAR(10),
  "FinishDate" NVARCHAR(10),
  "Comment" NTEXT,
  "id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AccountID_" INT,
  "GroupID" INT NOT NULL DEFAULT 0,
  "GroupUsage" NVARCHAR(20),
  "Paid" BIT NOT NULL DEFAULT 0,
  "PaidDate" NVARCHAR(10),
  "MoneyT" DOUBLE,
  "Contractor" INT,
  "ProjectID" INT,
  "Subscription" DOUBLE,
  "ConsumptionAmount" DOUBLE,
  "Branch" NVARCHAR(255),
  "ContractID" INT,
  "Divided" BIT NOT NULL DEFAULT 0,
  "DivisionDate" NVARCHAR(10),
  "DividedBySystem" BIT NOT NULL DEFAULT 0,
  "DivisionDescription" NTEXT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "CostKind" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Group" NVARCHAR(255),
  "TopGroup" NVARCHAR(255),
  "IsSystematic" BIT NOT NULL DEFAULT 0,
  "ContractorID" INT,
  "CostTypeID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "CostPriceRange" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostKindID" INT,
  "RangeFrom" DOUBLE,
  "RangeTo" DOUBLE,
  "Amount" DOUBLE,
  "SubtractionItem" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "CostType" (
  "Id" INT NOT NULL,
  "Title" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("Id")
);
CREATE TABLE "CreditLock" (
  "id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "PersonID" INT,
  "GroupID_" INT,
  "UnitID_" NVARCHAR(30),
  "PersonUnitID" INT,
  "LockType" TINYINT,
  "Amount" DOUBLE,
  "LockDate" NVARCHAR(10),
  "UnlockDate" NVARCHAR(10),
  "UnlockReason" NVARCHAR(255),
  "UnitIDNew" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Discount" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "Comment" NVARCHAR(255),
  "Canceled" BIT NOT NULL DEFAULT 0,
  "IsSystematic" BIT NOT NULL DEFAULT 0,
  "DuesID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Dues" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AdditionalTitle" NVARCHAR(255),
  "DuesDate" NVARCHAR(10),
  "Paid" BIT NOT NULL DEFAULT 0,
  "Amount" DOUBLE,
  "PaidAmount" DOUBLE,
  "PaidDate" NVARCHAR(10),
  "UnitIDNew" INT,
  "PersonID" INT,
  "PersonUnitID" INT,
  "IsSystematic" BIT NOT NULL DEFAULT 0,
  "Shared" BIT NOT NULL DEFAULT 0,
  "NoPenalty" BIT NOT NULL DEFAULT 0,
  "Comments" NVARCHAR(255),
  "DuesKindID" INT,
  "CostID" INT,
  "PaymentDeadline" NVARCHAR(10),
  "GroupID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "DuesKind" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Group" NVARCHAR(255),
  "TopGroup" NVARCHAR(255),
  "IsSystematic" BIT NOT NULL DEFAULT 0,
  "HavePenalty" BIT NOT NULL DEFAULT 0,
  "DuesTypeID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "DuesPenaltyProfileStatus" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "DuesID" INT,
  "PenaltyProfileID" INT,
  "LastPenaltyDate" NVARCHAR(10),
  "NumberOfOccurrence" INT
);
CREATE TABLE "DuesType" (
  "Id" INT NOT NULL,
  "Title" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("Id")
);
CREATE TABLE "EncouragementProfile" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "PaidOnline" BIT NOT NULL DEFAULT 0,
  "PaidOnlineAmountOn" BIT NOT NULL DEFAULT 0,
  "PaidOnlineAmount" DOUBLE,
  "PaidOnlinePercentOn" BIT NOT NULL DEFAULT 0,
  "PaidOnlinePercent" DOUBLE,
  "PaidToDate" BIT NOT NULL DEFAULT 0,
  "PaidToDateDay" SMALLINT,
  "PaidToDateAmountOn" BIT NOT NULL DEFAULT 0,
  "PaidToDateAmount" DOUBLE,
  "PaidToDatePercentOn" BIT NOT NULL DEFAULT 0,
  "PaidToDatePercent" DOUBLE,
  "EnoughCreditOn" BIT NOT NULL DEFAULT 0,
  "EnoughCreditAmountOn" BIT NOT NULL DEFAULT 0,
  "EnoughCreditAmount" DOUBLE,
  "EnoughCreditPercentOn" BIT NOT NULL DEFAULT 0,
  "EnoughCreditPercent" DOUBLE,
  "GoodDealler" BIT NOT NULL DEFAULT 0,
  "GoodDeallerMonths" SMALLINT,
  "GoodDeallerToDay" SMALLINT,
  "GoodDeallerAmountOn" BIT NOT NULL DEFAULT 0,
  "GoodDeallerAmount" DOUBLE,
  "GoodDeallerPercentOn" BIT NOT NULL DEFAULT 0,
  "GoodDeallerPercent" DOUBLE,
  "Description" NVARCHAR(255),
  "MaxAmountOn" BIT NOT NULL DEFAULT 0,
  "MaxAmount" DOUBLE,
  "MaxPercentOn" BIT NOT NULL DEFAULT 0,
  "MaxPercent" DOUBLE,
  "OnlyForWithoutDebtPerson" BIT NOT NULL DEFAULT 0,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "EncouragementProfileForDuesTypeAndKindInGroups" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Active" BIT NOT NULL DEFAULT 0,
  "EncouragementProfileID" INT,
  "DuesTypeID" INT,
  "DuesKindID" INT,
  "GroupID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ExpensePaymentHistory" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostID" INT,
  "PayDate" NVARCHAR(10),
  "Amount" DOUBLE,
  "PayKind" NVARCHAR(50),
  "ReferenceID" NVARCHAR(255),
  "Comment" NTEXT,
  "ChequeID" INT,
  "AccountID" INT,
  "RecMoneyID" INT,
  "AccountTransferID" INT,
  "TopID" INT,
  "ToCredit" BIT NOT NULL DEFAULT 0,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ExpenseTypeDivisionMethod" (
  "CostKindID" INT NOT NULL,
  "GroupID" INT NOT NULL,
  "ByUnitCountForAllUnit" TINYINT,
  "ByMetrazhForAllUnit" TINYINT,
  "ByPersonForAllUnit" TINYINT,
  "ByStageForAllUnit" TINYINT,
  "ByPersonStageForAllUnit" TINYINT,
  "ByUnitCountForNonemptyUnit" TINYINT,
  "ByMetrazhForNonemptyUnit" TINYINT,
  "ByPersonForNonemptyUnit" TINYINT,
  "ByStageForNonemptyUnit" TINYINT,
  "ByPersonStageForNonemptyUnit" TINYINT,
  "ByUnitCountForSpecifiedUnits" TINYINT,
  "ByMetrazhForSpecifiedUnits" TINYINT,
  "ByPersonForSpecifiedUnits" TINYINT,
  "ByStageForSpecifiedUnits" TINYINT,
  "ByPersonStageForSpecifiedUnits" TINYINT,
  "CalcForEmptyUnit" BIT NOT NULL DEFAULT 0,
  "CalcForNonEmptyUnit" BIT NOT NULL DEFAULT 0,
  "CalcForSomeUnit" BIT NOT NULL DEFAULT 0,
  "CalcForEmptyUnitPercent" INT,
  "CalcForNonEmptyUnitPercent" INT,
  "CalcForSomeUnitPercent" INT,
  "CalcForEmptyUnitWeight" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  "DivideSubscriptionSeparately" BIT NOT NULL DEFAULT 0,
  PRIMARY KEY ("CostKindID", "GroupID")
);
CREATE TABLE "ExpenseTypeUnit" (
  "UnitID_" NVARCHAR(255) NOT NULL DEFAULT '',
  "CostKindID" INT NOT NULL DEFAULT 0,
  "GroupID" INT NOT NULL DEFAULT 0,
  "UnitIDNew" INT,
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE "ExpenseUnitPortionBasedOnParameters" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostID" INT NOT NULL DEFAULT 0,
  "Amount" DOUBLE NOT NULL DEFAULT 0,
  "UnitIDNew" INT,
  "UnitPersonCount" TINYINT,
  "DaysNumber" SMALLINT,
  "DuesID" INT,
  "PersonID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ExpenseUnitUsageHistory" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "UnitID_" NVARCHAR(30),
  "GroupID_" INT,
  "CostKindID" INT,
  "CostID" INT,
  "CounterNumber" DOUBLE,
  "Usage" DOUBLE,
  "UnitIDNew" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ExtraTransaction" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "TransDate" NVARCHAR(10),
  "DepositAmount" DOUBLE,
  "WithdrawAmount" DOUBLE,
  "AccountID" INT,
  "Description" NTEXT,
  "RecMoneyID" INT,
  "CostID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "GrantedLoans" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "ReturnedAmount" DOUBLE,
  "LoanDate" NVARCHAR(10),
  "CostID" INT,
  "DuesID" INT,
  "PersonID" INT,
  "Description" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Groups" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(255),
  "CoPerson" DOUBLE,
  "CoMetrazh" DOUBLE,
  "CoStage" DOUBLE,
  "CoUnit" DOUBLE,
  "Description" NVARCHAR(255),
  "SerialofWaterCounter" NVARCHAR(50),
  "SerialofGasCounter" NVARCHAR(50),
  "SerialofElectricCounter" NVARCHAR(50),
  "ParkingCount" NVARCHAR(4),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "GuaranteeCheques" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Number" NVARCHAR(255),
  "Bank" NVARCHAR(255),
  "Branch" NVARCHAR(255),
  "Owner" NVARCHAR(255),
  "ChequeDate" NVARCHAR(10),
  "Amount" DOUBLE,
  "ReturnDate" NVARCHAR(10),
  "ReceivedDate" NVARCHAR(10),
  "Description" NTEXT,
  "PersonID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "IncomeType" (
  "IncomeId" INTEGER PRIMARY KEY AUTOINCREMENT,
  "IncomeName" NVARCHAR(255),
  "IncomeGroup" NVARCHAR(255),
  "IncomeTopGroup" NVARCHAR(255),
  "IsSystematic" BIT NOT NULL DEFAULT 0
);
CREATE TABLE "IssuedCheques" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Number" NVARCHAR(255),
  "ChequeDate" NVARCHAR(10),
  "Amount" DOUBLE,
  "VosoolDate" NVARCHAR(10),
  "ReturnBackDate" NVARCHAR(10),
  "AccountID" INT,
  "Comment" NTEXT,
  "SSID" NVARCHAR(50),
  "DarVajh" NVARCHAR(255),
  "CheckBookID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Logs" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "ItemID" INT,
  "Section" TINYINT,
  "Action" TINYINT,
  "ActionDate" NVARCHAR(10),
  "ActionTime" NVARCHAR(8),
  "UserID" INT,
  "Description" NTEXT
);
CREATE TABLE "MessageTemplate" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "MessageText" NTEXT,
  "MessageTypeID" INT,
  "PatternCode" NVARCHAR(50),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "MessageType" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(100),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "MonthlyChargeFormula" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "GroupID" INT,
  "ConstantChargeOn" BIT NOT NULL DEFAULT 0,
  "ConstantChargeAmount" DOUBLE,
  "MeterBasedOn" BIT NOT NULL DEFAULT 0,
  "MeterBasedAmount" DOUBLE,
  "MeterBasedCalculateForMinOn" BIT NOT NULL DEFAULT 0,
  "MeterBasedCalculateForMinAmount" DOUBLE,
  "FloorBasedOn" BIT NOT NULL DEFAULT 0,
  "FloorBasedAmount" DOUBLE,
  "FloorBasedAmountPerFloor" BIT NOT NULL DEFAULT 0,
  "FloorBasedAmountMultiplyFloorCoefficient" BIT NOT NULL DEFAULT 0,
  "FloorBasedAmountMultiplyNumberOfPeople" BIT NOT NULL DEFAULT 0,
  "FloorBasedAmountMultiplyMeter" BIT NOT NULL DEFAULT 0,
  "NumberOfPeopleBasedOn" BIT NOT NULL DEFAULT 0,
  "NumberOfPeopleBasedAmount" DOUBLE,
  "NumberOfPeopleBasedCalculateForMinOn" BIT NOT NULL DEFAULT 0,
  "NumberOfPeopleBasedCalculateForMinNumber" INT,
  "UnitPortionOfCostsOn" BIT NOT NULL DEFAULT 0,
  "UnitPortionOfCostsBasedOnCurrentMonth" BIT NOT NULL DEFAULT 0,
  "UnitPortionOfCostsBasedOnPastMonth" BIT NOT NULL DEFAULT 0,
  "EmptyUnitsChargeOn" BIT NOT NULL DEFAULT 0,
  "EmptyUnitsChargeConstantAmount" DOUBLE,
  "EmptyUnitsChargePerMeterAmount" DOUBLE,
  "UseSpecifiedChargeAmountForUnits" BIT NOT NULL DEFAULT 0,
  "AddingUnitCodeToMonthlyChargeAmount" BIT NOT NULL DEFAULT 0,
  "Rounding" BIT NOT NULL DEFAULT 0,
  "RoundingAmount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "MonthlyChargeFormulaUnitAssets" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "GroupID" INT,
  "UnitAssetTypeID" INT,
  "MoreThanToApply" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Notes" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Body" NTEXT,
  "ShowInStart" BIT NOT NULL DEFAULT 0,
  "ReminderDate" NVARCHAR(10),
  "ReminderDaysBefore" SMALLINT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PenaltyDues" (
  "DuesID" INT NOT NULL,
  "PenaltyID" INT NOT NULL,
  "DuesNotPaidAmount" DOUBLE,
  "DuesDate" NVARCHAR(10),
  "PartialPenaltyAmount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("DuesID", "PenaltyID")
);
CREATE TABLE "PenaltyProfile" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Description" NTEXT,
  "Active" BIT NOT NULL DEFAULT 0,
  "NopenaltyForEmptyUnits" BIT NOT NULL DEFAULT 0,
  "OnlyForLastDues" BIT NOT NULL DEFAULT 0,
  "AfterSpecifiedDeadline" BIT NOT NULL DEFAULT 0,
  "PaymentDeadlineDays" SMALLINT,
  "MonthlyOrDaily" NVARCHAR(1),
  "AmountOn" BIT NOT NULL DEFAULT 0,
  "Amount" DOUBLE,
  "PercentOn" BIT NOT NULL DEFAULT 0,
  "Percent" REAL,
  "NumberOfOccurrenceOn" BIT NOT NULL DEFAULT 0,
  "NumberOfOccurrence" SMALLINT,
  "MaxForEndOfMonthOn" BIT NOT NULL DEFAULT 0,
  "MaxForEndOfYearOn" BIT NOT NULL DEFAULT 0,
  "ValidDateFromOn" BIT NOT NULL DEFAULT 0,
  "ValidDateFrom" NVARCHAR(10),
  "ValidDateToOn" BIT NOT NULL DEFAULT 0,
  "ValidDateTo" NVARCHAR(10),
  "ValidAmountFromOn" BIT NOT NULL DEFAULT 0,
  "ValidAmountFrom" DOUBLE,
  "ValidAmountToOn" BIT NOT NULL DEFAULT 0,
  "ValidAmountTo" DOUBLE,
  "TotalDuesFromOn" BIT NOT NULL DEFAULT 0,
  "TotalDuesFrom" DOUBLE,
  "TotalDuesToOn" BIT NOT NULL DEFAULT 0,
  "TotalDuesTo" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PenaltyProfileForDuesTypeAndKindInGroups" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Active" BIT NOT NULL DEFAULT 0,
  "PenaltyProfileID" INT,
  "DuesTypeID" INT,
  "DuesKindID" INT,
  "GroupID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PenaltyRecordingTimeType" (
  "Id" TINYINT NOT NULL,
  "Title" NVARCHAR(50),
  PRIMARY KEY ("Id")
);
CREATE TABLE "PersonAsset" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AssetTypeID" INT,
  "PersonUnitID" INT NOT NULL DEFAULT 0,
  "Number" NVARCHAR(255) NOT NULL DEFAULT '',
  "Comment" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PersonAssetType" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(255),
  "Comment" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PersonRole" (
  "PersonID" INT NOT NULL,
  "RoleID" INT NOT NULL,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("PersonID", "RoleID")
);
CREATE TABLE "Persons" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(255),
  "Mobile1" NVARCHAR(255),
  "CountPerson_" INT,
  "Credit" DOUBLE,
  "IsOwner_" BIT NOT NULL DEFAULT 0,
  "UnitID_" NVARCHAR(255),
  "GroupID_" INT,
  "Active_" BIT NOT NULL DEFAULT 0,
  "EntryDate_" NVARCHAR(10),
  "EndDate_" NVARCHAR(10),
  "OwnerID_" INT,
  "UserName" NVARCHAR(255),
  "Password" NVARCHAR(255),
  "RealState_" NVARCHAR(50),
  "email" NVARCHAR(50),
  "Phone" NVARCHAR(20),
  "Mobile2" NVARCHAR(20),
  "EmergencyPhone" NVARCHAR(20),
  "EmergencyMobile" NVARCHAR(20),
  "EmergencyAddress" NVARCHAR(255),
  "MalekLivingAddress" NVARCHAR(255),
  "CodeMelli" NVARCHAR(10),
  "Job" NVARCHAR(255),
  "ContractStartDate" NVARCHAR(10),
  "ContractEndDate" NVARCHAR(10),
  "Comment" NTEXT,
  "BankAccount" NVARCHAR(255),
  "PersonCode" NVARCHAR(255),
  "InitialCredit" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PersonUnit" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "PersonID" INT,
  "UnitID_" NVARCHAR(255),
  "GroupID_" INT,
  "IsOwner" BIT NOT NULL DEFAULT 0,
  "PersonCount" INT,
  "Active" BIT NOT NULL DEFAULT 0,
  "EntryDate" NVARCHAR(10),
  "EndDate" NVARCHAR(10),
  "OwnerID" INT,
  "RealState" NVARCHAR(50),
  "Portion" SMALLINT,
  "UnitIDNew" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "PrePayment" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "PaymentDate" NVARCHAR(10),
  "CostID" INT,
  "DuesID" INT,
  "PersonID" INT,
  "Description" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Projects" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "ProjectName" NVARCHAR(255),
  "ConfirmedDate" NVARCHAR(10),
  "Budget" DOUBLE,
  "StartDate" NVARCHAR(10),
  "EndDate" NVARCHAR(10),
  "Description" NTEXT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ReceivedCheques" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Number" NVARCHAR(255),
  "Bank" NVARCHAR(255),
  "Branch" NVARCHAR(255),
  "Owner" NVARCHAR(255),
  "ChequeDate" NVARCHAR(10),
  "Amount" DOUBLE,
  "RecAmountDate" NVARCHAR(10),
  "ReturnBackDate" NVARCHAR(10),
  "RecID_" INT,
  "IncID_" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ReceivedLoans" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "ReturnedAmount" DOUBLE,
  "LoanDate" NVARCHAR(10),
  "CostID" INT,
  "PersonID" INT,
  "DuesID" INT,
  "Description" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "RecMoney" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "FK_UnitID_" NVARCHAR(30) NOT NULL DEFAULT '',
  "RecDate" NVARCHAR(10) NOT NULL DEFAULT '',
  "Amount" DOUBLE NOT NULL DEFAULT 0,
  "PayerID" INT NOT NULL DEFAULT 0,
  "Comment" NTEXT,
  "ResidNo" INT NOT NULL DEFAULT 0,
  "isCancel" BIT NOT NULL DEFAULT 0,
  "GroupID_" INT NOT NULL DEFAULT 0,
  "AccountID" INT,
  "PayKind" NVARCHAR(50),
  "ReferenceID" NVARCHAR(255),
  "OldCredit" DOUBLE,
  "NewCredit" DOUBLE,
  "ExtraPaid" DOUBLE,
  "OnlineOrderID" INT,
  "ChequeID" INT,
  "RemainingDuesAmount" DOUBLE,
  "RealReceivedDate" NVARCHAR(10),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  "ManualPaymentID" INT
);
CREATE TABLE "RecMoneyDetails" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "RecMoneyID" INT,
  "IncomeID_" INT,
  "MonthlyChargeID_" INT,
  "OtherExpenseID_" INT,
  "PartialAmount" DOUBLE,
  "PayDate" NVARCHAR(10),
  "IsCanceled" BIT NOT NULL DEFAULT 0,
  "BehalfOf" INT,
  "DuesID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "RecurringCosts" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "CostKindID" INT,
  "Amount" DOUBLE,
  "FromDate" NVARCHAR(10),
  "ToDate" NVARCHAR(10),
  "Comment" NTEXT,
  "BankAccount_" INT,
  "GroupID" INT,
  "Contractor" INT,
  "ProjectID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "RecurringDues" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Amount" DOUBLE,
  "Comments" NVARCHAR(255),
  "PersonID" INT,
  "PersonUnitID" INT,
  "FromDate" NVARCHAR(10),
  "ToDate" NVARCHAR(10),
  "AdditionalTitle" NVARCHAR(255),
  "UnitIDNew" INT,
  "DuesKindID" INT,
  "GroupID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ResidenceRecords" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "ChangeDate" NVARCHAR(10),
  "UnitIDNew" INT,
  "PersonID" INT,
  "PersonUnitID" INT,
  "StatusID" TINYINT,
  "PersonCount" TINYINT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "ResidenceStatus" (
  "ID" TINYINT NOT NULL,
  "Status" NVARCHAR(255),
  PRIMARY KEY ("ID")
);
CREATE TABLE "Roles" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "RoleName" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "RoleSectionAccess" (
  "SectionID" INT NOT NULL,
  "RoleID" INT NOT NULL,
  "AllowView" BIT NOT NULL DEFAULT 0,
  "AllowEdit" BIT NOT NULL DEFAULT 0,
  "AllowAdd" BIT NOT NULL DEFAULT 0,
  "AllowDelete" BIT NOT NULL DEFAULT 0,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT,
  PRIMARY KEY ("SectionID", "RoleID")
);
CREATE TABLE "Sections" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(50),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "Settings" (
  "Variable" NVARCHAR(100) NOT NULL DEFAULT '',
  "VValue" NTEXT NOT NULL DEFAULT '',
  "GroupID_" INT NOT NULL DEFAULT 0,
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "SMSLogs" (
  "id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "mobile" NVARCHAR(15),
  "UserID" INT,
  "CreateDateTime" NVARCHAR(20),
  "SentDateTime" NVARCHAR(20),
  "Body" NTEXT,
  "Status" INT,
  "ErrorText" NTEXT,
  "AttemptCount" INT,
  "SmsKey" NVARCHAR(50)
);
CREATE TABLE "Unit" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "UnitName" NVARCHAR(30) NOT NULL DEFAULT '',
  "Metraj" REAL,
  "IsEmpty" BIT NOT NULL DEFAULT 0,
  "NoCharge" BIT NOT NULL DEFAULT 0,
  "stage" SMALLINT,
  "GroupID" INT NOT NULL DEFAULT 0,
  "RoomCount" NVARCHAR(2),
  "GeoPlace" NVARCHAR(50),
  "PostalCode" NVARCHAR(10),
  "Description" NVARCHAR(255),
  "SerialofWaterCounter" NVARCHAR(50),
  "SerialofGasCounter" NVARCHAR(50),
  "SerialofElectricCounter" NVARCHAR(50),
  "Tel" NVARCHAR(100),
  "DefaultChargeAmount" DOUBLE,
  "UnitCode" INT,
  "OwnerPaymentCode" NVARCHAR(255),
  "TenantPaymentCode" NVARCHAR(255),
  "GasBillingID" NVARCHAR(20),
  "WaterBillingID" NVARCHAR(20),
  "ElectricityBillingID" NVARCHAR(20),
  "PhoneBillingID" NVARCHAR(20),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "UnitAsset" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "AssetTypeID" INT,
  "UnitID_" NVARCHAR(255) NOT NULL DEFAULT '',
  "GroupID_" INT NOT NULL DEFAULT 0,
  "Number" NVARCHAR(255) NOT NULL DEFAULT '',
  "Comment" NVARCHAR(255),
  "UnitIDNew" INT,
  "Amount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "UnitAssetChargeDetail" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "UnitAssetTypeID" INT NOT NULL DEFAULT 0,
  "UnitAmount" DOUBLE NOT NULL DEFAULT 0,
  "Count" DOUBLE,
  "TotalAmount" DOUBLE,
  "UnitIDNew" INT,
  "DaysNumber" SMALLINT,
  "DuesID" INT,
  "PersonID" INT,
  "ChargeDate" NVARCHAR(7),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "UnitAssetType" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(255),
  "Comment" NVARCHAR(255),
  "Unit" NVARCHAR(255),
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "VirtualAccountForCostTypeAndKind" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Active" BIT NOT NULL DEFAULT 0,
  "VirtualAccountID" INT,
  "CostTypeID" INT,
  "CostKindID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "VirtualAccountForDuesTypeAndKind" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Active" BIT NOT NULL DEFAULT 0,
  "VirtualAccountID" INT,
  "DuesTypeID" INT,
  "DuesKindID" INT,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);
CREATE TABLE "VirtualAccounts" (
  "Id" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Title" NVARCHAR(255),
  "Description" NVARCHAR(255),
  "Active" BIT NOT NULL DEFAULT 0,
  "InitialAmount" DOUBLE,
  "InsertDate" NVARCHAR(10),
  "InsertPersonID" INT,
  "UpdateDate" NVARCHAR(10),
  "UpdatePersonID" INT
);

-- views for the given SQL
-- widgetDakhlKharj reads two saved queries of the Access database. Transactions: the costs, by date and
-- amount; the fund and the center the chart may filter on are kept nowhere, so TransactionParentId is
-- empty and the unset filters ('%') take every cost. Payments: the receipts not cancelled.
CREATE VIEW "Transactions" AS SELECT "CostDate" AS "ExpenseDate", "Amount", '' AS "TransactionParentId" FROM "Cost";
CREATE VIEW "Payments" AS SELECT "RecDate" AS "PaidDate", "Amount" AS "PaidAmount" FROM "RecMoney" WHERE "isCancel" = 0;
-- rpthazinehChart runs the saved query ReadSearchCostByGroupHeader with its four values (Jet's EXECUTE);
-- SQLite keeps no saved queries that take values, so their texts are kept here and the OleDb stand-in runs
-- them by name. The costs of one kind in one group between two dates: date, amount, period start and end,
-- and what the recurring costs of that kind and group expect (the chart's forecast).
CREATE TABLE "SavedQueries" ("Name" NVARCHAR(64) PRIMARY KEY, "SQL" NTEXT);
INSERT INTO "SavedQueries" ("Name", "SQL") VALUES ('ReadSearchCostByGroupHeader', 'SELECT c."CostDate", c."Amount", c."StartDate", c."FinishDate", (SELECT CAST(SUM(r."Amount") AS TEXT) FROM "RecurringCosts" r WHERE r."CostKindID" = c."CostKindID" AND r."GroupID" = c."GroupID") FROM "Cost" c WHERE c."GroupID" = ? AND c."CostKindID" = ? AND c."CostDate" BETWEEN ? AND ? ORDER BY c."CostDate"');

-- First start: the complex as group 1 (the settings form renames it), and one user who can log in:
-- administrator, in the administrators' role, with the password the login form holds (its box is read-only).
INSERT INTO "Groups" ("ID", "Name") VALUES (1, 'مجتمع');
INSERT INTO "Roles" ("ID", "RoleName") VALUES (1, 'مدیر');
INSERT INTO "Persons" ("ID", "Name", "UserName", "Password", "Active_", "IsOwner_") VALUES (1, 'مدیر سیستم', 'administrator', '<PASSWORD>', 1, 0);
INSERT INTO "PersonRole" ("PersonID", "RoleID") VALUES (1, 1);

-- people-setup
-- The administrators' role may use every section the program checks access to.
INSERT INTO "RoleSectionAccess" ("SectionID", "RoleID", "AllowView", "AllowEdit", "AllowAdd", "AllowDelete") VALUES (14, 1, 1, 1, 1, 1), (15, 1, 1, 1, 1, 1), (21, 1, 1, 1, 1, 1), (29, 1, 1, 1, 1, 1), (30, 1, 1, 1, 1, 1), (42, 1, 1, 1, 1, 1), (16, 1, 1, 1, 1, 1);

-- cheques-contracts-assets: the system cost and dues kinds that account transfers, loans, extra
-- withdrawals and bank fees are filed under (Core.Access.Ledger finds them by title), numbered
-- apart from the kinds the users make.
INSERT INTO "CostKind" ("Id", "Title", "IsSystematic", "CostTypeID") VALUES (901, 'انتقال بین حساب', 1, 9), (902, 'کارمزد بانکی', 1, 9), (903, 'وام پرداختی', 1, 9), (904, 'وام دریافتی', 1, 9), (905, 'برداشت متفرقه', 1, 9);
INSERT INTO "DuesKind" ("Id", "Title", "IsSystematic") VALUES (901, 'انتقال بین حساب', 1), (902, 'وام پرداختی', 1), (903, 'وام دریافتی', 1);

-- dues-payments
-- The monthly charge's dues kind (the default charge kind, 1), of the current charges' dues type
-- (BaseDuesType.Jari, 7), and the next receipt number.
INSERT INTO "DuesKind" ("Id", "Title", "DuesTypeID", "IsSystematic", "HavePenalty") VALUES (1, 'شارژ ماهانه', 7, 1, 1);
INSERT INTO "Settings" ("Variable", "VValue") VALUES ('LastResid', '1');

-- contracts-assets-sms-help
-- The SMS modem's parity, stop bits and flow control, as the index the SMS settings window selects
-- (none, one, none).
INSERT INTO "Settings" ("Variable", "VValue") VALUES ('SMSParity', '0'), ('SMSStopBits', '1'), ('SMSFlowControl', '0');
-- payments: the administrators may cancel receipts (section 31, Core.AccessType.CancelEntry).
INSERT INTO "RoleSectionAccess" ("SectionID", "RoleID", "AllowView", "AllowEdit", "AllowAdd", "AllowDelete") VALUES (31, 1, 1, 1, 1, 1);
-- The receipt form reads the unknown payer's person id under A.i.hh(4543) (its key as the hidden-strings
-- stand-in gives it) and stores no receipt while it is missing: none, 0, as the receipts history takes it.
INSERT INTO "Settings" ("Variable", "VValue") VALUES ('#4543', '0');
-- The receipts history compares the person it opens for with DefaultPerson: none, 0.
INSERT INTO "Settings" ("Variable", "VValue") VALUES ('DefaultPerson', '0');

-- dues
-- The dues types, titled as the dues kinds selector (MultiDuesKindSelector) lists them, and the
-- dues kinds some dues forms look for, none until set in the settings: the penalties' (1006, read
-- by the due details) and those whose kind the due edit locks (Salary with a loan, Loan with
-- prepayments).
INSERT INTO "DuesType" ("Id", "Title") VALUES (1, 'حق عضویت شهریه'), (2, 'انتشارات نفس و حق اشتراک خبرنامه'), (3, 'نظافت منزل'), (4, 'آیین نامه سال آینده'), (6, 'متفرقه'), (7, 'مالک شدن در باشگاه ها'), (9, 'واحد کشاورزی لیدا');
INSERT INTO "Settings" ("Variable", "VValue") VALUES ('1006', '0'), ('Salary', '0'), ('Loan', '0');
