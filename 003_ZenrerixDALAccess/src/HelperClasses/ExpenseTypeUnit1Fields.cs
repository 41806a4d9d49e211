namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ExpenseTypeUnit1Entity</summary>
	public class ExpenseTypeUnit1Fields
	{
		/// <summary>Creates a new ExpenseTypeUnit1Entity.UnitId_ field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitId_
		{
			// UnitId_ and UnitIdnew are distinct columns with distinct enum members. Choosing the
			// wrong getter filters on a different column.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnit1FieldIndex.UnitId_);}
		}
		
		/// <summary>Creates a new ExpenseTypeUnit1Entity.CostKindId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 CostKindId
		{
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnit1FieldIndex.CostKindId);}
		}
		
		/// <summary>Creates a new ExpenseTypeUnit1Entity.GroupId field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 GroupId
		{
			// CostKindId and GroupId here share names with ExpenseTypeDivisionMethod1Fields, which
			// lets joins between the two entities compare like-named fields.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnit1FieldIndex.GroupId);}
		}
		
		/// <summary>Creates a new ExpenseTypeUnit1Entity.UnitIdnew field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UnitIdnew
		{
			// UnitIdnew also appears in ExpenseUnitPortionBasedOnParameter1Fields and is the
			// shared name to join on.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnit1FieldIndex.UnitIdnew);}
		}
		
		/// <summary>Creates a new ExpenseTypeUnit1Entity.Id field instance</summary>
		public static SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Id is the last getter, but order has no effect on how the field behaves.
			get { return (SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(ExpenseTypeUnit1FieldIndex.Id);}
		}
	}
}
