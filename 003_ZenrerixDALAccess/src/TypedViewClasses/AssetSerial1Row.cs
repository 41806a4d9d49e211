using System;
using Zenrerix.DALAccess.HelperClasses;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Typed datarow for the view 'AssetSerial1'.<br/><br/></summary>
	public class AssetSerial1Row : DataRow
	{
		private AssetSerial1TypedView	_parent;

		/// <summary>CTor</summary>
		/// <param name="rowBuilder">Row builder object to use when building the row</param>
		protected internal AssetSerial1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// The row keeps a typed reference to its table for column lookups. The cast throws if
			// a row builder from another table type is used.
			_parent = (AssetSerial1TypedView)this.Table;
		}

		#region Class Property Declarations

		/// <summary>Gets or sets the Id field.</summary>
		public System.Int32 Id
		{ 
			// A database null reads as the type default: 0 here, 0.0 for the Double fields, and
			// null for the String fields. A real 0 and a null therefore look the same, so callers
			// must use IsIdNull to tell them apart.
			get { return IsIdNull() ? (Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
			// Writing a value clears any null. Use SetIdNull to store a database null, because an
			// Int32 property cannot take null.
			set { this[_parent.IdColumn] = value; }
		}
		/// <summary>Returns true if the Id field is null</summary>
		/// <returns>true if the Id field is null</returns>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Inserts the null value in the Id field</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the AssetId field.</summary>
		public System.Int32 AssetId
		{ 
			get { return IsAssetIdNull() ? (Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.AssetIdColumn]; }
			set { this[_parent.AssetIdColumn] = value; }
		}
		/// <summary>Returns true if the AssetId field is null</summary>
		/// <returns>true if the AssetId field is null</returns>
		public bool IsAssetIdNull() { return IsNull(_parent.AssetIdColumn); }
		/// <summary>Inserts the null value in the AssetId field</summary>
		public void SetAssetIdNull() { this[_parent.AssetIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the SerialNumber field.</summary>
		public System.String SerialNumber
		{ 
			// A null column reads as a null string, not an empty string.
			get { return IsSerialNumberNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.SerialNumberColumn]; }
			set { this[_parent.SerialNumberColumn] = value; }
		}
		/// <summary>Returns true if the SerialNumber field is null</summary>
		/// <returns>true if the SerialNumber field is null</returns>
		public bool IsSerialNumberNull() { return IsNull(_parent.SerialNumberColumn); }
		/// <summary>Inserts the null value in the SerialNumber field</summary>
		public void SetSerialNumberNull() { this[_parent.SerialNumberColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the AssetNumber field.</summary>
		public System.String AssetNumber
		{ 
			get { return IsAssetNumberNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.AssetNumberColumn]; }
			set { this[_parent.AssetNumberColumn] = value; }
		}
		/// <summary>Returns true if the AssetNumber field is null</summary>
		/// <returns>true if the AssetNumber field is null</returns>
		public bool IsAssetNumberNull() { return IsNull(_parent.AssetNumberColumn); }
		/// <summary>Inserts the null value in the AssetNumber field</summary>
		public void SetAssetNumberNull() { this[_parent.AssetNumberColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the Status field.</summary>
		public System.String Status
		{ 
			get { return IsStatusNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.StatusColumn]; }
			set { this[_parent.StatusColumn] = value; }
		}
		/// <summary>Returns true if the Status field is null</summary>
		/// <returns>true if the Status field is null</returns>
		public bool IsStatusNull() { return IsNull(_parent.StatusColumn); }
		/// <summary>Inserts the null value in the Status field</summary>
		public void SetStatusNull() { this[_parent.StatusColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the Description field.</summary>
		public System.String Description
		{ 
			get { return IsDescriptionNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
			set { this[_parent.DescriptionColumn] = value; }
		}
		/// <summary>Returns true if the Description field is null</summary>
		/// <returns>true if the Description field is null</returns>
		public bool IsDescriptionNull() { return IsNull(_parent.DescriptionColumn); }
		/// <summary>Inserts the null value in the Description field</summary>
		public void SetDescriptionNull() { this[_parent.DescriptionColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InstallDate field.</summary>
		public System.String InstallDate
		{ 
			// The date comes back as the stored string, with no parsing or format check. The same
			// applies to WarrantyDate, InsertDate and UpdateDate.
			get { return IsInstallDateNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InstallDateColumn]; }
			set { this[_parent.InstallDateColumn] = value; }
		}
		/// <summary>Returns true if the InstallDate field is null</summary>
		/// <returns>true if the InstallDate field is null</returns>
		public bool IsInstallDateNull() { return IsNull(_parent.InstallDateColumn); }
		/// <summary>Inserts the null value in the InstallDate field</summary>
		public void SetInstallDateNull() { this[_parent.InstallDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InstallPlace field.</summary>
		public System.String InstallPlace
		{ 
			get { return IsInstallPlaceNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InstallPlaceColumn]; }
			set { this[_parent.InstallPlaceColumn] = value; }
		}
		/// <summary>Returns true if the InstallPlace field is null</summary>
		/// <returns>true if the InstallPlace field is null</returns>
		public bool IsInstallPlaceNull() { return IsNull(_parent.InstallPlaceColumn); }
		/// <summary>Inserts the null value in the InstallPlace field</summary>
		public void SetInstallPlaceNull() { this[_parent.InstallPlaceColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the ServiceAlarmDays field.</summary>
		public System.Int16 ServiceAlarmDays
		{ 
			// The unboxing cast must be exactly Int16, matching the column type. The range is
			// -32768 to 32767, so a value such as 40000 cannot be stored.
			get { return IsServiceAlarmDaysNull() ? (Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.ServiceAlarmDaysColumn]; }
			// The property type is Int16, so callers passing an int must cast it first, for
			// example (short)30.
			set { this[_parent.ServiceAlarmDaysColumn] = value; }
		}
		/// <summary>Returns true if the ServiceAlarmDays field is null</summary>
		/// <returns>true if the ServiceAlarmDays field is null</returns>
		public bool IsServiceAlarmDaysNull() { return IsNull(_parent.ServiceAlarmDaysColumn); }
		/// <summary>Inserts the null value in the ServiceAlarmDays field</summary>
		public void SetServiceAlarmDaysNull() { this[_parent.ServiceAlarmDaysColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InitialValue field.</summary>
		public System.Double InitialValue
		{ 
			// A null value reads as 0.0, the same as a real zero. Use IsInitialValueNull before
			// treating 0.0 as a recorded value.
			get { return IsInitialValueNull() ? (Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.InitialValueColumn]; }
			set { this[_parent.InitialValueColumn] = value; }
		}
		/// <summary>Returns true if the InitialValue field is null</summary>
		/// <returns>true if the InitialValue field is null</returns>
		public bool IsInitialValueNull() { return IsNull(_parent.InitialValueColumn); }
		/// <summary>Inserts the null value in the InitialValue field</summary>
		public void SetInitialValueNull() { this[_parent.InitialValueColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the CurrentValue field.</summary>
		public System.Double CurrentValue
		{ 
			// Has the same null rule as InitialValue. Nothing here relates CurrentValue to
			// InitialValue.
			get { return IsCurrentValueNull() ? (Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.CurrentValueColumn]; }
			set { this[_parent.CurrentValueColumn] = value; }
		}
		/// <summary>Returns true if the CurrentValue field is null</summary>
		/// <returns>true if the CurrentValue field is null</returns>
		public bool IsCurrentValueNull() { return IsNull(_parent.CurrentValueColumn); }
		/// <summary>Inserts the null value in the CurrentValue field</summary>
		public void SetCurrentValueNull() { this[_parent.CurrentValueColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the WarrantyDate field.</summary>
		public System.String WarrantyDate
		{ 
			get { return IsWarrantyDateNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.WarrantyDateColumn]; }
			set { this[_parent.WarrantyDateColumn] = value; }
		}
		/// <summary>Returns true if the WarrantyDate field is null</summary>
		/// <returns>true if the WarrantyDate field is null</returns>
		public bool IsWarrantyDateNull() { return IsNull(_parent.WarrantyDateColumn); }
		/// <summary>Inserts the null value in the WarrantyDate field</summary>
		public void SetWarrantyDateNull() { this[_parent.WarrantyDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertDate field.</summary>
		public System.String InsertDate
		{ 
			get { return IsInsertDateNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
			set { this[_parent.InsertDateColumn] = value; }
		}
		/// <summary>Returns true if the InsertDate field is null</summary>
		/// <returns>true if the InsertDate field is null</returns>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Inserts the null value in the InsertDate field</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the InsertPersonId field.</summary>
		public System.Int32 InsertPersonId
		{ 
			// A null person id reads as 0. Check IsInsertPersonIdNull rather than comparing the id
			// to 0.
			get { return IsInsertPersonIdNull() ? (Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}
		/// <summary>Returns true if the InsertPersonId field is null</summary>
		/// <returns>true if the InsertPersonId field is null</returns>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Inserts the null value in the InsertPersonId field</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdateDate field.</summary>
		public System.String UpdateDate
		{ 
			get { return IsUpdateDateNull() ? (String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
			set { this[_parent.UpdateDateColumn] = value; }
		}
		/// <summary>Returns true if the UpdateDate field is null</summary>
		/// <returns>true if the UpdateDate field is null</returns>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Inserts the null value in the UpdateDate field</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Gets or sets the UpdatePersonId field.</summary>
		public System.Int32 UpdatePersonId
		{ 
			// Has the same null rule as InsertPersonId: a null reads as 0.
			get { return IsUpdatePersonIdNull() ? (Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}
		/// <summary>Returns true if the UpdatePersonId field is null</summary>
		/// <returns>true if the UpdatePersonId field is null</returns>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Inserts the null value in the UpdatePersonId field</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
		#endregion
	}
}
