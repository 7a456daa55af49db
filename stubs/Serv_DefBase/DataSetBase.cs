// Stand-in for the maker's framework Bridator.Framework.Base.Serv_DefBase: the base of the
// typed datasets of parts 002 and 003. Only the members that the project calls.
using System;
using System.Data;
using System.Runtime.Serialization;

namespace Bridator.Framework.Base.Serv_DefBase
{
    [Serializable]
    public class DataSetBase : DataSet
    {
        /// <summary>While true, the row setters store strings in upper case.</summary>
        public bool UcaseString { get; set; } = true;

        public DataSetBase() { }

        /// <summary>Leaves the deserialization to the derived typed dataset.</summary>
        protected DataSetBase(SerializationInfo info, StreamingContext context) { }
    }
}
