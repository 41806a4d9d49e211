namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity GroupEntity</summary>
	public class Group1Fields
	{
		/// <summary>Creates a new Group1Fields.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Group1FieldIndex drives every property in this class. A member from another index
			// enum would silently target another entity's column.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.Id);}
		}
		/// <summary>Creates a new Group1Fields.Name field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.Name);}
		}
		/// <summary>Creates a new Group1Fields.CoPerson field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoPerson
		{
			// CoPerson, CoMetrazh, CoStage and CoUnit are four separate indices, each resolving to
			// its own column.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.CoPerson);}
		}
		/// <summary>Creates a new Group1Fields.CoMetrazh field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoMetrazh
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.CoMetrazh);}
		}
		/// <summary>Creates a new Group1Fields.CoStage field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoStage
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.CoStage);}
		}
		/// <summary>Creates a new Group1Fields.CoUnit field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoUnit
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.CoUnit);}
		}
		/// <summary>Creates a new Group1Fields.Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.Description);}
		}
		/// <summary>Creates a new Group1Fields.SerialofWaterCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofWaterCounter
		{
			// The water, gas and electric counter serials are three distinct fields. A search
			// across all three needs one predicate per field.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.SerialofWaterCounter);}
		}
		/// <summary>Creates a new Group1Fields.SerialofGasCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofGasCounter
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.SerialofGasCounter);}
		}
		/// <summary>Creates a new Group1Fields.SerialofElectricCounter field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofElectricCounter
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.SerialofElectricCounter);}
		}
		/// <summary>Creates a new Group1Fields.ParkingCount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ParkingCount
		{
			// ParkingCount is resolved like every other field here, and any arithmetic on it
			// belongs in the query expression.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.ParkingCount);}
		}
		/// <summary>Creates a new Group1Fields.InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.InsertDate);}
		}
		/// <summary>Creates a new Group1Fields.InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new Group1Fields.UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new Group1Fields.UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(Group1FieldIndex.UpdatePersonId);}
		}
	}
}
