///////////////////////////////////////////////////////////////
// This is generated code. 
//////////////////////////////////////////////////////////////
using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Data;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;


namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>
	/// Represents a strong typed row of the typed datatable 'PersonUnit1'.
	/// </summary>
	public class PersonUnit1Row : System.Data.DataRow
	{
		#region Class Member Declarations
		/// <summary>
		/// Cached once per row, so each accessor can reach the column objects without casting Table
		/// again.
		/// </summary>
		private PersonUnit1TypedView _parent;
		#endregion

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal PersonUnit1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// Used to provide easy access to the containing typed datatable.
			_parent = ((PersonUnit1TypedView)(this.Table));
		}



		/// <summary>Gets / sets the value of the TypedView field Id.</summary>
		public int Id
		{
			get
			{
				// A missing value does not throw here. It is replaced by the type's default, so
				// callers cannot tell a stored zero from a NULL without calling IsIdNull.
				if (IsIdNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.IdColumn];
			}
			// The value is stored through the column, whose type is Int32. Reads unbox it with a
			// cast to int.
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field Id is NULL, false otherwise.</summary>
		public bool IsIdNull()
		{
			// IsNull checks for DBNull in the current version of the row.
			return IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value of typed row's field Id to null (or the equivalent in the database).</summary>
		public void SetIdNull()
		{
			// DBNull, not a C# null, is what marks the value as missing for IsNull and the getter.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field PersonId.</summary>
		public int PersonId
		{
			get
			{
				// Returns the default for int when the value is NULL. Use IsPersonIdNull to
				// separate a missing person from a real value.
				if (IsPersonIdNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.PersonIdColumn];
			}
			set { this[_parent.PersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field PersonId is NULL, false otherwise.</summary>
		public bool IsPersonIdNull()
		{
			return IsNull(_parent.PersonIdColumn);
		}
		
		/// <summary>Sets the value of typed row's field PersonId to null (or the equivalent in the database).</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field UnitId_.</summary>
		public string UnitId_
		{
			get
			{
				// For this string column, a NULL comes back as TypeDefaultValue's string default,
				// not as DBNull. Callers should test IsUnitId_Null rather than compare the result.
				if (IsUnitId_Null()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.UnitId_Column];
			}
			set { this[_parent.UnitId_Column] = value; }
		}
		
		/// <summary>Returns true if the typed row's field UnitId_ is NULL, false otherwise.</summary>
		public bool IsUnitId_Null()
		{
			return IsNull(_parent.UnitId_Column);
		}
		
		/// <summary>Sets the value of typed row's field UnitId_ to null (or the equivalent in the database).</summary>
		public void SetUnitId_Null()
		{
			this[_parent.UnitId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field GroupId_.</summary>
		public int GroupId_
		{
			get
			{
				// Returns the int default when the value is NULL.
				if (IsGroupId_Null()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.GroupId_Column];
			}
			set { this[_parent.GroupId_Column] = value; }
		}
		
		/// <summary>Returns true if the typed row's field GroupId_ is NULL, false otherwise.</summary>
		public bool IsGroupId_Null()
		{
			return IsNull(_parent.GroupId_Column);
		}
		
		/// <summary>Sets the value of typed row's field GroupId_ to null (or the equivalent in the database).</summary>
		public void SetGroupId_Null()
		{
			this[_parent.GroupId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field IsOwner.</summary>
		public bool IsOwner
		{
			get
			{
				// A NULL IsOwner reads as the bool default, so "unknown" and "not owner" look the
				// same unless IsIsOwnerNull is checked.
				if (IsIsOwnerNull()) 
					return (bool)TypeDefaultValue.GetDefaultValue(typeof(bool)); 
				else 
					return (bool)this[_parent.IsOwnerColumn];
			}
			set { this[_parent.IsOwnerColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field IsOwner is NULL, false otherwise.</summary>
		public bool IsIsOwnerNull()
		{
			return IsNull(_parent.IsOwnerColumn);
		}
		
		/// <summary>Sets the value of typed row's field IsOwner to null (or the equivalent in the database).</summary>
		public void SetIsOwnerNull()
		{
			this[_parent.IsOwnerColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field PersonCount.</summary>
		public int PersonCount
		{
			get
			{
				// A NULL head count reads as the int default. Sums over many rows cannot tell a
				// missing count from a stored zero.
				if (IsPersonCountNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.PersonCountColumn];
			}
			set { this[_parent.PersonCountColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field PersonCount is NULL, false otherwise.</summary>
		public bool IsPersonCountNull()
		{
			return IsNull(_parent.PersonCountColumn);
		}
		
		/// <summary>Sets the value of typed row's field PersonCount to null (or the equivalent in the database).</summary>
		public void SetPersonCountNull()
		{
			this[_parent.PersonCountColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field Active.</summary>
		public bool Active
		{
			get
			{
				// A NULL Active reads as the bool default. Filters on Active treat such rows the
				// same as explicitly inactive ones unless they check IsActiveNull.
				if (IsActiveNull()) 
					return (bool)TypeDefaultValue.GetDefaultValue(typeof(bool)); 
				else 
					return (bool)this[_parent.ActiveColumn];
			}
			set { this[_parent.ActiveColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field Active is NULL, false otherwise.</summary>
		public bool IsActiveNull()
		{
			return IsNull(_parent.ActiveColumn);
		}
		
		/// <summary>Sets the value of typed row's field Active to null (or the equivalent in the database).</summary>
		public void SetActiveNull()
		{
			this[_parent.ActiveColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field EntryDate.</summary>
		public string EntryDate
		{
			get
			{
				// The date is text and is returned unparsed. A NULL yields the string default.
				if (IsEntryDateNull()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.EntryDateColumn];
			}
			set { this[_parent.EntryDateColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field EntryDate is NULL, false otherwise.</summary>
		public bool IsEntryDateNull()
		{
			return IsNull(_parent.EntryDateColumn);
		}
		
		/// <summary>Sets the value of typed row's field EntryDate to null (or the equivalent in the database).</summary>
		public void SetEntryDateNull()
		{
			this[_parent.EntryDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field EndDate.</summary>
		public string EndDate
		{
			get
			{
				// A NULL EndDate yields the string default. Code that treats a missing end date as
				// "still current" must check IsEndDateNull rather than the returned value.
				if (IsEndDateNull()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.EndDateColumn];
			}
			set { this[_parent.EndDateColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field EndDate is NULL, false otherwise.</summary>
		public bool IsEndDateNull()
		{
			return IsNull(_parent.EndDateColumn);
		}
		
		/// <summary>Sets the value of typed row's field EndDate to null (or the equivalent in the database).</summary>
		public void SetEndDateNull()
		{
			this[_parent.EndDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field OwnerId.</summary>
		public int OwnerId
		{
			get
			{
				// Returns the int default when the value is NULL.
				if (IsOwnerIdNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.OwnerIdColumn];
			}
			set { this[_parent.OwnerIdColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field OwnerId is NULL, false otherwise.</summary>
		public bool IsOwnerIdNull()
		{
			return IsNull(_parent.OwnerIdColumn);
		}
		
		/// <summary>Sets the value of typed row's field OwnerId to null (or the equivalent in the database).</summary>
		public void SetOwnerIdNull()
		{
			this[_parent.OwnerIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field RealState.</summary>
		public string RealState
		{
			get
			{
				if (IsRealStateNull()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.RealStateColumn];
			}
			set { this[_parent.RealStateColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field RealState is NULL, false otherwise.</summary>
		public bool IsRealStateNull()
		{
			return IsNull(_parent.RealStateColumn);
		}
		
		/// <summary>Sets the value of typed row's field RealState to null (or the equivalent in the database).</summary>
		public void SetRealStateNull()
		{
			this[_parent.RealStateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field Portion.</summary>
		public short Portion
		{
			get
			{
				// The cast is to short because the column is Int16. Casting the stored value
				// straight to int would throw, since an unboxing cast must match the exact type.
				if (IsPortionNull()) 
					return (short)TypeDefaultValue.GetDefaultValue(typeof(short)); 
				else 
					return (short)this[_parent.PortionColumn];
			}
			// The value is stored as Int16 in the column.
			set { this[_parent.PortionColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field Portion is NULL, false otherwise.</summary>
		public bool IsPortionNull()
		{
			return IsNull(_parent.PortionColumn);
		}
		
		/// <summary>Sets the value of typed row's field Portion to null (or the equivalent in the database).</summary>
		public void SetPortionNull()
		{
			this[_parent.PortionColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field UnitIdnew.</summary>
		public int UnitIdnew
		{
			get
			{
				// Separate from UnitId_. This one is numeric, and a NULL reads as the int default.
				if (IsUnitIdnewNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.UnitIdnewColumn];
			}
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field UnitIdnew is NULL, false otherwise.</summary>
		public bool IsUnitIdnewNull()
		{
			return IsNull(_parent.UnitIdnewColumn);
		}
		
		/// <summary>Sets the value of typed row's field UnitIdnew to null (or the equivalent in the database).</summary>
		public void SetUnitIdnewNull()
		{
			this[_parent.UnitIdnewColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field InsertDate.</summary>
		public string InsertDate
		{
			get
			{
				// A NULL audit date yields the string default.
				if (IsInsertDateNull()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.InsertDateColumn];
			}
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field InsertDate is NULL, false otherwise.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of typed row's field InsertDate to null (or the equivalent in the database).</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.</summary>
		public int InsertPersonId
		{
			get
			{
				// A NULL audit person id yields the int default.
				if (IsInsertPersonIdNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.InsertPersonIdColumn];
			}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field InsertPersonId is NULL, false otherwise.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of typed row's field InsertPersonId to null (or the equivalent in the database).</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field UpdateDate.</summary>
		public string UpdateDate
		{
			get
			{
				// A NULL update date yields the string default. A row that has never been updated
				// is seen only through IsUpdateDateNull.
				if (IsUpdateDateNull()) 
					return (string)TypeDefaultValue.GetDefaultValue(typeof(string)); 
				else 
					return (string)this[_parent.UpdateDateColumn];
			}
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field UpdateDate is NULL, false otherwise.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of typed row's field UpdateDate to null (or the equivalent in the database).</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.</summary>
		public int UpdatePersonId
		{
			get
			{
				// A NULL update person id yields the int default.
				if (IsUpdatePersonIdNull()) 
					return (int)TypeDefaultValue.GetDefaultValue(typeof(int)); 
				else 
					return (int)this[_parent.UpdatePersonIdColumn];
			}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the typed row's field UpdatePersonId is NULL, false otherwise.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of typed row's field UpdatePersonId to null (or the equivalent in the database).</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
	}
}
