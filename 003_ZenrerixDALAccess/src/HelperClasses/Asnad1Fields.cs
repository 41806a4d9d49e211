using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity Asnad1Entity</summary>
	public class Asnad1Fields
	{
		/// <summary>Creates a new Asnad1Entity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Each read returns a separate field object, so settings placed on one instance stay
			// local to the query that uses it.
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.Id);}
		}
		
		/// <summary>Creates a new Asnad1Entity.CostId field instance</summary>
		public static EntityField2 CostId
		{
			// CostId, NoteId, RecMoneyId, DuesId and IssuedChequeId are each a separate column,
			// and a query that accepts several of them must test each field in turn.
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.CostId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.Comment);}
		}
		
		/// <summary>Creates a new Asnad1Entity.NoteId field instance</summary>
		public static EntityField2 NoteId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.NoteId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.RecMoneyId field instance</summary>
		public static EntityField2 RecMoneyId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.RecMoneyId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.DuesId field instance</summary>
		public static EntityField2 DuesId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.DuesId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.PersonId field instance</summary>
		public static EntityField2 PersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.PersonId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.IssuedChequeId field instance</summary>
		public static EntityField2 IssuedChequeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.IssuedChequeId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.PersonUnitId field instance</summary>
		public static EntityField2 PersonUnitId
		{
			// PersonUnitId and PersonId come from distinct indexes; using one where the other is
			// meant filters on the wrong column without a compile error.
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.PersonUnitId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.ProjectId field instance</summary>
		public static EntityField2 ProjectId
		{
			// The cast to EntityField2 depends on the factory output for this index and fails at
			// run time if that output changes type.
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.ProjectId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.ContractId field instance</summary>
		public static EntityField2 ContractId
		{
			// ContractId, ContractTypeId and ContractPeriodicServiceId are independent fields, so
			// a filter on one never narrows the others.
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.ContractId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.ContractTypeId field instance</summary>
		public static EntityField2 ContractTypeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.ContractTypeId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.ContractPeriodicServiceId field instance</summary>
		public static EntityField2 ContractPeriodicServiceId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.ContractPeriodicServiceId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.InsertDate);}
		}
		
		/// <summary>Creates a new Asnad1Entity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.InsertPersonId);}
		}
		
		/// <summary>Creates a new Asnad1Entity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.UpdateDate);}
		}
		
		/// <summary>Creates a new Asnad1Entity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(Asnad1FieldIndex.UpdatePersonId);}
		}
	}
}
