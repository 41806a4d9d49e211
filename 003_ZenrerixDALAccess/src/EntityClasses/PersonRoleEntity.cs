using System;
using System.ComponentModel;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>
	/// Entity class which represents the entity 'PersonRole'.<br/><br/>
	/// </summary>
	[Serializable]
	public class PersonRoleEntity : CommonEntityBase
	{
		private static System.Collections.Generic.Dictionary<string, string> _customProperties;
		private static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed. </summary>
		static PersonRoleEntity()
		{
			// Runs once, before the first instance. It fills static dictionaries shared by all
			// instances.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public PersonRoleEntity():base("PersonRoleEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <remarks>Used for Adapter - non hierarchical - entity creation</remarks>
		public PersonRoleEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("PersonRoleEntity")
		{
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this PersonRoleEntity</param>
		public PersonRoleEntity(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("PersonRoleEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="personId">PK value for PersonRole which data should be fetched into this PersonRole object</param>
		/// <param name="roleId">PK value for PersonRole which data should be fetched into this PersonRole object</param>
		public PersonRoleEntity(System.Int32 personId, System.Int32 roleId):base("PersonRoleEntity")
		{
			InitClassEmpty(null, null);
			// PersonId and RoleId together form the key. Both are set after InitClassEmpty has
			// created the fields; setting either earlier would find no fields. This constructor
			// reads no row.
			this.PersonId = personId;
			this.RoleId = roleId;
		}
		
		/// <summary> CTor</summary>
		/// <param name="personId">PK value for PersonRole which data should be fetched into this PersonRole object</param>
		/// <param name="roleId">PK value for PersonRole which data should be fetched into this PersonRole object</param>
		/// <param name="validator">The custom validator object for this PersonRoleEntity</param>
		public PersonRoleEntity(System.Int32 personId, System.Int32 roleId, SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("PersonRoleEntity")
		{
			InitClassEmpty(validator, null);
			// Same order as the two-key constructor: fields and validator first, then both key
			// parts.
			this.PersonId = personId;
			this.RoleId = roleId;
		}

		/// <summary> Protected CTor for deserialization.</summary>
		[System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never)]
		protected PersonRoleEntity(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// The field info fixup runs only outside Fast serialization.
			if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization != SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
			{
				base.FixupDeserialization(Zenrerix.DALAccess.HelperClasses.FieldInfoProviderSingleton.GetInstance());
			}
		}

		/// <summary> Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="propertyName">Name of the property.</param>
		/// <param name="entity">Entity to set as an related entity</param>
		/// <remarks>Used by prefetch path logic.</remarks>
		protected override void SetRelatedEntityProperty(string propertyName, SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore entity)
		{
			switch(propertyName)
			{
				default:
					// With no relation properties, every name goes to the partial-class hook.
					this.OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}

		/// <summary> Gets a list of all entity relations for which the entity referenced in the specified field is the related entity (2:1 relations). </summary>
		/// <param name="fieldName">Name of the field for which to retrieve an entity relation list.</param>
		/// <returns>A List with entity relations</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(System.String fieldName)
		{
			return GetRelationsForField(fieldName);
		}


		/// <summary> Gets a list of all entity relations for which the entity referenced in the specified field is the related entity (1:1 or N:1 relations). </summary>
		/// <param name="fieldName">Name of the field for which to retrieve an entity relation list.</param>
		/// <returns>A List with entity relations</returns>
		internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
		{
			SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
			// No field maps onto a relation, so every name, null included, yields an empty
			// collection.
			switch(fieldName)
			{
				default:	// No relations
					break;
			}

			return toReturn;
		}

		/// <summary> Checks one way relations for the propertyname specified</summary>
		/// <param name="propertyName">Name of the property.</param>
		/// <returns>True if there are any FK fields set which are bound to the referenced entity by a predicate in the relation object,
		/// which is used now (because a new entity was set or a related entity was fetched). </returns>
		/// <remarks>Used by prefetch path logic.</remarks>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			// The count stays zero, so the result is always the base check's result.
			int numberOfOneWayRelationsWithEntityRelatedField = 0;
			if(propertyName != null)
			{
				return base.CheckOneWayRelations(propertyName);
			}
			return numberOfOneWayRelationsWithEntityRelatedField > 0 || base.CheckOneWayRelations(null);
		}

		/// <summary> Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="relatedEntity">Entity to set as an related entity</param>
		/// <param name="fieldName">Name of the field mapped onto the relation.</param>
		protected override void SetRelatedEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName)
		{
			// Any field name is accepted and ignored.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Unsets the related entity, which is referenced by the field mapped by the fieldname specified</summary>
		/// <param name="relatedEntity">Entity to unset </param>
		/// <param name="fieldName">field mapped onto the relation which will have to be used to unset the relation.</param>
		/// <param name="signalRelatedEntityManyToOne">If set to true, it will call the related entity's UnsetRelatedEntity method</param>
		protected override void UnsetRelatedEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			// Unsetting does nothing, whatever the signal flag says.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary> Gets a collection of all related entities of this entity, which are related to this entity with a relation of which this entity is on the 'one'-side (so all related entities of this entity). Broken out to readonly property to get around param count issues. </summary>
		/// <returns>Collection with all related entities of this entity, which are related to this entity with a relation of which this entity is on the 'one'-side (so all related entities of this entity).</returns>
		protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependingRelatedEntities()
		{
			// A new empty list on each call, so callers may change it freely.
			System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary> Gets a collection of all related entities of this entity, which are related to this entity with a relation of which this entity is on the 'many'-side (so all entities which partition/belong to 'this' entity). Broken out to readonly property to get around param count issues. </summary>
		/// <returns>Collection with all related entities of this entity, which are related to this entity with a relation of which this entity is on the 'many'-side (so all entities which partition/belong to 'this' entity).</returns>
		protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependentRelatedEntities()
		{
			System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary> Gets a collection with all the IEntityCollections which are member of this object which have to be saved after the construction/update/deletion of this object. Broken out to readonly property to get around param count issues.</summary>
		/// <returns>A list with the member entity collections.</returns>
		protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> GetMemberEntityCollections()
		{
			// No member collections are handed to saves or deletes.
			System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2>();

			return toReturn;
		}
		/// <summary> Serializes this entity into the serialization info specified.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		[System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
		{
			// Both modes fall through to the base writer, which adds nothing entity-specific.
			if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization != SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
			{
			}
			base.GetObjectData(info, context);
		}


		/// <summary> Returns all currently available entity relations.</summary>
		/// <returns>a list with all entity relations defined.</returns>
		protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
		{
			
				// A new PersonRoleRelations object is built on each call.
				return new Zenrerix.DALAccess.RelationClasses.PersonRoleRelations().GetAllRelations();
		}

		/// <summary>
		/// Creates the entity factory for entity type. This factory can be used to create new entity objects of the same type as the entity instance is.
		/// </summary>
		/// <returns>
		/// A entity factory of the entity type of the current entity instance.
		/// </returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
		{
			// The factory comes from the cache keyed by factory type and is shared across calls.
			return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(Zenrerix.DALAccess.FactoryClasses.PersonRoleEntityFactory));
		}

		/// <summary> Creates a new entity collection queue for all entity collections which contain entities where FK values are dependent on entity instances contained within the entity collection this entity belongs to</summary>
		/// <param name="collectionsQueue">The queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary> Gets the next entity collection from the entity collection queue which contain entities where FK values are dependent on entity instances contained within the entity collection this entity belongs to</summary>
		/// <param name="collectionsQueue">The queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary> Determines whether there are populated member entity collections or not</summary>
		/// <returns>true if there are member entity collections populated</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			bool foundPopulatedCollection=base.HasPopulatedMemberEntityCollections();
			return foundPopulatedCollection;
		}


		/// <summary>Creates the queue for member entity collections and add the opproritate ones in the correct order</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		/// <param name="requiredQueue">The required queue.</param>
		protected override void CreateMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue, System.Collections.Generic.Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		
		/// <summary>
		/// Gets the related data of this entity, stored in a list.
		/// </summary>
		/// <returns>Dictionary with keys and foreign keys</returns>
		protected override System.Collections.Generic.Dictionary<string, object> GetRelatedData()
		{
			// Empty, because no related-entity key data is held.
			System.Collections.Generic.Dictionary<string, object> toReturn = new System.Collections.Generic.Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Initializes the class members of this entity.</summary>
		private void InitClassMembers()
		{
			// __LLBLGENPRO_USER_CODE_REGION_START InitClassMembers
			// __LLBLGENPRO_USER_CODE_REGION_END
			PerformDependencyInjection();
			// Runs after dependency injection, so this hook sees injected members.
			OnInitClassMembersComplete();
		}

		/// <summary> Setups the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Entity-level custom properties stay empty. Each of the six fields gets its own empty
			// dictionary.
			_customProperties = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties = new System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>>();
			System.Collections.Generic.Dictionary<string, string> fieldHashtable;
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			// Keys are the property names. Add throws on a duplicate, and inside the static
			// constructor that leaves the type unusable for the domain.
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("PersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("RoleId", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this PersonRoleEntity</param>
		/// <param name="fields">The fields object to use; if null, a new fields object is created.</param>
		private void InitClassEmpty(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// OnInitializing fires before any field exists, and OnInitialized fires only after
			// member setup.
			OnInitializing();
			// A supplied fields object is used as is; null builds a new set before the validator
			// is assigned.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();

			// __LLBLGENPRO_USER_CODE_REGION_START InitClassEmpty
			// __LLBLGENPRO_USER_CODE_REGION_END			
			OnInitialized();
		}

		/// <summary>The relations object holding all relations of this entity with other entity classes.</summary>
		public static Zenrerix.DALAccess.RelationClasses.PersonRoleRelations Relations
		{
			// Each read returns a new relations object.
			get	{ return new Zenrerix.DALAccess.RelationClasses.PersonRoleRelations(); }
		}

		/// <summary> The custom properties for this entity type.</summary>
		/// <remarks>Available only in certain .NET versions, see VS.NET documentation</remarks>
		public static System.Collections.Generic.Dictionary<string, string> CustomProperties
		{
			// Static and shared, so a change here shows on every PersonRole.
			get { return _customProperties;}
		}

		/// <summary> The custom properties for this entity type.</summary>
		/// <remarks>Available only in certain .NET versions, see VS.NET documentation</remarks>
		[System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
		protected override System.Collections.Generic.Dictionary<string, string> CustomPropertiesOfType
		{
			get { return CustomProperties;}
		}

		/// <summary> The custom properties for the type of this entity instance.</summary>
		/// <remarks>Available only in certain .NET versions, see VS.NET documentation</remarks>
		public static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary> The custom properties for the fields of this entity type. The returned Hashtable contains per fieldname a hashtable of name-value pairs. </summary>
		/// <remarks>Available only in certain .NET versions (.NET 2.0 and up), see VS.NET documentation<br/><br/>
		/// Returns 2 tier hashtable: Fieldname=>custom properties hashtable</remarks>
		[System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
		protected override System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties;}
		}

		/// <summary> The InsertDate property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 22.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String InsertDate
		{
			// Fixed-length nchar of 22 in the mapping, so shorter strings come back right-padded
			// with spaces.
			get { return (System.String)GetValue((int)PersonRoleFieldIndex.InsertDate, true); }
			set	{ SetValue((int)PersonRoleFieldIndex.InsertDate, value); }
		}

		/// <summary> The InsertPersonId property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> InsertPersonId
		{
			// Nullable, so false is passed and a missing value reads as null, not 0.
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonRoleFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)PersonRoleFieldIndex.InsertPersonId, value); }
		}

		/// <summary> The PersonId property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."PersonId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): No, Yes</remarks>
		public virtual System.Int32 PersonId
		{
			// First part of the two-column key. The getter passes true, so an unset value reads as
			// 0 rather than throwing on the Int32 cast.
			get { return (System.Int32)GetValue((int)PersonRoleFieldIndex.PersonId, true); }
			set	{ SetValue((int)PersonRoleFieldIndex.PersonId, value); }
		}

		/// <summary> The RoleId property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."RoleId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): No, Yes</remarks>
		public virtual System.Int32 RoleId
		{
			// Second key part. A PersonRole is identified only by the pair, so one RoleId can
			// appear under many PersonId values, and the reverse.
			get { return (System.Int32)GetValue((int)PersonRoleFieldIndex.RoleId, true); }
			set	{ SetValue((int)PersonRoleFieldIndex.RoleId, value); }
		}

		/// <summary> The UpdateDate property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 22.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)PersonRoleFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)PersonRoleFieldIndex.UpdateDate, value); }
		}

		/// <summary> The UpdatePersonId property of the Entity PersonRole<br/><br/></summary>
		/// <remarks>Mapped on  table field: "PersonRole"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> UpdatePersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonRoleFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)PersonRoleFieldIndex.UpdatePersonId, value); }
		}

		/// <summary>Returns None, as this entity is not part of an inheritance hierarchy.</summary>
		/// <remarks>Only useful for entity fetches.</remarks>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType { get { return SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None; } }

		/// <summary>Returns false as this type of entity is never a subtype of a entity hierarchy.</summary>
		/// <remarks>Only useful for entity fetches.</remarks>
		protected override bool LLBLGenProIsSubType { get {return false;}}

		/// <summary>Gets an integer value which represents the entity type of this entity object. The returned int value equals a value of
		/// the enum Zenrerix.DALAccess.EntityType. Not all types defined in this enum are actual entity types, some are abstract / base classes, interfaces. </summary>
		/// <remarks>The actual value can also be retrieved from the static property EntityTypeValue, defined in the base class.</remarks>
		[System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
		protected override int LLBLGenProEntityTypeValue {get { return (int)Zenrerix.DALAccess.EntityType.PersonRoleEntity; } }

	}
}
