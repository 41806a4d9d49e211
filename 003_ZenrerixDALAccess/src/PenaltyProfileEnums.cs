namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PenaltyProfile1 entity</summary>
	public enum PenaltyProfile1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		///<summary>Description. </summary>
		Description,
		///<summary>Active. </summary>
		Active,
		///<summary>NopenaltyForEmptyUnits. </summary>
		NopenaltyForEmptyUnits,
		///<summary>OnlyForLastDues. </summary>
		OnlyForLastDues,
		///<summary>AfterSpecifiedDeadline. </summary>
		AfterSpecifiedDeadline,
		///<summary>PaymentDeadlineDays. </summary>
		PaymentDeadlineDays,
		///<summary>MonthlyOrDaily. </summary>
		MonthlyOrDaily,
		///<summary>AmountOn. </summary>
		AmountOn,
		///<summary>Amount. </summary>
		Amount,
		///<summary>PercentOn. </summary>
		PercentOn,
		///<summary>Percent. </summary>
		Percent,
		///<summary>NumberOfOccurrenceOn. </summary>
		NumberOfOccurrenceOn,
		///<summary>NumberOfOccurrence. </summary>
		NumberOfOccurrence,
		///<summary>MaxForEndOfMonthOn. </summary>
		MaxForEndOfMonthOn,
		///<summary>MaxForEndOfYearOn. </summary>
		MaxForEndOfYearOn,
		///<summary>ValidDateFromOn. </summary>
		ValidDateFromOn,
		///<summary>ValidDateFrom. </summary>
		ValidDateFrom,
		///<summary>ValidDateToOn. </summary>
		ValidDateToOn,
		///<summary>ValidDateTo. </summary>
		ValidDateTo,
		///<summary>ValidAmountFromOn. </summary>
		ValidAmountFromOn,
		///<summary>ValidAmountFrom. </summary>
		ValidAmountFrom,
		///<summary>ValidAmountToOn. </summary>
		ValidAmountToOn,
		///<summary>ValidAmountTo. </summary>
		ValidAmountTo,
		///<summary>TotalDuesFromOn. </summary>
		TotalDuesFromOn,
		///<summary>TotalDuesFrom. </summary>
		TotalDuesFrom,
		///<summary>TotalDuesToOn. </summary>
		TotalDuesToOn,
		///<summary>TotalDuesTo. </summary>
		TotalDuesTo,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 33. Each option is an On flag followed by its value. For example,
		/// AmountOn is 9 and Amount is 10, and ValidDateFromOn is 17 and ValidDateFrom is 18.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PenaltyProfileEntity</summary>
	public enum PenaltyProfileFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>AfterSpecifiedDeadline. </summary>
		AfterSpecifiedDeadline,
		///<summary>Amount. </summary>
		Amount,
		///<summary>AmountOn. </summary>
		AmountOn,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>MaxForEndOfMonthOn. </summary>
		MaxForEndOfMonthOn,
		///<summary>MaxForEndOfYearOn. </summary>
		MaxForEndOfYearOn,
		///<summary>MonthlyOrDaily. </summary>
		MonthlyOrDaily,
		///<summary>NopenaltyForEmptyUnits. </summary>
		NopenaltyForEmptyUnits,
		///<summary>NumberOfOccurrence. </summary>
		NumberOfOccurrence,
		///<summary>NumberOfOccurrenceOn. </summary>
		NumberOfOccurrenceOn,
		///<summary>OnlyForLastDues. </summary>
		OnlyForLastDues,
		///<summary>PaymentDeadlineDays. </summary>
		PaymentDeadlineDays,
		///<summary>Percent. </summary>
		Percent,
		///<summary>PercentOn. </summary>
		PercentOn,
		///<summary>Title. </summary>
		Title,
		///<summary>TotalDuesFrom. </summary>
		TotalDuesFrom,
		///<summary>TotalDuesFromOn. </summary>
		TotalDuesFromOn,
		///<summary>TotalDuesTo. </summary>
		TotalDuesTo,
		///<summary>TotalDuesToOn. </summary>
		TotalDuesToOn,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>ValidAmountFrom. </summary>
		ValidAmountFrom,
		///<summary>ValidAmountFromOn. </summary>
		ValidAmountFromOn,
		///<summary>ValidAmountTo. </summary>
		ValidAmountTo,
		///<summary>ValidAmountToOn. </summary>
		ValidAmountToOn,
		///<summary>ValidDateFrom. </summary>
		ValidDateFrom,
		///<summary>ValidDateFromOn. </summary>
		ValidDateFromOn,
		///<summary>ValidDateTo. </summary>
		ValidDateTo,
		///<summary>ValidDateToOn. </summary>
		ValidDateToOn,
		/// <summary>
		/// Alphabetical order puts each value before its flag. Amount is 2 and AmountOn is 3, and
		/// ValidDateFrom is 29 and ValidDateFromOn is 30. Pair fields by name, not by offset.
		/// </summary>
		AmountOfFields
	}
}
