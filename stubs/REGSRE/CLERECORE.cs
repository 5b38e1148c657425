// Stand-in for CLERECORE, the retail core entity of the register program that loads the 015/019 customisation
// (that program can't be had): its data layer and the personal settings, as the customisation uses them.
using System.Configuration;
using System.Data;

namespace SytaVan
{
    /// <summary>The retail core entity: its data layer (oCldCore) and the program's personal settings.</summary>
    public class CLERECORE : CLE__BASE
    {
        public CLD__BASE oCldCore;

        public override bool Init(ref CLE__APP App, ref INT__SCRIPT oScriptEngine, ref object oCleLbmenu, string strTabella, bool bRemoting, string strRemoteServer, string strRemotePort)
        {
            if (!base.Init(ref App, ref oScriptEngine, ref oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)) return false;
            oCldCore = ocldBase;
            return true;
        }

        /// <summary>The personal setting strNome of the program's configuration file: True with its value in dtt (column val), False where it is not set.</summary>
        public virtual bool LeggiPers(string strNome, ref DataTable dtt)
        {
            string strValore = ConfigurationManager.AppSettings[strNome];
            if (strValore == null) return false;
            dtt = new DataTable("PERS");
            dtt.Columns.Add("val", typeof(string));
            dtt.Rows.Add(strValore);
            return true;
        }
    }
}
