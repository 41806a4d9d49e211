namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>
	/// Purpose: Provides a customized typed DataRow for the MonthlyChargeFormulaUnitAsset1 typed view.
	///
	/// </summary>
	public class MonthlyChargeFormulaUnitAsset1Row : System.Data.DataRow
	{
		/// <summary>
		/// Typed reference to the owning table, kept so every accessor can reach its DataColumn
		/// objects without looking columns up by name.
		/// </summary>
		private MonthlyChargeFormulaUnitAsset1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build this row</param>
		protected internal MonthlyChargeFormulaUnitAsset1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes the row is built only by MonthlyChargeFormulaUnitAsset1TypedView; a
			// row built by any other table throws InvalidCastException here.
			_parent = (MonthlyChargeFormulaUnitAsset1TypedView)this.Table;
		}



		/// <summary> Represents the column Id in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default rather than throwing, so callers must use
			// IsIdNull to tell a NULL from a real zero.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// Assigning a value always stores a non-null value; use SetIdNull to store NULL
			// instead.
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'Id' is NULL, false otherwise</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value in column 'Id' to NULL.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column Amount in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Double Amount
		{
			// A NULL Amount reads as the Double default, which cannot be told apart from a stored
			// zero amount without IsAmountNull.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'Amount' is NULL, false otherwise</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}

		/// <summary>Sets the value in column 'Amount' to NULL.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column GroupId in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'GroupId' is NULL, false otherwise</summary>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}

		/// <summary>Sets the value in column 'GroupId' to NULL.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column UnitAssetTypeId in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Int32 UnitAssetTypeId
		{
			get { return IsUnitAssetTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitAssetTypeIdColumn]; }
			set { this[_parent.UnitAssetTypeIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'UnitAssetTypeId' is NULL, false otherwise</summary>
		public bool IsUnitAssetTypeIdNull()
		{
			return IsNull(_parent.UnitAssetTypeIdColumn);
		}

		/// <summary>Sets the value in column 'UnitAssetTypeId' to NULL.</summary>
		public void SetUnitAssetTypeIdNull()
		{
			this[_parent.UnitAssetTypeIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column MoreThanToApply in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Double MoreThanToApply
		{
			// Same NULL rule as Amount: a missing threshold and a stored zero read alike, so check
			// IsMoreThanToApplyNull where the difference matters.
			get { return IsMoreThanToApplyNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.MoreThanToApplyColumn]; }
			set { this[_parent.MoreThanToApplyColumn] = value; }

		}

		/// <summary>Returns true if the value in column 'MoreThanToApply' is NULL, false otherwise</summary>
		public bool IsMoreThanToApplyNull()
		{
			return IsNull(_parent.MoreThanToApplyColumn);
		}

		/// <summary>Sets the value in column 'MoreThanToApply' to NULL.</summary>
		public void SetMoreThanToApplyNull()
		{
			this[_parent.MoreThanToApplyColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column InsertDate in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.String InsertDate
		{
			// InsertDate is a string column, so a NULL reads as the String default rather than an
			// empty date; the text is returned as stored with no parsing.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'InsertDate' is NULL, false otherwise</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value in column 'InsertDate' to NULL.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column InsertPersonId in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as the Int32 default, which can collide with a real
			// person id of that value.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'InsertPersonId' is NULL, false otherwise</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value in column 'InsertPersonId' to NULL.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column UpdateDate in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.String UpdateDate
		{
			// UpdateDate is held as text like InsertDate; any date comparison has to parse it
			// first.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'UpdateDate' is NULL, false otherwise</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value in column 'UpdateDate' to NULL.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column UpdatePersonId in the typed view MonthlyChargeFormulaUnitAsset1. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'UpdatePersonId' is NULL, false otherwise</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value in column 'UpdatePersonId' to NULL.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
