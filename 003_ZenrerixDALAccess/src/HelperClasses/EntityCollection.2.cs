using System;
using SD.LLBLGen.Pro.ORMSupportClasses;
using System.Runtime.Serialization;
using Zenrerix.DALAccess.FactoryClasses;
using Zenrerix.DALAccess.EntityClasses;
using Zenrerix.DALAccess;
using Zenrerix.DALAccess.HelperClasses;
namespace Zenrerix.DALAccess.HelperClasses
{ 
	/// <summary>A collection of strong-typed entity objects of type <typeparamref name="TEntity"/>. <br/><br/></summary>
	/// <typeparam name="TEntity">Type of the entity within the collection</typeparam>
	[Serializable]
	public class EntityCollection<TEntity> : EntityCollectionBase2<TEntity>
		where TEntity : EntityBase2, IEntity2
	{
		/// <summary>CTor</summary>
		public EntityCollection() : base()
		{
		}
		
		/// <summary>CTor</summary>
		public EntityCollection(IEntityFactory2 entityFactoryToUse) : base(entityFactoryToUse)
		{
		}

		/// <summary>CTor - deserialization</summary>
		/// <param name="info">SerializationInfo</param>
		/// <param name="context">StreamingContext</param>
		protected EntityCollection(SerializationInfo info, StreamingContext context) : base(info, context)
		{
		}
	}
}
