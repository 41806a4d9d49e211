using System;
using System.Data;
using System.Runtime.Serialization;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Collections;
using System.Xml.Serialization;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed view of type 'PenaltyRecordingTimeType1'</summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class PenaltyRecordingTimeType1TypedView : TypedViewBase<PenaltyRecordingTimeType1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Member variables
		private DataColumn _columnId;
		private DataColumn _columnTitle;


		private IEntityFields2 _fields;

		/// <summary>
		/// Static, so all instances of this view share one set of custom property tables, filled
		/// once by the static constructor.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;

		/// <summary>
		/// Matches the two columns set up below, Id and Title; change it together with them.
		/// </summary>
		private const int AmountOfFields = 2;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PenaltyRecordingTimeType1TypedView()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public PenaltyRecordingTimeType1TypedView():base("PenaltyRecordingTimeType1")
		{
			InitClass();
		}
		
		/// <summary>Protected CTor for deserialization</summary>
		protected PenaltyRecordingTimeType1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With optimized serialization the column references come back through the owned-data
			// path; only here must they be looked up again by name.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// Without optimized serialization the column member references are not restored, so set them up here.
				InitMembers();
			}
		}
		
		/// <summary>Gets the fields info of this typed view</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}		

		/// <summary>Creates a new, empty row</summary>
		/// <param name="rowBuilder">Supplied by ADO.NET</param>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// Every row this view creates is a PenaltyRecordingTimeType1Row, which is what lets
			// the row's constructor cast its Table back to this view.
			return new PenaltyRecordingTimeType1Row(rowBuilder);
		}
		
		/// <summary>Initializes hashtables for the typed view type and typed view field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();

			Hashtable fieldHashtable;
			fieldHashtable = new Hashtable();
			// One empty hashtable per field, keyed by the field's name; both keys must match the
			// column names used in InitClass.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Hashtable();
			_fieldsCustomProperties.Add("Title", fieldHashtable);

		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Table setup
			TableName = "PenaltyRecordingTimeType1";
			
			// Column setup
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Byte), this.Columns);
			// Id is declared as Byte, so values must fit 0 to 255; the row type reads it back with
			// a Byte cast.
			_columnTitle = GeneralUtils.CreateTypedDataTableColumn("Title", @"Title", typeof(System.String), this.Columns);
			// The field info is built after the columns, then OnInitialized runs last so it sees a
			// fully set-up table.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyRecordingTimeType1TypedView);
			OnInitialized();
		}

		/// <summary>Initializes the member collections and helpers.</summary>
		private void InitMembers()
		{
			// Column setup
			_columnId = this.Columns["Id"];
			// Looked up by name, so these names must stay in step with the ones given when the
			// columns are created.
			_columnTitle = this.Columns["Title"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyRecordingTimeType1TypedView);
		}
		
		/// <summary>Clones this instance</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone() 
		{
			// The base clone copies the schema but not these private column references, so
			// InitMembers has to run on the copy before it is used.
			PenaltyRecordingTimeType1TypedView cloneToReturn = (PenaltyRecordingTimeType1TypedView)base.Clone();
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>returns a new instance of the DataTable class.</returns>
		protected override System.Data.DataTable CreateInstance() 
		{
			// Must return this type, not a plain DataTable, so the copies ADO.NET makes keep the
			// typed columns and row factory.
			return new PenaltyRecordingTimeType1TypedView();
		}
		
		#region Class Property Declarations
		/// <summary>Returns the hashtable with the custom properties for this TypedView type.</summary>
		public static System.Collections.Hashtable CustomProperties 
		{
			get { return _customProperties;}
		}

		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView type.</summary>
		public static System.Collections.Hashtable FieldsCustomProperties 
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>Returns the hashtable with the custom properties for this TypedView instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable CustomPropertiesOfType 
		{
			// These instance properties only hand back the shared static tables, so a change
			// through any instance affects every instance.
			get { return CustomProperties;}
		}

		/// <summary>Returns the hashtable with the custom properties for the fields of this TypedView instance.</summary>
		[Browsable(false)]
		public virtual System.Collections.Hashtable FieldsCustomPropertiesOfType 
		{
			get { return FieldsCustomProperties;}
		}
		
		/// <summary>Represents the column mapping onto the field Id in the TypedView TypedView.<br/><br/></summary>
		internal DataColumn IdColumn
		{
			get { return _columnId; }
		}
		/// <summary>Represents the column mapping onto the field Title in the TypedView TypedView.<br/><br/></summary>
		internal DataColumn TitleColumn
		{
			get { return _columnTitle; }
		}
		#endregion
		/// <summary>
		/// Explicit implementation so the interface's Count uses the count this class already
		/// exposes.
		/// </summary>
		int ITypedView2.Count { get => Count; }
	}
}
