using System;
using System.Collections;
using System.ComponentModel.Design.Serialization;
using System.ComponentModel;
using System.Data;
using System.Runtime.Serialization;
using System.Xml.Schema;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.TypedViewClasses;
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view code. For internal use only.</summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PersonAsset1TypedView : TypedViewBase<PersonAsset1Row>, ITypedView2, IOwnedDataSerializable
	{
		/// <summary>
		/// Each column field is filled either by InitClass, which creates the column, or by
		/// InitMembers, which looks it up by name; every row accessor relies on one of these having
		/// run.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnAssetTypeId;
		private DataColumn _columnPersonUnitId;
		private DataColumn _columnNumber;
		private DataColumn _columnComment;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field metadata for this view; both initialization paths rebuild it from the factory so
		/// it is never copied between instances.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// The static tables are shared by every instance of this type, so a change made through
		/// one instance is seen by all.
		/// </summary>
		private static Hashtable _customProperties;
		private static Hashtable _fieldsCustomProperties;
		/// <summary>
		/// Must match the number of columns created in InitClass, which is nine.
		/// </summary>
		private const int AmountOfFields = 9;
		#region Class Constructor
		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PersonAsset1TypedView()
		{
			// Runs once per AppDomain, before any instance exists, so the shared hashtables are
			// ready before the first constructor reads them.
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>CTor</summary> 
		public PersonAsset1TypedView():base("PersonAsset1")
		{
			// Creates the columns and the field metadata; the row accessors fail with null columns
			// if this step is skipped.
			InitClass();
		}

		/// <summary>CTor</summary>
		/// <param name="info">Serialization info</param>
		/// <param name="context">Serialization context</param>
		protected PersonAsset1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// When serialization is not optimized the columns come back inside the serialized
			// schema, so they are looked up by name instead of being created again.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}
		#endregion

		/// <summary>Gets the iteration count of the ITypedView interface.</summary>
		int ITypedView2.Count => base.Count;

		/// <summary>Returns the FieldsInfo object which describes the fields of this typed view.</summary>
		/// <returns>An IEntityFields2 object.</returns>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			// Holds the object built during initialization; returns null only when neither
			// InitClass nor InitMembers has run.
			return _fields;
		}
		/// <summary>Creates a new DataRow object.</summary>
		/// <returns>The newly created PersonAsset1Row.</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) { return new PersonAsset1Row(rowBuilder); }

		/// <summary>This method returns the CustomProperties hashtable which will be shared among all instances of this type.</summary>
		/// <value>Hashtable with string/hashtable key/value pairs, with the key the extender name, and the value a hashtable with string/object key/value pairs</value>
		public static Hashtable CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>Sets up all the custom property hashtables as well as the object dictionaries.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// 
			// *** IMPORTANT *** 
			// DO NOT PUT ANY LOGIC INVOLVING INSTANCE MEMBERS OF THIS CLASS BECAUSE THIS
			// METHOD IS CALLED FROM THE STATIC CTOR
			// **** DO NOT ADD ANY ADDITIONAL LOGIC          
			// 		
			_customProperties = new Hashtable();
			// Every field name gets its own empty table; Hashtable.Add throws on a duplicate key,
			// so each name may appear only once.
			_fieldsCustomProperties = new Hashtable();
			// The variable is reused, but each Add stores a new Hashtable, so the fields never
			// share one table.
			Hashtable customPropsFieldRelated;
			
			#pragma warning disable 612,618
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("Id", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("AssetTypeId", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("PersonUnitId", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("Number", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("Comment", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", customPropsFieldRelated);
			customPropsFieldRelated = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", customPropsFieldRelated);
			#pragma warning restore 612,618
		}
		
		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			#region Destill necessary objects from schema into member fields
			// Column names must match the ones InitMembers looks up, or the lookups there return
			// null.
			TableName = "PersonAsset1";
			// Each column is added to base.Columns with its CLR type, and the row casts rely on
			// that type, such as Int32 for Id.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns	);
			_columnAssetTypeId = GeneralUtils.CreateTypedDataTableColumn("AssetTypeId", @"AssetTypeId", typeof(System.Int32), base.Columns	);
			_columnPersonUnitId = GeneralUtils.CreateTypedDataTableColumn("PersonUnitId", @"PersonUnitId", typeof(System.Int32), base.Columns	);
			_columnNumber = GeneralUtils.CreateTypedDataTableColumn("Number", @"Number", typeof(System.String), base.Columns	);
			_columnComment = GeneralUtils.CreateTypedDataTableColumn("Comment", @"Comment", typeof(System.String), base.Columns	);
			// InsertDate and UpdateDate are typed as String, so the rows expose them as text.
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns	);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns	);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns	);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns	);
			#endregion
			// Built after the columns so the field metadata describes a table that is fully set
			// up.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonAsset1TypedView);
			// Called last so that handlers see every column and _fields already in place.
			OnInitialized();
		}

		/// <summary>Initializes the class members</summary>
		private void InitMembers()
		{
			#region Collect the column member fields from the schema
			// An indexer lookup that finds no column yields null, so a name mismatch only shows up
			// later, as a null column in a row accessor.
			_columnId = base.Columns["Id"];
			_columnAssetTypeId = base.Columns["AssetTypeId"];
			_columnPersonUnitId = base.Columns["PersonUnitId"];
			_columnNumber = base.Columns["Number"];
			_columnComment = base.Columns["Comment"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];
			#endregion
			// Not part of the copied schema, so it is recreated the same way InitClass creates it.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PersonAsset1TypedView);
		}
		/// <summary>This method returns the FieldsCustomProperties hashtable which will be shared among all instances of this type.</summary>
		/// <value>Hashtable with string/hashtable key/value pairs, where key is the fieldname, value is a hashtable with custom properties related to the field</value>
		public static Hashtable FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Creates a clone of this instance, including all data and settings.</summary>
		/// <returns>A clone of this instance.</returns>
		public override DataTable Clone()
		{
			// The base clone copies the columns but not the private fields that point to them.
			PersonAsset1TypedView toReturn = (PersonAsset1TypedView)base.Clone();
			// Without this step the clone's column fields would stay null and every row property
			// would fail.
			toReturn.InitMembers();
			return toReturn;
		}
		/// <summary>Creates a new instance of this typed DataView class. Is used by .NET.</summary>
		/// <returns>A new instance of the typed dataview.</returns>
		protected override DataTable CreateInstance()
		{
			// Returns a fully initialized instance, because the constructor calls InitClass.
			return new PersonAsset1TypedView();
		}

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per instance (not typed view type)</summary>
		/// <value>full hashtable</value>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// Returns the shared static table, not a copy for each instance.
			get { return PersonAsset1TypedView.CustomProperties;}
		}
		
		/// <summary>Gets the fields custom properties hashtable per instance (not typed view type)</summary>
		/// <value>full hashtable</value>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType
		{
			get { return PersonAsset1TypedView.FieldsCustomProperties;}
		}
		/// <summary> The Id property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn IdColumn
		{
			get { return _columnId; }
		}
		/// <summary> The AssetTypeId property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn AssetTypeIdColumn
		{
			get { return _columnAssetTypeId; }
		}
		/// <summary> The PersonUnitId property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn PersonUnitIdColumn
		{
			get { return _columnPersonUnitId; }
		}
		/// <summary> The Number property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn NumberColumn
		{
			get { return _columnNumber; }
		}
		/// <summary> The Comment property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn CommentColumn
		{
			get { return _columnComment; }
		}
		/// <summary> The InsertDate property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn InsertDateColumn
		{
			get { return _columnInsertDate; }
		}
		/// <summary> The InsertPersonId property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn InsertPersonIdColumn
		{
			get { return _columnInsertPersonId; }
		}
		/// <summary> The UpdateDate property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn UpdateDateColumn
		{
			get { return _columnUpdateDate; }
		}
		/// <summary> The UpdatePersonId property of the Typed View "PersonAsset1"<br/><br/></summary>
		internal DataColumn UpdatePersonIdColumn
		{
			get { return _columnUpdatePersonId; }
		}
		#endregion
	}
}
