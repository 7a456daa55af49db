// Stand-in for the host menu object that the VAT program hands to the transfer (clsNet): it gives
// parameter collections and opens the accounting program's forms, here the handlers registered in
// Forms, recording every request.
using System;
using System.Collections.Generic;
using System.Dynamic;
using System.Linq;

namespace RALNELIA.Framework.CS.Base.Serv_Utility_v3.Classes
{
    /// <summary>One parameter handed to a form.</summary>
    public class ClsNetParameter
    {
        public string Campo { get; set; }
        public object Valore { get; set; }
    }

    /// <summary>
    /// The host menu. GetEmptyCollection and GetClsNetParameter answer both as methods and as
    /// properties (the callers use both forms through dynamic).
    /// </summary>
    public class HostMenu : DynamicObject
    {
        /// <summary>What each form does with its parameters; a form not here cannot be opened.</summary>
        public Dictionary<string, Action<List<ClsNetParameter>>> Forms { get; } = new Dictionary<string, Action<List<ClsNetParameter>>>();

        /// <summary>Requests made: "form|procedure|Campo=Valore;...".</summary>
        public List<string> FormAperti { get; } = new List<string>();

        /// <summary>Times the main window was brought to the front.</summary>
        public int PrimoPiano { get; set; }

        public override bool TryGetMember(GetMemberBinder binder, out object result) => Crea(binder.Name, out result);

        public override bool TryInvokeMember(InvokeMemberBinder binder, object[] args, out object result) => Crea(binder.Name, out result);

        private static bool Crea(string strName, out object result)
        {
            result = strName == "GetEmptyCollection" ? new List<ClsNetParameter>() : strName == "GetClsNetParameter" ? (object)new ClsNetParameter() : null;
            return result != null;
        }

        internal bool ApriForm(string strForm, string strKeyProcedura, IEnumerable<ClsNetParameter> parametri, out string strMsg)
        {
            List<ClsNetParameter> lst = (parametri ?? Enumerable.Empty<ClsNetParameter>()).ToList();
            FormAperti.Add(strForm + "|" + strKeyProcedura + "|" + string.Join(";", lst.Select(p => p.Campo + "=" + p.Valore)));
            strMsg = Forms.ContainsKey(strForm) ? "" : "Form " + strForm + " non disponibile";
            if (strMsg != "") return false;
            Forms[strForm](lst);
            return true;
        }
    }
}
