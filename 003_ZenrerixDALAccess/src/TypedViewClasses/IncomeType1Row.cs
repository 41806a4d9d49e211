namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents strong typed DataRow of typed view IncomeType1</summary>
	public class IncomeType1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor, so a row always reads columns through the table that built
		/// it.
		/// </summary>
		private IncomeType1TypedView _parent;

		/// <summary>Initializes a new instance of the <see cref="IncomeType1Row"/> class.</summary>
		/// <param name="rowBuilder">DataRow builder instance to build the DataRow with</param>
		protected internal IncomeType1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast succeeds only when the row is built by IncomeType1TypedView, which
			// NewRowFromBuilder provides.
			_parent = (IncomeType1TypedView)this.Table;
		}

		/// <summary>Gets / sets value of IncomeId. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IncomeType1.IncomeId</remarks>
		public System.Int32 IncomeId
		{
			// Null yields the type default, so a null id reads the same as a stored zero; use
			// IsIncomeIdNull to tell them apart.
			get { return IsIncomeIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IncomeIdColumn]; }
			// Values are written straight to the cell; type checks and constraints come from the
			// DataColumn.
			set { this[_parent.IncomeIdColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIncomeIdNull() { return IsNull(_parent.IncomeIdColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIncomeIdNull() { this[_parent.IncomeIdColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of IncomeName. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IncomeType1.IncomeName</remarks>
		public System.String IncomeName
		{
			// When the value is DBNull the getter returns whatever TypeDefaultValue gives for
			// string instead of throwing, so callers must handle that result.
			get { return IsIncomeNameNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.IncomeNameColumn]; }
			set { this[_parent.IncomeNameColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIncomeNameNull() { return IsNull(_parent.IncomeNameColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIncomeNameNull() { this[_parent.IncomeNameColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of IncomeGroup. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IncomeType1.IncomeGroup</remarks>
		public System.String IncomeGroup
		{
			// As with IncomeName, use IsIncomeGroupNull when a null group has to be told apart
			// from the default.
			get { return IsIncomeGroupNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.IncomeGroupColumn]; }
			set { this[_parent.IncomeGroupColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIncomeGroupNull() { return IsNull(_parent.IncomeGroupColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIncomeGroupNull() { this[_parent.IncomeGroupColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of IncomeTopGroup. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IncomeType1.IncomeTopGroup</remarks>
		public System.String IncomeTopGroup
		{
			// A null top group returns the string default, so check IsIncomeTopGroupNull when the
			// difference matters.
			get { return IsIncomeTopGroupNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.IncomeTopGroupColumn]; }
			set { this[_parent.IncomeTopGroupColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIncomeTopGroupNull() { return IsNull(_parent.IncomeTopGroupColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIncomeTopGroupNull() { this[_parent.IncomeTopGroupColumn] = System.Convert.DBNull; }
		/// <summary>Gets / sets value of IsSystematic. If the value to return is DBNull, the default value of the type is returned.</summary>
		/// <remarks>Mapped on view field: IncomeType1.IsSystematic</remarks>
		public System.Boolean IsSystematic
		{
			// Null reads as the Boolean default, so a null flag cannot be told from a stored false
			// without IsIsSystematicNull.
			get { return IsIsSystematicNull() ? (System.Boolean)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsSystematicColumn]; }
			set { this[_parent.IsSystematicColumn] = value; }
		}

		/// <summary>Gets if the value is NULL.</summary>
		public bool IsIsSystematicNull() { return IsNull(_parent.IsSystematicColumn); }

		/// <summary>Sets the value to NULL.</summary>
		public void SetIsSystematicNull() { this[_parent.IsSystematicColumn] = System.Convert.DBNull; }
	}
}
