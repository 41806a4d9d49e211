using System;
using System.Data;
using System.ComponentModel;
using System.ComponentModel.Design;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strongly typed class containing the datarow for the typed datatable 'Asset1'</summary>
	public class Asset1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor and never changed, so every accessor reads columns from the
		/// table this row was built for; the row is not meant to move to a table of another type.
		/// </summary>
		private Asset1TypedView _parent;

		/// <summary>Creates a new instance of Asset1Row and uses rowBuilder as the initializer for this new instance. Only to be called by the datatable this row is build for</summary>
		/// <param name="rowBuilder">Rowbuilder instance to use as the initializer for the new row instance</param>
		protected internal Asset1Row(System.Data.DataRowBuilder rowBuilder)
			: base(rowBuilder)
		{
			// The cast throws InvalidCastException if the builder belongs to any table other than
			// Asset1TypedView, which is why only that table should create these rows.
			_parent = (Asset1TypedView)base.Table;
		}

		/// <summary>Returns the content of the field which maps to database field Asset.Id. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 Id
		{
			// A NULL Id reads back as 0, the same as a stored 0, so call IsIdNull before treating
			// 0 as a real key.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.Id is NULL. </summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the value of the column Id to NULL. </summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.AssetTypeId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 AssetTypeId
		{
			// A NULL AssetTypeId reads as 0; a caller that joins on it cannot tell a missing type
			// from type 0 without IsAssetTypeIdNull.
			get { return IsAssetTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AssetTypeIdColumn]; }
			set { this[_parent.AssetTypeIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.AssetTypeId is NULL. </summary>
		public bool IsAssetTypeIdNull() { return IsNull(_parent.AssetTypeIdColumn); }

		/// <summary>Sets the value of the column AssetTypeId to NULL. </summary>
		public void SetAssetTypeIdNull() { this[_parent.AssetTypeIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.GroupId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 GroupId
		{
			// A NULL GroupId also reads as 0, so check IsGroupIdNull before grouping rows by this
			// value.
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.GroupId is NULL. </summary>
		public bool IsGroupIdNull() { return IsNull(_parent.GroupIdColumn); }

		/// <summary>Sets the value of the column GroupId to NULL. </summary>
		public void SetGroupIdNull() { this[_parent.GroupIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.CountAmount. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Double CountAmount
		{
			// NULL reads as 0.0, which looks like an empty stock count; for example a NULL amount
			// compared with a threshold of 5.0 counts as below it. Check IsCountAmountNull first.
			get { return IsCountAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.CountAmountColumn]; }
			set { this[_parent.CountAmountColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.CountAmount is NULL. </summary>
		public bool IsCountAmountNull() { return IsNull(_parent.CountAmountColumn); }

		/// <summary>Sets the value of the column CountAmount to NULL. </summary>
		public void SetCountAmountNull() { this[_parent.CountAmountColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.Description. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String Description
		{
			// For strings the default is null, so a NULL Description comes back as a null
			// reference rather than an empty string.
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.Description is NULL. </summary>
		public bool IsDescriptionNull() { return IsNull(_parent.DescriptionColumn); }

		/// <summary>Sets the value of the column Description to NULL. </summary>
		public void SetDescriptionNull() { this[_parent.DescriptionColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.IsFund. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Boolean IsFund
		{
			// A NULL IsFund reads as false, so false alone does not show that the flag was ever
			// set.
			get { return IsIsFundNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsFundColumn]; }
			set { this[_parent.IsFundColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.IsFund is NULL. </summary>
		public bool IsIsFundNull() { return IsNull(_parent.IsFundColumn); }

		/// <summary>Sets the value of the column IsFund to NULL. </summary>
		public void SetIsFundNull() { this[_parent.IsFundColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.StockThresholdAlarm. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Double StockThresholdAlarm
		{
			// A NULL threshold reads as 0.0; since a count can never be below zero, a 0.0
			// threshold never fires unless the count itself is negative.
			get { return IsStockThresholdAlarmNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.StockThresholdAlarmColumn]; }
			set { this[_parent.StockThresholdAlarmColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.StockThresholdAlarm is NULL. </summary>
		public bool IsStockThresholdAlarmNull() { return IsNull(_parent.StockThresholdAlarmColumn); }

		/// <summary>Sets the value of the column StockThresholdAlarm to NULL. </summary>
		public void SetStockThresholdAlarmNull() { this[_parent.StockThresholdAlarmColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.InsertDate. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String InsertDate
		{
			// Dates are kept as strings in this column, so sorting or comparing them works only if
			// every writer uses one consistent format.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.InsertDate is NULL. </summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary>Sets the value of the column InsertDate to NULL. </summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.InsertPersonId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 InsertPersonId
		{
			// NULL reads as 0, which cannot be told apart from a person with Id 0 without
			// IsInsertPersonIdNull.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.InsertPersonId is NULL. </summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary>Sets the value of the column InsertPersonId to NULL. </summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.UpdateDate. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.String UpdateDate
		{
			// Stored as a string like InsertDate; NULL reads as a null reference, which is the
			// usual state for a row that was never updated.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.UpdateDate is NULL. </summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary>Sets the value of the column UpdateDate to NULL. </summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }
		/// <summary>Returns the content of the field which maps to database field Asset.UpdatePersonId. </summary>
		/// <remarks>If the value of the field is NULL, this property returns the default value of its type. </remarks>
		public System.Int32 UpdatePersonId
		{
			// NULL reads as 0; pair with IsUpdatePersonIdNull when showing who last changed the
			// row.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field which maps to database field Asset.UpdatePersonId is NULL. </summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary>Sets the value of the column UpdatePersonId to NULL. </summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
