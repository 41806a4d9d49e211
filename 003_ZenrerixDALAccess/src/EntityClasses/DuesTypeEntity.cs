using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.Serialization;
using System.Xml.Serialization;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>Entity class which represents the entity 'DuesType'.<br/><br/></summary>
	[Serializable]
	public class DuesTypeEntity : CommonEntityBase
	{
		/// <summary>
		/// Shared by every DuesTypeEntity instance and filled once by the static constructor. Edits
		/// made through CustomProperties are seen by all instances.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		/// <summary>
		/// Keyed by field name. Each value is that field's own table of custom properties.
		/// </summary>
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Static CTor for setting up the custom property hashtables.</summary>
		static DuesTypeEntity()
		{
			// The static constructor runs before any instance or static member is used, so both
			// tables exist before CustomPropertiesOfType or FieldsCustomPropertiesOfType is read.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public DuesTypeEntity():base("DuesTypeEntity")
		{
			// With null fields, InitClassEmpty builds a fresh field set through CreateFields. A
			// null validator leaves the entity without a custom validator.
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public DuesTypeEntity(IEntityFields2 fields):base("DuesTypeEntity")
		{
			// The given fields object is used as is. Passing null falls back to CreateFields.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this DuesTypeEntity</param>
		public DuesTypeEntity(IValidator validator):base("DuesTypeEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary>CTor</summary>
		/// <param name="id">PK value for DuesType which data should be fetched into this DuesType object</param>
		public DuesTypeEntity(System.Int32 id):base("DuesTypeEntity")
		{
			// Id is assigned only after InitClassEmpty, because SetValue writes into Fields, which
			// does not exist until then.
			InitClassEmpty(null, null);
			this.Id = id;
		}

		/// <summary>CTor</summary>
		/// <param name="id">PK value for DuesType which data should be fetched into this DuesType object</param>
		/// <param name="validator">The custom validator object for this DuesTypeEntity</param>
		public DuesTypeEntity(System.Int32 id, IValidator validator):base("DuesTypeEntity")
		{
			// Same order as the id-only constructor: fields and validator first, then the key
			// value.
			InitClassEmpty(validator, null);
			this.Id = id;
		}
		
		/// <summary>Protected CTor for deserialization</summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected DuesTypeEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// With Fast optimization nothing more is done here. Any other setting reattaches field
			// information from the shared provider after the base constructor has run.
			if (SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}
				
		/// <summary>Sets the related entity property to the entity specified.</summary>
		/// <param name="propertyName">Name of the property.</param>
		/// <param name="entity">Entity to set as an related entity</param>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			// No case is listed, so every property name, null included, falls through and only the
			// OnSetRelatedEntityProperty hook runs.
			switch(propertyName)
			{
				default:
					break;
			}
			OnSetRelatedEntityProperty(propertyName, entity);
		}

		/// <summary>Gets a collection of RelationBase instances, which point to the relations this entity has with other entities.</summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>RelationCollection with RelationBase elements with the relations the field fieldName has. Can be empty if the field has no relations.</returns>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			// Delegates to the static method so instance and type-level lookups return the same
			// result.
			return DuesTypeEntity.GetRelationsForField(fieldName);
		}

		/// <summary>Gets a collection of RelationBase instances, which point to the relations the field with the name specified has with other entities.</summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>RelationCollection with RelationBase elements with the relations the field fieldName has. Can be empty if the field has no relations.</returns>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			RelationCollection toReturn = new RelationCollection();
			// With no cases, every field name gets the empty collection created above, and null
			// does too.
			switch(fieldName)
			{
				default:
					break;
			}
			return toReturn;
		}

		/// <summary>Determines whether the related entity property with the name specified is a read only property or not. Will return false for a non-existing propertyname</summary>
		/// <param name="propertyName">Name of the property.</param>
		/// <returns>true if the relation is a one way relation (so the entity in related entity property is purely read only)</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneWayRelations = 0;
			switch(propertyName)
			{
				default:
					break;
			}
			// The counter is never raised, so the answer always comes from the base class.
			if(numberOfOneWayRelations > 0)
			{
				return true;
			}
			else
			{
				return base.CheckOneWayRelations(propertyName);
			}
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="relatedEntity">Related entity.</param>
		/// <param name="fieldName">Name of the field.</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			// No cases, so the call has no effect for any field name.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Unsets the related entity property/properties which relate this entity with the entity specified.</summary>
		/// <param name="relatedEntity">Related entity.</param>
		/// <param name="fieldName">Name of the field.</param>
		/// <param name="signalRelatedEntityManyToOne">if set to true it will call the methods supporting the manytoone relation this entity has with relatedEntity if there are any</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			// Likewise a no-op for every field name, whatever signalRelatedEntityManyToOne is.
			switch(fieldName)
			{
				default:
					break;
			}
		}


		/// <summary>Gets a list of all entities this Entity references through foreign keys where these entities do the referencing (so they're 'instantiator'). Only useful in entity inheritance scenarios.</summary>
		/// <returns>List with all entities this entity depents on.</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			// A new, empty list on each call, so callers may change it without touching the
			// entity.
			List<IEntity2> toReturn = new List<IEntity2>();
	
			return toReturn;
		}
		
		/// <summary>Gets a list of all entities this Entity references through foreign keys where these entities are the targets of the relation (so they're 'dependents'). Only useful in entity inheritance scenarios.</summary>
		/// <returns>List with all entities this entity depents on.</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
		
			return toReturn;
		}
				
		/// <summary>Gets a list of all entities this Entity has a m:n relation with, through their own intermediate table.</summary>
		/// <returns>List with all entities this entity has a m:n relation with.</returns>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

		/// <summary>ISerializable member. Does custom serialization so event handlers do not get serialized.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			// No state beyond the base class is written, so serialization is left entirely to it.
			base.GetObjectData(info, context);
		}

		/// <summary>Gets all relations of this entity type.</summary>
		/// <returns>List with all the relation objects of this entity type.</returns>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// Builds a new relations object on every call rather than keeping one.
			return new Zenrerix.DALAccess.RelationClasses.DuesTypeRelations().GetAllRelations();
		}

		/// <summary>Creates the entity factory for this type.</summary>
		/// <returns>The cached factory for DuesTypeEntity.</returns>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			// The factory comes from the shared cache keyed by factory type, not a new instance
			// per entity.
			return EntityFactoryCache2.GetEntityFactory(typeof(DuesTypeEntityFactory));
		}

		/// <summary>Adds the member collections to the collections queue (base first)</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			// This entity has no member collections of its own, so this and the queue methods
			// below only pass through to the base class.
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Gets the member collections queue from the queue (base first)</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Determines whether the entity has populated member collections</summary>
		/// <returns>true if the entity has populated member collections.</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			return base.HasPopulatedMemberEntityCollections();
		}

		/// <summary>Creates the member entity collections queue.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		/// <param name="requiredQueue">The required queue.</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		/// <summary>Gets all related data objects, stored by name. The name is the field name mapped onto the relation for that particular data element.</summary>
		/// <returns>Dictionary with per name the related referenced data element, which can be an entity collection or an entity or null</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			// A new, empty dictionary per call.
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Performs the initialization code of the class' members whose initialization was deferred to after the call to PerformDependencyInjection();</summary>	
		private void InitClassMembers()
		{
			// Perform post-ctor initialization
			PerformDependencyInjection();
			// Runs after PerformDependencyInjection, so anything injected is already in place when
			// the hook sees the entity.
			OnInitClassMembersComplete();
		}
		
		#region Custom Property Hashtable Setup
		/// <summary>Initializes the hashtables for the entity type and entity field custom properties. </summary>
		private static void SetupCustomPropertyHashtables() 
		{ 
			// Replaces both tables. It is called only from the static constructor, so it runs once
			// per type.
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldHashtable;
			fieldHashtable = new Dictionary<string, string>();
			// Every key gets its own empty table, and names must match the field names exactly.
			// Dictionary.Add throws on a duplicate key, and inside a static constructor that
			// leaves the whole type unusable.
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}
		#endregion
		
		/// <summary>Initializes the class members</summary>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			// Order matters: OnInitializing runs before Fields exists, Fields is set before the
			// validator and member setup, and OnInitialized runs last on a complete entity. A null
			// validator is accepted.
			OnInitializing();
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;

			InitClassMembers();

			
			OnInitialized();
		}


		#region Class Property Declarations
		/// <summary>Returns the Relations object which contains the relation objects for the relations this entity type has with other entities.</summary>
		public static Zenrerix.DALAccess.RelationClasses.DuesTypeRelations Relations { get { return new Zenrerix.DALAccess.RelationClasses.DuesTypeRelations();}}

		/// <summary>Returns a hashtable which contains entity type custom properties. Use it to set or remove custom properties for the entity type. </summary>
		public static Dictionary<string, string> CustomProperties {get { return _customProperties;}}

		/// <summary>Returns the hashtable with the custom properties for this entity type</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType { get { return DuesTypeEntity.CustomProperties;}}

		/// <summary>Returns a hashtable which contains hashtables for all field which have custom properties. Use it to set or remove custom properties for fields. </summary>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Returns the hashtable with the field custom properties for this entity</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType { get { return DuesTypeEntity.FieldsCustomProperties;}}

		/// <summary>If this entity is in an inheritance scenario, this entity is a subtype of another entity. If this entity is a subtype, this property will return true.</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return false; }
		}

		/// <summary>Returns the entity type value of this entity type.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			get { return 22; }
		}

		/// <summary>The Id property of the Entity DuesType<br/><br/></summary>
		public virtual System.Int32 Id
		{
			// Passing true asks for the field's default value when it holds null, so the cast to
			// the non-nullable Int32 does not unbox a null.
			get { return (System.Int32)GetValue((int)DuesTypeFieldIndex.Id, true); }
			set	{ SetValue((int)DuesTypeFieldIndex.Id, value);}
		}

		/// <summary>The InsertDate property of the Entity DuesType<br/><br/></summary>
		public virtual System.String InsertDate
		{
			// InsertDate is held as text, not DateTime, so parsing and format are left to callers.
			// Passing true returns the field default in place of null.
			get { return (System.String)GetValue((int)DuesTypeFieldIndex.InsertDate, true); }
			set	{ SetValue((int)DuesTypeFieldIndex.InsertDate, value);}
		}

		/// <summary>The InsertPersonId property of the Entity DuesType<br/><br/></summary>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			// Passing false keeps a null value as null, and the Nullable cast carries it through.
			get { return (Nullable<System.Int32>)GetValue((int)DuesTypeFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)DuesTypeFieldIndex.InsertPersonId, value);}
		}

		/// <summary>The Title property of the Entity DuesType<br/><br/></summary>
		public virtual System.String Title
		{
			get { return (System.String)GetValue((int)DuesTypeFieldIndex.Title, true); }
			set	{ SetValue((int)DuesTypeFieldIndex.Title, value);}
		}

		/// <summary>The UpdateDate property of the Entity DuesType<br/><br/></summary>
		public virtual System.String UpdateDate
		{
			// Text like InsertDate, with the same default-for-null reading.
			get { return (System.String)GetValue((int)DuesTypeFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)DuesTypeFieldIndex.UpdateDate, value);}
		}

		/// <summary>The UpdatePersonId property of the Entity DuesType<br/><br/></summary>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			// Null when no updating person is stored, as with InsertPersonId.
			get { return (Nullable<System.Int32>)GetValue((int)DuesTypeFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)DuesTypeFieldIndex.UpdatePersonId, value);}
		}
		#endregion
		
			
		/// <summary>Gets the type of the inheritance hierarchy this entity is in.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			// Not in any inheritance hierarchy, which matches LLBLGenProIsSubType returning false.
			get { return InheritanceHierarchyType.None; }
		}

	}
}
