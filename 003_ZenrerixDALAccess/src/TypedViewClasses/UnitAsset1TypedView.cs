namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.ComponentModel.Design;
	using System.ComponentModel;
	using System.Data;
	using System.Runtime.Serialization;
	
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	
	
	// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
	// __LLBLGENPRO_USER_CODE_REGION_END


	// __LLBLGENPRO_USER_CODE_REGION_START CodeOutsideRegion
	// __LLBLGENPRO_USER_CODE_REGION_END
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	// __LLBLGENPRO_USER_CODE_REGION_START ClassAttributes
	// __LLBLGENPRO_USER_CODE_REGION_END
	public class UnitAsset1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<UnitAsset1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// Column references are filled by InitClass for new tables and by InitMembers after a
		/// clone or deserialization. Each row property depends on them not being null.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnAssetTypeId;
		private DataColumn _columnUnitId_;
		private DataColumn _columnGroupId_;
		private DataColumn _columnNumber;
		private DataColumn _columnComment;
		private DataColumn _columnUnitIdnew;
		private DataColumn _columnAmount;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// The field metadata handed to the ORM through GetFieldsInfo. It is rebuilt in both
		/// InitClass and InitMembers, so it is never carried over from another table.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;

		/// <summary>
		/// Static, so one hashtable is shared by all instances of this view. Entries added through
		/// one instance are visible in every other.
		/// </summary>
		private static System.Collections.Hashtable _customProperties;
		/// <summary>
		/// Keyed by field name. Each key must match a column name used in InitClass and InitMembers
		/// for lookups by field to succeed.
		/// </summary>
		private static System.Collections.Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass (12 here). Adding a column means
		/// raising this value.
		/// </summary>
		private const int AmountOfFields = 12;


		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static UnitAsset1TypedView()
		{
			// Runs once per AppDomain, before any instance or static member is used, so the shared
			// hashtables always exist.
			SetupCustomPropertyHashtables();
		}


		/// <summary>CTor</summary>
		public UnitAsset1TypedView() : base("UnitAsset1")
		{
			// Builds the columns and field metadata. Rows cannot be created or read before this
			// has run.
			InitClass();
		}

		/// <summary>Protected constructor for deserialization.</summary>
		/// <param name="info">Serialization info.</param>
		/// <param name="context">Streaming context.</param>
		protected UnitAsset1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With optimized serialization, column rebinding is left to the LLBLGen runtime. Only
			// the plain DataTable path needs InitMembers here, otherwise the column fields would
			// stay null after deserialization.
			if(SerializationHelper.Optimization == SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.None) 
			{
				InitMembers();
			}
		}

		/// <summary>Returns IEntityFields2 implementation which contains information about the fields of this TypedView. Used by LLBLGen Pro runtime framework.</summary>
		/// <returns>IEntityFields2 instance with information about the fields of this typed view.</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// Returns the instance built in InitClass or InitMembers. It is null only if neither
			// has run.
			return _fields;
		}
		
		/// <summary>Creates a new typed row instance from the given row builder.</summary>
		/// <returns>New row of this typed view.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Makes every row added to this table a UnitAsset1Row. The row constructor casts Table
			// to this type.
			return new UnitAsset1Row(rowBuilder);
		}


		
		/// <summary>Creates the hashtables for the custom properties and field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Recreates both tables from scratch. This runs only from the static constructor, so
			// it never wipes entries added later.
			_customProperties = new System.Collections.Hashtable();
			_fieldsCustomProperties = new System.Collections.Hashtable();
			System.Collections.Hashtable fieldHashtable;
			fieldHashtable = new System.Collections.Hashtable();
			// Hashtable.Add throws on a duplicate key, so every field name here must be unique.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("AssetTypeId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Number", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initialize the datatable.</summary>
		protected override void InitClass()
		{
			// The table name must stay "UnitAsset1", matching the base constructor argument.
			TableName = "UnitAsset1";		
			// Each column's name and type must agree with the casts in UnitAsset1Row, since the
			// getters unbox to exactly these types.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			_columnAssetTypeId = GeneralUtils.CreateTypedDataTableColumn("AssetTypeId", @"AssetTypeId", typeof(System.Int32), this.Columns);
			// UnitId_ is a String column, while UnitIdnew is Int32. The two are separate columns
			// and are not kept in sync here.
			_columnUnitId_ = GeneralUtils.CreateTypedDataTableColumn("UnitId_", @"UnitId_", typeof(System.String), this.Columns);
			_columnGroupId_ = GeneralUtils.CreateTypedDataTableColumn("GroupId_", @"GroupId_", typeof(System.Int32), this.Columns);
			_columnNumber = GeneralUtils.CreateTypedDataTableColumn("Number", @"Number", typeof(System.String), this.Columns);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), this.Columns);
			_columnUnitIdnew = GeneralUtils.CreateTypedDataTableColumn("UnitIdnew", @"UnitIdnew", typeof(System.Int32), this.Columns);
			// Amount is Double and reads as 0.0 when NULL.
			_columnAmount = GeneralUtils.CreateTypedDataTableColumn("Amount", @"Amount", typeof(System.Double), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			// Created after the columns so the field set and the column set describe the same 12
			// fields.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAsset1TypedView);
			// Called last, after columns and fields exist, so any handler sees a fully built
			// table.
			OnInitialized();

			// __LLBLGENPRO_USER_CODE_REGION_START InitClass
			// __LLBLGENPRO_USER_CODE_REGION_END
		}
		
		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Looks columns up by name in the existing collection instead of creating them. The
			// names must match InitClass exactly, or the fields become null.
			_columnId = base.Columns[@"Id"];
			_columnAssetTypeId = base.Columns[@"AssetTypeId"];
			_columnUnitId_ = base.Columns[@"UnitId_"];
			_columnGroupId_ = base.Columns[@"GroupId_"];
			_columnNumber = base.Columns[@"Number"];
			_columnComment = base.Columns[@"Comment"];
			_columnUnitIdnew = base.Columns[@"UnitIdnew"];
			_columnAmount = base.Columns[@"Amount"];
			_columnInsertDate = base.Columns[@"InsertDate"];
			_columnInsertPersonId = base.Columns[@"InsertPersonId"];
			_columnUpdateDate = base.Columns[@"UpdateDate"];
			_columnUpdatePersonId = base.Columns[@"UpdatePersonId"];
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.UnitAsset1TypedView);
		}

		/// <summary>Creates a new clone of this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// base.Clone copies the schema, but the new object's private column fields are not
			// set. Without InitMembers, every row property on the clone would fail.
			UnitAsset1TypedView cloneToReturn = ((UnitAsset1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Returns the derived type, so DataTable copy operations produce a UnitAsset1TypedView
			// rather than a plain DataTable.
			return new UnitAsset1TypedView();
		}


		/// <summary>Gets the custom properties hashtable. Is static, shared among instances of this typed view type.</summary>
		public static System.Collections.Hashtable CustomProperties { get { return _customProperties;} }
		/// <summary>Gets the custom properties hashtable for this instance, mapped per property name to their custom property hashtable. Is static, shared among instances of this typed view type.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return UnitAsset1TypedView.CustomProperties; } }

		/// <summary>Gets the custom properties hashtable per field, which contains all field names (of all fields) and their custom properties per name.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties; } }
		/// <summary>Gets the fields custom properties hashtable.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return UnitAsset1TypedView.FieldsCustomProperties; } }
		

		/// <summary>Returns the column object belonging to the view field UnitAsset1.Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.AssetTypeId</summary>
		internal DataColumn AssetTypeIdColumn { get { return _columnAssetTypeId;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.UnitId_</summary>
		internal DataColumn UnitId_Column { get { return _columnUnitId_;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.GroupId_</summary>
		internal DataColumn GroupId_Column { get { return _columnGroupId_;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.Number</summary>
		internal DataColumn NumberColumn { get { return _columnNumber;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.Comment</summary>
		internal DataColumn CommentColumn { get { return _columnComment;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.UnitIdnew</summary>
		internal DataColumn UnitIdnewColumn { get { return _columnUnitIdnew;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.Amount</summary>
		internal DataColumn AmountColumn { get { return _columnAmount;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
		/// <summary>Returns the column object belonging to the view field UnitAsset1.UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}

		/// <summary>
		/// Explicit implementation, so Count is reachable only through ITypedView2. It simply
		/// forwards to the base count.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count 
		{
			get { return base.Count;}
		}
		// __LLBLGENPRO_USER_CODE_REGION_START CustomTypedViewCode
		// __LLBLGENPRO_USER_CODE_REGION_END
	}
	/// <summary>Represents a strong typed row of the typed view 'UnitAsset1'.<br/><br/></summary>
	public class UnitAsset1Row : System.Data.DataRow
	{
		/// <summary>
		/// Set once in the constructor. Rows must belong to a UnitAsset1TypedView or the cast there
		/// throws.
		/// </summary>
		private UnitAsset1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal UnitAsset1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// __LLBLGENPRO_USER_CODE_REGION_START Row_CTor
			// __LLBLGENPRO_USER_CODE_REGION_END			
			_parent = ((UnitAsset1TypedView)(this.Table));
		}








		/// <summary>Represents the strong typed property which maps onto view field: Id</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as 0. The cast requires the stored value to be exactly Int32.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Id' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the field mapped on property 'Id' to null.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: AssetTypeId</summary>
		public System.Int32 AssetTypeId
		{
			// A NULL AssetTypeId reads as 0. Use IsAssetTypeIdNull to tell it apart from a real 0.
			get { return IsAssetTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AssetTypeIdColumn]; }
			set { this[_parent.AssetTypeIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'AssetTypeId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsAssetTypeIdNull() { return IsNull(_parent.AssetTypeIdColumn); }

		/// <summary>Sets the field mapped on property 'AssetTypeId' to null.</summary>
		public void SetAssetTypeIdNull() { this[_parent.AssetTypeIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UnitId_</summary>
		public System.String UnitId_
		{
			// UnitId_ is text, not Int32. NULL yields the String default.
			get { return IsUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnitId_Column]; }
			set { this[_parent.UnitId_Column] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UnitId_' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUnitId_Null() { return IsNull(_parent.UnitId_Column); }

		/// <summary>Sets the field mapped on property 'UnitId_' to null.</summary>
		public void SetUnitId_Null() { this[_parent.UnitId_Column] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: GroupId_</summary>
		public System.Int32 GroupId_
		{
			// GroupId_ reads as 0 when NULL.
			get { return IsGroupId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupId_Column]; }
			set { this[_parent.GroupId_Column] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'GroupId_' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsGroupId_Null() { return IsNull(_parent.GroupId_Column); }

		/// <summary>Sets the field mapped on property 'GroupId_' to null.</summary>
		public void SetGroupId_Null() { this[_parent.GroupId_Column] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Number</summary>
		public System.String Number
		{
			// Number is a string, so numeric comparison needs parsing by the caller.
			get { return IsNumberNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.NumberColumn]; }
			set { this[_parent.NumberColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Number' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsNumberNull() { return IsNull(_parent.NumberColumn); }

		/// <summary>Sets the field mapped on property 'Number' to null.</summary>
		public void SetNumberNull() { this[_parent.NumberColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Comment</summary>
		public System.String Comment
		{
			// A NULL Comment yields the String default instead of throwing.
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.CommentColumn]; }
			set { this[_parent.CommentColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Comment' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsCommentNull() { return IsNull(_parent.CommentColumn); }

		/// <summary>Sets the field mapped on property 'Comment' to null.</summary>
		public void SetCommentNull() { this[_parent.CommentColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UnitIdnew</summary>
		public System.Int32 UnitIdnew
		{
			// UnitIdnew is Int32 and reads as 0 when NULL. It is independent of UnitId_.
			get { return IsUnitIdnewNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitIdnewColumn]; }
			set { this[_parent.UnitIdnewColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UnitIdnew' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUnitIdnewNull() { return IsNull(_parent.UnitIdnewColumn); }

		/// <summary>Sets the field mapped on property 'UnitIdnew' to null.</summary>
		public void SetUnitIdnewNull() { this[_parent.UnitIdnewColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Amount</summary>
		public System.Double Amount
		{
			// Amount reads as 0.0 on NULL, the same as a stored zero. Double arithmetic may round.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Amount' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsAmountNull() { return IsNull(_parent.AmountColumn); }

		/// <summary>Sets the field mapped on property 'Amount' to null.</summary>
		public void SetAmountNull() { this[_parent.AmountColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: InsertDate</summary>
		public System.String InsertDate
		{
			// InsertDate is a string, so ordering follows text order rather than date order.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'InsertDate' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary>Sets the field mapped on property 'InsertDate' to null.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: InsertPersonId</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'InsertPersonId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary>Sets the field mapped on property 'InsertPersonId' to null.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UpdateDate</summary>
		public System.String UpdateDate
		{
			// UpdateDate is a string, with the same text-ordering caveat as InsertDate.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UpdateDate' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary>Sets the field mapped on property 'UpdateDate' to null.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UpdatePersonId</summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId reads as 0. Check IsUpdatePersonIdNull when NULL matters.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UpdatePersonId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary>Sets the field mapped on property 'UpdatePersonId' to null.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
