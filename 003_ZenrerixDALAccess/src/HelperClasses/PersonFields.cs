/*
 * Supplies EntityField2 objects for the fields of PersonEntity through static read-only
 * properties. Each property passes its PersonFieldIndex member to EntityFieldFactory.Create and
 * casts the result to EntityField2. No state is held, so any property can be read at any time, and
 * every read repeats the factory call. Nine property names end in an underscore (Active_,
 * CountPerson_, EndDate_, EntryDate_, GroupId_, IsOwner_, OwnerId_, RealState_, UnitId_). Their
 * getters pass enum members spelled the same way, so the underscore is part of the name callers
 * must use.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PersonEntity</summary>
	public class PersonFields
	{
		/// <summary>Creates a new PersonEntity.Active_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active_
		{
			// The trailing underscore in Active_ comes from the PersonFieldIndex member it passes,
			// so this is not a plain Active field like the one in the penalty classes.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Active_);}
		}

		/// <summary>Creates a new PersonEntity.BankAccount field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 BankAccount
		{
			// Resolves BankAccount. The getter only produces the field object and does nothing
			// with stored values.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.BankAccount);}
		}

		/// <summary>Creates a new PersonEntity.CodeMelli field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CodeMelli
		{
			// Resolves CodeMelli through the same factory-and-cast path as the other getters.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.CodeMelli);}
		}

		/// <summary>Creates a new PersonEntity.Comment field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Comment
		{
			// Resolves Comment. Nothing is cached, so each read calls the factory again.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Comment);}
		}

		/// <summary>Creates a new PersonEntity.ContractEndDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractEndDate
		{
			// ContractEndDate and ContractStartDate are separate index members, and nothing here
			// relates one to the other.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.ContractEndDate);}
		}

		/// <summary>Creates a new PersonEntity.ContractStartDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ContractStartDate
		{
			// Resolves ContractStartDate.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.ContractStartDate);}
		}

		/// <summary>Creates a new PersonEntity.CountPerson_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CountPerson_
		{
			// Resolves CountPerson_, another underscore-suffixed member matched exactly to its
			// index.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.CountPerson_);}
		}

		/// <summary>Creates a new PersonEntity.Credit field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Credit
		{
			// Resolves Credit, which is a different field and index member from InitialCredit.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Credit);}
		}

		/// <summary>Creates a new PersonEntity.Email field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Email
		{
			// Resolves Email through the explicit cast, which would throw InvalidCastException if
			// the factory returned another type.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Email);}
		}

		/// <summary>Creates a new PersonEntity.EmergencyAddress field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyAddress
		{
			// EmergencyAddress, EmergencyMobile and EmergencyPhone are three separate fields, one
			// index member each.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.EmergencyAddress);}
		}

		/// <summary>Creates a new PersonEntity.EmergencyMobile field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyMobile
		{
			// Resolves EmergencyMobile.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.EmergencyMobile);}
		}

		/// <summary>Creates a new PersonEntity.EmergencyPhone field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EmergencyPhone
		{
			// Resolves EmergencyPhone, separate from the plain Phone field.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.EmergencyPhone);}
		}

		/// <summary>Creates a new PersonEntity.EndDate_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EndDate_
		{
			// Resolves EndDate_, which is separate from ContractEndDate.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.EndDate_);}
		}

		/// <summary>Creates a new PersonEntity.EntryDate_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 EntryDate_
		{
			// Resolves EntryDate_, which carries the underscore like its index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.EntryDate_);}
		}

		/// <summary>Creates a new PersonEntity.GroupId_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId_
		{
			// Resolves GroupId_. No join to a group entity is built here.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.GroupId_);}
		}

		/// <summary>Creates a new PersonEntity.Id field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Resolves Id with the same factory call as the data fields; nothing in this class
			// marks it as a key.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Id);}
		}

		/// <summary>Creates a new PersonEntity.InitialCredit field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InitialCredit
		{
			// Resolves InitialCredit, kept apart from Credit by its own index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.InitialCredit);}
		}

		/// <summary>Creates a new PersonEntity.InsertDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// Resolves InsertDate for PersonEntity, using PersonFieldIndex rather than another
			// entity's enum.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new PersonEntity.InsertPersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			// Resolves InsertPersonId. This getter sets up no link between this field and Id.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new PersonEntity.IsOwner_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 IsOwner_
		{
			// Resolves IsOwner_, which is a separate field from OwnerId_.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.IsOwner_);}
		}

		/// <summary>Creates a new PersonEntity.Job field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Job
		{
			// Resolves Job.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Job);}
		}

		/// <summary>Creates a new PersonEntity.MalekLivingAddress field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MalekLivingAddress
		{
			// Resolves MalekLivingAddress under the exact name of its index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.MalekLivingAddress);}
		}

		/// <summary>Creates a new PersonEntity.Mobile1 field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile1
		{
			// Mobile1 and Mobile2 are two separate fields with their own index members.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Mobile1);}
		}

		/// <summary>Creates a new PersonEntity.Mobile2 field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Mobile2
		{
			// Resolves Mobile2.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Mobile2);}
		}

		/// <summary>Creates a new PersonEntity.Name field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Name
		{
			// Resolves Name through the same path as the other getters.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Name);}
		}

		/// <summary>Creates a new PersonEntity.OwnerId_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OwnerId_
		{
			// Resolves OwnerId_. No relation is made here between this field and Id.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.OwnerId_);}
		}

		/// <summary>Creates a new PersonEntity.Password field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Password
		{
			// Resolves Password like any other field. The getter does nothing with the stored
			// value; it only names the field.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Password);}
		}

		/// <summary>Creates a new PersonEntity.PersonCode field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PersonCode
		{
			// Resolves PersonCode, a separate field from Id.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.PersonCode);}
		}

		/// <summary>Creates a new PersonEntity.Phone field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Phone
		{
			// Resolves Phone.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.Phone);}
		}

		/// <summary>Creates a new PersonEntity.RealState_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 RealState_
		{
			// Resolves RealState_ under the exact spelling of its index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.RealState_);}
		}

		/// <summary>Creates a new PersonEntity.UnitId_ field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// Resolves UnitId_. Only the field object is produced, and no join is set up.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.UnitId_);}
		}

		/// <summary>Creates a new PersonEntity.UpdateDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			// Resolves UpdateDate for PersonEntity, using PersonFieldIndex.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new PersonEntity.UpdatePersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// Resolves UpdatePersonId through the same factory-and-cast path.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.UpdatePersonId);}
		}

		/// <summary>Creates a new PersonEntity.UserName field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UserName
		{
			// Resolves UserName, the last property in the class; adding a field would need both a
			// PersonFieldIndex member and a getter like this one.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PersonFieldIndex.UserName);}
		}
	}
}
