using System;
using System.Collections;
using System.Data;
using System.Runtime.Serialization;
using System.Security.Permissions;
using System.ComponentModel;
using System.Xml.Serialization;
using System.Linq.Expressions;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datatable for the view 'PenaltyProfileForDuesTypeAndKindInGroup1'.<br/><br/></summary>
	[Serializable, ToolboxItem(true), DesignTimeVisible(true), DesignerCategory("Code")]
	public class PenaltyProfileForDuesTypeAndKindInGroup1TypedView : TypedViewBase<PenaltyProfileForDuesTypeAndKindInGroup1Row>, ITypedView2, IOwnedDataSerializable
	{
		#region Class Member Declarations
		private DataColumn _columnId;
		private DataColumn _columnActive;
		private DataColumn _columnPenaltyProfileId;
		private DataColumn _columnDuesTypeId;
		private DataColumn _columnDuesKindId;
		private DataColumn _columnGroupId;
		private DataColumn _columnInsertDate;
		private DataColumn _columnInsertPersonId;
		private DataColumn _columnUpdateDate;
		private DataColumn _columnUpdatePersonId;
		private IEntityFields2 _fields;
		private static Hashtable	_customProperties;
		private static Hashtable	_fieldsCustomProperties;
		/// <summary>
		/// Must equal the number of column fields declared above and the number of entries added in
		/// SetupCustomPropertyHashtables.
		/// </summary>
		private const int AmountOfFields = 10;
		#endregion

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PenaltyProfileForDuesTypeAndKindInGroup1TypedView()
		{
			// Runs once per type, so the static hashtables are shared by every instance and every
			// clone.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public PenaltyProfileForDuesTypeAndKindInGroup1TypedView() : base("PenaltyProfileForDuesTypeAndKindInGroup1")
		{
			InitClass();
		}

		/// <summary>Deserialization constructor</summary>
		protected PenaltyProfileForDuesTypeAndKindInGroup1TypedView(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With serialization optimization on, the columns are not looked up here, so the
			// column fields stay null until InitMembers runs some other way.
			if(SerializationHelper.Optimization == SerializationOptimization.None)
			{
				InitMembers();
			}
		}

		/// <summary>Gets fields info object.</summary>
		public virtual IEntityFields2 GetFieldsInfo()
		{
			return _fields;
		}
		
		/// <summary>Creates an instance of the typed datarow representing this typed datatable</summary>
		/// <returns>A new instance of the typed datarow</returns>
		protected override DataRow NewRowFromBuilder(DataRowBuilder rowBuilder)
		{
			// This override makes every new row in the table a
			// PenaltyProfileForDuesTypeAndKindInGroup1Row.
			return new PenaltyProfileForDuesTypeAndKindInGroup1Row(rowBuilder);
		}

		/// <summary>Setups the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Hashtable();
			_fieldsCustomProperties = new Hashtable();
			Hashtable tmp;
			tmp = new Hashtable();
			// Each key must match a column name created in InitClass; Hashtable.Add throws on a
			// duplicate key.
			_fieldsCustomProperties.Add("Id", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("Active", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("PenaltyProfileId", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("DuesTypeId", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("DuesKindId", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("GroupId", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("InsertDate", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("InsertPersonId", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("UpdateDate", tmp);
			tmp = new Hashtable();
			_fieldsCustomProperties.Add("UpdatePersonId", tmp);
		}

		/// <summary>Initializes the class members</summary>
		protected override void InitClass()
		{
			// Columns are created in this order, and that order fixes their positions in the
			// table.
			TableName = "PenaltyProfileForDuesTypeAndKindInGroup1";
			// The first argument is the column name that InitMembers later uses to look the column
			// up, so the two lists must stay in step.
			_columnId = GeneralUtils.CreateTypedDataTableColumn("Id", @"Id", typeof(System.Int32), base.Columns);
			_columnActive = GeneralUtils.CreateTypedDataTableColumn("Active", @"Active", typeof(System.Boolean), base.Columns);
			_columnPenaltyProfileId = GeneralUtils.CreateTypedDataTableColumn("PenaltyProfileId", @"PenaltyProfileId", typeof(System.Int32), base.Columns);
			_columnDuesTypeId = GeneralUtils.CreateTypedDataTableColumn("DuesTypeId", @"DuesTypeId", typeof(System.Int32), base.Columns);
			_columnDuesKindId = GeneralUtils.CreateTypedDataTableColumn("DuesKindId", @"DuesKindId", typeof(System.Int32), base.Columns);
			_columnGroupId = GeneralUtils.CreateTypedDataTableColumn("GroupId", @"GroupId", typeof(System.Int32), base.Columns);
			_columnInsertDate = GeneralUtils.CreateTypedDataTableColumn("InsertDate", @"InsertDate", typeof(System.String), base.Columns);
			_columnInsertPersonId = GeneralUtils.CreateTypedDataTableColumn("InsertPersonId", @"InsertPersonId", typeof(System.Int32), base.Columns);
			_columnUpdateDate = GeneralUtils.CreateTypedDataTableColumn("UpdateDate", @"UpdateDate", typeof(System.String), base.Columns);
			_columnUpdatePersonId = GeneralUtils.CreateTypedDataTableColumn("UpdatePersonId", @"UpdatePersonId", typeof(System.Int32), base.Columns);

			// The fields object is separate from the DataColumns; both describe the same view.
			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyProfileForDuesTypeAndKindInGroup1TypedView);
			// Called last, after every column and the fields object exist.
			OnInitialized();
		}

		/// <summary>Initializes the member variables of the class.</summary>
		private void InitMembers()
		{
			// A name lookup returns null when a column is missing, and that null is only noticed
			// when a row accessor uses it.
			_columnId = base.Columns["Id"];
			_columnActive = base.Columns["Active"];
			_columnPenaltyProfileId = base.Columns["PenaltyProfileId"];
			_columnDuesTypeId = base.Columns["DuesTypeId"];
			_columnDuesKindId = base.Columns["DuesKindId"];
			_columnGroupId = base.Columns["GroupId"];
			_columnInsertDate = base.Columns["InsertDate"];
			_columnInsertPersonId = base.Columns["InsertPersonId"];
			_columnUpdateDate = base.Columns["UpdateDate"];
			_columnUpdatePersonId = base.Columns["UpdatePersonId"];

			_fields = EntityFieldsFactory.CreateTypedViewEntityFieldsObject(TypedViewType.PenaltyProfileForDuesTypeAndKindInGroup1TypedView);
		}

		/// <summary>Clones this instance.</summary>
		/// <returns>A clone of this instance</returns>
		public override DataTable Clone()
		{
			// base.Clone copies the schema but not these cached column references, so they have to
			// be bound again.
			PenaltyProfileForDuesTypeAndKindInGroup1TypedView cloneToReturn = (PenaltyProfileForDuesTypeAndKindInGroup1TypedView)base.Clone();
			// Without this, the cloned table's column fields would stay null.
			cloneToReturn.InitMembers();
			return cloneToReturn;
		}

		/// <summary>Creates a new instance of the DataTable class.</summary>
		/// <returns>a new instance of a datatable with this schema.</returns>
		protected override DataTable CreateInstance()
		{
			// Building through the public constructor runs InitClass, so the new table gets the
			// full column set.
			return new PenaltyProfileForDuesTypeAndKindInGroup1TypedView();
		}

		#region Class Property Declarations
		/// <summary>Gets the custom properties hashtable per Type instance.</summary>
		public static Hashtable CustomProperties { get { return _customProperties;} }

		/// <summary>Gets the custom properties hashtable per Type instance.</summary>
		[Browsable(false)]
		public virtual Hashtable CustomPropertiesOfType { get { return CustomProperties; } }

		/// <summary>Gets the custom properties hashtable per field per Type instance.</summary>
		public static Hashtable FieldsCustomProperties { get { return _fieldsCustomProperties;} }

		/// <summary>Gets the custom properties hashtable per field per Type instance.</summary>
		[Browsable(false)]
		public virtual Hashtable FieldsCustomPropertiesOfType { get { return FieldsCustomProperties; } }

		/// <summary>Returns the column object belonging to the TypedView field Id</summary>
		internal DataColumn IdColumn { get { return _columnId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field Active</summary>
		internal DataColumn ActiveColumn { get { return _columnActive;}}
				
		/// <summary>Returns the column object belonging to the TypedView field PenaltyProfileId</summary>
		internal DataColumn PenaltyProfileIdColumn { get { return _columnPenaltyProfileId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field DuesTypeId</summary>
		internal DataColumn DuesTypeIdColumn { get { return _columnDuesTypeId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field DuesKindId</summary>
		internal DataColumn DuesKindIdColumn { get { return _columnDuesKindId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field GroupId</summary>
		internal DataColumn GroupIdColumn { get { return _columnGroupId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field InsertDate</summary>
		internal DataColumn InsertDateColumn { get { return _columnInsertDate;}}
				
		/// <summary>Returns the column object belonging to the TypedView field InsertPersonId</summary>
		internal DataColumn InsertPersonIdColumn { get { return _columnInsertPersonId;}}
				
		/// <summary>Returns the column object belonging to the TypedView field UpdateDate</summary>
		internal DataColumn UpdateDateColumn { get { return _columnUpdateDate;}}
				
		/// <summary>Returns the column object belonging to the TypedView field UpdatePersonId</summary>
		internal DataColumn UpdatePersonIdColumn { get { return _columnUpdatePersonId;}}
				
		/// <summary>
		/// Explicit implementation so the interface count reads straight from the base table.
		/// </summary>
		int ITypedView2.Count { get { return base.Count; } }
		#endregion
	}
}
