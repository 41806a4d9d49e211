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
	/// <summary>Entity class which represents the entity 'ExpenseTypeDivisionMethod'.<br/><br/></summary>
	[Serializable]
	public class ExpenseTypeDivisionMethodEntity : CommonEntityBase
	{
		private static Dictionary<string, string> _customProperties;
		private static Dictionary<string, Dictionary<string, string>> _fieldsCustomProperties;
		

		#if !CF
		/// <summary> CA installs Code Access Security. The following attribute needs to be specified to make the framework work with CAS.</summary>
		[System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags = System.Security.Permissions.SecurityPermissionFlag.SerializationFormatter)]
		#endif
		[EditorBrowsable(EditorBrowsableState.Never)]
		protected ExpenseTypeDivisionMethodEntity(SerializationInfo info, StreamingContext context) : base(info, context)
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
		/// <param name="validator">The validator object for this ExpenseTypeDivisionMethodEntity</param>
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
			_fieldsCustomProperties.Add("ByMetrazhForAllUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByMetrazhForNonemptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByMetrazhForSpecifiedUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonForAllUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonForNonemptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonForSpecifiedUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonStageForAllUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonStageForNonemptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByPersonStageForSpecifiedUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByStageForAllUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByStageForNonemptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByStageForSpecifiedUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByUnitCountForAllUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByUnitCountForNonemptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("ByUnitCountForSpecifiedUnits", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForEmptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForEmptyUnitPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForEmptyUnitWeight", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForNonEmptyUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForNonEmptyUnitPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForSomeUnit", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CalcForSomeUnitPercent", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("CostKindId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("DivideSubscriptionSeparately", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("GroupId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("InsertPersonId", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdateDate", fieldHashtable);
			fieldHashtable = new Dictionary<string, string>();
			_fieldsCustomProperties.Add("UpdatePersonId", fieldHashtable);
		}

		/// <summary> Static CTor for setting up custom property hashtables. Is executed before the first instance of this entity class or a derived class is constructed. </summary>
		static ExpenseTypeDivisionMethodEntity()
		{
			SetupCustomPropertyHashtables();
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethodEntity"/> class.</summary>
		public ExpenseTypeDivisionMethodEntity() : base("ExpenseTypeDivisionMethodEntity")
		{
			InitClassEmpty(null, null);
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethodEntity"/> class.</summary>
		/// <param name="validator">The custom validator object for this ExpenseTypeDivisionMethodEntity</param>
		public ExpenseTypeDivisionMethodEntity(IValidator validator) : base("ExpenseTypeDivisionMethodEntity")
		{
			InitClassEmpty(validator, null);
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethodEntity"/> class.</summary>
		/// <param name="fields">Fields object with value(s) for the new entity. Usable for databinding.</param>
		public ExpenseTypeDivisionMethodEntity(IEntityFields2 fields) : base("ExpenseTypeDivisionMethodEntity")
		{
			InitClassEmpty(null, fields);
		}
		
		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethodEntity"/> class.</summary>
		/// <param name="costKindId">PK value for ExpenseTypeDivisionMethod which data should be fetched into this ExpenseTypeDivisionMethod object</param>
		/// <param name="groupId">PK value for ExpenseTypeDivisionMethod which data should be fetched into this ExpenseTypeDivisionMethod object</param>
		public ExpenseTypeDivisionMethodEntity(System.Int32 costKindId, System.Int32 groupId) : base("ExpenseTypeDivisionMethodEntity")
		{
			InitClassEmpty(null, null);
			this.CostKindId = costKindId;
			this.GroupId = groupId;
		}

		/// <summary>Initializes a new instance of the <see cref="ExpenseTypeDivisionMethodEntity"/> class.</summary>
		/// <param name="costKindId">PK value for ExpenseTypeDivisionMethod which data should be fetched into this ExpenseTypeDivisionMethod object</param>
		/// <param name="groupId">PK value for ExpenseTypeDivisionMethod which data should be fetched into this ExpenseTypeDivisionMethod object</param>
		/// <param name="validator">The custom validator object for this ExpenseTypeDivisionMethodEntity</param>
		public ExpenseTypeDivisionMethodEntity(System.Int32 costKindId, System.Int32 groupId, IValidator validator) : base("ExpenseTypeDivisionMethodEntity")
		{
			InitClassEmpty(validator, null);
			this.CostKindId = costKindId;
			this.GroupId = groupId;
		}

		/// <summary> The relations object holding all relations of this entity with other entity classes.</summary>
		public static ExpenseTypeDivisionMethodRelations Relations
		{
			get	{ return new ExpenseTypeDivisionMethodRelations(); }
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
			get { return ExpenseTypeDivisionMethodEntity.CustomProperties;}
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
			get { return ExpenseTypeDivisionMethodEntity.FieldsCustomProperties;}
		}

		/// <summary> Gets / sets the value of the ByMetrazhForAllUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByMetrazhForAllUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForAllUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForAllUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByMetrazhForNonemptyUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByMetrazhForNonemptyUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForNonemptyUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForNonemptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByMetrazhForSpecifiedUnits field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByMetrazhForSpecifiedUnits
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForSpecifiedUnits, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByMetrazhForSpecifiedUnits, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonForAllUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonForAllUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForAllUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForAllUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonForNonemptyUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonForNonemptyUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForNonemptyUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForNonemptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonForSpecifiedUnits field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonForSpecifiedUnits
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForSpecifiedUnits, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonForSpecifiedUnits, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonStageForAllUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonStageForAllUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForAllUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForAllUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonStageForNonemptyUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonStageForNonemptyUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForNonemptyUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForNonemptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByPersonStageForSpecifiedUnits field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByPersonStageForSpecifiedUnits
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForSpecifiedUnits, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByPersonStageForSpecifiedUnits, value); }
		}

		/// <summary> Gets / sets the value of the ByStageForAllUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByStageForAllUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForAllUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForAllUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByStageForNonemptyUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByStageForNonemptyUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForNonemptyUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForNonemptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByStageForSpecifiedUnits field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByStageForSpecifiedUnits
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForSpecifiedUnits, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByStageForSpecifiedUnits, value); }
		}

		/// <summary> Gets / sets the value of the ByUnitCountForAllUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByUnitCountForAllUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForAllUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForAllUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByUnitCountForNonemptyUnit field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByUnitCountForNonemptyUnit
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForNonemptyUnit, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForNonemptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the ByUnitCountForSpecifiedUnits field.<br/><br/></summary>
		public virtual Nullable<System.Byte> ByUnitCountForSpecifiedUnits
		{
			get { return (Nullable<System.Byte>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForSpecifiedUnits, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.ByUnitCountForSpecifiedUnits, value); }
		}

		/// <summary> Gets / sets the value of the CalcForEmptyUnit field.<br/><br/></summary>
		public virtual System.Boolean CalcForEmptyUnit
		{
			get { return (System.Boolean)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnit, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the CalcForEmptyUnitPercent field.<br/><br/></summary>
		public virtual Nullable<System.Int32> CalcForEmptyUnitPercent
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitPercent, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitPercent, value); }
		}

		/// <summary> Gets / sets the value of the CalcForEmptyUnitWeight field.<br/><br/></summary>
		public virtual Nullable<System.Int32> CalcForEmptyUnitWeight
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitWeight, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForEmptyUnitWeight, value); }
		}

		/// <summary> Gets / sets the value of the CalcForNonEmptyUnit field.<br/><br/></summary>
		public virtual System.Boolean CalcForNonEmptyUnit
		{
			get { return (System.Boolean)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnit, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnit, value); }
		}

		/// <summary> Gets / sets the value of the CalcForNonEmptyUnitPercent field.<br/><br/></summary>
		public virtual Nullable<System.Int32> CalcForNonEmptyUnitPercent
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnitPercent, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForNonEmptyUnitPercent, value); }
		}

		/// <summary> Gets / sets the value of the CalcForSomeUnit field.<br/><br/></summary>
		public virtual System.Boolean CalcForSomeUnit
		{
			get { return (System.Boolean)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnit, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnit, value); }
		}

		/// <summary> Gets / sets the value of the CalcForSomeUnitPercent field.<br/><br/></summary>
		public virtual Nullable<System.Int32> CalcForSomeUnitPercent
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnitPercent, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CalcForSomeUnitPercent, value); }
		}

		/// <summary> Gets / sets the value of the CostKindId field.<br/><br/></summary>
		public virtual System.Int32 CostKindId
		{
			get { return (System.Int32)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.CostKindId, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.CostKindId, value); }
		}

		/// <summary> Gets / sets the value of the DivideSubscriptionSeparately field.<br/><br/></summary>
		public virtual System.Boolean DivideSubscriptionSeparately
		{
			get { return (System.Boolean)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.DivideSubscriptionSeparately, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.DivideSubscriptionSeparately, value); }
		}

		/// <summary> Gets / sets the value of the GroupId field.<br/><br/></summary>
		public virtual System.Int32 GroupId
		{
			get { return (System.Int32)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.GroupId, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.GroupId, value); }
		}

		/// <summary> Gets / sets the value of the InsertDate field.<br/><br/></summary>
		public virtual System.String InsertDate
		{
			get { return (System.String)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.InsertDate, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.InsertDate, value); }
		}

		/// <summary> Gets / sets the value of the InsertPersonId field.<br/><br/></summary>
		public virtual Nullable<System.Int32> InsertPersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.InsertPersonId, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.InsertPersonId, value); }
		}

		/// <summary> Gets / sets the value of the UpdateDate field.<br/><br/></summary>
		public virtual System.String UpdateDate
		{
			get { return (System.String)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.UpdateDate, true); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.UpdateDate, value); }
		}

		/// <summary> Gets / sets the value of the UpdatePersonId field.<br/><br/></summary>
		public virtual Nullable<System.Int32> UpdatePersonId
		{
			get { return (Nullable<System.Int32>)GetValue((int)ExpenseTypeDivisionMethodFieldIndex.UpdatePersonId, false); }
			set	{ SetValue((int)ExpenseTypeDivisionMethodFieldIndex.UpdatePersonId, value); }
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
			get { return 26; }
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
			return new ExpenseTypeDivisionMethodRelations().GetAllRelations();;
		}

		/// <summary>Creates the entity factory for this type.</summary>
		protected override IEntityFactory2 CreateEntityFactory()
		{
			return EntityFactoryCache2.GetEntityFactory(typeof(ExpenseTypeDivisionMethodEntityFactory));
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
