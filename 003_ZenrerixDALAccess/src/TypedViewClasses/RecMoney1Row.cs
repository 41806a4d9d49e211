using System;
using System.Data;
using System.Data.SqlTypes;
using Zenrerix.DALAccess.HelperClasses;
using System.Xml.Serialization;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>
	/// Typed datarow for the typed datatable RecMoney1TypedView
	/// </summary>
	public partial class RecMoney1Row : DataRow
	{		
		private RecMoney1TypedView _parent;
		
		/// <summary>
		/// CTor
		/// </summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal RecMoney1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast binds this row to its owning table; building the row inside any other table
			// throws InvalidCastException, and every accessor below reads its column through this
			// reference.
			this._parent = (RecMoney1TypedView)this.Table;
		}			
		/// <summary>
		/// Represents the property which maps onto the field Id of the view.<br/><br/>
		/// .</summary>
		public System.Int32 Id
		{
			// A NULL Id reads back as the Int32 default, so a stored 0 and a missing value look
			// the same here; call IsIdNull() first when the two must be told apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.IdColumn];}
			set { this[this._parent.IdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field Id is NULL in the database, otherwise false.</summary>
		public bool IsIdNull()
		{
			return this.IsNull(this._parent.IdColumn);
		}

		/// <summary>
		/// Sets the value of field Id to NULL/unknown.</summary>
		/// <remarks>Check first with IsIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetIdNull()
		{
			// DBNull is written into the column itself, so IsIdNull() turns true right after, and
			// the getter returns the type default from then on.
			this[this._parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field FkUnitId of the view.<br/><br/>
		/// .</summary>
		public System.String FkUnitId_
		{
			// String fields that are NULL come back as the default for System.String rather than
			// throwing on the cast, so check IsFkUnitId_Null() when a missing value matters.
			get { return IsFkUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.FkUnitId_Column];}
			// Assigning a null string here is not the same as SetFkUnitId_Null(); only
			// DBNull.Value marks the column as NULL for IsNull.
			set { this[this._parent.FkUnitId_Column] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field FkUnitId is NULL in the database, otherwise false.</summary>
		public bool IsFkUnitId_Null()
		{
			return this.IsNull(this._parent.FkUnitId_Column);
		}

		/// <summary>
		/// Sets the value of field FkUnitId to NULL/unknown.</summary>
		/// <remarks>Check first with IsFkUnitId_Null() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetFkUnitId_Null()
		{
			this[this._parent.FkUnitId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field RecDate of the view.<br/><br/>
		/// .</summary>
		public System.String RecDate
		{
			// RecDate is held as a string, not a DateTime, so ordering or comparing rows by it
			// follows the text as stored rather than calendar order.
			get { return IsRecDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.RecDateColumn];}
			set { this[this._parent.RecDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field RecDate is NULL in the database, otherwise false.</summary>
		public bool IsRecDateNull()
		{
			return this.IsNull(this._parent.RecDateColumn);
		}

		/// <summary>
		/// Sets the value of field RecDate to NULL/unknown.</summary>
		/// <remarks>Check first with IsRecDateNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetRecDateNull()
		{
			this[this._parent.RecDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field Amount of the view.<br/><br/>
		/// .</summary>
		public System.Double Amount
		{
			// A NULL Amount reads as 0.0, so summing Amount over rows treats missing amounts as
			// zero without notice; test IsAmountNull() if they must be skipped.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.AmountColumn];}
			// Amounts are doubles, so values such as 0.1 are not exact and totals can carry small
			// rounding error.
			set { this[this._parent.AmountColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field Amount is NULL in the database, otherwise false.</summary>
		public bool IsAmountNull()
		{
			return this.IsNull(this._parent.AmountColumn);
		}

		/// <summary>
		/// Sets the value of field Amount to NULL/unknown.</summary>
		/// <remarks>Check first with IsAmountNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetAmountNull()
		{
			this[this._parent.AmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field PayerId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 PayerId
		{
			// A missing payer reads as 0; callers that use 0 as a key should check IsPayerIdNull()
			// first.
			get { return IsPayerIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.PayerIdColumn];}
			set { this[this._parent.PayerIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field PayerId is NULL in the database, otherwise false.</summary>
		public bool IsPayerIdNull()
		{
			return this.IsNull(this._parent.PayerIdColumn);
		}

		/// <summary>
		/// Sets the value of field PayerId to NULL/unknown.</summary>
		/// <remarks>Check first with IsPayerIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetPayerIdNull()
		{
			this[this._parent.PayerIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field Comment of the view.<br/><br/>
		/// .</summary>
		public System.String Comment
		{
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.CommentColumn];}
			set { this[this._parent.CommentColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field Comment is NULL in the database, otherwise false.</summary>
		public bool IsCommentNull()
		{
			return this.IsNull(this._parent.CommentColumn);
		}

		/// <summary>
		/// Sets the value of field Comment to NULL/unknown.</summary>
		/// <remarks>Check first with IsCommentNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetCommentNull()
		{
			this[this._parent.CommentColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field ResidNo of the view.<br/><br/>
		/// .</summary>
		public System.Int32 ResidNo
		{
			get { return IsResidNoNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.ResidNoColumn];}
			set { this[this._parent.ResidNoColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field ResidNo is NULL in the database, otherwise false.</summary>
		public bool IsResidNoNull()
		{
			return this.IsNull(this._parent.ResidNoColumn);
		}

		/// <summary>
		/// Sets the value of field ResidNo to NULL/unknown.</summary>
		/// <remarks>Check first with IsResidNoNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetResidNoNull()
		{
			this[this._parent.ResidNoColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field IsCancel of the view.<br/><br/>
		/// .</summary>
		public System.Boolean IsCancel
		{
			// A NULL IsCancel reads as false, so a row with no cancel flag counts as not
			// cancelled.
			get { return IsIsCancelNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[this._parent.IsCancelColumn];}
			set { this[this._parent.IsCancelColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field IsCancel is NULL in the database, otherwise false.</summary>
		public bool IsIsCancelNull()
		{
			return this.IsNull(this._parent.IsCancelColumn);
		}

		/// <summary>
		/// Sets the value of field IsCancel to NULL/unknown.</summary>
		/// <remarks>Check first with IsIsCancelNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetIsCancelNull()
		{
			this[this._parent.IsCancelColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field GroupId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 GroupId_
		{
			// GroupId_ keeps the trailing underscore of its column name; the property, the column
			// accessor and the Is/Set methods must all be renamed together or the lookup breaks.
			get { return IsGroupId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.GroupId_Column];}
			set { this[this._parent.GroupId_Column] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field GroupId is NULL in the database, otherwise false.</summary>
		public bool IsGroupId_Null()
		{
			return this.IsNull(this._parent.GroupId_Column);
		}

		/// <summary>
		/// Sets the value of field GroupId to NULL/unknown.</summary>
		/// <remarks>Check first with IsGroupId_Null() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetGroupId_Null()
		{
			this[this._parent.GroupId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field AccountId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 AccountId
		{
			get { return IsAccountIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.AccountIdColumn];}
			set { this[this._parent.AccountIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field AccountId is NULL in the database, otherwise false.</summary>
		public bool IsAccountIdNull()
		{
			return this.IsNull(this._parent.AccountIdColumn);
		}

		/// <summary>
		/// Sets the value of field AccountId to NULL/unknown.</summary>
		/// <remarks>Check first with IsAccountIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetAccountIdNull()
		{
			this[this._parent.AccountIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field PayKind of the view.<br/><br/>
		/// .</summary>
		public System.String PayKind
		{
			get { return IsPayKindNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.PayKindColumn];}
			set { this[this._parent.PayKindColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field PayKind is NULL in the database, otherwise false.</summary>
		public bool IsPayKindNull()
		{
			return this.IsNull(this._parent.PayKindColumn);
		}

		/// <summary>
		/// Sets the value of field PayKind to NULL/unknown.</summary>
		/// <remarks>Check first with IsPayKindNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetPayKindNull()
		{
			this[this._parent.PayKindColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field ReferenceId of the view.<br/><br/>
		/// .</summary>
		public System.String ReferenceId
		{
			get { return IsReferenceIdNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.ReferenceIdColumn];}
			set { this[this._parent.ReferenceIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field ReferenceId is NULL in the database, otherwise false.</summary>
		public bool IsReferenceIdNull()
		{
			return this.IsNull(this._parent.ReferenceIdColumn);
		}

		/// <summary>
		/// Sets the value of field ReferenceId to NULL/unknown.</summary>
		/// <remarks>Check first with IsReferenceIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetReferenceIdNull()
		{
			this[this._parent.ReferenceIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field OldCredit of the view.<br/><br/>
		/// .</summary>
		public System.Double OldCredit
		{
			// OldCredit, NewCredit and ExtraPaid each read as 0.0 when NULL, so arithmetic between
			// them cannot tell a zero credit from a missing one.
			get { return IsOldCreditNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.OldCreditColumn];}
			set { this[this._parent.OldCreditColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field OldCredit is NULL in the database, otherwise false.</summary>
		public bool IsOldCreditNull()
		{
			return this.IsNull(this._parent.OldCreditColumn);
		}

		/// <summary>
		/// Sets the value of field OldCredit to NULL/unknown.</summary>
		/// <remarks>Check first with IsOldCreditNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetOldCreditNull()
		{
			this[this._parent.OldCreditColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field NewCredit of the view.<br/><br/>
		/// .</summary>
		public System.Double NewCredit
		{
			get { return IsNewCreditNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.NewCreditColumn];}
			set { this[this._parent.NewCreditColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field NewCredit is NULL in the database, otherwise false.</summary>
		public bool IsNewCreditNull()
		{
			return this.IsNull(this._parent.NewCreditColumn);
		}

		/// <summary>
		/// Sets the value of field NewCredit to NULL/unknown.</summary>
		/// <remarks>Check first with IsNewCreditNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetNewCreditNull()
		{
			this[this._parent.NewCreditColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field ExtraPaid of the view.<br/><br/>
		/// .</summary>
		public System.Double ExtraPaid
		{
			get { return IsExtraPaidNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.ExtraPaidColumn];}
			set { this[this._parent.ExtraPaidColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field ExtraPaid is NULL in the database, otherwise false.</summary>
		public bool IsExtraPaidNull()
		{
			return this.IsNull(this._parent.ExtraPaidColumn);
		}

		/// <summary>
		/// Sets the value of field ExtraPaid to NULL/unknown.</summary>
		/// <remarks>Check first with IsExtraPaidNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetExtraPaidNull()
		{
			this[this._parent.ExtraPaidColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field OnlineOrderId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 OnlineOrderId
		{
			// OnlineOrderId, ChequeId and ManualPaymentId read as 0 when NULL; use the Is...Null()
			// checks to learn which of them a receipt actually carries.
			get { return IsOnlineOrderIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.OnlineOrderIdColumn];}
			set { this[this._parent.OnlineOrderIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field OnlineOrderId is NULL in the database, otherwise false.</summary>
		public bool IsOnlineOrderIdNull()
		{
			return this.IsNull(this._parent.OnlineOrderIdColumn);
		}

		/// <summary>
		/// Sets the value of field OnlineOrderId to NULL/unknown.</summary>
		/// <remarks>Check first with IsOnlineOrderIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetOnlineOrderIdNull()
		{
			this[this._parent.OnlineOrderIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field ChequeId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 ChequeId
		{
			get { return IsChequeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.ChequeIdColumn];}
			set { this[this._parent.ChequeIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field ChequeId is NULL in the database, otherwise false.</summary>
		public bool IsChequeIdNull()
		{
			return this.IsNull(this._parent.ChequeIdColumn);
		}

		/// <summary>
		/// Sets the value of field ChequeId to NULL/unknown.</summary>
		/// <remarks>Check first with IsChequeIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetChequeIdNull()
		{
			this[this._parent.ChequeIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field RemainingDuesAmount of the view.<br/><br/>
		/// .</summary>
		public System.Double RemainingDuesAmount
		{
			// A NULL RemainingDuesAmount reads as 0.0, the same as fully settled dues.
			get { return IsRemainingDuesAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[this._parent.RemainingDuesAmountColumn];}
			set { this[this._parent.RemainingDuesAmountColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field RemainingDuesAmount is NULL in the database, otherwise false.</summary>
		public bool IsRemainingDuesAmountNull()
		{
			return this.IsNull(this._parent.RemainingDuesAmountColumn);
		}

		/// <summary>
		/// Sets the value of field RemainingDuesAmount to NULL/unknown.</summary>
		/// <remarks>Check first with IsRemainingDuesAmountNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetRemainingDuesAmountNull()
		{
			this[this._parent.RemainingDuesAmountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field RealReceivedDate of the view.<br/><br/>
		/// .</summary>
		public System.String RealReceivedDate
		{
			// RealReceivedDate, InsertDate and UpdateDate are strings like RecDate, with the same
			// text-ordering rule.
			get { return IsRealReceivedDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.RealReceivedDateColumn];}
			set { this[this._parent.RealReceivedDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field RealReceivedDate is NULL in the database, otherwise false.</summary>
		public bool IsRealReceivedDateNull()
		{
			return this.IsNull(this._parent.RealReceivedDateColumn);
		}

		/// <summary>
		/// Sets the value of field RealReceivedDate to NULL/unknown.</summary>
		/// <remarks>Check first with IsRealReceivedDateNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetRealReceivedDateNull()
		{
			this[this._parent.RealReceivedDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field InsertDate of the view.<br/><br/>
		/// .</summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.InsertDateColumn];}
			set { this[this._parent.InsertDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field InsertDate is NULL in the database, otherwise false.</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(this._parent.InsertDateColumn);
		}

		/// <summary>
		/// Sets the value of field InsertDate to NULL/unknown.</summary>
		/// <remarks>Check first with IsInsertDateNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetInsertDateNull()
		{
			this[this._parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field InsertPersonId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 InsertPersonId
		{
			// The audit person ids read as 0 when NULL, the same as a stored 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.InsertPersonIdColumn];}
			set { this[this._parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field InsertPersonId is NULL in the database, otherwise false.</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(this._parent.InsertPersonIdColumn);
		}

		/// <summary>
		/// Sets the value of field InsertPersonId to NULL/unknown.</summary>
		/// <remarks>Check first with IsInsertPersonIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetInsertPersonIdNull()
		{
			this[this._parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field UpdateDate of the view.<br/><br/>
		/// .</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this._parent.UpdateDateColumn];}
			set { this[this._parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field UpdateDate is NULL in the database, otherwise false.</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(this._parent.UpdateDateColumn);
		}

		/// <summary>
		/// Sets the value of field UpdateDate to NULL/unknown.</summary>
		/// <remarks>Check first with IsUpdateDateNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetUpdateDateNull()
		{
			this[this._parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field UpdatePersonId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.UpdatePersonIdColumn];}
			set { this[this._parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field UpdatePersonId is NULL in the database, otherwise false.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(this._parent.UpdatePersonIdColumn);
		}

		/// <summary>
		/// Sets the value of field UpdatePersonId to NULL/unknown.</summary>
		/// <remarks>Check first with IsUpdatePersonIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetUpdatePersonIdNull()
		{
			this[this._parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>
		/// Represents the property which maps onto the field ManualPaymentId of the view.<br/><br/>
		/// .</summary>
		public System.Int32 ManualPaymentId
		{
			get { return IsManualPaymentIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this._parent.ManualPaymentIdColumn];}
			set { this[this._parent.ManualPaymentIdColumn] = value; }
		}
		
		/// <summary>
		/// Returns true if the value in field ManualPaymentId is NULL in the database, otherwise false.</summary>
		public bool IsManualPaymentIdNull()
		{
			return this.IsNull(this._parent.ManualPaymentIdColumn);
		}

		/// <summary>
		/// Sets the value of field ManualPaymentId to NULL/unknown.</summary>
		/// <remarks>Check first with IsManualPaymentIdNull() before calling this method, unknown values can be 
		/// fetched which causes exceptions.</remarks>
		public void SetManualPaymentIdNull()
		{
			this[this._parent.ManualPaymentIdColumn] = System.Convert.DBNull;
		}
	}
}
