using System;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a strong typed row of the typed view 'MessageType1'.</summary>
	public class MessageType1Row : System.Data.DataRow
	{
		/// <summary>
		/// The owning typed view is cached once, so every accessor reads columns through it instead
		/// of looking them up by name on each call.
		/// </summary>
		private Zenrerix.DALAccess.TypedViewClasses.MessageType1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal MessageType1Row(System.Data.DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast throws InvalidCastException unless the row is built by a
			// MessageType1TypedView, so rows of this type can only come from that table.
			_parent = (Zenrerix.DALAccess.TypedViewClasses.MessageType1TypedView)this.Table;
		}

		#region Class Property Declarations
		/// <summary>Gets / sets the value of the 'Id' field.</summary>
		public System.Int32 Id 
		{
			// A NULL Id reads as the default TypeDefaultValue gives for Int32, so a NULL and a
			// stored value equal to that default look the same; call IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn];}
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Checks if the value of field 'Id' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsIdNull()
		{
			// This is the only way to tell a NULL Id from a stored default, because the getter
			// hides the NULL.
			return IsNull(_parent.IdColumn);
		}

		/// <summary>Sets the value of field 'Id' to NULL</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the 'Title' field.</summary>
		public System.String Title 
		{
			// A NULL Title reads as whatever TypeDefaultValue gives for String; use IsTitleNull
			// when a NULL must be told apart from a real value.
			get { return IsTitleNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn];}
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Checks if the value of field 'Title' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsTitleNull()
		{
			return IsNull(_parent.TitleColumn);
		}

		/// <summary>Sets the value of field 'Title' to NULL</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the 'InsertDate' field.</summary>
		public System.String InsertDate 
		{
			// InsertDate is held as a string, so this accessor does no date parsing or validation;
			// the text comes back exactly as stored.
			get { return IsInsertDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn];}
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks if the value of field 'InsertDate' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}

		/// <summary>Sets the value of field 'InsertDate' to NULL</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the 'InsertPersonId' field.</summary>
		public System.Int32 InsertPersonId 
		{
			// A NULL InsertPersonId reads as the Int32 default, so a NULL can pass for a real
			// person id; check IsInsertPersonIdNull first.
			get { return IsInsertPersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn];}
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks if the value of field 'InsertPersonId' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}

		/// <summary>Sets the value of field 'InsertPersonId' to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the 'UpdateDate' field.</summary>
		public System.String UpdateDate 
		{
			// UpdateDate is a plain string, like InsertDate, and a NULL reads as the String
			// default.
			get { return IsUpdateDateNull() ? (System.String)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn];}
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks if the value of field 'UpdateDate' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}

		/// <summary>Sets the value of field 'UpdateDate' to NULL</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}

		/// <summary>Gets / sets the value of the 'UpdatePersonId' field.</summary>
		public System.Int32 UpdatePersonId 
		{
			// A NULL UpdatePersonId reads as the Int32 default; check IsUpdatePersonIdNull before
			// treating the value as a person id.
			get { return IsUpdatePersonIdNull() ? (System.Int32)Zenrerix.DALAccess.HelperClasses.TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn];}
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks if the value of field 'UpdatePersonId' is NULL</summary>
		/// <returns>true if the field value is NULL, false otherwise.</returns>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}

		/// <summary>Sets the value of field 'UpdatePersonId' to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			// DBNull, not a CLR null, is the value that makes IsUpdatePersonIdNull return true.
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
		#endregion
	}
}
