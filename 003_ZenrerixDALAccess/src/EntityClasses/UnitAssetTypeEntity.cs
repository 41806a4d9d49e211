using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>
	/// Entity class which represents the entity 'UnitAssetType'.<br/><br/>
	/// </summary>
	[Serializable]
	public class UnitAssetTypeEntity : CommonEntityBase
	{
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Initializes the <see cref="UnitAssetTypeEntity"/> class.</summary>
		static UnitAssetTypeEntity()
		{
			// The static constructor runs once per type, before the first instance is built or a
			// static member is read, so CustomProperties and FieldsCustomProperties are filled
			// before any caller sees them. If it throws, the CLR raises
			// TypeInitializationException and the type stays unusable for the life of the
			// AppDomain.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public UnitAssetTypeEntity():base("UnitAssetTypeEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public UnitAssetTypeEntity(IEntityFields2 fields):base("UnitAssetTypeEntity")
		{
			InitClassEmpty(null, fields);
		}
		
		/// <summary>CTor</summary>
		/// <param name="validator">The custom validator object for this UnitAssetTypeEntity</param>
		public UnitAssetTypeEntity(IValidator validator):base("UnitAssetTypeEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for UnitAssetType which data should be fetched into this UnitAssetType object</param>
		public UnitAssetTypeEntity(System.Int32 id):base("UnitAssetTypeEntity")
		{
			InitClassEmpty(null, null);
			// Id is assigned only after InitClassEmpty has created the field set that SetValue
			// writes into. This constructor only sets the key; it does not load the row itself.
			this.Id = id;
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for UnitAssetType which data should be fetched into this UnitAssetType object</param>
		/// <param name="validator">The custom validator object for this UnitAssetTypeEntity</param>
		public UnitAssetTypeEntity(System.Int32 id, IValidator validator):base("UnitAssetTypeEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected UnitAssetTypeEntity(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// Only the non-Fast serialization path needs the field metadata re-attached from the
			// shared provider. In Fast mode this step is skipped.
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				this.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="propertyName">Name of the property.</param>
		/// <param name="entity">Entity to set as an related entity</param>
		/// <remarks>Used by prefetch path logic.</remarks>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			switch(propertyName)
			{
				default:
					// No navigation properties exist here, so every name goes to the
					// OnSetRelatedEntityProperty hook.
					OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}

		/// <summary>Gets the relations </summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>Relations for the field</returns>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return UnitAssetTypeEntity.GetRelationsForField(fieldName);
		}

		/// <summary>Gets the relations </summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>Relations for the field</returns>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			RelationCollection toReturn = new RelationCollection();
			switch(fieldName)
			{
				default:
					break;
			}
			// Always returns a collection, empty for every field name, never null, so callers can
			// enumerate it without a check.
			return toReturn;
		}

		/// <summary>Checks if for the currently set fields of 1:1 related entities an ordered relation switch is done, before the non-ordered save action will take place. If an ordered save action is discovered while the object is dirty, it will be re-saved first using a specialized routine</summary>
		/// <param name="propertyName">Property which might be the FK field of a 1:1 related entity</param>
		/// <returns>true if an ordered relation switch is detected, false otherwise</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneToOneRelations = 0;
			switch(propertyName)
			{
				case null:
					// This entity has no 1:1 relations, so the count is 0 and the answer for a
					// null name comes wholly from the base class.
					return (numberOfOneToOneRelations>0) || base.CheckOneWayRelations(null);
				default:
					return base.CheckOneWayRelations(propertyName);
			}
		}

		/// <summary>Sets the internal parameter related to the fieldname passed to the instance relatedEntity.</summary>
		/// <param name="relatedEntity">Instance to set as the related entity of type entityType</param>
		/// <param name="fieldName">Name of field mapped onto the relation which resolves in the instance relatedEntity</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Unsets the internal parameter related to the fieldname passed to the instance relatedEntity. Reverses the actions taken by SetRelatedEntity()</summary>
		/// <param name="relatedEntity">Instance to unset as the related entity of type entityType</param>
		/// <param name="fieldName">Name of field mapped onto the relation which resolves in the instance relatedEntity</param>
		/// <param name="signalRelatedEntityManyToOne">if set to true it will notify the manytoone side, if applicable.</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary> Method for getting the dependend related entities based on the direction as specified. This method is internally used by the save
		/// action code. It walks all relations for which the save direction is the direction passed and returns all entity references
		/// fetched from the fields.</summary>
		/// <returns>IEnumerable list of IEntity2 implementations which are dependent on this entity based on the relation direction specified, so result is all entity references which can be found in the fields for the relations
		/// with the relation direction as specified.</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			// An empty list tells the save logic there is nothing to save before or after this
			// entity.
			List<IEntity2> toReturn = new List<IEntity2>();
			// there are no FK fields to save the entity with

			return toReturn;
		}

		/// <summary> Method for getting the dependent related entities based on the direction as specified. This method is internally used by the save
		/// action code. It walks all relations for which the save direction is the direction passed and returns all entity references
		/// fetched from the fields.</summary>
		/// <returns>IEnumerable list of IEntity2 implementations which are dependent on this entity based on the relation direction specified, so result is all entity references which can be found in the fields for the relations 
		/// with the relation direction as specified.</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			// there are no FK fields to save the entity with

			return toReturn;
		}

		/// <summary> Gets all related entity collections, which have to be saved after this entity is saved.</summary>
		/// <returns>IEnumerable list of IEntityCollection2 objects with the entities to save.</returns>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			// there are no entity collections to save the entity with

			return toReturn;
		}



		/// <summary>Required by ISerializable. Completes the serialization process by getting the info objects of the related entities and storing them / they are already prefetched.</summary>
		/// <param name="info">Serialization info object to add serialized info to</param>
		/// <param name="context">context</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
			}	// no other options
			base.GetObjectData(info, context);
		}


		/// <summary>Returns all related entities of this entity in a list. Included are the related entities of entities related to this entity, recursively</summary>
		/// <returns>A list of all related entities, recursively retrieved.</returns>
		/// <remarks>Used by transaction logic</remarks>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// A new relations object is built on every call.
			return new UnitAssetTypeRelations().GetAllRelations();
		}


		/// <summary>Creates the entityfactory to produce entities required by this entity: this is an abstract method which is user by Get() methods to create collaborating entities.<br/>
		/// Collaborating entities are related entities of an entity. When the relation with that entity is 1:1, an instance of that entity is produced
		/// with the related entity factory.<br/>
		/// Example: AddressEntity is related to CustomerEntity in a m:1 relationship. AddressEntity uses its related entity factory (here: CustomerEntityFactory) to produce
		/// a new instance of CustomerEntity.
		/// </summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			// The factory comes from a shared cache, so repeated calls do not build a new factory
			// each time.
			return EntityFactoryCache2.GetEntityFactory(typeof(UnitAssetTypeEntityFactory));
		}


		/// <summary>Adds the member entity collections to the collectionsQueue, so they will be saved in the correct order as well.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			// add parent's member entity collections first
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Gets the member entity collections from the collectionsQueue, so they will be deserialized in the correct order as well.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			// get from parent's member entity collections first
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Determines whether this entity has populated member entity collections that will need saving after this entity is saved.</summary>
		/// <returns>true if this entity collections will need saving after this entity is saved; false otherwise.</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			bool toReturn = false;
			// check parent as well
			toReturn |= base.HasPopulatedMemberEntityCollections();
			// With no collections of its own, the result is exactly the base class answer.
			return toReturn;
		}

		/// <summary>Creates the member entity collections queue.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		/// <param name="requiredQueue">The required queue.</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			// add parent's member entity collections first
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		/// <summary>Gets all related data objects, referenced by public properties, which are not yet included / fetched into this entity. The general
		/// rule is: get everything which is both available (so set) and is not fetched yet. Base method gathers all directly related entities
		/// and available entity collections, recursively.</summary>
		/// <returns>A dictionary with per name a reference to the object (either another IEntity2 or an IEntityCollection2 implementing object) of all related data available in this
		/// object.</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}


		#region Custom Entity code

		/// <summary>Initializes the class members</summary>
		private void InitClassMembers()
		{
			// Injection runs before OnInitClassMembersComplete, so that hook can rely on injected
			// members.
			PerformDependencyInjection();
			OnInitClassMembersComplete();
		}

		/// <summary>Initializes the hashtables for the entity type and entity field custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldProperties = new Dictionary<string, string>();
			// Each field key gets its own dictionary. fieldProperties is replaced before every Add
			// so that no two fields share one instance. The keys must match the property names
			// exactly. Dictionary.Add throws on a duplicate key, and here that would fail the
			// static constructor.
			_fieldsCustomProperties.Add("Comment", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Name", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Unit", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldProperties);
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validatorToUse">Validator to use.</param>
		/// <param name="fields">Fields to use for the class, can be null.</param>
		private void InitClassEmpty(IValidator validatorToUse, IEntityFields2 fields)
		{
			OnInitializing();
			// Order matters: OnInitializing runs before any fields exist. Fields must be assigned
			// before the validator and InitClassMembers, because dependency injection and the
			// completion hooks may read field values. A null argument gets a fresh field set from
			// CreateFields.
			this.Fields = fields ?? CreateFields();
			this.Validator = validatorToUse;
			InitClassMembers();

			// Runs last, so this hook sees fields, validator and injected members all in place.
			OnInitialized();
		}
		#endregion


		#region Class Property Declarations
		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static Zenrerix.DALAccess.RelationClasses.UnitAssetTypeRelations Relations
		{
			// Each access returns a new relations object. Cache it locally in tight loops.
			get	{ return new Zenrerix.DALAccess.RelationClasses.UnitAssetTypeRelations(); }
		}

		/// <summary>The custom properties for this entity type.</summary>
		public new static Dictionary<string, string> CustomProperties
		{
			// The dictionary is static and mutable, so a change made through one caller is seen by
			// every instance of this type.
			get { return _customProperties;}
		}

		/// <summary>The custom properties for the type of this entity instance.</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			// Instance-level route to the same static dictionary, so base class code can reach
			// per-type data without knowing the concrete type.
			get { return UnitAssetTypeEntity.CustomProperties;}
		}

		/// <summary>The custom properties per field for this entity type.</summary>
		public new static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>The custom properties per field for the type of this entity instance.</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return UnitAssetTypeEntity.FieldsCustomProperties;}
		}


		/// <summary> The Comment property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.String Comment
		{
			get { return (System.String)GetValue((int)UnitAssetTypeFieldIndex.Comment, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.Comment, value); }
		}

		/// <summary> The Id property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.Int32 Id
		{
			// Passing true asks GetValue for the type default in place of null. The unboxing cast
			// to Int32 could not take a null, so an unset Id reads as 0.
			get { return (System.Int32)GetValue((int)UnitAssetTypeFieldIndex.Id, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.Id, value); }
		}

		/// <summary> The InsertDate property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)UnitAssetTypeFieldIndex.InsertDate, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.InsertDate, value); }
		}

		/// <summary> The InsertPersonId property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.Nullable<System.Int32> InsertPersonId
		{
			// Passing false keeps a database NULL as null. The Nullable cast accepts that, so an
			// unset InsertPersonId stays distinguishable from 0.
			get { return (System.Nullable<System.Int32>)GetValue((int)UnitAssetTypeFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.InsertPersonId, value); }
		}

		/// <summary> The Name property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.String Name
		{
			get { return (System.String)GetValue((int)UnitAssetTypeFieldIndex.Name, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.Name, value); }
		}

		/// <summary> The Unit property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.String Unit
		{
			get { return (System.String)GetValue((int)UnitAssetTypeFieldIndex.Unit, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.Unit, value); }
		}

		/// <summary> The UpdateDate property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)UnitAssetTypeFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.UpdateDate, value); }
		}

		/// <summary> The UpdatePersonId property of the Entity UnitAssetType<br/><br/></summary>
		/// <remarks></remarks>
		public virtual System.Nullable<System.Int32> UpdatePersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)UnitAssetTypeFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)UnitAssetTypeFieldIndex.UpdatePersonId, value); }
		}


		/// <summary>Gets the hierarchy type in which's hierarchy this entity instance exists in.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			// Not part of any inheritance hierarchy, which is why LLBLGenProIsSubType below is
			// always false.
			get { return InheritanceHierarchyType.None;}
		}

		/// <summary>Returns true if this entity is a sub type in the hierarchy it is contained in.</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return false;}
		}

		/// <summary>Gets the entity type indicator which indicates the type of this entity instance.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue 
		{
			// This value must match this entity's member in EntityType, because it is how the
			// runtime tells entity types apart.
			get { return (int)Zenrerix.DALAccess.EntityType.UnitAssetTypeEntity; }
		}
		#endregion	
	}
}
