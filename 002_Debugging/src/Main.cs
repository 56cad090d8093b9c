/*
 * Builds a workflow activity that, once constructed, records itself under the identifier "Main_1"
 * in an object-to-string dictionary.
 */
using System.Activities;
using System.Collections.Generic;

namespace Debugging
{
    public partial class Main : System.Activities.Activity
    {
        public Main()
        {
            // Must run before Init, which adds to this dictionary.
            IdRefDictionary = new Dictionary<object, string>();
            Init(this, "Main_1");
        }

        internal Dictionary<object, string> IdRefDictionary { get; set; }
        private object Init(object node, string idRef)
        {
            // Add throws if the same node is registered twice.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
