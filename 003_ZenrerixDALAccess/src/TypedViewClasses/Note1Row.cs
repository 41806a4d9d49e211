namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>
	/// Purpose: Provides a customized typed DataRow for the Note1 typed view.
	///
	/// </summary>
	public class Note1Row : System.Data.DataRow
	{
		/// <summary>
		/// Typed reference to the owning Note1TypedView, used by every accessor to reach its
		/// columns.
		/// </summary>
		private Note1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build this row</param>
		protected internal Note1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Throws InvalidCastException if the row is built by a table other than
			// Note1TypedView.
			_parent = (Note1TypedView)this.Table;
		}



		/// <summary> Represents the column Id in the typed view Note1. </summary>
		public System.Int32 Id
		{
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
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
		/// <summary> Represents the column Title in the typed view Note1. </summary>
		public System.String Title
		{
			// A NULL Title reads as the String default, so callers that need to tell NULL from an
			// empty title must call IsTitleNull.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'Title' is NULL, false otherwise</summary>
		public bool IsTitleNull()
		{
			return IsNull(_parent.TitleColumn);
		}

		/// <summary>Sets the value in column 'Title' to NULL.</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column Body in the typed view Note1. </summary>
		public System.String Body
		{
			get { return IsBodyNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.BodyColumn]; }
			set { this[_parent.BodyColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'Body' is NULL, false otherwise</summary>
		public bool IsBodyNull()
		{
			return IsNull(_parent.BodyColumn);
		}

		/// <summary>Sets the value in column 'Body' to NULL.</summary>
		public void SetBodyNull()
		{
			this[_parent.BodyColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column ShowInStart in the typed view Note1. </summary>
		public System.Boolean ShowInStart
		{
			// A NULL ShowInStart reads as false, so a note with no setting behaves like one
			// explicitly hidden from the start screen.
			get { return IsShowInStartNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ShowInStartColumn]; }
			set { this[_parent.ShowInStartColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'ShowInStart' is NULL, false otherwise</summary>
		public bool IsShowInStartNull()
		{
			return IsNull(_parent.ShowInStartColumn);
		}

		/// <summary>Sets the value in column 'ShowInStart' to NULL.</summary>
		public void SetShowInStartNull()
		{
			this[_parent.ShowInStartColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column ReminderDate in the typed view Note1. </summary>
		public System.String ReminderDate
		{
			// ReminderDate is stored as text and returned unparsed; a NULL reads as the String
			// default.
			get { return IsReminderDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ReminderDateColumn]; }
			set { this[_parent.ReminderDateColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'ReminderDate' is NULL, false otherwise</summary>
		public bool IsReminderDateNull()
		{
			return IsNull(_parent.ReminderDateColumn);
		}

		/// <summary>Sets the value in column 'ReminderDate' to NULL.</summary>
		public void SetReminderDateNull()
		{
			this[_parent.ReminderDateColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column ReminderDaysBefore in the typed view Note1. </summary>
		public System.Int16 ReminderDaysBefore
		{
			// A NULL ReminderDaysBefore reads as zero, the same as a reminder set for the day
			// itself, unless IsReminderDaysBeforeNull is checked.
			get { return IsReminderDaysBeforeNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.ReminderDaysBeforeColumn]; }
			// The column is Int16, so values must fit in -32768 to 32767.
			set { this[_parent.ReminderDaysBeforeColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'ReminderDaysBefore' is NULL, false otherwise</summary>
		public bool IsReminderDaysBeforeNull()
		{
			return IsNull(_parent.ReminderDaysBeforeColumn);
		}

		/// <summary>Sets the value in column 'ReminderDaysBefore' to NULL.</summary>
		public void SetReminderDaysBeforeNull()
		{
			this[_parent.ReminderDaysBeforeColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column InsertDate in the typed view Note1. </summary>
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
		/// <summary> Represents the column InsertPersonId in the typed view Note1. </summary>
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
		/// <summary> Represents the column UpdateDate in the typed view Note1. </summary>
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
		/// <summary> Represents the column UpdatePersonId in the typed view Note1. </summary>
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
