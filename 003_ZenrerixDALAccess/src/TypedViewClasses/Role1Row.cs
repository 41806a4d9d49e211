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
	/// <summary>Typed row for the 'Role1' View.<br /><br /></summary>
	public class Role1Row : System.Data.DataRow
	{
		private Role1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Role1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Throws if the row comes from a table other than Role1TypedView.
			_parent = (Role1TypedView)this.Table;
		}
		
		/// <summary>Represents the property for the field 'Id'.</summary>
		public System.Int32 Id
		{
			get
			{
				// A null Id reads as the Int32 default, indistinguishable from 0 without IsIdNull.
				return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];
			}
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'Id' is DBNull, false otherwise.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		/// <summary>Sets the value for field 'Id' to the DBNull value.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'RoleName'.</summary>
		public System.String RoleName
		{
			get
			{
				// A null RoleName returns the String default rather than throwing
				// StrongTypingException as plain typed DataSets do.
				return IsRoleNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.RoleNameColumn];
			}
			set { this[_parent.RoleNameColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'RoleName' is DBNull, false otherwise.</summary>
		public bool IsRoleNameNull()
		{
			return IsNull(_parent.RoleNameColumn);
		}
		/// <summary>Sets the value for field 'RoleName' to the DBNull value.</summary>
		public void SetRoleNameNull()
		{
			this[_parent.RoleNameColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'InsertDate'.</summary>
		public System.String InsertDate
		{
			get
			{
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
				// Unknown inserter and person id 0 read the same; check IsInsertPersonIdNull.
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
