using System.Data;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datarow for the typed datatable ResidenceRecord1</summary>
	public class ResidenceRecord1Row : DataRow 
	{
		private ResidenceRecord1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Task to build row upon.</param>
		protected internal ResidenceRecord1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast succeeds only for rows built by
			// ResidenceRecord1TypedView.NewRowFromBuilder.
			_parent = ((ResidenceRecord1TypedView)(this.Table));
		}
		

		/// <summary>Represents the property which maps to column Id in the table, which can't be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.Id</remarks>
		public System.Int32 Id
		{
			// A database null reads as 0; use IsIdNull to tell it from a stored 0.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field Id is null, false otherwise.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value of the field Id to null.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column ChangeDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.ChangeDate</remarks>
		public System.String ChangeDate
		{
			// Returns null for a database null; the text is not parsed or checked here.
			get { return IsChangeDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ChangeDateColumn]; }
			set { this[_parent.ChangeDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field ChangeDate is null, false otherwise.</summary>
		public bool IsChangeDateNull()
		{
			return IsNull(_parent.ChangeDateColumn);
		}

		/// <summary>Sets the value of the field ChangeDate to null.</summary>
		public void SetChangeDateNull()
		{
			this[_parent.ChangeDateColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column UnitIdnew in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.UnitIdnew</remarks>
		public System.Int32 UnitIdnew
		{
			get { return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn]; }
			set { this[_parent.UnitIdnewColumn] = value; }
		}

		/// <summary>Returns true if the value of the field UnitIdnew is null, false otherwise.</summary>
		public bool IsUnitIdnewNull()
		{
			return IsNull(_parent.UnitIdnewColumn);
		}

		/// <summary>Sets the value of the field UnitIdnew to null.</summary>
		public void SetUnitIdnewNull()
		{
			this[_parent.UnitIdnewColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column PersonId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.PersonId</remarks>
		public System.Int32 PersonId
		{
			get { return IsPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonIdColumn]; }
			set { this[_parent.PersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field PersonId is null, false otherwise.</summary>
		public bool IsPersonIdNull()
		{
			return IsNull(_parent.PersonIdColumn);
		}

		/// <summary>Sets the value of the field PersonId to null.</summary>
		public void SetPersonIdNull()
		{
			this[_parent.PersonIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column PersonUnitId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.PersonUnitId</remarks>
		public System.Int32 PersonUnitId
		{
			get { return IsPersonUnitIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PersonUnitIdColumn]; }
			set { this[_parent.PersonUnitIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field PersonUnitId is null, false otherwise.</summary>
		public bool IsPersonUnitIdNull()
		{
			return IsNull(_parent.PersonUnitIdColumn);
		}

		/// <summary>Sets the value of the field PersonUnitId to null.</summary>
		public void SetPersonUnitIdNull()
		{
			this[_parent.PersonUnitIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column StatusId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.StatusId</remarks>
		public System.Byte StatusId
		{
			// A null status reads as 0, the same as a stored status 0; check IsStatusIdNull when
			// the two must be told apart.
			get { return IsStatusIdNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.StatusIdColumn]; }
			// The property type is Byte, so a value above 255 cannot be assigned to it.
			set { this[_parent.StatusIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field StatusId is null, false otherwise.</summary>
		public bool IsStatusIdNull()
		{
			return IsNull(_parent.StatusIdColumn);
		}

		/// <summary>Sets the value of the field StatusId to null.</summary>
		public void SetStatusIdNull()
		{
			this[_parent.StatusIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column PersonCount in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.PersonCount</remarks>
		public System.Byte PersonCount
		{
			// A null PersonCount reads as 0, so summing this property counts unknown occupancy as
			// no occupants.
			get { return IsPersonCountNull() ? (System.Byte)TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.PersonCountColumn]; }
			set { this[_parent.PersonCountColumn] = value; }
		}

		/// <summary>Returns true if the value of the field PersonCount is null, false otherwise.</summary>
		public bool IsPersonCountNull()
		{
			return IsNull(_parent.PersonCountColumn);
		}

		/// <summary>Sets the value of the field PersonCount to null.</summary>
		public void SetPersonCountNull()
		{
			this[_parent.PersonCountColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column InsertDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.InsertDate</remarks>
		public System.String InsertDate
		{
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field InsertDate is null, false otherwise.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value of the field InsertDate to null.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column InsertPersonId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.InsertPersonId</remarks>
		public System.Int32 InsertPersonId
		{
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field InsertPersonId is null, false otherwise.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of the field InsertPersonId to null.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column UpdateDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.UpdateDate</remarks>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field UpdateDate is null, false otherwise.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of the field UpdateDate to null.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column UpdatePersonId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: ResidenceRecord1.UpdatePersonId</remarks>
		public System.Int32 UpdatePersonId
		{
			// Like the other integer columns, a null reads as 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field UpdatePersonId is null, false otherwise.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of the field UpdatePersonId to null.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
