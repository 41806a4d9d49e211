using System;
using System.Linq;
using SD.LLBLGen.Pro.ORMSupportClasses;
using SD.LLBLGen.Pro.QuerySpec;
using Zenrerix.DALAccess.EntityClasses;

namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>
	/// Creates (wraps) QuerySpec queries which use the DatabaseSpecific or EntityCentric approaches
	/// </summary>
	public class QueryFactory
	{
		/// <summary>
		/// The counter is per factory instance and starts at zero. Queries from the same factory
		/// always get distinct numbers, but two separate factories each start again at 1. Queries
		/// meant to be combined should therefore come from one factory.
		/// </summary>
		private int _aliasCounter = 0;

		/// <summary>
		/// Creates a new QuerySpec query.
		/// </summary>
		/// <remarks>
		/// Create an empty query.
		/// </remarks>
		public DynamicQuery Create()
		{
			// An empty query still consumes a counter number. Calls with and without an alias
			// therefore share one numbering sequence.
			return Create(string.Empty);
		}
 

		/// <summary>
		/// Creates a new QuerySpec query.
		/// </summary>
		/// <remarks>
		/// Create an empty query with the specified alias.
		/// </remarks>
		/// <param name="alias">The alias to use for this query.</param>
		public DynamicQuery Create(string alias)
		{
			// Every query gets its own new ElementCreator and the next counter number. Supplying
			// an alias does not stop the counter from advancing.
			return new DynamicQuery(new ElementCreator(), alias, GetNextAliasCounterValue());
		}


		/// <summary>
		/// Creates a new QuerySpec query.
		/// </summary>
		/// <param name="toWrap">TableValuedFunction to wrap in this query</param>
		/// <remarks>
		/// Create a new query which will select from a table valued function defined by the specified TableValuedFunctionCall instance, and without wrapping results into entity objects. 
		/// To wrap the results from the TVF into entities, create an EntityQuery.
		/// </remarks>
		public DynamicQuery Create(TableValuedFunctionCall toWrap)
		{
			// The query is built in a fixed order: take a fresh empty query (this uses up one
			// counter number), put the wrapped function call in its FROM, then select one
			// free-standing field per field of the function call. Each selected field is a new
			// field named by its alias and qualified by toWrap.Alias, not the function's own field
			// object. So a function call with three fields yields a select list of three fields,
			// in the order GetFieldsAsArray returns them. The cast to DerivedTableDefinition is
			// what exposes that field list. The rows come back as plain values, not entities.
			return Create().From(new TvfCallWrapper(toWrap)).Select(((DerivedTableDefinition)toWrap).GetFieldsAsArray().Select(f=>Field(toWrap.Alias, f.Alias)).ToArray());
		}
		
		/// <summary>
		/// Creates a new QuerySpec query for the specified entity type.
		/// </summary>
		/// <typeparam name="TEntity">Type of the target entity</typeparam>
		/// <remarks>
		/// Create a new query for entities of type TEntity.
		/// </remarks>
		public EntityQuery<TEntity> Create<TEntity>() where TEntity : IEntityCore
		{
			// This passes an empty alias rather than null, so the query always receives a string
			// alias.
			return this.Create<TEntity>(string.Empty);
		}
 

		/// <summary>
		/// Creates a new QuerySpec query for the specified entity type.
		/// </summary>
		/// <typeparam name="TEntity">Type of the target entity</typeparam>
		/// <remarks>
		/// Create a new query for entities of type TEntity with the specified alias.
		/// </remarks>
		/// <param name="alias">The alias to use for this query.</param>
		public EntityQuery<TEntity> Create<TEntity>(string alias) where TEntity : IEntityCore
		{
			// As with the untyped overload, the alias is passed through as given and each call
			// takes the next counter number. This is what the entity properties below end up
			// calling.
			return new EntityQuery<TEntity>(new ElementCreator(), alias, GetNextAliasCounterValue());
		}


		/// <summary>
		/// Creates a new field which isn't a dbms actual field. It serves as an extension point to fields in a wrapped query
		/// </summary>
		/// <param name="fieldName">Name of the field (alias inside the wrapped query)</param>
		public EntityField2 Field(string fieldName)
		{
			// With no target alias the field name is used unqualified, and the CLR type is object
			// because no type is given. Use the typed overload when the value type matters to the
			// projection.
			return this.Field<object>(string.Empty, fieldName);
		}


		/// <summary>
		/// Creates a new field which isn't a dbms actual field. It serves as an extension point to fields in a wrapped query
		/// </summary>
		/// <param name="targetAlias">Query alias which returns a field with the specified name</param>
		/// <param name="fieldName">Name of the field (alias inside the wrapped query)</param>
		public EntityField2 Field(string targetAlias, string fieldName)
		{
			// This is the same as the typed overload with object as the value type. The target
			// alias must match the alias of the wrapped query or function call that returns a
			// field with this name.
			return this.Field<object>(targetAlias, fieldName);
		}
 

		/// <summary>
		/// Creates a new field which isn't a dbms actual field. It serves as an extension point to fields in a wrapped query
		/// </summary>
		/// <typeparam name="TValue">Datatype of the field (CLR type)</typeparam>
		/// <param name="fieldName">Name of the field (alias inside the wrapped query)</param>
		public EntityField2 Field<TValue>(string fieldName)
		{
			// An empty target alias leaves the field unqualified, so the name must be unambiguous
			// among the sources of the query it is used in.
			return this.Field<TValue>(string.Empty, fieldName);
		}
 

		/// <summary>
		/// Creates a new field which isn't a dbms actual field. It serves as an extension point to fields in a wrapped query
		/// </summary>
		/// <typeparam name="TValue">Datatype of the field (CLR type)</typeparam>
		/// <param name="targetAlias">Query alias which returns a field with the specified name</param>
		/// <param name="fieldName">Name of the field (alias inside the wrapped query)</param>
		public EntityField2 Field<TValue>(string targetAlias, string fieldName)
		{
			// The EntityField2 constructor takes the field name first and the target alias second,
			// the reverse of this method's parameter order. Keep them in this order when editing.
			// The field gets no counter number, so building fields never shifts the numbers later
			// queries receive.
			return new EntityField2(fieldName, targetAlias, typeof(TValue));
		}

		/// <summary>
		/// Gets the next value of the alias counter.
		/// </summary>
		private int GetNextAliasCounterValue()
		{
			// The counter is raised before it is read, so the first query from a fresh factory
			// gets 1, not 0. For example, Create() followed by reading Account yields queries
			// numbered 1 and 2.
			_aliasCounter++;
			return _aliasCounter;
		}
		
		/// <summary>
		/// Creates a new Query for the Account entity.
		/// </summary>
		public EntityQuery<AccountEntity> Account
		{
			// Each read of an entity property builds a new query and uses up the next counter
			// number. It does not return a cached one. Reading Account twice gives two independent
			// queries, for example numbered 3 and 4. Keep the result in a local variable when the
			// same query is needed more than once. The same holds for every entity property below.
			get { return Create<AccountEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the AccountTransfer entity.
		/// </summary>
		public EntityQuery<AccountTransferEntity> AccountTransfer
		{
			get { return Create<AccountTransferEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Asnad entity.
		/// </summary>
		public EntityQuery<AsnadEntity> Asnad
		{
			get { return Create<AsnadEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Asset entity.
		/// </summary>
		public EntityQuery<AssetEntity> Asset
		{
			get { return Create<AssetEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the AssetHistory entity.
		/// </summary>
		public EntityQuery<AssetHistoryEntity> AssetHistory
		{
			get { return Create<AssetHistoryEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the AssetSerial entity.
		/// </summary>
		public EntityQuery<AssetSerialEntity> AssetSerial
		{
			get { return Create<AssetSerialEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the AssetType entity.
		/// </summary>
		public EntityQuery<AssetTypeEntity> AssetType
		{
			get { return Create<AssetTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Call entity.
		/// </summary>
		public EntityQuery<CallEntity> Call
		{
			get { return Create<CallEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CheckBook entity.
		/// </summary>
		public EntityQuery<CheckBookEntity> CheckBook
		{
			get { return Create<CheckBookEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CoefficientStage entity.
		/// </summary>
		public EntityQuery<CoefficientStageEntity> CoefficientStage
		{
			get { return Create<CoefficientStageEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Contract entity.
		/// </summary>
		public EntityQuery<ContractEntity> Contract
		{
			get { return Create<ContractEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ContractPeriodicService entity.
		/// </summary>
		public EntityQuery<ContractPeriodicServiceEntity> ContractPeriodicService
		{
			get { return Create<ContractPeriodicServiceEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ContractType entity.
		/// </summary>
		public EntityQuery<ContractTypeEntity> ContractType
		{
			get { return Create<ContractTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Cost entity.
		/// </summary>
		public EntityQuery<CostEntity> Cost
		{
			get { return Create<CostEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CostKind entity.
		/// </summary>
		public EntityQuery<CostKindEntity> CostKind
		{
			get { return Create<CostKindEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CostPriceRange entity.
		/// </summary>
		public EntityQuery<CostPriceRangeEntity> CostPriceRange
		{
			get { return Create<CostPriceRangeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CostType entity.
		/// </summary>
		public EntityQuery<CostTypeEntity> CostType
		{
			get { return Create<CostTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the CreditLock entity.
		/// </summary>
		public EntityQuery<CreditLockEntity> CreditLock
		{
			get { return Create<CreditLockEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the Discount entity.
		/// </summary>
		public EntityQuery<DiscountEntity> Discount
		{
			get { return Create<DiscountEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Due entity.
		/// </summary>
		public EntityQuery<DueEntity> Due
		{
			get { return Create<DueEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the DuesKind entity.
		/// </summary>
		public EntityQuery<DuesKindEntity> DuesKind
		{
			get { return Create<DuesKindEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the DuesPenaltyProfileStatu entity.
		/// </summary>
		public EntityQuery<DuesPenaltyProfileStatuEntity> DuesPenaltyProfileStatu
		{
			get { return Create<DuesPenaltyProfileStatuEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the DuesType entity.
		/// </summary>
		public EntityQuery<DuesTypeEntity> DuesType
		{
			get { return Create<DuesTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the EncouragementProfile entity.
		/// </summary>
		public EntityQuery<EncouragementProfileEntity> EncouragementProfile
		{
			get { return Create<EncouragementProfileEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the EncouragementProfileForDuesTypeAndKindInGroup entity.
		/// </summary>
		public EntityQuery<EncouragementProfileForDuesTypeAndKindInGroupEntity> EncouragementProfileForDuesTypeAndKindInGroup
		{
			get { return Create<EncouragementProfileForDuesTypeAndKindInGroupEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExpensePaymentHistory entity.
		/// </summary>
		public EntityQuery<ExpensePaymentHistoryEntity> ExpensePaymentHistory
		{
			get { return Create<ExpensePaymentHistoryEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExpenseTypeDivisionMethod entity.
		/// </summary>
		public EntityQuery<ExpenseTypeDivisionMethodEntity> ExpenseTypeDivisionMethod
		{
			get { return Create<ExpenseTypeDivisionMethodEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExpenseTypeUnit entity.
		/// </summary>
		public EntityQuery<ExpenseTypeUnitEntity> ExpenseTypeUnit
		{
			get { return Create<ExpenseTypeUnitEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExpenseUnitPortionBasedOnParameter entity.
		/// </summary>
		public EntityQuery<ExpenseUnitPortionBasedOnParameterEntity> ExpenseUnitPortionBasedOnParameter
		{
			get { return Create<ExpenseUnitPortionBasedOnParameterEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExpenseUnitUsageHistory entity.
		/// </summary>
		public EntityQuery<ExpenseUnitUsageHistoryEntity> ExpenseUnitUsageHistory
		{
			get { return Create<ExpenseUnitUsageHistoryEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ExtraTransaction entity.
		/// </summary>
		public EntityQuery<ExtraTransactionEntity> ExtraTransaction
		{
			get { return Create<ExtraTransactionEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the GrantedLoan entity.
		/// </summary>
		public EntityQuery<GrantedLoanEntity> GrantedLoan
		{
			get { return Create<GrantedLoanEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Group entity.
		/// </summary>
		public EntityQuery<GroupEntity> Group
		{
			get { return Create<GroupEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the GuaranteeCheque entity.
		/// </summary>
		public EntityQuery<GuaranteeChequeEntity> GuaranteeCheque
		{
			get { return Create<GuaranteeChequeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the IncomeType entity.
		/// </summary>
		public EntityQuery<IncomeTypeEntity> IncomeType
		{
			get { return Create<IncomeTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the IssuedCheque entity.
		/// </summary>
		public EntityQuery<IssuedChequeEntity> IssuedCheque
		{
			get { return Create<IssuedChequeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Log entity.
		/// </summary>
		public EntityQuery<LogEntity> Log
		{
			get { return Create<LogEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the MessageTemplate entity.
		/// </summary>
		public EntityQuery<MessageTemplateEntity> MessageTemplate
		{
			get { return Create<MessageTemplateEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the MessageType entity.
		/// </summary>
		public EntityQuery<MessageTypeEntity> MessageType
		{
			get { return Create<MessageTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the MonthlyChargeFormula entity.
		/// </summary>
		public EntityQuery<MonthlyChargeFormulaEntity> MonthlyChargeFormula
		{
			get { return Create<MonthlyChargeFormulaEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the MonthlyChargeFormulaUnitAsset entity.
		/// </summary>
		public EntityQuery<MonthlyChargeFormulaUnitAssetEntity> MonthlyChargeFormulaUnitAsset
		{
			get { return Create<MonthlyChargeFormulaUnitAssetEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Note entity.
		/// </summary>
		public EntityQuery<NoteEntity> Note
		{
			get { return Create<NoteEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PenaltyDue entity.
		/// </summary>
		public EntityQuery<PenaltyDueEntity> PenaltyDue
		{
			get { return Create<PenaltyDueEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PenaltyProfile entity.
		/// </summary>
		public EntityQuery<PenaltyProfileEntity> PenaltyProfile
		{
			get { return Create<PenaltyProfileEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PenaltyProfileForDuesTypeAndKindInGroup entity.
		/// </summary>
		public EntityQuery<PenaltyProfileForDuesTypeAndKindInGroupEntity> PenaltyProfileForDuesTypeAndKindInGroup
		{
			get { return Create<PenaltyProfileForDuesTypeAndKindInGroupEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PenaltyRecordingTimeType entity.
		/// </summary>
		public EntityQuery<PenaltyRecordingTimeTypeEntity> PenaltyRecordingTimeType
		{
			get { return Create<PenaltyRecordingTimeTypeEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the Person entity.
		/// </summary>
		public EntityQuery<PersonEntity> Person
		{
			get { return Create<PersonEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PersonAsset entity.
		/// </summary>
		public EntityQuery<PersonAssetEntity> PersonAsset
		{
			get { return Create<PersonAssetEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PersonAssetType entity.
		/// </summary>
		public EntityQuery<PersonAssetTypeEntity> PersonAssetType
		{
			get { return Create<PersonAssetTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PersonRole entity.
		/// </summary>
		public EntityQuery<PersonRoleEntity> PersonRole
		{
			get { return Create<PersonRoleEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PersonUnit entity.
		/// </summary>
		public EntityQuery<PersonUnitEntity> PersonUnit
		{
			get { return Create<PersonUnitEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the PrePayment entity.
		/// </summary>
		public EntityQuery<PrePaymentEntity> PrePayment
		{
			get { return Create<PrePaymentEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Project entity.
		/// </summary>
		public EntityQuery<ProjectEntity> Project
		{
			get { return Create<ProjectEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the ReceivedCheque entity.
		/// </summary>
		public EntityQuery<ReceivedChequeEntity> ReceivedCheque
		{
			get { return Create<ReceivedChequeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ReceivedLoan entity.
		/// </summary>
		public EntityQuery<ReceivedLoanEntity> ReceivedLoan
		{
			get { return Create<ReceivedLoanEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the RecMoney entity.
		/// </summary>
		public EntityQuery<RecMoneyEntity> RecMoney
		{
			get { return Create<RecMoneyEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the RecMoneyDetail entity.
		/// </summary>
		public EntityQuery<RecMoneyDetailEntity> RecMoneyDetail
		{
			get { return Create<RecMoneyDetailEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the RecurringCost entity.
		/// </summary>
		public EntityQuery<RecurringCostEntity> RecurringCost
		{
			get { return Create<RecurringCostEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the RecurringDue entity.
		/// </summary>
		public EntityQuery<RecurringDueEntity> RecurringDue
		{
			get { return Create<RecurringDueEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ResidenceRecord entity.
		/// </summary>
		public EntityQuery<ResidenceRecordEntity> ResidenceRecord
		{
			get { return Create<ResidenceRecordEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the ResidenceStatu entity.
		/// </summary>
		public EntityQuery<ResidenceStatuEntity> ResidenceStatu
		{
			get { return Create<ResidenceStatuEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Role entity.
		/// </summary>
		public EntityQuery<RoleEntity> Role
		{
			get { return Create<RoleEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the RoleSectionAccess entity.
		/// </summary>
		public EntityQuery<RoleSectionAccessEntity> RoleSectionAccess
		{
			get { return Create<RoleSectionAccessEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Section entity.
		/// </summary>
		public EntityQuery<SectionEntity> Section
		{
			get { return Create<SectionEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the Setting entity.
		/// </summary>
		public EntityQuery<SettingEntity> Setting
		{
			get { return Create<SettingEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the Smslog entity.
		/// </summary>
		public EntityQuery<SmslogEntity> Smslog
		{
			get { return Create<SmslogEntity>(); }
		}

		/// <summary>
		/// Creates a new Query for the Unit entity.
		/// </summary>
		public EntityQuery<UnitEntity> Unit
		{
			get { return Create<UnitEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the UnitAsset entity.
		/// </summary>
		public EntityQuery<UnitAssetEntity> UnitAsset
		{
			get { return Create<UnitAssetEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the UnitAssetChargeDetail entity.
		/// </summary>
		public EntityQuery<UnitAssetChargeDetailEntity> UnitAssetChargeDetail
		{
			get { return Create<UnitAssetChargeDetailEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the UnitAssetType entity.
		/// </summary>
		public EntityQuery<UnitAssetTypeEntity> UnitAssetType
		{
			get { return Create<UnitAssetTypeEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the VirtualAccount entity.
		/// </summary>
		public EntityQuery<VirtualAccountEntity> VirtualAccount
		{
			get { return Create<VirtualAccountEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the VirtualAccountForCostTypeAndKind entity.
		/// </summary>
		public EntityQuery<VirtualAccountForCostTypeAndKindEntity> VirtualAccountForCostTypeAndKind
		{
			get { return Create<VirtualAccountForCostTypeAndKindEntity>(); }
		}
		
		/// <summary>
		/// Creates a new Query for the VirtualAccountForDuesTypeAndKind entity.
		/// </summary>
		public EntityQuery<VirtualAccountForDuesTypeAndKindEntity> VirtualAccountForDuesTypeAndKind
		{
			get { return Create<VirtualAccountForDuesTypeAndKindEntity>(); }
		}
	}
}
