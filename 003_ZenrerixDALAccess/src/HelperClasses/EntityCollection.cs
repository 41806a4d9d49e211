using System;
using SD.LLBLGen.Pro.ORMSupportClasses;


namespace Zenrerix.DALAccess.HelperClasses
{
    /// <summary>
    /// EntityCollection for the Entity []
    /// </summary>
    [Serializable]
    public partial class EntityCollection : EntityCollectionNonGeneric
    {
        /// <summary>CTor</summary>
        public EntityCollection() : base() { }
        /// <summary>CTor</summary>
        /// <param name="entityFactoryToUse">The entity factory to use.</param>
        public EntityCollection(IEntityFactory2 entityFactoryToUse) : base(entityFactoryToUse) { }
        /// <summary>Protected CTor for deserialization</summary>
        /// <param name="info"></param>
        /// <param name="context"></param>
        protected EntityCollection(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context)
            : base(info, context) { }




    }
}
