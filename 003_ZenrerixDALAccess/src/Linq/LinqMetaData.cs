/*
 * Maps the data-access layer's entity types to LINQ query roots. Each entity has a property that
 * returns a new DataSource2 bound to the adapter, function mappings and context held in three
 * fields. GetQueryableForEntity offers the same roots either by a numeric EntityType value or by a
 * generic type argument. A caller constructs the object with an adapter, and optionally with
 * mappings. It may then adjust AdapterToUse, CustomFunctionMappings or ContextToUse through their
 * setters before reading a property to start a query. The fields are read only when a source is
 * built, so any setting must come before the read whose source should use it. No source is cached;
 * every read creates a new one.
 */
namespace Zenrerix.DALAccess.Linq
{
	/// <summary>Meta-data class which is used for building linq queries.</summary>
	public class LinqMetaData : SD.LLBLGen.Pro.LinqSupportClasses.ILinqMetaData
	{
		/// <summary>
		/// Adapter passed to every DataSource2 this class builds. After the parameterless
		/// constructor it is null until AdapterToUse is assigned. Each source receives whatever
		/// reference the field holds at the moment that source is created.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IDataAccessAdapter _adapterToUse;
		/// <summary>
		/// Function mappings passed to each DataSource2 as its third argument. They are null unless
		/// given to the two-argument constructor or assigned through CustomFunctionMappings.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.FunctionMappingStore _customFunctionMappings;
		/// <summary>
		/// Context passed to each DataSource2 as its fourth argument. No constructor assigns it, so
		/// it keeps its default null until ContextToUse is set.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.Context _contextToUse;
		
		/// <summary>CTor</summary>
		public LinqMetaData() : this(null, null)
		{
		}

		/// <summary>CTor</summary>
		/// <param name="adapterToUse">the adapter to use in queries.</param>
		public LinqMetaData(SD.LLBLGen.Pro.ORMSupportClasses.IDataAccessAdapter adapterToUse):this(adapterToUse, null)
		{
		}

		/// <summary>CTor</summary>
		/// <param name="adapterToUse">the adapter to use in queries.</param>
		/// <param name="customFunctionMappings">Custom function mappings to use.</param>
		public LinqMetaData(SD.LLBLGen.Pro.ORMSupportClasses.IDataAccessAdapter adapterToUse, SD.LLBLGen.Pro.ORMSupportClasses.FunctionMappingStore customFunctionMappings)
		{
			// The other two constructors chain here, so this is the only place the constructor
			// arguments are stored. The single-argument constructor arrives with null mappings,
			// and the parameterless one with both values null.
			_adapterToUse = adapterToUse;
			// Neither argument is checked. A null is stored as given and then handed on to every
			// query source built from this object.
			_customFunctionMappings = customFunctionMappings;
		}
		
