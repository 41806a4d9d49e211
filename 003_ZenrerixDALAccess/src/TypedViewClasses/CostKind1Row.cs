using System;
using System.Data;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Strong Typed DataRow of typed view 'CostKind1'.<br/><br/></summary>
	public partial class CostKind1Row : System.Data.DataRow
	{
		/// <summary>
		/// Caches the owning view so each accessor can reach its DataColumn without casting Table
		/// every time.
		/// </summary>
		private CostKind1TypedView _parent;

			/// <summary>CTor</summary>
		protected internal CostKind1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes the row is created by CostKind1TypedView.NewRowFromBuilder; any
			// other table type would throw here.
			_parent = (CostKind1TypedView)this.Table;
		}

		/// <summary>Gets / sets value of column 'Id', mapped on field 'Id' of view field 'CostKind.Id'.<br/><br/></summary>
		public System.Int32 Id
		{
			// A null Id reads as 0, so use IsIdNull to tell a missing id apart from a stored 0.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of Id column is null.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
			
		/// <summary>Write NULL in value of Id column.</summary>
		public void SetIdNull()
		{
			// DBNull is the value DataRow.IsNull recognises, so the matching IsIdNull returns true
			// after this call.
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Title', mapped on field 'Title' of view field 'CostKind.Title'.<br/><br/></summary>
		public System.String Title
		{
			// A null Title reads as a null reference, not an empty string.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Returns true if the value of Title column is null.</summary>
		public bool IsTitleNull()
		{
			return IsNull(_parent.TitleColumn);
		}
			
		/// <summary>Write NULL in value of Title column.</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'Group', mapped on field 'Group' of view field 'CostKind.Group'.<br/><br/></summary>
		public System.String Group
		{
			// Group and TopGroup are separate columns, and nothing here checks one against the
			// other.
			get { return IsGroupNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GroupColumn]; }
			set { this[_parent.GroupColumn] = value; }
		}

		/// <summary>Returns true if the value of Group column is null.</summary>
		public bool IsGroupNull()
		{
			return IsNull(_parent.GroupColumn);
		}
			
		/// <summary>Write NULL in value of Group column.</summary>
		public void SetGroupNull()
		{
			this[_parent.GroupColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'TopGroup', mapped on field 'TopGroup' of view field 'CostKind.TopGroup'.<br/><br/></summary>
		public System.String TopGroup
		{
			get { return IsTopGroupNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TopGroupColumn]; }
			set { this[_parent.TopGroupColumn] = value; }
		}

		/// <summary>Returns true if the value of TopGroup column is null.</summary>
		public bool IsTopGroupNull()
		{
			return IsNull(_parent.TopGroupColumn);
		}
			
		/// <summary>Write NULL in value of TopGroup column.</summary>
		public void SetTopGroupNull()
		{
			this[_parent.TopGroupColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'IsSystematic', mapped on field 'IsSystematic' of view field 'CostKind.IsSystematic'.<br/><br/></summary>
		public System.Boolean IsSystematic
		{
			// A null IsSystematic reads as false, the same as an explicit false.
			get { return IsIsSystematicNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsSystematicColumn]; }
			set { this[_parent.IsSystematicColumn] = value; }
		}

		/// <summary>Returns true if the value of IsSystematic column is null.</summary>
		public bool IsIsSystematicNull()
		{
			return IsNull(_parent.IsSystematicColumn);
		}
			
		/// <summary>Write NULL in value of IsSystematic column.</summary>
		public void SetIsSystematicNull()
		{
			this[_parent.IsSystematicColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'ContractorId', mapped on field 'ContractorId' of view field 'CostKind.ContractorId'.<br/><br/></summary>
		public System.Int32 ContractorId
		{
			// A null ContractorId and a contractor id of 0 both read as 0.
			get { return IsContractorIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractorIdColumn]; }
			set { this[_parent.ContractorIdColumn] = value; }
		}

		/// <summary>Returns true if the value of ContractorId column is null.</summary>
		public bool IsContractorIdNull()
		{
			return IsNull(_parent.ContractorIdColumn);
		}
			
		/// <summary>Write NULL in value of ContractorId column.</summary>
		public void SetContractorIdNull()
		{
			this[_parent.ContractorIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'CostTypeId', mapped on field 'CostTypeId' of view field 'CostKind.CostTypeId'.<br/><br/></summary>
		public System.Int32 CostTypeId
		{
			// A null CostTypeId reads as 0, so check IsCostTypeIdNull before treating 0 as a real
			// type.
			get { return IsCostTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.CostTypeIdColumn]; }
			set { this[_parent.CostTypeIdColumn] = value; }
		}

		/// <summary>Returns true if the value of CostTypeId column is null.</summary>
		public bool IsCostTypeIdNull()
		{
			return IsNull(_parent.CostTypeIdColumn);
		}
			
		/// <summary>Write NULL in value of CostTypeId column.</summary>
		public void SetCostTypeIdNull()
		{
			this[_parent.CostTypeIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'InsertDate', mapped on field 'InsertDate' of view field 'CostKind.InsertDate'.<br/><br/></summary>
		public System.String InsertDate
		{
			// The insert and update dates are strings, and a null one reads as a null reference;
			// no date parsing happens here.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of InsertDate column is null.</summary>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
			
		/// <summary>Write NULL in value of InsertDate column.</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'InsertPersonId', mapped on field 'InsertPersonId' of view field 'CostKind.InsertPersonId'.<br/><br/></summary>
		public System.Int32 InsertPersonId
		{
			// The audit person ids read 0 when null, so 0 does not prove that a person was
			// recorded.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of InsertPersonId column is null.</summary>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
			
		/// <summary>Write NULL in value of InsertPersonId column.</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'UpdateDate', mapped on field 'UpdateDate' of view field 'CostKind.UpdateDate'.<br/><br/></summary>
		public System.String UpdateDate
		{
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of UpdateDate column is null.</summary>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
			
		/// <summary>Write NULL in value of UpdateDate column.</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
		
		/// <summary>Gets / sets value of column 'UpdatePersonId', mapped on field 'UpdatePersonId' of view field 'CostKind.UpdatePersonId'.<br/><br/></summary>
		public System.Int32 UpdatePersonId
		{
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of UpdatePersonId column is null.</summary>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
			
		/// <summary>Write NULL in value of UpdatePersonId column.</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	}
}
