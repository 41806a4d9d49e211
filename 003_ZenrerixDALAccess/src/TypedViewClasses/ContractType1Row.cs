using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Data;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
	using Zenrerix.DALAccess.RelationClasses;
	using Zenrerix.DALAccess.EntityClasses;
	// __LLBLGENPRO_USER_CODE_REGION_END

	/// <summary>Purely tyhped class which represents a data row in the 'ContractType1' view.<br/><br/></summary>
	public class ContractType1Row : DataRow
	{
		/// <summary>
		/// Cached typed table that owns this row, so every accessor can reach its column objects
		/// without a lookup by name.
		/// </summary>
		private ContractType1TypedView _parent;

		#region Standard Row methods

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal ContractType1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast only succeeds when the row is built by a ContractType1TypedView; a row
			// builder from any other table type makes this throw an InvalidCastException.
			_parent = (ContractType1TypedView)this.Table;
		}
		#endregion

				/// <summary>Gets / sets the value of the TypedView field Id.<br/><br/></summary>
		/// <remarks>Mapped on view field: Id</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Int32 Id
		{
			// A database NULL reads back as the Int32 default, 0, so a null Id and a stored 0 look
			// the same here; call IsIdNull first when the two must be told apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// Assigning a plain Int32 can never store NULL; use SetIdNull to clear the field.
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for Id
		/// </summary>
		public Boolean IsIdNull()
		{
			// The test is made against the column object, not its name, so it stays correct if the
			// column is renamed in the table.
			return this.IsNull(_parent.IdColumn);
		}
		/// <summary>
		/// Sets value in field Id to NULL
		/// </summary>
		public void SetIdNull()                        
		{
			// DBNull is written explicitly because the non-null setter cannot express a missing
			// value for a value type.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field Title.<br/><br/></summary>
		/// <remarks>Mapped on view field: Title</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.String Title
		{
			// For a reference type the default is null, so a NULL Title comes back as null and
			// never as an empty string.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for Title
		/// </summary>
		public Boolean IsTitleNull()
		{
			return this.IsNull(_parent.TitleColumn);
		}
		/// <summary>
		/// Sets value in field Title to NULL
		/// </summary>
		public void SetTitleNull()                        
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field Mandatory.<br/><br/></summary>
		/// <remarks>Mapped on view field: Mandatory</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Boolean Mandatory
		{
			// A NULL Mandatory reads as false, the same as an explicit false; IsMandatoryNull is
			// the only way to tell "not set" from "not mandatory".
			get { return IsMandatoryNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.MandatoryColumn]; }
			set { this[_parent.MandatoryColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for Mandatory
		/// </summary>
		public Boolean IsMandatoryNull()
		{
			return this.IsNull(_parent.MandatoryColumn);
		}
		/// <summary>
		/// Sets value in field Mandatory to NULL
		/// </summary>
		public void SetMandatoryNull()                        
		{
			this[_parent.MandatoryColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field HaveReminder.<br/><br/></summary>
		/// <remarks>Mapped on view field: HaveReminder</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Boolean HaveReminder
		{
			// As with Mandatory, a NULL HaveReminder is reported as false.
			get { return IsHaveReminderNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.HaveReminderColumn]; }
			set { this[_parent.HaveReminderColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for HaveReminder
		/// </summary>
		public Boolean IsHaveReminderNull()
		{
			return this.IsNull(_parent.HaveReminderColumn);
		}
		/// <summary>
		/// Sets value in field HaveReminder to NULL
		/// </summary>
		public void SetHaveReminderNull()                        
		{
			this[_parent.HaveReminderColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field CostKindId.<br/><br/></summary>
		/// <remarks>Mapped on view field: CostKindId</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Int32 CostKindId
		{
			// A NULL CostKindId reads as 0, so callers that join on this value must check
			// IsCostKindIdNull to avoid matching a key of 0.
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostKindIdColumn]; }
			set { this[_parent.CostKindIdColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for CostKindId
		/// </summary>
		public Boolean IsCostKindIdNull()
		{
			return this.IsNull(_parent.CostKindIdColumn);
		}
		/// <summary>
		/// Sets value in field CostKindId to NULL
		/// </summary>
		public void SetCostKindIdNull()                        
		{
			this[_parent.CostKindIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertDate.<br/><br/></summary>
		/// <remarks>Mapped on view field: InsertDate</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.String InsertDate
		{
			// The view delivers the date as a string, so no date parsing or culture conversion
			// happens in this row; a NULL gives null.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for InsertDate
		/// </summary>
		public Boolean IsInsertDateNull()
		{
			return this.IsNull(_parent.InsertDateColumn);
		}
		/// <summary>
		/// Sets value in field InsertDate to NULL
		/// </summary>
		public void SetInsertDateNull()                        
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field InsertPersonId.<br/><br/></summary>
		/// <remarks>Mapped on view field: InsertPersonId</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId is reported as 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for InsertPersonId
		/// </summary>
		public Boolean IsInsertPersonIdNull()
		{
			return this.IsNull(_parent.InsertPersonIdColumn);
		}
		/// <summary>
		/// Sets value in field InsertPersonId to NULL
		/// </summary>
		public void SetInsertPersonIdNull()                        
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdateDate.<br/><br/></summary>
		/// <remarks>Mapped on view field: UpdateDate</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.String UpdateDate
		{
			// Stored as a string like InsertDate; a NULL value reads as null.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for UpdateDate
		/// </summary>
		public Boolean IsUpdateDateNull()
		{
			return this.IsNull(_parent.UpdateDateColumn);
		}
		/// <summary>
		/// Sets value in field UpdateDate to NULL
		/// </summary>
		public void SetUpdateDateNull()                        
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the TypedView field UpdatePersonId.<br/><br/></summary>
		/// <remarks>Mapped on view field: UpdatePersonId</remarks>
		/// <exception cref="InvalidOperationException">When this property is set and the row is not part of a table.</exception>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId is reported as 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>
		/// Checks if value is NULL for UpdatePersonId
		/// </summary>
		public Boolean IsUpdatePersonIdNull()
		{
			return this.IsNull(_parent.UpdatePersonIdColumn);
		}
		/// <summary>
		/// Sets value in field UpdatePersonId to NULL
		/// </summary>
		public void SetUpdatePersonIdNull()                        
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
