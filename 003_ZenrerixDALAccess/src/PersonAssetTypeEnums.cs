namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PersonAssetType1 entity</summary>
	public enum PersonAssetType1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Name. </summary>
		Name,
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
		/// The field count is 7. Id is 0 and Name is 1.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PersonAssetTypeEntity</summary>
	public enum PersonAssetTypeFieldIndex
	{
		///<summary>Comment. </summary>
		Comment,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Name. </summary>
		Name,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetical order puts Comment at 0, Id at 1 and Name at 4.
		/// </summary>
		AmountOfFields
	}
}
