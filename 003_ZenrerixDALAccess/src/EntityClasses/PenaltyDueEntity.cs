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
	/// <summary>Entity class which represents the entity 'PenaltyDue'.<br/><br/></summary>
	[Serializable]
	public class PenaltyDueEntity : CommonEntityBase
	{
		/// <summary>
		/// Shared by every PenaltyDueEntity instance. The static constructor fills it once, and
		/// CustomProperties hands out the same reference, so a change made through it is seen by
		/// all instances.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		/// <summary>
		/// Keyed by field name, with one inner dictionary per field. The keys must match the
		/// property names below, or a per-field lookup finds no entry.
		/// </summary>
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Static CTor for setting up custom property hashtables.</summary>
		static PenaltyDueEntity()
		{
			// Runs once per type, before first use. A repeated field name in
			// SetupCustomPropertyHashtables makes Dictionary.Add throw here, which surfaces as a
			// TypeInitializationException and leaves the type unusable.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public PenaltyDueEntity():base("PenaltyDueEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public PenaltyDueEntity(IEntityFields2 fields):base("PenaltyDueEntity")
		{
			// The supplied fields object is used as given. Passing null falls back to a fresh set
			// from CreateFields.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this PenaltyDueEntity</param>
		public PenaltyDueEntity(IValidator validator):base("PenaltyDueEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary> CTor for eager-fetch purposes.</summary>
		/// <param name="duesId">PK value for PenaltyDue which data should be fetched into this PenaltyDue object</param>
		/// <param name="penaltyId">PK value for PenaltyDue which data should be fetched into this PenaltyDue object</param>
		public PenaltyDueEntity(System.Int32 duesId, System.Int32 penaltyId):base("PenaltyDueEntity")
		{
			// The key values are assigned only after InitClassEmpty, because the setters write
			// into Fields, which InitClassEmpty assigns.
			InitClassEmpty(null, null);
			// The primary key is the pair DuesId and PenaltyId. Neither column is nullable, so
			// both values are needed to identify one row.
			this.DuesId = duesId;
			this.PenaltyId = penaltyId;
		}

		/// <summary> CTor for eager-fetch purposes.</summary>
		/// <param name="duesId">PK value for PenaltyDue which data should be fetched into this PenaltyDue object</param>
		/// <param name="penaltyId">PK value for PenaltyDue which data should be fetched into this PenaltyDue object</param>
		/// <param name="validator">The custom validator object for this PenaltyDueEntity</param>
		public PenaltyDueEntity(System.Int32 duesId, System.Int32 penaltyId, IValidator validator):base("PenaltyDueEntity")
		{
			// Same order as the two-key constructor, so the validator is already attached when the
			// key values are set.
			InitClassEmpty(validator, null);
			this.DuesId = duesId;
			this.PenaltyId = penaltyId;
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info">The info.</param>
		/// <param name="context">The context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected PenaltyDueEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// In Fast mode the base class restores the entity data itself. Only the other modes
			// need the field-info fixup after the base constructor has read the stream.
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				base.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}


		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <remarks>Used by hierarchical prefetch path logic.</remarks>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			// No relations are mapped for this entity, so every property name goes to the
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
			// The local count never rises above zero, so the result is whatever the base class
			// reports.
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
			// A new empty list on every call, so a caller that adds to it does not change the
			// entity.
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
			// Builds a new PenaltyDueRelations on each call instead of reusing one.
			return new PenaltyDueRelations().GetAllRelations();
		}

		/// <summary>Creates a new IEntityFactory2 object which is capable of creating the appropriate factory for each specific entity needed during materialization of an entity.</summary>
		/// <returns>Factory capable of generating entities of the right type, when needed during materialize of a resultset.</returns>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(PenaltyDueEntityFactory));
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
			// Each field gets its own new dictionary. Sharing one instance would make a property
			// added for one field appear on every field.
			fieldHashtable = new Dictionary<string, string>();
			// Nine entries, one per mapped property below.
			_fieldsCustomProperties.Add("DuesDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("DuesId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("DuesNotPaidAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PartialPenaltyAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PenaltyId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		
		/// <summary>Initializes the class with empty data, as if it is a new PenaltyDueEntity.</summary>
		/// <param name="validator">The validator object for this PenaltyDueEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			// Runs before Fields is assigned in this method, so a handler here cannot rely on
			// field values.
			OnInitializing();
			// Fields must be in place before InitClassMembers, so that dependency injection and
			// the OnInitialized hook run against an entity that already has its field set.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();

			OnInitialized();
		}


		#region Class Property Declarations
	
		/// <summary>Gets the Relations object with the information about the relations this entity has.</summary>
		public static PenaltyDueRelations Relations
		{
			// Returns a new instance on every access.
			get	{ return new PenaltyDueRelations(); }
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

		/// <summary>The DuesDate property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."DuesDate".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String DuesDate
		{
			// DuesDate is a CHAR(10) column held as a string, not a DateTime. CHAR is fixed
			// length, so a shorter value comes back padded with trailing spaces, and any ordering
			// is a text comparison.
			get { return (System.String)GetValue((int)PenaltyDueFieldIndex.DuesDate, true); }
			set	{ SetValue((int)PenaltyDueFieldIndex.DuesDate, value); }
		}

		/// <summary>The DuesId property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."DuesId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Int32 DuesId
		{
			// A non-nullable key column, read with the default-if-null flag set. An unset value
			// therefore yields the Int32 default instead of failing the unboxing cast.
			get { return (System.Int32)GetValue((int)PenaltyDueFieldIndex.DuesId, true); }
			set	{ SetValue((int)PenaltyDueFieldIndex.DuesId, value); }
		}

		/// <summary>The DuesNotPaidAmount property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."DuesNotPaidAmount".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> DuesNotPaidAmount
		{
			// A MONEY column mapped to Double. Nullable getters pass false, so a NULL stays null.
			// Amounts are binary floating point: 0.1 + 0.2 gives 0.30000000000000004, not exactly
			// 0.3.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyDueFieldIndex.DuesNotPaidAmount, false); }
			set	{ SetValue((int)PenaltyDueFieldIndex.DuesNotPaidAmount, value); }
		}

		/// <summary>The InsertDate property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String InsertDate
		{
			// Stored as CHAR(10) text, with the same padding and text ordering as DuesDate.
			get { return (System.String)GetValue((int)PenaltyDueFieldIndex.InsertDate, true); }
			set	{ SetValue((int)PenaltyDueFieldIndex.InsertDate, value); }
		}

		/// <summary>The InsertPersonId property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)PenaltyDueFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)PenaltyDueFieldIndex.InsertPersonId, value); }
		}

		/// <summary>The PartialPenaltyAmount property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."PartialPenaltyAmount".<br/>Table field type characteristics (type, precision, scale, length): MONEY, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Double> PartialPenaltyAmount
		{
			// Nullable MONEY as Double, like DuesNotPaidAmount. The two setters are independent,
			// and neither reads the other's value.
			get { return (Nullable<System.Double>)GetValue((int)PenaltyDueFieldIndex.PartialPenaltyAmount, false); }
			set	{ SetValue((int)PenaltyDueFieldIndex.PartialPenaltyAmount, value); }
		}

		/// <summary>The PenaltyId property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."PenaltyId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): False, False</remarks>
		public virtual System.Int32 PenaltyId
		{
			get { return (System.Int32)GetValue((int)PenaltyDueFieldIndex.PenaltyId, true); }
			set	{ SetValue((int)PenaltyDueFieldIndex.PenaltyId, value); }
		}

		/// <summary>The UpdateDate property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): CHAR, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)PenaltyDueFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)PenaltyDueFieldIndex.UpdateDate, value); }
		}

		/// <summary>The UpdatePersonId property of the Entity PenaltyDue<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Penalty_Due"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): INT, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): True, False</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)PenaltyDueFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)PenaltyDueFieldIndex.UpdatePersonId, value); }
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
			get { return (int) Zenrerix.DALAccess.EntityType.PenaltyDueEntity; } 
		}


		
		#endregion
	}
}
