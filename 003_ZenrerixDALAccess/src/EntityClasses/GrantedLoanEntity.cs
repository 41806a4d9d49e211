using System;

namespace Zenrerix.DALAccess.EntityClasses
{
    /// <summary>Entity class which represents the entity 'GrantedLoan'.<br /><br /></summary>
    [Serializable()]
    public class GrantedLoanEntity : CommonEntityBase
    {


        /// <summary>
        /// Static, so one pair of tables serves all GrantedLoanEntity instances; only the static
        /// constructor assigns them.
        /// </summary>
        private static System.Collections.Generic.Dictionary<string, string> _customProperties;
        private static System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>> _fieldsCustomProperties;


        /// <summary>
        /// Runs once per type, before first use, so CustomProperties and FieldsCustomProperties are
        /// never null when read.
        /// </summary>
        static GrantedLoanEntity()
        {
            SetupCustomPropertyHashtables();
        }

        /// <summary> CTor</summary>
        public GrantedLoanEntity():base("GrantedLoanEntity")
        {
            InitClassEmpty(null, null);
        }

        /// <summary> CTor</summary>
        /// <param name="fields">Fields object to set as the fields for this entity.</param>
        /// <remarks>Used by DataAccessAdapter when it's fetching an entity.</remarks>
        public GrantedLoanEntity(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields):base("GrantedLoanEntity")
        {
            InitClassEmpty(null, fields);
        }

