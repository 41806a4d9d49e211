using System;

namespace Zenrerix.DALAccess.EntityClasses
{
    /// <summary>Entity class which represents the entity 'ExtraTransaction'.<br /><br /></summary>
    [Serializable()]
    public class ExtraTransactionEntity : CommonEntityBase
    {

        /// <summary>
        /// Shared by every ExtraTransactionEntity instance and assigned only from the static
        /// constructor.
        /// </summary>
        private static System.Collections.Generic.Dictionary<string, string> _customProperties;
        private static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;


        /// <summary>
        /// Runs once, before the first instance or static member of this type is used, so the
        /// custom property tables exist before any getter below returns them.
        /// </summary>
        static ExtraTransactionEntity()
        {
            SetupCustomPropertyHashtables();
        }

        /// <summary> CTor</summary>
        public ExtraTransactionEntity():base("ExtraTransactionEntity")
        {
            InitClassEmpty(null, null);
        }

        /// <summary> CTor</summary>
        /// <param name="fields">Fields object to set as the fields for this entity.</param>
        /// <remarks>Used by DataAccessAdapter when it's fetching an entity.</remarks>
        public ExtraTransactionEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("ExtraTransactionEntity")
        {
            InitClassEmpty(null, fields);
        }

        /// <summary> CTor</summary>
        /// <param name="validator">The custom validator object for this ExtraTransactionEntity</param>
        public ExtraTransactionEntity(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("ExtraTransactionEntity")
        {
            InitClassEmpty(validator, null);
        }

        /// <summary> CTor</summary>
        /// <param name="id">PK value for ExtraTransaction which data should be fetched into this ExtraTransaction object</param>
        public ExtraTransactionEntity(System.Int32 id):base("ExtraTransactionEntity")
        {
            InitClassEmpty(null, null);
            // Id is written only after InitClassEmpty has created the fields that SetValue writes
            // into. No fetch happens here: every field except Id keeps its initial state until an
            // adapter fills it.
            this.Id = id;
        }

        /// <summary> CTor</summary>
        /// <param name="id">PK value for ExtraTransaction which data should be fetched into this ExtraTransaction object</param>
        /// <param name="validator">The custom validator object for this ExtraTransactionEntity</param>
        public ExtraTransactionEntity(System.Int32 id, SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("ExtraTransactionEntity")
        {
            InitClassEmpty(validator, null);
            // As in the id-only constructor, Id must be set after the fields and validator are in
            // place.
            this.Id = id;
        }
        
        /// <summary>CTor for deserialization</summary>
        #pragma warning disable 1591
        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        protected ExtraTransactionEntity(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
        #pragma warning restore 1591
        {
            // Field info is fixed up only when the serialization mode is not Fast. In Fast mode,
            // the state restored by the base constructor is used as it is.
            if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization != SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
            {
                base.FixupDeserialization(HelperClasses.FieldInfoProviderSingleton.GetInstance());
            }
        }



        /// <summary>Sets the related entity property to the entity specified. If the property is a collection, it will add the entity specified to that collection.</summary>
        /// <remarks>This method is used by the DataAccessAdapter objects to inject related entities directly into entities.</remarks>
        /// <param name="entity">Entity to set as an related entity</param>
        /// <param name="propertyName">Name of the property to set in the related entity.</param>
        protected override void SetRelatedEntityProperty(string propertyName, SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore entity)
        {
            // Every name falls to the default branch and goes on to OnSetRelatedEntityProperty,
            // because this entity declares no related entity properties.
            switch(propertyName)
            {
                default:
                    this.OnSetRelatedEntityProperty(propertyName, entity);
                    break;
            }
        }


        /// <summary>Gets a list of all RelationInfo objects of all relations this entity type has. </summary>
        /// <remarks>Results are used by the fieldname overload of GetRelationsForField</remarks>
        /// <returns>A list of all relations this entity type has, or an empty list in case the entity doesn't have any relations</returns>
        protected override SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForFieldOfType(string fieldName)
        {
            return ExtraTransactionEntity.GetRelationsForField(fieldName);
        }


        /// <summary>Gets a list of all RelationInfo objects of all relations this entity type has. </summary>
        /// <param name="fieldName">Fieldname for which the related entity or entity collection is to be fetched</param>
        /// <remarks>Used by override of GetRelationsForField. Not for direct usage - use the instance based GetRelationsForField</remarks>
        /// <returns>A list of all relations this entity type has, or an empty list in case the entity doesn't have any relations</returns>
        internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
        {
            SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
            // With no cases, every field name, null included, gets the empty collection created
            // above.
            switch(fieldName)
            {
                default:
                    break;
            }
            return toReturn;
        }

        /// <summary>Evaluates the one-way relations this entity has, which have no direct references entity-wise and thus aren't included into GetMemberEntityCollections(), which used reflection</summary>
        /// <param name="propertyName">Propertyname to check if there's a relation for</param>
        /// <returns>Calls base method if relation isn't available here.</returns>
        protected override bool CheckOneWayRelations(string propertyName)
        {
            int numberOfOneWayRelations = 0;
            // No case matches, so the count stays 0 and the result is whatever the base class
            // decides.
            switch(propertyName)
            {
                default:
                    break;
            }
            // numberOfOneWayRelations now contains the number of 1:n relationships which are failing, if > 0.
            return ((numberOfOneWayRelations > 0) || base.CheckOneWayRelations(propertyName));
        }

        /// <summary>Sets the related entity property relation for the relation specified by its property name. If it's a 1:n relation, the found relatedEntity will be added to that collection (if not yet contained). </summary>
        /// <param name="relatedEntity">Entity to set as a related entity</param><param name="fieldName">Name of the property to set the relation for</param>
        protected override void SetRelatedEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName)
        {
            // No field name is handled, so setting a related entity has no effect on this entity.
            switch(fieldName)
            {
                default:
                    break;
            }
        }

        /// <summary>
        /// UnsetRelatedEntity. LLBLGen Pro runtime library required an overload which didn't focus on relations but rather on a generic for all. 
        /// The relationname was not filled which made it not possible to execute the correct code to unhook the entity.
        /// This method is the replacement for the missing overload of UnsetRelatedEntity.
        /// This method unsets (removes) the entity reference to the entity specified (mappedByObject) from the entity specified (relatedEntity).
        /// The entity referencing these entities are often found in 1:1 relations or 1:n (for the n-side)
        /// This method will find out which relation has to be used. </summary>
        /// <param name="relatedEntity">Entity to unset as a related entity from this entity</param>
        /// <param name="fieldName">Relationname to use to unset the relation.</param>
        /// <param name="signalRelatedEntityManyToOne">When set to true the many-to-one reference which is available in the entity specified by mappedByObject will be updated as well, to keep the references in tact</param>
        protected override void UnsetRelatedEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityCore relatedEntity, string fieldName, bool signalRelatedEntityManyToOne)
        {
            // Likewise, unsetting a related entity changes nothing for any field name.
            switch(fieldName)
            {
                default:
                    break;
            }
        }


        /// <summary>Collects all IEntity2 instances which are related to the current instance and are depending on it so will be saved after the current entity is saved</summary>
        /// <remarks>Only one-way dependent relations will be returned, for example a 1:1 relation where the current entity is on the PK side is not returned. M:1 relations for example. Used by InheritanceInfoProviderBase.CollectDependingRelatedEntities()</remarks>
        /// <returns>A list of entities this entity depends on and which are not yet saved, or empty list if no entities are depending on this entity</returns>
        protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependingRelatedEntities()
        {
            // A new empty list is built on each call, so a caller may add to it without affecting
            // later calls.
            System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
            return toReturn;
        }

        /// <summary>Collects all IEntity2 instances which are related to the current instance and are depending on it so will be saved before the current entity is saved</summary>
        /// <remarks>Only one-way dependent relations will be returned, for example a 1:1 relation where the current entity is on the PK side is not returned. M:1 relations for example. Used by InheritanceInfoProviderBase.CollectDependentRelatedEntities()</remarks>
        /// <returns>A list of entities this entity depends on and which are not yet saved, or empty list if no entities are depending on this entity</returns>
        protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> GetDependentRelatedEntities()
        {
            System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntity2>();
            return toReturn;
        }



        /// <summary>Gets all related data objects, stored in member variables. Used for recursive graph do delete during a delete cycle.</summary>
        /// <returns>List with all member entity collections, which have to be deleted by a recursive routine deleting the total graph of related entities.</returns>
        protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> GetMemberEntityCollections()
        {
            // Always empty, so a recursive delete finds no member collections under this entity.
            System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> toReturn = new System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2>();
            return toReturn;
        }

        /// <summary>Get the information for serialization.</summary>
        /// <remarks>This method is a workaround for a .NET WCF serialization issue where base class properties of an inherited type are not properly (de)serialized. Implementation is: store all required information in the instance's SerializationInfo object, call the base implementation and have it do its work on the same SerializationInfo instance.</remarks>
        /// <param name="info">The object to populate with data.</param>
        /// <param name="context">The destination for this serialization.</param>
        #pragma warning disable 1591
        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        protected override void GetObjectData(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
        #pragma warning restore 1591
        {
            if(SD.LLBLGen.Pro.ORMSupportClasses.SerializationHelper.Optimization != SD.LLBLGen.Pro.ORMSupportClasses.SerializationOptimization.Fast)
            {
            }

            // All field values are written by the base implementation into the same info object;
            // this override adds no entries of its own.
            base.GetObjectData(info, context);
        }


        /// <summary>Returns all IEntityRelation objects which implement a relation this entity has with another entity. Used by one-way deletion logic.</summary>
        /// <returns>Collection with IEntityRelation objects, one for each relation this class has with another type of entity (PK side). If there are no relations, it returns an empty list.</returns>
        protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
        {
            // A new relations object is built on every call.
            return new Zenrerix.DALAccess.RelationClasses.ExtraTransactionRelations().GetAllRelations();
        }






        /// <summary> Creates a new instance of the factory related to this entity</summary>
        protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
        {
            // The factory is looked up by its type in EntityFactoryCache2 rather than constructed
            // here.
            return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(Zenrerix.DALAccess.FactoryClasses.ExtraTransactionEntityFactory));
        }
        
        #region Custom Methods
        
        /// <summary> Adds all member entity collections into the queue specified.</summary>
        /// <remarks>Used by recursive save method to save complete graph from root element</remarks>
        protected override void AddToMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
        {
            base.AddToMemberEntityCollectionsQueue(collectionsQueue);
        }
        
        /// <summary> Gets all member entity collections from the queue specified.</summary>
        /// <remarks>Used by recursive save method to save complete graph from root element</remarks>
        protected override void GetFromMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue)
        {
            base.GetFromMemberEntityCollectionsQueue(collectionsQueue);
        }
        /// <summary>
        /// Determines whether this entity has populated member entity collections which were fetched using the GetMultiManyToMany method.
        /// </summary>
        /// <returns>true if there are populated member entity collections fetched using a GetMultiManyToMany method, false otherwise</returns>
        protected override bool HasPopulatedMemberEntityCollections()
        {
             bool toReturn = false; 
            // toReturn starts as false, so the result is exactly the base method's answer.
            toReturn |= base.HasPopulatedMemberEntityCollections();
            return toReturn;
        }
        /// <summary> Creates the member entity collections queue required.</summary>
        /// <remarks>Used by recursive save method to save complete graph from root element</remarks>
        protected override void CreateMemberEntityCollectionsQueue(System.Collections.Generic.Queue<SD.LLBLGen.Pro.ORMSupportClasses.IEntityCollection2> collectionsQueue, System.Collections.Generic.Queue<bool> requiredQueue)
        {
            base.CreateMemberEntityCollectionsQueue(collectionsQueue, requiredQueue);
        }
        
