namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PersonUnit1 entity</summary>
	public enum PersonUnit1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>IsOwner. </summary>
		IsOwner,
		///<summary>PersonCount. </summary>
		PersonCount,
		///<summary>Active. </summary>
		Active,
		///<summary>EntryDate. </summary>
		EntryDate,
		///<summary>EndDate. </summary>
		EndDate,
		///<summary>OwnerId. </summary>
		OwnerId,
		///<summary>RealState. </summary>
		RealState,
		///<summary>Portion. </summary>
		Portion,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 17. UnitId_ and GroupId_ carry the underscore here, while IsOwner and
		/// Active do not.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PersonUnitEntity</summary>
	public enum PersonUnitFieldIndex
	{
		///<summary>Active. </summary>
		Active,
		///<summary>EndDate. </summary>
		EndDate,
		///<summary>EntryDate. </summary>
		EntryDate,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>IsOwner. </summary>
		IsOwner,
		///<summary>OwnerId. </summary>
		OwnerId,
		///<summary>PersonCount. </summary>
		PersonCount,
		///<summary>PersonId. </summary>
		PersonId,
		///<summary>Portion. </summary>
		Portion,
		///<summary>RealState. </summary>
		RealState,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>UnitIdnew. </summary>
		UnitIdnew,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// Alphabetical order puts Active at 0, Id at 4 and UnitIdnew at 14. An index from the list
		/// above lands on a different field here.
		/// </summary>
		AmountOfFields
	}
}