        /// <summary> CTor</summary>
        /// <param name="validator">The custom validator object for this GrantedLoanEntity</param>
        public GrantedLoanEntity(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("GrantedLoanEntity")
        {
            InitClassEmpty(validator, null);
        }

        /// <summary> CTor</summary>
        /// <param name="id">PK value for GrantedLoan which data should be fetched into this GrantedLoan object</param>
        public GrantedLoanEntity(System.Int32 id):base("GrantedLoanEntity")
        {
            InitClassEmpty(null, null);
            // Id is set after the fields exist, since SetValue writes into them. This constructor
            // reads nothing from the database, so every other field stays in its initial state.
            this.Id = id;
        }

        /// <summary> CTor</summary>
        /// <param name="id">PK value for GrantedLoan which data should be fetched into this GrantedLoan object</param>
        /// <param name="validator">The custom validator object for this GrantedLoanEntity</param>
        public GrantedLoanEntity(System.Int32 id, SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator):base("GrantedLoanEntity")
        {
            InitClassEmpty(validator, null);
            // Same ordering: fields and validator first, then Id.
            this.Id = id;
        }
        
        /// <summary>CTor for deserialization</summary>
        #pragma warning disable 1591
        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        protected GrantedLoanEntity(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context)
        #pragma warning restore 1591
        {
            // FixupDeserialization is skipped when the serialization mode is Fast; otherwise field
            // info is repaired from FieldInfoProviderSingleton.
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
            // No related entity properties exist here, so every name is handed to
            // OnSetRelatedEntityProperty.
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
            return GrantedLoanEntity.GetRelationsForField(fieldName);
        }


        /// <summary>Gets a list of all RelationInfo objects of all relations this entity type has. </summary>
        /// <param name="fieldName">Fieldname for which the related entity or entity collection is to be fetched</param>
        /// <remarks>Used by override of GetRelationsForField. Not for direct usage - use the instance based GetRelationsForField</remarks>
        /// <returns>A list of all relations this entity type has, or an empty list in case the entity doesn't have any relations</returns>
        internal static SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection GetRelationsForField(string fieldName)
        {
            SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection toReturn = new SD.LLBLGen.Pro.ORMSupportClasses.RelationCollection();
            // No cases exist, so any field name, including null, returns the empty collection.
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
            // The local count never rises above 0, so the base class alone decides the result.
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
            // Setting a related entity has no effect for any field name.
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
            // Unsetting is likewise a no-op for every field name.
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
            // A fresh empty list on each call; callers may change it without affecting later
            // calls.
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
            // Empty, so a recursive delete stops at this entity.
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

            // The base implementation writes all the state into this info object; nothing else is
            // added here.
            base.GetObjectData(info, context);
        }


        /// <summary>Returns all IEntityRelation objects which implement a relation this entity has with another entity. Used by one-way deletion logic.</summary>
        /// <returns>Collection with IEntityRelation objects, one for each relation this class has with another type of entity (PK side). If there are no relations, it returns an empty list.</returns>
        protected override System.Collections.Generic.List<SD.LLBLGen.Pro.ORMSupportClasses.IEntityRelation> GetAllRelations()
        {
            // Builds a new GrantedLoanRelations object each time it is called.
            return new Zenrerix.DALAccess.RelationClasses.GrantedLoanRelations().GetAllRelations();
        }






        /// <summary> Creates a new instance of the factory related to this entity</summary>
        protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 CreateEntityFactory()
        {
            // Obtained through EntityFactoryCache2 by factory type instead of being created with
            // new.
            return SD.LLBLGen.Pro.ORMSupportClasses.EntityFactoryCache2.GetEntityFactory(typeof(Zenrerix.DALAccess.FactoryClasses.GrantedLoanEntityFactory));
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
            // Starting from false, the OR yields exactly the base method's result.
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
            // Nothing is ever added to _customProperties in this class, so CustomProperties stays
            // an empty dictionary.
            _customProperties = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties = new System.Collections.Generic.Dictionary<string, System.Collections.Generic.Dictionary<string, string>>();
            System.Collections.Generic.Dictionary<string, string> fieldHashtable;


            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            // One empty dictionary per field. A repeated name would make Dictionary.Add throw
            // during type initialisation, which leaves the type unusable. The twelve keys match
            // the properties declared below.
            _fieldsCustomProperties.Add("Amount", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("CostId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("Description", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("DuesId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("Id", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("InsertDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("LoanDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("PersonId", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("ReturnedAmount", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
            fieldHashtable = new System.Collections.Generic.Dictionary<string, string>();
            _fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
        }
        
        /// <summary> Initializes the class with empty data, as if it is a new Entity.</summary>
        /// <param name="validator">The validator object for this GrantedLoanEntity</param>
        /// <param name="fields">Fields of this entity</param>
        private void InitClassEmpty(SD.LLBLGen.Pro.ORMSupportClasses.IValidator validator, SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 fields)
        {
            // OnInitializing fires before fields and validator exist, and OnInitialized fires
            // after dependency injection, so only the second hook sees a complete entity.
            OnInitializing();
            // Fields read by the adapter are kept as they are; a null argument creates a new field
            // set. This assignment must precede InitClassMembers and any property access, because
            // every property goes through these fields.
            this.Fields = fields ?? CreateFields();
            // A null validator is accepted; the constructors without a validator argument pass
            // null.
            this.Validator = validator;

            InitClassMembers();
            

            OnInitialized();
        }




        #region Class Property Declarations
        /// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
        public static Zenrerix.DALAccess.RelationClasses.GrantedLoanRelations Relations
        {
            // Each read creates a new GrantedLoanRelations instance.
            get	{ return new Zenrerix.DALAccess.RelationClasses.GrantedLoanRelations(); }
        }

        /// <summary>The custom properties for this entity type.</summary>
        public static System.Collections.Generic.Dictionary<string, string> CustomProperties
        {
            // Hands out the shared static dictionary, so any change through it affects all
            // instances.
            get { return _customProperties;}
        }


        /// <summary>The custom properties for this entity type.</summary>
        [System.ComponentModel.Browsable(false), System.Xml.Serialization.XmlIgnore]
        protected override System.Collections.Generic.Dictionary<string, string> CustomPropertiesOfType
        {
            get { return GrantedLoanEntity.CustomProperties;}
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
            get { return GrantedLoanEntity.FieldsCustomProperties;}
        }

        /// <summary> The Amount property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Double> Amount
        {
            // Null means no amount is recorded, which differs from 0, because the false flag
            // passes null through to the Nullable<Double> cast.
            get { return (System.Nullable<System.Double>)GetValue((int)GrantedLoanFieldIndex.Amount, false); }
            set { SetValue((int)GrantedLoanFieldIndex.Amount, value); }
        }

        /// <summary> The CostId property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Int32> CostId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)GrantedLoanFieldIndex.CostId, false); }
            set { SetValue((int)GrantedLoanFieldIndex.CostId, value); }
        }

        /// <summary> The Description property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.String Description
        {
            get { return (System.String)GetValue((int)GrantedLoanFieldIndex.Description, true); }
            set { SetValue((int)GrantedLoanFieldIndex.Description, value); }
        }

        /// <summary> The DuesId property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Int32> DuesId
        {
            // DuesId and CostId are plain nullable ids; no relation for them is declared, so no
            // related entity is fetched or saved with this one.
            get { return (System.Nullable<System.Int32>)GetValue((int)GrantedLoanFieldIndex.DuesId, false); }
            set { SetValue((int)GrantedLoanFieldIndex.DuesId, value); }
        }

        /// <summary> The Id property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Int32 Id
        {
            // The true flag returns a default instead of null, because a null cannot be unboxed to
            // the non-nullable Int32 this property returns.
            get { return (System.Int32)GetValue((int)GrantedLoanFieldIndex.Id, true); }
            set	{ SetValue((int)GrantedLoanFieldIndex.Id, value); }
        }

        /// <summary> The InsertDate property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.String InsertDate
        {
            get { return (System.String)GetValue((int)GrantedLoanFieldIndex.InsertDate, true); }
            set { SetValue((int)GrantedLoanFieldIndex.InsertDate, value); }
        }

        /// <summary> The InsertPersonId property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Int32> InsertPersonId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)GrantedLoanFieldIndex.InsertPersonId, false); }
            set { SetValue((int)GrantedLoanFieldIndex.InsertPersonId, value); }
        }

        /// <summary> The LoanDate property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.String LoanDate
        {
            // LoanDate is kept as a string with no parsing or format check here, so ordering these
            // values orders text, not dates.
            get { return (System.String)GetValue((int)GrantedLoanFieldIndex.LoanDate, true); }
            set { SetValue((int)GrantedLoanFieldIndex.LoanDate, value); }
        }

        /// <summary> The PersonId property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Int32> PersonId
        {
            // PersonId is a plain nullable number with no navigation property, so this entity
            // never loads the related person itself.
            get { return (System.Nullable<System.Int32>)GetValue((int)GrantedLoanFieldIndex.PersonId, false); }
            set { SetValue((int)GrantedLoanFieldIndex.PersonId, value); }
        }

        /// <summary> The ReturnedAmount property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Double> ReturnedAmount
        {
            // ReturnedAmount is stored independently; this class makes no check against Amount, so
            // any remaining balance has to be worked out by the caller.
            get { return (System.Nullable<System.Double>)GetValue((int)GrantedLoanFieldIndex.ReturnedAmount, false); }
            set { SetValue((int)GrantedLoanFieldIndex.ReturnedAmount, value); }
        }

        /// <summary> The UpdateDate property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.String UpdateDate
        {
            get { return (System.String)GetValue((int)GrantedLoanFieldIndex.UpdateDate, true); }
            set { SetValue((int)GrantedLoanFieldIndex.UpdateDate, value); }
        }

        /// <summary> The UpdatePersonId property of the Entity GrantedLoan<br/><br/></summary>
        public virtual System.Nullable<System.Int32> UpdatePersonId
        {
            get { return (System.Nullable<System.Int32>)GetValue((int)GrantedLoanFieldIndex.UpdatePersonId, false); }
            set { SetValue((int)GrantedLoanFieldIndex.UpdatePersonId, value); }
        }


        /// <summary> Gets the inheritance hierarchy type of this entity. </summary>
        protected override SD.LLBLGen.Pro.ORMSupportClasses.InheritanceHierarchyType LLBLGenProIsInHierarchyOfType
        {
            // No inheritance hierarchy applies; this entity is not a subtype either.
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
            // The EntityType enum value, cast to int, identifies this entity type to the runtime.
            get	{ return (int)Zenrerix.DALAccess.EntityType.GrantedLoanEntity; }
        }

        #endregion
    }
}
