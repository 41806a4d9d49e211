namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// Field Creation Class for entity VirtualAccount1
	/// </summary>
	public class VirtualAccount1Fields
	{
		/// <summary>Creates a new VirtualAccount1 Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// The getter is static yet returns a fresh instance per call, so two reads give two
			// separate objects that share only their field index.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.Id))); }
		}

		/// <summary>Creates a new VirtualAccount1 Title field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			// Adding a property here without a matching VirtualAccount1FieldIndex member fails to
			// compile, which keeps this class and the enum in step.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.Title))); }
		}

		/// <summary>Creates a new VirtualAccount1 Description field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.Description))); }
		}

		/// <summary>Creates a new VirtualAccount1 Active field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Active is read through the same factory as the other fields, so filtering on it
			// needs no special handling compared with Title or Description.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.Active))); }
		}

		/// <summary>Creates a new VirtualAccount1 InitialAmount field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InitialAmount
		{
			// InitialAmount comes back as an EntityField2 like the rest, so arithmetic or
			// comparison in a predicate goes through the ORM rather than through any typed value
			// here.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.InitialAmount))); }
		}

		/// <summary>Creates a new VirtualAccount1 InsertDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// The four audit fields use the same index names in every class in this set, so the
			// same predicate code fits each entity once the class name changes.
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.InsertDate))); }
		}

		/// <summary>Creates a new VirtualAccount1 InsertPersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.InsertPersonId))); }
		}

		/// <summary>Creates a new VirtualAccount1 UpdateDate field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.UpdateDate))); }
		}

		/// <summary>Creates a new VirtualAccount1 UpdatePersonId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			get { return ((SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)(Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(VirtualAccount1FieldIndex.UpdatePersonId))); }
		}
	}
}
