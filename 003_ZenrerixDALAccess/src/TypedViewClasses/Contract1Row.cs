using System;
using System.Data;
using System.ComponentModel.Design;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.RelationClasses;
using Zenrerix.DALAccess;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Typed datarow for the typed datatable Contract1</summary>
/// <remarks>Typed datarow for the typed datatable 'Contract1'</remarks>
public partial class Contract1Row : System.Data.DataRow		
{
	/// <summary>
	/// Set once in the constructor from the owning table; every column accessor below goes through
	/// it, so a row must belong to a Contract1TypedView or the cast fails with
	/// InvalidCastException.
	/// </summary>
	private Contract1TypedView _parent;
	
	/// <summary>CTor</summary>
	/// <param name="rowBuilder"></param>
	protected internal Contract1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
	{
		// The cast ties this row type to Contract1TypedView. A row built for any other DataTable
		// throws here, before any field can be read.
		_parent = (Contract1TypedView)this.Table;
	}
	
	#region Class Property Declarations
	/// <summary>Gets or sets the value of field Id. </summary>
	public System.Int32 Id
	{
		// A NULL Id reads as the Int32 default 0, so 0 cannot tell a missing key from a stored 0.
		// Callers that need the difference must check IsIdNull first.
		get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
		set {this[_parent.IdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field Id is NULL, false otherwise. </summary>
	public System.Boolean IsIdNull()
	{
		return IsNull(_parent.IdColumn);
	}
	/// <summary>Sets the value of field Id to DBNull.Value. </summary>
	public void SetIdNull()
	{
		// Writing DBNull rather than C# null is what DataRow stores as an empty column. After
		// this, IsIdNull returns true and the getter returns 0.
		this[_parent.IdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field Title. </summary>
	public System.String Title
	{
		// A NULL Title comes back as the String type default, not as DBNull. Use IsTitleNull to
		// tell a blank database value from any stored text.
		get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
		set {this[_parent.TitleColumn] = value; }
	}
	/// <summary>Returns true if the value of Field Title is NULL, false otherwise. </summary>
	public System.Boolean IsTitleNull()
	{
		return IsNull(_parent.TitleColumn);
	}
	/// <summary>Sets the value of field Title to DBNull.Value. </summary>
	public void SetTitleNull()
	{
		this[_parent.TitleColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field StartDate. </summary>
	public System.String StartDate
	{
		// StartDate is held as a string, not a DateTime, so no date parsing or checking happens
		// here. Whatever text the column holds is returned unchanged.
		get { return IsStartDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.StartDateColumn]; }
		set {this[_parent.StartDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field StartDate is NULL, false otherwise. </summary>
	public System.Boolean IsStartDateNull()
	{
		return IsNull(_parent.StartDateColumn);
	}
	/// <summary>Sets the value of field StartDate to DBNull.Value. </summary>
	public void SetStartDateNull()
	{
		this[_parent.StartDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field EndDate. </summary>
	public System.String EndDate
	{
		// EndDate is also a string. Comparing it with StartDate is plain text comparison unless
		// the caller parses both values.
		get { return IsEndDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.EndDateColumn]; }
		set {this[_parent.EndDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field EndDate is NULL, false otherwise. </summary>
	public System.Boolean IsEndDateNull()
	{
		return IsNull(_parent.EndDateColumn);
	}
	/// <summary>Sets the value of field EndDate to DBNull.Value. </summary>
	public void SetEndDateNull()
	{
		this[_parent.EndDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field ContractTypeId. </summary>
	public System.Int32 ContractTypeId
	{
		// A NULL ContractTypeId reads as 0, the same as a stored 0. Check IsContractTypeIdNull
		// before treating 0 as an unset reference.
		get { return IsContractTypeIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractTypeIdColumn]; }
		set {this[_parent.ContractTypeIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field ContractTypeId is NULL, false otherwise. </summary>
	public System.Boolean IsContractTypeIdNull()
	{
		return IsNull(_parent.ContractTypeIdColumn);
	}
	/// <summary>Sets the value of field ContractTypeId to DBNull.Value. </summary>
	public void SetContractTypeIdNull()
	{
		this[_parent.ContractTypeIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field ProjectId. </summary>
	public System.Int32 ProjectId
	{
		// A NULL ProjectId reads as 0, so a contract with no project looks the same as one
		// pointing at project 0.
		get { return IsProjectIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ProjectIdColumn]; }
		set {this[_parent.ProjectIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field ProjectId is NULL, false otherwise. </summary>
	public System.Boolean IsProjectIdNull()
	{
		return IsNull(_parent.ProjectIdColumn);
	}
	/// <summary>Sets the value of field ProjectId to DBNull.Value. </summary>
	public void SetProjectIdNull()
	{
		this[_parent.ProjectIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field HaveReminder. </summary>
	public System.Boolean HaveReminder
	{
		// A NULL HaveReminder reads as false. A reminder flag never set and one set to false look
		// the same unless IsHaveReminderNull is checked.
		get { return IsHaveReminderNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.HaveReminderColumn]; }
		set {this[_parent.HaveReminderColumn] = value; }
	}
	/// <summary>Returns true if the value of Field HaveReminder is NULL, false otherwise. </summary>
	public System.Boolean IsHaveReminderNull()
	{
		return IsNull(_parent.HaveReminderColumn);
	}
	/// <summary>Sets the value of field HaveReminder to DBNull.Value. </summary>
	public void SetHaveReminderNull()
	{
		this[_parent.HaveReminderColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field ContractorId. </summary>
	public System.Int32 ContractorId
	{
		get { return IsContractorIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.ContractorIdColumn]; }
		set {this[_parent.ContractorIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field ContractorId is NULL, false otherwise. </summary>
	public System.Boolean IsContractorIdNull()
	{
		return IsNull(_parent.ContractorIdColumn);
	}
	/// <summary>Sets the value of field ContractorId to DBNull.Value. </summary>
	public void SetContractorIdNull()
	{
		this[_parent.ContractorIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field Amount. </summary>
	public System.Double Amount
	{
		// A NULL Amount reads as 0.0. Totals over many rows count blank amounts as zero instead of
		// skipping them.
		get { return IsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.AmountColumn]; }
		set {this[_parent.AmountColumn] = value; }
	}
	/// <summary>Returns true if the value of Field Amount is NULL, false otherwise. </summary>
	public System.Boolean IsAmountNull()
	{
		return IsNull(_parent.AmountColumn);
	}
	/// <summary>Sets the value of field Amount to DBNull.Value. </summary>
	public void SetAmountNull()
	{
		this[_parent.AmountColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field PaymentsNumber. </summary>
	public System.Int16 PaymentsNumber
	{
		// PaymentsNumber is Int16, so assigning a value outside -32768..32767 needs an explicit
		// narrowing conversion before it reaches this setter. A NULL reads as 0.
		get { return IsPaymentsNumberNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.PaymentsNumberColumn]; }
		set {this[_parent.PaymentsNumberColumn] = value; }
	}
	/// <summary>Returns true if the value of Field PaymentsNumber is NULL, false otherwise. </summary>
	public System.Boolean IsPaymentsNumberNull()
	{
		return IsNull(_parent.PaymentsNumberColumn);
	}
	/// <summary>Sets the value of field PaymentsNumber to DBNull.Value. </summary>
	public void SetPaymentsNumberNull()
	{
		this[_parent.PaymentsNumberColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field PaymentsAmount. </summary>
	public System.Double PaymentsAmount
	{
		// A NULL PaymentsAmount reads as 0.0, the same as a stored zero payment.
		get { return IsPaymentsAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaymentsAmountColumn]; }
		set {this[_parent.PaymentsAmountColumn] = value; }
	}
	/// <summary>Returns true if the value of Field PaymentsAmount is NULL, false otherwise. </summary>
	public System.Boolean IsPaymentsAmountNull()
	{
		return IsNull(_parent.PaymentsAmountColumn);
	}
	/// <summary>Sets the value of field PaymentsAmount to DBNull.Value. </summary>
	public void SetPaymentsAmountNull()
	{
		this[_parent.PaymentsAmountColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field PeriodicServicesDays. </summary>
	public System.Int16 PeriodicServicesDays
	{
		// PeriodicServicesDays is Int16, with a NULL read as 0. Code that uses this value as an
		// interval length should check IsPeriodicServicesDaysNull, or a blank turns into a
		// zero-day interval.
		get { return IsPeriodicServicesDaysNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.PeriodicServicesDaysColumn]; }
		set {this[_parent.PeriodicServicesDaysColumn] = value; }
	}
	/// <summary>Returns true if the value of Field PeriodicServicesDays is NULL, false otherwise. </summary>
	public System.Boolean IsPeriodicServicesDaysNull()
	{
		return IsNull(_parent.PeriodicServicesDaysColumn);
	}
	/// <summary>Sets the value of field PeriodicServicesDays to DBNull.Value. </summary>
	public void SetPeriodicServicesDaysNull()
	{
		this[_parent.PeriodicServicesDaysColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field InsertDate. </summary>
	public System.String InsertDate
	{
		// InsertDate is kept as text, like the other dates, and a NULL reads as the String
		// default.
		get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
		set {this[_parent.InsertDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field InsertDate is NULL, false otherwise. </summary>
	public System.Boolean IsInsertDateNull()
	{
		return IsNull(_parent.InsertDateColumn);
	}
	/// <summary>Sets the value of field InsertDate to DBNull.Value. </summary>
	public void SetInsertDateNull()
	{
		this[_parent.InsertDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field InsertPersonId. </summary>
	public System.Int32 InsertPersonId
	{
		// A NULL InsertPersonId reads as 0, the same as a stored 0.
		get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
		set {this[_parent.InsertPersonIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field InsertPersonId is NULL, false otherwise. </summary>
	public System.Boolean IsInsertPersonIdNull()
	{
		return IsNull(_parent.InsertPersonIdColumn);
	}
	/// <summary>Sets the value of field InsertPersonId to DBNull.Value. </summary>
	public void SetInsertPersonIdNull()
	{
		this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field UpdateDate. </summary>
	public System.String UpdateDate
	{
		// UpdateDate is text. It is NULL until something sets it, and then reads as the String
		// default.
		get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
		set {this[_parent.UpdateDateColumn] = value; }
	}
	/// <summary>Returns true if the value of Field UpdateDate is NULL, false otherwise. </summary>
	public System.Boolean IsUpdateDateNull()
	{
		return IsNull(_parent.UpdateDateColumn);
	}
	/// <summary>Sets the value of field UpdateDate to DBNull.Value. </summary>
	public void SetUpdateDateNull()
	{
		this[_parent.UpdateDateColumn] = System.Convert.DBNull;
	}
				
	/// <summary>Gets or sets the value of field UpdatePersonId. </summary>
	public System.Int32 UpdatePersonId
	{
		// A NULL UpdatePersonId reads as 0.
		get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
		set {this[_parent.UpdatePersonIdColumn] = value; }
	}
	/// <summary>Returns true if the value of Field UpdatePersonId is NULL, false otherwise. </summary>
	public System.Boolean IsUpdatePersonIdNull()
	{
		return IsNull(_parent.UpdatePersonIdColumn);
	}
	/// <summary>Sets the value of field UpdatePersonId to DBNull.Value. </summary>
	public void SetUpdatePersonIdNull()
	{
		this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
	}
	#endregion
}
}
