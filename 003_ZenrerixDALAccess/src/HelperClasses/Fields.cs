namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PersonAssetEntity</summary>
	public class PersonAsset1Fields
	{
		/// <summary>Creates a new PersonAssetEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each read calls the factory again, so cache the result in a local if one query uses
			// this field several times and must see the same instance. The cast to EntityField2
			// throws InvalidCastException if the factory ever returns another field type for this
			// index.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.AssetTypeId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AssetTypeId
		{
			// The argument must come from PersonAsset1FieldIndex. An index from another entity's
			// enum would give that entity's column while still compiling under this class name.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.AssetTypeId);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.PersonUnitId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId
		{
			// Queries that join a person asset to its unit should build the predicate from this
			// field paired with PersonUnit1Fields.Id.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.PersonUnitId);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.Number field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.Number);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.Comment);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// Like every audit field here, this goes through the same factory call as the data
			// fields, so it can be filtered or sorted in the same way.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new PersonAssetEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAsset1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity PersonAssetTypeEntity</summary>
	public class PersonAssetType1Fields
	{
		/// <summary>Creates a new PersonAssetTypeEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from PersonAssetType1FieldIndex, which selects the asset type
			// entity's column, not PersonAsset1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.Name field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name
		{
			// A fresh object is returned on every access, so any alias set on it applies only to
			// the reference the caller keeps.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.Name);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.Comment field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.Comment);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new PersonAssetTypeEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonAssetType1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity PersonRoleEntity</summary>
	public class PersonRole1Fields
	{
		/// <summary>Creates a new PersonRoleEntity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			// PersonRole1Fields has no Id accessor. Filters on this entity name rows through
			// PersonId together with RoleId.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new PersonRoleEntity.RoleId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RoleId
		{
			// The argument must come from PersonRole1FieldIndex. Pair this with PersonId when
			// matching a single row.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.RoleId);}
		}
		
		/// <summary>Creates a new PersonRoleEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new PersonRoleEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new PersonRoleEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new PersonRoleEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonRole1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity PersonUnitEntity</summary>
	public class PersonUnit1Fields
	{
		/// <summary>Creates a new PersonUnitEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from PersonUnit1FieldIndex. PersonAsset1Fields.PersonUnitId
			// is compared against this field in joins.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.UnitId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// The trailing underscore belongs to the member name in PersonUnit1FieldIndex and must
			// match it exactly for this to compile.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.UnitId_);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.GroupId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			// The trailing underscore is part of the enum member name and must be kept as is.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.GroupId_);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.IsOwner field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsOwner
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.IsOwner);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.PersonCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonCount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.PersonCount);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.Active field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.Active);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.EntryDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EntryDate
		{
			// EntryDate and EndDate are separate fields. A range filter needs both accessors, each
			// called once and kept in a local if reused.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.EntryDate);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.EndDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.EndDate);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.OwnerId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OwnerId
		{
			// OwnerId and IsOwner are separate members of PersonUnit1FieldIndex, and each yields
			// its own field.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.OwnerId);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.RealState field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RealState
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.RealState);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.Portion field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Portion
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.Portion);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// UnitIdnew is a separate enum member from UnitId_. Each accessor returns only its own
			// column, so choose the one the query actually needs.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.UnitIdnew);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new PersonUnitEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PersonUnit1FieldIndex.UpdatePersonId);}
		}
	}
	
	/// <summary>Field Creation Class for entity PrePaymentEntity</summary>
	public class PrePayment1Fields
	{
		/// <summary>Creates a new PrePaymentEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from PrePayment1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Arithmetic or aggregate expressions on this field are built on the instance returned
			// by this read, not on a shared object.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.PaymentDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.PaymentDate);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// CostId and DuesId are both exposed here. A filter on one does not constrain the
			// other.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.DuesId);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.Description);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new PrePaymentEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(PrePayment1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity ProjectEntity</summary>
	public class Project1Fields
	{
		/// <summary>Creates a new ProjectEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from Project1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new ProjectEntity.ProjectName field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ProjectName
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.ProjectName);}
		}
		
		/// <summary>Creates a new ProjectEntity.ConfirmedDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ConfirmedDate
		{
			// ConfirmedDate, StartDate and EndDate each map to their own enum member, so a
			// date-range filter must name the intended one.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.ConfirmedDate);}
		}
		
		/// <summary>Creates a new ProjectEntity.Budget field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Budget
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.Budget);}
		}
		
		/// <summary>Creates a new ProjectEntity.StartDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StartDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.StartDate);}
		}
		
		/// <summary>Creates a new ProjectEntity.EndDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.EndDate);}
		}
		
		/// <summary>Creates a new ProjectEntity.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.Description);}
		}
		
		/// <summary>Creates a new ProjectEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ProjectEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ProjectEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ProjectEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Project1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity ReceivedChequeEntity</summary>
	public class ReceivedCheque1Fields
	{
		/// <summary>Creates a new ReceivedChequeEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from ReceivedCheque1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.Number field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Number
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Number);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.Bank field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Bank
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Bank);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.Branch field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Branch
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Branch);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.Owner field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Owner
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Owner);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.ChequeDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChequeDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.ChequeDate);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.RecAmountDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecAmountDate
		{
			// RecAmountDate and ReturnBackDate are separate members of ReceivedCheque1FieldIndex,
			// and each returns its own field.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.RecAmountDate);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.ReturnBackDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnBackDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.ReturnBackDate);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.RecId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RecId_
		{
			// The trailing underscore is part of the enum member name and must match it exactly.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.RecId_);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.IncId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IncId_
		{
			// The trailing underscore is part of the enum member name and must match it exactly.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.IncId_);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ReceivedChequeEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedCheque1FieldIndex.UpdatePersonId);}
		}
	}

	/// <summary>Field Creation Class for entity ReceivedLoanEntity</summary>
	public class ReceivedLoan1Fields
	{
		/// <summary>Creates a new ReceivedLoanEntity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The argument must come from ReceivedLoan1FieldIndex.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.Amount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.Amount);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.ReturnedAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ReturnedAmount
		{
			// Amount and ReturnedAmount are separate fields. An expression comparing them needs
			// both accessors.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.ReturnedAmount);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.LoanDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 LoanDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.LoanDate);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.CostId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostId
		{
			// CostId and DuesId appear here as in PrePayment1Fields, but each is built from
			// ReceivedLoan1FieldIndex, so the two classes' fields are not interchangeable.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.PersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.DuesId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 DuesId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.DuesId);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.Description);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new ReceivedLoanEntity.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ReceivedLoan1FieldIndex.UpdatePersonId);}
		}
	}
}
