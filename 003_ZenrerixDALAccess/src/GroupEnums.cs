namespace Zenrerix.DALAccess
{
	/// <summary>Field index enum for the Group1 entity</summary>
	public enum Group1FieldIndex
	{
		///<summary>Id. </summary>
		Id,
		///<summary>Name. </summary>
		Name,
		///<summary>CoPerson. </summary>
		CoPerson,
		///<summary>CoMetrazh. </summary>
		CoMetrazh,
		///<summary>CoStage. </summary>
		CoStage,
		///<summary>CoUnit. </summary>
		CoUnit,
		///<summary>Description. </summary>
		Description,
		///<summary>SerialofWaterCounter. </summary>
		SerialofWaterCounter,
		///<summary>SerialofGasCounter. </summary>
		SerialofGasCounter,
		///<summary>SerialofElectricCounter. </summary>
		SerialofElectricCounter,
		///<summary>ParkingCount. </summary>
		ParkingCount,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The field count is 15. The three counter serial fields sit at 7, 8 and 9, in water, gas,
		/// electric order.
		/// </summary>
		AmountOfFields
	}
	/// <summary>Field index enum for the GroupEntity</summary>
	public enum GroupFieldIndex
	{
		///<summary>CoMetrazh. </summary>
		CoMetrazh,
		///<summary>CoPerson. </summary>
		CoPerson,
		///<summary>CoStage. </summary>
		CoStage,
		///<summary>CoUnit. </summary>
		CoUnit,
		///<summary>Description. </summary>
		Description,
		///<summary>Id. </summary>
		Id,
		///<summary>InsertDate. </summary>
		InsertDate,
		///<summary>InsertPersonId. </summary>
		InsertPersonId,
		///<summary>Name. </summary>
		Name,
		///<summary>ParkingCount. </summary>
		ParkingCount,
		///<summary>SerialofElectricCounter. </summary>
		SerialofElectricCounter,
		///<summary>SerialofGasCounter. </summary>
		SerialofGasCounter,
		///<summary>SerialofWaterCounter. </summary>
		SerialofWaterCounter,
		///<summary>UpdateDate. </summary>
		UpdateDate,
		///<summary>UpdatePersonId. </summary>
		UpdatePersonId,
		/// <summary>
		/// The alphabetical order reverses the serial fields: electric is 10, gas 11 and water 12.
		/// Any code indexing them by number must use this list's values.
		/// </summary>
		AmountOfFields
	}
}
