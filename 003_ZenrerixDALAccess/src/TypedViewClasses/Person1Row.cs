using System;
using System.Data;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.TypedViewClasses
{
	/// <summary>Represents a row of the typed view 'Person1'<br/><br/></summary>
	public class Person1Row : DataRow
	{
		/// <summary>
		/// Cached once per row; every property below reads its column through this reference.
		/// </summary>
		private Person1TypedView _parent;

		/// <summary>CTor</summary> 
		protected internal Person1Row(DataRowBuilder rowBuilder) : base(rowBuilder) 
		{
			// The cast holds only for rows created by Person1TypedView; a row from any other table
			// throws InvalidCastException.
			_parent = ((Person1TypedView)(this.Table));
		}

		/// <summary>Returns the value of property Id, or the default value of the type if the value is null</summary>
		public System.Int32 Id
		{
			// A NULL Id reads as 0, the same as a stored 0; call IsIdNull to tell them apart.
			get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.IdColumn])); }
			set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Returns true if property Id is NULL</summary>
		public bool IsIdNull() { return IsNull(_parent.IdColumn); }
		/// <summary>Sets the value of property Id to NULL</summary>
		public void SetIdNull() { this[_parent.IdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Name, or the default value of the type if the value is null</summary>
		public System.String Name
		{
			// String columns default to null, so a NULL Name comes back as a null reference and
			// never as an empty string.
			get { return IsNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.NameColumn])); }
			set { this[_parent.NameColumn] = value; }
		}

		/// <summary>Returns true if property Name is NULL</summary>
		public bool IsNameNull() { return IsNull(_parent.NameColumn); }
		/// <summary>Sets the value of property Name to NULL</summary>
		public void SetNameNull() { this[_parent.NameColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Mobile1, or the default value of the type if the value is null</summary>
		public System.String Mobile1
		{
			get { return IsMobile1Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.Mobile1Column])); }
			set { this[_parent.Mobile1Column] = value; }
		}

		/// <summary>Returns true if property Mobile1 is NULL</summary>
		public bool IsMobile1Null() { return IsNull(_parent.Mobile1Column); }
		/// <summary>Sets the value of property Mobile1 to NULL</summary>
		public void SetMobile1Null() { this[_parent.Mobile1Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property CountPerson, or the default value of the type if the value is null</summary>
		public System.Int32 CountPerson_
		{
			// A NULL count reads as 0, so an unknown count looks the same as a real count of zero.
			get { return IsCountPerson_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.CountPerson_Column])); }
			set { this[_parent.CountPerson_Column] = value; }
		}

		/// <summary>Returns true if property CountPerson is NULL</summary>
		public bool IsCountPerson_Null() { return IsNull(_parent.CountPerson_Column); }
		/// <summary>Sets the value of property CountPerson to NULL</summary>
		public void SetCountPerson_Null() { this[_parent.CountPerson_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Credit, or the default value of the type if the value is null</summary>
		public System.Double Credit
		{
			// A NULL Credit reads as 0.0, so a missing balance looks like a zero balance unless
			// IsCreditNull is checked first.
			get { return IsCreditNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : ((System.Double)(this[_parent.CreditColumn])); }
			set { this[_parent.CreditColumn] = value; }
		}

		/// <summary>Returns true if property Credit is NULL</summary>
		public bool IsCreditNull() { return IsNull(_parent.CreditColumn); }
		/// <summary>Sets the value of property Credit to NULL</summary>
		public void SetCreditNull() { this[_parent.CreditColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property IsOwner, or the default value of the type if the value is null</summary>
		public System.Boolean IsOwner_
		{
			// A NULL IsOwner_ reads as false, so a missing flag cannot be told from "not an owner"
			// without IsIsOwner_Null.
			get { return IsIsOwner_Null() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : ((System.Boolean)(this[_parent.IsOwner_Column])); }
			set { this[_parent.IsOwner_Column] = value; }
		}

		/// <summary>Returns true if property IsOwner is NULL</summary>
		public bool IsIsOwner_Null() { return IsNull(_parent.IsOwner_Column); }
		/// <summary>Sets the value of property IsOwner to NULL</summary>
		public void SetIsOwner_Null() { this[_parent.IsOwner_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UnitId, or the default value of the type if the value is null</summary>
		public System.String UnitId_
		{
			// UnitId_ is held as text, not as an integer key, so it cannot be used directly in
			// place of the integer ids.
			get { return IsUnitId_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.UnitId_Column])); }
			set { this[_parent.UnitId_Column] = value; }
		}

		/// <summary>Returns true if property UnitId is NULL</summary>
		public bool IsUnitId_Null() { return IsNull(_parent.UnitId_Column); }
		/// <summary>Sets the value of property UnitId to NULL</summary>
		public void SetUnitId_Null() { this[_parent.UnitId_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property GroupId, or the default value of the type if the value is null</summary>
		public System.Int32 GroupId_
		{
			// A NULL GroupId_ reads as 0; check IsGroupId_Null before using it as a key.
			get { return IsGroupId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.GroupId_Column])); }
			set { this[_parent.GroupId_Column] = value; }
		}

		/// <summary>Returns true if property GroupId is NULL</summary>
		public bool IsGroupId_Null() { return IsNull(_parent.GroupId_Column); }
		/// <summary>Sets the value of property GroupId to NULL</summary>
		public void SetGroupId_Null() { this[_parent.GroupId_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Active, or the default value of the type if the value is null</summary>
		public System.Boolean Active_
		{
			// A NULL Active_ reads as false, so a row with no value looks inactive.
			get { return IsActive_Null() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : ((System.Boolean)(this[_parent.Active_Column])); }
			set { this[_parent.Active_Column] = value; }
		}

		/// <summary>Returns true if property Active is NULL</summary>
		public bool IsActive_Null() { return IsNull(_parent.Active_Column); }
		/// <summary>Sets the value of property Active to NULL</summary>
		public void SetActive_Null() { this[_parent.Active_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property EntryDate, or the default value of the type if the value is null</summary>
		public System.String EntryDate_
		{
			// EntryDate_ is text; no date parsing or ordering is applied here.
			get { return IsEntryDate_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EntryDate_Column])); }
			set { this[_parent.EntryDate_Column] = value; }
		}

		/// <summary>Returns true if property EntryDate is NULL</summary>
		public bool IsEntryDate_Null() { return IsNull(_parent.EntryDate_Column); }
		/// <summary>Sets the value of property EntryDate to NULL</summary>
		public void SetEntryDate_Null() { this[_parent.EntryDate_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property EndDate, or the default value of the type if the value is null</summary>
		public System.String EndDate_
		{
			// A NULL EndDate_ reads as null, which callers must handle before any string operation
			// on it.
			get { return IsEndDate_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EndDate_Column])); }
			set { this[_parent.EndDate_Column] = value; }
		}

		/// <summary>Returns true if property EndDate is NULL</summary>
		public bool IsEndDate_Null() { return IsNull(_parent.EndDate_Column); }
		/// <summary>Sets the value of property EndDate to NULL</summary>
		public void SetEndDate_Null() { this[_parent.EndDate_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property OwnerId, or the default value of the type if the value is null</summary>
		public System.Int32 OwnerId_
		{
			// A NULL OwnerId_ reads as 0, the same as a stored 0.
			get { return IsOwnerId_Null() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.OwnerId_Column])); }
			set { this[_parent.OwnerId_Column] = value; }
		}

		/// <summary>Returns true if property OwnerId is NULL</summary>
		public bool IsOwnerId_Null() { return IsNull(_parent.OwnerId_Column); }
		/// <summary>Sets the value of property OwnerId to NULL</summary>
		public void SetOwnerId_Null() { this[_parent.OwnerId_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UserName, or the default value of the type if the value is null</summary>
		public System.String UserName
		{
			// A NULL UserName reads as null.
			get { return IsUserNameNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.UserNameColumn])); }
			set { this[_parent.UserNameColumn] = value; }
		}

		/// <summary>Returns true if property UserName is NULL</summary>
		public bool IsUserNameNull() { return IsNull(_parent.UserNameColumn); }
		/// <summary>Sets the value of property UserName to NULL</summary>
		public void SetUserNameNull() { this[_parent.UserNameColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Password, or the default value of the type if the value is null</summary>
		public System.String Password
		{
			// The value is passed through exactly as stored; this row does not transform it in any
			// way.
			get { return IsPasswordNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.PasswordColumn])); }
			set { this[_parent.PasswordColumn] = value; }
		}

		/// <summary>Returns true if property Password is NULL</summary>
		public bool IsPasswordNull() { return IsNull(_parent.PasswordColumn); }
		/// <summary>Sets the value of property Password to NULL</summary>
		public void SetPasswordNull() { this[_parent.PasswordColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property RealState, or the default value of the type if the value is null</summary>
		public System.String RealState_
		{
			// A NULL RealState_ reads as null.
			get { return IsRealState_Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.RealState_Column])); }
			set { this[_parent.RealState_Column] = value; }
		}

		/// <summary>Returns true if property RealState is NULL</summary>
		public bool IsRealState_Null() { return IsNull(_parent.RealState_Column); }
		/// <summary>Sets the value of property RealState to NULL</summary>
		public void SetRealState_Null() { this[_parent.RealState_Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Email, or the default value of the type if the value is null</summary>
		public System.String Email
		{
			// No format checking is done; any string or NULL may be stored.
			get { return IsEmailNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EmailColumn])); }
			set { this[_parent.EmailColumn] = value; }
		}

		/// <summary>Returns true if property Email is NULL</summary>
		public bool IsEmailNull() { return IsNull(_parent.EmailColumn); }
		/// <summary>Sets the value of property Email to NULL</summary>
		public void SetEmailNull() { this[_parent.EmailColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Phone, or the default value of the type if the value is null</summary>
		public System.String Phone
		{
			// A NULL Phone reads as null, while an empty string stored in the column stays
			// distinct from NULL.
			get { return IsPhoneNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.PhoneColumn])); }
			set { this[_parent.PhoneColumn] = value; }
		}

		/// <summary>Returns true if property Phone is NULL</summary>
		public bool IsPhoneNull() { return IsNull(_parent.PhoneColumn); }
		/// <summary>Sets the value of property Phone to NULL</summary>
		public void SetPhoneNull() { this[_parent.PhoneColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Mobile2, or the default value of the type if the value is null</summary>
		public System.String Mobile2
		{
			// A NULL Mobile2 reads as null, the same as Mobile1.
			get { return IsMobile2Null() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.Mobile2Column])); }
			set { this[_parent.Mobile2Column] = value; }
		}

		/// <summary>Returns true if property Mobile2 is NULL</summary>
		public bool IsMobile2Null() { return IsNull(_parent.Mobile2Column); }
		/// <summary>Sets the value of property Mobile2 to NULL</summary>
		public void SetMobile2Null() { this[_parent.Mobile2Column] = System.Convert.DBNull; }

		/// <summary>Returns the value of property EmergencyPhone, or the default value of the type if the value is null</summary>
		public System.String EmergencyPhone
		{
			// A NULL EmergencyPhone reads as null.
			get { return IsEmergencyPhoneNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EmergencyPhoneColumn])); }
			set { this[_parent.EmergencyPhoneColumn] = value; }
		}

		/// <summary>Returns true if property EmergencyPhone is NULL</summary>
		public bool IsEmergencyPhoneNull() { return IsNull(_parent.EmergencyPhoneColumn); }
		/// <summary>Sets the value of property EmergencyPhone to NULL</summary>
		public void SetEmergencyPhoneNull() { this[_parent.EmergencyPhoneColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property EmergencyMobile, or the default value of the type if the value is null</summary>
		public System.String EmergencyMobile
		{
			// A NULL EmergencyMobile reads as null.
			get { return IsEmergencyMobileNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EmergencyMobileColumn])); }
			set { this[_parent.EmergencyMobileColumn] = value; }
		}

		/// <summary>Returns true if property EmergencyMobile is NULL</summary>
		public bool IsEmergencyMobileNull() { return IsNull(_parent.EmergencyMobileColumn); }
		/// <summary>Sets the value of property EmergencyMobile to NULL</summary>
		public void SetEmergencyMobileNull() { this[_parent.EmergencyMobileColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property EmergencyAddress, or the default value of the type if the value is null</summary>
		public System.String EmergencyAddress
		{
			// A NULL EmergencyAddress reads as null.
			get { return IsEmergencyAddressNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.EmergencyAddressColumn])); }
			set { this[_parent.EmergencyAddressColumn] = value; }
		}

		/// <summary>Returns true if property EmergencyAddress is NULL</summary>
		public bool IsEmergencyAddressNull() { return IsNull(_parent.EmergencyAddressColumn); }
		/// <summary>Sets the value of property EmergencyAddress to NULL</summary>
		public void SetEmergencyAddressNull() { this[_parent.EmergencyAddressColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property MalekLivingAddress, or the default value of the type if the value is null</summary>
		public System.String MalekLivingAddress
		{
			// A NULL MalekLivingAddress reads as null.
			get { return IsMalekLivingAddressNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.MalekLivingAddressColumn])); }
			set { this[_parent.MalekLivingAddressColumn] = value; }
		}

		/// <summary>Returns true if property MalekLivingAddress is NULL</summary>
		public bool IsMalekLivingAddressNull() { return IsNull(_parent.MalekLivingAddressColumn); }
		/// <summary>Sets the value of property MalekLivingAddress to NULL</summary>
		public void SetMalekLivingAddressNull() { this[_parent.MalekLivingAddressColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property CodeMelli, or the default value of the type if the value is null</summary>
		public System.String CodeMelli
		{
			// Held as text, so leading zeros are kept exactly as stored.
			get { return IsCodeMelliNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.CodeMelliColumn])); }
			set { this[_parent.CodeMelliColumn] = value; }
		}

		/// <summary>Returns true if property CodeMelli is NULL</summary>
		public bool IsCodeMelliNull() { return IsNull(_parent.CodeMelliColumn); }
		/// <summary>Sets the value of property CodeMelli to NULL</summary>
		public void SetCodeMelliNull() { this[_parent.CodeMelliColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Job, or the default value of the type if the value is null</summary>
		public System.String Job
		{
			// A NULL Job reads as null.
			get { return IsJobNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.JobColumn])); }
			set { this[_parent.JobColumn] = value; }
		}

		/// <summary>Returns true if property Job is NULL</summary>
		public bool IsJobNull() { return IsNull(_parent.JobColumn); }
		/// <summary>Sets the value of property Job to NULL</summary>
		public void SetJobNull() { this[_parent.JobColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property ContractStartDate, or the default value of the type if the value is null</summary>
		public System.String ContractStartDate
		{
			// The contract dates are strings, so a start date and an end date compare by text, not
			// by date.
			get { return IsContractStartDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.ContractStartDateColumn])); }
			set { this[_parent.ContractStartDateColumn] = value; }
		}

		/// <summary>Returns true if property ContractStartDate is NULL</summary>
		public bool IsContractStartDateNull() { return IsNull(_parent.ContractStartDateColumn); }
		/// <summary>Sets the value of property ContractStartDate to NULL</summary>
		public void SetContractStartDateNull() { this[_parent.ContractStartDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property ContractEndDate, or the default value of the type if the value is null</summary>
		public System.String ContractEndDate
		{
			// A NULL ContractEndDate reads as null.
			get { return IsContractEndDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.ContractEndDateColumn])); }
			set { this[_parent.ContractEndDateColumn] = value; }
		}

		/// <summary>Returns true if property ContractEndDate is NULL</summary>
		public bool IsContractEndDateNull() { return IsNull(_parent.ContractEndDateColumn); }
		/// <summary>Sets the value of property ContractEndDate to NULL</summary>
		public void SetContractEndDateNull() { this[_parent.ContractEndDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property Comment, or the default value of the type if the value is null</summary>
		public System.String Comment
		{
			// A NULL Comment reads as null.
			get { return IsCommentNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.CommentColumn])); }
			set { this[_parent.CommentColumn] = value; }
		}

		/// <summary>Returns true if property Comment is NULL</summary>
		public bool IsCommentNull() { return IsNull(_parent.CommentColumn); }
		/// <summary>Sets the value of property Comment to NULL</summary>
		public void SetCommentNull() { this[_parent.CommentColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property BankAccount, or the default value of the type if the value is null</summary>
		public System.String BankAccount
		{
			// Held as text, so no numeric conversion and no loss of leading digits.
			get { return IsBankAccountNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.BankAccountColumn])); }
			set { this[_parent.BankAccountColumn] = value; }
		}

		/// <summary>Returns true if property BankAccount is NULL</summary>
		public bool IsBankAccountNull() { return IsNull(_parent.BankAccountColumn); }
		/// <summary>Sets the value of property BankAccount to NULL</summary>
		public void SetBankAccountNull() { this[_parent.BankAccountColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property PersonCode, or the default value of the type if the value is null</summary>
		public System.String PersonCode
		{
			// A NULL PersonCode reads as null.
			get { return IsPersonCodeNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.PersonCodeColumn])); }
			set { this[_parent.PersonCodeColumn] = value; }
		}

		/// <summary>Returns true if property PersonCode is NULL</summary>
		public bool IsPersonCodeNull() { return IsNull(_parent.PersonCodeColumn); }
		/// <summary>Sets the value of property PersonCode to NULL</summary>
		public void SetPersonCodeNull() { this[_parent.PersonCodeColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property InitialCredit, or the default value of the type if the value is null</summary>
		public System.Double InitialCredit
		{
			// A NULL InitialCredit reads as 0.0, just like Credit.
			get { return IsInitialCreditNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : ((System.Double)(this[_parent.InitialCreditColumn])); }
			set { this[_parent.InitialCreditColumn] = value; }
		}

		/// <summary>Returns true if property InitialCredit is NULL</summary>
		public bool IsInitialCreditNull() { return IsNull(_parent.InitialCreditColumn); }
		/// <summary>Sets the value of property InitialCredit to NULL</summary>
		public void SetInitialCreditNull() { this[_parent.InitialCreditColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property InsertDate, or the default value of the type if the value is null</summary>
		public System.String InsertDate
		{
			// InsertDate is text, as it is in PersonAsset1Row.
			get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.InsertDateColumn])); }
			set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Returns true if property InsertDate is NULL</summary>
		public bool IsInsertDateNull() { return IsNull(_parent.InsertDateColumn); }
		/// <summary>Sets the value of property InsertDate to NULL</summary>
		public void SetInsertDateNull() { this[_parent.InsertDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property InsertPersonId, or the default value of the type if the value is null</summary>
		public System.Int32 InsertPersonId
		{
			// A NULL InsertPersonId reads as 0.
			get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.InsertPersonIdColumn])); }
			set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Returns true if property InsertPersonId is NULL</summary>
		public bool IsInsertPersonIdNull() { return IsNull(_parent.InsertPersonIdColumn); }
		/// <summary>Sets the value of property InsertPersonId to NULL</summary>
		public void SetInsertPersonIdNull() { this[_parent.InsertPersonIdColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UpdateDate, or the default value of the type if the value is null</summary>
		public System.String UpdateDate
		{
			// UpdateDate is text, so ordering by it is string ordering.
			get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : ((System.String)(this[_parent.UpdateDateColumn])); }
			set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Returns true if property UpdateDate is NULL</summary>
		public bool IsUpdateDateNull() { return IsNull(_parent.UpdateDateColumn); }
		/// <summary>Sets the value of property UpdateDate to NULL</summary>
		public void SetUpdateDateNull() { this[_parent.UpdateDateColumn] = System.Convert.DBNull; }

		/// <summary>Returns the value of property UpdatePersonId, or the default value of the type if the value is null</summary>
		public System.Int32 UpdatePersonId
		{
			// A NULL UpdatePersonId reads as 0; use IsUpdatePersonIdNull to tell "never updated"
			// from a stored 0.
			get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : ((System.Int32)(this[_parent.UpdatePersonIdColumn])); }
			set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Returns true if property UpdatePersonId is NULL</summary>
		public bool IsUpdatePersonIdNull() { return IsNull(_parent.UpdatePersonIdColumn); }
		/// <summary>Sets the value of property UpdatePersonId to NULL</summary>
		public void SetUpdatePersonIdNull() { this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull; }
	}
}
