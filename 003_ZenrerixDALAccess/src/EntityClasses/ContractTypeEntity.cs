using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.Common;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using System.Xml.Serialization;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;


using SD.LLBLGen.Pro.ORMSupportClasses;


namespace Zenrerix.DALAccess.EntityClasses
{
	// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
	// __LLBLGENPRO_USER_CODE_REGION_END
	
	/// <summary>Entity class which represents the entity 'ContractType'.<br/><br/></summary>
	[Serializable]
	public class ContractTypeEntity : CommonEntityBase
    {
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed.</summary>
		static ContractTypeEntity()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public ContractTypeEntity():base("ContractTypeEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public ContractTypeEntity(IEntityFields2 fields):base("ContractTypeEntity")
		{
			InitClassEmpty(null, fields);
		}

		/// <summary>CTor</summary>
		/// <param name="validator">The custom validator object for this ContractTypeEntity</param>
		public ContractTypeEntity(IValidator validator):base("ContractTypeEntity")
		{
			InitClassEmpty(validator, null);
		}
				
		/// <summary>CTor</summary>
		/// <param name="id">PK value for ContractType which data should be fetched into this ContractType object</param>
		public ContractTypeEntity(System.Int32 id):base("ContractTypeEntity")
		{
			InitClassEmpty(null, null); 
			this.Id = id;
		}

		/// <summary>CTor</summary>
		/// <param name="id">PK value for ContractType which data should be fetched into this ContractType object</param>
		/// <param name="validator">The custom validator object for this ContractTypeEntity</param>
		public ContractTypeEntity(System.Int32 id, IValidator validator):base("ContractTypeEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary>Private CTor, for (de)serialization</summary>
#if !CF
		[EditorBrowsable(EditorBrowsableState.Never)]
#endif
		protected ContractTypeEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast) { FixupDeserialization(FieldInfoProviderSingleton.GetInstance()); }
			// __LLBLGENPRO_USER_CODE_REGION_START DeserializationConstructor

			// __LLBLGENPRO_USER_CODE_REGION_END
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <remarks>Used by prefetch path logic.</remarks>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			switch(propertyName)
			{
				default:
					OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
			// __LLBLGENPRO_USER_CODE_REGION_START AdditionalSetRelatedEntityProperty
			// __LLBLGENPRO_USER_CODE_REGION_END
		}

		/// <summary>Gets the relations collection for the property / collection with the name specified.</summary>
		/// <returns>Collection of relations for the field name specified, or null if it the field is not known</returns>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return ContractTypeEntity.GetRelationsForField(fieldName);
		}

		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			RelationCollection toReturn = new RelationCollection();
			switch(fieldName)
			{
				default:
					break;
			}
			return toReturn;
		}
	
		/// <summary>Sets the member variable related to the property specified runtime if necessary.</summary>
		/// <param name="propertyName">The name of the property.</param>
		/// <returns>True if the property name is a one-way singular related entity property, false otherwise</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			switch(propertyName) 
			{
		
				default:
				{
					int numberOfOneWayRelations = 0;
					switch(propertyName)
					{
						case null:
						{
							break;
						}
						default:
						{
							return base.CheckOneWayRelations(propertyName);
						}
					}	
					return ((numberOfOneWayRelations > 0) || base.CheckOneWayRelations(null));
				}
			}		
		}
	
	#region Custom Entity code
		
		// __LLBLGENPRO_USER_CODE_REGION_START CustomEntityCode
		// __LLBLGENPRO_USER_CODE_REGION_END

		/// <summary>Sets the related entity property into the member variable/field specified- not nested</summary>
		/// <param name="relatedEntity">Entity to set as a related entity</param>
		/// <param name="fieldName">Field name which points to the member variable of the related entity to set</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					// Nothing set, fieldname is unknown
					break;
			}
		}

		/// <summary>Unsets the related entity property into the member variable/field specified.</summary>
		/// <param name="relatedEntity">Entity to unset as a related entity</param>
		/// <param name="signalRelatedEntityManyToOne">if set to true it will notify the manyToOne related entity.</param>
		/// <param name="fieldName">Field name which points to the member variable of the related entity to unset</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			switch(fieldName)
			{
				default:
					// Nothing set, fieldname is unknown
					break;
			}
		}

		/// <summary>Gets the collection of related entities which are depending on this entity entity into the member variable/field specified.
		/// These related entities have to be saved BEFORE this entity entity is saved. This is for example the case if this entity.</summary>
		/// <returns>Collection of related entities</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			var toReturn = new List<IEntity2>();
			return toReturn;
		}

		/// <summary>Gets the collection of related entities which are depending on this entity entity into the member variable/field specified.
		/// These related entities have to be saved AFTER this entity entity is saved. For example, entities with a FK pointing to an 
		/// auto-increment field in this entity.</summary>
		/// <returns>Collection of related entities</returns>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			var toReturn = new List<IEntity2>();
			return toReturn;
		}

		/// <summary>Gets the collection of all member entity collections of this entity entity.</summary>
		/// <returns>Collection of member entity collections</returns>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			var toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

