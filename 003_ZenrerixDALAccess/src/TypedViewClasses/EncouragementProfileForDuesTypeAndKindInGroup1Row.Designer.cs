using System;
using System.Data;
using System.Xml.Schema;
using System.Xml.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the typed datatable EncouragementProfileForDuesTypeAndKindInGroup1</summary>
	public partial class EncouragementProfileForDuesTypeAndKindInGroup1Row : System.Data.DataRow
	{
		private EncouragementProfileForDuesTypeAndKindInGroup1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal EncouragementProfileForDuesTypeAndKindInGroup1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			_parent = (EncouragementProfileForDuesTypeAndKindInGroup1TypedView)this.Table;
		}

		/// <summary>Represents the property Id in the typed view</summary>
		public System.Int32 Id
		{
			get { return IsIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if value in column Id is DBNull.Value</summary>
		public bool IsIdNull()
		{
			return this.IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value of column Id to DBNull.Value</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property Active in the typed view</summary>
		public System.Boolean Active
		{
			get { return IsActiveNull() ? (bool)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}
		/// <summary>Returns true if value in column Active is DBNull.Value</summary>
		public bool IsActiveNull()
		{
			return this.IsNull(_parent.ActiveColumn);
		}

		/// <summary>Sets the value of column Active to DBNull.Value</summary>
		public void SetActiveNull()
		{
			this[_parent.ActiveColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property EncouragementProfileId in the typed view</summary>
		public System.Int32 EncouragementProfileId
		{
			get { return IsEncouragementProfileIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.EncouragementProfileIdColumn]; }
			set { this[_parent.EncouragementProfileIdColumn] = value; }
		}
		/// <summary>Returns true if value in column EncouragementProfileId is DBNull.Value</summary>
		public bool IsEncouragementProfileIdNull()
		{
			return this.IsNull(_parent.EncouragementProfileIdColumn);
		}

		/// <summary>Sets the value of column EncouragementProfileId to DBNull.Value</summary>
		public void SetEncouragementProfileIdNull()
		{
			this[_parent.EncouragementProfileIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property DuesTypeId in the typed view</summary>
		public System.Int32 DuesTypeId
		{
			get { return IsDuesTypeIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesTypeIdColumn]; }
			set { this[_parent.DuesTypeIdColumn] = value; }
		}
		/// <summary>Returns true if value in column DuesTypeId is DBNull.Value</summary>
		public bool IsDuesTypeIdNull()
		{
			return this.IsNull(_parent.DuesTypeIdColumn);
		}

		/// <summary>Sets the value of column DuesTypeId to DBNull.Value</summary>
		public void SetDuesTypeIdNull()
		{
			this[_parent.DuesTypeIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property DuesKindId in the typed view</summary>
		public System.Int32 DuesKindId
		{
			get { return IsDuesKindIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesKindIdColumn]; }
			set { this[_parent.DuesKindIdColumn] = value; }
		}
		/// <summary>Returns true if value in column DuesKindId is DBNull.Value</summary>
		public bool IsDuesKindIdNull()
		{
			return this.IsNull(_parent.DuesKindIdColumn);
		}

		/// <summary>Sets the value of column DuesKindId to DBNull.Value</summary>
		public void SetDuesKindIdNull()
		{
			this[_parent.DuesKindIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property GroupId in the typed view</summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}
		/// <summary>Returns true if value in column GroupId is DBNull.Value</summary>
		public bool IsGroupIdNull()
		{
			return this.IsNull(_parent.GroupIdColumn);
		}

		/// <summary>Sets the value of column GroupId to DBNull.Value</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property InsertDate in the typed view</summary>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>Returns true if value in column InsertDate is DBNull.Value</summary>
		public bool IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value of column InsertDate to DBNull.Value</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property InsertPersonId in the typed view</summary>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>Returns true if value in column InsertPersonId is DBNull.Value</summary>
		public bool IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of column InsertPersonId to DBNull.Value</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property UpdateDate in the typed view</summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (string)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>Returns true if value in column UpdateDate is DBNull.Value</summary>
		public bool IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of column UpdateDate to DBNull.Value</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Represents the property UpdatePersonId in the typed view</summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (int)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>Returns true if value in column UpdatePersonId is DBNull.Value</summary>
		public bool IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of column UpdatePersonId to DBNull.Value</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
