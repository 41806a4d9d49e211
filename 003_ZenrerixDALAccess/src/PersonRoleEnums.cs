namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PersonRole1 entity</summary>
	public enum PersonRole1FieldIndex
	{
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>RoleId. </summary>
		RoleId,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 6. This record has no Id field; PersonId and RoleId are 0 and 1.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PersonRoleEntity</summary>
	public enum PersonRoleFieldIndex
	{
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>RoleId. </summary>
		RoleId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetically the audit fields come first, so PersonId is 2 and RoleId is 3.
		/// </summary>
		AmountOfFields
	}
}
