using System.Data;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datarow for the typed datatable RecurringDue1</summary>
	public class RecurringDue1Row : DataRow 
	{
		/// <summary>
		/// Cached parent table, used by every accessor to find its column objects.
		/// </summary>
		private RecurringDue1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Task to build row upon.</param>
		protected internal RecurringDue1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast holds because only RecurringDue1TypedView.NewRowFromBuilder creates this
			// row type; a row built by any other table would throw here.
			_parent = ((RecurringDue1TypedView)(this.Table));
		}
		

		/// <summary>Represents the property which maps to column Id in the table, which can't be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.Id</remarks>
		public System.Int32 Id
		{
			// A database null reads as 0, the same as a stored 0; call IsIdNull to tell the two
			// apart.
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


		/// <summary>Represents the property which maps to column Amount in the table, which can't be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.Amount</remarks>
		public System.Double Amount
		{
			// A null Amount reads as 0.0, so totals computed from this getter count null charges
			// as zero.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}

		/// <summary>Returns true if the value of the field Amount is null, false otherwise.</summary>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}

		/// <summary>Sets the value of the field Amount to null.</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column Comments in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.Comments</remarks>
		public System.String Comments
		{
			// For string columns the getter gives null when the value is a database null, so
			// callers must null-check the result.
			get { return IsCommentsNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentsColumn]; }
			// Assigning a C# null to a DataRow column is not the same as DBNull; use
			// SetCommentsNull to store a database null explicitly.
			set { this[_parent.CommentsColumn] = value; }
		}

		/// <summary>Returns true if the value of the field Comments is null, false otherwise.</summary>
		public bool IsCommentsNull()
		{
			return IsNull(_parent.CommentsColumn);
		}

		/// <summary>Sets the value of the field Comments to null.</summary>
		public void SetCommentsNull()
		{
			this[_parent.CommentsColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column PersonId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.PersonId</remarks>
		public System.Int32 PersonId
		{
			// A null PersonId reads as 0, so 0 cannot be treated as a real person id without first
			// checking IsPersonIdNull.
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
		/// <remarks>Mapped on view field: RecurringDue1.PersonUnitId</remarks>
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


		/// <summary>Represents the property which maps to column FromDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.FromDate</remarks>
		public System.String FromDate
		{
			get { return IsFromDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.FromDateColumn]; }
			// Stored as text with no format check; any string is accepted.
			set { this[_parent.FromDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field FromDate is null, false otherwise.</summary>
		public bool IsFromDateNull()
		{
			return IsNull(_parent.FromDateColumn);
		}

		/// <summary>Sets the value of the field FromDate to null.</summary>
		public void SetFromDateNull()
		{
			this[_parent.FromDateColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column ToDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.ToDate</remarks>
		public System.String ToDate
		{
			get { return IsToDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ToDateColumn]; }
			set { this[_parent.ToDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field ToDate is null, false otherwise.</summary>
		public bool IsToDateNull()
		{
			return IsNull(_parent.ToDateColumn);
		}

		/// <summary>Sets the value of the field ToDate to null.</summary>
		public void SetToDateNull()
		{
			this[_parent.ToDateColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column AdditionalTitle in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.AdditionalTitle</remarks>
		public System.String AdditionalTitle
		{
			get { return IsAdditionalTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.AdditionalTitleColumn]; }
			set { this[_parent.AdditionalTitleColumn] = value; }
		}

		/// <summary>Returns true if the value of the field AdditionalTitle is null, false otherwise.</summary>
		public bool IsAdditionalTitleNull()
		{
			return IsNull(_parent.AdditionalTitleColumn);
		}

		/// <summary>Sets the value of the field AdditionalTitle to null.</summary>
		public void SetAdditionalTitleNull()
		{
			this[_parent.AdditionalTitleColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column UnitIdnew in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.UnitIdnew</remarks>
		public System.Int32 UnitIdnew
		{
			// A null UnitIdnew reads as 0; use IsUnitIdnewNull to tell a row with no unit from one
			// whose unit id is 0.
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


		/// <summary>Represents the property which maps to column DuesKindId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.DuesKindId</remarks>
		public System.Int32 DuesKindId
		{
			// A null DuesKindId reads as 0; use IsDuesKindIdNull to tell a missing charge kind
			// from a stored 0.
			get { return IsDuesKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesKindIdColumn]; }
			set { this[_parent.DuesKindIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field DuesKindId is null, false otherwise.</summary>
		public bool IsDuesKindIdNull()
		{
			return IsNull(_parent.DuesKindIdColumn);
		}

		/// <summary>Sets the value of the field DuesKindId to null.</summary>
		public void SetDuesKindIdNull()
		{
			this[_parent.DuesKindIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column GroupId in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.GroupId</remarks>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field GroupId is null, false otherwise.</summary>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}

		/// <summary>Sets the value of the field GroupId to null.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}


		/// <summary>Represents the property which maps to column InsertDate in the table, which is allowed to be null</summary>
		/// <remarks>Mapped on view field: RecurringDue1.InsertDate</remarks>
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
		/// <remarks>Mapped on view field: RecurringDue1.InsertPersonId</remarks>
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
		/// <remarks>Mapped on view field: RecurringDue1.UpdateDate</remarks>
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
		/// <remarks>Mapped on view field: RecurringDue1.UpdatePersonId</remarks>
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
