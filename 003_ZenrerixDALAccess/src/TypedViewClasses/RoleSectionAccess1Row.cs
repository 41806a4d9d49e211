using System;
using System.Data;
using System.Security.Permissions;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed row for the 'RoleSectionAccess1' View.<br /><br /></summary>
	public class RoleSectionAccess1Row : System.Data.DataRow
	{
		private RoleSectionAccess1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal RoleSectionAccess1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Fails unless the row was built by RoleSectionAccess1TypedView.
			_parent = (RoleSectionAccess1TypedView)this.Table;
		}
		
		/// <summary>Represents the property for the field 'SectionId'.</summary>
		public System.Int32 SectionId
		{
			get
			{
				// A null SectionId reads as the Int32 default, so it looks like section 0.
				return IsSectionIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.SectionIdColumn];
			}
			set { this[_parent.SectionIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'SectionId' is DBNull, false otherwise.</summary>
		public bool IsSectionIdNull()
		{
			return IsNull(_parent.SectionIdColumn);
		}
		/// <summary>Sets the value for field 'SectionId' to the DBNull value.</summary>
		public void SetSectionIdNull()
		{
			this[_parent.SectionIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'RoleId'.</summary>
		public System.Int32 RoleId
		{
			get
			{
				// A null RoleId reads as the Int32 default, so it looks like role 0.
				return IsRoleIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.RoleIdColumn];
			}
			set { this[_parent.RoleIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'RoleId' is DBNull, false otherwise.</summary>
		public bool IsRoleIdNull()
		{
			return IsNull(_parent.RoleIdColumn);
		}
		/// <summary>Sets the value for field 'RoleId' to the DBNull value.</summary>
		public void SetRoleIdNull()
		{
			this[_parent.RoleIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'AllowView'.</summary>
		public System.Boolean AllowView
		{
			get
			{
				// A DBNull AllowView reads as false, the Boolean default, so a missing permission
				// counts as denied; IsAllowViewNull tells unset apart from an explicit false.
				return IsAllowViewNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AllowViewColumn];
			}
			set { this[_parent.AllowViewColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'AllowView' is DBNull, false otherwise.</summary>
		public bool IsAllowViewNull()
		{
			return IsNull(_parent.AllowViewColumn);
		}
		/// <summary>Sets the value for field 'AllowView' to the DBNull value.</summary>
		public void SetAllowViewNull()
		{
			this[_parent.AllowViewColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'AllowEdit'.</summary>
		public System.Boolean AllowEdit
		{
			get
			{
				// A null AllowEdit reads as false, the same as an explicit denial.
				return IsAllowEditNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AllowEditColumn];
			}
			set { this[_parent.AllowEditColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'AllowEdit' is DBNull, false otherwise.</summary>
		public bool IsAllowEditNull()
		{
			return IsNull(_parent.AllowEditColumn);
		}
		/// <summary>Sets the value for field 'AllowEdit' to the DBNull value.</summary>
		public void SetAllowEditNull()
		{
			this[_parent.AllowEditColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'AllowAdd'.</summary>
		public System.Boolean AllowAdd
		{
			get
			{
				// A null AllowAdd reads as false.
				return IsAllowAddNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AllowAddColumn];
			}
			set { this[_parent.AllowAddColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'AllowAdd' is DBNull, false otherwise.</summary>
		public bool IsAllowAddNull()
		{
			return IsNull(_parent.AllowAddColumn);
		}
		/// <summary>Sets the value for field 'AllowAdd' to the DBNull value.</summary>
		public void SetAllowAddNull()
		{
			this[_parent.AllowAddColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'AllowDelete'.</summary>
		public System.Boolean AllowDelete
		{
			get
			{
				// A null AllowDelete reads as false.
				return IsAllowDeleteNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AllowDeleteColumn];
			}
			set { this[_parent.AllowDeleteColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'AllowDelete' is DBNull, false otherwise.</summary>
		public bool IsAllowDeleteNull()
		{
			return IsNull(_parent.AllowDeleteColumn);
		}
		/// <summary>Sets the value for field 'AllowDelete' to the DBNull value.</summary>
		public void SetAllowDeleteNull()
		{
			this[_parent.AllowDeleteColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'InsertDate'.</summary>
		public System.String InsertDate
		{
			get
			{
				// The audit date is a string; a null value returns the String default.
				return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];
			}
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'InsertDate' is DBNull, false otherwise.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		/// <summary>Sets the value for field 'InsertDate' to the DBNull value.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'InsertPersonId'.</summary>
		public System.Int32 InsertPersonId
		{
			get
			{
				// A null InsertPersonId reads as the Int32 default.
				return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];
			}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'InsertPersonId' is DBNull, false otherwise.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		/// <summary>Sets the value for field 'InsertPersonId' to the DBNull value.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'UpdateDate'.</summary>
		public System.String UpdateDate
		{
			get
			{
				// UpdateDate reads as the String default until an update has been recorded.
				return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];
			}
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'UpdateDate' is DBNull, false otherwise.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		/// <summary>Sets the value for field 'UpdateDate' to the DBNull value.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'UpdatePersonId'.</summary>
		public System.Int32 UpdatePersonId
		{
			get
			{
				// A null UpdatePersonId reads as the Int32 default.
				return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];
			}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'UpdatePersonId' is DBNull, false otherwise.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		/// <summary>Sets the value for field 'UpdatePersonId' to the DBNull value.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
