namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PersonAsset1 entity</summary>
	public enum PersonAsset1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>AssetTypeId. </summary>
		AssetTypeId,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>Number. </summary>
		Number,
		///<summary>Comment. </summary>
		Comment,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 9. PersonUnitId is 2.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PersonAssetEntity</summary>
	public enum PersonAssetFieldIndex
	{
		///<summary>AssetTypeId. </summary>
		AssetTypeId,
		///<summary>Comment. </summary>
		Comment,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Number. </summary>
		Number,
		///<summary>PersonUnitId. </summary>
		PersonUnitId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically AssetTypeId is 0, Id is 2 and PersonUnitId is 6.
		/// </summary>
		AmountOfFields
	}
}
