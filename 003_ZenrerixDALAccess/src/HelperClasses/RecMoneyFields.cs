using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity RecMoneyEntity</summary>
	public class RecMoneyFields
	{
		/// <summary>Creates a new RecMoneyEntity.AccountId field instance</summary>
		public static EntityField2 AccountId
		{
			// Each get builds a new field object through EntityFieldFactory, so a caller may set
			// an alias or expression on it without changing any other predicate or sort that uses
			// the same column.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.AccountId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.Amount field instance</summary>
		public static EntityField2 Amount
		{
			// The cast to EntityField2 holds because the factory is given a RecMoneyFieldIndex
			// value; the property name and the enum member must stay in step or the wrong column
			// is returned.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.Amount);; }
		}
				/// <summary>Creates a new RecMoneyEntity.ChequeId field instance</summary>
		public static EntityField2 ChequeId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.ChequeId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.Comment field instance</summary>
		public static EntityField2 Comment
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.Comment);; }
		}
				/// <summary>Creates a new RecMoneyEntity.ExtraPaid field instance</summary>
		public static EntityField2 ExtraPaid
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.ExtraPaid);; }
		}
				/// <summary>Creates a new RecMoneyEntity.FkUnitId field instance</summary>
		public static EntityField2 FkUnitId_
		{
			// The trailing underscore is part of both the property name and the RecMoneyFieldIndex
			// member, so renaming one without the other breaks the build.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.FkUnitId_);; }
		}
				/// <summary>Creates a new RecMoneyEntity.GroupId field instance</summary>
		public static EntityField2 GroupId_
		{
			// GroupId_ keeps its underscore to match RecMoneyFieldIndex.GroupId_; queries refer to
			// it by that exact name.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.GroupId_);; }
		}
				/// <summary>Creates a new RecMoneyEntity.Id field instance</summary>
		public static EntityField2 Id
		{
			// Id is created like every other field here; nothing in this class marks it as a key,
			// so any key handling rests with the factory.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.Id);; }
		}
				/// <summary>Creates a new RecMoneyEntity.InsertDate field instance</summary>
		public static EntityField2 InsertDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.InsertDate);; }
		}
				/// <summary>Creates a new RecMoneyEntity.InsertPersonId field instance</summary>
		public static EntityField2 InsertPersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.InsertPersonId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.IsCancel field instance</summary>
		public static EntityField2 IsCancel
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.IsCancel);; }
		}
				/// <summary>Creates a new RecMoneyEntity.ManualPaymentId field instance</summary>
		public static EntityField2 ManualPaymentId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.ManualPaymentId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.NewCredit field instance</summary>
		public static EntityField2 NewCredit
		{
			// NewCredit and OldCredit are separate fields, so a filter on one never matches the
			// other; compare them explicitly when both are needed.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.NewCredit);; }
		}
				/// <summary>Creates a new RecMoneyEntity.OldCredit field instance</summary>
		public static EntityField2 OldCredit
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.OldCredit);; }
		}
				/// <summary>Creates a new RecMoneyEntity.OnlineOrderId field instance</summary>
		public static EntityField2 OnlineOrderId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.OnlineOrderId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.PayerId field instance</summary>
		public static EntityField2 PayerId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.PayerId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.PayKind field instance</summary>
		public static EntityField2 PayKind
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.PayKind);; }
		}
				/// <summary>Creates a new RecMoneyEntity.RealReceivedDate field instance</summary>
		public static EntityField2 RealReceivedDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.RealReceivedDate);; }
		}
				/// <summary>Creates a new RecMoneyEntity.RecDate field instance</summary>
		public static EntityField2 RecDate
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.RecDate);; }
		}
				/// <summary>Creates a new RecMoneyEntity.ReferenceId field instance</summary>
		public static EntityField2 ReferenceId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.ReferenceId);; }
		}
				/// <summary>Creates a new RecMoneyEntity.RemainingDuesAmount field instance</summary>
		public static EntityField2 RemainingDuesAmount
		{
			// RemainingDuesAmount is read straight from its column; nothing in this class computes
			// it from Amount or the credit fields.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.RemainingDuesAmount);; }
		}
				/// <summary>Creates a new RecMoneyEntity.ResidNo field instance</summary>
		public static EntityField2 ResidNo
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.ResidNo);; }
		}
				/// <summary>Creates a new RecMoneyEntity.UpdateDate field instance</summary>
		public static EntityField2 UpdateDate
		{
			// UpdateDate and UpdatePersonId come from the factory like the insert pair, so no
			// value is set here when a row changes.
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.UpdateDate);; }
		}
				/// <summary>Creates a new RecMoneyEntity.UpdatePersonId field instance</summary>
		public static EntityField2 UpdatePersonId
		{
			get { return (EntityField2)EntityFieldFactory.Create(RecMoneyFieldIndex.UpdatePersonId);; }
		}
	}
}
