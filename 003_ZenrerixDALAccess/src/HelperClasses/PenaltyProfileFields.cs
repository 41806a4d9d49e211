/*
 * Hands out LLBLGen EntityField2 objects for the fields of PenaltyProfileEntity, with one static
 * read-only property per field, for use when building adapter queries such as predicates, sort
 * clauses or projections. Every getter follows the same path: it passes its matching
 * PenaltyProfileFieldIndex member to EntityFieldFactory.Create and casts the result to
 * EntityField2. The class holds no fields and no state, so there is no setup, no required call
 * order and no caching between reads. The properties are listed alphabetically, which has no
 * effect on behaviour; only the enum member chosen inside each getter decides which field comes
 * back.
 */
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Field Creation Class for entity PenaltyProfileEntity</summary>
	public class PenaltyProfileFields
	{
		/// <summary>Creates a new PenaltyProfileEntity.Active field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Active
		{
			// Passes PenaltyProfileFieldIndex.Active to the factory. Nothing is cached, so two
			// reads of Active make two factory calls; keep the result in a local when one and the
			// same object is needed twice.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Active);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.AfterSpecifiedDeadline field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AfterSpecifiedDeadline
		{
			// The explicit cast means a factory result of any other type for this index fails at
			// once with InvalidCastException rather than giving a null field.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.AfterSpecifiedDeadline);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.Amount field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Amount
		{
			// Amount and AmountOn use separate index members, so they are separate fields; a
			// condition built on one does not involve the other.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Amount);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.AmountOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 AmountOn
		{
			// Resolves PenaltyProfileFieldIndex.AmountOn. Renaming or removing that enum member
			// breaks this getter at compile time, which keeps the property and the index in step.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.AmountOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.Description field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Description
		{
			// Same factory-and-cast path as every other getter in this class; only the index
			// member, Description, differs.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Description);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.Id field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Id
		{
			// Id goes through the same factory call as the data fields; nothing in this class
			// marks it as a key or handles it differently.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Id);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.InsertDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertDate
		{
			// Resolves InsertDate. The getter neither reads nor sets any stored value; it only
			// supplies the field object that names InsertDate in a query.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.InsertDate);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.InsertPersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 InsertPersonId
		{
			// InsertPersonId is handed out like any other field, and no relation to another entity
			// is set up here.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.InsertPersonId);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.MaxForEndOfMonthOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxForEndOfMonthOn
		{
			// MaxForEndOfMonthOn and MaxForEndOfYearOn are two distinct index members; using the
			// wrong property in a filter quietly targets the other field.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.MaxForEndOfMonthOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.MaxForEndOfYearOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MaxForEndOfYearOn
		{
			// Resolves MaxForEndOfYearOn. The property name matches the enum member exactly, and
			// that match is how each getter here is paired with its index.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.MaxForEndOfYearOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.MonthlyOrDaily field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 MonthlyOrDaily
		{
			// Resolves MonthlyOrDaily. What its stored values mean is not handled in this class,
			// which only yields the field object.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.MonthlyOrDaily);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.NopenaltyForEmptyUnits field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NopenaltyForEmptyUnits
		{
			// The property keeps the spelling NopenaltyForEmptyUnits of its index member,
			// including the lower-case p, so callers must use that exact name.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.NopenaltyForEmptyUnits);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.NumberOfOccurrence field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfOccurrence
		{
			// NumberOfOccurrence and NumberOfOccurrenceOn map to separate index members and so to
			// separate fields.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.NumberOfOccurrence);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.NumberOfOccurrenceOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 NumberOfOccurrenceOn
		{
			// Resolves NumberOfOccurrenceOn. The returned object comes straight from the factory,
			// with no further setup in this class.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.NumberOfOccurrenceOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.OnlyForLastDues field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 OnlyForLastDues
		{
			// Resolves OnlyForLastDues through the shared EntityFieldFactory. Beyond what the
			// compiler enforces on the enum member, this class adds no checks on the index.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.OnlyForLastDues);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.PaymentDeadlineDays field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PaymentDeadlineDays
		{
			// Resolves PaymentDeadlineDays. This getter performs no type or range check on values;
			// it only produces the field object.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.PaymentDeadlineDays);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.Percent field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Percent
		{
			// Percent and PercentOn are separate fields with their own indices, and each read of
			// either property calls the factory again.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Percent);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.PercentOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 PercentOn
		{
			// Resolves PercentOn with the same cast to EntityField2 as the neighbouring getters.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.PercentOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.Title field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 Title
		{
			// Resolves Title. The getter takes no arguments, and it can fail only in the factory
			// call or the cast.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.Title);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.TotalDuesFrom field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesFrom
		{
			// TotalDuesFrom, TotalDuesFromOn, TotalDuesTo and TotalDuesToOn are four separate
			// index members; this getter selects TotalDuesFrom.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.TotalDuesFrom);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.TotalDuesFromOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesFromOn
		{
			// Selects TotalDuesFromOn, the second field of the TotalDues group of four.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.TotalDuesFromOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.TotalDuesTo field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesTo
		{
			// Selects TotalDuesTo. Nothing here ties it to TotalDuesFrom; combining the two in a
			// range condition is left to the caller.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.TotalDuesTo);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.TotalDuesToOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 TotalDuesToOn
		{
			// Selects TotalDuesToOn, the last field of the TotalDues group.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.TotalDuesToOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.UpdateDate field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdateDate
		{
			// Resolves UpdateDate. This getter neither reads nor writes the date; it only names
			// the field for a query.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.UpdateDate);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.UpdatePersonId field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 UpdatePersonId
		{
			// Resolves UpdatePersonId through the same factory path as InsertPersonId, using a
			// separate index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.UpdatePersonId);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidAmountFrom field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountFrom
		{
			// ValidAmountFrom, ValidAmountFromOn, ValidAmountTo and ValidAmountToOn are four
			// separate fields, one per property; this getter uses ValidAmountFrom.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidAmountFrom);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidAmountFromOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountFromOn
		{
			// Selects ValidAmountFromOn, the second field of the ValidAmount group.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidAmountFromOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidAmountTo field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountTo
		{
			// Selects ValidAmountTo. No pairing with ValidAmountFrom is enforced here.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidAmountTo);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidAmountToOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidAmountToOn
		{
			// Selects ValidAmountToOn, the last field of the ValidAmount group.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidAmountToOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidDateFrom field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateFrom
		{
			// ValidDateFrom and the three getters after it follow the same From, FromOn, To and
			// ToOn pattern as the ValidAmount group, each with its own index member.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidDateFrom);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidDateFromOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateFromOn
		{
			// Selects ValidDateFromOn, separate from ValidDateFrom.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidDateFromOn);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidDateTo field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateTo
		{
			// Selects ValidDateTo. As with the other range-like pairs, this class does not relate
			// it to ValidDateFrom.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidDateTo);}
		}

		/// <summary>Creates a new PenaltyProfileEntity.ValidDateToOn field instance</summary>
		public static global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2 ValidDateToOn
		{
			// Selects ValidDateToOn, the last property in the class; a new field would need both a
			// new index member and a getter like this one.
			get { return (global::SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)global::Zenrerix.DALAccess.FactoryClasses.EntityFieldFactory.Create(global::Zenrerix.DALAccess.PenaltyProfileFieldIndex.ValidDateToOn);}
		}
	}
}
