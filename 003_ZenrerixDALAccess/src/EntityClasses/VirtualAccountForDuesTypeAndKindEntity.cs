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
	/// <summary>Entity class which represents the entity 'VirtualAccountForDuesTypeAndKind'.<br/><br/></summary>
	[Serializable]
	public class VirtualAccountForDuesTypeAndKindEntity : CommonEntityBase
	{
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Initializes the <see cref="VirtualAccountForDuesTypeAndKindEntity"/> class.</summary>
		static VirtualAccountForDuesTypeAndKindEntity()
		{
			SetupCustomPropertyHashtables();
		}
	
		/// <summary>CTor</summary>
		public VirtualAccountForDuesTypeAndKindEntity():base("VirtualAccountForDuesTypeAndKindEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public VirtualAccountForDuesTypeAndKindEntity(IEntityFields2 fields):base("VirtualAccountForDuesTypeAndKindEntity")
		{
			InitClassEmpty(null, fields);
		}
		
		/// <summary>CTor</summary>
		/// <param name="validator">The custom validator object for this VirtualAccountForDuesTypeAndKindEntity</param>
		public VirtualAccountForDuesTypeAndKindEntity(IValidator validator):base("VirtualAccountForDuesTypeAndKindEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for VirtualAccountForDuesTypeAndKind which data should be fetched into this VirtualAccountForDuesTypeAndKind object</param>
		public VirtualAccountForDuesTypeAndKindEntity(System.Int32 id):base("VirtualAccountForDuesTypeAndKindEntity")
		{
			InitClassEmpty(null, null);
			this.Id = id;
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for VirtualAccountForDuesTypeAndKind which data should be fetched into this VirtualAccountForDuesTypeAndKind object</param>
		/// <param name="validator">The custom validator object for this VirtualAccountForDuesTypeAndKindEntity</param>
		public VirtualAccountForDuesTypeAndKindEntity(System.Int32 id, IValidator validator):base("VirtualAccountForDuesTypeAndKindEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}
		
		/// <summary>Protected constructor for deserialization.</summary>
		/// <param name="info">Serialization info.</param>
		/// <param name="context">Serialization context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected VirtualAccountForDuesTypeAndKindEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				this.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
				// __LLBLGENPRO_USER_CODE_REGION_START AdditionalDeserializationConstructor
				// __LLBLGENPRO_USER_CODE_REGION_END				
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
					break;
			}
			
			// __LLBLGENPRO_USER_CODE_REGION_START SetRelatedEntityProperty
			OnSetRelatedEntityProperty(propertyName, entity);
			// __LLBLGENPRO_USER_CODE_REGION_END
		}
	
		/// <summary>Gets the relations collection for the passed in field</summary>
		/// <param name="fieldName">The field to retrieve the relations for.</param>
		/// <returns>the requested relation.</returns>
		/// <remarks>Do not use this method! It is public because it was required by another interface, but it is not for public use! Instead, use the public static .Relations property on the RelationClasses classes, for example: CustomerRelations.OrdersRelation.GetRelationInfo(). This method is called by an interal routine to fetch the right relation by field type</remarks>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}

		/// <summary>Internal use only. Gets the relations collection for the passed in field. Only use for relations of type 1:1, n:1 to retrieve the relation for that field.</summary>
		/// <param name="fieldName">The field to retrieve the relations for.</param>
		/// <returns>the requested relation.</returns>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			return new RelationCollection(); // no relations. Unknown field name passed in
		}
		
		/// <summary>Determines whether this entity has a one-way relation with the property specified</summary>
		/// <param name="propertyName">Name of the property to check</param>
		/// <returns>true if the relation is 1:1 or n:1, false otherwise</returns>
		/// <remarks>Used to determine if to prefetch a certain path or not and to check if a path is valid.</remarks>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfFoundInstances = 0;
			switch(propertyName)
			{
				default:
					break;
			}
			
			// __LLBLGENPRO_USER_CODE_REGION_START CheckIfPropertyIsValid
			if(propertyName == null) {
				return numberOfFoundInstances > 0 || base.CheckOneWayRelations(null);
			}
			// __LLBLGENPRO_USER_CODE_REGION_END
			return base.CheckOneWayRelations(propertyName);
		}
		
		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="relatedEntity">Entity whic his the related entity of this entity.</param>
		/// <param name="fieldName">Name of the field mapped onto the property which has to be set in this entity.</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					break;
			}
			// __LLBLGENPRO_USER_CODE_REGION_START SetRelatedEntity
			// __LLBLGENPRO_USER_CODE_REGION_END
		}
		
		/// <summary>Unsets the related entity property whichrefers to the entity specified. If the property is a collection, it will remove the entity specified from that collection.</summary>
		/// <param name="relatedEntity">Entity which is the related entity of this entity, and which has to be removed.</param>
		/// <param name="fieldName">Name of the field mapped onto the property which has to be removed in this entity.</param>
		/// <param name="signalRelatedEntityManyToOne">if set to true it will notify the manytoone relations of the removed entity.</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne) 
		{
			switch(fieldName)
			{
				default:
					break;
			}
			// __LLBLGENPRO_USER_CODE_REGION_START UnsetRelatedEntity
			// __LLBLGENPRO_USER_CODE_REGION_END
		}
	
		/// <summary>Gets a list of all entities referenced by this entity which are depending on this entity.</summary>
		/// <returns>List with entities referenced by this entity which are depending on this entity.</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			// __LLBLGENPRO_USER_CODE_REGION_START GetDependingRelatedEntities
			// __LLBLGENPRO_USER_CODE_REGION_END
			return toReturn;
		}


		/// <summary>Gets a list of all Entities which depend on this entity.</summary>
		/// <returns>List with entities which depend on this entity.</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			// __LLBLGENPRO_USER_CODE_REGION_START GetDependentRelatedEntities
			// __LLBLGENPRO_USER_CODE_REGION_END
			return toReturn;
		}


		/// <summary>Gets a list of all the member entity Collections which have to be persisted.</summary>
		/// <returns>List with entity collections.</returns>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			// __LLBLGENPRO_USER_CODE_REGION_START GetMemberEntityCollections
			// __LLBLGENPRO_USER_CODE_REGION_END
			return toReturn;
		}

		/// <summary>Populates the serialization info with the data of this entity.</summary>
		/// <param name="info">Serialization info.</param>
		/// <param name="context">Serialization context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				// __LLBLGENPRO_USER_CODE_REGION_START GetObjectInfo
				// __LLBLGENPRO_USER_CODE_REGION_END
			}
			base.GetObjectData(info, context);
		}


		/// <summary>Gets all relations of this entity</summary>
		protected override List<IEntityRelation> GetAllRelations()
		{
			return new VirtualAccountForDuesTypeAndKindRelations().GetAllRelations();
		}
		
		/// <summary>Creates a new instance of the factory related to this entity</summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(VirtualAccountForDuesTypeAndKindEntityFactory));
		}
		
