// Stand-in for CLEREGSRE, the entity of the retail register of the program that loads the 015/019 customisation
// (that program can't be had): the receipt's header (TESTA) and rows (CORPO), the members that CLFREGSRE overrides,
// called where a register calls them, and those that it uses.
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using Microsoft.VisualBasic;

namespace SytaVan
{
    /// <summary>
    /// The retail register's entity: a receipt whose rows get an article (with its price from the price list),
    /// a quantity, discounts and their values; closing it builds the document's rows through oCleBoll and writes
    /// the cash-register file. Options of the program Bsregsre/Opzioni (per operator): Causale, Magazzino, Listino.
    /// </summary>
    public class CLEREGSRE : CLERECORE
    {
        public CLD__BASE oCldGsre;
        public CLEVEBOLL oCleBoll;
        public DataTable dttEt;
        public DataTable dttEc;
        /// <summary>The cash register: the company's first row of TABREGI.</summary>
        public DataTable dttRegistratore;
        /// <summary>The modes of the rows being entered: goods given back (Reso), faulty goods given back (Difetto).</summary>
        public bool bReso;
        public bool bDifetto;
        /// <summary>After an article has been entered, the Reso and Difetto modes end.</summary>
        public bool bAnnullaResoDifetto = true;
        public bool bInCalcoloPromo;
        public bool bInValidazArtico;
        /// <summary>The sizes-and-colours module comes with the licence, which here is none.</summary>
        public bool bModTCO;
        public bool bVenditaGiftCardSarema;
        public bool bCambioOperatoreAncheSuRighe;
        public string strOperatore = "";
        public string strTipo = "";
        public double dMoltiplicatoreScontiTestata = 1;

        private static readonly string[] ColonneTesto = {
            "codditt", "ec_tipork", "ec_serie", "ec_codart", "ec_descr", "ec_desint", "ec_unmis", "ec_ump", "ec_umprz", "ec_note",
            "ec_stasino", "ec_flstat", "ec_ricimp", "ec_ortipo", "ec_orserie", "ec_salcon", "ec_actipo", "ec_acserie", "ec_matric",
            "ec_nmatric", "ec_lotto", "ec_flkit", "ec_flprznet", "ec_tiporiga", "ec_flprzmod", "ec_flsc1mod", "ec_flsc2mod",
            "ec_flsc3mod", "ec_flsc4mod", "ec_flsc5mod", "ec_flsc6mod", "ec_flprov1mod", "ec_flprov2mod", "ec_tctaglia", "ec_ubicaz",
            "ec_codnomc", "ec_proorig", "ec_opnome", "ec_codclie", "xxo_reso", "xxo_gift" };
        private static readonly string[] ColonneData = { "ec_datcons", "ec_datini", "ec_datfin", "ec_ultagg" };
        private static readonly string[] ColonneNumero = {
            "ec_anno", "ec_numdoc", "ec_riga", "ec_magaz", "ec_magaz2", "ec_causale", "ec_causale2", "ec_colli", "ec_quant", "ec_prezzo",
            "ec_preziva", "ec_prelist", "ec_scont1", "ec_scont2", "ec_scont3", "ec_scont4", "ec_scont5", "ec_scont6", "ec_scontp",
            "ec_scontv", "ec_codiva", "ec_controp", "ec_provv", "ec_provv2", "ec_vprovv", "ec_vprovv2", "ec_oranno", "ec_ornum",
            "ec_orriga", "ec_massakg", "ec_massaum2", "ec_valstat", "ec_percvst", "ec_codcfam", "ec_commeca", "ec_subcommeca",
            "ec_valore", "ec_qtadisimp", "ec_coldisimp", "ec_valdisimp", "ec_acanno", "ec_acnum", "ec_contocontr", "ec_codcena",
            "ec_misura1", "ec_misura2", "ec_misura3", "ec_perqta", "ec_ktriga", "ec_qtap", "ec_przp", "ec_przpiva", "ec_fase",
            "ec_codtpro", "ec_tcindtagl", "ec_coddivi", "ec_codrepc", "ec_codrepr1", "ec_codrepr2", "ec_codrepr3", "ec_codrepr4",
            "ec_codrepr5", "ec_codrepr6", "ec_codrepr1out", "ec_codrepr2out", "ec_codrepr3out", "ec_codrepr4out", "ec_codrepr5out",
            "ec_codrepr6out", "ec_scpercdiff", "ec_prov1percdiff", "ec_prov2percdiff", "ec_hhprznet", "ec_hhprznetiva", "ec_hhscoeff",
            "ec_hhscopv", "xxo_listpromo" };
        /// <summary>The columns whose change gives the row's values again (SettaValoriRiga).</summary>
        private static readonly string[] ColonneValori = {
            "ec_quant", "ec_preziva", "ec_scont1", "ec_scont2", "ec_scont3", "ec_scont4", "ec_scont5", "ec_scont6", "ec_scontp", "ec_scontv" };

