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
	/// <summary>Typed row for the 'ResidenceRecord1' View.<br /><br /></summary>
	public class ResidenceRecord1Row : System.Data.DataRow
	{
		/// <summary>
		/// Cached table this row belongs to; every property reads and writes through the column
		/// objects it holds, so the row is only usable inside a ResidenceRecord1TypedView.
		/// </summary>
		private ResidenceRecord1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ResidenceRecord1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast throws if the builder came from any other table type, which is why rows are
			// created only through that view's NewRowFromBuilder.
			_parent = (ResidenceRecord1TypedView)this.Table;
		}
		
		/// <summary>Represents the property for the field 'Id'.</summary>
		public System.Int32 Id
		{
			get
			{
				// A DBNull Id reads as the Int32 default, so a null Id and a stored 0 look the
				// same; call IsIdNull first when the two must be told apart.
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
		
		/// <summary>Represents the property for the field 'ChangeDate'.</summary>
		public System.String ChangeDate
		{
			get
			{
				// ChangeDate is kept as a string, not a DateTime, so no date parsing or culture
				// conversion happens here; a null column returns the String default.
				return IsChangeDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ChangeDateColumn];
			}
			set { this[_parent.ChangeDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'ChangeDate' is DBNull, false otherwise.</summary>
		public bool IsChangeDateNull()
		{
			return IsNull(_parent.ChangeDateColumn);
		}
		/// <summary>Sets the value for field 'ChangeDate' to the DBNull value.</summary>
		public void SetChangeDateNull()
		{
			this[_parent.ChangeDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'UnitIdnew'.</summary>
		public System.Int32 UnitIdnew
		{
			get
			{
				// A null UnitIdnew reads as the Int32 default, which cannot be told apart from a
				// stored 0 without IsUnitIdnewNull.
				return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn];
			}
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'UnitIdnew' is DBNull, false otherwise.</summary>
		public bool IsUnitIdnewNull()
		{
			return IsNull(_parent.UnitIdnewColumn);
		}
		/// <summary>Sets the value for field 'UnitIdnew' to the DBNull value.</summary>
		public void SetUnitIdnewNull()
		{
			this[_parent.UnitIdnewColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'PersonId'.</summary>
		public System.Int32 PersonId
		{
			get
			{
				return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn];
			}
			set { this[_parent.PersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'PersonId' is DBNull, false otherwise.</summary>
		public bool IsPersonIdNull()
		{
			return IsNull(_parent.PersonIdColumn);
		}
		/// <summary>Sets the value for field 'PersonId' to the DBNull value.</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'PersonUnitId'.</summary>
		public System.Int32 PersonUnitId
		{
			get
			{
				return IsPersonUnitIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonUnitIdColumn];
			}
			set { this[_parent.PersonUnitIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'PersonUnitId' is DBNull, false otherwise.</summary>
		public bool IsPersonUnitIdNull()
		{
			return IsNull(_parent.PersonUnitIdColumn);
		}
		/// <summary>Sets the value for field 'PersonUnitId' to the DBNull value.</summary>
		public void SetPersonUnitIdNull()
		{
			this[_parent.PersonUnitIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'StatusId'.</summary>
		public System.Byte StatusId
		{
			get
			{
				// StatusId is a Byte here, matching the Byte Id column of ResidenceStatu1, so
				// status values outside 0 to 255 cannot be held.
				return IsStatusIdNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.StatusIdColumn];
			}
			set { this[_parent.StatusIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'StatusId' is DBNull, false otherwise.</summary>
		public bool IsStatusIdNull()
		{
			return IsNull(_parent.StatusIdColumn);
		}
		/// <summary>Sets the value for field 'StatusId' to the DBNull value.</summary>
		public void SetStatusIdNull()
		{
			this[_parent.StatusIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'PersonCount'.</summary>
		public System.Byte PersonCount
		{
			get
			{
				// PersonCount is a Byte, so counts above 255 cannot be stored; a DBNull count
				// reads as 0.
				return IsPersonCountNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.PersonCountColumn];
			}
			set { this[_parent.PersonCountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field 'PersonCount' is DBNull, false otherwise.</summary>
		public bool IsPersonCountNull()
		{
			return IsNull(_parent.PersonCountColumn);
		}
		/// <summary>Sets the value for field 'PersonCount' to the DBNull value.</summary>
		public void SetPersonCountNull()
		{
			this[_parent.PersonCountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Represents the property for the field 'InsertDate'.</summary>
		public System.String InsertDate
		{
			get
			{
				// Audit dates are strings in every view here; a null InsertDate returns the String
				// default rather than throwing.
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
				// A null InsertPersonId reads as the Int32 default, so an unknown inserter and a
				// person id of 0 look alike.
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
				// UpdateDate stays DBNull until a row is updated, and then reads as the String
				// default; check IsUpdateDateNull to know whether an update was ever recorded.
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
