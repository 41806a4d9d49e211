namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the Log1 entity</summary>
	public enum Log1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>ItemId. </summary>
		ItemId,
		///<summary>Section. </summary>
		Section,
		///<summary>Action. </summary>
		Action,
		///<summary>ActionDate. </summary>
		ActionDate,
		///<summary>ActionTime. </summary>
		ActionTime,
		///<summary>UserId. </summary>
		UserId,
		///<summary>Description. </summary>
		Description,
		/// <summary>
		/// The field count is 8. ActionDate and ActionTime are separate fields, at 4 and 5.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the LogEntity</summary>
	public enum LogFieldIndex
	{
		///<summary>Action. </summary>
		Action,
		///<summary>ActionDate. </summary>
		ActionDate,
		///<summary>ActionTime. </summary>
		ActionTime,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>ItemId. </summary>
		ItemId,
		///<summary>Section. </summary>
		Section,
		///<summary>UserId. </summary>
		UserId,
		/// <summary>
		/// Alphabetical order puts Action at 0 and Id at 4. Only the count of 8 matches the list
		/// above.
		/// </summary>
		AmountOfFields
	}
}
