using System;
using System.Collections.Generic;
using SD.LLBLGen.Pro.ORMSupportClasses;
using Zenrerix.DALAccess.EntityClasses;

namespace Zenrerix.DALAccess.HelperClasses
{
	/// <summary>
	/// EntityCollection for the Entity []
	/// </summary>
	[Serializable]
	public partial class EntityCollection<TEntity> : EntityCollectionBase2<TEntity>
		where TEntity : EntityBase2, IEntity2
	{
		/// <summary>CTor</summary>
		public EntityCollection() : base((IEntityFactory2)null) { }
		/// <summary>CTor</summary>
		/// <param name="entityFactoryToUse">The entity factory to use.</param>
		public EntityCollection(IEntityFactory2 entityFactoryToUse) : base(entityFactoryToUse) { }
		/// <summary>CTor</summary>
		/// <param name="initialContents">The initial contents.</param>
		public EntityCollection(IEnumerable<TEntity> initialContents) : base(initialContents)  { }
		/// <summary>Protected CTor for deserialization</summary>
		/// <param name="info"></param>
		/// <param name="context"></param>
		protected EntityCollection(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
			: base(info, context) { }




	}
}
