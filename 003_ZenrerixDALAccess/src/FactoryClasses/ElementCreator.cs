using System;

namespace Zenrerix.DALAccess.FactoryClasses
{
	/// <summary>
	/// Element creator for creating some of the generated elements, like IEntity2, ITypedList, IRelation, with runtime specified types.
	/// </summary>
	public class ElementCreator : SD.LLBLGen.Pro.ORMSupportClasses.ElementCreatorBase, SD.LLBLGen.Pro.ORMSupportClasses.IElementCreator2
	{
		#region Class Methods
		/// <summary>Obtains the inheritance info provider instance.</summary>
		/// <returns>Ready to use IInheritanceInfoProvider instance.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IInheritanceInfoProvider ObtainInheritanceInfoProviderInstance()
		{
			// Returns the shared instance from InheritanceInfoProviderSingleton, so callers must
			// not treat it as their own object.
			return Zenrerix.DALAccess.HelperClasses.InheritanceInfoProviderSingleton.GetInstance();
		}

		/// <summary>
		/// Method to obtain the entity factory for the entity type represented by the enum value passed in
		/// </summary>
		/// <param name="entityTypeValue">The entity type enum value of the entity to obtain the factory for.</param>
		/// <returns>IEntityFactory2 instance.</returns>
		public SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 GetFactory(int entityTypeValue)
		{
			// Passes the value to GetFactoryImpl, which casts it to EntityType. A value outside
			// the enum gets no case in GeneralEntityFactory and fails there.
			return (SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2)GetFactoryImpl(entityTypeValue);
		}

		/// <summary>
		/// Method to obtain the entity factory for the entity type passed in
		/// </summary>
		/// <param name="typeOfEntity">The type of entity to obtain the factory for.</param>
		/// <returns>IEntityFactory2 instance.</returns>
		public SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2 GetFactory(Type typeOfEntity)
		{
			// Never throws for an unknown type. The lookup returns null, so callers must check the
			// result.
			return (SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactory2)GetFactoryImpl(typeOfEntity);
		}

		/// <summary>Creates a set of fields to function as the resultset fields of a typed list.</summary>
		/// <param name="numberOfFields">The number of fields to create room for.</param>
		/// <returns>an IEntityFields2 instance with room for the fields.</returns>
		public SD.LLBLGen.Pro.ORMSupportClasses.IEntityFields2 CreateResultsetFields(int numberOfFields)
		{
			// Only room for numberOfFields fields is made here. The caller still has to fill each
			// slot before the fields are used as a resultset.
			return new Zenrerix.DALAccess.HelperClasses.ResultsetFields(numberOfFields);
		}

