using System;
using System.Data;
using System.ComponentModel;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.TypedViewClasses;
using Zenrerix.DALAccess.RelationClasses;

#pragma warning disable 1591

namespace Zenrerix.DALAccess.TypedViewClasses 
{
	/// <summary>
	/// Typed row over a EncouragementProfile1TypedView table. Each column gets a property plus
	/// IsXNull and SetXNull. A getter on a null column returns the type's default instead of
	/// throwing, so callers who must tell "unset" from 0, false or a null string have to call the
	/// matching IsXNull first.
	/// </summary>
	public class EncouragementProfile1Row : DataRow
	{
		/// <summary>
		/// Cached owning table. It holds the DataColumn objects that every accessor below indexes
		/// with, so the row never looks columns up by name.
		/// </summary>
		private EncouragementProfile1TypedView _parent;

		#region Constructor
		
		/// <summary>CTor</summary>
		protected internal EncouragementProfile1Row(DataRowBuilder rowBuilder) : base(rowBuilder)
		{
			// Table is set by the DataRowBuilder before this body runs. The cast throws
			// InvalidCastException if this row type is built by any table other than
			// EncouragementProfile1TypedView, which keeps _parent non-null for every accessor.
			_parent = (EncouragementProfile1TypedView)Table;
		}

		#endregion
		
