namespace Zenrerix.DALAccess.TypedViewClasses {
	using System;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>
	/// Purpose: Provides a customized typed DataRow for the VirtualAccountForDuesTypeAndKind1 typed view.
	///
	/// </summary>
	public class VirtualAccountForDuesTypeAndKind1Row : System.Data.DataRow
	{
		private VirtualAccountForDuesTypeAndKind1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance to build this row</param>
		protected internal VirtualAccountForDuesTypeAndKind1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			_parent = (VirtualAccountForDuesTypeAndKind1TypedView)this.Table;
		}

		/// <summary> Represents the column Id in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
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
		/// <summary> Represents the column Active in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
		public System.Boolean Active
		{
			get { return IsActiveNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'Active' is NULL, false otherwise</summary>
		public bool IsActiveNull()
		{
			return IsNull(_parent.ActiveColumn);
		}

		/// <summary>Sets the value in column 'Active' to NULL.</summary>
		public void SetActiveNull()
		{
			this[_parent.ActiveColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column VirtualAccountId in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
		public System.Int32 VirtualAccountId
		{
			get { return IsVirtualAccountIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.VirtualAccountIdColumn]; }
			set { this[_parent.VirtualAccountIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'VirtualAccountId' is NULL, false otherwise</summary>
		public bool IsVirtualAccountIdNull()
		{
			return IsNull(_parent.VirtualAccountIdColumn);
		}

		/// <summary>Sets the value in column 'VirtualAccountId' to NULL.</summary>
		public void SetVirtualAccountIdNull()
		{
			this[_parent.VirtualAccountIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column DuesTypeId in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
		public System.Int32 DuesTypeId
		{
			get { return IsDuesTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesTypeIdColumn]; }
			set { this[_parent.DuesTypeIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'DuesTypeId' is NULL, false otherwise</summary>
		public bool IsDuesTypeIdNull()
		{
			return IsNull(_parent.DuesTypeIdColumn);
		}

		/// <summary>Sets the value in column 'DuesTypeId' to NULL.</summary>
		public void SetDuesTypeIdNull()
		{
			this[_parent.DuesTypeIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column DuesKindId in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
		public System.Int32 DuesKindId
		{
			get { return IsDuesKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesKindIdColumn]; }
			set { this[_parent.DuesKindIdColumn] = value; }
		}

		/// <summary>Returns true if the value in column 'DuesKindId' is NULL, false otherwise</summary>
		public bool IsDuesKindIdNull()
		{
			return IsNull(_parent.DuesKindIdColumn);
		}

		/// <summary>Sets the value in column 'DuesKindId' to NULL.</summary>
		public void SetDuesKindIdNull()
		{
			this[_parent.DuesKindIdColumn] = System.Convert.DBNull;
		}
		/// <summary> Represents the column InsertDate in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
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
		/// <summary> Represents the column InsertPersonId in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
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
		/// <summary> Represents the column UpdateDate in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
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
		/// <summary> Represents the column UpdatePersonId in the typed view VirtualAccountForDuesTypeAndKind1. </summary>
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
