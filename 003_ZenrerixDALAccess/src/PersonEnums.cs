namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the Person1 entity</summary>
	public enum Person1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Name. </summary>
		Name,
		///<summary>Mobile1. </summary>
		Mobile1,
		///<summary>CountPerson. </summary>
		CountPerson_,
		///<summary>Credit. </summary>
		Credit,
		///<summary>IsOwner. </summary>
		IsOwner_,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>Active. </summary>
		Active_,
		///<summary>EntryDate. </summary>
		EntryDate_,
		///<summary>EndDate. </summary>
		EndDate_,
		///<summary>OwnerId. </summary>
		OwnerId_,
		///<summary>UserName. </summary>
		UserName,
		///<summary>Password. </summary>
		Password,
		///<summary>RealState. </summary>
		RealState_,
		///<summary>Email. </summary>
		Email,
		///<summary>Phone. </summary>
		Phone,
		///<summary>Mobile2. </summary>
		Mobile2,
		///<summary>EmergencyPhone. </summary>
		EmergencyPhone,
		///<summary>EmergencyMobile. </summary>
		EmergencyMobile,
		///<summary>EmergencyAddress. </summary>
		EmergencyAddress,
		///<summary>MalekLivingAddress. </summary>
		MalekLivingAddress,
		///<summary>CodeMelli. </summary>
		CodeMelli,
		///<summary>Job. </summary>
		Job,
		///<summary>ContractStartDate. </summary>
		ContractStartDate,
		///<summary>ContractEndDate. </summary>
		ContractEndDate,
		///<summary>Comment. </summary>
		Comment,
		///<summary>BankAccount. </summary>
		BankAccount,
		///<summary>PersonCode. </summary>
		PersonCode,
		///<summary>InitialCredit. </summary>
		InitialCredit,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 34. The names with a trailing underscore keep it as the member name;
		/// the doc comments drop it.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the PersonEntity</summary>
	public enum PersonFieldIndex
	{
		///<summary>Active. </summary>
		Active_,
		///<summary>BankAccount. </summary>
		BankAccount,
		///<summary>CodeMelli. </summary>
		CodeMelli,
		///<summary>Comment. </summary>
		Comment,
		///<summary>ContractEndDate. </summary>
		ContractEndDate,
		///<summary>ContractStartDate. </summary>
		ContractStartDate,
		///<summary>CountPerson. </summary>
		CountPerson_,
		///<summary>Credit. </summary>
		Credit,
		///<summary>Email. </summary>
		Email,
		///<summary>EmergencyAddress. </summary>
		EmergencyAddress,
		///<summary>EmergencyMobile. </summary>
		EmergencyMobile,
		///<summary>EmergencyPhone. </summary>
		EmergencyPhone,
		///<summary>EndDate. </summary>
		EndDate_,
		///<summary>EntryDate. </summary>
		EntryDate_,
		///<summary>GroupId. </summary>
		GroupId_,
		///<summary>Id. </summary>
		Id,
		///<summary>InitialCredit. </summary>
		InitialCredit,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>IsOwner. </summary>
		IsOwner_,
		///<summary>Job. </summary>
		Job,
		///<summary>MalekLivingAddress. </summary>
		MalekLivingAddress,
		///<summary>Mobile1. </summary>
		Mobile1,
		///<summary>Mobile2. </summary>
		Mobile2,
		///<summary>Name. </summary>
		Name,
		///<summary>OwnerId. </summary>
		OwnerId_,
		///<summary>Password. </summary>
		Password,
		///<summary>PersonCode. </summary>
		PersonCode,
		///<summary>Phone. </summary>
		Phone,
		///<summary>RealState. </summary>
		RealState_,
		///<summary>UnitId. </summary>
		UnitId_,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		///<summary>UserName. </summary>
		UserName,
		/// <summary>
		/// Alphabetically, underscore names sort as if the underscore were not there. Active_ is 0,
		/// Id is 15 and UserName is the last field at 33. The list above has Id at 0 and UserName
		/// at 12.
		/// </summary>
		AmountOfFields
	}
}
