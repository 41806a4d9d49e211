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
	/// Entity class which represents the entity 'MessageType'.
	/// </summary>
	[Serializable]
	public class MessageTypeEntity : CommonEntityBase
		
	{
		/// <summary>
		/// Both tables are static, so every MessageTypeEntity shares them. The static constructor
		/// fills them once, with one empty inner table per mapped field name.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Initializes the <see cref="MessageTypeEntity"/> class.</summary>
		static MessageTypeEntity()
		{
			// Runs once, before the type is first used, so CustomProperties and
			// FieldsCustomProperties are never null when read through this class.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public MessageTypeEntity():base("MessageTypeEntity")
		{
			// With null fields, InitClassEmpty builds a fresh field set with CreateFields. A null
			// validator leaves the entity without custom validation.
			InitClassEmpty(null, null);
		}

		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the Fields property.</param>
		public MessageTypeEntity(IEntityFields2 fields):base("MessageTypeEntity")
		{
			// A null argument behaves the same as the parameterless constructor, because
			// InitClassEmpty falls back to CreateFields.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this MessageTypeEntity</param>
		public MessageTypeEntity(IValidator validator):base("MessageTypeEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary> CTor</summary>
		/// <param name="id">Primary key value.</param>
		public MessageTypeEntity(System.Int32 id):base("MessageTypeEntity")
		{
			// Fields must exist before Id can be written, so initialisation comes first. Only the
			// key field is set; no row is read here.
			InitClassEmpty(null, null);
			Id = id;
		}
		
		/// <summary> CTor</summary>
		/// <param name="id">Primary key value.</param>
		/// <param name="validator">The custom validator object for this MessageTypeEntity</param>
		public MessageTypeEntity(System.Int32 id, IValidator validator):base("MessageTypeEntity")
		{
			InitClassEmpty(validator, null);
			Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected MessageTypeEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Under the Fast optimisation the fixup is skipped and the state left by the base
			// constructor is used as it is. Any other setting reattaches field info from the
			// shared provider.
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
			// This entity declares no related properties, so every name goes straight to the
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
			// Every field name, known or not, gets a new empty collection and never null, so
			// callers can enumerate the result without a check.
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
			// There are no foreign-key relations, so any field name is ignored and the call has no
			// effect.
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
			// As in SetRelatedEntity, there is nothing to unset for any field name.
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
			// Always empty, so no entity has to be saved after this one in a recursive save.
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}


		/// <summary>Gets a collection of related entities referenced by this entity which this entity depends on (the FK fields of this entity point to the PK fields of the related entities). These entities will have to be persisted before this entity during a recursive save.</summary>
		/// <returns>Collection with 0 or more IEntity objects, referenced by this entity</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			// Always empty, so nothing has to be saved before this one.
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
			// The empty branch writes nothing extra in either mode; all serialized state comes
			// from the base call.
			if (SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
			}
			base.GetObjectData(info, context);
		}
		/// <summary>Returns all EntityRelation objects that are defined to relate this entity with other entities.</summary>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// A new relations object is built on each call.
			return new MessageTypeRelations().GetAllRelations();
		}
			
		/// <summary>Creates a new instance of the factory related to this entity</summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(MessageTypeEntityFactory));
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
			// The false stands for this entity's own collections, of which there are none, so the
			// result always equals the base result.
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
			// Injection runs before OnInitClassMembersComplete, so that hook already sees any
			// injected members.
			PerformDependencyInjection();

			OnInitClassMembersComplete();
		}
		
		/// <summary>Initializes the hashtables for the entity type and entity field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			// Keys must match the mapped field names exactly. Add throws on a duplicate key, and
			// because this runs inside the static constructor, the whole type would then fail with
			// a TypeInitializationException.
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			_fieldsCustomProperties.Add("Id", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertDate", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertPersonId", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("Title", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdateDate", new Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdatePersonId", new Dictionary<string, string>());

		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this MessageTypeEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			// The order matters. OnInitializing runs before any fields exist. Fields must be set
			// before InitClassMembers and before a constructor writes Id. OnInitialized runs last,
			// on a fully built entity.
			OnInitializing();
			Fields = fields ?? CreateFields();
			Validator = validator;
			InitClassMembers();
			

			OnInitialized();
		}

		#region Included Code

		#endregion
	
		/// <summary>Gets the singleton of the
		/// <see cref="Zenrerix.DALAccess.RelationClasses.MessageTypeRelations"/> 
		/// to use.</summary>
		public static MessageTypeRelations Relations { get { return new MessageTypeRelations(); } }
		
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
		
		/// <summary> Gets or sets the Id field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."Id".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual System.Int32 Id
		{
			// The true flag returns the type's default when the stored value is null, so the cast
			// to a non-nullable Int32 does not fail. A new entity reads 0 until Id is set.
			get	{ return (System.Int32)GetValue((int)MessageTypeFieldIndex.Id, true); }
			set	{ SetValue((int)MessageTypeFieldIndex.Id, value); }
		}

		/// <summary> Gets or sets the InsertDate field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): NChar, 0, 0, 24.</remarks>
		public virtual System.String InsertDate
		{
			// The date is held as text in a fixed 24-character NChar column. A shorter value comes
			// back from the database padded with trailing spaces, so compare trimmed values.
			get	{ return (System.String)GetValue((int)MessageTypeFieldIndex.InsertDate, true); }
			set	{ SetValue((int)MessageTypeFieldIndex.InsertDate, value); }
		}

		/// <summary> Gets or sets the InsertPersonId field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			// The false flag keeps null as null, so an unset creator reads as null rather than 0.
			get	{ return (Nullable<System.Int32>)GetValue((int)MessageTypeFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)MessageTypeFieldIndex.InsertPersonId, value); }
		}

		/// <summary> Gets or sets the Title field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."Title".<br/>Table field type characteristics (type, precision, scale, length): NVarChar, 0, 0, 50.</remarks>
		public virtual System.String Title
		{
			// The column holds at most 50 characters.
			get	{ return (System.String)GetValue((int)MessageTypeFieldIndex.Title, true); }
			set	{ SetValue((int)MessageTypeFieldIndex.Title, value); }
		}

		/// <summary> Gets or sets the UpdateDate field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): NChar, 0, 0, 24.</remarks>
		public virtual System.String UpdateDate
		{
			// Same text format as InsertDate: a fixed 24 characters, padded with spaces when
			// shorter.
			get	{ return (System.String)GetValue((int)MessageTypeFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)MessageTypeFieldIndex.UpdateDate, value); }
		}

		/// <summary> Gets or sets the UpdatePersonId field. </summary>
		/// <remarks>Mapped on  table field: "MessageType"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			// Null when no updater is recorded; the false flag passes null through to the nullable
			// cast.
			get	{ return (Nullable<System.Int32>)GetValue((int)MessageTypeFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)MessageTypeFieldIndex.UpdatePersonId, value); }
		}
		
		/// <summary>Returns the InheritanceHierarchyType for this entity, which is None</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType { get { return InheritanceHierarchyType.None;}}
		
		/// <summary>Gets a value indicating whether this instance is a subtype</summary>
		protected override bool LLBLGenProIsSubType { get { return false;}}
		
		/// <summary>Returns the value of the InheritanceInfoProviderInterface.EntityType property.
		/// <br/><br/>Only supported in the Framework, not available in the Library version at the moment.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue { get{ return (int)Zenrerix.DALAccess.EntityType.MessageTypeEntity;} }

		#region Custom Entity code

		#endregion
	}
}
#pragma warning restore
