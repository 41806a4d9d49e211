using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datatable for the view 'Asset1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategoryAttribute("Code")]
	public class Asset1TypedView : TypedViewBase<Asset1Row>, ITypedView2, IOwnedDataSerializable
	{
		private DataColumn _columnId;
		private DataColumn _columnAssetTypeId;
		private DataColumn _columnGroupId;
		private DataColumn _columnCountAmount;
		private DataColumn _columnDescription;
		private DataColumn _columnIsFund;
		private DataColumn _columnStockThresholdAlarm;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		private const int AmountOfFields = 11;
		#region Class Constructors
		/// <summary>
		/// Runs once per type, so the custom-property tables are shared across all Asset1 tables.
		/// </summary>
		static Asset1TypedView()
		{
			SetupCustomPropertyHashtables();
		}


		/// <summary>Creates a new instance of the Asset1TypedView class.</summary>
		public Asset1TypedView() : base("Asset1")
		{
			// Builds the columns and field info that the row accessors and GetFieldsInfo depend
			// on.
			InitClass();
		}
		
		/// <summary>Creates a new instance of the Asset1TypedView class, using the passed in SerializationInfo and StreamingContext instances.</summary>
		/// <param name="info">The SerializationInfo instance containing the information to deserialize this instance.</param>
		/// <param name="context">The StreamingContext instance containing the information to deserialize this instance.</param>
		protected Asset1TypedView(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// The column fields are only rebound here when no serialization optimization is
			// active.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Restores the column references by name from the deserialized Columns.
				InitMembers();
			}
		}


		/// <summary>Gets the IEntityFields2 object with the information about the fields of the typed view.</summary>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			// Stays null until InitClass or InitMembers has built the field set.
			return _fields;
		}

		/// <summary>Creates a Row IEntity2 implementing instance using the rowbuilder object passed in.</summary>
		/// <param name="rowBuilder">EntityBuilder to use in the entity data lookup for this row.</param>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Rows are always created as Asset1Row here.
			return new Asset1Row(rowBuilder);
		}

		/// <summary>
		/// One empty per-field table is added for each of the 11 fields; a repeated name would make
		/// Hashtable.Add throw.
		/// </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable = null;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("AssetTypeId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("CountAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsFund", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("StockThresholdAlarm", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Must agree with the name passed to the base constructor.
			TableName = "Asset1";
			// The creation order fixes the column order, from Id at 0 to UpdatePersonId at 10.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnAssetTypeId = GeneralUtils.CreateTypedDataTableColumn("AssetTypeId", @"AssetTypeId", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), base.Columns);
			// CountAmount is a Double, so fractional stock counts such as 2.5 are kept as they
			// are.
			_columnCountAmount = GeneralUtils.CreateTypedDataTableColumn("CountAmount", @"CountAmount", typeof(System.Double), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), base.Columns);
			// IsFund is a Boolean column; a DBNull cell is a third state beside true and false.
			_columnIsFund = GeneralUtils.CreateTypedDataTableColumn("IsFund", @"IsFund", typeof(System.Boolean), base.Columns);
			// StockThresholdAlarm is a Double like CountAmount, so the two can be compared without
			// conversion.
			_columnStockThresholdAlarm = GeneralUtils.CreateTypedDataTableColumn("StockThresholdAlarm", @"StockThresholdAlarm", typeof(System.Double), base.Columns);
			// Insert and update dates are held as strings, as in the voucher view.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);
			// Created after the columns, with the same view type that InitMembers uses.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(Zenrerix.DALAccess.TypedViewType.Asset1TypedView);
			// Called last so that handlers see a complete table.
			OnInitialized();
		}

		/// <summary>Initialize the private member datacolumn objects for the typed table with the information gathered in this instance. Used at deserialization and when a clone is performed.</summary>
		private void InitMembers()
		{
			// These names must match InitClass exactly; a mismatch leaves the field null without
			// any error.
			_columnId = base.Columns["Id"];
			_columnAssetTypeId = base.Columns["AssetTypeId"];
			_columnGroupId = base.Columns["GroupId"];
			_columnCountAmount = base.Columns["CountAmount"];
			_columnDescription = base.Columns["Description"];
			_columnIsFund = base.Columns["IsFund"];
			_columnStockThresholdAlarm = base.Columns["StockThresholdAlarm"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// The field set is not serialized or cloned, so it is rebuilt here.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(Zenrerix.DALAccess.TypedViewType.Asset1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone builds the new table through CreateInstance and copies the schema only,
			// not the rows.
			Asset1TypedView cloneToReturn = (Asset1TypedView)base.Clone();
			// Rebinds the clone's column fields to the clone's own columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			return new Asset1TypedView();
		}

		#endregion

		#region Class Property Declarations
		/// <summary>Returns the custom properties hashtable, used by constructor codes to enrich CustomProperties property at construction.</summary>
		public static System.Collections.Hashtable CustomProperties {get { return _customProperties;}}
		/// <summary>Returns the custom properties hashtable of this instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType { get { return CustomProperties;}}
		/// <summary>Returns the custom fields properties hashtable, used by constructor codes to enrich CustomProperties property on the Fields at construction.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Returns the custom fields hashtable of this instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties;}}

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId; } }
		/// <summary>Returns the column object belonging to the TypedView field AssetTypeId</summary>
		internal DataColumn AssetTypeIdColumn { get { return _columnAssetTypeId; } }
		/// <summary>Returns the column object belonging to the TypedView field GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }
		/// <summary>Returns the column object belonging to the TypedView field CountAmount</summary>
		internal DataColumn CountAmountColumn { get { return _columnCountAmount; } }
		/// <summary>Returns the column object belonging to the TypedView field Description</summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription; } }
		/// <summary>Returns the column object belonging to the TypedView field IsFund</summary>
		internal DataColumn IsFundColumn { get { return _columnIsFund; } }
		/// <summary>Returns the column object belonging to the TypedView field StockThresholdAlarm</summary>
		internal DataColumn StockThresholdAlarmColumn { get { return _columnStockThresholdAlarm; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		/// <summary>
		/// Forwards to the base row count so both interfaces report the same number.
		/// </summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count { get { return base.Count; } }

		#endregion
	}
}
