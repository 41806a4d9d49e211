using System;
using System.Collections.Generic;
using System.Data;
using System.Runtime.Serialization;

using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>Custom Resultset fields object, used by Typed Lists, Typed Tables and Typed Views.</summary>
	[Serializable]
	public class ResultsetFields : EntityFields2, ISerializable
	{
		/// <summary>Initializes a new instance of the <see cref="ResultsetFields"/> class.</summary>
		/// <param name="amountFields">The amount fields.</param>
		public ResultsetFields(int amountFields) : base(amountFields, InheritanceInfoProviderSingleton.GetInstance(), (Dictionary<string, int>)null)
		{
		}
		
		/// <summary>Initializes a new instance of the<see cref="ResultsetFields"/> class for deserialization purposes.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The streaming context.</param>
		protected ResultsetFields(SerializationInfo info, StreamingContext context) : base(info.GetInt32("_amountFields"), InheritanceInfoProviderSingleton.GetInstance(), (Dictionary<string, int>)null)
		{
			// Restores the fields in the order GetObjectData wrote them, so index i maps back to
			// the same field.
			List<IEntityField2> fieldsToLoad = (List<IEntityField2>)info.GetValue("_fields", typeof(List<IEntityField2>));
			// The base constructor already sized the object to _amountFields; the loop relies on
			// the stored list having that many entries.
			for(int i = 0; i < fieldsToLoad.Count; i++)
			{
				this[i] = fieldsToLoad[i];
			}
		}

		/// <summary>Implementation of the GetObjectData function which is part of the ISerializable interface.</summary>
		/// <param name="info">The serialization info.</param>
		/// <param name="context">The context.</param>
		public virtual void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			// the GetObjectData is actually called by a formatter, however, to support GetObjectData in a base class - derived class
			// scenario, this method can also be called by a derived class. 
			info.AddValue("_amountFields", base.Count);
			// The list is presized to Count, because every field is copied in index order.
			List<IEntityField2> fieldsToSerialize = new List<IEntityField2>(base.Count);
			for(int i = 0; i < base.Count; i++)
			{
				fieldsToSerialize.Add(base[i]);
			}
			// The list is written under the name the deserialization constructor reads; both names
			// must change together.
			info.AddValue("_fields", fieldsToSerialize, typeof(List<IEntityField2>));
		}
	}
}