        public override bool Init(ref CLE__APP App, ref INT__SCRIPT oScriptEngine, ref object oCleLbmenu, string strTabella, bool bRemoting, string strRemoteServer, string strRemotePort)
        {
            if (!base.Init(ref App, ref oScriptEngine, ref oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)) return false;
            oCldGsre = ocldBase;
            object oBoll = null;
            string strErr = "";
            object oMe = this;
            if (!CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BEREGSRE", "BEVEBOLL", ref oBoll, ref strErr, bRemoting))
                throw new NTSException(oApp.Tr(ref oMe, 0, "ERRORE in fase di creazione Entity:\r\n|" + strErr + "|"));
            oCleBoll = (CLEVEBOLL)oBoll;
            object oComm = oCleComm;
            return oCleBoll.Init(ref oApp, ref oScript, ref oComm, "", bRemoting, strRemoteServer, strRemotePort);
        }

        /// <summary>Opens a new receipt of the company (TESTA and CORPO in ds) on its cash register.</summary>
        public override bool Apri(string strDitta, ref DataSet ds)
        {
            strDittaCorrente = strDitta;
            DataSet dsReg = null;
            oCldGsre.OpenRecordset("SELECT * FROM tabregi WHERE codditt = @ditta ORDER BY tb_codregi LIMIT 1", CLE__APP.DBTIPO.DBAZI, "TABREGI", ref dsReg,
                                   new Dictionary<string, object> { { "@ditta", strDitta } });
            dttRegistratore = dsReg.Tables["TABREGI"];
            ds = new DataSet();
            dttEt = ds.Tables.Add("TESTA");
            dttEt.Columns.Add("codditt", typeof(string));
            dttEt.Columns.Add("et_tipork", typeof(string));
            dttEt.Columns.Add("et_anno", typeof(int));
            dttEt.Columns.Add("et_serie", typeof(string));
            dttEt.Columns.Add("et_numcom", typeof(int));
            dttEt.Columns.Add("et_causale", typeof(int));
            dttEt.Columns.Add("et_magaz", typeof(int));
            dttEc = ds.Tables.Add("CORPO");
            foreach (string c in ColonneTesto) dttEc.Columns.Add(c, typeof(string)).DefaultValue = "";
            foreach (string c in ColonneData) dttEc.Columns.Add(c, typeof(DateTime));
            foreach (string c in ColonneNumero) dttEc.Columns.Add(c, typeof(decimal)).DefaultValue = 0m;
            dttEc.Columns["codditt"].DefaultValue = strDitta;
            dttEc.Columns["ec_perqta"].DefaultValue = 1m;
            dttEc.Columns["xxo_gift"].DefaultValue = "N";
            dttEc.ColumnChanged += CorpoColumnChanged;
            NuovoScontrino(1);
            dsShared = ds;
            return true;
        }

        /// <summary>Empties the receipt and gives it number nNumero, with the operator's causal and warehouse.</summary>
        private void NuovoScontrino(int nNumero)
        {
            dttEc.Clear();
            dttEt.Clear();
            dttEt.Rows.Add(strDittaCorrente, "S", DateTime.Today.Year, " ", nNumero, Opzione("Causale", "1"), Opzione("Magazzino", "1"));
            dsShared?.AcceptChanges();
        }

        private int Opzione(string strNome, string strDefault)
        {
            return CLN__STD.NTSCInt(Conversion.Val(oCldGsre.GetSettingBusDitt(strDittaCorrente, "Bsregsre", "Opzioni", oApp.User.Nome, strNome, strDefault, " ", strDefault)));
        }

        /// <summary>
        /// An article entering a row that had none makes it a new row of the receipt; an article refused (AfterColUpdate_CORPO_ec_codart
        /// False) gives the row back the one it had; a changed quantity, price or discount gives its values again.
        /// </summary>
        private void CorpoColumnChanged(object sender, DataColumnChangeEventArgs e)
        {
            if (bInValidazArtico) return;
            if (e.Column.ColumnName == "ec_codart")
            {
                if (CLN__STD.NTSCStr(e.ProposedValue).Trim() == "") return;
                if (CLN__STD.NTSCInt(e.Row["ec_riga"]) == 0) CorpoOnAddNewRow(sender, e);
                if (!AfterColUpdate_CORPO_ec_codart(sender, e))
                    e.Row["ec_codart"] = e.Row.HasVersion(DataRowVersion.Current) ? e.Row["ec_codart", DataRowVersion.Current] : "";
            }
            else if (ColonneValori.Contains(e.Column.ColumnName))
                SettaValoriRiga(e.Row);
        }

        /// <summary>A new row: its number, the receipt's causal and warehouse, and the mode it is entered in (R Reso, D Difetto).</summary>
        public virtual void CorpoOnAddNewRow(object sender, DataColumnChangeEventArgs e)
        {
            e.Row["ec_riga"] = dttEc.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).Select(r => CLN__STD.NTSCInt(r["ec_riga"])).DefaultIfEmpty(0).Max() + 1;
            e.Row["ec_causale"] = dttEt.Rows[0]["et_causale"];
            e.Row["ec_magaz"] = dttEt.Rows[0]["et_magaz"];
            e.Row["xxo_reso"] = bReso ? "R" : bDifetto ? "D" : "";
        }

