using System;
using System.Data;
using System.ComponentModel.Design;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strongly typed class containing the datarow for the typed datatable 'AssetHistory1'</summary>
	public class AssetHistory1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once from the owning table and used by every accessor to reach its columns.
		/// </summary>
		private AssetHistory1TypedView _parent;

		/// <summary>Creates a new instance of AssetHistory1Row and uses rowBuilder as the initializer for this new instance. Only to be called by the datatable this row is build for</summary>
		/// <param name="rowBuilder">Rowbuilder instance to use as the initializer for the new row instance</param>
		protected internal AssetHistory1Row(System.Data.DataRowBuilder rowBuilder)
			: base(rowBuilder)
		{
			// Throws InvalidCastException unless the builder comes from an AssetHistory1TypedView.
			_parent = (AssetHistory1TypedView)base.Table;
		}

		/// <summary>Returns the content of the field which maps to database field AssetHistory.Id. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 Id
		{
			// A NULL Id reads back as 0; use IsIdNull to tell it apart from a stored 0.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.Id is NULL. </summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the value of the column Id to NULL. </summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.ActionDate. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String ActionDate
		{
			// The action date is a string, so ordering history by it is only correct when all
			// writers use the same sortable format; NULL reads as null.
			get { return IsActionDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ActionDateColumn]; }
			set { this[_parent.ActionDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.ActionDate is NULL. </summary>
		public bool IsActionDateNull() { return IsNull(_parent.ActionDateColumn); }

		/// <summary>Sets the value of the column ActionDate to NULL. </summary>
		public void SetActionDateNull() { this[_parent.ActionDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.Action. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String Action
		{
			// NULL reads as a null reference, not as an empty string.
			get { return IsActionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ActionColumn]; }
			set { this[_parent.ActionColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.Action is NULL. </summary>
		public bool IsActionNull() { return IsNull(_parent.ActionColumn); }

		/// <summary>Sets the value of the column Action to NULL. </summary>
		public void SetActionNull() { this[_parent.ActionColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.CountAmount. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Double CountAmount
		{
			// NULL reads as 0.0, which looks like a movement of zero; check IsCountAmountNull when
			// adding up history.
			get { return IsCountAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.CountAmountColumn]; }
			set { this[_parent.CountAmountColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.CountAmount is NULL. </summary>
		public bool IsCountAmountNull() { return IsNull(_parent.CountAmountColumn); }

		/// <summary>Sets the value of the column CountAmount to NULL. </summary>
		public void SetCountAmountNull() { this[_parent.CountAmountColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.PersonId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 PersonId
		{
			// NULL reads as 0, so a missing person looks like Id 0.
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[_parent.PersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.PersonId is NULL. </summary>
		public bool IsPersonIdNull() { return IsNull(_parent.PersonIdColumn); }

		/// <summary>Sets the value of the column PersonId to NULL. </summary>
		public void SetPersonIdNull() { this[_parent.PersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.CostId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 CostId
		{
			// NULL reads as 0; check IsCostIdNull before looking up a cost.
			get { return IsCostIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostIdColumn]; }
			set { this[_parent.CostIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.CostId is NULL. </summary>
		public bool IsCostIdNull() { return IsNull(_parent.CostIdColumn); }

		/// <summary>Sets the value of the column CostId to NULL. </summary>
		public void SetCostIdNull() { this[_parent.CostIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.AssetserialId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 AssetserialId
		{
			// NULL reads as 0, which is common for an entry with no serial; check
			// IsAssetserialIdNull before a lookup.
			get { return IsAssetserialIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AssetserialIdColumn]; }
			set { this[_parent.AssetserialIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.AssetserialId is NULL. </summary>
		public bool IsAssetserialIdNull() { return IsNull(_parent.AssetserialIdColumn); }

		/// <summary>Sets the value of the column AssetserialId to NULL. </summary>
		public void SetAssetserialIdNull() { this[_parent.AssetserialIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.AssetId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 AssetId
		{
			// NULL reads as 0, so an orphaned entry would seem to belong to asset 0.
			get { return IsAssetIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AssetIdColumn]; }
			set { this[_parent.AssetIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.AssetId is NULL. </summary>
		public bool IsAssetIdNull() { return IsNull(_parent.AssetIdColumn); }

		/// <summary>Sets the value of the column AssetId to NULL. </summary>
		public void SetAssetIdNull() { this[_parent.AssetIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.InsertDate. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String InsertDate
		{
			// Stored as a string; NULL reads as null.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.InsertDate is NULL. </summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary>Sets the value of the column InsertDate to NULL. </summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.InsertPersonId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 InsertPersonId
		{
			// NULL reads as 0; check IsInsertPersonIdNull before resolving the person.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.InsertPersonId is NULL. </summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary>Sets the value of the column InsertPersonId to NULL. </summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.UpdateDate. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String UpdateDate
		{
			// A row that was never updated usually has NULL here, which reads as null.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.UpdateDate is NULL. </summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary>Sets the value of the column UpdateDate to NULL. </summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field AssetHistory.UpdatePersonId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 UpdatePersonId
		{
			// NULL reads as 0; pair with IsUpdatePersonIdNull.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field AssetHistory.UpdatePersonId is NULL. </summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary>Sets the value of the column UpdatePersonId to NULL. </summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
