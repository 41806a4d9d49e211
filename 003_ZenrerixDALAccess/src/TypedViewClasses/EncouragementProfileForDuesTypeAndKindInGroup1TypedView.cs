using System;
using System.Collections;
using System.Data;
using System.ComponentModel;
using System.Runtime.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;
using Zenrerix.DALAccess.RelationClasses;

#pragma warning disable 1591

namespace Zenrerix.DALAccess.TypedViewClasses 
{
	/// <summary>Typed view of the Entity 'EncouragementProfileForDuesTypeAndKindInGroup1'.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class EncouragementProfileForDuesTypeAndKindInGroup1TypedView : SD.LLBLGen.Pro.ORMSupportClasses.TypedViewBase<EncouragementProfileForDuesTypeAndKindInGroup1Row>, SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2, SD.LLBLGen.Pro.ORMSupportClasses.IOwnedDataSerializable
	{
		/// <summary>
		/// Column handles filled by InitClass on construction and by InitMembers after cloning or
		/// fast deserialization. The row accessors read these fields, so each must be bound before
		/// rows are used.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnActive;
		private DataColumn _columnEncouragementProfileId;
		private DataColumn _columnDuesTypeId;
		private DataColumn _columnDuesKindId;
		private DataColumn _columnGroupId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field metadata that GetFieldsInfo returns to the adapter. It is rebuilt by both init
		/// paths so it is never left null.
		/// </summary>
		private SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 _fields;
		/// <summary>
		/// Static and shared by every instance of this view. It is filled once in the static
		/// constructor and has no entries added anywhere else in this class.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of columns created in InitClass, which is 10, from Id through
		/// UpdatePersonId.
		/// </summary>
		private const int AmountOfFields = 10;

		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static EncouragementProfileForDuesTypeAndKindInGroup1TypedView()
		{
			// Runs once per AppDomain, before the first instance or static member is used. This
			// guarantees the static hashtables are never null when read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>Initializes a new instance of the <see cref="EncouragementProfileForDuesTypeAndKindInGroup1TypedView"/> class.</summary>
		public EncouragementProfileForDuesTypeAndKindInGroup1TypedView() : base("EncouragementProfileForDuesTypeAndKindInGroup1")
		{
			// Builds the ten columns and the fields object. Rows made before this call would find
			// null column handles.
			InitClass();
		}

		/// <summary>Initializes a new instance of the <see cref="EncouragementProfileForDuesTypeAndKindInGroup1TypedView"/> class.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		protected EncouragementProfileForDuesTypeAndKindInGroup1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In every serialization mode the columns arrive already present, so only the cached
			// references have to be pointed at them again.
			InitMembers();
		}
		#endregion

		/// <summary>Returns an instance of the Fields object for this typed view which implements IEntityFields.</summary>
		/// <returns>The Fields object related to this typed view</returns>
		/// <remarks>Used by DataAccessAdapter to verify fields passed to it.</remarks>
		public virtual SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}


