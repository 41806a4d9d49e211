using System;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Collections;
using Zenrerix.DALAccess;

namespace Zenrerix.DALAccess.TypedViewClasses
{
    /// <summary>Typed view implementation for the ExtraTransaction1TypedView view. Contains strong typed rows and typed collections implementations.<br/><br/></summary>
	[Serializable, DesignerCategory("Code"), ToolboxItem(true), DesignTimeVisible(true)]
	public class ExtraTransaction1TypedView : TypedViewBase<ExtraTransaction1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		/// <summary>
		/// These column fields are filled either by InitClass, for new instances, or by
		/// InitMembers, for clones and deserialized instances. Every typed row reads through them.
		/// </summary>
		private DataColumn _columnId;
		private DataColumn _columnTransDate;
		private DataColumn _columnDepositAmount;
		private DataColumn _columnWithdrawAmount;
		private DataColumn _columnAccountId;
		private DataColumn _columnDescription;
		private DataColumn _columnRecMoneyId;
		private DataColumn _columnCostId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		/// <summary>
		/// Field metadata from EntityFieldsFactory, rebuilt in both InitClass and InitMembers.
		/// GetFieldsInfo hands out this same instance.
		/// </summary>
		private IEntityFields2 _fields;
		/// <summary>
		/// Static, so one table is shared by all instances of this view. It is built once by the
		/// static constructor.
		/// </summary>
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Matches the twelve columns created in InitClass and the twelve keys in
		/// SetupCustomPropertyHashtables. Adding a column means updating all three.
		/// </summary>
		private const int AmountOfFields = 12;
		#endregion

		#region Class Constants
		#endregion

		#region Static CustomPropertyHashtable initializer

		/// <summary>
		/// Runs once per AppDomain, before first use of the type. Because of this, the static
		/// hashtables are in place before any instance or static property reads them.
		/// </summary>
		static ExtraTransaction1TypedView()
		{
			SetupCustomPropertyHashtables();
		}
		#endregion

		#region Class Constructor
		/// <summary>Creates a new instance of the ExtraTransaction1TypedView class</summary>
		public ExtraTransaction1TypedView() : base("ExtraTransaction1")
		{
			// InitClass creates the columns and must run before any row is built. Without it,
			// NewRowFromBuilder would produce rows whose column references are null.
			InitClass();
		}

