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
	/// Entity class which represents the entity 'ExpensePaymentHistory'.<br/><br/>
	/// 
	/// </summary>
	[Serializable]
	public class ExpensePaymentHistoryEntity : CommonEntityBase
	{
		#region Class Member Declarations
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;

		#endregion

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance creation of this entity class or derived classes.</summary>
		static ExpensePaymentHistoryEntity()
		{
			SetupCustomPropertyHashtables();
		}

		/// <summary> CTor</summary>
		public ExpensePaymentHistoryEntity() : base("ExpensePaymentHistoryEntity")
		{
			InitClassEmpty(null, null);
		}

		/// <summary> CTor</summary>
		/// <param name="fields">Fields object to set as the fields for this entity.</param>
		/// <remarks>Used for Entity Clone operations mainly.</remarks>
		public ExpensePaymentHistoryEntity(IEntityFields2 fields) : base("ExpensePaymentHistoryEntity")
		{
			InitClassEmpty(null, fields);
		}

		/// <summary> CTor</summary>
		/// <param name="validator">The custom validator object for this ExpensePaymentHistoryEntity</param>
		public ExpensePaymentHistoryEntity(IValidator validator) : base("ExpensePaymentHistoryEntity")
		{
			InitClassEmpty(validator, null);
		}
		
		/// <summary> CTor</summary>
		/// <param name="id">PK value for ExpensePaymentHistory which data should be fetched into this ExpensePaymentHistory object</param>
		public ExpensePaymentHistoryEntity(System.Int32 id) : base("ExpensePaymentHistoryEntity")
		{
			InitClassEmpty(null, null);
			this.Id = id;
		}

		/// <summary> CTor</summary>
		/// <param name="id">PK value for ExpensePaymentHistory which data should be fetched into this ExpensePaymentHistory object</param>
		/// <param name="validator">The custom validator object for this ExpensePaymentHistoryEntity</param>
		public ExpensePaymentHistoryEntity(System.Int32 id, IValidator validator) : base("ExpensePaymentHistoryEntity")
		{
			InitClassEmpty(validator, null);
			this.Id = id;
		}

		/// <summary>Protected CTor for deserialization</summary>
		#if !CF
		[System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, SerializationFormatter=true)]
		#endif
		[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
		protected ExpensePaymentHistoryEntity(SerializationInfo info, StreamingContext context) : base(info, context)
		{
			if(SerializationHelper.Optimization != SerializationOptimization.Fast)
			{
				base.FixupDeserialization(FieldInfoProviderSingleton.GetInstance());
			}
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
					break;
			}
			OnSetRelatedEntityProperty(propertyName, entity);
		}


		/// <summary>Gets a relationcollection based on the entity field passed in. Used by DataAccessAdapter to be able to do recursive deletes/saves</summary>
		/// <param name="fieldName">Name of the field mapped onto the related field</param>
		/// <returns>Related Entity, or empty collection if not found.</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(string fieldName)
		{
			return GetRelationsForField(fieldName);
		}

		/// <summary>Gets a relationcollection based on the entity field passed in. Used by DataAccessAdapter to be able to do recursive deletes/saves. Static overload.</summary>
		/// <param name="fieldName">Name of the field mapped onto the related field</param>
		/// <returns>Related Entity, or empty collection if not found.</returns>
		internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
		{
			SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
			switch(fieldName)
			{
				default:
					// field name was not found: return an empty relation collection, not resulting in any action.
					break;
			}
			return toReturn;
		}

		/// <summary> Checks if the relation mapped by the property name specified is a one way / single sided relation. If the passed in
		/// name is null, it´ll check if the entity has any single-sided relations</summary>
		/// <param name="propertyName">Name of the property which is mapped onto the relation to check, or null to check if the entity has any relations at all which
		/// are single sided / one way</param>
		/// <returns>true if the relation is one way / single sided, false otherwise. If propertyName is null, it'll return true if the entity has any single-sided relation at all</returns>
		protected override bool CheckOneWayRelations(string propertyName)
		{
			int numberOfOneWayRelations = 0;
			switch(propertyName ?? string.Empty)
			{
				default:
					break;
			}

			return ((numberOfOneWayRelations > 0) || base.CheckOneWayRelations(propertyName));
		}

		/// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection</summary>
		/// <remarks>Used by EntityCollection for collection management</remarks>
		protected override void SetRelatedEntity(IEntityCore relatedEntity, string fieldName)
		{
			switch(fieldName)
			{
				default:
					// unknown fieldname specified, therefor not effectuated here.
					break;
			}
		}

		/// <summary> Unsets the related entity property which maps onto the fieldname specified. If the property is a collection, it will try to remove the entity passed in
		/// from that collection</summary>
		/// <remarks>Used by EntityCollection for collection management</remarks>
		protected override void UnsetRelatedEntity(IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
		{
			switch(fieldName)
			{
				default:
					// unknown fieldname specified, therefor not effectuated here.
					break;
			}
		}

		/// <summary> Gets a list of all entities where this entity has a relation to. These entities are depending on this entity, as this entity
		/// is the leaf and the entities retrieved are the roots (e.g. Customer->Orders, Customer is returned)</summary>
		/// <returns>A list with zero or more IEntity objects which are target of relations of this entity.</returns>
		protected override List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependingRelatedEntities()
		{
 			// No entities are directly related (and depending on this one) on this entity, return empty collection
			return new List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
		}

		/// <summary> Gets a list of all entities where this entity has a relation to. These entities are depending on this entity, as this entity
		/// is the leaf and the entities retrieved are the roots (e.g. Customer->Orders, Customer is returned)</summary>
		/// <returns>A list with zero or more IEntity references</returns>
		protected override List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependentRelatedEntities()
		{
 			// No entities depend on this entity, return empty collection
			return new List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
		}

		/// <summary> Gets the collections which are members of this entity. Can be used for recursive handling of entities.</summary>
		/// <returns>A list with zero or more IEntityCollection objects.</returns>
		protected override List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> GetMemberEntityCollections()
		{
			// No member collections are available, return empty collection
			return new List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2>();
		}

		/// <summary>Populates the serialization info with the data of this entity.
		/// Calls the Base implementation of this method</summary>
		#if !CF
		[System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, SerializationFormatter=true)]
		#endif
		[System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
		protected override void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			// __LLBLGENPRO_USER_CODE_REGION_START GetObjectData
			// __LLBLGENPRO_USER_CODE_REGION_END
			base.GetObjectData(info, context);
		}


		/// <summary>Returns a new IEntityRelation object, merged with the IEntityRelation object of the inheritance hierarchy root (if there is one)</summary>
		protected override List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
		{
			return new ExpensePaymentHistoryRelations().GetAllRelations();
		}
		
		/// <summary>Creates a new instance of the factory related to this entity</summary>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(ExpensePaymentHistoryEntityFactory));
		}


		/// <summary>Adds the member collections to the collections queue (detailed process). Requires base collection to add itself</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void AddToMemberEntityCollectionsQueue(Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.AddToMemberEntityCollectionsQueue(collectionsQueue);
		}

		/// <summary>Gets the member collections from the collections queue (detailed process). Requires base collection to retrieve its own collections.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		protected override void GetFromMemberEntityCollectionsQueue(Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
		{
			base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
		}
		
		/// <summary>Returns true if this entity have any populated child-collections</summary>
		/// <returns></returns>
		protected override bool HasPopulatedMemberEntityCollections()
		{
			var result = false;
			return result || base.HasPopulatedMemberEntityCollections();
		}


		/// <summary>Creates the member entity collections queue with member collections. Requires base method to be called so it can do its process.</summary>
		/// <param name="collectionsQueue">The collections queue.</param>
		/// <param name="requiredQueue">List of graphs which have to be used for a fetch.</param>
		protected override void CreateMemberEntityCollectionsQueue(Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue, Queue<bool> requiredQueue)
		{
			base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
		}
		
		/// <summary>
		/// Gets the queue of related data, as initialized by the prefetch logic.
		/// </summary>
		/// <returns>null if no related queues were required to be fetched, or a Dictionary of Queues keyed by entity type which contain data.</returns>
		protected override Dictionary<string, object> GetRelatedData()
		{
			var toReturn = new Dictionary<string, object>();
			return toReturn;
		}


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
			_fieldsCustomProperties.Add("AccountId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("AccountTransferId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Amount", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ChequeId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Comment", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CostId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("Id", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PayDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("PayKind", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ReferenceId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ToCredit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("TopId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}


		/// <summary>Initializes the class with empty data, as if it is a new Entity.</summary>
		private void InitClassEmpty(IValidator validator, IEntityFields2 fields)
		{
			OnInitializing();
			this.Fields = fields ?? CreateFields();
			this.Validator = validator;
			InitClassMembers();

			// __LLBLGENPRO_USER_CODE_REGION_START InitClassEmpty
			// __LLBLGENPRO_USER_CODE_REGION_END
			
			OnInitialized();
		}


		/// <summary>Returns a new instance of this entity's IRelationCollection implementing class.</summary>
		public static ExpensePaymentHistoryRelations Relations
		{
			get	{ return new ExpensePaymentHistoryRelations(); }
		}


		/// <summary>Returns the static dictionary with custom properties</summary>
		public static Dictionary<string, string> CustomProperties
		{
			get { return _customProperties;}
		}

		/// <summary> Gets the custom properties for this entity type</summary>
		/// <remarks> Useful in presentation layers to enhance/store data with entities. </remarks>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, string> CustomPropertiesOfType
		{
			get { return CustomProperties;}
		}

		/// <summary>Returns the static dictionary with custom field properties.</summary>
		public static Dictionary<string, Dictionary<string, string>> FieldsCustomProperties
		{
			get { return _fieldsCustomProperties;}
		}

		/// <summary> Gets the custom fields properties for this entity type</summary>
		/// <remarks> Useful in presentation layers to enhance/store data with fields (of this entity type).</remarks>
		[Browsable(false), XmlIgnore]
		protected override Dictionary<string, Dictionary<string, string>> FieldsCustomPropertiesOfType
		{
			get { return FieldsCustomProperties;}
		}

		/// <summary> The AccountId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."AccountID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> AccountId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.AccountId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.AccountId, value); }
		}

		/// <summary> The AccountTransferId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."AccountTransferID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> AccountTransferId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.AccountTransferId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.AccountTransferId, value); }
		}

		/// <summary> The Amount property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."Amount".<br/>Table field type characteristics (type, precision, scale, length): Double, 15, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Double> Amount
		{
			get { return (Nullable<System.Double>)GetValue((int)ExpensePaymentHistoryFieldIndex.Amount, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.Amount, value); }
		}

		/// <summary> The ChequeId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."ChequeID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> ChequeId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.ChequeId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.ChequeId, value); }
		}

		/// <summary> The Comment property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."Comment".<br/>Table field type characteristics (type, precision, scale, length): LongVarWChar, 0, 0, 536870911.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String Comment
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.Comment, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.Comment, value); }
		}

		/// <summary> The CostId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."CostID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> CostId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.CostId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.CostId, value); }
		}

		/// <summary> The Id property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."ID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, true, true</remarks>
		public virtual System.Int32 Id
		{
			get { return (System.Int32)GetValue((int)ExpensePaymentHistoryFieldIndex.Id, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.Id, value); }
		}

		/// <summary> The InsertDate property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."InsertDate".<br/>Table field type characteristics (type, precision, scale, length): VarWChar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.InsertDate, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.InsertDate, value); }
		}

		/// <summary> The InsertPersonId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."InsertPersonID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.InsertPersonId, value); }
		}

		/// <summary> The PayDate property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."PayDate".<br/>Table field type characteristics (type, precision, scale, length): VarWChar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String PayDate
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.PayDate, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.PayDate, value); }
		}

		/// <summary> The PayKind property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."PayKind".<br/>Table field type characteristics (type, precision, scale, length): VarWChar, 0, 0, 50.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String PayKind
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.PayKind, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.PayKind, value); }
		}

		/// <summary> The RecMoneyId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."RecMoneyID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> RecMoneyId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.RecMoneyId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.RecMoneyId, value); }
		}

		/// <summary> The ReferenceId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."ReferenceID".<br/>Table field type characteristics (type, precision, scale, length): VarWChar, 0, 0, 255.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String ReferenceId
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.ReferenceId, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.ReferenceId, value); }
		}

		/// <summary> The ToCredit property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."ToCredit".<br/>Table field type characteristics (type, precision, scale, length): Boolean, 0, 0, 2.<br/>Table field behavior characteristics (is nullable, is PK, is identity): false, false, false</remarks>
		public virtual System.Boolean ToCredit
		{
			get { return (System.Boolean)GetValue((int)ExpensePaymentHistoryFieldIndex.ToCredit, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.ToCredit, value); }
		}

		/// <summary> The TopId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."TopID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> TopId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.TopId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.TopId, value); }
		}

		/// <summary> The UpdateDate property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."UpdateDate".<br/>Table field type characteristics (type, precision, scale, length): VarWChar, 0, 0, 10.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)ExpensePaymentHistoryFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.UpdateDate, value); }
		}

		/// <summary> The UpdatePersonId property of the Entity ExpensePaymentHistory<br/><br/></summary>
		/// <remarks>Mapped on  table field: "ExpensePaymentHistory"."UpdatePersonID".<br/>Table field type characteristics (type, precision, scale, length): Integer, 10, 0, 0.<br/>Table field behavior characteristics (is nullable, is PK, is identity): true, false, false</remarks>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpensePaymentHistoryFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)ExpensePaymentHistoryFieldIndex.UpdatePersonId, value); }
		}

		/// <summary>Gets the inheritance hierarchy type of this instantiated entity.</summary>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
		{
			get { return SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None; }
		}

		/// <summary>Determines whether this entity instance is a subtype of another entity in the hierarchy.</summary>
		protected override bool LLBLGenProIsSubType
		{
			get { return (false); }
		}

		/// <summary>Gets the LLBLGen Pro runtime type value of this instantiated entity.</summary>
		[Browsable(false), XmlIgnore]
		protected override int LLBLGenProEntityTypeValue
		{
			get { return (int)Zenrerix.DALAccess.EntityType.ExpensePaymentHistoryEntity; }
		}
	}
}