#if !CF
		/// <summary>ISerializable member. Does custom serialization so event handlers do not need to be serialized as well.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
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
#endif

		/// <summary>Returns the relations collection for all relations this type has. </summary>
		protected override List<IEntityRelation> GetAllRelations()
		{
			return new ContractTypeRelations().GetAllRelations();
		}

		/// <summary>Creates a new instance of the factory related to this entity</summary>
		protected override IEntityFactory2 CreateEntityFactory() 
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(ContractTypeEntityFactory));
		}

		/// <summary>Adds the member entity collections queue new to the queue specified.</summary>
		/// <param name="collectionsQueue">Queue to enqueue the collections to fetch</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Gets the member entity collections queue from the queue specified.</summary>
		/// <param name="collectionsQueue">Queue to dequeue the collections to fetch from</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}
		/// <summary>Determines whether this entity has populated member entity collections. This method is only usable for framework internal purposes !</summary>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			return (base.HasPopulatedMemberEntityCollections());
		}



		/// <summary>Creates the member entity collections queue for the queue specified. Per member entity collection queued, a boolean is enqueued which indicates whether the collection
		/// is required (true) or optional (false)</summary>
		/// <param name="collectionsQueue">Queue to enqueue the collections to fetch</param>
		/// <param name="requiredQueue">Queue to enqueue the booleans which indicate whether the collection is required or not. Per collection to fetch into collectionsQueue, a boolean
		/// is enqueued which indicates whether the collection is required (true) or optional (false)</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		/// <summary>Creates a collection with all related data properties for this entity object. Is used by data binding code.</summary>
		/// <returns>Keyvaluepairs with propertyname and value of all related data properties. </returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			var toReturn = new Dictionary<string, object>();
			return toReturn;
		}
		#endregion

		#region Included Code

		#endregion
		
		/// <summary>Initializes the class members</summary>
		private void InitClassMembers()
		{
			PerformDependencyInjection();
			
			// __LLBLGENPRO_USER_CODE_REGION_START InitClassMembers
			// __LLBLGENPRO_USER_CODE_REGION_END

			OnInitClassMembersComplete();
		}

		/// <summary>Sets up the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldHashtable;
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("HaveReminder", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Mandatory", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Title", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}



		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validatorToUse">Validator to use.</param>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		private void InitClassEmpty(IValidator validatorToUse, IEntityFields2 fields)
		{
			OnInitializing();

			this.Fields = fields ?? CreateFields();
			this.Validator = validatorToUse;
			InitClassMembers();

			// __LLBLGENPRO_USER_CODE_REGION_START InitClassEmpty

			// __LLBLGENPRO_USER_CODE_REGION_END	
			
			OnInitialized();
		}

		/// <summary>The relations object holding all relations of this entity with other entity classes.</summary>
		public static ContractTypeRelations Relations
		{
			get	{ return new ContractTypeRelations(); }
		}

		/// <summary>Static property dictionary instance which is filled with the custom properties of this entity type.</summary>
		public static Dictionary<string, string> CustomProperties
		{
			get { return _customProperties; }
		}

		/// <summary>Gets all custom properties. </summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			get { return ContractTypeEntity.CustomProperties; }
		}

		/// <summary>Static property dictionary instance which is filled with the field custom properties of this entity type.</summary>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties; }
		}

		/// <summary>Gets all field custom properties. </summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return ContractTypeEntity.FieldsCustomProperties; }
		}



		#region Class Property Declarations



		/// <summary>Gets / sets the value of the CostKindId field. </summary>
		public virtual System.Int32? CostKindId
		{
			get { return (System.Int32?)GetValue((int)ContractTypeFieldIndex.CostKindId, false); }
			set	{ SetValue((int)ContractTypeFieldIndex.CostKindId, value); }
		}

		/// <summary>Gets / sets the value of the HaveReminder field. </summary>
		public virtual System.Boolean HaveReminder
		{
			get { return (System.Boolean)GetValue((int)ContractTypeFieldIndex.HaveReminder, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.HaveReminder, value); }
		}

		/// <summary>Gets / sets the value of the Id field. </summary>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)ContractTypeFieldIndex.Id, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.Id, value); }
		}

		/// <summary>Gets / sets the value of the InsertDate field. </summary>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)ContractTypeFieldIndex.InsertDate, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.InsertDate, value); }
		}

		/// <summary>Gets / sets the value of the InsertPersonId field. </summary>
		public virtual System.Int32? InsertPersonId
		{
			get { return (System.Int32?)GetValue((int)ContractTypeFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)ContractTypeFieldIndex.InsertPersonId, value); }
		}

		/// <summary>Gets / sets the value of the Mandatory field. </summary>
		public virtual System.Boolean Mandatory
		{
			get { return (System.Boolean)GetValue((int)ContractTypeFieldIndex.Mandatory, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.Mandatory, value); }
		}

		/// <summary>Gets / sets the value of the Title field. </summary>
		public virtual System.String Title
		{
			get { return (System.String)GetValue((int)ContractTypeFieldIndex.Title, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.Title, value); }
		}

		/// <summary>Gets / sets the value of the UpdateDate field. </summary>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)ContractTypeFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)ContractTypeFieldIndex.UpdateDate, value); }
		}

		/// <summary>Gets / sets the value of the UpdatePersonId field. </summary>
		public virtual System.Int32? UpdatePersonId
		{
			get { return (System.Int32?)GetValue((int)ContractTypeFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)ContractTypeFieldIndex.UpdatePersonId, value); }
		}

		#endregion
		
		#region Custom Properties
		/// <summary> The hierarchy type of this entity. It is a value of the ORMSupportClasses.InheritanceHierarchyType enum.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType { get { return InheritanceHierarchyType.None;}}

		/// <summary>Indicates if this entity is a subtype of another entity.</summary>
		protected override bool LLBLGenProIsSubType { get { return ((InheritanceHierarchyType)LLBLGenProIsInHierarchyOfType)==InheritanceHierarchyType.TargetPerEntityHierarchy;}}

		/// <summary>Returns the value of the entity type property of this entity.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue { get { return (int)Zenrerix.DALAccess.EntityType.ContractTypeEntity; } }

		#endregion


    }
}
