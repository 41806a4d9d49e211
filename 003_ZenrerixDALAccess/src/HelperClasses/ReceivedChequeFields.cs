///////////////////////////////////////////////////////////////
// This is generated code.
//////////////////////////////////////////////////////////////
// Templates vendor: Solutions Design.
//////////////////////////////////////////////////////////////

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess;


namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity ReceivedChequeEntity</summary>
	public class ReceivedChequeFields
	{
		/// <summary>Creates a new ReceivedChequeEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// Amount here belongs to the cheque entity. Sums across cheques, prepayments and loans
			// draw on three separate fields and index enums.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Amount);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.Bank field instance</summary>
		public static EntityField2 Bank
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Bank);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.Branch field instance</summary>
		public static EntityField2 Branch
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Branch);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.ChequeDate field instance</summary>
		public static EntityField2 ChequeDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.ChequeDate);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Id);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.IncId_ field instance</summary>
		public static EntityField2 IncId_
		{
			// IncId_ and RecId_ keep their trailing underscores from the generated index enum.
			// Both are looked up by enum value, not by string.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.IncId_);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.InsertDate);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.InsertPersonId);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.Number field instance</summary>
		public static EntityField2 Number
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Number);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.Owner field instance</summary>
		public static EntityField2 Owner
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.Owner);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.RecAmountDate field instance</summary>
		public static EntityField2 RecAmountDate
		{
			// RecAmountDate, ChequeDate and ReturnBackDate are separate date columns. A date-range
			// query must name the one it means, since none of them stands in for another.
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.RecAmountDate);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.RecId_ field instance</summary>
		public static EntityField2 RecId_
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.RecId_);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.ReturnBackDate field instance</summary>
		public static EntityField2 ReturnBackDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.ReturnBackDate);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.UpdateDate);}
		}
		/// <summary>Creates a new ReceivedChequeEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(ReceivedChequeFieldIndex.UpdatePersonId);}
		}
	}
}