        #endregion
        
        /// <summary>Gets an instance of RelatedData, which indicates what entity type is related to this entity.</summary>
        /// <returns>A dictionary of relatedroles (associated with a relationname) and a running index as value.</returns>
        protected override System.Collections.Generic.Dictionary<string, object> GetRelatedData()
        {
            System.Collections.Generic.Dictionary<string, object> toReturn = new System.Collections.Generic.Dictionary<string, object>();
            return toReturn;
        }



        /// <summary> Initializes the class members</summary>
        private void InitClassMembers()
        {
            PerformDependencyInjection();
            OnInitClassMembersComplete();
        }




        /// <summary> Sets up the custom property hashtables.</summary>
        private static void SetupCustomPropertyHashtables()
        {
            // _customProperties is created here but nothing is ever added to it in this class, so
            // CustomProperties is an empty dictionary rather than null.
            _customProperties = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties = new System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>>();
            System.Collections.Generic.Dictionary<string, string> fieldHashtable;


            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            // Each field gets its own empty dictionary. Dictionary.Add throws ArgumentException on
            // a repeated key, so each field name may appear only once in this list. The twelve
            // keys match the twelve properties declared below.
            _fieldsCustomProperties.Add("AccountId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("CostId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("DepositAmount", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("Description", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("Id", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("InsertDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("RecMoneyId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("TransDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("WithdrawAmount", fieldHashtable);
        }
        
        /// <summary> Initializes the class with empty data, as if it is a new Entity.</summary>
        /// <param name="validator">The validator object for this ExtraTransactionEntity</param>
        /// <param name="fields">Fields of this entity</param>
        private void InitClassEmpty(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
        {
            // OnInitializing runs before Fields and Validator are set. OnInitialized runs last,
            // after dependency injection, so only that later hook sees a fully set up entity.
            OnInitializing();
            // The fetch constructor passes the fields the adapter read, and those are kept as they
            // are. Every other constructor passes null and gets a fresh field set. The fields must
            // exist before InitClassMembers and before any property is touched, because every
            // property reads and writes through them.
            this.Fields = fields ?? CreateFields();
            // Null is allowed; every constructor without a validator argument passes it.
            this.Validator = validator;

            InitClassMembers();
            

            OnInitialized();
        }




        #region Class Property Declarations
        /// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
        public static Zenrerix.DALAccess.RelationClasses.ExtraTransactionRelations Relations
        {
            // Each read returns a new ExtraTransactionRelations instance, not a cached one.
            get	{ return new Zenrerix.DALAccess.RelationClasses.ExtraTransactionRelations(); }
        }

        /// <summary>The custom properties for this entity type.</summary>
        public static System.Collections.Generic.Dictionary<string, string> CustomProperties
        {
            // Returns the shared static dictionary itself, so a change made through it is seen by
            // every instance.
            get { return _customProperties;}
        }


        /// <summary>The custom properties for this entity type.</summary>
        [System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
        protected override System.Collections.Generic.Dictionary<string, string> CustomPropertiesOfType
        {
            get { return ExtraTransactionEntity.CustomProperties;}
        }

        /// <summary>The custom properties for the type of this entity instance.</summary>
        public static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> FieldsCustomProperties
        {
            get { return _fieldsCustomProperties;}
        }
        
        /// <summary>The custom properties for the type of this entity instance.</summary>
        [System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
        protected override System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> FieldsCustomPropertiesOfType
        {
            get { return ExtraTransactionEntity.FieldsCustomProperties;}
        }

        /// <summary> The AccountId property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Int32> AccountId
        {
            // The false flag keeps a null value as null, and the cast to Nullable<Int32> accepts
            // it. Null therefore means no account is set, which is different from 0.
            get { return (System.Nullable<System.Int32>)GetValue((int)ExtraTransactionFieldIndex.AccountId, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.AccountId, value); }
        }

        /// <summary> The CostId property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Int32> CostId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)ExtraTransactionFieldIndex.CostId, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.CostId, value); }
        }

        /// <summary> The DepositAmount property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Double> DepositAmount
        {
            // Null means no deposit was recorded, which is not the same as 0. DepositAmount and
            // WithdrawAmount are separate fields, and this class does not require that only one of
            // them be set.
            get { return (System.Nullable<System.Double>)GetValue((int)ExtraTransactionFieldIndex.DepositAmount, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.DepositAmount, value); }
        }

        /// <summary> The Description property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.String Description
        {
            get { return (System.String)GetValue((int)ExtraTransactionFieldIndex.Description, true); }
            set { SetValue((int)ExtraTransactionFieldIndex.Description, value); }
        }

        /// <summary> The Id property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Int32 Id
        {
            // Id is the only non-nullable number here. The true flag asks GetValue for a default
            // when the stored value is null, because unboxing null to Int32 would throw.
            get { return (System.Int32)GetValue((int)ExtraTransactionFieldIndex.Id, true); }
            set	{ SetValue((int)ExtraTransactionFieldIndex.Id, value); }
        }

        /// <summary> The InsertDate property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.String InsertDate
        {
            // Dates are held as strings. This property neither parses nor checks their format, so
            // comparing two of them compares text, not dates.
            get { return (System.String)GetValue((int)ExtraTransactionFieldIndex.InsertDate, true); }
            set { SetValue((int)ExtraTransactionFieldIndex.InsertDate, value); }
        }

        /// <summary> The InsertPersonId property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Int32> InsertPersonId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)ExtraTransactionFieldIndex.InsertPersonId, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.InsertPersonId, value); }
        }

        /// <summary> The RecMoneyId property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Int32> RecMoneyId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)ExtraTransactionFieldIndex.RecMoneyId, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.RecMoneyId, value); }
        }

        /// <summary> The TransDate property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.String TransDate
        {
            // TransDate is free text like the other dates; nothing here relates it to InsertDate
            // or UpdateDate.
            get { return (System.String)GetValue((int)ExtraTransactionFieldIndex.TransDate, true); }
            set { SetValue((int)ExtraTransactionFieldIndex.TransDate, value); }
        }

        /// <summary> The UpdateDate property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.String UpdateDate
        {
            get { return (System.String)GetValue((int)ExtraTransactionFieldIndex.UpdateDate, true); }
            set { SetValue((int)ExtraTransactionFieldIndex.UpdateDate, value); }
        }

        /// <summary> The UpdatePersonId property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Int32> UpdatePersonId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)ExtraTransactionFieldIndex.UpdatePersonId, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.UpdatePersonId, value); }
        }

        /// <summary> The WithdrawAmount property of the Entity ExtraTransaction<br/><br/></summary>
        public virtual System.Nullable<System.Double> WithdrawAmount
        {
            get { return (System.Nullable<System.Double>)GetValue((int)ExtraTransactionFieldIndex.WithdrawAmount, false); }
            set { SetValue((int)ExtraTransactionFieldIndex.WithdrawAmount, value); }
        }


        /// <summary> Gets the inheritance hierarchy type of this entity. </summary>
        protected override SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
        {
            // No inheritance mapping: this entity is neither a supertype nor a subtype.
            get { return SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType.None;}
        }


        /// <summary> Indicates if this entity is a subtype of another entity. </summary>
        protected override bool LLBLGenProIsSubType
        {
            get	{ return false;}
        }
        /// <summary> Returns the EntityType value of this entity.</summary>
        [System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
        protected override int LLBLGenProEntityTypeValue
        {
            // The integer value of EntityType.ExtraTransactionEntity identifies this entity type
            // to the runtime.
            get	{ return (int)Zenrerix.DALAccess.EntityType.ExtraTransactionEntity; }
        }

        #endregion
    }
}