        /// <summary>
        /// The article entered in a row: its description, unit, VAT code and list price, one piece (given back in
        /// the Reso and Difetto modes, which then end). False, after telling why, when there is no such article.
        /// </summary>
        public virtual bool AfterColUpdate_CORPO_ec_codart(object sender, DataColumnChangeEventArgs e)
        {
            string strErr = "";
            DataTable dttArt = new DataTable();
            if (!ValidaCodiceArticolo(CLN__STD.NTSCStr(e.ProposedValue).Trim(), ref strErr, ref dttArt))
            {
                NTSEventArgs eErr = new NTSEventArgs("", strErr);
                ThrowRemoteEvent(ref eErr);
                return false;
            }
            bInValidazArtico = true;
            try
            {
                DataRow dtrArt = dttArt.Rows[0];
                e.Row["ec_descr"] = dtrArt["ar_descr"];
                e.Row["ec_unmis"] = dtrArt["ar_unmis"];
                e.Row["ec_codiva"] = dtrArt["ar_codiva"];
                decimal dPrezzo = PrezzoListino(CLN__STD.NTSCStr(dtrArt["ar_codart"]));
                e.Row["ec_prelist"] = dPrezzo;
                e.Row["ec_preziva"] = dPrezzo;
                string strReso = CLN__STD.NTSCStr(e.Row["xxo_reso"]);
                e.Row["ec_quant"] = strReso == "R" || strReso == "D" ? -1 : 1;
            }
            finally
            {
                bInValidazArtico = false;
            }
            SettaValoriRiga(e.Row);
            if (bAnnullaResoDifetto && (bReso || bDifetto))
            {
                NTSEventArgs eAnnul = new NTSEventArgs("ANNULRESO", "");
                ThrowRemoteEvent(ref eAnnul);
            }
            return true;
        }

        /// <summary>The article's price (VAT included) in the operator's price list (LISTINI); 0 where it has none.</summary>
        private decimal PrezzoListino(string strCodart)
        {
            DataSet ds = null;
            oCldGsre.OpenRecordset("SELECT lc_prezzo FROM listini WHERE codditt = @ditta AND lc_codart = @codart AND lc_listino = @listino", CLE__APP.DBTIPO.DBAZI, "LISTINI", ref ds,
                                   new Dictionary<string, object> { { "@ditta", strDittaCorrente }, { "@codart", strCodart }, { "@listino", Opzione("Listino", "1") } });
            DataTable dtt = ds.Tables["LISTINI"];
            return dtt.Rows.Count == 0 ? 0m : CLN__STD.NTSCDec(dtt.Rows[0]["lc_prezzo"]);
        }

        /// <summary>The row's values: its price without VAT from the price with VAT.</summary>
        public virtual void SettaValoriRiga(DataRow dtrEC)
        {
            decimal dPerqta = 0;
            dtrEC["ec_prezzo"] = ScorporaIva(CLN__STD.NTSCDec(dtrEC["ec_preziva"]), CLN__STD.NTSCInt(dtrEC["ec_codiva"]), ref dPerqta);
        }

        /// <summary>A price with VAT without its VAT (at the rate of VAT code nCodiva), to the decimals of the amounts; dPerqta is not used here.</summary>
        public virtual decimal ScorporaIva(decimal dPrezzo, int nCodiva, ref decimal dPerqta)
        {
            DataRow dtrIva = GetTabcivaRow(nCodiva);
            decimal dAliquota = dtrIva == null ? 0m : CLN__STD.NTSCDec(dtrIva["tb_aliq"]);
            return CLN__STD.ArrDbl(dPrezzo * 100 / (100 + dAliquota), oCldCore.TrovaNdec(0));
        }

