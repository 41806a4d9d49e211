// Stand-in for the LLBLGen Pro runtime: the DataTable base of the generated typed views.
using System;
using System.Data;
using System.Runtime.Serialization;

namespace SD.LLBLGen.Pro.ORMSupportClasses
{
	public interface ITypedView2
	{
		int Count { get; }
		IEntityFields2 GetFieldsInfo();
	}

	public interface IOwnedDataSerializable
	{
	}

	/// <summary>A typed view: a DataTable whose columns are the view's fields, filled by the adapter.</summary>
	[Serializable]
	public abstract class TypedViewBase<TRow> : DataTable
		where TRow : DataRow
	{
		protected TypedViewBase(string name) : base(name)
		{
		}

		protected TypedViewBase(SerializationInfo info, StreamingContext context) : base(info, context)
		{
		}

		public int Count { get { return Rows.Count; } }

		/// <summary>Builds the columns.</summary>
		protected abstract void InitClass();

		protected virtual void OnInitialized()
		{
		}
	}

	public static class GeneralUtils
	{
		/// <summary>Adds a column for the field; a Nullable type gives a column of its underlying type.</summary>
		public static DataColumn CreateTypedDataTableColumn(string fieldName, string caption, Type dataType, DataColumnCollection columnsToAddTo)
		{
			DataColumn column = columnsToAddTo.Add(fieldName, Nullable.GetUnderlyingType(dataType) ?? dataType);
			column.Caption = caption;
			return column;
		}
	}
}
