using System;
using System.ComponentModel;
using System.Collections.Generic;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.EntityClasses {
	/// <summary>Entity class which represents the entity 'PenaltyProfile'.<br/><br/></summary>
	[Serializable]
	public class PenaltyProfileEntity : CommonEntityBase
	{
		/// <summary>
		/// Shared by every PenaltyProfileEntity instance. The static constructor fills it once, and
		/// CustomProperties returns the same reference, so a change made through it reaches all
		/// instances.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		/// <summary>
		/// Keyed by field name, with one inner dictionary per field. A key must match a property
		/// name for a per-field lookup to find it.
		/// </summary>
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PenaltyProfileEntity()
		{
			// Runs once per type. If SetupCustomPropertyHashtables adds the same name twice,
			// Dictionary.Add throws, and the type fails to initialise with a
			// TypeInitializationException.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public PenaltyProfileEntity():base("PenaltyProfileEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public PenaltyProfileEntity(IEntityFields2 fields):base("PenaltyProfileEntity")
		{
			// The supplied fields object is used as given. Null falls back to CreateFields.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this PenaltyProfileEntity</param>
		public PenaltyProfileEntity(IValidator validator):base("PenaltyProfileEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary> CTor for eager-fetch purposes.</summary>
		/// <param name="id">PK value for PenaltyProfile which data should be fetched into this PenaltyProfile object</param>
		public PenaltyProfileEntity(System.Int32 id):base("PenaltyProfileEntity")
		{
			// Id is set after InitClassEmpty, because the setter writes into Fields, which
			// InitClassEmpty assigns.
			InitClassEmpty(null, null);
			// The mapping marks Id read-only. Setting it here points the entity at an existing row
			// by its single-column key.
			this.Id = id;
		}

		/// <summary> CTor for eager-fetch purposes.</summary>
		/// <param name="id">PK value for PenaltyProfile which data should be fetched into this PenaltyProfile object</param>
		/// <param name="validator">The custom validator object for this PenaltyProfileEntity</param>
		public PenaltyProfileEntity(System.Int32 id, IValidator validator):base("PenaltyProfileEntity")
		{
			// The validator is attached before Id is set, the same order as the other key
			// constructor.
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected PenaltyProfileEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In Fast mode the base class restores the entity data. Only the other modes need the
			// field-info fixup once the base constructor has read the stream.
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				base.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}


		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <remarks>Used by hierarchical prefetch path logic.</remarks>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			// No relations are mapped for this entity, so every name is handed to the
			// OnSetRelatedEntityProperty hook.
			switch(propertyName)
			{
				default:
					OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}
		
		/// <summary>Returns the EntityRelationCollection with the EntityRelations this entity has.</summary>
		/// <param name="fieldName">Name of the field of which we need to get the relations for.</param>
		/// <returns>EntityRelationCollection with relations for the field specified. This is the EntityRelation level (depth 1), so connecting fields are the field on this level of the hierarchy.</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}
		
		/// <summary>Returns the EntityRelationCollection with the EntityRelations this entity has.</summary>
		/// <param name="fieldName">Name of the field of which we need to get the relations for.</param>
		/// <returns>EntityRelationCollection with relations for the field specified. This is the EntityRelation level (depth 1), so connecting fields are the field on this level of the hierarchy.</returns>
		internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
		{
			// Returns a new, empty collection for any field name, never null.
			RelationCollection toReturn = new RelationCollection();
			switch(fieldName)
			{
				default:
					break;
			}
			return toReturn;
		}

		/// <summary>Returns a boolean value mentioning if a related entity property has relations in the hierarchy which do not point to PK fields.</summary>
		/// <param name="propertyName">Name of property of which we want to know if it has related entities non-pk related in the hierarchy.</param>
		/// <returns>Created EntityRelationCollection</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneWayRelations = 0;
			switch(propertyName)
			{
				default:
					break;
			}
			// The count stays at zero, so the answer is the base class's.
			return ((numberOfOneWayRelations > 0) || base.CheckOneWayRelations(propertyName));
		}
		
		/// <summary>Sets the passed in entity as the related entity of this entity. Which object has to be set is determined using the passed in fieldname.</summary>
		/// <remarks>Used by the datareader entity load routines internally to speed up loading entity graphs.</remarks>
		/// <param name="relatedEntity">Entity to set as the related entity of this entity</param>
		/// <param name="fieldName">Name of the field mapped onto the related entity which has to be set. Not the name in c#, but the name in the fieldlist (e.g. CustomerID)</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Unsets the member variable referenced by the property name into it's default value for a related entity property. If the property is a collection, it will NULL the reference to the collection.</summary>
		/// <param name="relatedEntity">Unused</param>
		/// <param name="fieldName">Name of the field where the relatedEntity's reference is mapped onto.</param>
		/// <param name="signalRelatedEntityManyToOne">When set to true, it will search for the reference in a related collection and remove it if found</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}
		
		/// <summary>Gets a list of all the directly related entities, so excluding related entities of related entities. </summary>
		/// <returns>List with all directly related entities.</returns>
		/// <remarks>Is used by lower level related entity processing routines for removing entities from to-be-saved graphs.</remarks>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			// A new empty list per call, so a caller adding to it does not change the entity.
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all the directly related entities, so excluding related entities of related entities.</summary>
		/// <returns>List with all directly related entities.</returns>
		/// <remarks>Is used by lower level related entity processing routines for removing entities from to-be-saved graphs.</remarks>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}
				
		/// <summary>Gets a list with all the EntityCollections which are directly related to this entity. </summary>
		/// <returns>List with all directly related EntityCollections</returns>
		/// <remarks>Used by lower level processing routines which need to process related entities.</remarks>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

		/// <summary>Gets the dependency injection info.</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
							}
			// Serialization optimization: if optimization is fast, the base entity class will do the grunt work of persisting the entity data.
			base.GetObjectData(info, context);
		}

		/// <summary>Gets the List of all RelationInfo objects which represent the relations defined for this entity type.</summary>
		/// <returns>List with shared RelationInfo objects, represented as IEntityRelation objects</returns>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// Builds a new PenaltyProfileRelations on each call.
			return new PenaltyProfileRelations().GetAllRelations();
		}

		/// <summary>Creates a new IEntityFactory2 object which is capable of creating the appropriate factory for each specific entity needed during materialization of an entity.</summary>
		/// <returns>Factory capable of generating entities of the right type, when needed during materialize of a resultset.</returns>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(PenaltyProfileEntityFactory));
		}
		
		/// <summary>Creates the member EntityCollections queue</summary>
		/// <param name="collectionsQueue">Collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}


		/// <summary>Gets from the member EntityCollections queue</summary>
		/// <param name="collectionsQueue">Collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}


		/// <summary>Checks if any of the fields are modified (or signaled modified)</summary>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			return (base.HasPopulatedMemberEntityCollections());
		}

		/// <summary>Creates the member EntityCollections queue</summary>
		/// <param name="collectionsQueue">Collections queue.</param>
		/// <param name="requiredQueue">Queue of booleans mentioning if a particular collection has to be refetched.</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}


		/// <summary>Gets a dictionary which is to be used as the queue of related data to save when this entity is saved or re-fetched. </summary>
		/// <returns>Dictionary with string/object key/value pairs.</returns>
		/// <remarks>Is used by lower level processing routines which need related entities.</remarks>
		protected override Dictionary<string, object> GetRelatedData()
		{
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Performs the injection actions</summary>
		private void InitClassMembers()
		{
			PerformDependencyInjection();

			OnInitClassMembersComplete();
		}

		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();

			Dictionary<string, string> fieldHashtable;
			// Each field gets its own new dictionary. Reusing one instance would make a property
			// added for one field show up on all of them.
			fieldHashtable = new Dictionary<string, string>();
			// Thirty-three entries, one per mapped property below. A field left out here has no
			// per-field custom properties.
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("AfterSpecifiedDeadline", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("AmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxForEndOfMonthOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxForEndOfYearOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MonthlyOrDaily", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("NopenaltyForEmptyUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("NumberOfOccurrence", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("NumberOfOccurrenceOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("OnlyForLastDues", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaymentDeadlineDays", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Percent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PercentOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TotalDuesFrom", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TotalDuesFromOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TotalDuesTo", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TotalDuesToOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidAmountFrom", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidAmountFromOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidAmountTo", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidAmountToOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidDateFrom", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidDateFromOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidDateTo", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ValidDateToOn", fieldHashtable);
		}
		
		/// <summary>Initializes the class with empty data, as if it is a new PenaltyProfileEntity.</summary>
		/// <param name="validator">The validator object for this PenaltyProfileEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			// Runs before Fields is assigned in this method, so a handler here cannot rely on
			// field values.
			OnInitializing();
			// Fields must be set before InitClassMembers, so that dependency injection and
			// OnInitialized see an entity with its field set in place.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();

			OnInitialized();
		}


		#region Class Property Declarations
	
		/// <summary>Gets the Relations object with the information about the relations this entity has.</summary>
		public static PenaltyProfileRelations Relations
		{
			// Returns a new instance on every access.
			get	{ return new PenaltyProfileRelations(); }
		}
		

		/// <summary>Gets the custom properties for this entity type.</summary>
		/// <remarks>Used by Dependency Injection.</remarks>
		public static Dictionary<string, string> CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary>Gets the custom properties for this entity type.</summary>
		/// <remarks>Used by Dependency Injection.</remarks>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			get { return CustomProperties; }
		}

		/// <summary>Gets the custom properties for the fields of this entity type.</summary>
		/// <remarks>Used by Dependency Injection.</remarks>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Gets the custom properties for the fields of this entity type.</summary>
		/// <remarks>Used by Dependency Injection.</remarks>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties; }
		}

		/// <summary>The Active property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Active".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean Active
		{
			// A non-nullable BIT read with the default-if-null flag, so an unset value reads as
			// false.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.Active, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Active, value); }
		}

		/// <summary>The AfterSpecifiedDeadline property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."AfterSpecifiedDeadline".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.Boolean AfterSpecifiedDeadline
		{
			// The column allows NULL, but the property is a plain Boolean read with the
			// default-if-null flag. A stored NULL therefore reads as false, and NULL cannot be
			// written back through this property.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.AfterSpecifiedDeadline, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.AfterSpecifiedDeadline, value); }
		}

		/// <summary>The Amount property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Amount".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> Amount
		{
			// Nullable MONEY as Double, so a NULL stays null. The value is binary floating point:
			// 0.1 + 0.2 gives 0.30000000000000004.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyProfileFieldIndex.Amount, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Amount, value); }
		}

		/// <summary>The AmountOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."AmountOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean AmountOn
		{
			// AmountOn and Amount are separate columns. The flag is never null, while Amount may
			// be, and each setter writes only its own field.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.AmountOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.AmountOn, value); }
		}

		/// <summary>The Description property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Description".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 250.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String Description
		{
			// CHAR(250) is fixed length, so a shorter description comes back padded with trailing
			// spaces, up to 250 characters.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.Description, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Description, value); }
		}

		/// <summary>The Id property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Id".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, True</remarks>
		public virtual System.Int32 Id
		{
			// The mapping marks this column read-only. The getter uses the default-if-null flag,
			// so an unset Id gives the Int32 default instead of a failed cast.
			get { return (System.Int32)GetValue((int)PenaltyProfileFieldIndex.Id, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Id, value); }
		}

		/// <summary>The InsertDate property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String InsertDate
		{
			// Stored as CHAR(10) text, not a DateTime. Shorter values come back space-padded, and
			// ordering compares text.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.InsertDate, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.InsertDate, value); }
		}

		/// <summary>The InsertPersonId property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)PenaltyProfileFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.InsertPersonId, value); }
		}

		/// <summary>The MaxForEndOfMonthOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."MaxForEndOfMonthOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean MaxForEndOfMonthOn
		{
			// A non-nullable flag. No separate value column for it is mapped in this entity, and
			// the same holds for MaxForEndOfYearOn.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.MaxForEndOfMonthOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.MaxForEndOfMonthOn, value); }
		}

		/// <summary>The MaxForEndOfYearOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."MaxForEndOfYearOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean MaxForEndOfYearOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.MaxForEndOfYearOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.MaxForEndOfYearOn, value); }
		}

		/// <summary>The MonthlyOrDaily property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."MonthlyOrDaily".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 1.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.String MonthlyOrDaily
		{
			// A single fixed-length character, and not nullable. An assigned empty string is
			// stored padded to one space.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.MonthlyOrDaily, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.MonthlyOrDaily, value); }
		}

		/// <summary>The NopenaltyForEmptyUnits property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."NopenaltyForEmptyUnits".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean NopenaltyForEmptyUnits
		{
			// A non-nullable BIT, so an unset value reads as false.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.NopenaltyForEmptyUnits, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.NopenaltyForEmptyUnits, value); }
		}

		/// <summary>The NumberOfOccurrence property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."NumberOfOccurrence".<br/>Table field type characteristics (type, precision, scale, length): SMALLINT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int16> NumberOfOccurrence
		{
			// SMALLINT maps to Int16, so the count ranges from -32768 to 32767. It is nullable and
			// paired with the NumberOfOccurrenceOn flag, which is not.
			get { return (Nullable<System.Int16>)GetValue((int)PenaltyProfileFieldIndex.NumberOfOccurrence, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.NumberOfOccurrence, value); }
		}

		/// <summary>The NumberOfOccurrenceOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."NumberOfOccurrenceOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean NumberOfOccurrenceOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.NumberOfOccurrenceOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.NumberOfOccurrenceOn, value); }
		}

		/// <summary>The OnlyForLastDues property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."OnlyForLastDues".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean OnlyForLastDues
		{
			// A non-nullable BIT, read with the default-if-null flag like the other flags.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.OnlyForLastDues, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.OnlyForLastDues, value); }
		}

		/// <summary>The PaymentDeadlineDays property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."PaymentDeadlineDays".<br/>Table field type characteristics (type, precision, scale, length): SMALLINT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int16> PaymentDeadlineDays
		{
			// SMALLINT as Int16: the largest day count that fits is 32767. Passing false keeps a
			// NULL as null rather than 0.
			get { return (Nullable<System.Int16>)GetValue((int)PenaltyProfileFieldIndex.PaymentDeadlineDays, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.PaymentDeadlineDays, value); }
		}

		/// <summary>The Percent property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Percent".<br/>Table field type characteristics (type, precision, scale, length): REAL, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Single> Percent
		{
			// REAL maps to Single, with about seven significant digits. A value such as 1.5 is
			// exact, but 0.1 is stored as about 0.100000001. The value is paired with the
			// never-null PercentOn flag.
			get { return (Nullable<System.Single>)GetValue((int)PenaltyProfileFieldIndex.Percent, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Percent, value); }
		}

		/// <summary>The PercentOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."PercentOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean PercentOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.PercentOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.PercentOn, value); }
		}

		/// <summary>The Title property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."Title".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String Title
		{
			// CHAR(50) is fixed length, so a shorter title comes back padded with trailing spaces.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.Title, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.Title, value); }
		}

		/// <summary>The TotalDuesFrom property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."TotalDuesFrom".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> TotalDuesFrom
		{
			// Nullable MONEY as Double, paired with TotalDuesFromOn. Each setter writes only its
			// own field, so the bound and the flag change independently.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyProfileFieldIndex.TotalDuesFrom, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.TotalDuesFrom, value); }
		}

		/// <summary>The TotalDuesFromOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."TotalDuesFromOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean TotalDuesFromOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.TotalDuesFromOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.TotalDuesFromOn, value); }
		}

		/// <summary>The TotalDuesTo property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."TotalDuesTo".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> TotalDuesTo
		{
			// Nullable MONEY as Double, paired with TotalDuesToOn. The entity does not compare it
			// with TotalDuesFrom, so a lower bound above the upper one can be assigned.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyProfileFieldIndex.TotalDuesTo, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.TotalDuesTo, value); }
		}

		/// <summary>The TotalDuesToOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."TotalDuesToOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean TotalDuesToOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.TotalDuesToOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.TotalDuesToOn, value); }
		}

		/// <summary>The UpdateDate property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.UpdateDate, value); }
		}

		/// <summary>The UpdatePersonId property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)PenaltyProfileFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.UpdatePersonId, value); }
		}

		/// <summary>The ValidAmountFrom property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidAmountFrom".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> ValidAmountFrom
		{
			// Nullable MONEY as Double, paired with ValidAmountFromOn. Its setter does not check
			// it against ValidAmountTo.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyProfileFieldIndex.ValidAmountFrom, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidAmountFrom, value); }
		}

		/// <summary>The ValidAmountFromOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidAmountFromOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean ValidAmountFromOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.ValidAmountFromOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidAmountFromOn, value); }
		}

		/// <summary>The ValidAmountTo property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidAmountTo".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> ValidAmountTo
		{
			// Nullable MONEY as Double, paired with ValidAmountToOn.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyProfileFieldIndex.ValidAmountTo, false); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidAmountTo, value); }
		}

		/// <summary>The ValidAmountToOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidAmountToOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean ValidAmountToOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.ValidAmountToOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidAmountToOn, value); }
		}

		/// <summary>The ValidDateFrom property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidDateFrom".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String ValidDateFrom
		{
			// CHAR(10) text, not a DateTime. Comparing it with ValidDateTo is a string comparison,
			// and shorter values come back space-padded.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.ValidDateFrom, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidDateFrom, value); }
		}

		/// <summary>The ValidDateFromOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidDateFromOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean ValidDateFromOn
		{
			// This flag is never null, while ValidDateFrom may be, so a true flag can sit
			// alongside a null date.
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.ValidDateFromOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidDateFromOn, value); }
		}

		/// <summary>The ValidDateTo property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidDateTo".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String ValidDateTo
		{
			// CHAR(10) text, paired with ValidDateToOn. Its setter does not check it against
			// ValidDateFrom.
			get { return (System.String)GetValue((int)PenaltyProfileFieldIndex.ValidDateTo, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidDateTo, value); }
		}

		/// <summary>The ValidDateToOn property of the Entity PenaltyProfile<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Profile"."ValidDateToOn".<br/>Table field type characteristics (type, precision, scale, length): BIT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Boolean ValidDateToOn
		{
			get { return (System.Boolean)GetValue((int)PenaltyProfileFieldIndex.ValidDateToOn, true); }
			set	{ SetValue((int)PenaltyProfileFieldIndex.ValidDateToOn, value); }
		}




		/// <summary>Returns the typefield which represents the type of data the entity contains. Type hierarchies are persisted using this typefield.  </summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			get { return InheritanceHierarchyType.None;}
		}
		
		/// <summary>Returns true if this entity is a subtype of another entity (entity hierarchy based on type inheritance).</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return false; }
		}
		
		/// <summary>Gets the type of the hierarchy this entity is in. </summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			// Comes from the EntityType enum member of the same name.
			get { return (int) Zenrerix.DALAccess.EntityType.PenaltyProfileEntity; } 
		}


		
		#endregion
	}
}
