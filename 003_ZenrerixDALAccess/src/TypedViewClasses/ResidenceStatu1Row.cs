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
	/// <summary>Typed row for the 'ResidenceStatu1' View.<br /><br /></summary>
	public class ResidenceStatu1Row : System.Data.DataRow
	{
		/// <summary>
		/// The owning table; every accessor goes through its column references.
		/// </summary>
		private ResidenceStatu1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ResidenceStatu1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast fails unless the row was built by ResidenceStatu1TypedView.
			_parent = (ResidenceStatu1TypedView)this.Table;
		}
		
		/// <summary>Represents the property for the field 'Id'.</summary>
		public System.Byte Id
		{
			get
			{
				// A null Id reads as the Byte default, the same as a stored 0.
				return IsIdNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.IdColumn];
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
		
		/// <summary>Represents the property for the field 'Status'.</summary>
		public System.String Status
		{
			get
			{
				// A null Status returns the String default; use IsStatusNull to tell it apart from
				// a stored value.
				return IsStatusNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.StatusColumn];
			}
			set { this[_parent.StatusColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'Status' is DBNull, false otherwise.</summary>
		public bool IsStatusNull()
		{
			return IsNull(_parent.StatusColumn);
		}
		/// <summary>Sets the value for field 'Status' to the DBNull value.</summary>
		public void SetStatusNull()
		{
			this[_parent.StatusColumn] = System.Convert.DBNull;
		}
	}
}
