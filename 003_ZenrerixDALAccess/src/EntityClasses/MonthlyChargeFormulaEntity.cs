#pragma warning disable 1591

using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;

using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>
	/// Entity class which represents the entity 'MonthlyChargeFormula'.
	/// </summary>
	[Serializable]
	public class MonthlyChargeFormulaEntity : CommonEntityBase
		
	{
		/// <summary>
		/// Shared by every MonthlyChargeFormulaEntity and filled once by the static constructor,
		/// with one empty inner table per mapped field name. The entity only stores the formula
		/// settings: Bit switches paired with Float amounts. Nothing in it applies them.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Initializes the <see cref="MonthlyChargeFormulaEntity"/> class.</summary>
		static MonthlyChargeFormulaEntity()
		{
			// Runs once, before the type is first used, so the property tables are never null when
			// read through this class.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public MonthlyChargeFormulaEntity():base("MonthlyChargeFormulaEntity")
		{
			// With null fields, InitClassEmpty builds fresh fields with CreateFields. Every Bit
			// switch then reads false until it is set.
			InitClassEmpty(null, null);
		}

		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the Fields property.</param>
		public MonthlyChargeFormulaEntity(IEntityFields2 fields):base("MonthlyChargeFormulaEntity")
		{
			// A null argument behaves like the parameterless constructor.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this MonthlyChargeFormulaEntity</param>
		public MonthlyChargeFormulaEntity(IValidator validator):base("MonthlyChargeFormulaEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary> CTor</summary>
		/// <param name="id">Primary key value.</param>
		public MonthlyChargeFormulaEntity(System.Int32 id):base("MonthlyChargeFormulaEntity")
		{
			// Fields must exist before Id is written, so initialisation comes first. Only the key
			// is set; no row is read.
			InitClassEmpty(null, null);
			Id = id;
		}
		
		/// <summary> CTor</summary>
		/// <param name="id">Primary key value.</param>
		/// <param name="validator">The custom validator object for this MonthlyChargeFormulaEntity</param>
		public MonthlyChargeFormulaEntity(System.Int32 id, IValidator validator):base("MonthlyChargeFormulaEntity")
		{
			InitClassEmpty(validator, null);
			Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected MonthlyChargeFormulaEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// The fixup runs only when the optimisation is not Fast. Otherwise the state left by
			// the base constructor is used unchanged.
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <remarks>Used by prefetch path logic.</remarks>
		/// <param name="propertyName">Name of the property.</param>
		/// <param name="entity">Entity to set as an related entity</param>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			// No related properties are declared, so every name goes to the
			// OnSetRelatedEntityProperty hook.
			switch(propertyName)
			{
				default:
				OnSetRelatedEntityProperty(propertyName, entity);
				break;
			}
		}
		
		/// <summary> Gets the relations collection with which the specified fieldname is involved, all relations of the fields are returned</summary>
		/// <param name="fieldName">Name of the fieldname for which the relation is requested.</param>
		/// <returns>Collection with all relations for that fieldname, or an empty collection if fieldname is unknown or no relations are available.</returns>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}
	
		/// <summary> Gets the relations collection with which the specified fieldname is involved, all relations of the fields are returned</summary>
		/// <param name="fieldName">Name of the fieldname for which the relation is requested.</param>
		/// <returns>Collection with all relations for that fieldname, or an empty collection if fieldname is unknown or no relations are available</returns>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			// Any name, GroupId included, gets a new empty collection and never null. GroupId is a
			// plain value here with no relation behind it, so a group has to be fetched by that
			// value separately.
			switch(fieldName)
			{
				default:
					return new RelationCollection();
			}
		}
		
		/// <summary>Determines whether the related entity property with the name passed in represents a collection</summary>
		/// <param name="propertyName">Name of the related entity property to check</param>
		/// <returns>True if the related entity is a collection, false otherwise</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			switch (propertyName)
			{
				
				default: 
					return base.CheckOneWayRelations(propertyName);
			}
		}
		
		/// <summary>Sets the internal parameter related to the fieldname passed to the related entity specified.</summary>
		/// <param name="relatedEntity">Entity to set as a related entity.</param>
		/// <param name="fieldName">Name of the field which is mapped onto a property in a related entity.</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			// There is nothing to set for any field name, so the call has no effect.
			switch(fieldName)
			{
				default:
					break;
			}
		}
		
		/// <summary>Unsets the internal parameter related to the fieldname passed if it is set to the entity specified.</summary>
		/// <param name="relatedEntity">Entity to unset as a related entity.</param>
		/// <param name="fieldName">Name of the field which is mapped onto a property in a related entity.</param>
		/// <param name="signalRelatedEntityManyToOne">if set to true the many-to-one related entity (if set) will get a 'cascaded' notification of the unset action.</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			// There is nothing to unset for any field name.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Gets a collection of related entities referenced by this entity which depend on this entity (this entity is the PK side of their FK fields). These entities will have to be persisted after this entity during a recursive save.</summary>
		/// <returns>Collection with 0 or more IEntity objects, referenced by this entity</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			// Always empty, so no entity is saved after this one in a recursive save.
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}


		/// <summary>Gets a collection of related entities referenced by this entity which this entity depends on (the FK fields of this entity point to the PK fields of the related entities). These entities will have to be persisted before this entity during a recursive save.</summary>
		/// <returns>Collection with 0 or more IEntity objects, referenced by this entity</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			// Always empty, GroupId included, so saving a formula does not save a group along with
			// it.
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a collection of related entity collections which store related entities with an FK field pointing to this entity</summary>
		/// <returns>Collection with 0 or more IEntityCollection2 objects, which store entities referencing to this entity</returns>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

		/// <summary>Writes this entity's data for serialization.</summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			// The empty branch adds nothing in either mode; all serialized state comes from the
			// base call.
			if (SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
			}
			base.GetObjectData(info, context);
		}
		/// <summary>Returns all EntityRelation objects that are defined to relate this entity with other entities.</summary>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// A new relations object is built on every call.
			return new MonthlyChargeFormulaRelations().GetAllRelations();
		}
			
		/// <summary>Creates a new instance of the factory related to this entity</summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(MonthlyChargeFormulaEntityFactory));
		}
		/// <summary> Adds the member collections to the collections queue for recursive fetches into related entities.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}
		
		/// <summary> Gets the member collections from the collections queue for recursive fetches into related entities. Only member collections which have to be refetched for this entity are considered for usage.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Determines whether this entity has populated member entity collections</summary>
		/// <returns>true if populated elements are present in this entity's members</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			// The false stands for this entity's own collections, of which there are none.
			return false || base.HasPopulatedMemberEntityCollections();
		}
		
		/// <summary>Fills the queue with member collections. Recursively fills sub member collections to enable a recursive fetch</summary>
		/// <param name="collectionsQueue">The collections queue to fill.</param>
		/// <param name="requiredQueue">The corresponding required queue to fill</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}	
				
		/// <summary>Returns a dictionary with the prefetch path elements currently set for usage when fetching the referenced related entities.</summary>
		/// <returns>A dictionary with prefetch path elements.</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}
		
		/// <summary>Initializes the class members</summary>
		private void InitClassMembers()
		{
			// Injection runs before OnInitClassMembersComplete, so the hook sees injected members.
			PerformDependencyInjection();

			OnInitClassMembersComplete();
		}
		
		/// <summary>Initializes the hashtables for the entity type and entity field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Keys must match the 32 mapped field names exactly. A duplicate key makes Add throw
			// inside the static constructor, after which the type cannot be used at all and fails
			// with a TypeInitializationException.
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			_fieldsCustomProperties.Add("AddingUnitCodeToMonthlyChargeAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("ConstantChargeAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("ConstantChargeOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("EmptyUnitsChargeConstantAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("EmptyUnitsChargeOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("EmptyUnitsChargePerMeterAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyFloorCoefficient", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyMeter", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedAmountMultiplyNumberOfPeople", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedAmountPerFloor", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("FloorBasedOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("GroupId", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("Id", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertDate", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertPersonId", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("MeterBasedAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("MeterBasedCalculateForMinAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("MeterBasedCalculateForMinOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("MeterBasedOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("NumberOfPeopleBasedAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("NumberOfPeopleBasedCalculateForMinNumber", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("NumberOfPeopleBasedCalculateForMinOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("NumberOfPeopleBasedOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("Rounding", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("RoundingAmount", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UnitPortionOfCostsBasedOnCurrentMonth", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UnitPortionOfCostsBasedOnPastMonth", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UnitPortionOfCostsOn", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdateDate", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdatePersonId", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UseSpecifiedChargeAmountForUnits", new Dictionary<string, string>());

		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this MonthlyChargeFormulaEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			// The order matters. OnInitializing sees no fields yet. Fields must exist before
			// InitClassMembers and before a constructor writes Id. OnInitialized runs on a fully
			// built entity.
			OnInitializing();
			Fields = fields ?? CreateFields();
			Validator = validator;
			InitClassMembers();
			

			OnInitialized();
		}

		#region Included Code

		#endregion
	
		/// <summary>Gets the singleton of the
		/// <see cref="Zenrerix.DALAccess.RelationClasses.MonthlyChargeFormulaRelations"/> 
		/// to use.</summary>
		public static MonthlyChargeFormulaRelations Relations { get { return new MonthlyChargeFormulaRelations(); } }
		
		/// <summary>Gets the custom properties for this entity type</summary>
		public static new Dictionary<string, string> CustomProperties {	get { return _customProperties;}}

		/// <summary>Gets the custom properties for this entity type</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType { get { return CustomProperties; } }

		/// <summary>Gets the  hashtable of hashtables per field for custom properties for this entity type</summary>
		public static new Dictionary<string, Dictionary<string, string>> FieldsCustomProperties { get { return _fieldsCustomProperties;}}

		/// <summary>Gets the hashtable of hashtables per field for custom properties for this entity type</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType { get { return FieldsCustomProperties; } }
		
		/// <summary> Gets or sets the AddingUnitCodeToMonthlyChargeAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."AddingUnitCodeToMonthlyChargeAmount".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean AddingUnitCodeToMonthlyChargeAmount
		{
			// Bit columns use the true flag, so a null in the database reads as false instead of
			// failing the cast to Boolean.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.AddingUnitCodeToMonthlyChargeAmount, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.AddingUnitCodeToMonthlyChargeAmount, value); }
		}

		/// <summary> Gets or sets the ConstantChargeAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."ConstantChargeAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> ConstantChargeAmount
		{
			// Float(53) is a double, not a decimal: 0.1 + 0.2 gives 0.30000000000000004, so totals
			// and comparisons carry binary rounding. The false flag keeps null, and null is
			// distinct from 0.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.ConstantChargeAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.ConstantChargeAmount, value); }
		}

		/// <summary> Gets or sets the ConstantChargeOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."ConstantChargeOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean ConstantChargeOn
		{
			// This switch and ConstantChargeAmount are independent columns. The entity does not
			// require the amount when the switch is true, so readers must handle a null amount.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.ConstantChargeOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.ConstantChargeOn, value); }
		}

		/// <summary> Gets or sets the EmptyUnitsChargeConstantAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."EmptyUnitsChargeConstantAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> EmptyUnitsChargeConstantAmount
		{
			// Null is kept as null, so a reader that needs a number has to choose its own
			// fallback.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeConstantAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeConstantAmount, value); }
		}

		/// <summary> Gets or sets the EmptyUnitsChargeOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."EmptyUnitsChargeOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean EmptyUnitsChargeOn
		{
			// Independent of both empty-unit amounts. Nothing here makes the constant and
			// per-meter amounts exclusive, so both may be set at once.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargeOn, value); }
		}

		/// <summary> Gets or sets the EmptyUnitsChargePerMeterAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."EmptyUnitsChargePerMeterAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> EmptyUnitsChargePerMeterAmount
		{
			// A double like the other amounts; null and 0 are distinct values.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargePerMeterAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.EmptyUnitsChargePerMeterAmount, value); }
		}

		/// <summary> Gets or sets the FloorBasedAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> FloorBasedAmount
		{
			// A double that is null when unset, which is distinct from 0.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmount, value); }
		}

		/// <summary> Gets or sets the FloorBasedAmountMultiplyFloorCoefficient field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedAmountMultiplyFloorCoefficient".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean FloorBasedAmountMultiplyFloorCoefficient
		{
			// The multiply and per-floor switches are separate Bit columns, and the entity does
			// not stop more than one of them from being true at the same time.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyFloorCoefficient, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyFloorCoefficient, value); }
		}

		/// <summary> Gets or sets the FloorBasedAmountMultiplyMeter field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedAmountMultiplyMeter".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean FloorBasedAmountMultiplyMeter
		{
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyMeter, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyMeter, value); }
		}

		/// <summary> Gets or sets the FloorBasedAmountMultiplyNumberOfPeople field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedAmountMultiplyNumberOfPeople".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean FloorBasedAmountMultiplyNumberOfPeople
		{
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyNumberOfPeople, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountMultiplyNumberOfPeople, value); }
		}

		/// <summary> Gets or sets the FloorBasedAmountPerFloor field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedAmountPerFloor".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean FloorBasedAmountPerFloor
		{
			// Reads false when the column is null.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountPerFloor, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedAmountPerFloor, value); }
		}

		/// <summary> Gets or sets the FloorBasedOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."FloorBasedOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean FloorBasedOn
		{
			// A true switch does not guarantee that FloorBasedAmount is set.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.FloorBasedOn, value); }
		}

		/// <summary> Gets or sets the GroupId field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."GroupId".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> GroupId
		{
			// Nullable with the false flag, so a formula may belong to no group, and this then
			// reads null rather than 0.
			get	{ return (Nullable<System.Int32>)GetValue((int)MonthlyChargeFormulaFieldIndex.GroupId, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.GroupId, value); }
		}

		/// <summary> Gets or sets the Id field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."Id".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual System.Int32 Id
		{
			// The true flag turns a null key into 0 on a new, unsaved entity.
			get	{ return (System.Int32)GetValue((int)MonthlyChargeFormulaFieldIndex.Id, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.Id, value); }
		}

		/// <summary> Gets or sets the InsertDate field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): NChar, 0, 0, 24.</remarks>
		public virtual System.String InsertDate
		{
			// Text in a fixed 24-character NChar column. Shorter values come back padded with
			// trailing spaces, so compare trimmed values.
			get	{ return (System.String)GetValue((int)MonthlyChargeFormulaFieldIndex.InsertDate, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.InsertDate, value); }
		}

		/// <summary> Gets or sets the InsertPersonId field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			// Null when no creator is recorded.
			get	{ return (Nullable<System.Int32>)GetValue((int)MonthlyChargeFormulaFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.InsertPersonId, value); }
		}

		/// <summary> Gets or sets the MeterBasedAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."MeterBasedAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> MeterBasedAmount
		{
			// A double; null is kept and is distinct from 0.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedAmount, value); }
		}

		/// <summary> Gets or sets the MeterBasedCalculateForMinAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."MeterBasedCalculateForMinAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> MeterBasedCalculateForMinAmount
		{
			// Held as a double, while the matching people minimum is an Int, so the two minimums
			// are not of the same type.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinAmount, value); }
		}

		/// <summary> Gets or sets the MeterBasedCalculateForMinOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."MeterBasedCalculateForMinOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean MeterBasedCalculateForMinOn
		{
			// This switch and MeterBasedCalculateForMinAmount are independent columns, so readers
			// must handle a true switch alongside a null amount.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedCalculateForMinOn, value); }
		}

		/// <summary> Gets or sets the MeterBasedOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."MeterBasedOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean MeterBasedOn
		{
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.MeterBasedOn, value); }
		}

		/// <summary> Gets or sets the NumberOfPeopleBasedAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."NumberOfPeopleBasedAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> NumberOfPeopleBasedAmount
		{
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedAmount, value); }
		}

		/// <summary> Gets or sets the NumberOfPeopleBasedCalculateForMinNumber field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."NumberOfPeopleBasedCalculateForMinNumber".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> NumberOfPeopleBasedCalculateForMinNumber
		{
			// An Int column, unlike the Float meter minimum. It reads null when unset.
			get	{ return (Nullable<System.Int32>)GetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinNumber, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinNumber, value); }
		}

		/// <summary> Gets or sets the NumberOfPeopleBasedCalculateForMinOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."NumberOfPeopleBasedCalculateForMinOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean NumberOfPeopleBasedCalculateForMinOn
		{
			// Independent of NumberOfPeopleBasedCalculateForMinNumber, so a true switch does not
			// guarantee the number is set.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedCalculateForMinOn, value); }
		}

		/// <summary> Gets or sets the NumberOfPeopleBasedOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."NumberOfPeopleBasedOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean NumberOfPeopleBasedOn
		{
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.NumberOfPeopleBasedOn, value); }
		}

		/// <summary> Gets or sets the Rounding field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."Rounding".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean Rounding
		{
			// Rounding and RoundingAmount are separate columns, and the switch does not require
			// RoundingAmount to be set.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.Rounding, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.Rounding, value); }
		}

		/// <summary> Gets or sets the RoundingAmount field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."RoundingAmount".<br/>Table field type characteristics (type, precision, scale, length): Float, 53, 0, 0.</remarks>
		public virtual Nullable<System.Double> RoundingAmount
		{
			// A double, so a value such as 0.1 is not stored exactly in binary and derived totals
			// can carry small differences.
			get	{ return (Nullable<System.Double>)GetValue((int)MonthlyChargeFormulaFieldIndex.RoundingAmount, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.RoundingAmount, value); }
		}

		/// <summary> Gets or sets the UnitPortionOfCostsBasedOnCurrentMonth field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UnitPortionOfCostsBasedOnCurrentMonth".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean UnitPortionOfCostsBasedOnCurrentMonth
		{
			// CurrentMonth and PastMonth are separate Bit columns. Nothing here makes them
			// exclusive, so both may be true, or neither.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnCurrentMonth, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnCurrentMonth, value); }
		}

		/// <summary> Gets or sets the UnitPortionOfCostsBasedOnPastMonth field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UnitPortionOfCostsBasedOnPastMonth".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean UnitPortionOfCostsBasedOnPastMonth
		{
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnPastMonth, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsBasedOnPastMonth, value); }
		}

		/// <summary> Gets or sets the UnitPortionOfCostsOn field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UnitPortionOfCostsOn".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean UnitPortionOfCostsOn
		{
			// Reads false when the column is null, like every Bit switch here.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsOn, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UnitPortionOfCostsOn, value); }
		}

		/// <summary> Gets or sets the UpdateDate field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): NChar, 0, 0, 24.</remarks>
		public virtual System.String UpdateDate
		{
			// Same fixed 24-character text format as InsertDate.
			get	{ return (System.String)GetValue((int)MonthlyChargeFormulaFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UpdateDate, value); }
		}

		/// <summary> Gets or sets the UpdatePersonId field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			// Null when no updater is recorded.
			get	{ return (Nullable<System.Int32>)GetValue((int)MonthlyChargeFormulaFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UpdatePersonId, value); }
		}

		/// <summary> Gets or sets the UseSpecifiedChargeAmountForUnits field. </summary>
		/// <remarks>Mapped on  table field: "MonthlyChargeFormula"."UseSpecifiedChargeAmountForUnits".<br/>Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.</remarks>
		public virtual System.Boolean UseSpecifiedChargeAmountForUnits
		{
			// A Bit column, so null reads as false.
			get	{ return (System.Boolean)GetValue((int)MonthlyChargeFormulaFieldIndex.UseSpecifiedChargeAmountForUnits, true); }
			set	{ SetValue((int)MonthlyChargeFormulaFieldIndex.UseSpecifiedChargeAmountForUnits, value); }
		}
		
		/// <summary>Returns the InheritanceHierarchyType for this entity, which is None</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType { get { return InheritanceHierarchyType.None;}}
		
		/// <summary>Gets a value indicating whether this instance is a subtype</summary>
		protected override bool LLBLGenProIsSubType { get { return false;}}
		
		/// <summary>Returns the value of the InheritanceInfoProviderInterface.EntityType property.
		/// <br/><br/>Only supported in the Framework, not available in the Library version at the moment.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue { get{ return (int)Zenrerix.DALAccess.EntityType.MonthlyChargeFormulaEntity;} }

		#region Custom Entity code

		#endregion
	}
}
#pragma warning restore
