// Stand-in for DevExpress (no registry serves it): how the stand-in's editors compare values and read rows of a
// data source (DataTable, DataView, IListSource or IList).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Text;

namespace DevExpress.XtraEditors
{
    internal static class Values
    {
        internal static bool IsNull(object value) { return value == null || value is DBNull; }

        internal static bool IsTrue(object value) { bool b; return value is string ? bool.TryParse((string)value, out b) && b : !IsNull(value) && Convert.ToBoolean(value, CultureInfo.InvariantCulture); }

        /// <summary>The value as a number, when it is one (an enum counts); else null.</summary>
        internal static decimal? ToNumber(object value)
        {
            if (value is Enum) return Convert.ToDecimal(value, CultureInfo.InvariantCulture);
            switch (Type.GetTypeCode(value == null ? null : value.GetType()))
            {
                case TypeCode.Byte: case TypeCode.SByte: case TypeCode.Int16: case TypeCode.UInt16: case TypeCode.Int32:
                case TypeCode.UInt32: case TypeCode.Int64: case TypeCode.UInt64: case TypeCode.Single: case TypeCode.Double:
                case TypeCode.Decimal:
                    return Convert.ToDecimal(value, CultureInfo.InvariantCulture);
                default:
                    return null;
            }
        }

        /// <summary>The value as a decimal: 0 for null or text that is no number.</summary>
        internal static decimal ToDecimal(object value)
        {
            decimal? number = ToNumber(value);
            decimal parsed;
            if (number.HasValue) return number.Value;
            return decimal.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, out parsed) ? parsed : 0m;
        }

        /// <summary>Equal values, where numbers of different types count as equal by value and null equals DBNull.</summary>
        internal static bool Same(object a, object b)
        {
            if (IsNull(a) || IsNull(b)) return IsNull(a) && IsNull(b);
            decimal? x = ToNumber(a), y = ToNumber(b);
            if (x.HasValue && y.HasValue) return x.Value == y.Value;
            return a.Equals(b);
        }

        /// <summary>The rows of a data source.</summary>
        internal static IList Rows(object dataSource)
        {
            var table = dataSource as DataTable;
            if (table != null) return table.DefaultView;
            var source = dataSource as IListSource;
            if (source != null) return source.GetList();
            var list = dataSource as IList;
            if (list != null) return list;
            var items = new ArrayList();
            var enumerable = dataSource as IEnumerable;
            if (enumerable != null && !(dataSource is string)) foreach (object item in enumerable) items.Add(item);
            return items;
        }

        /// <summary>A row's field: a column of a DataRowView or DataRow, or a property of an object.</summary>
        internal static object Field(object row, string member)
        {
            if (row == null || string.IsNullOrEmpty(member)) return null;
            var view = row as DataRowView;
            if (view != null) row = view.Row;
            var dataRow = row as DataRow;
            if (dataRow != null) return dataRow.Table.Columns.Contains(member) ? dataRow[member] : null;
            PropertyDescriptor property = TypeDescriptor.GetProperties(row).Find(member, true);
            return property == null ? null : property.GetValue(row);
        }

        /// <summary>A DataView row filter that keeps the rows with the text in one of the columns ("" for no text).</summary>
        internal static string RowFilter(IEnumerable<DataColumn> columns, string text)
        {
            if (text.Length == 0) return "";
            var escaped = new StringBuilder();
            foreach (char c in text) escaped.Append("*%[]".IndexOf(c) >= 0 ? "[" + c + "]" : c == '\'' ? "''" : c.ToString());
            return string.Join(" OR ", columns.Select(c => "CONVERT([" + c.ColumnName.Replace("]", "\\]") + "], 'System.String') LIKE '%" + escaped + "%'"));
        }
    }
}
