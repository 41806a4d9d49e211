/*
 * Builds new, empty entity objects for the data access layer, with one factory class per entity.
 * Each factory passes its entity name, its EntityType value and false to the EntityFactoryBase2
 * constructor. Each also overrides Create(fields) to wrap a supplied fields object in a new entity
 * of its own type. GeneralEntityFactory.Create uses a switch to turn an EntityType value into a
 * freshly built factory and returns that factory's parameterless Create() result, or null when no
 * case matches. EntityFactoryFactory's static constructor calls GeneralEntityFactory.Create once
 * for every EntityType value and then calls GetType on each result, so every enum member needs a
 * case here.
 */
using System;

namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>
	/// Factory to create new, empty UnitAssetEntity objects.
	/// </summary>
	[Serializable()]
	public class UnitAssetEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.UnitAssetEntity>
	{
		/// <summary>CTor</summary>
		public UnitAssetEntityFactory() : base("UnitAssetEntity", Zenrerix.DALAccess.EntityType.UnitAssetEntity, false)
		{
		}
		/// <summary>Creates a new instance of the UnitAssetEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// The factory holds no state of its own, so one instance can serve any number of
			// Create calls. The entity type it builds is fixed by the generic argument and the
			// base constructor arguments above.
			return new Zenrerix.DALAccess.EntityClasses.UnitAssetEntity(fields);
		}
	}

	/// <summary>
	/// Factory to create new, empty UnitAssetChargeDetailEntity objects.
	/// </summary>
	[Serializable()]
	public class UnitAssetChargeDetailEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.UnitAssetChargeDetailEntity>
	{
		/// <summary>CTor</summary>
		public UnitAssetChargeDetailEntityFactory() : base("UnitAssetChargeDetailEntity", Zenrerix.DALAccess.EntityType.UnitAssetChargeDetailEntity, false)
		{
		}
		/// <summary>Creates a new instance of the UnitAssetChargeDetailEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// The name string, the EntityType member and the class constructed here must all name
			// the same entity, so that the factory describes what it actually builds.
			return new Zenrerix.DALAccess.EntityClasses.UnitAssetChargeDetailEntity(fields);
		}
	}

	/// <summary>
	/// Factory to create new, empty UnitAssetTypeEntity objects.
	/// </summary>
	[Serializable()]
	public class UnitAssetTypeEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.UnitAssetTypeEntity>
	{
		/// <summary>CTor</summary>
		public UnitAssetTypeEntityFactory() : base("UnitAssetTypeEntity", Zenrerix.DALAccess.EntityType.UnitAssetTypeEntity, false)
		{
		}
		/// <summary>Creates a new instance of the UnitAssetTypeEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// Returns a new UnitAssetTypeEntity built around the passed fields. Nothing here
			// checks the fields object, so whatever the caller supplies reaches the entity
			// constructor unchanged.
			return new Zenrerix.DALAccess.EntityClasses.UnitAssetTypeEntity(fields);
		}
	}

	/// <summary>
	/// Factory to create new, empty VirtualAccountEntity objects.
	/// </summary>
	[Serializable()]
	public class VirtualAccountEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.VirtualAccountEntity>
	{
		/// <summary>CTor</summary>
		public VirtualAccountEntityFactory() : base("VirtualAccountEntity", Zenrerix.DALAccess.EntityType.VirtualAccountEntity, false)
		{
		}
		/// <summary>Creates a new instance of the VirtualAccountEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// As with the factories above, the base constructor gets the literal entity name, the
			// matching EntityType member and false. Only the entity class differs from one factory
			// to the next.
			return new Zenrerix.DALAccess.EntityClasses.VirtualAccountEntity(fields);
		}
	}

	/// <summary>
	/// Factory to create new, empty VirtualAccountForCostTypeAndKindEntity objects.
	/// </summary>
	[Serializable()]
	public class VirtualAccountForCostTypeAndKindEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForCostTypeAndKindEntity>
	{
		/// <summary>CTor</summary>
		public VirtualAccountForCostTypeAndKindEntityFactory() : base("VirtualAccountForCostTypeAndKindEntity", Zenrerix.DALAccess.EntityType.VirtualAccountForCostTypeAndKindEntity, false)
		{
		}
		/// <summary>Creates a new instance of the VirtualAccountForCostTypeAndKindEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// Creates the entity directly from the caller's fields object and performs no lookup
			// of field definitions itself.
			return new Zenrerix.DALAccess.EntityClasses.VirtualAccountForCostTypeAndKindEntity(fields);
		}
	}

	/// <summary>
	/// Factory to create new, empty VirtualAccountForDuesTypeAndKindEntity objects.
	/// </summary>
	[Serializable()]
	public class VirtualAccountForDuesTypeAndKindEntityFactory : EntityFactoryBase2<Zenrerix.DALAccess.EntityClasses.VirtualAccountForDuesTypeAndKindEntity>
	{
		/// <summary>CTor</summary>
		public VirtualAccountForDuesTypeAndKindEntityFactory() : base("VirtualAccountForDuesTypeAndKindEntity", Zenrerix.DALAccess.EntityType.VirtualAccountForDuesTypeAndKindEntity, false)
		{
		}
		/// <summary>Creates a new instance of the VirtualAccountForDuesTypeAndKindEntity type.</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <returns>A new SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// Last of the per-entity factories in this file. Its EntityType member is also the
			// last case handled by GeneralEntityFactory.Create below.
			return new Zenrerix.DALAccess.EntityClasses.VirtualAccountForDuesTypeAndKindEntity(fields);
		}
	}

	/// <summary>
	/// General purpose factory class to create EntityFactory and Entity objects.
	/// </summary>
	[Serializable()]
	public class GeneralEntityFactory
	{		
		/// <summary>Creates a new Entity instance for the entity type passed in</summary>
		/// <param name="entityTypeToCreate">The type of the entity.</param>
		/// <returns>New IEntity instance of the typed passed in.</returns>
		 public static SD.LLBLGen.Pro.ORMSupportClasses.IEntity2 Create(EntityType entityTypeToCreate)
		 {
			// Stays null when the switch finds no matching case. That is how an EntityType value
			// with no factory produces a null result instead of an exception.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 factoryToUse = null;
			// Each call constructs a new factory instance and nothing is cached here, unlike
			// EntityFactoryFactory, which keeps one factory per entity CLR type. For example,
			// EntityType.UnitAssetEntity selects UnitAssetEntityFactory. A value cast from an int
			// outside the enum, such as (EntityType)999 arriving through
			// ElementCreator.GetFactoryImpl(int), matches no case.
			switch(entityTypeToCreate)
			{
				// Case order has no effect on the result, because the switch matches by value.
				// Each case only picks a factory, and the entity is created once after the switch.
				case EntityType.AccountEntity:
					factoryToUse = new AccountEntityFactory();
					break;
				case EntityType.AccountTransferEntity:
					factoryToUse = new AccountTransferEntityFactory();
					break;
				case EntityType.AsnadEntity:
					factoryToUse = new AsnadEntityFactory();
					break;
				case EntityType.AssetEntity:
					factoryToUse = new AssetEntityFactory();
					break;
				case EntityType.AssetHistoryEntity:
					factoryToUse = new AssetHistoryEntityFactory();
					break;
				case EntityType.AssetSerialEntity:
					factoryToUse = new AssetSerialEntityFactory();
					break;
				case EntityType.AssetTypeEntity:
					factoryToUse = new AssetTypeEntityFactory();
					break;
				case EntityType.CallEntity:
					factoryToUse = new CallEntityFactory();
					break;
				case EntityType.CheckBookEntity:
					factoryToUse = new CheckBookEntityFactory();
					break;
				case EntityType.CoefficientStageEntity:
					factoryToUse = new CoefficientStageEntityFactory();
					break;
				case EntityType.ContractEntity:
					factoryToUse = new ContractEntityFactory();
					break;
				case EntityType.ContractPeriodicServiceEntity:
					factoryToUse = new ContractPeriodicServiceEntityFactory();
					break;
				case EntityType.ContractTypeEntity:
					factoryToUse = new ContractTypeEntityFactory();
					break;
				case EntityType.CostEntity:
					factoryToUse = new CostEntityFactory();
					break;
				case EntityType.CostKindEntity:
					factoryToUse = new CostKindEntityFactory();
					break;
				case EntityType.CostPriceRangeEntity:
					factoryToUse = new CostPriceRangeEntityFactory();
					break;
				case EntityType.CostTypeEntity:
					factoryToUse = new CostTypeEntityFactory();
					break;
				case EntityType.CreditLockEntity:
					factoryToUse = new CreditLockEntityFactory();
					break;
				case EntityType.DiscountEntity:
					factoryToUse = new DiscountEntityFactory();
					break;
				case EntityType.DueEntity:
					factoryToUse = new DueEntityFactory();
					break;
				case EntityType.DuesKindEntity:
					factoryToUse = new DuesKindEntityFactory();
					break;
				case EntityType.DuesPenaltyProfileStatuEntity:
					factoryToUse = new DuesPenaltyProfileStatuEntityFactory();
					break;
				case EntityType.DuesTypeEntity:
					factoryToUse = new DuesTypeEntityFactory();
					break;
				case EntityType.EncouragementProfileEntity:
					factoryToUse = new EncouragementProfileEntityFactory();
					break;
				case EntityType.EncouragementProfileForDuesTypeAndKindInGroupEntity:
					factoryToUse = new EncouragementProfileForDuesTypeAndKindInGroupEntityFactory();
					break;
				case EntityType.ExpensePaymentHistoryEntity:
					factoryToUse = new ExpensePaymentHistoryEntityFactory();
					break;
				case EntityType.ExpenseTypeDivisionMethodEntity:
					factoryToUse = new ExpenseTypeDivisionMethodEntityFactory();
					break;
				case EntityType.ExpenseTypeUnitEntity:
					factoryToUse = new ExpenseTypeUnitEntityFactory();
					break;
				case EntityType.ExpenseUnitPortionBasedOnParameterEntity:
					factoryToUse = new ExpenseUnitPortionBasedOnParameterEntityFactory();
					break;
				case EntityType.ExpenseUnitUsageHistoryEntity:
					factoryToUse = new ExpenseUnitUsageHistoryEntityFactory();
					break;
				case EntityType.ExtraTransactionEntity:
					factoryToUse = new ExtraTransactionEntityFactory();
					break;
				case EntityType.GrantedLoanEntity:
					factoryToUse = new GrantedLoanEntityFactory();
					break;
				case EntityType.GroupEntity:
					factoryToUse = new GroupEntityFactory();
					break;
				case EntityType.GuaranteeChequeEntity:
					factoryToUse = new GuaranteeChequeEntityFactory();
					break;
				case EntityType.IncomeTypeEntity:
					factoryToUse = new IncomeTypeEntityFactory();
					break;
				case EntityType.IssuedChequeEntity:
					factoryToUse = new IssuedChequeEntityFactory();
					break;
				case EntityType.LogEntity:
					factoryToUse = new LogEntityFactory();
					break;
				case EntityType.MessageTemplateEntity:
					factoryToUse = new MessageTemplateEntityFactory();
					break;
				case EntityType.MessageTypeEntity:
					factoryToUse = new MessageTypeEntityFactory();
					break;
				case EntityType.MonthlyChargeFormulaEntity:
					factoryToUse = new MonthlyChargeFormulaEntityFactory();
					break;
				case EntityType.MonthlyChargeFormulaUnitAssetEntity:
					factoryToUse = new MonthlyChargeFormulaUnitAssetEntityFactory();
					break;
				case EntityType.NoteEntity:
					factoryToUse = new NoteEntityFactory();
					break;
				case EntityType.PenaltyDueEntity:
					factoryToUse = new PenaltyDueEntityFactory();
					break;
				case EntityType.PenaltyProfileEntity:
					factoryToUse = new PenaltyProfileEntityFactory();
					break;
				case EntityType.PenaltyProfileForDuesTypeAndKindInGroupEntity:
					factoryToUse = new PenaltyProfileForDuesTypeAndKindInGroupEntityFactory();
					break;
				case EntityType.PenaltyRecordingTimeTypeEntity:
					factoryToUse = new PenaltyRecordingTimeTypeEntityFactory();
					break;
				case EntityType.PersonEntity:
					factoryToUse = new PersonEntityFactory();
					break;
				case EntityType.PersonAssetEntity:
					factoryToUse = new PersonAssetEntityFactory();
					break;
				case EntityType.PersonAssetTypeEntity:
					factoryToUse = new PersonAssetTypeEntityFactory();
					break;
				case EntityType.PersonRoleEntity:
					factoryToUse = new PersonRoleEntityFactory();
					break;
				case EntityType.PersonUnitEntity:
					factoryToUse = new PersonUnitEntityFactory();
					break;
				case EntityType.PrePaymentEntity:
					factoryToUse = new PrePaymentEntityFactory();
					break;
				case EntityType.ProjectEntity:
					factoryToUse = new ProjectEntityFactory();
					break;
				case EntityType.ReceivedChequeEntity:
					factoryToUse = new ReceivedChequeEntityFactory();
					break;
				case EntityType.ReceivedLoanEntity:
					factoryToUse = new ReceivedLoanEntityFactory();
					break;
				case EntityType.RecMoneyEntity:
					factoryToUse = new RecMoneyEntityFactory();
					break;
				case EntityType.RecMoneyDetailEntity:
					factoryToUse = new RecMoneyDetailEntityFactory();
					break;
				case EntityType.RecurringCostEntity:
					factoryToUse = new RecurringCostEntityFactory();
					break;
				case EntityType.RecurringDueEntity:
					factoryToUse = new RecurringDueEntityFactory();
					break;
				case EntityType.ResidenceRecordEntity:
					factoryToUse = new ResidenceRecordEntityFactory();
					break;
				case EntityType.ResidenceStatuEntity:
					factoryToUse = new ResidenceStatuEntityFactory();
					break;
				case EntityType.RoleEntity:
					factoryToUse = new RoleEntityFactory();
					break;
				case EntityType.RoleSectionAccessEntity:
					factoryToUse = new RoleSectionAccessEntityFactory();
					break;
				case EntityType.SectionEntity:
					factoryToUse = new SectionEntityFactory();
					break;
				case EntityType.SettingEntity:
					factoryToUse = new SettingEntityFactory();
					break;
				case EntityType.SmslogEntity:
					factoryToUse = new SmslogEntityFactory();
					break;
				case EntityType.UnitEntity:
					factoryToUse = new UnitEntityFactory();
					break;
				// The UnitAsset and VirtualAccount cases from here to the end use the factory
				// classes defined at the top of this file.
				case EntityType.UnitAssetEntity:
					factoryToUse = new UnitAssetEntityFactory();
					break;
				case EntityType.UnitAssetChargeDetailEntity:
					factoryToUse = new UnitAssetChargeDetailEntityFactory();
					break;
				case EntityType.UnitAssetTypeEntity:
					factoryToUse = new UnitAssetTypeEntityFactory();
					break;
				case EntityType.VirtualAccountEntity:
					factoryToUse = new VirtualAccountEntityFactory();
					break;
				case EntityType.VirtualAccountForCostTypeAndKindEntity:
					factoryToUse = new VirtualAccountForCostTypeAndKindEntityFactory();
					break;
				// A new EntityType member needs a matching case here. EntityFactoryFactory's
				// static constructor creates one entity per enum value and calls GetType on it, so
				// a null result would throw while that class initialises.
				case EntityType.VirtualAccountForDuesTypeAndKindEntity:
					factoryToUse = new VirtualAccountForDuesTypeAndKindEntityFactory();
					break;
			}
			// The null check only covers values the switch did not match. The initial state of the
			// returned entity comes from the chosen factory's parameterless Create.
			// EntityFactoryFactory.GetFactory(EntityType) also calls GetType on this result, so it
			// needs a non-null entity too.
			return (factoryToUse==null ? null : factoryToUse.Create());
		 }

	}
}
