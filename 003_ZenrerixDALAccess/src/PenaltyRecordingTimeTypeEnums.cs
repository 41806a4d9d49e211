namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the PenaltyRecordingTimeType1 entity</summary>
	public enum PenaltyRecordingTimeType1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		/// <summary>
		/// The field count is 2.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PenaltyRecordingTimeTypeEntity</summary>
	public enum PenaltyRecordingTimeTypeFieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Title. </summary>
		Title,
		/// <summary>
		/// Id and Title already sort alphabetically, so this list matches the one above: Id is 0
		/// and Title is 1.
		/// </summary>
		AmountOfFields
	}
}
