// Stand-in for FRMREGSRE, the form of the retail register of the program that loads the 015/019 customisation
// (that program can't be had): the receipt's rows, the fields of the row being entered, the Reso and Difetto
// modes, the button that the customisation takes (cmdFallato) and the closing of the receipt.
using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace SytaVan
{
    /// <summary>
    /// The retail register: an article typed into edCodart (Enter) goes into a new row of the receipt; the fields
    /// show the current row's quantity, discount, price and rebate and change it; Reso and Difetto switch the mode
    /// of the rows to come; Chiudi closes the receipt. FRMREGSRE_Load runs where the form shown hooks it (FROREGSRE).
    /// </summary>
    public class FRMREGSRE : FRM__CHIL
    {
        public CLEREGSRE oCleGsre;
        public CLE__CLDP oCallParams;
        public DataSet dsGsre;
        public BindingSource dcCorpo = new BindingSource();
        public NTSGrid grdRighe;
        private NTSGridView _grvRighe;
        public NTSGridColumn ec_codart, ec_descr, ec_quant, ec_preziva, ec_prezzo, ec_scont1, ec_scont2, ec_magaz, ec_causale, ec_fase, ec_commeca;
        public NTSLabel lbArticolo, lbQuant, lbSconto, lbPrezzo, lbAbbuono, lbDisponibilita;
        public TextBox edCodart, edQuant, edSconto, edPrezzo, edAbbuono;
        public NTSPanel pnCampi, pnPulsanti;
        public NTSButton cmdReso, cmdDifetto, cmdChiudi;

        public virtual NTSGridView grvRighe
        {
            get { return _grvRighe; }
            set { _grvRighe = value; }
        }

        public virtual bool Init(ref CLE__MENU Menu, ref CLE__CLDP Param, string Ditta = "", CLE__EVNT SharedControls = null)
        {
            oMenu = Menu;
            oApp = oMenu.App;
            oCallParams = Param;
            DittaCorrente = Ditta != "" ? Ditta : oApp.Ditta;
            InitializeComponent();
            object oEntity = null;
            string strErr = "";
            object oMe = this;
            if (!CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNREGSRE", "BEREGSRE", ref oEntity, ref strErr, false))
            {
                oApp.MsgBoxErr(oApp.Tr(ref oMe, 0, "ERRORE in fase di creazione Entity:\r\n|" + strErr + "|"));
                return false;
            }
            oCleGsre = (CLEREGSRE)oEntity;
            oCleGsre.RemoteEvent += GestisciEventiEntity;
            object oCleComm = oMenu.oCleComm;
            return oCleGsre.Init(ref oApp, ref oScript, ref oCleComm, "", false, "", "");
        }

        private void InitializeComponent()
        {
            Text = "Registratore di cassa";
            Size = new Size(900, 520);
            grdRighe = new NTSGrid { Name = "grdRighe", Dock = DockStyle.Fill };
            grvRighe = new NTSGridView { Name = "grvRighe" };
            ec_codart = Colonna("ec_codart", "Articolo", true);
            ec_descr = Colonna("ec_descr", "Descrizione", true);
            ec_quant = Colonna("ec_quant", "Quantità", true);
            ec_preziva = Colonna("ec_preziva", "Prezzo IVA incl.", true);
            ec_prezzo = Colonna("ec_prezzo", "Prezzo", true);
            ec_scont1 = Colonna("ec_scont1", "Sconto 1", true);
            ec_scont2 = Colonna("ec_scont2", "Sconto 2", true);
            Colonna("ec_scontv", "Abbuono", true);
            Colonna("ec_hhprznet", "Netto", true);
            Colonna("ec_hhprznetiva", "Netto IVA incl.", true);
            Colonna("ec_hhscoeff", "Sconto eff.", true);
            Colonna("ec_hhscopv", "Sconto PV", true);
            ec_causale = Colonna("ec_causale", "Causale", true);
            ec_magaz = Colonna("ec_magaz", "Magazzino", true);
            ec_fase = Colonna("ec_fase", "Fase", false);
            ec_commeca = Colonna("ec_commeca", "Commessa", false);
            grdRighe.MainView = grvRighe;

            pnCampi = new NTSPanel { Dock = DockStyle.Top, Height = 56 };
            lbArticolo = Etichetta("Articolo", 5, 150);
            lbQuant = Etichetta("Quantità", 160, 90);
            lbSconto = Etichetta("Sconto", 255, 90);
            lbPrezzo = Etichetta("Prezzo", 350, 90);
            lbAbbuono = Etichetta("Abbuono", 445, 90);
            lbDisponibilita = new NTSLabel { Location = new Point(545, 28), AutoSize = true };
            edCodart = Campo(5, 150);
            edQuant = Campo(160, 90);
            edSconto = Campo(255, 90);
            edPrezzo = Campo(350, 90);
            edAbbuono = Campo(445, 90);
            pnCampi.Controls.Add(lbDisponibilita);
            edCodart.KeyDown += edCodart_KeyDown;
            edQuant.Validated += edQuant_Validated;
            edSconto.Validated += edSconto_Validated;
            edPrezzo.Validated += edPrezzo_Validated;
            edAbbuono.Validated += edAbbuono_Validated;

            pnPulsanti = new NTSPanel { Dock = DockStyle.Right, Width = 130, Tag = "" };
            cmdChiudi = Pulsante("cmdChiudi", "Chiudi scontrino");
            Pulsante("cmdFallato", "Fallato");
            cmdDifetto = Pulsante("cmdDifetto", "Difetto");
            cmdReso = Pulsante("cmdReso", "Reso");
            cmdReso.Click += cmdReso_Click;
            cmdDifetto.Click += cmdDifetto_Click;
            cmdChiudi.Click += cmdChiudi_Click;

            Controls.Add(grdRighe);
            Controls.Add(pnPulsanti);
            Controls.Add(pnCampi);
            RipristinaEtichette();
        }

        private NTSGridColumn Colonna(string strCampo, string strTitolo, bool bVisibile)
        {
            NTSGridColumn col = new NTSGridColumn { Name = strCampo, FieldName = strCampo, Caption = strTitolo, Visible = bVisibile, VisibleIndex = grvRighe.Columns.Count };
            grvRighe.Columns.Add(col);
            return col;
        }

        private NTSLabel Etichetta(string strTesto, int x, int nLargh)
        {
            NTSLabel lb = new NTSLabel { Text = strTesto, Location = new Point(x, 4), Size = new Size(nLargh, 20) };
            pnCampi.Controls.Add(lb);
            return lb;
        }

        private TextBox Campo(int x, int nLargh)
        {
            TextBox ed = new TextBox { Location = new Point(x, 26), Width = nLargh };
            pnCampi.Controls.Add(ed);
            return ed;
        }

        private NTSButton Pulsante(string strNome, string strTesto)
        {
            NTSButton cmd = new NTSButton { Name = strNome, Text = strTesto, Dock = DockStyle.Top, Height = 44 };
            pnPulsanti.Controls.Add(cmd);
            return cmd;
        }

        /// <summary>Opens the receipt and shows its rows, each cell in the colour that the entity gives it.</summary>
        public virtual void FRMREGSRE_Load(object sender, EventArgs e)
        {
            object oMe = this;
            try
            {
                grvRighe.NTSSetParam(ref oMenu, oApp.Tr(ref oMe, 0, "REGISTRATORE DI CASSA"));
                if (!oCleGsre.Apri(DittaCorrente, ref dsGsre)) { Close(); return; }
                dcCorpo.DataSource = dsGsre.Tables["CORPO"];
                grdRighe.DataSource = dcCorpo;
                grdRighe.Table.CellFormatting += grdRighe_CellFormatting;
                AggiornaValoriCampi();
            }
            catch (Exception ex)
            {
                CLN__STD.GestError(ex, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
            }
        }

        private void grdRighe_CellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            Color c = oCleGsre.ImpostaColoreCella(grvRighe.GetDataRow(e.RowIndex), grdRighe.Table.Columns[e.ColumnIndex].DataPropertyName);
            if (c != Color.Transparent && !c.IsEmpty) e.CellStyle.BackColor = c;
        }

        /// <summary>
        /// Enter in edCodart: the article goes into the current row where it has none yet, else into a new row, which joins
        /// the receipt (RecordSalva) only when the entity takes the article and then has the focus.
        /// </summary>
        public virtual void edCodart_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyCode != Keys.Enter || edCodart.Text.Trim() == "") return;
            e.SuppressKeyPress = true;
            object oMe = this;
            try
            {
                DataRow dtr = grvRighe.NTSGetCurrentDataRow();
                DataRowView drvNuova = null;
                if (dtr == null || CLN__STD.NTSCStr(dtr["ec_codart"]).Trim() != "")
                {
                    drvNuova = (DataRowView)dcCorpo.AddNew();
                    dtr = drvNuova.Row;
                }
                dtr["ec_codart"] = edCodart.Text.Trim();
                if (!oCleGsre.RecordSalva(dcCorpo.Position, false, ref dtr)) return;
                if (drvNuova != null) grvRighe.FocusedRowHandle = dcCorpo.IndexOf(drvNuova);
                edCodart.Text = "";
                AggiornaValoriCampi();
                grvRighe.RefreshData();
                edCodart.Focus();
            }
            catch (Exception ex)
            {
                CLN__STD.GestError(ex, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
            }
        }

        public virtual void edQuant_Validated(object sender, EventArgs e) { ScriviCampo("ec_quant", edQuant); }
        public virtual void edSconto_Validated(object sender, EventArgs e) { ScriviCampo("ec_scont1", edSconto); }
        public virtual void edPrezzo_Validated(object sender, EventArgs e) { ScriviCampo("ec_preziva", edPrezzo); }
        public virtual void edAbbuono_Validated(object sender, EventArgs e) { ScriviCampo("ec_scontv", edAbbuono); }

        /// <summary>The value of a field into column strCampo of the current row.</summary>
        private void ScriviCampo(string strCampo, TextBox ed)
        {
            object oMe = this;
            try
            {
                DataRow dtr = grvRighe.NTSGetCurrentDataRow();
                if (dtr == null || CLN__STD.NTSCDec(dtr[strCampo]) == CLN__STD.NTSCDec(ed.Text)) return;
                dtr[strCampo] = CLN__STD.NTSCDec(ed.Text);
                grvRighe.RefreshData();
            }
            catch (Exception ex)
            {
                CLN__STD.GestError(ex, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
            }
        }

        /// <summary>The current row's quantity, discount, price (VAT included) and rebate into the fields.</summary>
        public virtual void AggiornaValoriCampi()
        {
            DataRow dtr = grvRighe.NTSGetCurrentDataRow();
            edQuant.Text = dtr == null ? "0" : CLN__STD.NTSCDec(dtr["ec_quant"]).ToString();
            edSconto.Text = dtr == null ? "0" : CLN__STD.NTSCDec(dtr["ec_scont1"]).ToString();
            edPrezzo.Text = dtr == null ? "0" : CLN__STD.NTSCDec(dtr["ec_preziva"]).ToString();
            edAbbuono.Text = dtr == null ? "0" : CLN__STD.NTSCDec(dtr["ec_scontv"]).ToString();
        }

        /// <summary>Shows the stock of the article in warehouse nMagaz, phase nFase (ARTPRO); the order and the last argument are not used here.</summary>
        public virtual void LeggiDisponibilitaArticolo(string strCodart, int nMagaz, int nFase, int nCommeca, string strTipo)
        {
            lbDisponibilita.Text = "";
            if (strCodart.Trim() == "") return;
            DataSet ds = null;
            oCleGsre.oCldGsre.OpenRecordset("SELECT SUM(ap_esist) AS esist FROM artpro WHERE codditt = @ditta AND ap_codart = @codart AND ap_magaz = @magaz AND ap_fase = @fase",
                                            CLE__APP.DBTIPO.DBAZI, "ARTPRO", ref ds,
                                            new System.Collections.Generic.Dictionary<string, object> { { "@ditta", DittaCorrente }, { "@codart", strCodart }, { "@magaz", nMagaz }, { "@fase", nFase } });
            DataTable dtt = ds.Tables["ARTPRO"];
            object oMe = this;
            lbDisponibilita.Text = oApp.Tr(ref oMe, 0, "Disponibilità: |" + CLN__STD.NTSCDec(dtt.Rows[0]["esist"]).ToString(oApp.FormatQta) + "|");
        }

        /// <summary>After the focus moves in the grid, its rows are drawn again with their colours.</summary>
        public virtual void GrvRighe_RowColChange()
        {
            grdRighe.Table.Invalidate();
        }

        /// <summary>The focus on another row: its values into the fields.</summary>
        public virtual void grvRighe_NTSFocusedRowChanged(object sender, FocusedRowChangedEventArgs e)
        {
            AggiornaValoriCampi();
            GrvRighe_RowColChange();
        }

        private void RipristinaEtichette()
        {
            object oMe = this;
            lbArticolo.Text = oApp.Tr(ref oMe, 0, "Articolo");
            foreach (NTSLabel lb in new[] { lbArticolo, lbQuant, lbSconto, lbPrezzo, lbAbbuono }) lb.BackColor = Color.LightCyan;
        }

        private void ModoEtichette(string strTesto, Color colore)
        {
            object oMe = this;
            lbArticolo.Text = oApp.Tr(ref oMe, 0, strTesto);
            foreach (NTSLabel lb in new[] { lbArticolo, lbQuant, lbSconto, lbPrezzo, lbAbbuono }) lb.BackColor = colore;
        }

        public virtual void cmdReso_Click(object sender, EventArgs e)
        {
            if (oCleGsre.bReso) DisattivaReso(); else AttivaReso(cmdReso);
            edCodart.Focus();
        }

        public virtual void cmdDifetto_Click(object sender, EventArgs e)
        {
            if (oCleGsre.bDifetto) DisattivaDifetto(); else AttivaDifetto(cmdDifetto);
            edCodart.Focus();
        }

        /// <summary>The Reso mode on: the rows to come are goods given back; the button reads Annulla.</summary>
        public virtual bool AttivaReso(NTSButton cmdButton)
        {
            DisattivaDifetto();
            DisattivaOmaggio();
            ModoEtichette("Reso", Color.Red);
            object oMe = this;
            cmdButton.Text = oApp.Tr(ref oMe, 0, "Annulla");
            oCleGsre.bReso = true;
            return true;
        }

        /// <summary>The Difetto mode on: the rows to come are faulty goods given back; the button reads Annulla.</summary>
        public virtual bool AttivaDifetto(NTSButton cmdButton)
        {
            DisattivaReso();
            DisattivaOmaggio();
            ModoEtichette("Difetto", Color.Orange);
            object oMe = this;
            cmdButton.Text = oApp.Tr(ref oMe, 0, "Annulla");
            oCleGsre.bDifetto = true;
            return true;
        }

        public virtual bool DisattivaReso()
        {
            object oMe = this;
            RipristinaEtichette();
            cmdReso.Text = oApp.Tr(ref oMe, 0, "Reso");
            oCleGsre.bReso = false;
            return true;
        }

        public virtual bool DisattivaDifetto()
        {
            object oMe = this;
            RipristinaEtichette();
            cmdDifetto.Text = oApp.Tr(ref oMe, 0, "Difetto");
            oCleGsre.bDifetto = false;
            return true;
        }

        /// <summary>The gift mode off: the labels as they are without a mode (this register has no gift mode of its own).</summary>
        public virtual bool DisattivaOmaggio()
        {
            RipristinaEtichette();
            return true;
        }

        /// <summary>Closes the receipt (the cash-register file is written) and shows the next, empty one.</summary>
        public virtual void cmdChiudi_Click(object sender, EventArgs e)
        {
            object oMe = this;
            try
            {
                ValidaLastControl();
                if (oCleGsre.ChiudiScontrino()) AggiornaValoriCampi();
                edCodart.Focus();
            }
            catch (Exception ex)
            {
                CLN__STD.GestError(ex, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
            }
        }

        /// <summary>What the entity tells; ANNULRESO ends the Reso and Difetto modes.</summary>
        public override void GestisciEventiEntity(object sender, ref NTSEventArgs e)
        {
            base.GestisciEventiEntity(sender, ref e);
            if (e.TipoEvento == "ANNULRESO")
            {
                DisattivaReso();
                DisattivaDifetto();
            }
        }
    }
}