#if !CF
		/// <summary>Adds the member collections to the collections queue for recursive saving.</summary>
		/// <param name="collectionsQueue">Collection queue to add the to be saved member collections to</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
			// __LLBLGENPRO_USER_CODE_REGION_START AddToMemberEntityCollectionsQueue
			// __LLBLGENPRO_USER_CODE_REGION_END
		}


		/// <summary>Gets the member collections from the queue recursive fetch.</summary>
		/// <param name="collectionsQueue">Collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
			// __LLBLGENPRO_USER_CODE_REGION_START GetFromMemberEntityCollectionsQueue
			// __LLBLGENPRO_USER_CODE_REGION_END
		}

		/// <summary>Determines whether this entity has child entities to be saved</summary>
		/// <returns></returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			var hasPopulatedMemberEntityCollections = false;
			// __LLBLGENPRO_USER_CODE_REGION_START HasMemberEntityCollections
			// __LLBLGENPRO_USER_CODE_REGION_END
			return hasPopulatedMemberEntityCollections || base.HasPopulatedMemberEntityCollections();
		}

		/// <summary>Creates the queues for recursive saving or deleting. Should be called with the member requested.</summary>
		/// <param name="collectionsQueue">Collections queue.</param>
		/// <param name="requiredQueue">Required queue.</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
			// __LLBLGENPRO_USER_CODE_REGION_START CreateMemberEntityCollectionsQueue
			// __LLBLGENPRO_USER_CODE_REGION_END
		}
