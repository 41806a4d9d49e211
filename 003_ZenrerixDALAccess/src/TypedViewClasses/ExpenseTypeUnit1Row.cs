namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.Data;
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;

	/// <summary>Represents a strongly typed row of DataSet data.</summary>
	public class ExpenseTypeUnit1Row : DataRow
	{
		#region Class Member Declarations
		/// <summary>
		/// Columns are read through the owning typed view, whose column fields must be set before
		/// any row is built.
		/// </summary>
		private TypedViewClasses.ExpenseTypeUnit1TypedView typedView;
		#endregion

		#region Default Constructor
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnit1Row"/> class.</summary>
		/// <param name="rowBuilder">An instance of DataRowBuilder.</param>
		protected internal ExpenseTypeUnit1Row(System.Data.DataRowBuilder rowBuilder) 
			: base(rowBuilder)				
		{
			// The cast holds only for rows made by ExpenseTypeUnit1TypedView's row builder.
			this.typedView = (ExpenseTypeUnit1TypedView)this.Table;
		}

		#endregion
		
		#region Class Property Declarations
		/// <summary>Gets or sets the value of field UnitId_</summary>
		public System.String UnitId_
		{
			// UnitId_ is a string column; a NULL reads as the String type default rather than as
			// DBNull.
			get { return IsUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[this.typedView.UnitId_Column]; }
			set { this[this.typedView.UnitId_Column] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsUnitId_Null()
		{
			return IsNull(this.typedView.UnitId_Column);
		}

		/// <summary>Sets the value of UnitId_ to NULL</summary>
		public void SetUnitId_Null()
		{
			this[this.typedView.UnitId_Column] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field CostKindId</summary>
		public System.Int32 CostKindId
		{
			get { return IsCostKindIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.CostKindIdColumn]; }
			set { this[this.typedView.CostKindIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsCostKindIdNull()
		{
			return IsNull(this.typedView.CostKindIdColumn);
		}

		/// <summary>Sets the value of CostKindId to NULL</summary>
		public void SetCostKindIdNull()
		{
			this[this.typedView.CostKindIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field GroupId</summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.GroupIdColumn]; }
			set { this[this.typedView.GroupIdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsGroupIdNull()
		{
			return IsNull(this.typedView.GroupIdColumn);
		}

		/// <summary>Sets the value of GroupId to NULL</summary>
		public void SetGroupIdNull()
		{
			this[this.typedView.GroupIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field UnitIdnew</summary>
		public System.Int32 UnitIdnew
		{
			// UnitIdnew is an Int32 unit id beside the string UnitId_; a NULL reads as the Int32
			// default, so check IsUnitIdnewNull before treating it as a real unit.
			get { return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.UnitIdnewColumn]; }
			set { this[this.typedView.UnitIdnewColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsUnitIdnewNull()
		{
			return IsNull(this.typedView.UnitIdnewColumn);
		}

		/// <summary>Sets the value of UnitIdnew to NULL</summary>
		public void SetUnitIdnewNull()
		{
			this[this.typedView.UnitIdnewColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets or sets the value of field Id</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as the Int32 default, so rows with a NULL Id are not distinguishable
			// by this property alone.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[this.typedView.IdColumn]; }
			set { this[this.typedView.IdColumn] = value; }
		}
		
		/// <summary>Checks if the value is null</summary>
		/// <returns>true if the value is null, false otherwise.</returns>
		public bool IsIdNull()
		{
			return IsNull(this.typedView.IdColumn);
		}

		/// <summary>Sets the value of Id to NULL</summary>
		public void SetIdNull()
		{
			this[this.typedView.IdColumn] = System.Convert.DBNull;
		}
		#endregion
	}
}
