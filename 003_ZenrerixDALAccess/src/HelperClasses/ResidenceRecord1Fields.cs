using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ResidenceRecord1Entity</summary>
	public class ResidenceRecord1Fields
	{
		/// <summary>Creates a new EntityField2 instance which maps onto the 'Id' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Each access creates a new field object, so a field that is aliased or reused across
			// a query should be read once and kept.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.Id);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'ChangeDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ChangeDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.ChangeDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UnitIdnew' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// This field and RecurringDue1Fields.UnitIdnew share a name but belong to different
			// entities, so they come from different index enums.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.UnitIdnew);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.PersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PersonUnitId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonUnitId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.PersonUnitId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'StatusId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 StatusId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.StatusId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'PersonCount' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonCount
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.PersonCount);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.InsertDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'InsertPersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdateDate' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new EntityField2 instance which maps onto the 'UpdatePersonId' field.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// The cast to EntityField2 throws at run time if the factory returns another field
			// type.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(ResidenceRecord1FieldIndex.UpdatePersonId);}
		}
	}
}
