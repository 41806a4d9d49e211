namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the MonthlyChargeFormulaUnitAsset1 entity</summary>
	public enum MonthlyChargeFormulaUnitAsset1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Amount. </summary>
		Amount,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>UnitAssetTypeId. </summary>
		UnitAssetTypeId,
		///<summary>MoreThanToApply. </summary>
		MoreThanToApply,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 9. MoreThanToApply is 4.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the MonthlyChargeFormulaUnitAssetEntity</summary>
	public enum MonthlyChargeFormulaUnitAssetFieldIndex
	{
		///<summary>Amount. </summary>
		Amount,
		///<summary>GroupId. </summary>
		GroupId,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>MoreThanToApply. </summary>
		MoreThanToApply,
		///<summary>UnitAssetTypeId. </summary>
		UnitAssetTypeId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically Amount is 0, Id is 2 and MoreThanToApply is 5.
		/// </summary>
		AmountOfFields
	}
}