		/// <summary>Protected constructor for deserialization</summary>
		protected ExtraTransaction1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only with SerializationOptimization.None are the column fields rebound here, by
			// name, from the deserialized Columns collection. Under any other setting, this
			// constructor leaves them unset.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				// typed datatable, reconstruct members and references.
				InitMembers();
			}
		}

		/// <summary>Returns the fields object placed inside this typed view instance, filled with the metadata.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{ 
			// Returns the shared instance, not a copy. Changes made by a caller are seen by every
			// later caller on this view.
			return _fields;
		}
		#endregion


		#region Overriden Methods
		/// <summary>Builds a typed datarow</summary>		
		/// <param name="rowBuilder">The parameters for the typed row</param>
		protected override	DataRow NewRowFromBuilder(DataRowBuilder rowBuilder) 
		{
			// Overriding this is what makes every row of this table an ExtraTransaction1Row. The
			// row constructor relies on it, because it casts its table back to this type.
			return new ExtraTransaction1Row(rowBuilder);
		}
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
	private static void SetupCustomPropertyHashtables()
	{
		// The per-view table stays empty here. Only per-field entries are added below.
		_customProperties = new Hashtable();
		_fieldsCustomProperties = new Hashtable();

		// Each field gets its own new, empty Hashtable, so custom properties added to one field do
		// not show up on another.
		Hashtable fieldHashtable;
		fieldHashtable = new Hashtable();
		// Keys must be the exact column names used in InitClass. Hashtable.Add throws
		// ArgumentException on a duplicate key, which would fail the static constructor and make
		// the type unusable.
		_fieldsCustomProperties.Add("Id", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("TransDate", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("DepositAmount", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("WithdrawAmount", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("AccountId", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("Description", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
		fieldHashtable = new Hashtable();
		_fieldsCustomProperties.Add("CostId", fieldHashtable);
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
			// The column set is created in this exact order, which becomes the column ordinal
			// order in the DataTable. The names here are the keys InitMembers later looks up.
			this.TableName = "ExtraTransaction1";		
			// The first argument is the column name and the second is the caption. Both are the
			// same here. The given type is the type the row getters cast to, so changing it breaks
			// those casts.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), this.Columns);
			// TransDate is typed as String, like InsertDate and UpdateDate. The view itself does
			// no date conversion.
			_columnTransDate = GeneralUtils.CreateTypedDataTableColumn("TransDate", @"TransDate", typeof(System.String), this.Columns);
			// Deposit and withdrawal are separate Double columns, not one signed amount. Each row
			// reads them independently.
			_columnDepositAmount = GeneralUtils.CreateTypedDataTableColumn("DepositAmount", @"DepositAmount", typeof(System.Double), this.Columns);
			_columnWithdrawAmount = GeneralUtils.CreateTypedDataTableColumn("WithdrawAmount", @"WithdrawAmount", typeof(System.Double), this.Columns);
			_columnAccountId = GeneralUtils.CreateTypedDataTableColumn("AccountId", @"AccountId", typeof(System.Int32), this.Columns);
			_columnDescription = GeneralUtils.CreateTypedDataTableColumn("Description", @"Description", typeof(System.String), this.Columns);
			_columnRecMoneyId = GeneralUtils.CreateTypedDataTableColumn("RecMoneyId", @"RecMoneyId", typeof(System.Int32), this.Columns);
			_columnCostId = GeneralUtils.CreateTypedDataTableColumn("CostId", @"CostId", typeof(System.Int32), this.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), this.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), this.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), this.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), this.Columns);
			
			// Field metadata is created after the columns, so it matches the final schema.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExtraTransaction1TypedView);
			// Called last, once all columns and _fields are ready, so anything hooked into
			// initialization sees a complete table.
			OnInitialized();
		}

		/// <summary>Initializes the member members</summary>
		private void InitMembers()
		{
			// Looks columns up by name in the existing Columns collection rather than creating
			// them. A name that does not match InitClass leaves the field null, and row access
			// then fails.
			_columnId = base.Columns["Id"];
			_columnTransDate = base.Columns["TransDate"];
			_columnDepositAmount = base.Columns["DepositAmount"];
			_columnWithdrawAmount = base.Columns["WithdrawAmount"];
			_columnAccountId = base.Columns["AccountId"];
			_columnDescription = base.Columns["Description"];
			_columnRecMoneyId = base.Columns["RecMoneyId"];
			_columnCostId = base.Columns["CostId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			// Rebuilt rather than copied, so a clone or deserialized instance gets its own fields
			// object.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.ExtraTransaction1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies the schema but not this class's private column fields. InitMembers
			// rebinds them on the clone so its rows read the clone's own columns.
			ExtraTransaction1TypedView cloneToReturn = ((ExtraTransaction1TypedView)(base.Clone()));
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Goes through the public constructor, so any instance the DataTable machinery creates
			// this way runs InitClass and gets the full column set.
			return new ExtraTransaction1TypedView();
		}

		#region Custom Typed View Code
		/// <summary>Gets the custom properties hashtable per field which will be copied onto the fields collection object created.</summary>
		public static Hashtable CustomProperties
		{
			// Static, so this is the same Hashtable for every instance of the view.
			get { return _customProperties;}
		}

		/// <summary>Gets aggregate custom properties hashtable of type passed in per field which will be copied onto the fields collection object created.
		/// Keys are property name, value is property value. Will return the aggregate properties for the entity for the type passed in.
		/// Aggregates from base to sub. Properties in sub with same name as in base overwrite the one in base.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType
		{
			// No aggregation happens here. This returns the static table directly, so changes made
			// through it affect all instances.
			get { return CustomProperties; }
		}

		/// <summary>Gets the custom properties hashtable per field which will be copied onto the fields collection object created.</summary>
		public static Hashtable FieldsCustomProperties
		{
			// Keyed by column name. Each value is that field's own Hashtable, created in
			// SetupCustomPropertyHashtables.
			get{return _fieldsCustomProperties;}
		}

		/// <summary>Gets the custom properties hashtable for the fieldname specified specified. This properties will be copied to the IEntityField2 implementation for this field.</summary>
		/// Keys are property name, value is property value. Will return the aggregate custom properties of the Type of this instance and the field name passed in. 
		/// Aggregates from base to sub, properties in sub with same name as in base overwrite the one in base.
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties; } }

		/// <summary>Gets the DataColumn object for field Id in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn IdColumn
		{
			// Internal, so only code in this assembly, such as ExtraTransaction1Row, gets at the
			// column objects directly.
			get	{ return _columnId;}
		}
	
		/// <summary>Gets the DataColumn object for field TransDate in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn TransDateColumn
		{
			get	{ return _columnTransDate;}
		}
	
		/// <summary>Gets the DataColumn object for field DepositAmount in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn DepositAmountColumn
		{
			get	{ return _columnDepositAmount;}
		}
	
		/// <summary>Gets the DataColumn object for field WithdrawAmount in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn WithdrawAmountColumn
		{
			get	{ return _columnWithdrawAmount;}
		}
	
		/// <summary>Gets the DataColumn object for field AccountId in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn AccountIdColumn
		{
			get	{ return _columnAccountId;}
		}
	
		/// <summary>Gets the DataColumn object for field Description in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn DescriptionColumn
		{
			get	{ return _columnDescription;}
		}
	
		/// <summary>Gets the DataColumn object for field RecMoneyId in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn RecMoneyIdColumn
		{
			get	{ return _columnRecMoneyId;}
		}
	
		/// <summary>Gets the DataColumn object for field CostId in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn CostIdColumn
		{
			get	{ return _columnCostId;}
		}
	
		/// <summary>Gets the DataColumn object for field InsertDate in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn InsertDateColumn
		{
			get	{ return _columnInsertDate;}
		}
	
		/// <summary>Gets the DataColumn object for field InsertPersonId in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn InsertPersonIdColumn
		{
			get	{ return _columnInsertPersonId;}
		}
	
		/// <summary>Gets the DataColumn object for field UpdateDate in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn UpdateDateColumn
		{
			get	{ return _columnUpdateDate;}
		}
	
		/// <summary>Gets the DataColumn object for field UpdatePersonId in table ExtraTransaction1. Added for databinding purposes.</summary>
		internal DataColumn UpdatePersonIdColumn
		{
			get	{ return _columnUpdatePersonId;}
		}
		/// <summary>
		/// Explicit interface member that hands the base table's Count to ITypedView2.
		/// </summary>
		int ITypedView2.Count => base.Count;
		#endregion
	}
}
