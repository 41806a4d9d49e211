/*
 * Builds empty field collections for entities and for typed views, returning either an
 * IEntityFields2 or an array of field objects whose layout comes from the field-info provider
 * singleton. Entity requests turn the EntityType value into its member name through a name cache
 * that the static constructor fills once, then ask the provider for that name's fields together
 * with the inheritance-info provider. Typed view requests pass through a switch that picks one
 * private builder per TypedViewType member. Each builder sizes a new EntityFields2 with a fixed
 * count, attaches the provider's field indexes stored under the view's name, and fills every slot
 * by casting the loop index to that view's field-index enum and passing it to
 * EntityFieldFactory.Create. An unknown typed view value yields null, while an unknown entity
 * value fails at the cache lookup.
 */
namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>Factory to create new, empty IEntityFields2 objects.</summary>
	public static class EntityFieldsFactory
	{
		/// <summary>Cache for the enum type to name lookup. Is static, also static dictionaries are according to Patterns thread safe for multiple reads.</summary>
		private static readonly System.Collections.Generic.Dictionary<EntityType, string> _entityTypeNamesCache;
		
		/// <summary>CTor</summary>
		static EntityFieldsFactory()
		{ 
			// The dictionary is filled only here, and the rest of this class only reads it, so
			// CreateEntityFieldsObject never has to call the Enum reflection methods after type
			// initialization has finished.
			_entityTypeNamesCache = new System.Collections.Generic.Dictionary<EntityType, string>();
			// Enum.GetValues returns one entry per declared member, so every EntityType member
			// gets a key. If two members shared one numeric value, that value would arrive twice
			// and the second Add would throw. The static constructor would then fail, and every
			// later use of this class would throw TypeInitializationException.
			foreach(EntityType value in System.Enum.GetValues(typeof(EntityType)))
			{
				// Enum.GetName returns the member name as written in the enum.
				// CreateEntityFieldsObject hands that exact text to the provider, so the provider
				// must know each entity by the same spelling as its EntityType member.
				_entityTypeNamesCache.Add(value, System.Enum.GetName(typeof(EntityType), value));
			}
		}

        /// <summary>Creates a new IEntityFields2 object which is specific for the passed EntityType value, represented by enum value</summary>
        /// <param name="relatedEntityType">EntityType value which is the related entitytype to this IEntityFields2 object, the IEntityFields2 object will be specific for this entitytype</param>
        /// <returns>a new, empty IEntityFields2 object</returns>
        public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateEntityFieldsObject(EntityType relatedEntityType)
        {
            // The value is first turned into its member name through the cache. The provider then
            // builds the fields for that name, using the inheritance-info provider. A value with
            // no declared member, such as an integer cast to EntityType, has no key in the cache,
            // so the dictionary indexer throws KeyNotFoundException before the provider is
            // reached. The typed view path below handles an unknown value differently: it returns
            // null.
            return Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetEntityFields(Zenrerix.DALAccess.HelperClasses.InheritanceInfoProviderSingleton.GetInstance(), _entityTypeNamesCache[relatedEntityType]);
        }
		
		/// <summary>Fills a collection of IEntityFieldCore objects with new IEntityFieldCore objects which represent the fields of the entity with the name passed in. </summary>
		/// <param name="entityName">Name of the entity for which the fields have to be created.</param>
		/// <returns>Created array of IEntityFieldCore objects with the fields of the entity with the name passed in.</returns>
        internal static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldCore[] CreateFields(string entityName)
		{
			// Goes straight to the provider with the caller's string and skips the name cache, so
			// the name must already be spelled the way the provider stores it. The provider
			// decides what an unknown or null name gives back. The result is a bare array of field
			// objects, not an IEntityFields2 wrapper.
			return Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetEntityFieldsArray(entityName);
		}

        /// <summary>Creates a new IEntityFields2 object which is specific for the passed TypedViewType value, represented by enum value</summary>
        /// <param name="relatedTypedViewType">TypedViewType value which is the related TypedViewtype to this IEntityFields2 object, the IEntityFields2 object will be specific for this TypedViewtype</param>
        /// <returns>a new, empty IEntityFields2 object, or null if the passed in TypedViewType member doesn't exist.</returns>
        public static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateTypedViewEntityFieldsObject(TypedViewType relatedTypedViewType)
        {
			// Set to null first, so any value the switch does not list reaches the default branch
			// and comes back as null instead of throwing.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = null;
			// Each case calls the builder whose name repeats the member name. For example,
			// TypedViewType.Due1TypedView leads to CreateDue1TypedViewEntityFields, which returns
			// 22 fields. A new TypedViewType member needs its own case here and its own builder
			// below. Without them, requests for it quietly yield null.
			switch(relatedTypedViewType)
			{
				case TypedViewType.Account1TypedView:
					toReturn = CreateAccount1TypedViewEntityFields();
					break;
				case TypedViewType.AccountTransfer1TypedView:
					toReturn = CreateAccountTransfer1TypedViewEntityFields();
					break;
				case TypedViewType.Asnad1TypedView:
					toReturn = CreateAsnad1TypedViewEntityFields();
					break;
				case TypedViewType.Asset1TypedView:
					toReturn = CreateAsset1TypedViewEntityFields();
					break;
				case TypedViewType.AssetHistory1TypedView:
					toReturn = CreateAssetHistory1TypedViewEntityFields();
					break;
				case TypedViewType.AssetSerial1TypedView:
					toReturn = CreateAssetSerial1TypedViewEntityFields();
					break;
				case TypedViewType.AssetType1TypedView:
					toReturn = CreateAssetType1TypedViewEntityFields();
					break;
				case TypedViewType.Call1TypedView:
					toReturn = CreateCall1TypedViewEntityFields();
					break;
				case TypedViewType.CheckBook1TypedView:
					toReturn = CreateCheckBook1TypedViewEntityFields();
					break;
				case TypedViewType.CoefficientStage1TypedView:
					toReturn = CreateCoefficientStage1TypedViewEntityFields();
					break;
				case TypedViewType.Contract1TypedView:
					toReturn = CreateContract1TypedViewEntityFields();
					break;
				case TypedViewType.ContractPeriodicService1TypedView:
					toReturn = CreateContractPeriodicService1TypedViewEntityFields();
					break;
				case TypedViewType.ContractType1TypedView:
					toReturn = CreateContractType1TypedViewEntityFields();
					break;
				case TypedViewType.Cost1TypedView:
					toReturn = CreateCost1TypedViewEntityFields();
					break;
				case TypedViewType.CostKind1TypedView:
					toReturn = CreateCostKind1TypedViewEntityFields();
					break;
				case TypedViewType.CostPriceRange1TypedView:
					toReturn = CreateCostPriceRange1TypedViewEntityFields();
					break;
				case TypedViewType.CostType1TypedView:
					toReturn = CreateCostType1TypedViewEntityFields();
					break;
				case TypedViewType.CreditLock1TypedView:
					toReturn = CreateCreditLock1TypedViewEntityFields();
					break;
				case TypedViewType.Discount1TypedView:
					toReturn = CreateDiscount1TypedViewEntityFields();
					break;
				case TypedViewType.Due1TypedView:
					toReturn = CreateDue1TypedViewEntityFields();
					break;
				case TypedViewType.DuesKind1TypedView:
					toReturn = CreateDuesKind1TypedViewEntityFields();
					break;
				case TypedViewType.DuesPenaltyProfileStatu1TypedView:
					toReturn = CreateDuesPenaltyProfileStatu1TypedViewEntityFields();
					break;
				case TypedViewType.DuesType1TypedView:
					toReturn = CreateDuesType1TypedViewEntityFields();
					break;
				case TypedViewType.EncouragementProfile1TypedView:
					toReturn = CreateEncouragementProfile1TypedViewEntityFields();
					break;
				// This member and PenaltyProfileForDuesTypeAndKindInGroup1TypedView further down
				// both lead to builders sized to 10 fields. Each one still uses its own
				// field-index enum and its own provider name, so the two cannot stand in for each
				// other.
				case TypedViewType.EncouragementProfileForDuesTypeAndKindInGroup1TypedView:
					toReturn = CreateEncouragementProfileForDuesTypeAndKindInGroup1TypedViewEntityFields();
					break;
				case TypedViewType.ExpensePaymentHistory1TypedView:
					toReturn = CreateExpensePaymentHistory1TypedViewEntityFields();
					break;
				case TypedViewType.ExpenseTypeDivisionMethod1TypedView:
					toReturn = CreateExpenseTypeDivisionMethod1TypedViewEntityFields();
					break;
				case TypedViewType.ExpenseTypeUnit1TypedView:
					toReturn = CreateExpenseTypeUnit1TypedViewEntityFields();
					break;
				case TypedViewType.ExpenseUnitPortionBasedOnParameter1TypedView:
					toReturn = CreateExpenseUnitPortionBasedOnParameter1TypedViewEntityFields();
					break;
				case TypedViewType.ExpenseUnitUsageHistory1TypedView:
					toReturn = CreateExpenseUnitUsageHistory1TypedViewEntityFields();
					break;
				case TypedViewType.ExtraTransaction1TypedView:
					toReturn = CreateExtraTransaction1TypedViewEntityFields();
					break;
				case TypedViewType.GrantedLoan1TypedView:
					toReturn = CreateGrantedLoan1TypedViewEntityFields();
					break;
				case TypedViewType.Group1TypedView:
					toReturn = CreateGroup1TypedViewEntityFields();
					break;
				case TypedViewType.GuaranteeCheque1TypedView:
					toReturn = CreateGuaranteeCheque1TypedViewEntityFields();
					break;
				case TypedViewType.IncomeType1TypedView:
					toReturn = CreateIncomeType1TypedViewEntityFields();
					break;
				case TypedViewType.IssuedCheque1TypedView:
					toReturn = CreateIssuedCheque1TypedViewEntityFields();
					break;
				case TypedViewType.Log1TypedView:
					toReturn = CreateLog1TypedViewEntityFields();
					break;
				case TypedViewType.MessageTemplate1TypedView:
					toReturn = CreateMessageTemplate1TypedViewEntityFields();
					break;
				case TypedViewType.MessageType1TypedView:
					toReturn = CreateMessageType1TypedViewEntityFields();
					break;
				case TypedViewType.MonthlyChargeFormula1TypedView:
					toReturn = CreateMonthlyChargeFormula1TypedViewEntityFields();
					break;
				case TypedViewType.MonthlyChargeFormulaUnitAsset1TypedView:
					toReturn = CreateMonthlyChargeFormulaUnitAsset1TypedViewEntityFields();
					break;
				case TypedViewType.Note1TypedView:
					toReturn = CreateNote1TypedViewEntityFields();
					break;
				case TypedViewType.PenaltyDue1TypedView:
					toReturn = CreatePenaltyDue1TypedViewEntityFields();
					break;
				case TypedViewType.PenaltyProfile1TypedView:
					toReturn = CreatePenaltyProfile1TypedViewEntityFields();
					break;
				// Pairs with the encouragement profile case above. Both builders create 10 fields
				// but read different enums and different index maps.
				case TypedViewType.PenaltyProfileForDuesTypeAndKindInGroup1TypedView:
					toReturn = CreatePenaltyProfileForDuesTypeAndKindInGroup1TypedViewEntityFields();
					break;
				case TypedViewType.PenaltyRecordingTimeType1TypedView:
					toReturn = CreatePenaltyRecordingTimeType1TypedViewEntityFields();
					break;
				case TypedViewType.Person1TypedView:
					toReturn = CreatePerson1TypedViewEntityFields();
					break;
				case TypedViewType.PersonAsset1TypedView:
					toReturn = CreatePersonAsset1TypedViewEntityFields();
					break;
				case TypedViewType.PersonAssetType1TypedView:
					toReturn = CreatePersonAssetType1TypedViewEntityFields();
					break;
				case TypedViewType.PersonRole1TypedView:
					toReturn = CreatePersonRole1TypedViewEntityFields();
					break;
				case TypedViewType.PersonUnit1TypedView:
					toReturn = CreatePersonUnit1TypedViewEntityFields();
					break;
				case TypedViewType.PrePayment1TypedView:
					toReturn = CreatePrePayment1TypedViewEntityFields();
					break;
				case TypedViewType.Project1TypedView:
					toReturn = CreateProject1TypedViewEntityFields();
					break;
				case TypedViewType.ReceivedCheque1TypedView:
					toReturn = CreateReceivedCheque1TypedViewEntityFields();
					break;
				case TypedViewType.ReceivedLoan1TypedView:
					toReturn = CreateReceivedLoan1TypedViewEntityFields();
					break;
				case TypedViewType.RecMoney1TypedView:
					toReturn = CreateRecMoney1TypedViewEntityFields();
					break;
				case TypedViewType.RecMoneyDetail1TypedView:
					toReturn = CreateRecMoneyDetail1TypedViewEntityFields();
					break;
				case TypedViewType.RecurringCost1TypedView:
					toReturn = CreateRecurringCost1TypedViewEntityFields();
					break;
				case TypedViewType.RecurringDue1TypedView:
					toReturn = CreateRecurringDue1TypedViewEntityFields();
					break;
				case TypedViewType.ResidenceRecord1TypedView:
					toReturn = CreateResidenceRecord1TypedViewEntityFields();
					break;
				case TypedViewType.ResidenceStatu1TypedView:
					toReturn = CreateResidenceStatu1TypedViewEntityFields();
					break;
				case TypedViewType.Role1TypedView:
					toReturn = CreateRole1TypedViewEntityFields();
					break;
				case TypedViewType.RoleSectionAccess1TypedView:
					toReturn = CreateRoleSectionAccess1TypedViewEntityFields();
					break;
				case TypedViewType.Section1TypedView:
					toReturn = CreateSection1TypedViewEntityFields();
					break;
				case TypedViewType.Setting1TypedView:
					toReturn = CreateSetting1TypedViewEntityFields();
					break;
				case TypedViewType.Smslog1TypedView:
					toReturn = CreateSmslog1TypedViewEntityFields();
					break;
				case TypedViewType.Unit1TypedView:
					toReturn = CreateUnit1TypedViewEntityFields();
					break;
				case TypedViewType.UnitAsset1TypedView:
					toReturn = CreateUnitAsset1TypedViewEntityFields();
					break;
				case TypedViewType.UnitAssetChargeDetail1TypedView:
					toReturn = CreateUnitAssetChargeDetail1TypedViewEntityFields();
					break;
				case TypedViewType.UnitAssetType1TypedView:
					toReturn = CreateUnitAssetType1TypedViewEntityFields();
					break;
				case TypedViewType.VirtualAccount1TypedView:
					toReturn = CreateVirtualAccount1TypedViewEntityFields();
					break;
				// This case, the dues variant below and VirtualAccount1TypedView above each build
				// 9 fields, each from a separate field-index enum and a separate provider name.
				case TypedViewType.VirtualAccountForCostTypeAndKind1TypedView:
					toReturn = CreateVirtualAccountForCostTypeAndKind1TypedViewEntityFields();
					break;
				case TypedViewType.VirtualAccountForDuesTypeAndKind1TypedView:
					toReturn = CreateVirtualAccountForDuesTypeAndKind1TypedViewEntityFields();
					break;
				default:
					// unknown member, toReturn is already null
					break;
			}
			// Callers must handle null, because a value not listed in the switch reaches this
			// return without any builder having run.
			return toReturn;
		}
		
		/// <summary>Creates a new IEntityFields2 object of type Account1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAccount1TypedViewEntityFields()
		{
			// The loop below casts 0 through 7 to Account1FieldIndex, so this count must equal the
			// number of that enum's values counted from 0. Here 8 slots are made.
			int availableFieldCount = 8;
			// The constructor receives the slot count, null, and the index map the provider holds
			// under "Account1TypedView". That string, not the enum, selects which map is attached,
			// and it differs from the enum name by the TypedView suffix.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Account1TypedView"));
			// The same variable sizes the collection and bounds the loop, so every slot from 0 to
			// count minus one is filled and no slot is left unset.
			for(int i = 0; i < availableFieldCount; i++)
			{
				// Slot i gets the field for Account1FieldIndex value i. With 8 fields, the last
				// pass stores the field for value 7 in slot 7.
				toReturn[i] = EntityFieldFactory.Create((Account1FieldIndex)i);
			}
			// Each call constructs a new collection, so a caller that changes it does not affect
			// what later calls return.
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type AccountTransfer1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAccountTransfer1TypedViewEntityFields()
		{
			// Twelve slots, so the loop casts 0 through 11 to AccountTransfer1FieldIndex. Adding a
			// field to this view means raising this number and extending that enum together.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("AccountTransfer1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// The slot position and the enum value are the same number, which keeps
				// toReturn[i] aligned with the index map fetched for "AccountTransfer1TypedView".
				toReturn[i] = EntityFieldFactory.Create((AccountTransfer1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Asnad1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAsnad1TypedViewEntityFields()
		{
			// 17 fields: slots 0 to 16, each filled from the Asnad1FieldIndex value with the same
			// number.
			int availableFieldCount = 17;
			// The string passed to GetFieldIndexes is this builder's own view name. A copy of this
			// method made for another view must change both the string and the enum cast, because
			// the compiler checks neither against the view.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Asnad1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Asnad1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Asset1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAsset1TypedViewEntityFields()
		{
			// Eleven slots, covering Asset1FieldIndex values 0 through 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Asset1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// The cast turns the plain loop counter into Asset1FieldIndex before it reaches
				// EntityFieldFactory.Create, so Create receives a value typed for this view's
				// enum.
				toReturn[i] = EntityFieldFactory.Create((Asset1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type AssetHistory1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAssetHistory1TypedViewEntityFields()
		{
			// 12 slots for AssetHistory1FieldIndex values 0 to 11. AccountTransfer1 has the same
			// count but a different enum and a different index map.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("AssetHistory1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((AssetHistory1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type AssetSerial1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAssetSerial1TypedViewEntityFields()
		{
			// 16 slots. The last one written is toReturn[15], built from AssetSerial1FieldIndex
			// value 15.
			int availableFieldCount = 16;
			// GetInstance is called on every build rather than kept in a field, so each build uses
			// whatever instance the singleton returns at that moment.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("AssetSerial1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((AssetSerial1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type AssetType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateAssetType1TypedViewEntityFields()
		{
			// Eight slots, holding AssetType1FieldIndex values 0 to 7.
			int availableFieldCount = 8;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("AssetType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((AssetType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Call1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCall1TypedViewEntityFields()
		{
			// Six slots. The loop stops when i reaches 6, so it uses Call1FieldIndex values 0
			// through 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Call1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// A cast from int to an enum compiles even when no member carries that number. The
				// count above and the members of Call1FieldIndex therefore have to be kept equal
				// by hand.
				toReturn[i] = EntityFieldFactory.Create((Call1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CheckBook1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCheckBook1TypedViewEntityFields()
		{
			// Ten slots, filled with CheckBook1FieldIndex values 0 through 9.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CheckBook1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CheckBook1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CoefficientStage1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCoefficientStage1TypedViewEntityFields()
		{
			// Seven slots for CoefficientStage1FieldIndex values 0 to 6.
			int availableFieldCount = 7;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CoefficientStage1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CoefficientStage1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Contract1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateContract1TypedViewEntityFields()
		{
			// 16 slots, the same size as AssetSerial1. Contract1FieldIndex values 0 through 15
			// fill them.
			int availableFieldCount = 16;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Contract1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Contract1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ContractPeriodicService1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateContractPeriodicService1TypedViewEntityFields()
		{
			// Eight slots, filled from ContractPeriodicService1FieldIndex values 0 to 7.
			int availableFieldCount = 8;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ContractPeriodicService1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ContractPeriodicService1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ContractType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateContractType1TypedViewEntityFields()
		{
			// Nine slots, holding ContractType1FieldIndex values 0 through 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ContractType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ContractType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Cost1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCost1TypedViewEntityFields()
		{
			// 27 slots, one of the larger views in this class. Every call to this builder makes 27
			// Create calls, for Cost1FieldIndex values 0 to 26.
			int availableFieldCount = 27;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Cost1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// Nothing is cached between calls, so each request for Cost1TypedView fields
				// repeats all 27 Create calls and builds a fresh collection.
				toReturn[i] = EntityFieldFactory.Create((Cost1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CostKind1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCostKind1TypedViewEntityFields()
		{
			// Eleven slots, holding CostKind1FieldIndex values 0 through 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CostKind1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CostKind1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CostPriceRange1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCostPriceRange1TypedViewEntityFields()
		{
			// Ten slots for CostPriceRange1FieldIndex values 0 to 9.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CostPriceRange1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CostPriceRange1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CostType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCostType1TypedViewEntityFields()
		{
			// Six slots, holding CostType1FieldIndex values 0 through 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CostType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CostType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type CreditLock1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateCreditLock1TypedViewEntityFields()
		{
			// 15 slots. The final pass has i = 14 and stores the field for CreditLock1FieldIndex
			// value 14.
			int availableFieldCount = 15;
			// The literal "CreditLock1TypedView" must match the provider's key exactly. Renaming
			// the view elsewhere does not update it, because the name here is a plain string.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("CreditLock1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((CreditLock1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Discount1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateDiscount1TypedViewEntityFields()
		{
			// Ten slots, holding Discount1FieldIndex values 0 to 9.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Discount1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Discount1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Due1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateDue1TypedViewEntityFields()
		{
			// 22 slots, so each Due1FieldIndex value from 0 through 21 becomes one field.
			// Due1TypedView requests in the switch end here.
			int availableFieldCount = 22;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Due1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Due1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type DuesKind1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateDuesKind1TypedViewEntityFields()
		{
			// Eleven slots for DuesKind1FieldIndex values 0 to 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("DuesKind1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((DuesKind1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type DuesPenaltyProfileStatu1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateDuesPenaltyProfileStatu1TypedViewEntityFields()
		{
			// Five slots, holding DuesPenaltyProfileStatu1FieldIndex values 0 to 4. The view name
			// keeps the spelling Statu1, and the string below must match it exactly.
			int availableFieldCount = 5;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("DuesPenaltyProfileStatu1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((DuesPenaltyProfileStatu1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type DuesType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateDuesType1TypedViewEntityFields()
		{
			// Six slots, holding DuesType1FieldIndex values 0 through 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("DuesType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((DuesType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type EncouragementProfile1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateEncouragementProfile1TypedViewEntityFields()
		{
			// 35 slots, the largest count in this class. The loop runs from i = 0 to i = 34.
			int availableFieldCount = 35;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("EncouragementProfile1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// On the last pass, slot 34 receives the field for EncouragementProfile1FieldIndex
				// value 34, so that enum must reach at least that number.
				toReturn[i] = EntityFieldFactory.Create((EncouragementProfile1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type EncouragementProfileForDuesTypeAndKindInGroup1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateEncouragementProfileForDuesTypeAndKindInGroup1TypedViewEntityFields()
		{
			// Ten slots, against 35 in EncouragementProfile1TypedView. The two views use separate
			// enums, so a field index in one says nothing about the other.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("EncouragementProfileForDuesTypeAndKindInGroup1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((EncouragementProfileForDuesTypeAndKindInGroup1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExpensePaymentHistory1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExpensePaymentHistory1TypedViewEntityFields()
		{
			// 17 slots, holding ExpensePaymentHistory1FieldIndex values 0 through 16.
			int availableFieldCount = 17;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExpensePaymentHistory1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ExpensePaymentHistory1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExpenseTypeDivisionMethod1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExpenseTypeDivisionMethod1TypedViewEntityFields()
		{
			// 29 slots, filled from ExpenseTypeDivisionMethod1FieldIndex values 0 to 28.
			int availableFieldCount = 29;
			// The provider is asked for the index map once per build, before the loop, so all 29
			// slots share the map attached at construction.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExpenseTypeDivisionMethod1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ExpenseTypeDivisionMethod1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExpenseTypeUnit1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExpenseTypeUnit1TypedViewEntityFields()
		{
			// Five slots, holding ExpenseTypeUnit1FieldIndex values 0 to 4.
			int availableFieldCount = 5;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExpenseTypeUnit1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ExpenseTypeUnit1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExpenseUnitPortionBasedOnParameter1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExpenseUnitPortionBasedOnParameter1TypedViewEntityFields()
		{
			// 12 slots for values 0 through 11 of ExpenseUnitPortionBasedOnParameter1FieldIndex.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExpenseUnitPortionBasedOnParameter1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ExpenseUnitPortionBasedOnParameter1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExpenseUnitUsageHistory1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExpenseUnitUsageHistory1TypedViewEntityFields()
		{
			// 12 slots, holding ExpenseUnitUsageHistory1FieldIndex values 0 to 11.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExpenseUnitUsageHistory1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ExpenseUnitUsageHistory1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ExtraTransaction1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateExtraTransaction1TypedViewEntityFields()
		{
			// 12 slots, holding ExtraTransaction1FieldIndex values 0 to 11.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ExtraTransaction1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// Slots are filled in ascending order, 0 first. If Create throws partway through,
				// the exception leaves the method and the partly filled collection is never
				// returned.
				toReturn[i] = EntityFieldFactory.Create((ExtraTransaction1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type GrantedLoan1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateGrantedLoan1TypedViewEntityFields()
		{
			// 12 slots, holding GrantedLoan1FieldIndex values 0 through 11. ReceivedLoan1 below
			// has the same size.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("GrantedLoan1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((GrantedLoan1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Group1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateGroup1TypedViewEntityFields()
		{
			// 15 slots, holding Group1FieldIndex values 0 to 14.
			int availableFieldCount = 15;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Group1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Group1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type GuaranteeCheque1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateGuaranteeCheque1TypedViewEntityFields()
		{
			// 15 slots, holding GuaranteeCheque1FieldIndex values 0 to 14. IssuedCheque1 and
			// ReceivedCheque1 below have the same size, but each reads its own enum.
			int availableFieldCount = 15;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("GuaranteeCheque1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((GuaranteeCheque1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type IncomeType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateIncomeType1TypedViewEntityFields()
		{
			// Five slots, holding IncomeType1FieldIndex values 0 to 4.
			int availableFieldCount = 5;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("IncomeType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((IncomeType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type IssuedCheque1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateIssuedCheque1TypedViewEntityFields()
		{
			// 15 slots for IssuedCheque1FieldIndex values 0 through 14.
			int availableFieldCount = 15;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("IssuedCheque1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((IssuedCheque1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Log1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateLog1TypedViewEntityFields()
		{
			// Eight slots, holding Log1FieldIndex values 0 to 7.
			int availableFieldCount = 8;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Log1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Log1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type MessageTemplate1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateMessageTemplate1TypedViewEntityFields()
		{
			// Nine slots, holding MessageTemplate1FieldIndex values 0 through 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("MessageTemplate1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((MessageTemplate1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type MessageType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateMessageType1TypedViewEntityFields()
		{
			// Six slots, holding MessageType1FieldIndex values 0 to 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("MessageType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((MessageType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type MonthlyChargeFormula1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateMonthlyChargeFormula1TypedViewEntityFields()
		{
			// 32 slots, holding MonthlyChargeFormula1FieldIndex values 0 through 31.
			int availableFieldCount = 32;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("MonthlyChargeFormula1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// For a count of 32, the loop passes 0, 1, … 31 through the cast, and each slot
				// gets the field whose enum value equals its position.
				toReturn[i] = EntityFieldFactory.Create((MonthlyChargeFormula1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type MonthlyChargeFormulaUnitAsset1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateMonthlyChargeFormulaUnitAsset1TypedViewEntityFields()
		{
			// Nine slots, holding MonthlyChargeFormulaUnitAsset1FieldIndex values 0 to 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("MonthlyChargeFormulaUnitAsset1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((MonthlyChargeFormulaUnitAsset1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Note1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateNote1TypedViewEntityFields()
		{
			// Ten slots, holding Note1FieldIndex values 0 to 9.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Note1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Note1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PenaltyDue1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePenaltyDue1TypedViewEntityFields()
		{
			// Nine slots, holding PenaltyDue1FieldIndex values 0 through 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PenaltyDue1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PenaltyDue1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PenaltyProfile1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePenaltyProfile1TypedViewEntityFields()
		{
			// 33 slots, holding PenaltyProfile1FieldIndex values 0 to 32. Only
			// EncouragementProfile1 and Person1 are larger here.
			int availableFieldCount = 33;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PenaltyProfile1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PenaltyProfile1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PenaltyProfileForDuesTypeAndKindInGroup1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePenaltyProfileForDuesTypeAndKindInGroup1TypedViewEntityFields()
		{
			// Ten slots, the same count as its encouragement counterpart, filled with values 0 to
			// 9 of PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PenaltyProfileForDuesTypeAndKindInGroup1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PenaltyProfileForDuesTypeAndKindInGroup1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PenaltyRecordingTimeType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePenaltyRecordingTimeType1TypedViewEntityFields()
		{
			// Two slots, the smallest count here together with ResidenceStatu1. The loop runs only
			// for i = 0 and i = 1.
			int availableFieldCount = 2;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PenaltyRecordingTimeType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PenaltyRecordingTimeType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Person1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePerson1TypedViewEntityFields()
		{
			// 34 slots, holding Person1FieldIndex values 0 through 33.
			int availableFieldCount = 34;
			// The view name is the only thing that tells the provider which index map to return,
			// so it must name Person1TypedView and not the Person entity.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Person1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Person1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PersonAsset1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePersonAsset1TypedViewEntityFields()
		{
			// Nine slots, holding PersonAsset1FieldIndex values 0 to 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PersonAsset1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PersonAsset1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PersonAssetType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePersonAssetType1TypedViewEntityFields()
		{
			// Seven slots, holding PersonAssetType1FieldIndex values 0 to 6.
			int availableFieldCount = 7;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PersonAssetType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PersonAssetType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PersonRole1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePersonRole1TypedViewEntityFields()
		{
			// Six slots, holding PersonRole1FieldIndex values 0 through 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PersonRole1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PersonRole1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PersonUnit1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePersonUnit1TypedViewEntityFields()
		{
			// 17 slots, holding PersonUnit1FieldIndex values 0 to 16.
			int availableFieldCount = 17;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PersonUnit1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PersonUnit1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type PrePayment1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreatePrePayment1TypedViewEntityFields()
		{
			// Eleven slots, holding PrePayment1FieldIndex values 0 to 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("PrePayment1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((PrePayment1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Project1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateProject1TypedViewEntityFields()
		{
			// Eleven slots, holding Project1FieldIndex values 0 through 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Project1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Project1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ReceivedCheque1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateReceivedCheque1TypedViewEntityFields()
		{
			// 15 slots, holding ReceivedCheque1FieldIndex values 0 to 14.
			int availableFieldCount = 15;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ReceivedCheque1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ReceivedCheque1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ReceivedLoan1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateReceivedLoan1TypedViewEntityFields()
		{
			// 12 slots, holding ReceivedLoan1FieldIndex values 0 to 11, the same size as
			// GrantedLoan1.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ReceivedLoan1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ReceivedLoan1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type RecMoney1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRecMoney1TypedViewEntityFields()
		{
			// 24 slots, holding RecMoney1FieldIndex values 0 through 23.
			int availableFieldCount = 24;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("RecMoney1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((RecMoney1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type RecMoneyDetail1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRecMoneyDetail1TypedViewEntityFields()
		{
			// 14 slots, holding RecMoneyDetail1FieldIndex values 0 to 13. This is a separate view
			// from RecMoney1, with its own enum and index map.
			int availableFieldCount = 14;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("RecMoneyDetail1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((RecMoneyDetail1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type RecurringCost1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRecurringCost1TypedViewEntityFields()
		{
			// 14 slots, holding RecurringCost1FieldIndex values 0 to 13.
			int availableFieldCount = 14;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("RecurringCost1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((RecurringCost1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type RecurringDue1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRecurringDue1TypedViewEntityFields()
		{
			// 15 slots, holding RecurringDue1FieldIndex values 0 through 14, one more than
			// RecurringCost1.
			int availableFieldCount = 15;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("RecurringDue1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((RecurringDue1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ResidenceRecord1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateResidenceRecord1TypedViewEntityFields()
		{
			// Eleven slots, holding ResidenceRecord1FieldIndex values 0 to 10.
			int availableFieldCount = 11;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ResidenceRecord1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ResidenceRecord1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type ResidenceStatu1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateResidenceStatu1TypedViewEntityFields()
		{
			// Two slots. The loop casts only 0 and 1 to ResidenceStatu1FieldIndex.
			int availableFieldCount = 2;
			// The name keeps the spelling Statu1, and the provider must hold an index map under
			// exactly "ResidenceStatu1TypedView".
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("ResidenceStatu1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((ResidenceStatu1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Role1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRole1TypedViewEntityFields()
		{
			// Six slots, holding Role1FieldIndex values 0 to 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Role1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Role1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type RoleSectionAccess1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateRoleSectionAccess1TypedViewEntityFields()
		{
			// Ten slots, holding RoleSectionAccess1FieldIndex values 0 through 9.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("RoleSectionAccess1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((RoleSectionAccess1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Section1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateSection1TypedViewEntityFields()
		{
			// Six slots, holding Section1FieldIndex values 0 to 5.
			int availableFieldCount = 6;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Section1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Section1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Setting1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateSetting1TypedViewEntityFields()
		{
			// Eight slots, holding Setting1FieldIndex values 0 to 7.
			int availableFieldCount = 8;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Setting1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Setting1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Smslog1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateSmslog1TypedViewEntityFields()
		{
			// Ten slots. The enum is Smslog1FieldIndex and the provider key is "Smslog1TypedView",
			// both with exactly that casing.
			int availableFieldCount = 10;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Smslog1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((Smslog1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type Unit1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateUnit1TypedViewEntityFields()
		{
			// 27 slots, holding Unit1FieldIndex values 0 through 26, the same count as Cost1.
			int availableFieldCount = 27;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("Unit1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// Every slot is written exactly once, so after the loop the collection holds 27
				// fields in enum order.
				toReturn[i] = EntityFieldFactory.Create((Unit1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type UnitAsset1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateUnitAsset1TypedViewEntityFields()
		{
			// 12 slots, holding UnitAsset1FieldIndex values 0 to 11.
			int availableFieldCount = 12;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("UnitAsset1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((UnitAsset1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type UnitAssetChargeDetail1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateUnitAssetChargeDetail1TypedViewEntityFields()
		{
			// 14 slots, holding UnitAssetChargeDetail1FieldIndex values 0 to 13.
			int availableFieldCount = 14;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("UnitAssetChargeDetail1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((UnitAssetChargeDetail1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type UnitAssetType1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateUnitAssetType1TypedViewEntityFields()
		{
			// Eight slots, holding UnitAssetType1FieldIndex values 0 to 7.
			int availableFieldCount = 8;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("UnitAssetType1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((UnitAssetType1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type VirtualAccount1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateVirtualAccount1TypedViewEntityFields()
		{
			// Nine slots, holding VirtualAccount1FieldIndex values 0 to 8.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("VirtualAccount1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((VirtualAccount1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type VirtualAccountForCostTypeAndKind1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateVirtualAccountForCostTypeAndKind1TypedViewEntityFields()
		{
			// Nine slots, filled from VirtualAccountForCostTypeAndKind1FieldIndex rather than from
			// the plain VirtualAccount1 enum.
			int availableFieldCount = 9;
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("VirtualAccountForCostTypeAndKind1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				// The cast must name this view's own enum. Casting to VirtualAccount1FieldIndex
				// instead would still compile, because both views have nine fields, but it would
				// fill these slots with another view's fields.
				toReturn[i] = EntityFieldFactory.Create((VirtualAccountForCostTypeAndKind1FieldIndex)i);
			}
			return toReturn;
		}

		/// <summary>Creates a new IEntityFields2 object of type VirtualAccountForDuesTypeAndKind1TypedView.</summary>
		/// <returns>A new TypedView fields collection.</returns>
		private static SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateVirtualAccountForDuesTypeAndKind1TypedViewEntityFields()
		{
			// Nine slots, holding VirtualAccountForDuesTypeAndKind1FieldIndex values 0 through 8.
			int availableFieldCount = 9;
			// This builder follows the same pattern as all the others: the count, the view-name
			// string and the enum cast below must all refer to VirtualAccountForDuesTypeAndKind1
			// for the slots and the index map to line up.
			SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.EntityFields2(availableFieldCount, null, Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance().GetFieldIndexes("VirtualAccountForDuesTypeAndKind1TypedView"));
			for(int i = 0; i < availableFieldCount; i++)
			{
				toReturn[i] = EntityFieldFactory.Create((VirtualAccountForDuesTypeAndKind1FieldIndex)i);
			}
			return toReturn;
		}
    }
}