		/// <summary>Obtains the entity fields of the Typed View with the type passed in</summary>
		/// <param name="typedViewTypeEnumValue">The typed view type enum value.</param>
		/// <returns>The fields of the typed view.</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldsCore GetTypedViewFields(int typedViewTypeEnumValue)
		{
			// The int is cast to TypedViewType without any range check. Whether a value outside
			// the enum is handled depends on EntityFieldsFactory.
			return EntityFieldsFactory.CreateTypedViewEntityFieldsObject((TypedViewType)typedViewTypeEnumValue);
		}

		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with no relations and no predicate</summary>
		/// <param name="leftOperand">the left operand of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(SD.LLBLGen.Pro.ORMSupportClasses.DerivedTableDefinition leftOperand) 
		{
			// No relations and no predicate are attached, so any join condition has to be added by
			// the caller afterwards.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation(leftOperand);
		}
		
		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with the onclause specified. No joininformation supplied through relations</summary>
		/// <param name="leftOperand">the left operand of the relation</param>
		/// <param name="joinType">the join type of the relation</param>
		/// <param name="rightOperand">the right operand of the relation</param>
		/// <param name="onClause">the on clause of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(SD.LLBLGen.Pro.ORMSupportClasses.DerivedTableDefinition leftOperand, SD.LLBLGen.Pro.ORMSupportClasses.JoinHint joinType, SD.LLBLGen.Pro.ORMSupportClasses.DerivedTableDefinition rightOperand, SD.LLBLGen.Pro.ORMSupportClasses.IPredicate onClause) 
		{
			// Every operand and the on clause are passed through unchanged. This overload checks
			// nothing itself.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation(leftOperand, joinType, rightOperand, onClause);;
		}
		
		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with the onclause specified. No joininformation supplied through relations</summary>
		/// <param name="leftOperand">the left operand of the relation</param>
		/// <param name="joinType">the join type of the relation</param>
		/// <param name="rightOperand">the right operand of the relation</param>
		/// <param name="aliasLeftOperand">The field alias to apply to the left operands field(s) in the on filter clauses. Use this alias in the onClause via the table.* notation</param>
		/// <param name="onClause">the on clause of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldCore leftOperand, SD.LLBLGen.Pro.ORMSupportClasses.JoinHint joinType, SD.LLBLGen.Pro.ORMSupportClasses.DerivedTableDefinition rightOperand, string aliasLeftOperand, SD.LLBLGen.Pro.ORMSupportClasses.IPredicate onClause) 
		{
			// The left alias is what the on clause has to refer to for the left field, so the
			// alias and the onClause must agree.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation(leftOperand, joinType, rightOperand, aliasLeftOperand, onClause);
		}
		
		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with the onclause specified. No joininformation supplied but derived from the rightOperand parameter. The entity for the rightoperand is assumed described by rightOperand</summary>
		/// <param name="leftOperand">the left operand of the relation</param>
		/// <param name="joinType">the join type of the relation</param>
		/// <param name="rightOperandEntityName">Name of the right operand entity</param>
		/// <param name="aliasRightOperand">the alias of the entity proceeded within the target table</param>
		/// <param name="onClause">the on clause of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(SD.LLBLGen.Pro.ORMSupportClasses.DerivedTableDefinition leftOperand, SD.LLBLGen.Pro.ORMSupportClasses.JoinHint joinType, string rightOperandEntityName, string aliasRightOperand, SD.LLBLGen.Pro.ORMSupportClasses.IPredicate onClause) 
		{
			// Enum.Parse with ignoreCase false needs the exact EntityType member name, case
			// included. An unknown name throws ArgumentException instead of returning null.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation(leftOperand, joinType, (EntityType)Enum.Parse(typeof(EntityType), rightOperandEntityName, false), aliasRightOperand, onClause);
		}
		
		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with the onclause specified.</summary>
		/// <param name="leftOperandEntityName">Name of the left operand entity</param>
		/// <param name="joinType">the join type of the relation</param>
		/// <param name="rightOperandEntityName">Name of the right operand entity</param>
		/// <param name="aliasLeftOperand">The field alias to apply to the left operands field(s) in the on filter clauses. Use this alias in the onClause via the table.* notation</param>
		/// <param name="aliasRightOperand">the alias of the entity proceeded within the target table</param>
		/// <param name="onClause">the on clause of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(string leftOperandEntityName, SD.LLBLGen.Pro.ORMSupportClasses.JoinHint joinType, string rightOperandEntityName, string aliasLeftOperand, string aliasRightOperand, SD.LLBLGen.Pro.ORMSupportClasses.IPredicate onClause) 
		{
			// Both names are parsed case-sensitively. An unknown or miscased left or right name
			// throws ArgumentException before any relation is built.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation((EntityType)Enum.Parse(typeof(EntityType), leftOperandEntityName, false), joinType, (EntityType)Enum.Parse(typeof(EntityType), rightOperandEntityName, false), aliasLeftOperand, aliasRightOperand, onClause);
		}
		
		/// <summary>Creates a new dynamic relation instance for a hierarchical relation with the onclause specified.</summary>
		/// <param name="leftOperand">the left operand of the relation</param>
		/// <param name="joinType">the join type of the relation</param>
		/// <param name="rightOperandEntityName">Name of the right operand entity</param>
		/// <param name="aliasLeftOperand">The field alias to apply to the left operands field(s) in the on filter clauses. Use this alias in the onClause via the table.* notation</param>
		/// <param name="aliasRightOperand">the alias of the entity proceeded within the target table</param>
		/// <param name="onClause">the on clause of the relation</param>
		/// <returns>Instance of the dynamic relation object</returns>
		public override SD.LLBLGen.Pro.ORMSupportClasses.IDynamicRelation CreateDynamicRelation(SD.LLBLGen.Pro.ORMSupportClasses.IEntityFieldCore leftOperand, SD.LLBLGen.Pro.ORMSupportClasses.JoinHint joinType, string rightOperandEntityName, string aliasLeftOperand, string aliasRightOperand, SD.LLBLGen.Pro.ORMSupportClasses.IPredicate onClause) 
		{
			// The right entity name must match an EntityType member exactly, case included, or
			// ArgumentException is thrown.
			return new Zenrerix.DALAccess.RelationClasses.DynamicRelation(leftOperand, joinType, (EntityType)Enum.Parse(typeof(EntityType), rightOperandEntityName, false), aliasLeftOperand, aliasRightOperand, onClause);
		}

		/// <summary>Obtains the entity factory for the entity type enum value passed in.</summary>
		/// <param name="entityTypeValue">The entity type enum value.</param>
		/// <returns>The entity factory, or null if not found.</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactoryCore GetFactoryImpl(int entityTypeValue)
		{
			// Goes through the EntityFactoryFactory overload that builds a throwaway entity. An
			// undefined enum value throws there rather than yielding null.
			return EntityFactoryFactory.GetFactory((EntityType)entityTypeValue);
		}

		/// <summary>Obtains the entity factory for the entity type passed in.</summary>
		/// <param name="typeOfEntity">The type of the entity.</param>
		/// <returns>The entity factory, or null if not found.</returns>
		protected override SD.LLBLGen.Pro.ORMSupportClasses.IEntityFactoryCore GetFactoryImpl(Type typeOfEntity)
		{
			// Uses the type map built once in EntityFactoryFactory's static constructor, and
			// returns null for a type that is not in it.
			return EntityFactoryFactory.GetFactory(typeOfEntity);
		}
		#endregion
	}
}
