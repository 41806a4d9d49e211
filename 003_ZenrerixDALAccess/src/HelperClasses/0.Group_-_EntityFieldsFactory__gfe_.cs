using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity GroupEntity</summary>
	public class GroupFields
	{
		#region Class Property Declarations
		/// <summary>Gets the EntityField2 object for the field CoMetrazh.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoMetrazh 
		{
			// Every property here calls EntityFieldFactory.Create on each read instead of caching
			// a field. The direct cast throws InvalidCastException if the factory returns anything
			// that is not an EntityField2.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.CoMetrazh);}
		}

		/// <summary>Gets the EntityField2 object for the field CoPerson.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoPerson 
		{
			// The GroupFieldIndex value picks the column. Passing an index from another entity's
			// enum compiles only with a cast, and would build a field for the wrong column.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.CoPerson);}
		}

		/// <summary>Gets the EntityField2 object for the field CoStage.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoStage 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.CoStage);}
		}

		/// <summary>Gets the EntityField2 object for the field CoUnit.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CoUnit 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.CoUnit);}
		}

		/// <summary>Gets the EntityField2 object for the field Description.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.Description);}
		}

		/// <summary>Gets the EntityField2 object for the field Id.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id 
		{
			// Id is used like any other field. These properties add no key handling of their own.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.Id);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate 
		{
			// InsertDate, InsertPersonId, UpdateDate and UpdatePersonId have the same names in
			// several entities here. Each class passes its own index enum, so
			// GroupFields.InsertDate and GuaranteeChequeFields.InsertDate are different fields.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.InsertDate);}
		}

		/// <summary>Gets the EntityField2 object for the field InsertPersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.InsertPersonId);}
		}

		/// <summary>Gets the EntityField2 object for the field Name.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.Name);}
		}

		/// <summary>Gets the EntityField2 object for the field ParkingCount.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ParkingCount 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.ParkingCount);}
		}

		/// <summary>Gets the EntityField2 object for the field SerialofElectricCounter.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofElectricCounter 
		{
			// The three serial fields differ only by their index value. Keep each property paired
			// with the enum member of the same name when adding or renaming fields.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.SerialofElectricCounter);}
		}

		/// <summary>Gets the EntityField2 object for the field SerialofGasCounter.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofGasCounter 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.SerialofGasCounter);}
		}

		/// <summary>Gets the EntityField2 object for the field SerialofWaterCounter.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 SerialofWaterCounter 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.SerialofWaterCounter);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdateDate.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.UpdateDate);}
		}

		/// <summary>Gets the EntityField2 object for the field UpdatePersonId.</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId 
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)EntityFieldFactory.Create(GroupFieldIndex.UpdatePersonId);}
		}
		#endregion
	}
}
