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
	/// <summary>Entity class which represents the entity 'EncouragementProfile'.<br/><br/></summary>
	[Serializable]
	public class EncouragementProfileEntity : CommonEntityBase
	{
		/// <summary>
		/// Static and shared across all EncouragementProfileEntity instances. It is filled once by
		/// the static constructor.
		/// </summary>
		private static Dictionary<string, string> _customProperties;
		/// <summary>
		/// One inner table per field name. Changes made through FieldsCustomProperties reach every
		/// instance.
		/// </summary>
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Static CTor for setting up the custom property hashtables.</summary>
		static EncouragementProfileEntity()
		{
			// Runs once before the type is first used, so the tables are ready before any instance
			// asks for them.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public EncouragementProfileEntity():base("EncouragementProfileEntity")
		{
			// With both arguments null, the fields are built by CreateFields and no custom
			// validator is attached.
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public EncouragementProfileEntity(IEntityFields2 fields):base("EncouragementProfileEntity")
		{
			// The given fields are used directly. Null falls back to CreateFields.
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this EncouragementProfileEntity</param>
		public EncouragementProfileEntity(IValidator validator):base("EncouragementProfileEntity")
		{
			// Only a validator is given, so the field set is still created fresh.
			InitClassEmpty(validator, null);
		}
				
		/// <summary>CTor</summary>
		/// <param name="id">PK value for EncouragementProfile which data should be fetched into this EncouragementProfile object</param>
		public EncouragementProfileEntity(System.Int32 id):base("EncouragementProfileEntity")
		{
			// The key is set only after InitClassEmpty has created Fields, since SetValue writes
			// into them.
			InitClassEmpty(null, null);
			this.Id = id;
		}

		/// <summary>CTor</summary>
		/// <param name="id">PK value for EncouragementProfile which data should be fetched into this EncouragementProfile object</param>
		/// <param name="validator">The custom validator object for this EncouragementProfileEntity</param>
		public EncouragementProfileEntity(System.Int32 id, IValidator validator):base("EncouragementProfileEntity")
		{
			// Same order as above: initialize first, then assign the key.
			InitClassEmpty(validator, null);
			this.Id = id;
		}
		
		/// <summary>Protected CTor for deserialization</summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected EncouragementProfileEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			// Only a non-Fast optimization setting reattaches field information from the shared
			// provider. The Fast setting does no work here beyond the base constructor.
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
			// No cases, so every property name, null included, reaches only the
			// OnSetRelatedEntityProperty hook.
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
			// The instance lookup forwards to the static method so both give the same answer.
			return EncouragementProfileEntity.GetRelationsForField(fieldName);
		}

		/// <summary>Gets a collection of RelationBase instances, which point to the relations the field with the name specified has with other entities.</summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>RelationCollection with RelationBase elements with the relations the field fieldName has. Can be empty if the field has no relations.</returns>
		internal static RelationCollection GetRelationsForField(string fieldName)
		{
			RelationCollection toReturn = new RelationCollection();
			// No cases, so an empty collection comes back for every field name, null included.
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
			// The counter stays at zero, so the base class always decides.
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
			// Does nothing for any field name.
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
			// Does nothing for any field name, whatever signalRelatedEntityManyToOne is.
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
			// A new empty list on each call, since no related entities are referenced.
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
			// No member collections, and the empty list is new on every call.
			List<IEntityCollection2> toReturn = new List<IEntityCollection2>();
			return toReturn;
		}

		/// <summary>ISerializable member. Does custom serialization so event handlers do not get serialized.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			// Adds nothing to the base serialization.
			base.GetObjectData(info, context);
		}

		/// <summary>Gets all relations of this entity type.</summary>
		/// <returns>List with all the relation objects of this entity type.</returns>
		protected override List<IEntityRelation> GetAllRelations()
		{
			// A new relations object on every call.
			return new Zenrerix.DALAccess.RelationClasses.EncouragementProfileRelations().GetAllRelations();
		}

		/// <summary>Creates the entity factory for this type.</summary>
		/// <returns>The cached factory for EncouragementProfileEntity.</returns>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			// The factory is shared from the cache, keyed by factory type.
			return EntityFactoryCache2.GetEntityFactory(typeof(EncouragementProfileEntityFactory));
		}

		/// <summary>Adds the member collections to the collections queue (base first)</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<IEntityCollection2> collectionsQueue)
		{
			// A pure pass-through to the base, since this entity adds no collections to queue.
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
			// A new empty dictionary per call, as there is no related data to report.
			Dictionary<string, object> toReturn = new Dictionary<string, object>();
			return toReturn;
		}

		/// <summary>Performs the initialization code of the class' members whose initialization was deferred to after the call to PerformDependencyInjection();</summary>	
		private void InitClassMembers()
		{
			// Perform post-ctor initialization
			PerformDependencyInjection();
			// The hook runs only after dependency injection, so injected members are visible to
			// it.
			OnInitClassMembersComplete();
		}
		
		#region Custom Property Hashtable Setup
		/// <summary>Initializes the hashtables for the entity type and entity field custom properties. </summary>
		private static void SetupCustomPropertyHashtables() 
		{ 
			// Called only from the static constructor, so both tables are built once per type.
			_customProperties = new Dictionary<string, string>();
			_fieldsCustomProperties = new Dictionary<string, Dictionary<string, string>>();
			Dictionary<string, string> fieldHashtable;
			fieldHashtable = new Dictionary<string, string>();
			// Each key must match a field name exactly, spelling included, as with GoodDealler.
			// Add throws on a repeated key, and inside the static constructor that makes the type
			// fail to initialize at all.
			_fieldsCustomProperties.Add("Description", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("EnoughCreditAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("EnoughCreditAmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("EnoughCreditOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("EnoughCreditPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("EnoughCreditPercentOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDealler", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerAmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerMonths", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerPercentOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GoodDeallerToDay", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxAmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("MaxPercentOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("OnlyForWithoutDebtPerson", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidOnline", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidOnlineAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidOnlineAmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidOnlinePercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidOnlinePercentOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDateAmount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDateAmountOn", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDateDay", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDatePercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PaidToDatePercentOn", fieldHashtable);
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
			// OnInitializing sees no Fields yet. Fields must be set before the validator and
			// InitClassMembers, and OnInitialized runs last on a complete entity.
			OnInitializing();
			// Caller-supplied fields are used when given. Null builds a new set.
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;

			InitClassMembers();

			
			OnInitialized();
		}


		#region Class Property Declarations
		/// <summary>Returns the Relations object which contains the relation objects for the relations this entity type has with other entities.</summary>
		public static Zenrerix.DALAccess.RelationClasses.EncouragementProfileRelations Relations { get { return new Zenrerix.DALAccess.RelationClasses.EncouragementProfileRelations();}}

		/// <summary>Returns a hashtable which contains entity type custom properties. Use it to set or remove custom properties for the entity type. </summary>
		public static Dictionary<string, string> CustomProperties {get { return _customProperties;}}

		/// <summary>Returns the hashtable with the custom properties for this entity type</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType { get { return EncouragementProfileEntity.CustomProperties;}}

		/// <summary>Returns a hashtable which contains hashtables for all field which have custom properties. Use it to set or remove custom properties for fields. </summary>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties {get { return _fieldsCustomProperties;}}

		/// <summary>Returns the hashtable with the field custom properties for this entity</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType { get { return EncouragementProfileEntity.FieldsCustomProperties;}}

		/// <summary>If this entity is in an inheritance scenario, this entity is a subtype of another entity. If this entity is a subtype, this property will return true.</summary>
		protected override bool LLBLGenProIsSubType
		{
			// Not a subtype, which matches the None hierarchy type below.
			get { return false; }
		}

		/// <summary>Returns the entity type value of this entity type.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			get { return 23; }
		}

		/// <summary>The Description property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.String Description
		{
			// Passing true returns the field default instead of null for a null Description.
			get { return (System.String)GetValue((int)EncouragementProfileFieldIndex.Description, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.Description, value);}
		}

		/// <summary>The EnoughCreditAmount property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> EnoughCreditAmount
		{
			// Amounts are nullable doubles, and null means no value is stored. Binary doubles are
			// inexact: for example, 0.1 + 0.2 gives 0.30000000000000004, so exact equality checks
			// on sums can fail.
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.EnoughCreditAmount, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.EnoughCreditAmount, value);}
		}

		/// <summary>The EnoughCreditAmountOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean EnoughCreditAmountOn
		{
			// The On switches are plain Booleans read with default-for-null, so they never come
			// back null. Nothing in this class ties a switch to its value, so a switch may be true
			// while its value is null, or false while a value is set.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.EnoughCreditAmountOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.EnoughCreditAmountOn, value);}
		}

		/// <summary>The EnoughCreditOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean EnoughCreditOn
		{
			// EnoughCreditOn is stored apart from EnoughCreditAmountOn and EnoughCreditPercentOn.
			// This class enforces no relation among the three.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.EnoughCreditOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.EnoughCreditOn, value);}
		}

		/// <summary>The EnoughCreditPercent property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> EnoughCreditPercent
		{
			// No range is checked here. The scale of a percent value is whatever the writer
			// stored.
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.EnoughCreditPercent, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.EnoughCreditPercent, value);}
		}

		/// <summary>The EnoughCreditPercentOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean EnoughCreditPercentOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.EnoughCreditPercentOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.EnoughCreditPercentOn, value);}
		}

		/// <summary>The GoodDealler property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean GoodDealler
		{
			// A Boolean of its own, independent of GoodDeallerAmountOn and GoodDeallerPercentOn.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.GoodDealler, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDealler, value);}
		}

		/// <summary>The GoodDeallerAmount property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> GoodDeallerAmount
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerAmount, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerAmount, value);}
		}

		/// <summary>The GoodDeallerAmountOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean GoodDeallerAmountOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerAmountOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerAmountOn, value);}
		}

		/// <summary>The GoodDeallerMonths property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Int16> GoodDeallerMonths
		{
			// A nullable Int16, so values run from -32768 to 32767 and null means none is stored.
			// No narrower range is enforced here.
			get { return (Nullable<System.Int16>)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerMonths, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerMonths, value);}
		}

		/// <summary>The GoodDeallerPercent property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> GoodDeallerPercent
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerPercent, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerPercent, value);}
		}

		/// <summary>The GoodDeallerPercentOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean GoodDeallerPercentOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerPercentOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerPercentOn, value);}
		}

		/// <summary>The GoodDeallerToDay property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Int16> GoodDeallerToDay
		{
			// Same Int16 range and null meaning as GoodDeallerMonths.
			get { return (Nullable<System.Int16>)GetValue((int)EncouragementProfileFieldIndex.GoodDeallerToDay, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.GoodDeallerToDay, value);}
		}

		/// <summary>The Id property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Int32 Id
		{
			// Key field. Passing true means a null value reads as the default rather than null.
			get { return (System.Int32)GetValue((int)EncouragementProfileFieldIndex.Id, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.Id, value);}
		}

		/// <summary>The InsertDate property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.String InsertDate
		{
			// Stored as text, not DateTime, so the format is up to callers.
			get { return (System.String)GetValue((int)EncouragementProfileFieldIndex.InsertDate, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.InsertDate, value);}
		}

		/// <summary>The InsertPersonId property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			// Null when no inserting person is stored.
			get { return (Nullable<System.Int32>)GetValue((int)EncouragementProfileFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.InsertPersonId, value);}
		}

		/// <summary>The MaxAmount property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> MaxAmount
		{
			// MaxAmount and MaxPercent are stored separately, each with its own switch. Nothing
			// here makes one limit the other.
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.MaxAmount, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.MaxAmount, value);}
		}

		/// <summary>The MaxAmountOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean MaxAmountOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.MaxAmountOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.MaxAmountOn, value);}
		}

		/// <summary>The MaxPercent property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> MaxPercent
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.MaxPercent, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.MaxPercent, value);}
		}

		/// <summary>The MaxPercentOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean MaxPercentOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.MaxPercentOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.MaxPercentOn, value);}
		}

		/// <summary>The OnlyForWithoutDebtPerson property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean OnlyForWithoutDebtPerson
		{
			// Read as a plain Boolean, so a null value comes back as the default instead of null.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.OnlyForWithoutDebtPerson, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.OnlyForWithoutDebtPerson, value);}
		}

		/// <summary>The PaidOnline property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidOnline
		{
			// Independent of PaidOnlineAmountOn and PaidOnlinePercentOn. Any two may be set in any
			// combination.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidOnline, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidOnline, value);}
		}

		/// <summary>The PaidOnlineAmount property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> PaidOnlineAmount
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.PaidOnlineAmount, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidOnlineAmount, value);}
		}

		/// <summary>The PaidOnlineAmountOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidOnlineAmountOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidOnlineAmountOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidOnlineAmountOn, value);}
		}

		/// <summary>The PaidOnlinePercent property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> PaidOnlinePercent
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.PaidOnlinePercent, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidOnlinePercent, value);}
		}

		/// <summary>The PaidOnlinePercentOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidOnlinePercentOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidOnlinePercentOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidOnlinePercentOn, value);}
		}

		/// <summary>The PaidToDate property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidToDate
		{
			// Independent of PaidToDateAmountOn and PaidToDatePercentOn, as with the other rule
			// switches.
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidToDate, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDate, value);}
		}

		/// <summary>The PaidToDateAmount property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> PaidToDateAmount
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.PaidToDateAmount, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDateAmount, value);}
		}

		/// <summary>The PaidToDateAmountOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidToDateAmountOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidToDateAmountOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDateAmountOn, value);}
		}

		/// <summary>The PaidToDateDay property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Int16> PaidToDateDay
		{
			// A nullable Int16 like GoodDeallerToDay. No check is made here that it falls within a
			// month.
			get { return (Nullable<System.Int16>)GetValue((int)EncouragementProfileFieldIndex.PaidToDateDay, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDateDay, value);}
		}

		/// <summary>The PaidToDatePercent property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Double> PaidToDatePercent
		{
			get { return (Nullable<System.Double>)GetValue((int)EncouragementProfileFieldIndex.PaidToDatePercent, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDatePercent, value);}
		}

		/// <summary>The PaidToDatePercentOn property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.Boolean PaidToDatePercentOn
		{
			get { return (System.Boolean)GetValue((int)EncouragementProfileFieldIndex.PaidToDatePercentOn, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.PaidToDatePercentOn, value);}
		}

		/// <summary>The Title property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.String Title
		{
			get { return (System.String)GetValue((int)EncouragementProfileFieldIndex.Title, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.Title, value);}
		}

		/// <summary>The UpdateDate property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual System.String UpdateDate
		{
			// Text like InsertDate, with the same default-for-null reading.
			get { return (System.String)GetValue((int)EncouragementProfileFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.UpdateDate, value);}
		}

		/// <summary>The UpdatePersonId property of the Entity EncouragementProfile<br/><br/></summary>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			// Null when no updating person is stored.
			get { return (Nullable<System.Int32>)GetValue((int)EncouragementProfileFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)EncouragementProfileFieldIndex.UpdatePersonId, value);}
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