		#region Class Property Declarations
		/// <summary> Gets / sets value of the ColumnName " Id "<br/>
		/// In the database this column is mapped to column:  Id.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int32 Id 
		{
	    	// A DBNull Id reads as 0, not as an error. A row with no Id therefore cannot be told
	    	// apart from Id 0 without IsIdNull. The unboxing cast needs the stored value to be a
	    	// boxed Int32, or it throws InvalidCastException.
	    	get { return IsIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.IdColumn]; }
    		// The DataColumn coerces the assigned value to its column type. A value it cannot
    		// convert throws ArgumentException, and a value that breaks a constraint on the column
    		// also throws.
    		set { this[_parent.IdColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' Id' is null</summary>
		public bool IsIdNull()
		{
		    // DataRow.IsNull treats DBNull as null. The property getters branch on this check
		    // rather than reading the value first, so an unboxing cast is never tried on DBNull.
		    return this.IsNull(_parent.IdColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' Id' to null value
		/// </summary>
		public void SetIdNull()
		{
		    // DBNull is the only way to clear the column. Assigning default values through the
		    // property stores a real 0, false or null string, which then reads back as not null in
		    // IsIdNull.
		    this[_parent.IdColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " Title "<br/>
		/// In the database this column is mapped to column:  Title.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.String Title 
		{
	    	// A null Title comes back as a null reference, the default for System.String, not as
	    	// an empty string. Callers that concatenate or call members on it must guard for null.
	    	get { return IsTitleNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
    		set { this[_parent.TitleColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' Title' is null</summary>
		public bool IsTitleNull()
		{
		    return this.IsNull(_parent.TitleColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' Title' to null value
		/// </summary>
		public void SetTitleNull()
		{
		    this[_parent.TitleColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidOnline "<br/>
		/// In the database this column is mapped to column:  PaidOnline.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidOnline 
		{
	    	// Null reads as false, the same as an explicit false. Use IsPaidOnlineNull when "not
	    	// configured" has to differ from "switched off".
	    	get { return IsPaidOnlineNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidOnlineColumn]; }
    		set { this[_parent.PaidOnlineColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidOnline' is null</summary>
		public bool IsPaidOnlineNull()
		{
		    return this.IsNull(_parent.PaidOnlineColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidOnline' to null value
		/// </summary>
		public void SetPaidOnlineNull()
		{
		    this[_parent.PaidOnlineColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidOnlineAmountOn "<br/>
		/// In the database this column is mapped to column:  PaidOnlineAmountOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidOnlineAmountOn 
		{
	    	// The ...AmountOn and ...PercentOn flags are stored and read on their own. Nothing in
	    	// this row ties a flag to its amount or percent value, or stops both flags of one
	    	// group being true together.
	    	get { return IsPaidOnlineAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidOnlineAmountOnColumn]; }
    		set { this[_parent.PaidOnlineAmountOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidOnlineAmountOn' is null</summary>
		public bool IsPaidOnlineAmountOnNull()
		{
		    return this.IsNull(_parent.PaidOnlineAmountOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidOnlineAmountOn' to null value
		/// </summary>
		public void SetPaidOnlineAmountOnNull()
		{
		    this[_parent.PaidOnlineAmountOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidOnlineAmount "<br/>
		/// In the database this column is mapped to column:  PaidOnlineAmount.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double PaidOnlineAmount 
		{
	    	// Null reads as 0.0. Amounts are held as System.Double, so sums of values such as 0.1
	    	// + 0.2 give 0.30000000000000004 rather than an exact decimal. Round before comparing
	    	// or showing money figures.
	    	get { return IsPaidOnlineAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaidOnlineAmountColumn]; }
    		set { this[_parent.PaidOnlineAmountColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidOnlineAmount' is null</summary>
		public bool IsPaidOnlineAmountNull()
		{
		    return this.IsNull(_parent.PaidOnlineAmountColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidOnlineAmount' to null value
		/// </summary>
		public void SetPaidOnlineAmountNull()
		{
		    this[_parent.PaidOnlineAmountColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidOnlinePercentOn "<br/>
		/// In the database this column is mapped to column:  PaidOnlinePercentOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidOnlinePercentOn 
		{
	    	// Null reads as false. This flag does not stop PaidOnlinePercent from holding a value
	    	// when it is off, so the flag has to be checked separately.
	    	get { return IsPaidOnlinePercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidOnlinePercentOnColumn]; }
    		set { this[_parent.PaidOnlinePercentOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidOnlinePercentOn' is null</summary>
		public bool IsPaidOnlinePercentOnNull()
		{
		    return this.IsNull(_parent.PaidOnlinePercentOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidOnlinePercentOn' to null value
		/// </summary>
		public void SetPaidOnlinePercentOnNull()
		{
		    this[_parent.PaidOnlinePercentOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidOnlinePercent "<br/>
		/// In the database this column is mapped to column:  PaidOnlinePercent.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double PaidOnlinePercent 
		{
	    	// Null reads as 0.0. The row does not limit the range, so the stored value is returned
	    	// as is, whether it is negative, above 100, NaN or infinite.
	    	get { return IsPaidOnlinePercentNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaidOnlinePercentColumn]; }
    		set { this[_parent.PaidOnlinePercentColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidOnlinePercent' is null</summary>
		public bool IsPaidOnlinePercentNull()
		{
		    return this.IsNull(_parent.PaidOnlinePercentColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidOnlinePercent' to null value
		/// </summary>
		public void SetPaidOnlinePercentNull()
		{
		    this[_parent.PaidOnlinePercentColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDate "<br/>
		/// In the database this column is mapped to column:  PaidToDate.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidToDate 
		{
	    	// Null reads as false. The flag is independent of PaidToDateDay, so a true flag with a
	    	// null day reads as day 0.
	    	get { return IsPaidToDateNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidToDateColumn]; }
    		set { this[_parent.PaidToDateColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDate' is null</summary>
		public bool IsPaidToDateNull()
		{
		    return this.IsNull(_parent.PaidToDateColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDate' to null value
		/// </summary>
		public void SetPaidToDateNull()
		{
		    this[_parent.PaidToDateColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDateDay "<br/>
		/// In the database this column is mapped to column:  PaidToDateDay.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int16 PaidToDateDay 
		{
	    	// Stored as Int16, range -32768 to 32767. The unboxing cast needs an exact boxed
	    	// Int16, so a column filled with Int32 values would throw InvalidCastException here.
	    	// Null reads as 0, which is not a valid day of the month, and IsPaidToDateDayNull
	    	// tells the two apart.
	    	get { return IsPaidToDateDayNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.PaidToDateDayColumn]; }
    		// The setter takes an Int16, so values outside the Int16 range must be narrowed by the
    		// caller before they reach this property.
    		set { this[_parent.PaidToDateDayColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDateDay' is null</summary>
		public bool IsPaidToDateDayNull()
		{
		    return this.IsNull(_parent.PaidToDateDayColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDateDay' to null value
		/// </summary>
		public void SetPaidToDateDayNull()
		{
		    this[_parent.PaidToDateDayColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDateAmountOn "<br/>
		/// In the database this column is mapped to column:  PaidToDateAmountOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidToDateAmountOn 
		{
	    	// Null reads as false. The amount flag and the percent flag of the PaidToDate group
	    	// are independent columns.
	    	get { return IsPaidToDateAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidToDateAmountOnColumn]; }
    		set { this[_parent.PaidToDateAmountOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDateAmountOn' is null</summary>
		public bool IsPaidToDateAmountOnNull()
		{
		    return this.IsNull(_parent.PaidToDateAmountOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDateAmountOn' to null value
		/// </summary>
		public void SetPaidToDateAmountOnNull()
		{
		    this[_parent.PaidToDateAmountOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDateAmount "<br/>
		/// In the database this column is mapped to column:  PaidToDateAmount.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double PaidToDateAmount 
		{
	    	// Null reads as 0.0 and is indistinguishable from an amount of zero without
	    	// IsPaidToDateAmountNull. Double precision applies, as for the other amounts.
	    	get { return IsPaidToDateAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaidToDateAmountColumn]; }
    		set { this[_parent.PaidToDateAmountColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDateAmount' is null</summary>
		public bool IsPaidToDateAmountNull()
		{
		    return this.IsNull(_parent.PaidToDateAmountColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDateAmount' to null value
		/// </summary>
		public void SetPaidToDateAmountNull()
		{
		    this[_parent.PaidToDateAmountColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDatePercentOn "<br/>
		/// In the database this column is mapped to column:  PaidToDatePercentOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean PaidToDatePercentOn 
		{
	    	// Null reads as false. It pairs with PaidToDatePercent only by name.
	    	get { return IsPaidToDatePercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.PaidToDatePercentOnColumn]; }
    		set { this[_parent.PaidToDatePercentOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDatePercentOn' is null</summary>
		public bool IsPaidToDatePercentOnNull()
		{
		    return this.IsNull(_parent.PaidToDatePercentOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDatePercentOn' to null value
		/// </summary>
		public void SetPaidToDatePercentOnNull()
		{
		    this[_parent.PaidToDatePercentOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " PaidToDatePercent "<br/>
		/// In the database this column is mapped to column:  PaidToDatePercent.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double PaidToDatePercent 
		{
	    	// Null reads as 0.0. The stored value comes back as is, with no range check.
	    	get { return IsPaidToDatePercentNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.PaidToDatePercentColumn]; }
    		set { this[_parent.PaidToDatePercentColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' PaidToDatePercent' is null</summary>
		public bool IsPaidToDatePercentNull()
		{
		    return this.IsNull(_parent.PaidToDatePercentColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' PaidToDatePercent' to null value
		/// </summary>
		public void SetPaidToDatePercentNull()
		{
		    this[_parent.PaidToDatePercentColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " EnoughCreditOn "<br/>
		/// In the database this column is mapped to column:  EnoughCreditOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean EnoughCreditOn 
		{
	    	// Null reads as false. It is an independent switch for the EnoughCredit group.
	    	get { return IsEnoughCreditOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.EnoughCreditOnColumn]; }
    		set { this[_parent.EnoughCreditOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' EnoughCreditOn' is null</summary>
		public bool IsEnoughCreditOnNull()
		{
		    return this.IsNull(_parent.EnoughCreditOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' EnoughCreditOn' to null value
		/// </summary>
		public void SetEnoughCreditOnNull()
		{
		    this[_parent.EnoughCreditOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " EnoughCreditAmountOn "<br/>
		/// In the database this column is mapped to column:  EnoughCreditAmountOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean EnoughCreditAmountOn 
		{
	    	// Null reads as false.
	    	get { return IsEnoughCreditAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.EnoughCreditAmountOnColumn]; }
    		set { this[_parent.EnoughCreditAmountOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' EnoughCreditAmountOn' is null</summary>
		public bool IsEnoughCreditAmountOnNull()
		{
		    return this.IsNull(_parent.EnoughCreditAmountOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' EnoughCreditAmountOn' to null value
		/// </summary>
		public void SetEnoughCreditAmountOnNull()
		{
		    this[_parent.EnoughCreditAmountOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " EnoughCreditAmount "<br/>
		/// In the database this column is mapped to column:  EnoughCreditAmount.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double EnoughCreditAmount 
		{
	    	// Null reads as 0.0. Double precision applies, as for the other amount columns.
	    	get { return IsEnoughCreditAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.EnoughCreditAmountColumn]; }
    		set { this[_parent.EnoughCreditAmountColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' EnoughCreditAmount' is null</summary>
		public bool IsEnoughCreditAmountNull()
		{
		    return this.IsNull(_parent.EnoughCreditAmountColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' EnoughCreditAmount' to null value
		/// </summary>
		public void SetEnoughCreditAmountNull()
		{
		    this[_parent.EnoughCreditAmountColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " EnoughCreditPercentOn "<br/>
		/// In the database this column is mapped to column:  EnoughCreditPercentOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean EnoughCreditPercentOn 
		{
	    	// Null reads as false.
	    	get { return IsEnoughCreditPercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.EnoughCreditPercentOnColumn]; }
    		set { this[_parent.EnoughCreditPercentOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' EnoughCreditPercentOn' is null</summary>
		public bool IsEnoughCreditPercentOnNull()
		{
		    return this.IsNull(_parent.EnoughCreditPercentOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' EnoughCreditPercentOn' to null value
		/// </summary>
		public void SetEnoughCreditPercentOnNull()
		{
		    this[_parent.EnoughCreditPercentOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " EnoughCreditPercent "<br/>
		/// In the database this column is mapped to column:  EnoughCreditPercent.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double EnoughCreditPercent 
		{
	    	// Null reads as 0.0 and is returned without any range check.
	    	get { return IsEnoughCreditPercentNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.EnoughCreditPercentColumn]; }
    		set { this[_parent.EnoughCreditPercentColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' EnoughCreditPercent' is null</summary>
		public bool IsEnoughCreditPercentNull()
		{
		    return this.IsNull(_parent.EnoughCreditPercentColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' EnoughCreditPercent' to null value
		/// </summary>
		public void SetEnoughCreditPercentNull()
		{
		    this[_parent.EnoughCreditPercentColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDealler "<br/>
		/// In the database this column is mapped to column:  GoodDealler.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean GoodDealler 
		{
	    	// Null reads as false. The GoodDealler spelling is the column name used by the typed
	    	// view and must stay exactly as it is to match.
	    	get { return IsGoodDeallerNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.GoodDeallerColumn]; }
    		set { this[_parent.GoodDeallerColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDealler' is null</summary>
		public bool IsGoodDeallerNull()
		{
		    return this.IsNull(_parent.GoodDeallerColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDealler' to null value
		/// </summary>
		public void SetGoodDeallerNull()
		{
		    this[_parent.GoodDeallerColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerMonths "<br/>
		/// In the database this column is mapped to column:  GoodDeallerMonths.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int16 GoodDeallerMonths 
		{
	    	// Int16 month count. Null reads as 0, and the stored value must be a boxed Int16 for
	    	// the unboxing cast to succeed.
	    	get { return IsGoodDeallerMonthsNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.GoodDeallerMonthsColumn]; }
    		set { this[_parent.GoodDeallerMonthsColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerMonths' is null</summary>
		public bool IsGoodDeallerMonthsNull()
		{
		    return this.IsNull(_parent.GoodDeallerMonthsColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerMonths' to null value
		/// </summary>
		public void SetGoodDeallerMonthsNull()
		{
		    this[_parent.GoodDeallerMonthsColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerToDay "<br/>
		/// In the database this column is mapped to column:  GoodDeallerToDay.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int16 GoodDeallerToDay 
		{
	    	// Int16 day value. Null reads as 0, and the same exact-type unboxing rule applies.
	    	get { return IsGoodDeallerToDayNull() ? (System.Int16)TypeDefaultValue.GetDefaultValue(typeof(System.Int16)) : (System.Int16)this[_parent.GoodDeallerToDayColumn]; }
    		set { this[_parent.GoodDeallerToDayColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerToDay' is null</summary>
		public bool IsGoodDeallerToDayNull()
		{
		    return this.IsNull(_parent.GoodDeallerToDayColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerToDay' to null value
		/// </summary>
		public void SetGoodDeallerToDayNull()
		{
		    this[_parent.GoodDeallerToDayColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerAmountOn "<br/>
		/// In the database this column is mapped to column:  GoodDeallerAmountOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean GoodDeallerAmountOn 
		{
	    	// Null reads as false.
	    	get { return IsGoodDeallerAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.GoodDeallerAmountOnColumn]; }
    		set { this[_parent.GoodDeallerAmountOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerAmountOn' is null</summary>
		public bool IsGoodDeallerAmountOnNull()
		{
		    return this.IsNull(_parent.GoodDeallerAmountOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerAmountOn' to null value
		/// </summary>
		public void SetGoodDeallerAmountOnNull()
		{
		    this[_parent.GoodDeallerAmountOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerAmount "<br/>
		/// In the database this column is mapped to column:  GoodDeallerAmount.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double GoodDeallerAmount 
		{
	    	// Null reads as 0.0.
	    	get { return IsGoodDeallerAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.GoodDeallerAmountColumn]; }
    		set { this[_parent.GoodDeallerAmountColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerAmount' is null</summary>
		public bool IsGoodDeallerAmountNull()
		{
		    return this.IsNull(_parent.GoodDeallerAmountColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerAmount' to null value
		/// </summary>
		public void SetGoodDeallerAmountNull()
		{
		    this[_parent.GoodDeallerAmountColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerPercentOn "<br/>
		/// In the database this column is mapped to column:  GoodDeallerPercentOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean GoodDeallerPercentOn 
		{
	    	// Null reads as false.
	    	get { return IsGoodDeallerPercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.GoodDeallerPercentOnColumn]; }
    		set { this[_parent.GoodDeallerPercentOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerPercentOn' is null</summary>
		public bool IsGoodDeallerPercentOnNull()
		{
		    return this.IsNull(_parent.GoodDeallerPercentOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerPercentOn' to null value
		/// </summary>
		public void SetGoodDeallerPercentOnNull()
		{
		    this[_parent.GoodDeallerPercentOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " GoodDeallerPercent "<br/>
		/// In the database this column is mapped to column:  GoodDeallerPercent.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double GoodDeallerPercent 
		{
	    	// Null reads as 0.0 and is returned without any range check.
	    	get { return IsGoodDeallerPercentNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.GoodDeallerPercentColumn]; }
    		set { this[_parent.GoodDeallerPercentColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' GoodDeallerPercent' is null</summary>
		public bool IsGoodDeallerPercentNull()
		{
		    return this.IsNull(_parent.GoodDeallerPercentColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' GoodDeallerPercent' to null value
		/// </summary>
		public void SetGoodDeallerPercentNull()
		{
		    this[_parent.GoodDeallerPercentColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " Description "<br/>
		/// In the database this column is mapped to column:  Description.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.String Description 
		{
	    	// A null Description reads as a null string reference.
	    	get { return IsDescriptionNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.DescriptionColumn]; }
    		set { this[_parent.DescriptionColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' Description' is null</summary>
		public bool IsDescriptionNull()
		{
		    return this.IsNull(_parent.DescriptionColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' Description' to null value
		/// </summary>
		public void SetDescriptionNull()
		{
		    this[_parent.DescriptionColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " MaxAmountOn "<br/>
		/// In the database this column is mapped to column:  MaxAmountOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean MaxAmountOn 
		{
	    	// Null reads as false. The cap flag is separate from MaxAmount, and this row does not
	    	// apply MaxAmount as a limit to any other column.
	    	get { return IsMaxAmountOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.MaxAmountOnColumn]; }
    		set { this[_parent.MaxAmountOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' MaxAmountOn' is null</summary>
		public bool IsMaxAmountOnNull()
		{
		    return this.IsNull(_parent.MaxAmountOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' MaxAmountOn' to null value
		/// </summary>
		public void SetMaxAmountOnNull()
		{
		    this[_parent.MaxAmountOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " MaxAmount "<br/>
		/// In the database this column is mapped to column:  MaxAmount.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double MaxAmount 
		{
	    	// Null reads as 0.0, so an unset cap looks like a cap of zero unless IsMaxAmountNull
	    	// is checked.
	    	get { return IsMaxAmountNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.MaxAmountColumn]; }
    		set { this[_parent.MaxAmountColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' MaxAmount' is null</summary>
		public bool IsMaxAmountNull()
		{
		    return this.IsNull(_parent.MaxAmountColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' MaxAmount' to null value
		/// </summary>
		public void SetMaxAmountNull()
		{
		    this[_parent.MaxAmountColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " MaxPercentOn "<br/>
		/// In the database this column is mapped to column:  MaxPercentOn.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean MaxPercentOn 
		{
	    	// Null reads as false.
	    	get { return IsMaxPercentOnNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.MaxPercentOnColumn]; }
    		set { this[_parent.MaxPercentOnColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' MaxPercentOn' is null</summary>
		public bool IsMaxPercentOnNull()
		{
		    return this.IsNull(_parent.MaxPercentOnColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' MaxPercentOn' to null value
		/// </summary>
		public void SetMaxPercentOnNull()
		{
		    this[_parent.MaxPercentOnColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " MaxPercent "<br/>
		/// In the database this column is mapped to column:  MaxPercent.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Double MaxPercent 
		{
	    	// Null reads as 0.0, which again looks like a zero cap unless IsMaxPercentNull is
	    	// checked.
	    	get { return IsMaxPercentNull() ? (System.Double)TypeDefaultValue.GetDefaultValue(typeof(System.Double)) : (System.Double)this[_parent.MaxPercentColumn]; }
    		set { this[_parent.MaxPercentColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' MaxPercent' is null</summary>
		public bool IsMaxPercentNull()
		{
		    return this.IsNull(_parent.MaxPercentColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' MaxPercent' to null value
		/// </summary>
		public void SetMaxPercentNull()
		{
		    this[_parent.MaxPercentColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " OnlyForWithoutDebtPerson "<br/>
		/// In the database this column is mapped to column:  OnlyForWithoutDebtPerson.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Boolean OnlyForWithoutDebtPerson 
		{
	    	// Null reads as false, the same as allowing people who have debt. Check
	    	// IsOnlyForWithoutDebtPersonNull if "unset" has to mean something else.
	    	get { return IsOnlyForWithoutDebtPersonNull() ? (System.Boolean)TypeDefaultValue.GetDefaultValue(typeof(System.Boolean)) : (System.Boolean)this[_parent.OnlyForWithoutDebtPersonColumn]; }
    		set { this[_parent.OnlyForWithoutDebtPersonColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' OnlyForWithoutDebtPerson' is null</summary>
		public bool IsOnlyForWithoutDebtPersonNull()
		{
		    return this.IsNull(_parent.OnlyForWithoutDebtPersonColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' OnlyForWithoutDebtPerson' to null value
		/// </summary>
		public void SetOnlyForWithoutDebtPersonNull()
		{
		    this[_parent.OnlyForWithoutDebtPersonColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " InsertDate "<br/>
		/// In the database this column is mapped to column:  InsertDate.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.String InsertDate 
		{
	    	// The insert date is held as a string, not a DateTime. Ordering or comparing rows by
	    	// this column is textual, and the row does not check the format.
	    	get { return IsInsertDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.InsertDateColumn]; }
    		set { this[_parent.InsertDateColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' InsertDate' is null</summary>
		public bool IsInsertDateNull()
		{
		    return this.IsNull(_parent.InsertDateColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' InsertDate' to null value
		/// </summary>
		public void SetInsertDateNull()
		{
		    this[_parent.InsertDateColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " InsertPersonId "<br/>
		/// In the database this column is mapped to column:  InsertPersonId.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int32 InsertPersonId 
		{
	    	// Null reads as 0, so a missing inserting-person id looks like person id 0.
	    	get { return IsInsertPersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.InsertPersonIdColumn]; }
    		set { this[_parent.InsertPersonIdColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' InsertPersonId' is null</summary>
		public bool IsInsertPersonIdNull()
		{
		    return this.IsNull(_parent.InsertPersonIdColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' InsertPersonId' to null value
		/// </summary>
		public void SetInsertPersonIdNull()
		{
		    this[_parent.InsertPersonIdColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " UpdateDate "<br/>
		/// In the database this column is mapped to column:  UpdateDate.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.String UpdateDate 
		{
	    	// Held as a string, like InsertDate. Comparisons are textual, and null reads as a null
	    	// reference.
	    	get { return IsUpdateDateNull() ? (System.String)TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.UpdateDateColumn]; }
    		set { this[_parent.UpdateDateColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' UpdateDate' is null</summary>
		public bool IsUpdateDateNull()
		{
		    return this.IsNull(_parent.UpdateDateColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' UpdateDate' to null value
		/// </summary>
		public void SetUpdateDateNull()
		{
		    this[_parent.UpdateDateColumn] = System.Convert.DBNull;
		}
	
		/// <summary> Gets / sets value of the ColumnName " UpdatePersonId "<br/>
		/// In the database this column is mapped to column:  UpdatePersonId.<br/>
		/// Binary data is a typed array instead of a Byte[] array. This is required as TypedView supports untyped columns!
		/// </summary>
		public System.Int32 UpdatePersonId 
		{
	    	// Null reads as 0. A row never updated cannot be told from one updated by id 0 without
	    	// IsUpdatePersonIdNull.
	    	get { return IsUpdatePersonIdNull() ? (System.Int32)TypeDefaultValue.GetDefaultValue(typeof(System.Int32)) : (System.Int32)this[_parent.UpdatePersonIdColumn]; }
    		set { this[_parent.UpdatePersonIdColumn] = value; }
		}

		/// <summary>Checks if the value of the database row for column ' UpdatePersonId' is null</summary>
		public bool IsUpdatePersonIdNull()
		{
		    return this.IsNull(_parent.UpdatePersonIdColumn);
		}
	
		/// <summary>
		/// Sets the value of the database row column ' UpdatePersonId' to null value
		/// </summary>
		public void SetUpdatePersonIdNull()
		{
		    this[_parent.UpdatePersonIdColumn] = System.Convert.DBNull;
		}
	
		#endregion
	}
}
#pragma warning restore 1591
