using System;
using System.ComponentModel;

namespace Zenrerix.DALAccess.EntityClasses
{
	/// <summary>
	/// Entity class which represents the entity 'Person'.<br/><br/>
	/// </summary>
	[Serializable]
	public class PersonEntity : CommonEntityBase
	{
		private static System.Collections.Generic.Dictionary<string, string> _customProperties;
		private static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or derived classes is constructed. </summary>
		static PersonEntity()
		{
			// Runs once per application domain before first use. The two dictionaries it fills are
			// static and shared by every instance. If it throws, the type stays unusable for the
			// rest of the domain.
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public PersonEntity():base("PersonEntity")
		{
			// Every constructor goes through InitClassEmpty, so field creation and hook calls are
			// the same whatever the entry point.
			InitClassEmpty(null, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <remarks>Used for Adapter - non hierarchical - entity creation</remarks>
		public PersonEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("PersonEntity")
		{
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this PersonEntity</param>
		public PersonEntity(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("PersonEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="id">PK value for Person which data should be fetched into this Person object</param>
		public PersonEntity(System.Int32 id):base("PersonEntity")
		{
			InitClassEmpty(null, null);
			// The fields must exist before this assignment, which is why InitClassEmpty runs
			// first. Only the key is set here; this constructor reads no row.
			this.Id = id;
		}
		
		/// <summary> CTor</summary>
		/// <param name="id">PK value for Person which data should be fetched into this Person object</param>
		/// <param name="validator">The custom validator object for this PersonEntity</param>
		public PersonEntity(System.Int32 id, SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("PersonEntity")
		{
			InitClassEmpty(validator, null);
			// Same order as the id-only constructor: fields and validator first, then the key.
			this.Id = id;
		}

		/// <summary> Protected CTor for deserialization.</summary>
		[System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never)]
		protected PersonEntity(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
		{
			// The fixup with the field info provider runs only when serialization optimization is
			// not Fast. In Fast mode only the base constructor's work happens.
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
					// No relation properties exist, so every name goes to the partial-class hook.
					// A new relation needs its own case above the default.
					this.OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}

		/// <summary> Gets a list of all entity relations for which the entity referenced in the specified field is the related entity (2:1 relations). </summary>
		/// <param name="fieldName">Name of the field for which to retrieve an entity relation list.</param>
		/// <returns>A List with entity relations</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(System.String fieldName)
		{
			// Delegates to the static version, so the relation list is available with or without
			// an instance.
			return GetRelationsForField(fieldName);
		}


		/// <summary> Gets a list of all entity relations for which the entity referenced in the specified field is the related entity (1:1 or N:1 relations). </summary>
		/// <param name="fieldName">Name of the field for which to retrieve an entity relation list.</param>
		/// <returns>A List with entity relations</returns>
		internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
		{
			// No Person field maps onto a relation, so every name falls to the default and gets an
			// empty collection. A switch on a null string takes the default branch rather than
			// throwing.
			SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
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
			// With no one-way relations mapped, this count stays zero, so both paths return
			// whatever the base check returns.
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
			// With no mapped relations, any field name is accepted and nothing is wired.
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
			// No relation fields exist, so unsetting does nothing, whatever flag is passed.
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
			// A fresh empty list on every call, so changing it does not affect the entity.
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
			// This override contributes no member collections to saves or deletes.
			System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2>();

			return toReturn;
		}
		/// <summary> Serializes this entity into the serialization info specified.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		[System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
		{
			// Neither mode adds anything here, so an entity of this type serializes only what the
			// base class writes.
			if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization != SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
			{
			}
			base.GetObjectData(info, context);
		}


		/// <summary> Returns all currently available entity relations.</summary>
		/// <returns>a list with all entity relations defined.</returns>
		protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
		{
			
				// A new relations object is built on every call. The list comes from
				// PersonRelations, not from this instance's state.
				return new Zenrerix.DALAccess.RelationClasses.PersonRelations().GetAllRelations();
		}

		/// <summary>
		/// Creates the entity factory for entity type. This factory can be used to create new entity objects of the same type as the entity instance is.
		/// </summary>
		/// <returns>
		/// A entity factory of the entity type of the current entity instance.
		/// </returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
		{
			// The factory comes from a cache keyed by the factory type, so repeated calls share
			// one factory object.
			return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(Zenrerix.DALAccess.FactoryClasses.PersonEntityFactory));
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
			// Empty, because Person holds no related-entity key data.
			System.Collections.Generic.Dictionary<string, object> toReturn = new System.Collections.Generic.Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Initializes the class members of this entity.</summary>
		private void InitClassMembers()
		{
			// __LLBLGENPRO_USER_CODE_REGION_START InitClassMembers
			// __LLBLGENPRO_USER_CODE_REGION_END
			PerformDependencyInjection();
			// Runs after dependency injection, so the completion hook sees injected members.
			OnInitClassMembersComplete();
		}

		/// <summary> Setups the custom property hashtables.</summary>
		private static void SetupCustomPropertyHashtables()
		{
			// No entity-level custom properties are added, so CustomProperties is always empty.
			// Only the per-field table has entries, and each of those is empty.
			_customProperties = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties = new System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>>();
			System.Collections.Generic.Dictionary<string, string> fieldHashtable;
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			// Each mapped field gets its own empty dictionary, keyed by the property name as it
			// stands, trailing underscore included. Dictionary.Add throws on a duplicate name, and
			// inside the static constructor that surfaces as a TypeInitializationException.
			_fieldsCustomProperties.Add("Active_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("BankAccount", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("CodeMelli", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("ContractEndDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("ContractStartDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("CountPerson_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Credit", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Email", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("EmergencyAddress", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("EmergencyMobile", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("EmergencyPhone", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("EndDate_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("EntryDate_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("GroupId_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("InitialCredit", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("IsOwner_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Job", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("MalekLivingAddress", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Mobile1", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Mobile2", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Name", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("OwnerId_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Password", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("PersonCode", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("Phone", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("RealState_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UnitId_", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
			fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
			_fieldsCustomProperties.Add("UserName", fieldHashtable);
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validator">The validator object for this PersonEntity</param>
		/// <param name="fields">The fields object to use; if null, a new fields object is created.</param>
		private void InitClassEmpty(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
		{
			// The hook order is fixed: OnInitializing fires before any field exists, and
			// OnInitialized fires after members and dependency injection are done.
			OnInitializing();
			// A supplied fields object is used as given; only null produces a fresh set. Fields
			// are in place before the validator and member setup, so later hooks can read them.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();

			// __LLBLGENPRO_USER_CODE_REGION_START InitClassEmpty
			// __LLBLGENPRO_USER_CODE_REGION_END			
			OnInitialized();
		}

		/// <summary>The relations object holding all relations of this entity with other entity classes.</summary>
		public static Zenrerix.DALAccess.RelationClasses.PersonRelations Relations
		{
			// Each read constructs a new PersonRelations object.
			get	{ return new Zenrerix.DALAccess.RelationClasses.PersonRelations(); }
		}

		/// <summary> The custom properties for this entity type.</summary>
		/// <remarks>Available only in certain .NET versions, see VS.NET documentation</remarks>
		public static System.Collections.Generic.Dictionary<string, string> CustomProperties
		{
			// The same static dictionary serves all instances, so writing to it changes what every
			// Person reports.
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
			// A static two-level table of field name to custom properties, shared across instances
			// and filled once by the static constructor.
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

		/// <summary> The Active_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Active".<br/>Table field type characteristics (type, precision, scale, length): bit, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): No, No</remarks>
		public virtual System.Boolean Active_
		{
			// Value-typed getters pass true, so a null column comes back as the type's default
			// instead of failing the cast. Unboxing null straight to Boolean would throw.
			get { return (System.Boolean)GetValue((int)PersonFieldIndex.Active_, true); }
			set	{ SetValue((int)PersonFieldIndex.Active_, value); }
		}

		/// <summary> The BankAccount property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."BankAccount".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String BankAccount
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.BankAccount, true); }
			set	{ SetValue((int)PersonFieldIndex.BankAccount, value); }
		}

		/// <summary> The CodeMelli property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."CodeMelli".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String CodeMelli
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.CodeMelli, true); }
			set	{ SetValue((int)PersonFieldIndex.CodeMelli, value); }
		}

		/// <summary> The Comment property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Comment".<br/>Table field type characteristics (type, precision, scale, length): ntext, 0, 0, 1073741823.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Comment
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Comment, true); }
			set	{ SetValue((int)PersonFieldIndex.Comment, value); }
		}

		/// <summary> The ContractEndDate property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."ContractEndDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String ContractEndDate
		{
			// Mapped as fixed-length nchar of 10, so the database pads shorter text with trailing
			// spaces, and that padding comes back on read. String comparisons will see it.
			get { return (System.String)GetValue((int)PersonFieldIndex.ContractEndDate, true); }
			set	{ SetValue((int)PersonFieldIndex.ContractEndDate, value); }
		}

		/// <summary> The ContractStartDate property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."ContractStartDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String ContractStartDate
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.ContractStartDate, true); }
			set	{ SetValue((int)PersonFieldIndex.ContractStartDate, value); }
		}

		/// <summary> The CountPerson_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."CountPerson".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> CountPerson_
		{
			// Nullable getters pass false, so an unset or database-null value reads back as null.
			// Callers must keep that apart from 0.
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonFieldIndex.CountPerson_, false); }
			set	{ SetValue((int)PersonFieldIndex.CountPerson_, value); }
		}

		/// <summary> The Credit property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Credit".<br/>Table field type characteristics (type, precision, scale, length): float, 38, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Double> Credit
		{
			// Stored as a binary double, so sums drift: 0.1 + 0.2 reads back as
			// 0.30000000000000004, not 0.3. Null means no value, which is not the same as a credit
			// of zero.
			get { return (System.Nullable<System.Double>)GetValue((int)PersonFieldIndex.Credit, false); }
			set	{ SetValue((int)PersonFieldIndex.Credit, value); }
		}

		/// <summary> The Email property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Email".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Email
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Email, true); }
			set	{ SetValue((int)PersonFieldIndex.Email, value); }
		}

		/// <summary> The EmergencyAddress property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."EmergencyAddress".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 500.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String EmergencyAddress
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.EmergencyAddress, true); }
			set	{ SetValue((int)PersonFieldIndex.EmergencyAddress, value); }
		}

		/// <summary> The EmergencyMobile property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."EmergencyMobile".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String EmergencyMobile
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.EmergencyMobile, true); }
			set	{ SetValue((int)PersonFieldIndex.EmergencyMobile, value); }
		}

		/// <summary> The EmergencyPhone property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."EmergencyPhone".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String EmergencyPhone
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.EmergencyPhone, true); }
			set	{ SetValue((int)PersonFieldIndex.EmergencyPhone, value); }
		}

		/// <summary> The EndDate_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."EndDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String EndDate_
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.EndDate_, true); }
			set	{ SetValue((int)PersonFieldIndex.EndDate_, value); }
		}

		/// <summary> The EntryDate_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."EntryDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String EntryDate_
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.EntryDate_, true); }
			set	{ SetValue((int)PersonFieldIndex.EntryDate_, value); }
		}

		/// <summary> The GroupId_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."GroupId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> GroupId_
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonFieldIndex.GroupId_, false); }
			set	{ SetValue((int)PersonFieldIndex.GroupId_, value); }
		}

		/// <summary> The Id property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Id".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): No, Yes</remarks>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)PersonFieldIndex.Id, true); }
			set	{ SetValue((int)PersonFieldIndex.Id, value); }
		}

		/// <summary> The InitialCredit property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."InitialCredit".<br/>Table field type characteristics (type, precision, scale, length): float, 38, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Double> InitialCredit
		{
			// Same double storage as Credit. Null here is distinct from a starting credit of zero.
			get { return (System.Nullable<System.Double>)GetValue((int)PersonFieldIndex.InitialCredit, false); }
			set	{ SetValue((int)PersonFieldIndex.InitialCredit, value); }
		}

		/// <summary> The InsertDate property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 22.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String InsertDate
		{
			// Fixed-length nchar of 22. Shorter text returns padded with trailing spaces; a
			// 19-character value reads back as 22 characters.
			get { return (System.String)GetValue((int)PersonFieldIndex.InsertDate, true); }
			set	{ SetValue((int)PersonFieldIndex.InsertDate, value); }
		}

		/// <summary> The InsertPersonId property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."InsertPersonId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> InsertPersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)PersonFieldIndex.InsertPersonId, value); }
		}

		/// <summary> The IsOwner_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."IsOwner".<br/>Table field type characteristics (type, precision, scale, length): bit, 0, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): No, No</remarks>
		public virtual System.Boolean IsOwner_
		{
			// Non-nullable bit column read with the default flag, so a read never yields null and
			// an unset field reads as false.
			get { return (System.Boolean)GetValue((int)PersonFieldIndex.IsOwner_, true); }
			set	{ SetValue((int)PersonFieldIndex.IsOwner_, value); }
		}

		/// <summary> The Job property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Job".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 150.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Job
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Job, true); }
			set	{ SetValue((int)PersonFieldIndex.Job, value); }
		}

		/// <summary> The MalekLivingAddress property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."MalekLivingAddress".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 500.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String MalekLivingAddress
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.MalekLivingAddress, true); }
			set	{ SetValue((int)PersonFieldIndex.MalekLivingAddress, value); }
		}

		/// <summary> The Mobile1 property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Mobile1".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Mobile1
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Mobile1, true); }
			set	{ SetValue((int)PersonFieldIndex.Mobile1, value); }
		}

		/// <summary> The Mobile2 property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Mobile2".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Mobile2
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Mobile2, true); }
			set	{ SetValue((int)PersonFieldIndex.Mobile2, value); }
		}

		/// <summary> The Name property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Name".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 150.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Name
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Name, true); }
			set	{ SetValue((int)PersonFieldIndex.Name, value); }
		}

		/// <summary> The OwnerId_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."OwnerId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> OwnerId_
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonFieldIndex.OwnerId_, false); }
			set	{ SetValue((int)PersonFieldIndex.OwnerId_, value); }
		}

		/// <summary> The Password property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Password".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 40.<br/>Table field behavior characteristics (is nullable, is readonly): No, No</remarks>
		public virtual System.String Password
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Password, true); }
			set	{ SetValue((int)PersonFieldIndex.Password, value); }
		}

		/// <summary> The PersonCode property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."PersonCode".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 25.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String PersonCode
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.PersonCode, true); }
			set	{ SetValue((int)PersonFieldIndex.PersonCode, value); }
		}

		/// <summary> The Phone property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."Phone".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 300.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String Phone
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.Phone, true); }
			set	{ SetValue((int)PersonFieldIndex.Phone, value); }
		}

		/// <summary> The RealState_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."RealState".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 150.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String RealState_
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.RealState_, true); }
			set	{ SetValue((int)PersonFieldIndex.RealState_, value); }
		}

		/// <summary> The UnitId_ property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."UnitId".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 150.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String UnitId_
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.UnitId_, true); }
			set	{ SetValue((int)PersonFieldIndex.UnitId_, value); }
		}

		/// <summary> The UpdateDate property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): nchar, 0, 0, 22.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)PersonFieldIndex.UpdateDate, value); }
		}

		/// <summary> The UpdatePersonId property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."UpdatePersonId".<br/>Table field type characteristics (type, precision, scale, length): int, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is readonly): Yes, No</remarks>
		public virtual System.Nullable<System.Int32> UpdatePersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)PersonFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)PersonFieldIndex.UpdatePersonId, value); }
		}

		/// <summary> The UserName property of the Entity Person<br/><br/></summary>
		/// <remarks>Mapped on  table field: "Person"."UserName".<br/>Table field type characteristics (type, precision, scale, length): nvarchar, 0, 0, 40.<br/>Table field behavior characteristics (is nullable, is readonly): No, No</remarks>
		public virtual System.String UserName
		{
			get { return (System.String)GetValue((int)PersonFieldIndex.UserName, true); }
			set	{ SetValue((int)PersonFieldIndex.UserName, value); }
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
		protected override int LLBLGenProEntityTypeValue {get { return (int)Zenrerix.DALAccess.EntityType.PersonEntity; } }
	}
}