        /// <summary>The row of VAT code nCodiva in TABCIVA; null where there is none.</summary>
        public virtual DataRow GetTabcivaRow(int nCodiva)
        {
            string strDescr = "";
            DataTable dtt = null;
            if (!oCldGsre.ValCodiceDb(nCodiva.ToString(), strDittaCorrente, "TABCIVA", "N", ref strDescr, ref dtt, "", "", "")) return null;
            return dtt.Rows[0];
        }

        /// <summary>Whether the article exists: True with its row in dtt; False with the reason in strErr.</summary>
        public virtual bool ValidaCodiceArticolo(string strCodart, ref string strErr, ref DataTable dtt)
        {
            string strDescr = "";
            if (!oCldGsre.ValCodiceDb(strCodart, strDittaCorrente, "ARTICO", "S", ref strDescr, ref dtt, "", "", ""))
            {
                strErr = strDescr;
                return false;
            }
            return true;
        }

        /// <summary>The colour of a cell of the receipt's rows; Color.Transparent leaves the grid's own.</summary>
        public virtual Color ImpostaColoreCella(DataRow dtrEc, string strColonna)
        {
            return Color.Transparent;
        }

        /// <summary>
        /// Saves the receipt's row dtr (at position nRow): a new row joins the receipt; a row without an article, or
        /// one to delete (bDelete), goes.
        /// </summary>
        public virtual bool RecordSalva(int nRow, bool bDelete, ref DataRow dtr)
        {
            if (dtr == null) return true;
            bool bVia = bDelete || CLN__STD.NTSCStr(dtr["ec_codart"]).Trim() == "";
            if (dtr.RowState == DataRowState.Detached)
            {
                DataRow dtrNuova = dtr;
                DataRowView drvNuova = dttEc.DefaultView.Cast<DataRowView>().FirstOrDefault(v => v.Row == dtrNuova);
                if (drvNuova == null) return true;
                if (bVia) drvNuova.CancelEdit(); else drvNuova.EndEdit();
            }
            else if (bVia)
                dtr.Delete();
            else
                dtr.EndEdit();
            return true;
        }

        private DataRow[] RigheScontrino()
        {
            return dttEc.Select("ec_codart <> ''", "ec_riga");
        }

        /// <summary>
        /// Closes the receipt: the document's rows are built through oCleBoll, the cash-register file is written,
        /// and the next receipt opens. False, after telling why, when the receipt has no rows.
        /// </summary>
        public virtual bool ChiudiScontrino()
        {
            object oMe = this;
            if (RigheScontrino().Length == 0)
            {
                NTSEventArgs eErr = new NTSEventArgs("", oApp.Tr(ref oMe, 0, "Lo scontrino non ha righe"));
                ThrowRemoteEvent(ref eErr);
                return false;
            }
            if (!GeneraDocumento()) return false;
            if (!GeneraFileSarema()) return false;
            NuovoScontrino(CLN__STD.NTSCInt(dttEt.Rows[0]["et_numcom"]) + 1);
            return true;
        }

        /// <summary>The receipt's document: each row of the receipt added to oCleBoll's rows (GeneraDocumento_AggiungiRigaCorpo).</summary>
        public virtual bool GeneraDocumento()
        {
            oCleBoll.dttEC = dttEc.Clone();
            oCleBoll.dttMOVMATR = new DataTable("MOVMATR");
            foreach (string c in new[] { "mma_tipork", "mma_serie", "mma_matric", "mma_note" }) oCleBoll.dttMOVMATR.Columns.Add(c, typeof(string));
            foreach (string c in new[] { "mma_numdoc", "mma_anno", "mma_riga", "mma_rigaa", "mma_quant" }) oCleBoll.dttMOVMATR.Columns.Add(c, typeof(decimal));
            DataTable dttPrev = new DataTable("PREV");
            dttPrev.Columns.Add("anno", typeof(int));
            dttPrev.Columns.Add("serie", typeof(string));
            dttPrev.Columns.Add("num", typeof(int));
            DataTable dttECTC = new DataTable("ECTC");
            DataTable dttStruct = dttEc.Clone();
            DataRow[] righe = RigheScontrino();
            for (int i = 0; i < righe.Length; i++)
                if (!GeneraDocumento_AggiungiRigaCorpo(righe[i], i, true, oCleBoll.dttEC, dttPrev, dttECTC, oCleBoll.dttMOVMATR, dttStruct)) return false;
            return true;
        }