		/// <summary>Gets the IQueryable for the entity passed in. Doesn't expose generic parameters.</summary>
		/// <param name="typeOfEntity">The type of the entity target.</param>
		/// <returns>IQueryable implementation</returns>
		public SD.LLBLGen.Pro.LinqSupportClasses.IDataSource GetQueryableForEntity(int typeOfEntity)
		{
			// Starts as null, so an entity type with no matching case leads to a null result
			// rather than an exception thrown from this method.
			SD.LLBLGen.Pro.LinqSupportClasses.IDataSource toReturn = null;
			// Casting an int to the EntityType enum does not throw, even for a value that matches
			// no member; such a value falls through to the default branch. Each named case reads
			// the matching property, which builds a new source. The result is widened to the
			// non-generic IDataSource interface, so one return type serves every entity.
			switch((Zenrerix.DALAccess.EntityType)typeOfEntity)
			{
				// Every case follows the same pattern: the enum member's name without its Entity
				// suffix is the name of the property read, so AccountEntity maps to Account.
				// Adding an entity means adding a case here as well as its property; otherwise
				// this method returns null for the new value.
				case EntityType.AccountEntity:
					toReturn = this.Account;
					break;
				case EntityType.AccountTransferEntity:
					toReturn = this.AccountTransfer;
					break;
				case EntityType.AsnadEntity:
					toReturn = this.Asnad;
					break;
				case EntityType.AssetEntity:
					toReturn = this.Asset;
					break;
				case EntityType.AssetHistoryEntity:
					toReturn = this.AssetHistory;
					break;
				case EntityType.AssetSerialEntity:
					toReturn = this.AssetSerial;
					break;
				case EntityType.AssetTypeEntity:
					toReturn = this.AssetType;
					break;
				case EntityType.CallEntity:
					toReturn = this.Call;
					break;
				case EntityType.CheckBookEntity:
					toReturn = this.CheckBook;
					break;
				case EntityType.CoefficientStageEntity:
					toReturn = this.CoefficientStage;
					break;
				case EntityType.ContractEntity:
					toReturn = this.Contract;
					break;
				case EntityType.ContractPeriodicServiceEntity:
					toReturn = this.ContractPeriodicService;
					break;
				case EntityType.ContractTypeEntity:
					toReturn = this.ContractType;
					break;
				case EntityType.CostEntity:
					toReturn = this.Cost;
					break;
				case EntityType.CostKindEntity:
					toReturn = this.CostKind;
					break;
				case EntityType.CostPriceRangeEntity:
					toReturn = this.CostPriceRange;
					break;
				case EntityType.CostTypeEntity:
					toReturn = this.CostType;
					break;
				case EntityType.CreditLockEntity:
					toReturn = this.CreditLock;
					break;
				case EntityType.DiscountEntity:
					toReturn = this.Discount;
					break;
				case EntityType.DueEntity:
					toReturn = this.Due;
					break;
				case EntityType.DuesKindEntity:
					toReturn = this.DuesKind;
					break;
				// The enum member and the property both use the name DuesPenaltyProfileStatu as
				// declared. Renaming one without the other makes this case fail to compile.
				case EntityType.DuesPenaltyProfileStatuEntity:
					toReturn = this.DuesPenaltyProfileStatu;
					break;
				case EntityType.DuesTypeEntity:
					toReturn = this.DuesType;
					break;
				case EntityType.EncouragementProfileEntity:
					toReturn = this.EncouragementProfile;
					break;
				case EntityType.EncouragementProfileForDuesTypeAndKindInGroupEntity:
					toReturn = this.EncouragementProfileForDuesTypeAndKindInGroup;
					break;
				case EntityType.ExpensePaymentHistoryEntity:
					toReturn = this.ExpensePaymentHistory;
					break;
				case EntityType.ExpenseTypeDivisionMethodEntity:
					toReturn = this.ExpenseTypeDivisionMethod;
					break;
				case EntityType.ExpenseTypeUnitEntity:
					toReturn = this.ExpenseTypeUnit;
					break;
				case EntityType.ExpenseUnitPortionBasedOnParameterEntity:
					toReturn = this.ExpenseUnitPortionBasedOnParameter;
					break;
				case EntityType.ExpenseUnitUsageHistoryEntity:
					toReturn = this.ExpenseUnitUsageHistory;
					break;
				case EntityType.ExtraTransactionEntity:
					toReturn = this.ExtraTransaction;
					break;
				case EntityType.GrantedLoanEntity:
					toReturn = this.GrantedLoan;
					break;
				case EntityType.GroupEntity:
					toReturn = this.Group;
					break;
				case EntityType.GuaranteeChequeEntity:
					toReturn = this.GuaranteeCheque;
					break;
				case EntityType.IncomeTypeEntity:
					toReturn = this.IncomeType;
					break;
				case EntityType.IssuedChequeEntity:
					toReturn = this.IssuedCheque;
					break;
				case EntityType.LogEntity:
					toReturn = this.Log;
					break;
				case EntityType.MessageTemplateEntity:
					toReturn = this.MessageTemplate;
					break;
				case EntityType.MessageTypeEntity:
					toReturn = this.MessageType;
					break;
				case EntityType.MonthlyChargeFormulaEntity:
					toReturn = this.MonthlyChargeFormula;
					break;
				case EntityType.MonthlyChargeFormulaUnitAssetEntity:
					toReturn = this.MonthlyChargeFormulaUnitAsset;
					break;
				case EntityType.NoteEntity:
					toReturn = this.Note;
					break;
				case EntityType.PenaltyDueEntity:
					toReturn = this.PenaltyDue;
					break;
				case EntityType.PenaltyProfileEntity:
					toReturn = this.PenaltyProfile;
					break;
				case EntityType.PenaltyProfileForDuesTypeAndKindInGroupEntity:
					toReturn = this.PenaltyProfileForDuesTypeAndKindInGroup;
					break;
				case EntityType.PenaltyRecordingTimeTypeEntity:
					toReturn = this.PenaltyRecordingTimeType;
					break;
				// Person, PersonAsset, PersonAssetType, PersonRole and PersonUnit are separate
				// enum members with separate properties. Each resolves to a source typed to its
				// own entity class even though the names share a prefix.
				case EntityType.PersonEntity:
					toReturn = this.Person;
					break;
				case EntityType.PersonAssetEntity:
					toReturn = this.PersonAsset;
					break;
				case EntityType.PersonAssetTypeEntity:
					toReturn = this.PersonAssetType;
					break;
				case EntityType.PersonRoleEntity:
					toReturn = this.PersonRole;
					break;
				case EntityType.PersonUnitEntity:
					toReturn = this.PersonUnit;
					break;
				case EntityType.PrePaymentEntity:
					toReturn = this.PrePayment;
					break;
				case EntityType.ProjectEntity:
					toReturn = this.Project;
					break;
				case EntityType.ReceivedChequeEntity:
					toReturn = this.ReceivedCheque;
					break;
				case EntityType.ReceivedLoanEntity:
					toReturn = this.ReceivedLoan;
					break;
				case EntityType.RecMoneyEntity:
					toReturn = this.RecMoney;
					break;
				case EntityType.RecMoneyDetailEntity:
					toReturn = this.RecMoneyDetail;
					break;
				case EntityType.RecurringCostEntity:
					toReturn = this.RecurringCost;
					break;
				case EntityType.RecurringDueEntity:
					toReturn = this.RecurringDue;
					break;
				case EntityType.ResidenceRecordEntity:
					toReturn = this.ResidenceRecord;
					break;
				// ResidenceStatu is used here exactly as the enum member and the property name it,
				// without the Entity suffix.
				case EntityType.ResidenceStatuEntity:
					toReturn = this.ResidenceStatu;
					break;
				case EntityType.RoleEntity:
					toReturn = this.Role;
					break;
				case EntityType.RoleSectionAccessEntity:
					toReturn = this.RoleSectionAccess;
					break;
				case EntityType.SectionEntity:
					toReturn = this.Section;
					break;
				case EntityType.SettingEntity:
					toReturn = this.Setting;
					break;
				case EntityType.SmslogEntity:
					toReturn = this.Smslog;
					break;
				case EntityType.UnitEntity:
					toReturn = this.Unit;
					break;
				case EntityType.UnitAssetEntity:
					toReturn = this.UnitAsset;
					break;
				case EntityType.UnitAssetChargeDetailEntity:
					toReturn = this.UnitAssetChargeDetail;
					break;
				case EntityType.UnitAssetTypeEntity:
					toReturn = this.UnitAssetType;
					break;
				case EntityType.VirtualAccountEntity:
					toReturn = this.VirtualAccount;
					break;
				case EntityType.VirtualAccountForCostTypeAndKindEntity:
					toReturn = this.VirtualAccountForCostTypeAndKind;
					break;
				case EntityType.VirtualAccountForDuesTypeAndKindEntity:
					toReturn = this.VirtualAccountForDuesTypeAndKind;
					break;
				// Reached for any value not listed above. The caller gets null, and calling a
				// member on that result without checking it first throws NullReferenceException.
				default:
					toReturn = null;
					break;
			}
			// Single exit point for all branches. Each call returns a newly built source, so two
			// calls with the same value never return the same object.
			return toReturn;
		}
		

