using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using System.Collections.Generic;
using System.Xml.Serialization;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess.HelperClasses;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>Entity class which represents the entity 'ExpenseTypeUnit'.<br/><br/></summary>
	[Serializable]
	public class ExpenseTypeUnitEntity : CommonEntityBase
	{
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;
		

		#if !CF
		/// <summary> CA installs Code Access Security. The following attribute needs to be specified to make the framework work with CAS.</summary>
		[System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags = System.Security.Permissions.SecurityPermissionFlag.SerializationFormatter)]
		#endif
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected ExpenseTypeUnitEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.All)
			{
				FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}


		/// <summary>Initializes the class members</summary>
		private void InitClassMembers()
		{
			this.PerformDependencyInjection();
			this.OnInitClassMembersComplete();
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this ExpenseTypeUnitEntity</param>
		/// <param name="fields">Fields of this entity</param>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			OnInitializing();
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();
			OnInitialized();
		}
		
		/// <summary>Initialize the custom properties.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldHashtable;
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UnitIdnew", fieldHashtable);
		}

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or a derived class is constructed. </summary>
		static ExpenseTypeUnitEntity()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnitEntity"/> class.</summary>
		public ExpenseTypeUnitEntity() : base("ExpenseTypeUnitEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnitEntity"/> class.</summary>
		/// <param name="validator">The custom validator object for this ExpenseTypeUnitEntity</param>
		public ExpenseTypeUnitEntity(IValidator validator) : base("ExpenseTypeUnitEntity")
		{
			InitClassEmpty(validator, null);
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnitEntity"/> class.</summary>
		/// <param name="fields">Fields object with value(s) for the new entity. Usable for databinding.</param>
		public ExpenseTypeUnitEntity(IEntityFields2 fields) : base("ExpenseTypeUnitEntity")
		{
			InitClassEmpty(null, fields);
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnitEntity"/> class.</summary>
		/// <param name="id">PK value for ExpenseTypeUnit which data should be fetched into this ExpenseTypeUnit object</param>
		public ExpenseTypeUnitEntity(System.Int32 id) : base("ExpenseTypeUnitEntity")
		{
			InitClassEmpty(null, null);
			this.Id = id;
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeUnitEntity"/> class.</summary>
		/// <param name="id">PK value for ExpenseTypeUnit which data should be fetched into this ExpenseTypeUnit object</param>
		/// <param name="validator">The custom validator object for this ExpenseTypeUnitEntity</param>
		public ExpenseTypeUnitEntity(System.Int32 id, IValidator validator) : base("ExpenseTypeUnitEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static ExpenseTypeUnitRelations Relations
		{
			get	{ return new ExpenseTypeUnitRelations(); }
		}

		/// <summary>Gets the custom properties for this entity type.</summary>
		public static Dictionary<string, string> CustomProperties
		{
			get { return _customProperties;}
		}
		
		/// <summary>Gets the custom properties for the passed fieldname.</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			get { return ExpenseTypeUnitEntity.CustomProperties;}
		}

		/// <summary>Gets the custom properties for this entity type's fields.</summary>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}
		
		/// <summary>Gets the custom properties for the passed fieldname.</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return ExpenseTypeUnitEntity.FieldsCustomProperties;}
		}

		/// <summary> Gets / sets the value of the CostKindId field.<br/><br/></summary>
		public virtual System.Int32 CostKindId
		{
			get { return (System.Int32)GetValue((int)ExpenseTypeUnitFieldIndex.CostKindId, true); }
			set	{ SetValue((int)ExpenseTypeUnitFieldIndex.CostKindId, value); }
		}

		/// <summary> Gets / sets the value of the GroupId field.<br/><br/></summary>
		public virtual System.Int32 GroupId
		{
			get { return (System.Int32)GetValue((int)ExpenseTypeUnitFieldIndex.GroupId, true); }
			set	{ SetValue((int)ExpenseTypeUnitFieldIndex.GroupId, value); }
		}

		/// <summary> Gets / sets the value of the Id field.<br/><br/></summary>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)ExpenseTypeUnitFieldIndex.Id, true); }
			set	{ SetValue((int)ExpenseTypeUnitFieldIndex.Id, value); }
		}

		/// <summary> Gets / sets the value of the UnitId_ field.<br/><br/></summary>
		public virtual System.String UnitId_
		{
			get { return (System.String)GetValue((int)ExpenseTypeUnitFieldIndex.UnitId_, true); }
			set	{ SetValue((int)ExpenseTypeUnitFieldIndex.UnitId_, value); }
		}

		/// <summary> Gets / sets the value of the UnitIdnew field.<br/><br/></summary>
		public virtual Nullable<System.Int32> UnitIdnew
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeUnitFieldIndex.UnitIdnew, false); }
			set	{ SetValue((int)ExpenseTypeUnitFieldIndex.UnitIdnew, value); }
		}

		/// <summary>Gets the inheritance hierarchy type of this entity.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			get { return InheritanceHierarchyType.None;}
		}

		/// <summary>Returns true if this entity has a PK which is also a FK on a related entity (1:1). Base class always returns false.</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return false; }
		}

		/// <summary>Returns the type value of this entity.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			get { return 27; }
		}

		/// <summary>Sets the related entity property to the entity specified. If the property name specified is incorrect or doesn't exist, it will throw. If the passed in entity isn't compatible with the target property, an exception is thrown.</summary>
		/// <param name="propertyName">Name of the property which should be set.</param>
		/// <param name="entity">Entity to set as an related entity.</param>
		protected override void SetRelatedEntityProperty(string propertyName, IEntityCore entity)
		{
			switch(propertyName)
			{
				default:
					break;
			}

			OnSetRelatedEntityProperty(propertyName, entity);
		}

		/// <summary>Returns the relations of this entity (=collection of IRelation objects) which form the relations of fieldName. Hierarchy relations are not considered for this method.</summary>
		/// <returns>IRelation objects which rom the relations the field fieldName has.</returns>
		/// <remarks>Behavior is unspecified when called for fields of the sub-type of a 1:1 inheritance.</remarks>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}

		/// <summary>Returns the relations of this entity (=collection of IRelation objects) which form the relations of fieldName. Hierarchy relations are not considered for this method.</summary>
		/// <returns>IRelation objects which form the relations the field fieldName has.</returns>
		/// <remarks>Used by Inheritance Info providers to get relation info for a field.</remarks>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			RelationCollection relations = new RelationCollection();
			switch(fieldName)
			{
				default:
					break;
			}
			return relations;
		}

		/// <summary>Evaluates the passed in propertyName and returns true if it should serialize a related entity using a one-way relation (so without a reference back to this element in the graph).</summary>
		/// <returns>True doo one-way serialization of the related property, otherwise false.</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneWayRelations = 0;
			switch(propertyName)
			{
				default:
					return numberOfOneWayRelations > 0 ? true : base.CheckOneWayRelations(propertyName);
			}
		}
		
		/// <summary> Sets the related entity property to the entity specified. Used by prefetch path logic.</summary>
		/// <param name="relatedEntity">Entity to set as a related entity</param>
		/// <param name="fieldName">Name of the field for which we're setting this related entity</param>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary> Unsets the related entity property to the entity specified. Reverses actions taken by SetRelatedEntity()</summary>
		/// <param name="relatedEntity">Entity to unset as a related entity</param>
		/// <param name="fieldName">Name of the field for which we're setting this related entity</param>
		/// <param name="signalRelatedEntityManyToOne">when true it will signal to the related entity (if any) that it is released by this entity in the case it has a m:1 relation to it</param>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Gets a list of all entities referenced by this entity as a master in RI relations.</summary>
		/// <returns>Referenced entities by this entity.</returns>
		protected override List<IEntity2> GetDependingRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all entities referenced which An entity as an FK in RI relations should be saved before this entity.</summary>
		/// <returns>Referenced entities by this entity.</returns>
		/// <remarks>As RI isn't implemented, this method always returns an empty list.</remarks>
		protected override List<IEntity2> GetDependentRelatedEntities()
		{
			List<IEntity2> toReturn = new List<IEntity2>();
			return toReturn;
		}
		
		/// <summary>Gets a list with all the entity collections (=collections of entities) which are related to this entity. This method is used for recursive processing of an object graph.</summary>
		/// <returns>Collection of IEntityCollection2 objects with all related entity collections.</returns>
		/// <remarks>It's a list of collections as that way it's flexible enough for change tracking.</remarks>
		protected override List<IEntityCollection2> GetMemberEntityCollections()
		{
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

		#region Custom Serialization code
		#if !CF
		/// <summary>
		/// Method called when serialization is about to happen
		/// </summary>
		/// <param name="info">The serialization object.</param>
		/// <param name="context">The serialization context</param>
		[System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags = System.Security.Permissions.SecurityPermissionFlag.SerializationFormatter)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.All)
			{
			}
			
			base.GetObjectData(info, context);
		}
		#endif

		/// <summary>Returns a collection of all relations for this type.</summary>
		protected override List<IEntityRelation> GetAllRelations()
		{
			return new ExpenseTypeUnitRelations().GetAllRelations();;
		}

		/// <summary>Creates the entity factory for this type.</summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(ExpenseTypeUnitEntityFactory));
		}
		
		/// <summary>Adds the members collections to the collections queues.</summary>
		/// <param name="collectionsQueue">Queue of the collections to save first.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}
		
		/// <summary>Gets the member collections from the collection queues. Only member collections which were obtained through GetMemberEntityCollections are considered.</summary>
		/// <param name="collectionsQueue">Queue of the collections to save first.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}
		#endregion

		/// <summary>Returns true if any of the member entity collections of this entity contain 1 or more items. Base implementation returns false always.</summary>
		/// <returns>true if any of the member entity collections of this entity contain 1 or more items</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			return false || base.HasPopulatedMemberEntityCollections();
		}

		/// <summary>Creates the collections for the collections queues.</summary>
		/// <param name="collectionsQueue">Queue of the collections to save first.</param>
		/// <param name="requiredQueue">The booleans which indicate whether the collection is required</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		
		/// <summary> Gets all related data objects as hashed on their name</summary>
		/// <returns>Name of all related data elements as keys and the elements as values, or empty if none.</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}
	}
}
