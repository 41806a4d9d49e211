using System;
using System.Data;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary><p>Represents a row of type 'PenaltyProfileForDuesTypeAndKindInGroup1'<br/><br/></p></summary>
	public class PenaltyProfileForDuesTypeAndKindInGroup1Row : DataRow	{
		/// <summary>
		/// Set once in the constructor and never changed, so every column lookup in this row goes
		/// through the typed view that built it.
		/// </summary>
		private PenaltyProfileForDuesTypeAndKindInGroup1TypedView _parent;

		#region Class Constructor

		/// <summary>Initializes a new instance of the PenaltyProfileForDuesTypeAndKindInGroup1Row class.</summary>
		protected internal PenaltyProfileForDuesTypeAndKindInGroup1Row(DataRowBuilder rowBuilder) : base(rowBuilder)			
		{
			// The row is only ever created by its typed view's row factory, so this cast holds; a
			// row built for any other table would throw here.
			_parent = (PenaltyProfileForDuesTypeAndKindInGroup1TypedView)this.Table;
		}

		#endregion

		#region Class Property Declarations
		/// <summary>Gets or sets the value of the Id field. </summary>
		public System.Int32 Id
		{
			// A null Id reads as 0, the same as a real 0, so callers that must tell them apart
			// have to call IsIdNull first.
			get { return IsIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the Id field is Null.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value of the Id field to Null.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the Active field. </summary>
		public System.Boolean Active
		{
			// A null Active reads as false, so an unset flag cannot be told from an explicit false
			// without IsActiveNull.
			get { return IsActiveNull() ? (System.Boolean) TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the Active field is Null.</summary>
		public bool IsActiveNull()
		{
			return IsNull(_parent.ActiveColumn);
		}
		
		/// <summary>Sets the value of the Active field to Null.</summary>
		public void SetActiveNull()
		{
			this[_parent.ActiveColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the PenaltyProfileId field. </summary>
		public System.Int32 PenaltyProfileId
		{
			// Like the other Int32 fields, a null profile id reads as 0; check
			// IsPenaltyProfileIdNull before treating 0 as a real key.
			get { return IsPenaltyProfileIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.PenaltyProfileIdColumn]; }
			set { this[_parent.PenaltyProfileIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the PenaltyProfileId field is Null.</summary>
		public bool IsPenaltyProfileIdNull()
		{
			return IsNull(_parent.PenaltyProfileIdColumn);
		}
		
		/// <summary>Sets the value of the PenaltyProfileId field to Null.</summary>
		public void SetPenaltyProfileIdNull()
		{
			this[_parent.PenaltyProfileIdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the DuesTypeId field. </summary>
		public System.Int32 DuesTypeId
		{
			get { return IsDuesTypeIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesTypeIdColumn]; }
			set { this[_parent.DuesTypeIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the DuesTypeId field is Null.</summary>
		public bool IsDuesTypeIdNull()
		{
			return IsNull(_parent.DuesTypeIdColumn);
		}
		
		/// <summary>Sets the value of the DuesTypeId field to Null.</summary>
		public void SetDuesTypeIdNull()
		{
			this[_parent.DuesTypeIdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the DuesKindId field. </summary>
		public System.Int32 DuesKindId
		{
			get { return IsDuesKindIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.DuesKindIdColumn]; }
			set { this[_parent.DuesKindIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the DuesKindId field is Null.</summary>
		public bool IsDuesKindIdNull()
		{
			return IsNull(_parent.DuesKindIdColumn);
		}
		
		/// <summary>Sets the value of the DuesKindId field to Null.</summary>
		public void SetDuesKindIdNull()
		{
			this[_parent.DuesKindIdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the GroupId field. </summary>
		public System.Int32 GroupId
		{
			get { return IsGroupIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the GroupId field is Null.</summary>
		public bool IsGroupIdNull()
		{
			return IsNull(_parent.GroupIdColumn);
		}
		
		/// <summary>Sets the value of the GroupId field to Null.</summary>
		public void SetGroupIdNull()
		{
			this[_parent.GroupIdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the InsertDate field. </summary>
		public System.String InsertDate
		{
			// InsertDate is held as a string, not a DateTime; a null value reads as null, the
			// default for String.
			get { return IsInsertDateNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the InsertDate field is Null.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of the InsertDate field to Null.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the InsertPersonId field. </summary>
		public System.Int32 InsertPersonId
		{
			// A null InsertPersonId reads as 0, so a missing audit person cannot be told from a
			// person with id 0.
			get { return IsInsertPersonIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the InsertPersonId field is Null.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of the InsertPersonId field to Null.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the UpdateDate field. </summary>
		public System.String UpdateDate
		{
			// UpdateDate is also a string; a row never updated reads null here rather than a date.
			get { return IsUpdateDateNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the UpdateDate field is Null.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of the UpdateDate field to Null.</summary>
		public void SetUpdateDateNull()
		{
			// Writing DBNull rather than a C# null is what makes IsUpdateDateNull report true
			// afterwards.
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the UpdatePersonId field. </summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32) TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the UpdatePersonId field is Null.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of the UpdatePersonId field to Null.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		
		#endregion		
		
	}
}