        /// <summary>Adds the receipt's row dtrEc (the i-th) to the document's rows dttEcTmp (bDocu: a document rather than an order).</summary>
        public virtual bool GeneraDocumento_AggiungiRigaCorpo(DataRow dtrEc, int i, bool bDocu, DataTable dttEcTmp, DataTable dttPrev, DataTable dttECTC, DataTable dttMovMatr, DataTable dttStruct)
        {
            DataRow dtrEcTmp = dttEcTmp.NewRow();
            foreach (DataColumn c in dttEcTmp.Columns)
                if (dtrEc.Table.Columns.Contains(c.ColumnName)) dtrEcTmp[c] = ColonnaElaborata(dtrEc, c.ColumnName, i, ref dttStruct);
            dttEcTmp.Rows.Add(dtrEcTmp);
            return true;
        }

        /// <summary>The value that column strColonna of the receipt's row dtrEc gives the document.</summary>
        public virtual object ColonnaElaborata(DataRow dtrEc, string strColonna, int i, ref DataTable dttStruct)
        {
            return dtrEc[strColonna];
        }

        /// <summary>
        /// The cash-register file (TABREGI: tb_nomefile, in the program's Asc folder unless it names a folder): a
        /// line for each article (GeneraFileSarema_ScriviArticolo) and the non-fiscal receipt that follows.
        /// </summary>
        public virtual bool GeneraFileSarema()
        {
            object oMe = this;
            if (dttRegistratore.Rows.Count == 0) throw new NTSException(oApp.Tr(ref oMe, 0, "Nessun registratore di cassa in TABREGI"));
            DataRow dtrReg = dttRegistratore.Rows[0];
            int nMaxCharDesArt = CLN__STD.NTSCInt(dtrReg["tb_maxchardes"]);
            StreamWriter w1 = new StreamWriter(Path.Combine(oApp.AscDir, CLN__STD.NTSCStr(dtrReg["tb_nomefile"]).Trim()), false);
            try
            {
                foreach (DataRow dtrT in RigheScontrino())
                {
                    bool bNetto = dMoltiplicatoreScontiTestata != 1 || CLN__STD.NTSCDec(dtrT["ec_scontv"]) != 0
                                  || new[] { "ec_scont1", "ec_scont2", "ec_scont3", "ec_scont4", "ec_scont5", "ec_scont6", "ec_scontp" }.Any(c => CLN__STD.NTSCDec(dtrT[c]) != 0);
                    if (!GeneraFileSarema_ScriviArticolo(dtrT, nMaxCharDesArt, bNetto, Math.Abs(CLN__STD.NTSCDec(dtrT["ec_quant"])), false, ref w1)) return false;
                }
                return GeneraFileSarema_StampaScontrinoNonFiscale(nMaxCharDesArt, w1);
            }
            finally
            {
                w1.Close();
            }
        }

        /// <summary>
        /// The line of an article: its code, price in cents, quantity and description (bEsponiValoreNetto: its net value).
        /// dQuant is the quantity without its sign; a return's row (ec_quant below 0) signs its price itself.
        /// </summary>
        public virtual bool GeneraFileSarema_ScriviArticolo(DataRow dtrT, int nMaxCharDesArt, bool bEsponiValoreNetto, decimal dQuant, bool bNoFisc, ref StreamWriter w1)
        {
            decimal dPrezzo = bNoFisc ? 0 : CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_preziva"]) * (CLN__STD.NTSCDec(dtrT["ec_quant"]) < 0 ? -100 : 100), 0);
            w1.WriteLine("PLUD,CODE[" + CLN__STD.NTSCStr(dtrT["ec_codart"]).PadRight(18).Substring(0, 18) + "],P" + dPrezzo + ",q" + CLN__STD.CDblSQL(dQuant)
                         + ",:" + CLN__STD.NTSCStr(dtrT["ec_descr"]).PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
            return true;
        }

        /// <summary>The non-fiscal receipt after the articles; the register prints none of its own.</summary>
        public virtual bool GeneraFileSarema_StampaScontrinoNonFiscale(int nMaxCharDesArt, StreamWriter w1)
        {
            return true;
        }

        /// <summary>The name of a kind of receipt (S: Scontrino).</summary>
        public virtual string TrascodificaDocumento(string strTipork)
        {
            return strTipork == "S" ? "Scontrino" : strTipork;
        }
    }
}
