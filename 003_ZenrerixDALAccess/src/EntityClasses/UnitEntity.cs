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
	/// Entity class which represents the entity 'Unit'.<br/><br/>
	/// </summary>
	[Serializable]
	public class UnitEntity : CommonEntityBase
	{
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		/// <summary>Initializes the <see cref="UnitEntity"/> class.</summary>
		static UnitEntity()
		{
			// Runs once per type before first use. If SetupCustomPropertyHashtables throws, for
			// example on a duplicate key, the CLR raises TypeInitializationException and
			// UnitEntity cannot be used for the rest of the AppDomain.
			SetupCustomPropertyHashtables();
		}

		/// <summary>CTor</summary>
		public UnitEntity():base("UnitEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		public UnitEntity(IEntityFields2 fields):base("UnitEntity")
		{
			InitClassEmpty(null, fields);
		}
		
		/// <summary>CTor</summary>
		/// <param name="validator">The custom validator object for this UnitEntity</param>
		public UnitEntity(IValidator validator):base("UnitEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for Unit which data should be fetched into this Unit object</param>
		public UnitEntity(System.Int32 id):base("UnitEntity")
		{
			InitClassEmpty(null, null);
			// Id is assigned only after InitClassEmpty has created the fields that SetValue writes
			// into. The constructor only sets the key; loading the row is left to the caller.
			this.Id = id;
		}
		
		/// <summary>CTor</summary>
		/// <param name="id">PK value for Unit which data should be fetched into this Unit object</param>
		/// <param name="validator">The custom validator object for this UnitEntity</param>
		public UnitEntity(System.Int32 id, IValidator validator):base("UnitEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected UnitEntity(SerializationInfo info, StreamingContext context)
			: base(info, context)
		{
			// Field metadata is re-attached from the shared provider only on the non-Fast
			// serialization path.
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
					// No navigation properties exist on Unit, so every property name is handed to
					// the OnSetRelatedEntityProperty hook.
					OnSetRelatedEntityProperty(propertyName, entity);
					break;
			}
		}

		/// <summary>Gets the relations </summary>
		/// <param name="fieldName">Name of the field.</param>
		/// <returns>Relations for the field</returns>
		protected override RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return UnitEntity.GetRelationsForField(fieldName);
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
			// Always returns a collection, empty for every field name and never null.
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
					// Unit declares no 1:1 relations, so the count stays 0 and the null-name
					// result is decided by the base class alone.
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
			// An empty list tells the save logic there are no related entities to save with this
			// one.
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
			// Builds a new relations object on each call.
			return new UnitRelations().GetAllRelations();
		}


		/// <summary>Creates the entityfactory to produce entities required by this entity: this is an abstract method which is user by Get() methods to create collaborating entities.<br/>
		/// Collaborating entities are related entities of an entity. When the relation with that entity is 1:1, an instance of that entity is produced
		/// with the related entity factory.<br/>
		/// Example: AddressEntity is related to CustomerEntity in a m:1 relationship. AddressEntity uses its related entity factory (here: CustomerEntityFactory) to produce
		/// a new instance of CustomerEntity.
		/// </summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			// Returns the shared cached factory rather than a new instance.
			return EntityFactoryCache2.GetEntityFactory(typeof(UnitEntityFactory));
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
			// Unit owns no collections, so this is exactly the base class result.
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
			// Injection happens before OnInitClassMembersComplete, so that hook may use injected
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
			// One key per property, 27 in all. Each key gets its own new dictionary, because
			// reusing fieldProperties would make all fields share one instance. Add throws on a
			// duplicate key, which would fail the static constructor.
			_fieldsCustomProperties.Add("DefaultChargeAmount", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Description", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ElectricityBillingId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GasBillingId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GeoPlace", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GroupId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("IsEmpty", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Metraj", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("NoCharge", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("OwnerPaymentCode", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PhoneBillingId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PostalCode", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("RoomCount", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("SerialofElectricCounter", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("SerialofGasCounter", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("SerialofWaterCounter", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Stage", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Tel", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TenantPaymentCode", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UnitCode", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UnitName", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldProperties);
			fieldProperties = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("WaterBillingId", fieldProperties);
		}

		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		/// <param name="validatorToUse">Validator to use.</param>
		/// <param name="fields">Fields to use for the class, can be null.</param>
		private void InitClassEmpty(IValidator validatorToUse, IEntityFields2 fields)
		{
			OnInitializing();
			// Order matters: OnInitializing runs before fields exist. Fields must be set before
			// the validator and InitClassMembers, because injected members and hooks may read
			// them. A null argument yields a fresh field set from CreateFields.
			this.Fields = fields ?? CreateFields();
			this.Validator = validatorToUse;
			InitClassMembers();

			// Called last, so overrides see fields, validator and injected members already in
			// place.
			OnInitialized();
		}
		#endregion


		#region Class Property Declarations
		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static Zenrerix.DALAccess.RelationClasses.UnitRelations Relations
		{
			// A new relations object is created on every access.
			get	{ return new Zenrerix.DALAccess.RelationClasses.UnitRelations(); }
		}

		/// <summary>The custom properties for this entity type.</summary>
		public new static Dictionary<string, string> CustomProperties
		{
			// Static and mutable, so any change is shared by every UnitEntity instance.
			get { return _customProperties;}
		}

		/// <summary>The custom properties for the type of this entity instance.</summary>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			// Lets base class code reach the static per-type dictionary through an instance.
			get { return UnitEntity.CustomProperties;}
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
			get { return UnitEntity.FieldsCustomProperties;}
		}


		/// <summary> The DefaultChargeAmount property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Double> DefaultChargeAmount
		{
			// False keeps a database NULL as null, so "no default charge" stays distinct from 0.0.
			get { return (System.Nullable<System.Double>)GetValue((int)UnitFieldIndex.DefaultChargeAmount, false); }
			set	{ SetValue((int)UnitFieldIndex.DefaultChargeAmount, value); }
		}

		/// <summary> The Description property of the Entity Unit<br/><br/></summary>
		public virtual System.String Description
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.Description, true); }
			set	{ SetValue((int)UnitFieldIndex.Description, value); }
		}

		/// <summary> The ElectricityBillingId property of the Entity Unit<br/><br/></summary>
		public virtual System.String ElectricityBillingId
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.ElectricityBillingId, true); }
			set	{ SetValue((int)UnitFieldIndex.ElectricityBillingId, value); }
		}

		/// <summary> The GasBillingId property of the Entity Unit<br/><br/></summary>
		public virtual System.String GasBillingId
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.GasBillingId, true); }
			set	{ SetValue((int)UnitFieldIndex.GasBillingId, value); }
		}

		/// <summary> The GeoPlace property of the Entity Unit<br/><br/></summary>
		public virtual System.String GeoPlace
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.GeoPlace, true); }
			set	{ SetValue((int)UnitFieldIndex.GeoPlace, value); }
		}

		/// <summary> The GroupId property of the Entity Unit<br/><br/></summary>
		public virtual System.Int32 GroupId
		{
			get { return (System.Int32)GetValue((int)UnitFieldIndex.GroupId, true); }
			// True asks for the type default in place of null, which the Int32 cast needs. An
			// unset GroupId therefore reads as 0 and cannot be told apart from a stored 0.
			set	{ SetValue((int)UnitFieldIndex.GroupId, value); }
		}

		/// <summary> The Id property of the Entity Unit<br/><br/></summary>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)UnitFieldIndex.Id, true); }
			set	{ SetValue((int)UnitFieldIndex.Id, value); }
		}

		/// <summary> The InsertDate property of the Entity Unit<br/><br/></summary>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.InsertDate, true); }
			set	{ SetValue((int)UnitFieldIndex.InsertDate, value); }
		}

		/// <summary> The InsertPersonId property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Int32> InsertPersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)UnitFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)UnitFieldIndex.InsertPersonId, value); }
		}

		/// <summary> The IsEmpty property of the Entity Unit<br/><br/></summary>
		public virtual System.Boolean IsEmpty
		{
			get { return (System.Boolean)GetValue((int)UnitFieldIndex.IsEmpty, true); }
			// With the default flag set, an unset IsEmpty reads as false, the same as a stored
			// false.
			set	{ SetValue((int)UnitFieldIndex.IsEmpty, value); }
		}

		/// <summary> The Metraj property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Single> Metraj
		{
			// Single holds about 7 significant digits. For example, 123.45f is stored as
			// 123.4499969482421875, so compare Metraj values with a tolerance, not with ==.
			get { return (System.Nullable<System.Single>)GetValue((int)UnitFieldIndex.Metraj, false); }
			set	{ SetValue((int)UnitFieldIndex.Metraj, value); }
		}

		/// <summary> The NoCharge property of the Entity Unit<br/><br/></summary>
		public virtual System.Boolean NoCharge
		{
			get { return (System.Boolean)GetValue((int)UnitFieldIndex.NoCharge, true); }
			// As with IsEmpty, an unset NoCharge reads as false.
			set	{ SetValue((int)UnitFieldIndex.NoCharge, value); }
		}

		/// <summary> The OwnerPaymentCode property of the Entity Unit<br/><br/></summary>
		public virtual System.String OwnerPaymentCode
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.OwnerPaymentCode, true); }
			set	{ SetValue((int)UnitFieldIndex.OwnerPaymentCode, value); }
		}

		/// <summary> The PhoneBillingId property of the Entity Unit<br/><br/></summary>
		public virtual System.String PhoneBillingId
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.PhoneBillingId, true); }
			set	{ SetValue((int)UnitFieldIndex.PhoneBillingId, value); }
		}

		/// <summary> The PostalCode property of the Entity Unit<br/><br/></summary>
		public virtual System.String PostalCode
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.PostalCode, true); }
			set	{ SetValue((int)UnitFieldIndex.PostalCode, value); }
		}

		/// <summary> The RoomCount property of the Entity Unit<br/><br/></summary>
		public virtual System.String RoomCount
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.RoomCount, true); }
			set	{ SetValue((int)UnitFieldIndex.RoomCount, value); }
		}

		/// <summary> The SerialofElectricCounter property of the Entity Unit<br/><br/></summary>
		public virtual System.String SerialofElectricCounter
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.SerialofElectricCounter, true); }
			set	{ SetValue((int)UnitFieldIndex.SerialofElectricCounter, value); }
		}

		/// <summary> The SerialofGasCounter property of the Entity Unit<br/><br/></summary>
		public virtual System.String SerialofGasCounter
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.SerialofGasCounter, true); }
			set	{ SetValue((int)UnitFieldIndex.SerialofGasCounter, value); }
		}

		/// <summary> The SerialofWaterCounter property of the Entity Unit<br/><br/></summary>
		public virtual System.String SerialofWaterCounter
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.SerialofWaterCounter, true); }
			set	{ SetValue((int)UnitFieldIndex.SerialofWaterCounter, value); }
		}

		/// <summary> The Stage property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Int16> Stage
		{
			get { return (System.Nullable<System.Int16>)GetValue((int)UnitFieldIndex.Stage, false); }
			// Nullable Int16 range is -32768 to 32767. C# callers holding an int need an explicit
			// cast to assign it.
			set	{ SetValue((int)UnitFieldIndex.Stage, value); }
		}

		/// <summary> The Tel property of the Entity Unit<br/><br/></summary>
		public virtual System.String Tel
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.Tel, true); }
			set	{ SetValue((int)UnitFieldIndex.Tel, value); }
		}

		/// <summary> The TenantPaymentCode property of the Entity Unit<br/><br/></summary>
		public virtual System.String TenantPaymentCode
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.TenantPaymentCode, true); }
			set	{ SetValue((int)UnitFieldIndex.TenantPaymentCode, value); }
		}

		/// <summary> The UnitCode property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Int32> UnitCode
		{
			// Unlike Id, UnitCode is nullable and read with false, so an unset code comes back as
			// null rather than 0.
			get { return (System.Nullable<System.Int32>)GetValue((int)UnitFieldIndex.UnitCode, false); }
			set	{ SetValue((int)UnitFieldIndex.UnitCode, value); }
		}

		/// <summary> The UnitName property of the Entity Unit<br/><br/></summary>
		public virtual System.String UnitName
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.UnitName, true); }
			set	{ SetValue((int)UnitFieldIndex.UnitName, value); }
		}

		/// <summary> The UpdateDate property of the Entity Unit<br/><br/></summary>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)UnitFieldIndex.UpdateDate, value); }
		}

		/// <summary> The UpdatePersonId property of the Entity Unit<br/><br/></summary>
		public virtual System.Nullable<System.Int32> UpdatePersonId
		{
			get { return (System.Nullable<System.Int32>)GetValue((int)UnitFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)UnitFieldIndex.UpdatePersonId, value); }
		}

		/// <summary> The WaterBillingId property of the Entity Unit<br/><br/></summary>
		public virtual System.String WaterBillingId
		{
			get { return (System.String)GetValue((int)UnitFieldIndex.WaterBillingId, true); }
			set	{ SetValue((int)UnitFieldIndex.WaterBillingId, value); }
		}


		/// <summary>Gets the hierarchy type in which's hierarchy this entity instance exists in.</summary>
		protected override InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			// Unit is in no inheritance hierarchy, so LLBLGenProIsSubType below is always false.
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
			// Must match UnitEntity's member in EntityType, because the runtime uses this value to
			// identify the entity type.
			get { return (int)Zenrerix.DALAccess.EntityType.UnitEntity; }
		}
		#endregion	
	}
}