#endif

		/// <summary>Retrieves all data related to entity of type 'VirtualAccountForDuesTypeAndKind' using the requested prefetch path. This is used to get all the directly related
		/// entities. </summary>
		/// <returns>Dictionary with as Key the relation type name (e.g. "Employees") which was followed to reach the entities, and as value the entity (collection) fetched.
		/// The keyvalue can also contain the key '__SELF' which points to 'this', if the prefetch path to fetch has only one large jump (e.g. [VirtualAccountForDuesTypeAndKind] -> [Employee]) and
		/// does not contain subparts like this: [VirtualAccountForDuesTypeAndKind] -> [Employee] -> [Order]</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			// __LLBLGENPRO_USER_CODE_REGION_START GetRelatedData
			// __LLBLGENPRO_USER_CODE_REGION_END
			return toReturn;
		}

		private void InitClassMembers()
		{
			PerformDependencyInjection();
			// __LLBLGENPRO_USER_CODE_REGION_START InitClassMembers
			// __LLBLGENPRO_USER_CODE_REGION_END
			
			OnInitClassMembersComplete();
		}

		/// <summary>Sets up the custom properties hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldHashtable;
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Active", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("DuesKindId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("DuesTypeId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("VirtualAccountId", fieldHashtable);
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this VirtualAccountForDuesTypeAndKindEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			OnInitializing();
			this.Fields = fields ?? CreateFields();
			Validator = validator;
			InitClassMembers();
			// __LLBLGENPRO_USER_CODE_REGION_START InitClassEmpty

			// __LLBLGENPRO_USER_CODE_REGION_END
			OnInitialized();
		}

		/// <summary>The relations object holding all relations of this entity with other entity classes.</summary>
		public static VirtualAccountForDuesTypeAndKindRelations Relations
		{
			get	{ return new VirtualAccountForDuesTypeAndKindRelations(); }
		}
		

		/// <summary>The custom properties for this entity type.</summary>
		/// <remarks>No setter provided, it's a fixed set of custom properties and these can't be removed</remarks>
		public static Dictionary<string, string> CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>The custom properties for this entity instance</summary>
		[Browsable(false)]
		[XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			get { return VirtualAccountForDuesTypeAndKindEntity.CustomProperties; }
		}
		
		/// <summary>The custom field Properties for this entity type.</summary>
		/// <remarks>No setter provided, it's a fixed set of custom field properties and these can't be removed</remarks>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary>The custom field properties for this entity instance</summary>
		[Browsable(false)]
		[XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return VirtualAccountForDuesTypeAndKindEntity.FieldsCustomProperties; }
		}



		/// <summary>Represents the 'Active' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."Active".<br/>
		/// Table field type characteristics (type, precision, scale, length): Bit, 0, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Not Nullable, Not ReadOnly.</remarks>
		public virtual System.Boolean Active
		{
			get { return (System.Boolean)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.Active, true); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.Active, value); }
		}

		/// <summary>Represents the 'DuesKindId' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."DuesKindId".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual Nullable<System.Int32> DuesKindId
		{
			get { return (Nullable<System.Int32>)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesKindId, false); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesKindId, value); }
		}

		/// <summary>Represents the 'DuesTypeId' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."DuesTypeId".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual Nullable<System.Int32> DuesTypeId
		{
			get { return (Nullable<System.Int32>)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesTypeId, false); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.DuesTypeId, value); }
		}

		/// <summary>Represents the 'Id' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."Id".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Not Nullable, ReadOnly.</remarks>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.Id, true); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.Id, value); }
		}

		/// <summary>Represents the 'InsertDate' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."InsertDate".<br/>
		/// Table field type characteristics (type, precision, scale, length): NVarChar, 0, 0, 10.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertDate, true); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertDate, value); }
		}

		/// <summary>Represents the 'InsertPersonId' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."InsertPersonId".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.InsertPersonId, value); }
		}

		/// <summary>Represents the 'UpdateDate' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."UpdateDate".<br/>
		/// Table field type characteristics (type, precision, scale, length): NVarChar, 0, 0, 10.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdateDate, value); }
		}

		/// <summary>Represents the 'UpdatePersonId' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."UpdatePersonId".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.UpdatePersonId, value); }
		}

		/// <summary>Represents the 'VirtualAccountId' property of the 'VirtualAccountForDuesTypeAndKind' entity.<br/></summary>
		/// <remarks>Mapped on view field: "VirtualAccountForDuesTypeAndKind"."VirtualAccountId".<br/>
		/// Table field type characteristics (type, precision, scale, length): Int, 10, 0, 0.<br/>
		/// Table field behavior characteristics (is nullable, is readonly): Yes, Not ReadOnly.</remarks>
		public virtual Nullable<System.Int32> VirtualAccountId
		{
			get { return (Nullable<System.Int32>)GetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.VirtualAccountId, false); }
			set	{ SetValue((int)VirtualAccountForDuesTypeAndKindFieldIndex.VirtualAccountId, value); }
		}

		/// <summary>Returns the value indicating which type of hierarchy this entity is in, if any.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			get { return InheritanceHierarchyType.None;}
		}

		/// <summary>Returns the value indicating if this entity is a subtype in an inheritance structure.</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return false;}
		}
		
		/// <summary>Returns the Type instance representing the type used in the entity inheritance hierarchy type for this entity.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			get { return (int)Zenrerix.DALAccess.EntityType.VirtualAccountForDuesTypeAndKindEntity; }
		}
		
	
		// __LLBLGENPRO_USER_CODE_REGION_START CustomEntityCode
		// __LLBLGENPRO_USER_CODE_REGION_END
	}
}
