#region Using directives


using System;
using System.Data;
using Zenrerix.DALAccess.HelperClasses;

using SD.LLBLGen.Pro.ORMSupportClasses;

using Zenrerix.DALAccess;
using Zenrerix.DALAccess.TypedViewClasses;





#endregion

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary> Purpose: DataRow for the typed view 'Discount1'. <br/><br/>
	/// </summary>
	public class Discount1Row : System.Data.DataRow
	{
		/// <summary>
		/// Resolved once in the constructor so every accessor can reach the typed column objects
		/// without a name lookup. The cast ties this row type to a Discount1TypedView table; built
		/// into any other table, construction throws InvalidCastException.
		/// </summary>
		private Discount1TypedView	_parent;




		/// <summary> CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Discount1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Table is already set by the base DataRow constructor from the row builder, so the
			// cast must run after base(rowBuilder).
			_parent = (Discount1TypedView)this.Table;
		}




		/// <summary>Gets / sets the value of the column Id</summary>
		public System.Int32 Id
		{
				get 
				{ 
					// A DBNull Id reads as the type default rather than throwing, so 0 here cannot
					// be told apart from a null column; call IsIdNull when that matters.
					return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];
				}
				set 
				{
					this[_parent.IdColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column Id is DBNull.Value</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value in the column Id to DBNull.Value</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column Amount</summary>
		public System.Double Amount
		{
				get 
				{ 
					// A null Amount reads as the double default, so a row with no amount and a row
					// with amount 0 look the same through this getter.
					return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn];
				}
				set 
				{
					this[_parent.AmountColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column Amount is DBNull.Value</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}
		
		/// <summary>Sets the value in the column Amount to DBNull.Value</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column Comment</summary>
		public System.String Comment
		{
				get 
				{ 
					// For strings the type default is returned when the column is null, so callers
					// must be ready for that value instead of DBNull.
					return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn];
				}
				set 
				{
					this[_parent.CommentColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column Comment is DBNull.Value</summary>
		public bool IsCommentNull()
		{
			return IsNull(_parent.CommentColumn);
		}
		
		/// <summary>Sets the value in the column Comment to DBNull.Value</summary>
		public void SetCommentNull()
		{
			this[_parent.CommentColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column Canceled</summary>
		public System.Boolean Canceled
		{
				get 
				{ 
					// A null Canceled reads as the bool default, so an unknown state and an
					// explicit false are indistinguishable here; use IsCanceledNull to separate
					// them.
					return IsCanceledNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.CanceledColumn];
				}
				set 
				{
					this[_parent.CanceledColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column Canceled is DBNull.Value</summary>
		public bool IsCanceledNull()
		{
			return IsNull(_parent.CanceledColumn);
		}
		
		/// <summary>Sets the value in the column Canceled to DBNull.Value</summary>
		public void SetCanceledNull()
		{
			this[_parent.CanceledColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column IsSystematic</summary>
		public System.Boolean IsSystematic
		{
				get 
				{ 
					// Same null handling as Canceled: a missing IsSystematic value reads as the
					// bool default.
					return IsIsSystematicNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsSystematicColumn];
				}
				set 
				{
					this[_parent.IsSystematicColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column IsSystematic is DBNull.Value</summary>
		public bool IsIsSystematicNull()
		{
			return IsNull(_parent.IsSystematicColumn);
		}
		
		/// <summary>Sets the value in the column IsSystematic to DBNull.Value</summary>
		public void SetIsSystematicNull()
		{
			this[_parent.IsSystematicColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column DuesId</summary>
		public System.Int32 DuesId
		{
				get 
				{ 
					// DuesId links the discount to a charge; when the column is null the getter
					// yields the int default instead, so check IsDuesIdNull before using it as a
					// key.
					return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn];
				}
				set 
				{
					this[_parent.DuesIdColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column DuesId is DBNull.Value</summary>
		public bool IsDuesIdNull()
		{
			return IsNull(_parent.DuesIdColumn);
		}
		
		/// <summary>Sets the value in the column DuesId to DBNull.Value</summary>
		public void SetDuesIdNull()
		{
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column InsertDate</summary>
		public System.String InsertDate
		{
				get 
				{ 
					// Dates are held as strings in this view, so no date parsing or validation
					// happens here; the value is passed through as stored.
					return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];
				}
				set 
				{
					this[_parent.InsertDateColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column InsertDate is DBNull.Value</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value in the column InsertDate to DBNull.Value</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column InsertPersonId</summary>
		public System.Int32 InsertPersonId
		{
				get 
				{ 
					// A null InsertPersonId reads as the int default, indistinguishable from a
					// stored 0.
					return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];
				}
				set 
				{
					this[_parent.InsertPersonIdColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column InsertPersonId is DBNull.Value</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value in the column InsertPersonId to DBNull.Value</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column UpdateDate</summary>
		public System.String UpdateDate
		{
				get 
				{ 
					// Stored as a string like InsertDate; no conversion is done on read or write.
					return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];
				}
				set 
				{
					this[_parent.UpdateDateColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column UpdateDate is DBNull.Value</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value in the column UpdateDate to DBNull.Value</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}



		/// <summary>Gets / sets the value of the column UpdatePersonId</summary>
		public System.Int32 UpdatePersonId
		{
				get 
				{ 
					// A null UpdatePersonId reads as the int default, indistinguishable from a
					// stored 0.
					return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];
				}
				set 
				{
					this[_parent.UpdatePersonIdColumn] = value;
				}
		}

		/// <summary>Returns true if the value in the column UpdatePersonId is DBNull.Value</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value in the column UpdatePersonId to DBNull.Value</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
