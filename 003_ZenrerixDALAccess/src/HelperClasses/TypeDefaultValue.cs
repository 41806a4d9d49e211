using System;
using SD.LLBLGen.Pro.ORMSupportClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Default value provider object for field value mapping of ADO.NET data</summary>
	[Serializable]
	public class TypeDefaultValue : ITypeDefaultValue
	{
		/// <summary>CTor</summary>
		public TypeDefaultValue()
		{
		}


		/// <summary>Object based implementation which calls the static implementation. It will return the default value for that type.</summary>
		/// <param name="defaultValueType">The type to give the default value for</param>
		/// <returns>The default value</returns>
		public System.Object DefaultValue(System.Type defaultValueType)
		{
			return TypeDefaultValue.GetDefaultValue(defaultValueType);
		}
			

		/// <summary>Gets the default value for the type specified.</summary>
		/// <param name="defaultValueType">The type to give the default value for</param>
		/// <returns>The default value</returns>
		public static System.Object GetDefaultValue(System.Type defaultValueType)
		{
			// Types not handled below, such as an unlisted Object type or Char, fall through and
			// return null.
			object toReturn = null;
			switch(System.Type.GetTypeCode(defaultValueType))
			{
				case TypeCode.String:
					// Strings default to empty rather than null.
					toReturn = string.Empty;
					break;
				case TypeCode.Boolean:
					toReturn = false;
					break;
				case TypeCode.Byte:
					toReturn = (byte)0;
					break;
				case TypeCode.DateTime:
					// DateTime defaults to MinValue, not to the current time.
					toReturn = System.DateTime.MinValue;
					break;
				case TypeCode.Decimal:
					toReturn = (decimal)0.0;
					break;
				case TypeCode.Double:
					toReturn = 0.0;
					break;
				case TypeCode.Int16:
					toReturn = (short)0;
					break;
				case TypeCode.Int32:
					toReturn = (int)0;
					break;
				case TypeCode.Int64:
					toReturn = (long)0;
					break;
				case TypeCode.Object:
					// Types with TypeCode.Object are matched by full name; an unlisted type keeps
					// the null default.
					switch(defaultValueType.UnderlyingSystemType.FullName)
					{
						case "System.Guid":
							toReturn = Guid.Empty;
							break;
						case "System.Byte[]":
							// Byte arrays default to a new empty array on each call, so callers
							// never share one instance.
							toReturn = new Byte[0];
							break;
						case "System.DateTimeOffset":
							toReturn = DateTimeOffset.MinValue;
							break;
						case "System.TimeSpan":
							// TimeSpan defaults to MinValue, not Zero, unlike the numeric types.
							toReturn = System.TimeSpan.MinValue;
							break;
					}
					break;
				case TypeCode.Single:
					toReturn = (float)0.0;
					break;
				case TypeCode.UInt16:
					toReturn = (UInt16)0;
					break;
				case TypeCode.UInt32:
					toReturn = (UInt32)0;
					break;
				case TypeCode.UInt64:
					toReturn = (UInt64)0;
					break;
				case TypeCode.SByte:
					toReturn = (sbyte)0;
					break;
			}
		
			return toReturn;
		}
	}
}