		/// <summary>Creates a new typed view row during the build of a datarow.</summary>
		/// <param name="rowBuilder">The builder.</param>
		/// <returns>A new EncouragementProfileForDuesTypeAndKindInGroup1Row instance.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Ensures every row this table creates is the typed row, which the row constructor's
			// cast depends on.
			return new EncouragementProfileForDuesTypeAndKindInGroup1Row(rowBuilder);
		}


		/// <summary>
		/// One empty per-field hashtable for each column. Hashtable.Add throws ArgumentException on
		/// a duplicate key, so the column names here must stay unique.
		/// </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable fieldHashtable = null;
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
	
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
	
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("EncouragementProfileId", fieldHashtable);
	
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesTypeId", fieldHashtable);
	
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("DuesKindId", fieldHashtable);
	
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
	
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
			// Set first so the table name equals the view name passed to the base constructor.
			TableName = "EncouragementProfileForDuesTypeAndKindInGroup1";		
			_columnId = GeneralUtils.CreateTypedDataTableColumn(
					"Id", @"Id", typeof(System.Int32), this.Columns);

			_columnActive = GeneralUtils.CreateTypedDataTableColumn(
					"Active", @"Active", typeof(System.Boolean), this.Columns);

			_columnEncouragementProfileId = GeneralUtils.CreateTypedDataTableColumn(
					"EncouragementProfileId", @"EncouragementProfileId", typeof(System.Int32), this.Columns);

			_columnDuesTypeId = GeneralUtils.CreateTypedDataTableColumn(
					"DuesTypeId", @"DuesTypeId", typeof(System.Int32), this.Columns);

			_columnDuesKindId = GeneralUtils.CreateTypedDataTableColumn(
					"DuesKindId", @"DuesKindId", typeof(System.Int32), this.Columns);

			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn(
					"GroupId", @"GroupId", typeof(System.Int32), this.Columns);

			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn(
					"InsertDate", @"InsertDate", typeof(System.String), this.Columns);

			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn(
					"InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);

			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn(
					"UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);

			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn(
					"UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
						
			// Created after the columns. OnInitialized runs last so that any extension hook sees a
			// fully built table.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.EncouragementProfileForDuesTypeAndKindInGroup1TypedView);
			OnInitialized();
		}

		/// <summary> Member initializer.</summary>
		private void InitMembers()
		{
			// Looks columns up by name. A name that differs from the one in InitClass returns null
			// and breaks every row accessor that uses it.
			_columnId = base.Columns["Id"];
			_columnActive = base.Columns["Active"];
			_columnEncouragementProfileId = base.Columns["EncouragementProfileId"];
			_columnDuesTypeId = base.Columns["DuesTypeId"];
			_columnDuesKindId = base.Columns["DuesKindId"];
			_columnGroupId = base.Columns["GroupId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.EncouragementProfileForDuesTypeAndKindInGroup1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies the schema through CreateInstance, but the private column fields
			// of the copy must still be rebound from its own Columns collection.
			EncouragementProfileForDuesTypeAndKindInGroup1TypedView cloneToReturn = (EncouragementProfileForDuesTypeAndKindInGroup1TypedView)base.Clone();
			// Without this call the clone's column handles would be null or would point at this
			// table's columns.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Used by base.Clone. Returning the concrete type keeps the cast above valid.
			return new EncouragementProfileForDuesTypeAndKindInGroup1TypedView();
		}


		#region Custom Properties
		/// <summary>Gets the custom properties hashtable per field.</summary>
		public static Hashtable CustomProperties {get { return _customProperties;}}



		/// <summary>Gets the custom properties for this typed list type.</summary>
		/// <remarks>Only useful if entity fields are used in inherited typed lists</remarks>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties;}}


		/// <summary>Gets the custom properties hashtable per field.</summary>
		public static Hashtable FieldsCustomProperties {get { return _fieldsCustomProperties;}}



		/// <summary>Gets the fields custom properties for this typed list type.</summary>
		/// <remarks>Only useful if entity fields are used in inherited typed lists</remarks>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType 
		{ 
			// Returns the same static table for every instance.
			get { return FieldsCustomProperties;}
		}
		#endregion

				
		#region Class Property Declarations
		/// <summary>Returns the column object belonging to the typed view field Id<br/><br/></summary>
		internal DataColumn IdColumn 
		{ 
			get { return _columnId;}
		}

		/// <summary>Returns the column object belonging to the typed view field Active<br/><br/></summary>
		internal DataColumn ActiveColumn 
		{ 
			get { return _columnActive;}
		}

		/// <summary>Returns the column object belonging to the typed view field EncouragementProfileId<br/><br/></summary>
		internal DataColumn EncouragementProfileIdColumn 
		{ 
			get { return _columnEncouragementProfileId;}
		}

		/// <summary>Returns the column object belonging to the typed view field DuesTypeId<br/><br/></summary>
		internal DataColumn DuesTypeIdColumn 
		{ 
			get { return _columnDuesTypeId;}
		}

		/// <summary>Returns the column object belonging to the typed view field DuesKindId<br/><br/></summary>
		internal DataColumn DuesKindIdColumn 
		{ 
			get { return _columnDuesKindId;}
		}

		/// <summary>Returns the column object belonging to the typed view field GroupId<br/><br/></summary>
		internal DataColumn GroupIdColumn 
		{ 
			get { return _columnGroupId;}
		}

		/// <summary>Returns the column object belonging to the typed view field InsertDate<br/><br/></summary>
		internal DataColumn InsertDateColumn 
		{ 
			get { return _columnInsertDate;}
		}

		/// <summary>Returns the column object belonging to the typed view field InsertPersonId<br/><br/></summary>
		internal DataColumn InsertPersonIdColumn 
		{ 
			get { return _columnInsertPersonId;}
		}

		/// <summary>Returns the column object belonging to the typed view field UpdateDate<br/><br/></summary>
		internal DataColumn UpdateDateColumn 
		{ 
			get { return _columnUpdateDate;}
		}

		/// <summary>Returns the column object belonging to the typed view field UpdatePersonId<br/><br/></summary>
		internal DataColumn UpdatePersonIdColumn 
		{ 
			get { return _columnUpdatePersonId;}
		}
		#endregion
		
		/// <summary>Gets the amount of rows in this typed view.</summary>
		int SD.LLBLGen.Pro.ORMSupportClasses.ITypedView2.Count 
		{
			// Explicit interface implementation. It exposes the base row count only through
			// ITypedView2.
			get { return base.Count;}
		}
	}
}
#pragma warning restore 1591
