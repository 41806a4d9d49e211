using System;
using System.Data;
using System.Collections;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.ComponentModel.Design;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view of a Queryspec view or table</summary>
	[Serializable, System.ComponentModel.DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class AssetHistory1TypedView : TypedViewBase<AssetHistory1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Column references are cached so row accessors skip a lookup by name; they must be filled
		/// by InitClass, InitMembers or Clone before any row is read.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnActionDate;
		private DataColumn _columnAction;
		private DataColumn _columnCountAmount;
		private DataColumn _columnPersonId;
		private DataColumn _columnCostId;
		private DataColumn _columnAssetserialId;
		private DataColumn _columnAssetId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// These two tables are static and shared by every instance of this view, so a change made
		/// through one instance is seen by all of them.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;

		#region Class Constants
		/// <summary>
		/// Must equal the number of columns created in InitClass, which is twelve.
		/// </summary>
		private const int AmountOfFields = 12;
		#endregion

		#region Static CTor for setting up custom property hashtables. 
		
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static AssetHistory1TypedView()
		{
			// Runs once per type before first use, so CustomProperties is never null when it is
			// read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Poputates the custom property hashtable i.e. the Hashtable with the properties specified in the designer.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// The table of type-level custom properties is created empty and nothing is added to
			// it here.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;

			// Each field gets its own empty table; reusing a single instance would make the fields
			// share their properties.
			fieldHashtable = new Hashtable();
			// Hashtable.Add throws on a duplicate key, so each field name may appear only once in
			// this list.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ActionDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Action", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CountAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AssetserialId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AssetId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		#endregion
		
		/// <summary>CTor</summary>
		public AssetHistory1TypedView():base("AssetHistory1")
		{
			// Builds the columns and fields; without this call the column properties would stay
			// null and row accessors would fail.
			InitClass();
		}

		/// <summary>Constructor which is used for construction by deserialization</summary>
		protected AssetHistory1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With no serialization optimization the base rebuilds the columns, so only the cached
			// references need rebinding; in other modes this constructor leaves the column fields
			// unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets fields info object.</summary>
		/// <returns>IEntityFields object</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Null until InitClass or InitMembers has run.
			return _fields;
		}

		/// <summary>Creates a new typed row for this view using the given row builder.</summary>
		/// <param name="rowBuilder">Rowbuilder instance to use as the initializer for the new row instance</param>
		/// <returns>a new AssetHistory1Row instance</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Every row this table creates is an AssetHistory1Row, which the row constructor's
			// cast relies on.
			return new AssetHistory1Row(rowBuilder);
		}
	
		/// <summary>Initializes member variables of this instance.</summary>
		/// <remarks>Used by the deserialization constructor and Clone</remarks>
		private void InitMembers()
		{
			// Looks columns up by name, so these names must match the names given in InitClass
			// exactly; a mismatch leaves the field null.
			_columnId = base.Columns["Id"];
			_columnActionDate = base.Columns["ActionDate"];
			_columnAction = base.Columns["Action"];
			_columnCountAmount = base.Columns["CountAmount"];
			_columnPersonId = base.Columns["PersonId"];
			_columnCostId = base.Columns["CostId"];
			_columnAssetserialId = base.Columns["AssetserialId"];
			_columnAssetId = base.Columns["AssetId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetHistory1TypedView);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Columns are added in this order, which sets their ordinal positions; keep it in step
			// with the fields object made below.
			base.TableName = "AssetHistory1";
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(System.Int32), base.Columns);
			_columnActionDate = GeneralUtils.CreateTypedDataTableColumn("ActionDate", "ActionDate", typeof(System.String), base.Columns);
			_columnAction = GeneralUtils.CreateTypedDataTableColumn("Action", "Action", typeof(System.String), base.Columns);
			_columnCountAmount = GeneralUtils.CreateTypedDataTableColumn("CountAmount", "CountAmount", typeof(System.Double), base.Columns);
			_columnPersonId = GeneralUtils.CreateTypedDataTableColumn("PersonId", "PersonId", typeof(System.Int32), base.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", "CostId", typeof(System.Int32), base.Columns);
			_columnAssetserialId = GeneralUtils.CreateTypedDataTableColumn("AssetserialId", "AssetserialId", typeof(System.Int32), base.Columns);
			_columnAssetId = GeneralUtils.CreateTypedDataTableColumn("AssetId", "AssetId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(System.Int32), base.Columns);
			// Created after the columns so the fields object exists before OnInitialized runs.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.AssetHistory1TypedView);
			OnInitialized();
		}

		/// <summary>Clones the structure of the table.</summary>
		public override DataTable Clone()
		{
			// base.Clone copies only the schema into a new instance, so the cached column
			// references must be rebound to the clone's own columns.
			AssetHistory1TypedView cloneToReturn = (AssetHistory1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Used by base.Clone and similar calls; calling the public constructor means the new
			// instance runs InitClass.
			return new AssetHistory1TypedView();
		}

		#region Class Property Declarations
		/// <summary>Returns the hashtable with custom properties for this TypedView type.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}

		/// <summary>Returns the hashtable with custom properties for fields for this TypedView type.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}
		
		/// <summary>Returns the hashtable with customproperties for this TypedView instance</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType {get { return AssetHistory1TypedView.CustomProperties;}}

		/// <summary>Returns the hashtable with custom properties for fields for this TypedView instance</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType {get { return AssetHistory1TypedView.FieldsCustomProperties;}}

		/// <summary>Returns corresponding DataColumn object for field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns corresponding DataColumn object for field ActionDate</summary>
		internal DataColumn ActionDateColumn { get { return _columnActionDate; } }
		/// <summary>Returns corresponding DataColumn object for field Action</summary>
		internal DataColumn ActionColumn { get { return _columnAction; } }
		/// <summary>Returns corresponding DataColumn object for field CountAmount</summary>
		internal DataColumn CountAmountColumn { get { return _columnCountAmount; } }
		/// <summary>Returns corresponding DataColumn object for field PersonId</summary>
		internal DataColumn PersonIdColumn { get { return _columnPersonId; } }
		/// <summary>Returns corresponding DataColumn object for field CostId</summary>
		internal DataColumn CostIdColumn { get { return _columnCostId; } }
		/// <summary>Returns corresponding DataColumn object for field AssetserialId</summary>
		internal DataColumn AssetserialIdColumn { get { return _columnAssetserialId; } }
		/// <summary>Returns corresponding DataColumn object for field AssetId</summary>
		internal DataColumn AssetIdColumn { get { return _columnAssetId; } }
		/// <summary>Returns corresponding DataColumn object for field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns corresponding DataColumn object for field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns corresponding DataColumn object for field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns corresponding DataColumn object for field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>Gets the amount of rows in this collection</summary>
		int ITypedView2.Count { get { return base.Count;}}

		#endregion
	}
}
