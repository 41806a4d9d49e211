namespace Zenrerix.DALAccess.TypedViewClasses
{
	using System;
	using System.ComponentModel.Design;
	using System.ComponentModel;
	using System.Data;
	
	using SD.LLBLGen.Pro.ORMSupportClasses;
	using Zenrerix.DALAccess;
	using Zenrerix.DALAccess.HelperClasses;
	using Zenrerix.DALAccess.FactoryClasses;
	
	
	// __LLBLGENPRO_USER_CODE_REGION_START AdditionalNamespaces
	// __LLBLGENPRO_USER_CODE_REGION_END

	/// <summary>Represents a strong typed row of the typed view 'Unit1'.<br/><br/></summary>
	public class Unit1Row : System.Data.DataRow
	{
		/// <summary>
		/// Cached in the constructor so every property can reach its column objects without
		/// re-casting Table. It stays valid only while the row belongs to a Unit1TypedView.
		/// </summary>
		private Unit1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building this row</param>
		protected internal Unit1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// __LLBLGENPRO_USER_CODE_REGION_START Row_CTor
			// __LLBLGENPRO_USER_CODE_REGION_END			
			_parent = ((Unit1TypedView)(this.Table));
		}








		/// <summary>Represents the strong typed property which maps onto view field: Id</summary>
		public System.Int32 Id
		{
			// A NULL Id reads back as the Int32 default of 0, so 0 cannot tell a missing value
			// from a real zero. Call IsIdNull when the difference matters. The unboxing cast needs
			// the stored value to be exactly Int32, or it throws InvalidCastException.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// The write goes straight into the DataRow. A value of another type is left to the
			// column's own conversion rules.
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Id' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsIdNull() { return IsNull(_parent.IdColumn); }

		/// <summary>Sets the field mapped on property 'Id' to null.</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UnitName</summary>
		public System.String UnitName
		{
			// A NULL UnitName yields whatever TypeDefaultValue gives for String, not DBNull.
			// Callers that must tell NULL from that default should call IsUnitNameNull first.
			get { return IsUnitNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UnitNameColumn]; }
			set { this[_parent.UnitNameColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UnitName' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUnitNameNull() { return IsNull(_parent.UnitNameColumn); }

		/// <summary>Sets the field mapped on property 'UnitName' to null.</summary>
		public void SetUnitNameNull() { this[_parent.UnitNameColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Metraj</summary>
		public System.Single Metraj
		{
			// Metraj is a Single and is unboxed as exactly Single. If the column held Double or
			// Decimal, this cast would throw rather than convert. NULL reads as 0f.
			get { return IsMetrajNull() ? (System.Single)TypeDefaultValue.GetDefaultValue(typeof(System.Single)) : (System.Single)this[_parent.MetrajColumn]; }
			set { this[_parent.MetrajColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Metraj' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsMetrajNull() { return IsNull(_parent.MetrajColumn); }

		/// <summary>Sets the field mapped on property 'Metraj' to null.</summary>
		public void SetMetrajNull() { this[_parent.MetrajColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: IsEmpty</summary>
		public System.Boolean IsEmpty
		{
			// A NULL IsEmpty reads as false, the same as a stored false. Only IsIsEmptyNull
			// separates "unknown" from "not empty".
			get { return IsIsEmptyNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.IsEmptyColumn]; }
			// Assigning false stores false. To store NULL, call SetIsEmptyNull.
			set { this[_parent.IsEmptyColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'IsEmpty' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsIsEmptyNull() { return IsNull(_parent.IsEmptyColumn); }

		/// <summary>Sets the field mapped on property 'IsEmpty' to null.</summary>
		public void SetIsEmptyNull() { this[_parent.IsEmptyColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: NoCharge</summary>
		public System.Boolean NoCharge
		{
			// NULL and false both come back as false. Code that treats false as "charge applies"
			// therefore also charges rows whose NoCharge was never set.
			get { return IsNoChargeNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.NoChargeColumn]; }
			set { this[_parent.NoChargeColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'NoCharge' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsNoChargeNull() { return IsNull(_parent.NoChargeColumn); }

		/// <summary>Sets the field mapped on property 'NoCharge' to null.</summary>
		public void SetNoChargeNull() { this[_parent.NoChargeColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Stage</summary>
		public System.Int16 Stage
		{
			// Stage is Int16, so the stored value must be exactly Int16 to unbox. Values above
			// 32767 cannot be represented. NULL reads as 0.
			get { return IsStageNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.StageColumn]; }
			set { this[_parent.StageColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Stage' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsStageNull() { return IsNull(_parent.StageColumn); }

		/// <summary>Sets the field mapped on property 'Stage' to null.</summary>
		public void SetStageNull() { this[_parent.StageColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: GroupId</summary>
		public System.Int32 GroupId
		{
			// A NULL GroupId reads as 0. Use IsGroupIdNull before treating 0 as a real group.
			get { return IsGroupIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.GroupIdColumn]; }
			set { this[_parent.GroupIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'GroupId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsGroupIdNull() { return IsNull(_parent.GroupIdColumn); }

		/// <summary>Sets the field mapped on property 'GroupId' to null.</summary>
		public void SetGroupIdNull() { this[_parent.GroupIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: RoomCount</summary>
		public System.String RoomCount
		{
			// RoomCount is stored as text, not a number. Numeric use needs parsing by the caller,
			// and NULL gives the String default.
			get { return IsRoomCountNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.RoomCountColumn]; }
			set { this[_parent.RoomCountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'RoomCount' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsRoomCountNull() { return IsNull(_parent.RoomCountColumn); }

		/// <summary>Sets the field mapped on property 'RoomCount' to null.</summary>
		public void SetRoomCountNull() { this[_parent.RoomCountColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: GeoPlace</summary>
		public System.String GeoPlace
		{
			// Same NULL-to-default rule as the other string fields. Check IsGeoPlaceNull to detect
			// a missing value.
			get { return IsGeoPlaceNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GeoPlaceColumn]; }
			set { this[_parent.GeoPlaceColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'GeoPlace' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsGeoPlaceNull() { return IsNull(_parent.GeoPlaceColumn); }

		/// <summary>Sets the field mapped on property 'GeoPlace' to null.</summary>
		public void SetGeoPlaceNull() { this[_parent.GeoPlaceColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: PostalCode</summary>
		public System.String PostalCode
		{
			// PostalCode is kept as a string, so any leading zeros in the stored text are
			// preserved.
			get { return IsPostalCodeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PostalCodeColumn]; }
			set { this[_parent.PostalCodeColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'PostalCode' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsPostalCodeNull() { return IsNull(_parent.PostalCodeColumn); }

		/// <summary>Sets the field mapped on property 'PostalCode' to null.</summary>
		public void SetPostalCodeNull() { this[_parent.PostalCodeColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Description</summary>
		public System.String Description
		{
			// Returns the String default on NULL instead of throwing StrongTypingException, unlike
			// a plain DataRow string read.
			get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Description' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsDescriptionNull() { return IsNull(_parent.DescriptionColumn); }

		/// <summary>Sets the field mapped on property 'Description' to null.</summary>
		public void SetDescriptionNull() { this[_parent.DescriptionColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: SerialofWaterCounter</summary>
		public System.String SerialofWaterCounter
		{
			// Meter serials are strings. No format is checked here, and NULL yields the String
			// default.
			get { return IsSerialofWaterCounterNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SerialofWaterCounterColumn]; }
			set { this[_parent.SerialofWaterCounterColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'SerialofWaterCounter' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsSerialofWaterCounterNull() { return IsNull(_parent.SerialofWaterCounterColumn); }

		/// <summary>Sets the field mapped on property 'SerialofWaterCounter' to null.</summary>
		public void SetSerialofWaterCounterNull() { this[_parent.SerialofWaterCounterColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: SerialofGasCounter</summary>
		public System.String SerialofGasCounter
		{
			// Same NULL rule as the other meter serial properties. The value is passed through
			// without validation.
			get { return IsSerialofGasCounterNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SerialofGasCounterColumn]; }
			set { this[_parent.SerialofGasCounterColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'SerialofGasCounter' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsSerialofGasCounterNull() { return IsNull(_parent.SerialofGasCounterColumn); }

		/// <summary>Sets the field mapped on property 'SerialofGasCounter' to null.</summary>
		public void SetSerialofGasCounterNull() { this[_parent.SerialofGasCounterColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: SerialofElectricCounter</summary>
		public System.String SerialofElectricCounter
		{
			// Same NULL rule as the other meter serial properties. Use
			// IsSerialofElectricCounterNull to detect an unset serial.
			get { return IsSerialofElectricCounterNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SerialofElectricCounterColumn]; }
			set { this[_parent.SerialofElectricCounterColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'SerialofElectricCounter' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsSerialofElectricCounterNull() { return IsNull(_parent.SerialofElectricCounterColumn); }

		/// <summary>Sets the field mapped on property 'SerialofElectricCounter' to null.</summary>
		public void SetSerialofElectricCounterNull() { this[_parent.SerialofElectricCounterColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: Tel</summary>
		public System.String Tel
		{
			// Tel is free text with no format checks. NULL yields the String default.
			get { return IsTelNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TelColumn]; }
			set { this[_parent.TelColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'Tel' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsTelNull() { return IsNull(_parent.TelColumn); }

		/// <summary>Sets the field mapped on property 'Tel' to null.</summary>
		public void SetTelNull() { this[_parent.TelColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: DefaultChargeAmount</summary>
		public System.Double DefaultChargeAmount
		{
			// DefaultChargeAmount is a Double, so NULL reads as 0.0, the same as a zero charge.
			// Binary floating point can also carry small rounding error in money sums.
			get { return IsDefaultChargeAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.DefaultChargeAmountColumn]; }
			set { this[_parent.DefaultChargeAmountColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'DefaultChargeAmount' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsDefaultChargeAmountNull() { return IsNull(_parent.DefaultChargeAmountColumn); }

		/// <summary>Sets the field mapped on property 'DefaultChargeAmount' to null.</summary>
		public void SetDefaultChargeAmountNull() { this[_parent.DefaultChargeAmountColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UnitCode</summary>
		public System.Int32 UnitCode
		{
			// UnitCode reads as 0 when NULL. The stored value must be Int32 to unbox.
			get { return IsUnitCodeNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UnitCodeColumn]; }
			set { this[_parent.UnitCodeColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UnitCode' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUnitCodeNull() { return IsNull(_parent.UnitCodeColumn); }

		/// <summary>Sets the field mapped on property 'UnitCode' to null.</summary>
		public void SetUnitCodeNull() { this[_parent.UnitCodeColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: OwnerPaymentCode</summary>
		public System.String OwnerPaymentCode
		{
			// A payment code is text, and NULL returns the String default. Check
			// IsOwnerPaymentCodeNull before using the code as a lookup key.
			get { return IsOwnerPaymentCodeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.OwnerPaymentCodeColumn]; }
			set { this[_parent.OwnerPaymentCodeColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'OwnerPaymentCode' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsOwnerPaymentCodeNull() { return IsNull(_parent.OwnerPaymentCodeColumn); }

		/// <summary>Sets the field mapped on property 'OwnerPaymentCode' to null.</summary>
		public void SetOwnerPaymentCodeNull() { this[_parent.OwnerPaymentCodeColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: TenantPaymentCode</summary>
		public System.String TenantPaymentCode
		{
			// Same NULL rule as OwnerPaymentCode.
			get { return IsTenantPaymentCodeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TenantPaymentCodeColumn]; }
			set { this[_parent.TenantPaymentCodeColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'TenantPaymentCode' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsTenantPaymentCodeNull() { return IsNull(_parent.TenantPaymentCodeColumn); }

		/// <summary>Sets the field mapped on property 'TenantPaymentCode' to null.</summary>
		public void SetTenantPaymentCodeNull() { this[_parent.TenantPaymentCodeColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: GasBillingId</summary>
		public System.String GasBillingId
		{
			// Billing ids are strings and are not validated. NULL yields the String default.
			get { return IsGasBillingIdNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.GasBillingIdColumn]; }
			set { this[_parent.GasBillingIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'GasBillingId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsGasBillingIdNull() { return IsNull(_parent.GasBillingIdColumn); }

		/// <summary>Sets the field mapped on property 'GasBillingId' to null.</summary>
		public void SetGasBillingIdNull() { this[_parent.GasBillingIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: WaterBillingId</summary>
		public System.String WaterBillingId
		{
			// Same rule as GasBillingId.
			get { return IsWaterBillingIdNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.WaterBillingIdColumn]; }
			set { this[_parent.WaterBillingIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'WaterBillingId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsWaterBillingIdNull() { return IsNull(_parent.WaterBillingIdColumn); }

		/// <summary>Sets the field mapped on property 'WaterBillingId' to null.</summary>
		public void SetWaterBillingIdNull() { this[_parent.WaterBillingIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: ElectricityBillingId</summary>
		public System.String ElectricityBillingId
		{
			// Same rule as GasBillingId.
			get { return IsElectricityBillingIdNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.ElectricityBillingIdColumn]; }
			set { this[_parent.ElectricityBillingIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'ElectricityBillingId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsElectricityBillingIdNull() { return IsNull(_parent.ElectricityBillingIdColumn); }

		/// <summary>Sets the field mapped on property 'ElectricityBillingId' to null.</summary>
		public void SetElectricityBillingIdNull() { this[_parent.ElectricityBillingIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: PhoneBillingId</summary>
		public System.String PhoneBillingId
		{
			// Same rule as GasBillingId.
			get { return IsPhoneBillingIdNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.PhoneBillingIdColumn]; }
			set { this[_parent.PhoneBillingIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'PhoneBillingId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsPhoneBillingIdNull() { return IsNull(_parent.PhoneBillingIdColumn); }

		/// <summary>Sets the field mapped on property 'PhoneBillingId' to null.</summary>
		public void SetPhoneBillingIdNull() { this[_parent.PhoneBillingIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: InsertDate</summary>
		public System.String InsertDate
		{
			// InsertDate is held as a string, not a DateTime. Sorting or comparing it follows text
			// order, and only a fixed, zero-padded format would make text order match date order.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'InsertDate' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }

		/// <summary>Sets the field mapped on property 'InsertDate' to null.</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: InsertPersonId</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as 0. That is indistinguishable from a stored 0 unless
			// IsInsertPersonIdNull is checked.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'InsertPersonId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }

		/// <summary>Sets the field mapped on property 'InsertPersonId' to null.</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UpdateDate</summary>
		public System.String UpdateDate
		{
			// UpdateDate is a string, like InsertDate, with the same text-ordering caveat.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UpdateDate' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }

		/// <summary>Sets the field mapped on property 'UpdateDate' to null.</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Represents the strong typed property which maps onto view field: UpdatePersonId</summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId reads as 0, following the InsertPersonId rule.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		
		/// <summary>Returns true if the value in the field mapped on property 'UpdatePersonId' is NULL.</summary>
		/// <returns>true if it is null, false otherwise</returns>
		public System.Boolean IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }

		/// <summary>Sets the field mapped on property 'UpdatePersonId' to null.</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
