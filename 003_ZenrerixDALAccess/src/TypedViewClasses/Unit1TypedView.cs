using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datatable for the view 'Unit1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
	public class Unit1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<Unit1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, IOwnedDataSerializable 
	{
		private System.Data.DataColumn _columnId;
		private System.Data.DataColumn _columnUnitName;
		private System.Data.DataColumn _columnMetraj;
		private System.Data.DataColumn _columnIsEmpty;
		private System.Data.DataColumn _columnNoCharge;
		private System.Data.DataColumn _columnStage;
		private System.Data.DataColumn _columnGroupId;
		private System.Data.DataColumn _columnRoomCount;
		private System.Data.DataColumn _columnGeoPlace;
		private System.Data.DataColumn _columnPostalCode;
		private System.Data.DataColumn _columnDescription;
		private System.Data.DataColumn _columnSerialofWaterCounter;
		private System.Data.DataColumn _columnSerialofGasCounter;
		private System.Data.DataColumn _columnSerialofElectricCounter;
		private System.Data.DataColumn _columnTel;
		private System.Data.DataColumn _columnDefaultChargeAmount;
		private System.Data.DataColumn _columnUnitCode;
		private System.Data.DataColumn _columnOwnerPaymentCode;
		private System.Data.DataColumn _columnTenantPaymentCode;
		private System.Data.DataColumn _columnGasBillingId;
		private System.Data.DataColumn _columnWaterBillingId;
		private System.Data.DataColumn _columnElectricityBillingId;
		private System.Data.DataColumn _columnPhoneBillingId;
		private System.Data.DataColumn _columnInsertDate;
		private System.Data.DataColumn _columnInsertPersonId;
		private System.Data.DataColumn _columnUpdateDate;
		private System.Data.DataColumn _columnUpdatePersonId;
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// Static and shared by every instance; a change made through one table is seen by all of
		/// them.
		/// </summary>
		private static System.Collections.Hashtable _customProperties;
		private static System.Collections.Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of column fields above and the number of entries added to the
		/// field custom property table; change all three together.
		/// </summary>
		private const int AmountOfFields = 27;
		#region Class Constructors
		
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static Unit1TypedView()
		{
			// Runs once per type before any instance is created, so the shared hashtables are
			// filled before the first table asks for them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary>
		public Unit1TypedView():base("Unit1")
		{
			InitClass();
		}

		/// <summary> Constructor which is used during deserialization</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Streaming context</param>
		protected Unit1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With any serialization optimization other than None, the column fields stay unset
			// here, so the column accessors return null until they are assigned again elsewhere;
			// under None the columns arrive with the serialized table and only need to be looked
			// up by name.
			if (SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		#endregion


		/// <summary>Gets the IEntityFields2 implementation which represents the field system of this typed view</summary>
		/// <returns>Fields object</returns>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}

		/// <summary>Creates a new Row, using a RowBuilder instance. Used by the DataTable internally.</summary>
		/// <param name="rowBuilder">Rowbuilder to use to construct the row</param> 
		/// <returns>Newly create Row.</returns>
		protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder rowBuilder) 
		{
			// This makes every row that the table creates a typed Unit1Row rather than a plain
			// DataRow.
			return new Unit1Row(rowBuilder);
		}

		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Nothing ever adds an entry to the type-level table, so it stays empty unless some
			// caller fills it.
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// Each field gets its own empty table; sharing one table would make a property set on
			// one field appear on every field.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitName", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Metraj", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("IsEmpty", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("NoCharge", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Stage", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("RoomCount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GeoPlace", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PostalCode", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofWaterCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofGasCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("SerialofElectricCounter", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Tel", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DefaultChargeAmount", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UnitCode", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("OwnerPaymentCode", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("TenantPaymentCode", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GasBillingId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("WaterBillingId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("ElectricityBillingId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("PhoneBillingId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Hashtable();
			// The keys are the column names used in InitClass; Hashtable.Add throws on a duplicate
			// key, so a field name listed twice would make the type fail to initialize.
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass() 
		{
			// The columns are created in this order, and that order fixes their ordinal positions
			// in the table; keep it in step with the fields object created below and with the
			// AmountOfFields count.
			TableName = "Unit1";			
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", "Id", typeof(int), base.Columns);
			_columnUnitName = GeneralUtils.CreateTypedDataTableColumn("UnitName", "UnitName", typeof(string), base.Columns);
			// Metraj is a single-precision float while DefaultChargeAmount is a double; values
			// moved between the two can lose precision.
			_columnMetraj = GeneralUtils.CreateTypedDataTableColumn("Metraj", "Metraj", typeof(float), base.Columns);
			_columnIsEmpty = GeneralUtils.CreateTypedDataTableColumn("IsEmpty", "IsEmpty", typeof(bool), base.Columns);
			_columnNoCharge = GeneralUtils.CreateTypedDataTableColumn("NoCharge", "NoCharge", typeof(bool), base.Columns);
			_columnStage = GeneralUtils.CreateTypedDataTableColumn("Stage", "Stage", typeof(short), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", "GroupId", typeof(int), base.Columns);
			// RoomCount is stored as a string, not a number, so anything that sorts or sums it has
			// to convert the value first.
			_columnRoomCount = GeneralUtils.CreateTypedDataTableColumn("RoomCount", "RoomCount", typeof(string), base.Columns);
			_columnGeoPlace = GeneralUtils.CreateTypedDataTableColumn("GeoPlace", "GeoPlace", typeof(string), base.Columns);
			_columnPostalCode = GeneralUtils.CreateTypedDataTableColumn("PostalCode", "PostalCode", typeof(string), base.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", "Description", typeof(string), base.Columns);
			_columnSerialofWaterCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofWaterCounter", "SerialofWaterCounter", typeof(string), base.Columns);
			_columnSerialofGasCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofGasCounter", "SerialofGasCounter", typeof(string), base.Columns);
			_columnSerialofElectricCounter = GeneralUtils.CreateTypedDataTableColumn("SerialofElectricCounter", "SerialofElectricCounter", typeof(string), base.Columns);
			_columnTel = GeneralUtils.CreateTypedDataTableColumn("Tel", "Tel", typeof(string), base.Columns);
			_columnDefaultChargeAmount = GeneralUtils.CreateTypedDataTableColumn("DefaultChargeAmount", "DefaultChargeAmount", typeof(double), base.Columns);
			_columnUnitCode = GeneralUtils.CreateTypedDataTableColumn("UnitCode", "UnitCode", typeof(int), base.Columns);
			_columnOwnerPaymentCode = GeneralUtils.CreateTypedDataTableColumn("OwnerPaymentCode", "OwnerPaymentCode", typeof(string), base.Columns);
			_columnTenantPaymentCode = GeneralUtils.CreateTypedDataTableColumn("TenantPaymentCode", "TenantPaymentCode", typeof(string), base.Columns);
			_columnGasBillingId = GeneralUtils.CreateTypedDataTableColumn("GasBillingId", "GasBillingId", typeof(string), base.Columns);
			_columnWaterBillingId = GeneralUtils.CreateTypedDataTableColumn("WaterBillingId", "WaterBillingId", typeof(string), base.Columns);
			_columnElectricityBillingId = GeneralUtils.CreateTypedDataTableColumn("ElectricityBillingId", "ElectricityBillingId", typeof(string), base.Columns);
			_columnPhoneBillingId = GeneralUtils.CreateTypedDataTableColumn("PhoneBillingId", "PhoneBillingId", typeof(string), base.Columns);
			// InsertDate and UpdateDate are string columns, so the dates are held as text and
			// compared as text, not as DateTime values.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", "InsertDate", typeof(string), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", "InsertPersonId", typeof(int), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", "UpdateDate", typeof(string), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", "UpdatePersonId", typeof(int), base.Columns);
			// The fields object has to describe the same 27 fields as the columns above, since
			// GetFieldsInfo hands it out as the field system of this view.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Unit1TypedView);
			// Raised only once every column and the fields object are in place, so handlers can
			// rely on them.
			OnInitialized();
		}
		

		/// <summary>Initializes the members, after a clone action.</summary>
		private void InitMembers()
		{
			// Each lookup is by column name, so the names used here must match the names given in
			// InitClass exactly; a mismatch leaves that field null rather than throwing an error.
			_columnId = base.Columns["Id"];
			_columnUnitName = base.Columns["UnitName"];
			_columnMetraj = base.Columns["Metraj"];
			_columnIsEmpty = base.Columns["IsEmpty"];
			_columnNoCharge = base.Columns["NoCharge"];
			_columnStage = base.Columns["Stage"];
			_columnGroupId = base.Columns["GroupId"];
			_columnRoomCount = base.Columns["RoomCount"];
			_columnGeoPlace = base.Columns["GeoPlace"];
			_columnPostalCode = base.Columns["PostalCode"];
			_columnDescription = base.Columns["Description"];
			_columnSerialofWaterCounter = base.Columns["SerialofWaterCounter"];
			_columnSerialofGasCounter = base.Columns["SerialofGasCounter"];
			_columnSerialofElectricCounter = base.Columns["SerialofElectricCounter"];
			_columnTel = base.Columns["Tel"];
			_columnDefaultChargeAmount = base.Columns["DefaultChargeAmount"];
			_columnUnitCode = base.Columns["UnitCode"];
			_columnOwnerPaymentCode = base.Columns["OwnerPaymentCode"];
			_columnTenantPaymentCode = base.Columns["TenantPaymentCode"];
			_columnGasBillingId = base.Columns["GasBillingId"];
			_columnWaterBillingId = base.Columns["WaterBillingId"];
			_columnElectricityBillingId = base.Columns["ElectricityBillingId"];
			_columnPhoneBillingId = base.Columns["PhoneBillingId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			// A fresh fields object is built for this instance instead of sharing the one of the
			// table it was cloned or deserialized from.
			_fields = Zenrerix.DALAccess.FactoryClasses.EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.Unit1TypedView);
		}
		

		/// <summary> Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone copies the schema, but the private column fields of the new table
			// still point at nothing, so they must be rebound to the clone's own columns before it
			// is handed out.
			Unit1TypedView cloneToReturn = ((Unit1TypedView)(base.Clone()));
			// Without this step the clone's column accessors would return null, or columns of a
			// different table, instead of the clone's own columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}
			
		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override System.Data.DataTable CreateInstance() 
		{
			// The DataTable cloning and copying code calls this to create an empty table of the
			// same type; the default constructor runs InitClass, so the new table already has the
			// full column set.
			return new Unit1TypedView();
		}

		/// <summary>Gets the collection with all the custom properties for the typed view itself.</summary>
		public static System.Collections.Hashtable CustomProperties
		{
			get {return _customProperties;}
		}

		/// <summary>Gets the collection with all the custom properties for the typed view type. This property is
		/// mainly to support component based data binding.</summary> 
		[Browsable(false)]	
		public virtual System.Collections.Hashtable CustomPropertiesOfType
		{
			// Returns the same shared static table as CustomProperties; this instance wrapper is
			// there only so component-based data binding can reach it.
			get { return Unit1TypedView.CustomProperties; }
		}


		/// <summary>Gets the collection with all the custom properties for the typed view fields</summary>
		public static System.Collections.Hashtable FieldsCustomProperties
		{
			get {return _fieldsCustomProperties;}
		}

		/// <summary>Gets the collection with all the custom properties for the typed view's fields type.
		/// This property is mainly to support component based data binding.</summary> 
		[Browsable(false)]	
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType
		{
			// Returns the same shared static table as FieldsCustomProperties, made reachable
			// through an instance for data binding.
			get { return Unit1TypedView.FieldsCustomProperties; }
		}

		/// <summary>Returns the column object belonging to the field with fieldindex Id </summary>
		internal DataColumn IdColumn { get { return _columnId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex UnitName </summary>
		internal DataColumn UnitNameColumn { get { return _columnUnitName; } }

		/// <summary>Returns the column object belonging to the field with fieldindex Metraj </summary>
		internal DataColumn MetrajColumn { get { return _columnMetraj; } }

		/// <summary>Returns the column object belonging to the field with fieldindex IsEmpty </summary>
		internal DataColumn IsEmptyColumn { get { return _columnIsEmpty; } }

		/// <summary>Returns the column object belonging to the field with fieldindex NoCharge </summary>
		internal DataColumn NoChargeColumn { get { return _columnNoCharge; } }

		/// <summary>Returns the column object belonging to the field with fieldindex Stage </summary>
		internal DataColumn StageColumn { get { return _columnStage; } }

		/// <summary>Returns the column object belonging to the field with fieldindex GroupId </summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex RoomCount </summary>
		internal DataColumn RoomCountColumn { get { return _columnRoomCount; } }

		/// <summary>Returns the column object belonging to the field with fieldindex GeoPlace </summary>
		internal DataColumn GeoPlaceColumn { get { return _columnGeoPlace; } }

		/// <summary>Returns the column object belonging to the field with fieldindex PostalCode </summary>
		internal DataColumn PostalCodeColumn { get { return _columnPostalCode; } }

		/// <summary>Returns the column object belonging to the field with fieldindex Description </summary>
		internal DataColumn DescriptionColumn { get { return _columnDescription; } }

		/// <summary>Returns the column object belonging to the field with fieldindex SerialofWaterCounter </summary>
		internal DataColumn SerialofWaterCounterColumn { get { return _columnSerialofWaterCounter; } }

		/// <summary>Returns the column object belonging to the field with fieldindex SerialofGasCounter </summary>
		internal DataColumn SerialofGasCounterColumn { get { return _columnSerialofGasCounter; } }

		/// <summary>Returns the column object belonging to the field with fieldindex SerialofElectricCounter </summary>
		internal DataColumn SerialofElectricCounterColumn { get { return _columnSerialofElectricCounter; } }

		/// <summary>Returns the column object belonging to the field with fieldindex Tel </summary>
		internal DataColumn TelColumn { get { return _columnTel; } }

		/// <summary>Returns the column object belonging to the field with fieldindex DefaultChargeAmount </summary>
		internal DataColumn DefaultChargeAmountColumn { get { return _columnDefaultChargeAmount; } }

		/// <summary>Returns the column object belonging to the field with fieldindex UnitCode </summary>
		internal DataColumn UnitCodeColumn { get { return _columnUnitCode; } }

		/// <summary>Returns the column object belonging to the field with fieldindex OwnerPaymentCode </summary>
		internal DataColumn OwnerPaymentCodeColumn { get { return _columnOwnerPaymentCode; } }

		/// <summary>Returns the column object belonging to the field with fieldindex TenantPaymentCode </summary>
		internal DataColumn TenantPaymentCodeColumn { get { return _columnTenantPaymentCode; } }

		/// <summary>Returns the column object belonging to the field with fieldindex GasBillingId </summary>
		internal DataColumn GasBillingIdColumn { get { return _columnGasBillingId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex WaterBillingId </summary>
		internal DataColumn WaterBillingIdColumn { get { return _columnWaterBillingId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex ElectricityBillingId </summary>
		internal DataColumn ElectricityBillingIdColumn { get { return _columnElectricityBillingId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex PhoneBillingId </summary>
		internal DataColumn PhoneBillingIdColumn { get { return _columnPhoneBillingId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex InsertDate </summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate; } }

		/// <summary>Returns the column object belonging to the field with fieldindex InsertPersonId </summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId; } }

		/// <summary>Returns the column object belonging to the field with fieldindex UpdateDate </summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate; } }

		/// <summary>Returns the column object belonging to the field with fieldindex UpdatePersonId </summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId; } }
		
		/// <summary>Returns the amount of rows in this typed view.</summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count
		{
			// Delegates to the base count, which gives the number of rows currently held, not a
			// count from the database.
			get { return base.Count; }
		}
		
	}
}
