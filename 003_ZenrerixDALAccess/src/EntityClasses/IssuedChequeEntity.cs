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
	/// Entity class which represents the entity 'IssuedCheque'.
	/// </summary>
	[global::System.Serializable]
	public class IssuedChequeEntity : CommonEntityBase
	{
		private static global::System.Collections.Generic.Dictionary<string, string> _customProperties;
		private static global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary> Static CTor for setting up custom property hashtables. </summary>
		static IssuedChequeEntity()
		{
			// Runs once per type before first use. An exception from
			// SetupCustomPropertyHashtables, such as a duplicate key, leaves the type unusable for
			// the rest of the AppDomain's life.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public IssuedChequeEntity():base("IssuedChequeEntity")
		{
			InitClassEmpty(null, null);
		}

		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public IssuedChequeEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("IssuedChequeEntity")
		{
			InitClassEmpty(null, fields);
		}
		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this IssuedChequeEntity</param>
		public IssuedChequeEntity(global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("IssuedChequeEntity")
		{
			InitClassEmpty(validator, null);
		}
		/// <summary> CTor</summary>
		/// <param name="id">PK value for IssuedCheque which data should be fetched into this IssuedCheque object</param>
		public IssuedChequeEntity(System.Int32 id):base("IssuedChequeEntity")
		{
			InitClassEmpty(null, null);
			// Id is set only after InitClassEmpty has assigned Fields, because the setter writes
			// into them. Nothing is read from the database here.
			this.Id = id;
		}
		/// <summary> CTor</summary>
		/// <param name="id">PK value for IssuedCheque which data should be fetched into this IssuedCheque object</param>
		/// <param name="validator">The custom validator object for this IssuedChequeEntity</param>
		public IssuedChequeEntity(System.Int32 id, global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("IssuedChequeEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary> Protected CTor for deserialization</summary>
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		protected IssuedChequeEntity(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// FixupDeserialization runs only outside Fast serialization mode. In Fast mode the
			// base constructor's result is kept unchanged.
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
					// With no relations, every property name reaches the default branch and is
					// passed to the OnSetRelatedEntityProperty hook.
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
					// This entity has no one-way relations and the count stays zero, so both
					// branches give the base class's answer.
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
			// No relations exist, so any field name is ignored.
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
			// Likewise, unsetting does nothing for any field name.
			switch(fieldName)
			{
				default:
					break;
			}
		}

		/// <summary>Gets a list of all entities on the other side of the relations the entity has which depend on the entity.</summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependingRelatedEntities()
		{
			// Returns a new empty list on each call, because no entity depends on this one.
			global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all entities on the other side of the relations the entity has which the entity depends on through a non-optional relation.</summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependentRelatedEntities()
		{
			// Returns a new empty list, because this entity depends on none.
			global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
			return toReturn;
		}

		/// <summary>Gets a list of all member-entitycollections. </summary>
		protected override global::System.Collections.Generic.List<global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> GetMemberEntityCollections()
		{
			// No member collections, so the result is always empty.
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
			// Builds a new IssuedChequeRelations on every call.
			return new global::Zenrerix.DALAccess.RelationClasses.IssuedChequeRelations().GetAllRelations();
		}

		/// <summary>Creates the entity factory for this type</summary>
		/// <returns>created factory</returns>
		protected override global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
		{
			// The factory comes from the factory cache by type and is not created per entity.
			return global::SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(global::Zenrerix.DALAccess.FactoryClasses.IssuedChequeEntityFactory));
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
			// The local is always false, so the base class decides the result.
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
			// One entry per field property, fifteen in all. Dictionary.Add throws on a repeated
			// name, so a field must appear once and under its exact property name.
			_fieldsCustomProperties.Add("AccountId", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("Amount", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("CheckBookId", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("ChequeDate", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("Comment", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("DarVajh", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("Id", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertDate", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("InsertPersonId", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("Number", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("ReturnBackDate", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("Ssid", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdateDate", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("UpdatePersonId", new global::System.Collections.Generic.Dictionary<string, string>());
			_fieldsCustomProperties.Add("VosoolDate", new global::System.Collections.Generic.Dictionary<string, string>());
		}
		#endregion

		/// <summary>Inits this entity using the passed in validator instance. </summary>
		private void InitClassEmpty(global::SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, global::SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// OnInitializing runs before Fields is assigned, so an override must not touch field
			// properties.
			OnInitializing();
			// A null fields argument gets a fresh set from CreateFields, and a supplied set is
			// used instead. Fields must exist before Validator and InitClassMembers, since the
			// hooks and setters use them.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();
			// OnInitialized runs last, once fields, validator and members are in place.
			OnInitialized();
		}

		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static global::Zenrerix.DALAccess.RelationClasses.IssuedChequeRelations Relations
		{
			// Each get returns a new IssuedChequeRelations object.
			get	{ return new global::Zenrerix.DALAccess.RelationClasses.IssuedChequeRelations(); }
		}
		/// <summary> Static property which retrieves the custom properties hashtable. </summary>
		public static global::System.Collections.Generic.Dictionary<string, string> CustomProperties
		{
			// Static, so every IssuedChequeEntity shares this dictionary, and changes made through
			// it are seen by all instances.
			get { return _customProperties;	}
		}
		/// <summary> Property which retrieves the custom properties hashtable of this entity instance. </summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override global::System.Collections.Generic.Dictionary<string, string> CustomPropertiesOfType
		{
			// Returns the type-wide table, not a per-instance copy.
			get	{ return CustomProperties; }
		}
		/// <summary> Static property which retrieves the fields custom properties hashtable. </summary>
		public static global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> FieldsCustomProperties
		{
			// Also shared by all instances, with one inner dictionary per field name.
			get { return _fieldsCustomProperties; }
		}
		/// <summary> Property which retrieves the fields custom properties hashtable of this entity instance. </summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override global::System.Collections.Generic.Dictionary<string, global::System.Collections.Generic.Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties; }
		}

		/// <summary> The AccountId property of the Entity IssuedCheque</summary>
		public virtual System.Nullable<System.Int32> AccountId
		{
			// Nullable properties pass false, so a NULL comes back as null rather than 0 and
			// callers must check HasValue before reading Value.
			get { return (System.Nullable<System.Int32>)GetValue((int)IssuedChequeFieldIndex.AccountId, false); }
			set	{ SetValue((int)IssuedChequeFieldIndex.AccountId, value);	}
		}

		/// <summary> The Amount property of the Entity IssuedCheque</summary>
		public virtual System.Nullable<System.Double> Amount
		{
			// Amount is a nullable double. Null means the column holds NULL. Binary floating point
			// does not hold decimal fractions exactly, so 0.1 + 0.2 gives 0.30000000000000004 and
			// totals may need rounding.
			get { return (System.Nullable<System.Double>)GetValue((int)IssuedChequeFieldIndex.Amount, false); }
			set	{ SetValue((int)IssuedChequeFieldIndex.Amount, value);	}
		}

		/// <summary> The CheckBookId property of the Entity IssuedCheque</summary>
		public virtual System.Nullable<System.Int32> CheckBookId
		{
			// CheckBookId is nullable, so a cheque can be held without a cheque book id.
			get { return (System.Nullable<System.Int32>)GetValue((int)IssuedChequeFieldIndex.CheckBookId, false); }
			set	{ SetValue((int)IssuedChequeFieldIndex.CheckBookId, value);	}
		}

		/// <summary> The ChequeDate property of the Entity IssuedCheque</summary>
		public virtual System.String ChequeDate
		{
			// ChequeDate is stored as text, so sorting or comparing works character by character,
			// not by calendar. For example "9/1" sorts after "10/1" unless every value uses one
			// fixed-width format.
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.ChequeDate, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.ChequeDate, value);	}
		}

		/// <summary> The Comment property of the Entity IssuedCheque</summary>
		public virtual System.String Comment
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.Comment, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.Comment, value);	}
		}

		/// <summary> The DarVajh property of the Entity IssuedCheque</summary>
		public virtual System.String DarVajh
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.DarVajh, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.DarVajh, value);	}
		}

		/// <summary> The Id property of the Entity IssuedCheque</summary>
		public virtual System.Int32 Id
		{
			// Id is a non-nullable Int32 and the primary key. It passes true so that the unboxing
			// cast never meets a null.
			get { return (System.Int32)GetValue((int)IssuedChequeFieldIndex.Id, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.Id, value);	}
		}

		/// <summary> The InsertDate property of the Entity IssuedCheque</summary>
		public virtual System.String InsertDate
		{
			// InsertDate is text too, and the same ordering rule applies to it, to UpdateDate,
			// ReturnBackDate and VosoolDate.
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.InsertDate, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.InsertDate, value);	}
		}

		/// <summary> The InsertPersonId property of the Entity IssuedCheque</summary>
		public virtual System.Nullable<System.Int32> InsertPersonId
		{
			// InsertPersonId passes false, so it is null whenever the column holds NULL.
			// UpdatePersonId behaves the same way.
			get { return (System.Nullable<System.Int32>)GetValue((int)IssuedChequeFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)IssuedChequeFieldIndex.InsertPersonId, value);	}
		}

		/// <summary> The Number property of the Entity IssuedCheque</summary>
		public virtual System.String Number
		{
			// Number is text, not an integer, so values with leading zeros keep them and compare
			// as strings.
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.Number, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.Number, value);	}
		}

		/// <summary> The ReturnBackDate property of the Entity IssuedCheque</summary>
		public virtual System.String ReturnBackDate
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.ReturnBackDate, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.ReturnBackDate, value);	}
		}

		/// <summary> The Ssid property of the Entity IssuedCheque</summary>
		public virtual System.String Ssid
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.Ssid, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.Ssid, value);	}
		}

		/// <summary> The UpdateDate property of the Entity IssuedCheque</summary>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.UpdateDate, value);	}
		}

		/// <summary> The UpdatePersonId property of the Entity IssuedCheque</summary>
		public virtual System.Nullable<System.Int32> UpdatePersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)IssuedChequeFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)IssuedChequeFieldIndex.UpdatePersonId, value);	}
		}

		/// <summary> The VosoolDate property of the Entity IssuedCheque</summary>
		public virtual System.String VosoolDate
		{
			get { return (System.String)GetValue((int)IssuedChequeFieldIndex.VosoolDate, true); }
			set	{ SetValue((int)IssuedChequeFieldIndex.VosoolDate, value);	}
		}

		/// <summary>Returns the type of the inheritance hierarchy this entity is in.</summary>
		protected override global::SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType		{ get { return global::SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None;}}

		/// <summary>Returns true if this entity is a subtype in an inheritance hierarchy.</summary>
		protected override bool LLBLGenProIsSubType		{ get { return false;}}

		/// <summary> Returns the value of the entity type property of this object.</summary>
		[global::System.ComponentModel.Browsable(false), global::System.Xml.Serialization.XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			// Each entity class returns its own value: 35 here and 34 for IncomeTypeEntity.
			get { return (int)35;}
		}
	}
}
