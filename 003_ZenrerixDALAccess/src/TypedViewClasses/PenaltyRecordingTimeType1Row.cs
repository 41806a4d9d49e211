using System;
using System.Data;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
using Zenrerix.DALAccess.FactoryClasses;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.TypedViewClasses {
	/// <summary>Represents a row of type 'PenaltyRecordingTimeType1'<br/><br/></summary>
	public class PenaltyRecordingTimeType1Row : DataRow	{
		private PenaltyRecordingTimeType1TypedView _parent;

		#region Class Constructor

		/// <summary>Initializes a new instance of the PenaltyRecordingTimeType1Row class.</summary>
		protected internal PenaltyRecordingTimeType1Row(DataRowBuilder rowBuilder) : base(rowBuilder)			
		{
			// Holds only because rows are made by
			// PenaltyRecordingTimeType1TypedView.NewRowFromBuilder; any other table makes this
			// cast throw.
			_parent = (PenaltyRecordingTimeType1TypedView)this.Table;
		}

		#endregion

		#region Class Property Declarations
		/// <summary>Gets or sets the value of the Id field. </summary>
		public System.Byte Id
		{
			// A null Id reads as 0, which a real Byte can also hold; use IsIdNull to tell them
			// apart.
			get { return IsIdNull() ? (System.Byte) TypeDefaultValue.GetDefaultValue(typeof(System.Byte)) : (System.Byte)this[_parent.IdColumn]; }
			set { this[_parent.IdColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the Id field is Null.</summary>
		public bool IsIdNull()
		{
			return IsNull(_parent.IdColumn);
		}
		
		/// <summary>Sets the value of the Id field to Null.</summary>
		public void SetIdNull()
		{
			this[_parent.IdColumn] = System.Convert.DBNull;
		}
		/// <summary>Gets or sets the value of the Title field. </summary>
		public System.String Title
		{
			// A null Title reads as null, the String default, not an empty string.
			get { return IsTitleNull() ? (System.String) TypeDefaultValue.GetDefaultValue(typeof(System.String)) : (System.String)this[_parent.TitleColumn]; }
			set { this[_parent.TitleColumn] = value; }
		}
		
		/// <summary>Determines whether the value of the Title field is Null.</summary>
		public bool IsTitleNull()
		{
			return IsNull(_parent.TitleColumn);
		}
		
		/// <summary>Sets the value of the Title field to Null.</summary>
		public void SetTitleNull()
		{
			this[_parent.TitleColumn] = System.Convert.DBNull;
		}
		#endregion		
		
	}
}
