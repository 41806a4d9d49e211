using System;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using System.Linq;

using Zenrerix.DALAccess; 

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary> Typed datarow for the typed datatable PenaltyProfile1 </summary>
	public class PenaltyProfile1Row : DataRow
	{
		/// <summary>
		/// Set once in the constructor and never reassigned, so every accessor resolves its column
		/// through the table this row was built for.
		/// </summary>
		private PenaltyProfile1TypedView _parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal PenaltyProfile1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The cast assumes the row is always created by a PenaltyProfile1TypedView; a row
			// built from any other table type throws InvalidCastException here.
			_parent = (PenaltyProfile1TypedView)this.Table;
		}
			
		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Id </summary>
		public System.Int32 Id
		{
			// A NULL Id reads back as 0, so callers that must tell "no id" from a real 0 have to
			// call IsIdNull first.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Id' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value of the field 'Id' to NULL</summary>
		public void SetIdNull()
		{
			// Convert.DBNull is the marker DataRow uses for NULL; assigning C# null to a
			// value-type column would not store NULL this way.
			this[_parent.IdColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Title </summary>
		public System.String Title
		{
			// A NULL Title reads back as the string type default rather than throwing, so check
			// IsTitleNull to tell NULL apart from a stored value.
			get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Title' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsTitleNull()
		{
			return IsNull(_parent.TitleColumn);
		}
		
		/// <summary>Sets the value of the field 'Title' to NULL</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Description </summary>
		public System.String Description
		{
			// NULL reads back as the string type default; use IsDescriptionNull when the
			// distinction matters.
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Description' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsDescriptionNull()
		{
			return IsNull(_parent.DescriptionColumn);
		}
		
		/// <summary>Sets the value of the field 'Description' to NULL</summary>
		public void SetDescriptionNull()
		{
			this[_parent.DescriptionColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Active </summary>
		public System.Boolean Active
		{
			// A NULL Active reads back as false, which looks the same as an explicit false; only
			// IsActiveNull tells them apart.
			get { return IsActiveNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ActiveColumn]; }
			set { this[_parent.ActiveColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Active' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsActiveNull()
		{
			return IsNull(_parent.ActiveColumn);
		}
		
		/// <summary>Sets the value of the field 'Active' to NULL</summary>
		public void SetActiveNull()
		{
			this[_parent.ActiveColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: NopenaltyForEmptyUnits </summary>
		public System.Boolean NopenaltyForEmptyUnits
		{
			// NULL reads back as false, so an unset flag behaves like a flag switched off.
			get { return IsNopenaltyForEmptyUnitsNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.NopenaltyForEmptyUnitsColumn]; }
			set { this[_parent.NopenaltyForEmptyUnitsColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'NopenaltyForEmptyUnits' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsNopenaltyForEmptyUnitsNull()
		{
			return IsNull(_parent.NopenaltyForEmptyUnitsColumn);
		}
		
		/// <summary>Sets the value of the field 'NopenaltyForEmptyUnits' to NULL</summary>
		public void SetNopenaltyForEmptyUnitsNull()
		{
			this[_parent.NopenaltyForEmptyUnitsColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: OnlyForLastDues </summary>
		public System.Boolean OnlyForLastDues
		{
			// NULL reads back as false, the same as an explicit false.
			get { return IsOnlyForLastDuesNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.OnlyForLastDuesColumn]; }
			set { this[_parent.OnlyForLastDuesColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'OnlyForLastDues' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsOnlyForLastDuesNull()
		{
			return IsNull(_parent.OnlyForLastDuesColumn);
		}
		
		/// <summary>Sets the value of the field 'OnlyForLastDues' to NULL</summary>
		public void SetOnlyForLastDuesNull()
		{
			this[_parent.OnlyForLastDuesColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: AfterSpecifiedDeadline </summary>
		public System.Boolean AfterSpecifiedDeadline
		{
			// NULL reads back as false, the same as an explicit false.
			get { return IsAfterSpecifiedDeadlineNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AfterSpecifiedDeadlineColumn]; }
			set { this[_parent.AfterSpecifiedDeadlineColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'AfterSpecifiedDeadline' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsAfterSpecifiedDeadlineNull()
		{
			return IsNull(_parent.AfterSpecifiedDeadlineColumn);
		}
		
		/// <summary>Sets the value of the field 'AfterSpecifiedDeadline' to NULL</summary>
		public void SetAfterSpecifiedDeadlineNull()
		{
			this[_parent.AfterSpecifiedDeadlineColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: PaymentDeadlineDays </summary>
		public System.Int16 PaymentDeadlineDays
		{
			// NULL reads back as 0 days, so an unset deadline looks the same as a deadline of zero
			// days unless IsPaymentDeadlineDaysNull is checked.
			get { return IsPaymentDeadlineDaysNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.PaymentDeadlineDaysColumn]; }
			// Int16 range applies, so only values from -32768 to 32767 fit.
			set { this[_parent.PaymentDeadlineDaysColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'PaymentDeadlineDays' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsPaymentDeadlineDaysNull()
		{
			return IsNull(_parent.PaymentDeadlineDaysColumn);
		}
		
		/// <summary>Sets the value of the field 'PaymentDeadlineDays' to NULL</summary>
		public void SetPaymentDeadlineDaysNull()
		{
			this[_parent.PaymentDeadlineDaysColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: MonthlyOrDaily </summary>
		public System.String MonthlyOrDaily
		{
			// The value is stored as free text; this accessor does not check it against any fixed
			// set of values.
			get { return IsMonthlyOrDailyNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.MonthlyOrDailyColumn]; }
			set { this[_parent.MonthlyOrDailyColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'MonthlyOrDaily' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsMonthlyOrDailyNull()
		{
			return IsNull(_parent.MonthlyOrDailyColumn);
		}
		
		/// <summary>Sets the value of the field 'MonthlyOrDaily' to NULL</summary>
		public void SetMonthlyOrDailyNull()
		{
			this[_parent.MonthlyOrDailyColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: AmountOn </summary>
		public System.Boolean AmountOn
		{
			// This flag and Amount are separate columns; reading one never consults the other.
			get { return IsAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.AmountOnColumn]; }
			set { this[_parent.AmountOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'AmountOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsAmountOnNull()
		{
			return IsNull(_parent.AmountOnColumn);
		}
		
		/// <summary>Sets the value of the field 'AmountOn' to NULL</summary>
		public void SetAmountOnNull()
		{
			this[_parent.AmountOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Amount </summary>
		public System.Double Amount
		{
			// NULL reads back as 0.0, so an unset amount looks the same as a zero amount unless
			// IsAmountNull is checked.
			get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
			set { this[_parent.AmountColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Amount' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsAmountNull()
		{
			return IsNull(_parent.AmountColumn);
		}
		
		/// <summary>Sets the value of the field 'Amount' to NULL</summary>
		public void SetAmountNull()
		{
			this[_parent.AmountColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: PercentOn </summary>
		public System.Boolean PercentOn
		{
			// Independent of Percent; NULL reads back as false.
			get { return IsPercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PercentOnColumn]; }
			set { this[_parent.PercentOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'PercentOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsPercentOnNull()
		{
			return IsNull(_parent.PercentOnColumn);
		}
		
		/// <summary>Sets the value of the field 'PercentOn' to NULL</summary>
		public void SetPercentOnNull()
		{
			this[_parent.PercentOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: Percent </summary>
		public System.Single Percent
		{
			// Stored as Single (float), so the value keeps about seven significant digits; a NULL
			// reads back as 0.
			get { return IsPercentNull() ? (System.Single)TypeDefaultValue.GetDefaultValue(typeof(System.Single)) : (System.Single)this[_parent.PercentColumn]; }
			set { this[_parent.PercentColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'Percent' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsPercentNull()
		{
			return IsNull(_parent.PercentColumn);
		}
		
		/// <summary>Sets the value of the field 'Percent' to NULL</summary>
		public void SetPercentNull()
		{
			this[_parent.PercentColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: NumberOfOccurrenceOn </summary>
		public System.Boolean NumberOfOccurrenceOn
		{
			// Independent of NumberOfOccurrence; NULL reads back as false.
			get { return IsNumberOfOccurrenceOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.NumberOfOccurrenceOnColumn]; }
			set { this[_parent.NumberOfOccurrenceOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'NumberOfOccurrenceOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsNumberOfOccurrenceOnNull()
		{
			return IsNull(_parent.NumberOfOccurrenceOnColumn);
		}
		
		/// <summary>Sets the value of the field 'NumberOfOccurrenceOn' to NULL</summary>
		public void SetNumberOfOccurrenceOnNull()
		{
			this[_parent.NumberOfOccurrenceOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: NumberOfOccurrence </summary>
		public System.Int16 NumberOfOccurrence
		{
			// NULL reads back as 0. Int16 limits the count to 32767.
			get { return IsNumberOfOccurrenceNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.NumberOfOccurrenceColumn]; }
			set { this[_parent.NumberOfOccurrenceColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'NumberOfOccurrence' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsNumberOfOccurrenceNull()
		{
			return IsNull(_parent.NumberOfOccurrenceColumn);
		}
		
		/// <summary>Sets the value of the field 'NumberOfOccurrence' to NULL</summary>
		public void SetNumberOfOccurrenceNull()
		{
			this[_parent.NumberOfOccurrenceColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: MaxForEndOfMonthOn </summary>
		public System.Boolean MaxForEndOfMonthOn
		{
			// NULL reads back as false, the same as an explicit false.
			get { return IsMaxForEndOfMonthOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.MaxForEndOfMonthOnColumn]; }
			set { this[_parent.MaxForEndOfMonthOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'MaxForEndOfMonthOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsMaxForEndOfMonthOnNull()
		{
			return IsNull(_parent.MaxForEndOfMonthOnColumn);
		}
		
		/// <summary>Sets the value of the field 'MaxForEndOfMonthOn' to NULL</summary>
		public void SetMaxForEndOfMonthOnNull()
		{
			this[_parent.MaxForEndOfMonthOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: MaxForEndOfYearOn </summary>
		public System.Boolean MaxForEndOfYearOn
		{
			// NULL reads back as false, the same as an explicit false.
			get { return IsMaxForEndOfYearOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.MaxForEndOfYearOnColumn]; }
			set { this[_parent.MaxForEndOfYearOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'MaxForEndOfYearOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsMaxForEndOfYearOnNull()
		{
			return IsNull(_parent.MaxForEndOfYearOnColumn);
		}
		
		/// <summary>Sets the value of the field 'MaxForEndOfYearOn' to NULL</summary>
		public void SetMaxForEndOfYearOnNull()
		{
			this[_parent.MaxForEndOfYearOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidDateFromOn </summary>
		public System.Boolean ValidDateFromOn
		{
			// Independent of ValidDateFrom; NULL reads back as false.
			get { return IsValidDateFromOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ValidDateFromOnColumn]; }
			set { this[_parent.ValidDateFromOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidDateFromOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidDateFromOnNull()
		{
			return IsNull(_parent.ValidDateFromOnColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidDateFromOn' to NULL</summary>
		public void SetValidDateFromOnNull()
		{
			this[_parent.ValidDateFromOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidDateFrom </summary>
		public System.String ValidDateFrom
		{
			// The date is kept as a string, so comparing or sorting it depends on the text format
			// and is not date-aware.
			get { return IsValidDateFromNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ValidDateFromColumn]; }
			set { this[_parent.ValidDateFromColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidDateFrom' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidDateFromNull()
		{
			return IsNull(_parent.ValidDateFromColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidDateFrom' to NULL</summary>
		public void SetValidDateFromNull()
		{
			this[_parent.ValidDateFromColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidDateToOn </summary>
		public System.Boolean ValidDateToOn
		{
			// Independent of ValidDateTo; NULL reads back as false.
			get { return IsValidDateToOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ValidDateToOnColumn]; }
			set { this[_parent.ValidDateToOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidDateToOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidDateToOnNull()
		{
			return IsNull(_parent.ValidDateToOnColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidDateToOn' to NULL</summary>
		public void SetValidDateToOnNull()
		{
			this[_parent.ValidDateToOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidDateTo </summary>
		public System.String ValidDateTo
		{
			// Also stored as a string; nothing here checks that it falls after ValidDateFrom.
			get { return IsValidDateToNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ValidDateToColumn]; }
			set { this[_parent.ValidDateToColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidDateTo' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidDateToNull()
		{
			return IsNull(_parent.ValidDateToColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidDateTo' to NULL</summary>
		public void SetValidDateToNull()
		{
			this[_parent.ValidDateToColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidAmountFromOn </summary>
		public System.Boolean ValidAmountFromOn
		{
			// Independent of ValidAmountFrom; NULL reads back as false.
			get { return IsValidAmountFromOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ValidAmountFromOnColumn]; }
			set { this[_parent.ValidAmountFromOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidAmountFromOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidAmountFromOnNull()
		{
			return IsNull(_parent.ValidAmountFromOnColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidAmountFromOn' to NULL</summary>
		public void SetValidAmountFromOnNull()
		{
			this[_parent.ValidAmountFromOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidAmountFrom </summary>
		public System.Double ValidAmountFrom
		{
			// NULL reads back as 0.0, which cannot be told apart from a real lower bound of zero
			// without IsValidAmountFromNull.
			get { return IsValidAmountFromNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.ValidAmountFromColumn]; }
			set { this[_parent.ValidAmountFromColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidAmountFrom' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidAmountFromNull()
		{
			return IsNull(_parent.ValidAmountFromColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidAmountFrom' to NULL</summary>
		public void SetValidAmountFromNull()
		{
			this[_parent.ValidAmountFromColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidAmountToOn </summary>
		public System.Boolean ValidAmountToOn
		{
			get { return IsValidAmountToOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.ValidAmountToOnColumn]; }
			set { this[_parent.ValidAmountToOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidAmountToOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidAmountToOnNull()
		{
			return IsNull(_parent.ValidAmountToOnColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidAmountToOn' to NULL</summary>
		public void SetValidAmountToOnNull()
		{
			this[_parent.ValidAmountToOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: ValidAmountTo </summary>
		public System.Double ValidAmountTo
		{
			// NULL reads back as 0.0; nothing here checks this against ValidAmountFrom.
			get { return IsValidAmountToNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.ValidAmountToColumn]; }
			set { this[_parent.ValidAmountToColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'ValidAmountTo' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsValidAmountToNull()
		{
			return IsNull(_parent.ValidAmountToColumn);
		}
		
		/// <summary>Sets the value of the field 'ValidAmountTo' to NULL</summary>
		public void SetValidAmountToNull()
		{
			this[_parent.ValidAmountToColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: TotalDuesFromOn </summary>
		public System.Boolean TotalDuesFromOn
		{
			get { return IsTotalDuesFromOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.TotalDuesFromOnColumn]; }
			set { this[_parent.TotalDuesFromOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'TotalDuesFromOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsTotalDuesFromOnNull()
		{
			return IsNull(_parent.TotalDuesFromOnColumn);
		}
		
		/// <summary>Sets the value of the field 'TotalDuesFromOn' to NULL</summary>
		public void SetTotalDuesFromOnNull()
		{
			this[_parent.TotalDuesFromOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: TotalDuesFrom </summary>
		public System.Double TotalDuesFrom
		{
			// NULL reads back as 0.0; use IsTotalDuesFromNull to tell an unset value from zero.
			get { return IsTotalDuesFromNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.TotalDuesFromColumn]; }
			set { this[_parent.TotalDuesFromColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'TotalDuesFrom' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsTotalDuesFromNull()
		{
			return IsNull(_parent.TotalDuesFromColumn);
		}
		
		/// <summary>Sets the value of the field 'TotalDuesFrom' to NULL</summary>
		public void SetTotalDuesFromNull()
		{
			this[_parent.TotalDuesFromColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: TotalDuesToOn </summary>
		public System.Boolean TotalDuesToOn
		{
			get { return IsTotalDuesToOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.TotalDuesToOnColumn]; }
			set { this[_parent.TotalDuesToOnColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'TotalDuesToOn' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsTotalDuesToOnNull()
		{
			return IsNull(_parent.TotalDuesToOnColumn);
		}
		
		/// <summary>Sets the value of the field 'TotalDuesToOn' to NULL</summary>
		public void SetTotalDuesToOnNull()
		{
			this[_parent.TotalDuesToOnColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: TotalDuesTo </summary>
		public System.Double TotalDuesTo
		{
			// NULL reads back as 0.0; nothing here checks this against TotalDuesFrom.
			get { return IsTotalDuesToNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.TotalDuesToColumn]; }
			set { this[_parent.TotalDuesToColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'TotalDuesTo' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsTotalDuesToNull()
		{
			return IsNull(_parent.TotalDuesToColumn);
		}
		
		/// <summary>Sets the value of the field 'TotalDuesTo' to NULL</summary>
		public void SetTotalDuesToNull()
		{
			this[_parent.TotalDuesToColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: InsertDate </summary>
		public System.String InsertDate
		{
			// The audit date is a string column, so its format is whatever the writer supplied.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'InsertDate' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsInsertDateNull()
		{
			return IsNull(_parent.InsertDateColumn);
		}
		
		/// <summary>Sets the value of the field 'InsertDate' to NULL</summary>
		public void SetInsertDateNull()
		{
			this[_parent.InsertDateColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: InsertPersonId </summary>
		public System.Int32 InsertPersonId
		{
			// NULL reads back as 0, so an unset person id looks the same as id 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'InsertPersonId' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsInsertPersonIdNull()
		{
			return IsNull(_parent.InsertPersonIdColumn);
		}
		
		/// <summary>Sets the value of the field 'InsertPersonId' to NULL</summary>
		public void SetInsertPersonIdNull()
		{
			this[_parent.InsertPersonIdColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: UpdateDate </summary>
		public System.String UpdateDate
		{
			// A string column, like InsertDate.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'UpdateDate' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsUpdateDateNull()
		{
			return IsNull(_parent.UpdateDateColumn);
		}
		
		/// <summary>Sets the value of the field 'UpdateDate' to NULL</summary>
		public void SetUpdateDateNull()
		{
			this[_parent.UpdateDateColumn] = Convert.DBNull;
		}		

		/// <summary>Represents the property with the same name in the datatable columnwith columnname: UpdatePersonId </summary>
		public System.Int32 UpdatePersonId
		{
			// NULL reads back as 0, the same as id 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if the value of the field 'UpdatePersonId' is NULL</summary>
		/// <returns>true if the value of the field is NULL, false otherwise</returns>
		public bool IsUpdatePersonIdNull()
		{
			return IsNull(_parent.UpdatePersonIdColumn);
		}
		
		/// <summary>Sets the value of the field 'UpdatePersonId' to NULL</summary>
		public void SetUpdatePersonIdNull()
		{
			this[_parent.UpdatePersonIdColumn] = Convert.DBNull;
		}		
	}
}
