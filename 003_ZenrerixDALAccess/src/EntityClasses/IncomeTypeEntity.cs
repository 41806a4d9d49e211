using System;
using System.Collections.Generic;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.RelationClasses;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>
	/// Entity class which represents the entity 'IncomeType'.
	/// </summary>
	[global::System.Serializable]
	public class IncomeTypeEntity : CommonEntityBase
	{
		private static global::System.Collections.Generic.Dictionary<string, string> _customProperties;
		private static global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary> Static CTor for setting up custom property hashtables. </summary>
		static IncomeTypeEntity()
		{
			// Runs once per type before first use. If SetupCustomPropertyHashtables throws, for
			// example on a duplicate key, the type cannot be used for the rest of the AppDomain's
			// life.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public IncomeTypeEntity():base("IncomeTypeEntity")
		{
			InitClassEmpty(null, null);
		}

		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public IncomeTypeEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("IncomeTypeEntity")
		{
			InitClassEmpty(null, fields);
		}
		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this IncomeTypeEntity</param>
		public IncomeTypeEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("IncomeTypeEntity")
		{
			InitClassEmpty(validator, null);
		}
		/// <summary> CTor</summary>
		/// <param name="incomeId">PK value for IncomeType which data should be fetched into this IncomeType object</param>
		public IncomeTypeEntity(System.Int32 incomeId):base("IncomeTypeEntity")
		{
			InitClassEmpty(null, null);
			// The key is set only after InitClassEmpty has assigned Fields, because the setter
			// writes into them. This constructor only stores the value and reads nothing from the
			// database.
			this.IncomeId = incomeId;
		}
		/// <summary> CTor</summary>
		/// <param name="incomeId">PK value for IncomeType which data should be fetched into this IncomeType object</param>
		/// <param name="validator">The custom validator object for this IncomeTypeEntity</param>
		public IncomeTypeEntity(System.Int32 incomeId, global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("IncomeTypeEntity")
		{
			InitClassEmpty(validator, null);
			this.IncomeId = incomeId;
		}

		/// <summary> Protected CTor for deserialization</summary>
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		protected IncomeTypeEntity(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// The fix-up runs only when the serializer is not in Fast mode. In Fast mode nothing
			// more is done here after the base constructor.
			if(SerializationHelper.Optimization != global::SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
			{
				base.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
		/// <param name="propertyName"></param>
		/// <param name="entity"></param>
		protected override void SetRelatedEntityProperty(string propertyName, global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore entity)
		{
			switch(propertyName)
			{
				default:
					// With no relations, every property name falls to the default branch and goes
					// to the OnSetRelatedEntityProperty hook.
					OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}
		/// <summary>Gets all related data objects, based on the field Name specified</summary>
		/// <returns>Collection with related entities</returns>
		/// <param name="fieldName">Name of the field mapped onto the related entity(s) to retrieve.</param>
		protected override global::SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}

		internal static global::SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
		{
			// Every field name gets a new, empty collection, never null.
			global::SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection relations = new global::SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
			switch(fieldName)
			{
				default:
					break;
			}
			return relations;
		}
		/// <summary>Determines whether there are more one way relations than normal.</summary>
		/// <param name="propertyName">Propertyname that is to ignore</param>
		/// <returns>true if there are more, otherwise false</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneWayRelations = 0;
			switch(propertyName)
			{
				case null:
					// This entity has no one-way relations and the local count stays zero, so both
					// branches return the base class's answer.
					return (numberOfOneWayRelations > 0) || base.CheckOneWayRelations(null);
				default:
					return base.CheckOneWayRelations(propertyName);
			}
		}
		/// <summary>Sets the member variable to the entity specified. If it's an m:1, the field will be set. If it's a 1:1, the related entity will be set.</summary>
		/// <param name="relatedEntity"></param>
		/// <param name="fieldName"></param>
		protected override void SetRelatedEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName)
		{
			// No relations exist, so any field name is ignored and nothing is set.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Unsets the related entity (1:1) or foreign key field (m:1) which depends on this entity.</summary>
		/// <param name="relatedEntity"></param>
		/// <param name="fieldName"></param>
		/// <param name="signalRelatedEntityManyToOne">if set to true it will call the method on the other side of this relation (if it's a 1:1)</param>
		protected override void UnsetRelatedEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			// Likewise, any field name is ignored and nothing is unset.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Gets a list of all entities on the other side of the relations the entity has which depend on the entity.</summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependingRelatedEntities()
		{
			// Returns a new empty list on every call, because nothing depends on this entity.
			global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all entities on the other side of the relations the entity has which the entity depends on through a non-optional relation.</summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependentRelatedEntities()
		{
			// Returns a new empty list, because this entity depends on no other entity.
			global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all member-entitycollections. </summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> GetMemberEntityCollections()
		{
			// No member collections exist, so the list is always empty.
			global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> toReturn = new global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2>();
			return toReturn;
		}

		/// <summary>ISerializable member. Serializes members of this entity class and uses the base class' implementation to serialize the rest.</summary>
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		protected override void GetObjectData(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context)
		{
			if(SerializationHelper.Optimization != global::SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
			{
			}
			// Perform regular entity serialization
			base.GetObjectData(info, context);
		}

		/// <summary> Gets all relations of this Entity object.</summary>
		/// <returns> List with IEntityRelation objects which represent the relations of this entity object.</returns>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
		{
			return new global::Zenrerix.DALAccess.RelationClasses.IncomeTypeRelations().GetAllRelations();
		}

		/// <summary>Creates the entity factory for this type</summary>
		/// <returns>created factory</returns>
		protected override global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
		{
			// The factory is taken from the factory cache by type rather than built for each
			// entity.
			return global::SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(global::Zenrerix.DALAccess.FactoryClasses.IncomeTypeEntityFactory));
		}

		/// <summary>Adds the member collections which are to be persisted (read: saved) into the queue specified. </summary>
		/// <param name="collectionsQueue">queue with IEntityCollection2 objects to save</param>
		protected override void AddToMemberEntityCollectionsQueue(System.Collections.Generic.Queue<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Gets the member collections which have been fetched into the queue specified. </summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(System.Collections.Generic.Queue<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Determines whether this entity has populated any of its embedded member entity collections.</summary>
		/// <returns>true if one or more of the embedded member collections of this entity have been populated, otherwise false.</returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			bool isAnyCollectionPopulated = false;
			// The local is always false, so the result is the base class's answer.
			return isAnyCollectionPopulated || base.HasPopulatedMemberEntityCollections();
		}

		/// <summary>Creates the collections which are part of this entity (read: the member collections)</summary>
		/// <param name="collectionsQueue">Queue with the collections to create</param>
		/// <param name="requiredQueue">Determines whether the collections passed in the queue are required to be there or to create.</param>
		protected override void CreateMemberEntityCollectionsQueue(System.Collections.Generic.Queue<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue, System.Collections.Generic.Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}

		/// <summary>Creates the related data hashtable</summary>
		protected override System.Collections.Generic.Dictionary<string, object> GetRelatedData()
		{
			var toReturn = new System.Collections.Generic.Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Initializes the class members</summary>
		private void InitClassMembers()
		{
			// Injection runs before OnInitClassMembersComplete so that the hook sees the injected
			// members.
			PerformDependencyInjection();

			OnInitClassMembersComplete();
		}

		#region Custom Property Hashtable Setup
		/// <summary> Initializes the hashtables for the entity type and entity field custom properties. </summary>
		private static void SetupCustomPropertyHashtables()
		{
			_customProperties = new global::System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties = new global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>>();
			// Keys are the field property names. Dictionary.Add throws on a duplicate, so each
			// field may be listed only once. A field without an entry here has no custom-property
			// table.
			_fieldsCustomProperties.Add("IncomeGroup", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("IncomeId", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("IncomeName", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("IncomeTopGroup", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("IsSystematic", new global::System.Collections.Generic.Dictionary<string, string>());
		}
		#endregion

		/// <summary>Inits this entity using the passed in validator instance. </summary>
		private void InitClassEmpty(global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// OnInitializing runs before Fields is assigned, so an override of it must not read or
			// write field properties.
			OnInitializing();
			// A null fields argument gets a fresh set from CreateFields, and a supplied set is
			// used instead. Fields must be in place before Validator and InitClassMembers, since
			// the hooks and property setters work on them.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();
			// OnInitialized runs last, once fields, validator and members are all in place.
			OnInitialized();
		}

		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static global::Zenrerix.DALAccess.RelationClasses.IncomeTypeRelations Relations
		{
			// Each get builds a new IncomeTypeRelations object.
			get	{ return new global::Zenrerix.DALAccess.RelationClasses.IncomeTypeRelations(); }
		}
		/// <summary> Static property which retrieves the custom properties hashtable. </summary>
		public static global::System.Collections.Generic.Dictionary<string, string> CustomProperties
		{
			// Static, so every IncomeTypeEntity shares this one dictionary, and a change made
			// through it shows in all of them.
			get { return _customProperties;	}
		}
		/// <summary> Property which retrieves the custom properties hashtable of this entity instance. </summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override global::System.Collections.Generic.Dictionary<string, string> CustomPropertiesOfType
		{
			// Returns the type-wide table, not a per-instance one.
			get	{ return CustomProperties; }
		}
		/// <summary> Static property which retrieves the fields custom properties hashtable. </summary>
		public static global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties; }
		}
		/// <summary> Property which retrieves the fields custom properties hashtable of this entity instance. </summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties; }
		}

		/// <summary> The IncomeGroup property of the Entity IncomeType</summary>
		public virtual System.String IncomeGroup
		{
			get { return (System.String)GetValue((int)IncomeTypeFieldIndex.IncomeGroup, true); }
			set	{ SetValue((int)IncomeTypeFieldIndex.IncomeGroup, value);	}
		}

		/// <summary> The IncomeId property of the Entity IncomeType</summary>
		public virtual System.Int32 IncomeId
		{
			// IncomeId is a non-nullable Int32, so the getter passes true to have GetValue hand
			// back the type's default for a NULL. A null could not be unboxed by the
			// (System.Int32) cast.
			get { return (System.Int32)GetValue((int)IncomeTypeFieldIndex.IncomeId, true); }
			set	{ SetValue((int)IncomeTypeFieldIndex.IncomeId, value);	}
		}

		/// <summary> The IncomeName property of the Entity IncomeType</summary>
		public virtual System.String IncomeName
		{
			get { return (System.String)GetValue((int)IncomeTypeFieldIndex.IncomeName, true); }
			set	{ SetValue((int)IncomeTypeFieldIndex.IncomeName, value);	}
		}

		/// <summary> The IncomeTopGroup property of the Entity IncomeType</summary>
		public virtual System.String IncomeTopGroup
		{
			get { return (System.String)GetValue((int)IncomeTypeFieldIndex.IncomeTopGroup, true); }
			set	{ SetValue((int)IncomeTypeFieldIndex.IncomeTopGroup, value);	}
		}

		/// <summary> The IsSystematic property of the Entity IncomeType</summary>
		public virtual System.Boolean IsSystematic
		{
			// IsSystematic is non-nullable and passes true, so a NULL reads back as false, the
			// Boolean default.
			get { return (System.Boolean)GetValue((int)IncomeTypeFieldIndex.IsSystematic, true); }
			set	{ SetValue((int)IncomeTypeFieldIndex.IsSystematic, value);	}
		}

		/// <summary>Returns the type of the inheritance hierarchy this entity is in.</summary>
		protected override global::SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType		{ get { return global::SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None;}}

		/// <summary>Returns true if this entity is a subtype in an inheritance hierarchy.</summary>
		protected override bool LLBLGenProIsSubType		{ get { return false;}}

		/// <summary> Returns the value of the entity type property of this object.</summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			// Each entity class returns its own value: 34 here and 35 for IssuedChequeEntity.
			get { return (int)34;}
		}
	}
}
