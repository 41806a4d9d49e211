namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>
	/// Purpose: Provides a customized typed DataRow for the PenaltyDue1 typed view.
	///
	/// </summary>
	public class PenaltyDue1Row : System.Data.DataRow
	{
		/// <summary>
		/// Typed reference to the owning PenaltyDue1TypedView, used by all accessors.
		/// </summary>
		private PenaltyDue1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build this row</param>
		protected internal PenaltyDue1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Throws InvalidCastException unless the row belongs to a PenaltyDue1TypedView.
			_parent = (PenaltyDue1TypedView)this.Table;
		}



		/// <summary> Represents the column DuesId in the typed view PenaltyDue1. </summary>
		public System.Int32 DuesId
		{
			// A NULL DuesId reads as zero, so callers must use IsDuesIdNull to tell a missing id
			// from a real one.
			get { return IsDuesIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesIdColumn]; }
			set { this[_parent.DuesIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'DuesId' is NULL, false otherwise</summary>
		public bool IsDuesIdNull()
		{
			return IsNull(_parent.DuesIdColumn);
		}

		/// <summary>Sets the value in column 'DuesId' to NULL.</summary>
		public void SetDuesIdNull()
		{
			this[_parent.DuesIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column PenaltyId in the typed view PenaltyDue1. </summary>
		public System.Int32 PenaltyId
		{
			get { return IsPenaltyIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PenaltyIdColumn]; }
			set { this[_parent.PenaltyIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'PenaltyId' is NULL, false otherwise</summary>
		public bool IsPenaltyIdNull()
		{
			return IsNull(_parent.PenaltyIdColumn);
		}

		/// <summary>Sets the value in column 'PenaltyId' to NULL.</summary>
		public void SetPenaltyIdNull()
		{
			this[_parent.PenaltyIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column DuesNotPaidAmount in the typed view PenaltyDue1. </summary>
		public System.Double DuesNotPaidAmount
		{
			// A NULL unpaid amount reads as 0.0, which looks the same as a fully paid due unless
			// IsDuesNotPaidAmountNull is checked.
			get { return IsDuesNotPaidAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.DuesNotPaidAmountColumn]; }
			set { this[_parent.DuesNotPaidAmountColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'DuesNotPaidAmount' is NULL, false otherwise</summary>
		public bool IsDuesNotPaidAmountNull()
		{
			return IsNull(_parent.DuesNotPaidAmountColumn);
		}

		/// <summary>Sets the value in column 'DuesNotPaidAmount' to NULL.</summary>
		public void SetDuesNotPaidAmountNull()
		{
			this[_parent.DuesNotPaidAmountColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column DuesDate in the typed view PenaltyDue1. </summary>
		public System.String DuesDate
		{
			// DuesDate is text and is returned as stored; a NULL reads as the String default.
			get { return IsDuesDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DuesDateColumn]; }
			set { this[_parent.DuesDateColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'DuesDate' is NULL, false otherwise</summary>
		public bool IsDuesDateNull()
		{
			return IsNull(_parent.DuesDateColumn);
		}

		/// <summary>Sets the value in column 'DuesDate' to NULL.</summary>
		public void SetDuesDateNull()
		{
			this[_parent.DuesDateColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column PartialPenaltyAmount in the typed view PenaltyDue1. </summary>
		public System.Double PartialPenaltyAmount
		{
			// A NULL partial penalty reads as 0.0, the same as no penalty, so a sum over rows
			// counts NULL rows as zero.
			get { return IsPartialPenaltyAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PartialPenaltyAmountColumn]; }
			set { this[_parent.PartialPenaltyAmountColumn] = value; }

		}

		/// <summary>Returns true if the value in column 'PartialPenaltyAmount' is NULL, false otherwise</summary>
		public bool IsPartialPenaltyAmountNull()
		{
			return IsNull(_parent.PartialPenaltyAmountColumn);
		}

		/// <summary>Sets the value in column 'PartialPenaltyAmount' to NULL.</summary>
		public void SetPartialPenaltyAmountNull()
		{
			this[_parent.PartialPenaltyAmountColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column InsertDate in the typed view PenaltyDue1. </summary>
		public System.String InsertDate
		{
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
		/// <summary> Represents the column InsertPersonId in the typed view PenaltyDue1. </summary>
		public System.Int32 InsertPersonId
		{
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
		/// <summary> Represents the column UpdateDate in the typed view PenaltyDue1. </summary>
		public System.String UpdateDate
		{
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
		/// <summary> Represents the column UpdatePersonId in the typed view PenaltyDue1. </summary>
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