		/// <summary>Gets the IQueryable for the entity passed in. Exposes all generic parameters used.</summary>
		/// <returns>IQueryable implementation</returns>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<TEntity> GetQueryableForEntity<TEntity>() where TEntity : class
		{
			// The constraint only requires a reference type, so any class compiles as TEntity;
			// this method does not itself restrict it to the entity classes listed in the switch.
			// It builds the source the same way the named properties do, so
			// GetQueryableForEntity<AccountEntity>() and Account give equivalent but separate
			// objects.
			return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<TEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse);
		}

		/// <summary>Gets the IQueryable for the AccountEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AccountEntity> Account
		{
			// Each read constructs a new DataSource2 and a new ElementCreator, passing the three
			// fields as they are at that moment. Nothing is cached; to reuse one source, a caller
			// keeps the returned value in a local.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AccountEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AccountTransferEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AccountTransferEntity> AccountTransfer
		{
			// Built the same way as every other entity property, with only the type argument
			// different. GetQueryableForEntity(int) returns this result, widened to IDataSource,
			// for EntityType.AccountTransferEntity.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AccountTransferEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AsnadEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AsnadEntity> Asnad
		{
			// The type argument fixes the element type of queries started from this source to
			// AsnadEntity. The property name is used exactly as declared alongside that entity
			// class.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AsnadEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AssetEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetEntity> Asset
		{
			// If the parameterless constructor was used and AdapterToUse was never set, the
			// adapter passed here is null. This getter still builds the source; it checks none of
			// its arguments.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AssetHistoryEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetHistoryEntity> AssetHistory
		{
			// ContextToUse is read here like the other two fields. A context assigned after this
			// property has been read does not reach the source that was already returned.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetHistoryEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AssetSerialEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetSerialEntity> AssetSerial
		{
			// Reading this property twice gives two distinct sources, and each gets its own
			// ElementCreator instead of a shared one.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetSerialEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the AssetTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetTypeEntity> AssetType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.AssetTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CallEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CallEntity> Call
		{
			// The store from CustomFunctionMappings is passed along unchanged, and a null store is
			// handed on as null.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CallEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CheckBookEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CheckBookEntity> CheckBook
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CheckBookEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CoefficientStageEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CoefficientStageEntity> CoefficientStage
		{
			// Gives the same result as GetQueryableForEntity<CoefficientStageEntity>(), because
			// both pass the same four arguments in the same order.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CoefficientStageEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ContractEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractEntity> Contract
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ContractPeriodicServiceEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractPeriodicServiceEntity> ContractPeriodicService
		{
			// Arguments go in the order adapter, element creator, function mappings, context.
			// Every getter in this class and the generic method use this order, so changing it
			// means changing each of them.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractPeriodicServiceEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ContractTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractTypeEntity> ContractType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ContractTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CostEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostEntity> Cost
		{
			// Cost, CostKind, CostPriceRange and CostType each yield a source typed to their own
			// entity class. They share nothing except the three fields read when each source is
			// created.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CostKindEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostKindEntity> CostKind
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostKindEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CostPriceRangeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostPriceRangeEntity> CostPriceRange
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostPriceRangeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CostTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostTypeEntity> CostType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CostTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the CreditLockEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CreditLockEntity> CreditLock
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.CreditLockEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the DiscountEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DiscountEntity> Discount
		{
			// This getter only constructs the source object; any query work happens in the code
			// that uses the returned value.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DiscountEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the DueEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DueEntity> Due
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DueEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the DuesKindEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesKindEntity> DuesKind
		{
			// DuesKind is the property the switch reads for EntityType.DuesKindEntity, so typed
			// access through this property and numeric access through GetQueryableForEntity(int)
			// end up with equivalent sources.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesKindEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the DuesPenaltyProfileStatuEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesPenaltyProfileStatuEntity> DuesPenaltyProfileStatu
		{
			// The name keeps the spelling of the entity class DuesPenaltyProfileStatuEntity, and
			// the switch case for that enum member reads this property.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesPenaltyProfileStatuEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the DuesTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesTypeEntity> DuesType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.DuesTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the EncouragementProfileEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.EncouragementProfileEntity> EncouragementProfile
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.EncouragementProfileEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the EncouragementProfileForDuesTypeAndKindInGroupEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.EncouragementProfileForDuesTypeAndKindInGroupEntity> EncouragementProfileForDuesTypeAndKindInGroup
		{
			// The long name matches the enum member
			// EncouragementProfileForDuesTypeAndKindInGroupEntity without its suffix, which is how
			// the switch pairs them.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.EncouragementProfileForDuesTypeAndKindInGroupEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExpensePaymentHistoryEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpensePaymentHistoryEntity> ExpensePaymentHistory
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpensePaymentHistoryEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExpenseTypeDivisionMethodEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseTypeDivisionMethodEntity> ExpenseTypeDivisionMethod
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseTypeDivisionMethodEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExpenseTypeUnitEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseTypeUnitEntity> ExpenseTypeUnit
		{
			// Like every getter, this runs with whatever adapter the object holds at the time of
			// the read. Swapping AdapterToUse between two reads therefore yields two sources bound
			// to different adapters.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseTypeUnitEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExpenseUnitPortionBasedOnParameterEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseUnitPortionBasedOnParameterEntity> ExpenseUnitPortionBasedOnParameter
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseUnitPortionBasedOnParameterEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExpenseUnitUsageHistoryEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseUnitUsageHistoryEntity> ExpenseUnitUsageHistory
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExpenseUnitUsageHistoryEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ExtraTransactionEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExtraTransactionEntity> ExtraTransaction
		{
			// The source's element type is ExtraTransactionEntity; queries from it produce that
			// type unless they project to something else.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ExtraTransactionEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the GrantedLoanEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GrantedLoanEntity> GrantedLoan
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GrantedLoanEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the GroupEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GroupEntity> Group
		{
			// Group is only the property name matched by EntityType.GroupEntity and has no link to
			// LINQ grouping operators within this class.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GroupEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the GuaranteeChequeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GuaranteeChequeEntity> GuaranteeCheque
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.GuaranteeChequeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the IncomeTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.IncomeTypeEntity> IncomeType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.IncomeTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the IssuedChequeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.IssuedChequeEntity> IssuedCheque
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.IssuedChequeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the LogEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.LogEntity> Log
		{
			// Log is the property name for LogEntity sources; reading it builds a query source and
			// writes nothing.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.LogEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the MessageTemplateEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MessageTemplateEntity> MessageTemplate
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MessageTemplateEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the MessageTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MessageTypeEntity> MessageType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MessageTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the MonthlyChargeFormulaEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MonthlyChargeFormulaEntity> MonthlyChargeFormula
		{
			// MonthlyChargeFormula and MonthlyChargeFormulaUnitAsset are distinct properties with
			// distinct enum cases, so each needs its own case when the switch is edited.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MonthlyChargeFormulaEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the MonthlyChargeFormulaUnitAssetEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MonthlyChargeFormulaUnitAssetEntity> MonthlyChargeFormulaUnitAsset
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.MonthlyChargeFormulaUnitAssetEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the NoteEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.NoteEntity> Note
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.NoteEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PenaltyDueEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyDueEntity> PenaltyDue
		{
			// A new ElementCreator is constructed on every read here, as in every other getter,
			// instead of being held in a field.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyDueEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PenaltyProfileEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyProfileEntity> PenaltyProfile
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyProfileEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PenaltyProfileForDuesTypeAndKindInGroupEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyProfileForDuesTypeAndKindInGroupEntity> PenaltyProfileForDuesTypeAndKindInGroup
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyProfileForDuesTypeAndKindInGroupEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PenaltyRecordingTimeTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyRecordingTimeTypeEntity> PenaltyRecordingTimeType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PenaltyRecordingTimeTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PersonEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonEntity> Person
		{
			// The switch reaches this getter only through EntityType.PersonEntity; the other
			// Person-prefixed members have their own getters.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PersonAssetEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonAssetEntity> PersonAsset
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonAssetEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PersonAssetTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonAssetTypeEntity> PersonAssetType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonAssetTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PersonRoleEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonRoleEntity> PersonRole
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonRoleEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PersonUnitEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonUnitEntity> PersonUnit
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PersonUnitEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the PrePaymentEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PrePaymentEntity> PrePayment
		{
			// With both optional constructor arguments omitted and no setters called, this source
			// receives null for the adapter, the mappings and the context.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.PrePaymentEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ProjectEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ProjectEntity> Project
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ProjectEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ReceivedChequeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ReceivedChequeEntity> ReceivedCheque
		{
			// ReceivedCheque, IssuedCheque and GuaranteeCheque are separate roots; each getter
			// passes the same shared fields, but the type argument keeps their queries apart.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ReceivedChequeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ReceivedLoanEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ReceivedLoanEntity> ReceivedLoan
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ReceivedLoanEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RecMoneyEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecMoneyEntity> RecMoney
		{
			// RecMoney and RecMoneyDetail are separate properties and separate switch cases; the
			// names are used as declared.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecMoneyEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RecMoneyDetailEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecMoneyDetailEntity> RecMoneyDetail
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecMoneyDetailEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RecurringCostEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecurringCostEntity> RecurringCost
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecurringCostEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RecurringDueEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecurringDueEntity> RecurringDue
		{
			// RecurringDue and RecurringCost follow the same construction; only the entity type
			// argument differs.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RecurringDueEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ResidenceRecordEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ResidenceRecordEntity> ResidenceRecord
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ResidenceRecordEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the ResidenceStatuEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ResidenceStatuEntity> ResidenceStatu
		{
			// The property name ResidenceStatu matches the entity class name without its suffix,
			// as the switch expects.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.ResidenceStatuEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RoleEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RoleEntity> Role
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RoleEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the RoleSectionAccessEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RoleSectionAccessEntity> RoleSectionAccess
		{
			// Like the other getters, this reads three mutable fields without locking. The
			// arguments it passes are simply whatever the fields hold at the instant of the read.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.RoleSectionAccessEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the SectionEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SectionEntity> Section
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SectionEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the SettingEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SettingEntity> Setting
		{
			// Setting is the property name for SettingEntity sources, and it is unrelated to the
			// three property setters further down.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SettingEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the SmslogEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SmslogEntity> Smslog
		{
			// The name Smslog is kept exactly as the enum member SmslogEntity spells it without
			// its suffix.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.SmslogEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the UnitEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitEntity> Unit
		{
			// Unit, UnitAsset, UnitAssetChargeDetail and UnitAssetType each have their own getter
			// and switch case, so adding a fifth Unit-prefixed entity needs both.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the UnitAssetEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetEntity> UnitAsset
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the UnitAssetChargeDetailEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetChargeDetailEntity> UnitAssetChargeDetail
		{
			// Returns a new source typed to UnitAssetChargeDetailEntity and built from the current
			// adapter, mappings and context.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetChargeDetailEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the UnitAssetTypeEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetTypeEntity> UnitAssetType
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.UnitAssetTypeEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the VirtualAccountEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountEntity> VirtualAccount
		{
			// VirtualAccount and its two ForCostTypeAndKind and ForDuesTypeAndKind variants are
			// separate roots, each reached from its own enum member.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the VirtualAccountForCostTypeAndKindEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForCostTypeAndKindEntity> VirtualAccountForCostTypeAndKind
		{
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForCostTypeAndKindEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}
		
		/// <summary>Gets the IQueryable for the VirtualAccountForDuesTypeAndKindEntity entities</summary>
		public SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForDuesTypeAndKindEntity> VirtualAccountForDuesTypeAndKind
		{
			// Last of the entity properties. The final named case in the switch maps here, and any
			// value without a case falls to the default null.
			get { return new SD.LLBLGen.Pro.LinqSupportClasses.DataSource2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForDuesTypeAndKindEntity>(_adapterToUse, new Zenrerix.DALAccess.FactoryClasses.ElementCreator(), _customFunctionMappings, _contextToUse); }
		}

		/// <summary>Gets / sets the adapter to use in queries.</summary>
		public SD.LLBLGen.Pro.ORMSupportClasses.IDataAccessAdapter AdapterToUse
		{
			// Returns the field that every getter reads, so it shows the adapter that the next
			// source built will receive.
			get { return _adapterToUse;	}
			// Accepts null without a check. Only sources built after the assignment see the new
			// value; ones already returned keep the adapter they were given.
			set { _adapterToUse = value; }
		}
		
		/// <summary>Gets / sets the custom function mappings to use in queries.</summary>
		public SD.LLBLGen.Pro.ORMSupportClasses.FunctionMappingStore CustomFunctionMappings
		{
			// Returns the store that the next source built will receive; it is null unless it was
			// supplied or assigned.
			get { return _customFunctionMappings; }
			// Replaces the store for sources created from now on. Sources returned earlier were
			// built with the previous value.
			set { _customFunctionMappings = value; }
		}
		
		/// <summary>Gets / sets the context to use in queries.</summary>
		public SD.LLBLGen.Pro.ORMSupportClasses.Context ContextToUse
		{
			// Returns the context field, which stays null until this setter is used because no
			// constructor assigns it.
			get { return _contextToUse; }
			// Setting this is the only way to supply a context. Do it before reading an entity
			// property, because the value is copied into the DataSource2 arguments at construction
			// time.
			set { _contextToUse = value; }
		}
	}
}
