namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strongly Typed DataRow for the typed view 'RoleSectionAccess1'.</summary>
	// __LLBLGENPRO_USER_CODE_REGION_START RowClassCustomCode
	// __LLBLGENPRO_USER_CODE_REGION_END
	public class RoleSectionAccess1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor and used by every accessor to reach the parent table's
		/// column objects, so each accessor indexes by DataColumn rather than by name.
		/// </summary>
		private RoleSectionAccess1TypedView _parent;
		
		// __LLBLGENPRO_USER_CODE_REGION_START RowClassMembers
		// __LLBLGENPRO_USER_CODE_REGION_END

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">DataRowBuilder instance</param>
		protected internal RoleSectionAccess1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes this row was created by a RoleSectionAccess1TypedView. A row built
			// by any other table throws InvalidCastException here, before any column can be read.
			_parent = (RoleSectionAccess1TypedView)this.Table;
		}

		/// <summary>Represents the column 'SectionId' in the typed view.</summary>
		public System.Int32 SectionId
		{
			// A DBNull SectionId is not returned as null. It comes back as whatever
			// TypeDefaultValue yields for int, so callers must call IsSectionIdNull to tell a
			// missing id from a stored one.
			get { return IsSectionIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.SectionIdColumn]; }
			// The setter takes a non-nullable int, so it can never clear the column. Use
			// SetSectionIdNull to store DBNull.
			set { this[_parent.SectionIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsSectionIdNull()
		{
			return this.IsNull(_parent.SectionIdColumn);
		}

		/// <summary>Sets the value for column 'SectionId' to null</summary>
		public void SetSectionIdNull()
		{
			this[_parent.SectionIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'RoleId' in the typed view.</summary>
		public System.Int32 RoleId
		{
			// A DBNull RoleId maps to the TypeDefaultValue result for int. Check IsRoleIdNull when
			// a null role must not be read as a real id.
			get { return IsRoleIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.RoleIdColumn]; }
			set { this[_parent.RoleIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsRoleIdNull()
		{
			return this.IsNull(_parent.RoleIdColumn);
		}

		/// <summary>Sets the value for column 'RoleId' to null</summary>
		public void SetRoleIdNull()
		{
			this[_parent.RoleIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'AllowView' in the typed view.</summary>
		public System.Boolean AllowView
		{
			// The permission flags read a DBNull column as the TypeDefaultValue result for bool. A
			// null permission is therefore indistinguishable from a stored value unless
			// IsAllowViewNull is checked first.
			get { return IsAllowViewNull() ? (bool)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(bool)) : (System.Boolean)this[_parent.AllowViewColumn]; }
			set { this[_parent.AllowViewColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Boolean.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsAllowViewNull()
		{
			return this.IsNull(_parent.AllowViewColumn);
		}

		/// <summary>Sets the value for column 'AllowView' to null</summary>
		public void SetAllowViewNull()
		{
			this[_parent.AllowViewColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'AllowEdit' in the typed view.</summary>
		public System.Boolean AllowEdit
		{
			// Same null rule as AllowView. Use IsAllowEditNull to detect an unset permission
			// rather than relying on the returned bool.
			get { return IsAllowEditNull() ? (bool)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(bool)) : (System.Boolean)this[_parent.AllowEditColumn]; }
			set { this[_parent.AllowEditColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Boolean.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsAllowEditNull()
		{
			return this.IsNull(_parent.AllowEditColumn);
		}

		/// <summary>Sets the value for column 'AllowEdit' to null</summary>
		public void SetAllowEditNull()
		{
			this[_parent.AllowEditColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'AllowAdd' in the typed view.</summary>
		public System.Boolean AllowAdd
		{
			// Same null rule as AllowView. Use IsAllowAddNull to detect an unset permission.
			get { return IsAllowAddNull() ? (bool)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(bool)) : (System.Boolean)this[_parent.AllowAddColumn]; }
			set { this[_parent.AllowAddColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Boolean.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsAllowAddNull()
		{
			return this.IsNull(_parent.AllowAddColumn);
		}

		/// <summary>Sets the value for column 'AllowAdd' to null</summary>
		public void SetAllowAddNull()
		{
			this[_parent.AllowAddColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'AllowDelete' in the typed view.</summary>
		public System.Boolean AllowDelete
		{
			// Same null rule as AllowView. Use IsAllowDeleteNull to detect an unset permission.
			get { return IsAllowDeleteNull() ? (bool)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(bool)) : (System.Boolean)this[_parent.AllowDeleteColumn]; }
			set { this[_parent.AllowDeleteColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Boolean.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsAllowDeleteNull()
		{
			return this.IsNull(_parent.AllowDeleteColumn);
		}

		/// <summary>Sets the value for column 'AllowDelete' to null</summary>
		public void SetAllowDeleteNull()
		{
			this[_parent.AllowDeleteColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'InsertDate' in the typed view.</summary>
		public System.String InsertDate
		{
			// The audit date is typed as string, not DateTime, so any ordering or comparison on it
			// is textual. A null date returns the TypeDefaultValue result for string.
			get { return IsInsertDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value for column 'InsertDate' to null</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'InsertPersonId' in the typed view.</summary>
		public System.Int32 InsertPersonId
		{
			// A null inserting-person id maps to the int default from TypeDefaultValue. Use
			// IsInsertPersonIdNull before treating the value as a person id.
			get { return IsInsertPersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value for column 'InsertPersonId' to null</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'UpdateDate' in the typed view.</summary>
		public System.String UpdateDate
		{
			// Also a string column. A null update date returns the TypeDefaultValue string result,
			// so IsUpdateDateNull is the reliable test for "never updated".
			get { return IsUpdateDateNull() ? (string)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(string)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for String.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value for column 'UpdateDate' to null</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the column 'UpdatePersonId' in the typed view.</summary>
		public System.Int32 UpdatePersonId
		{
			// A null updating-person id maps to the int default. Check IsUpdatePersonIdNull before
			// using the value.
			get { return IsUpdatePersonIdNull() ? (int)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(int)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks wheter the value is the DBNull representation for Int32.</summary>
		/// <returns>True if the value is null, false otherwise.</returns>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value for column 'UpdatePersonId' to null</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
