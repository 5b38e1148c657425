/*
 * Adds a "Fallato" mode to the FRMREGSRE form, switched on and off by a button that is looked up
 * by name when the form loads. The mode is stored in the bFallato flag of the CLFREGSRE object
 * held in oCleGsre, and its state is shown by label colours and the button caption. Turning on
 * Fallato first turns off the reso, omaggio and difetto modes, and turning on reso or difetto
 * first turns off Fallato, so Fallato is never active alongside them. The entity event ANNULRESO
 * also turns it off. When the focused grid row changes, the price and discount editors are enabled
 * or disabled, with their Validated handlers detached while the values are refreshed.
 */
using System;
using System.Collections;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using Microsoft.VisualBasic;
using System.Windows.Forms;

using SytaVan;

namespace SytaVan
{
	// FormResoGsre
	public class FROREGSRE : FRMREGSRE
	{
		/// <summary>
		/// Shared by every instance: the constructor adds a weak reference to each new form under a
		/// lock on SyncRoot, so the list itself does not keep closed forms alive.
		/// </summary>
		private static System.Collections.ArrayList __ENCList = new System.Collections.ArrayList();

		/// <summary>
		/// The setter unsubscribes the handler from the previous view before it assigns the new
		/// one, so the handler is never attached twice and a replaced view stops calling this form.
		/// </summary>
		public override NTSGridView grvRighe
		{
			[DebuggerNonUserCode()]
			get
			{
				return base.grvRighe;
			}

			// Synchronized makes the setter lock on the form instance, so two assignments cannot
			// interleave their detach and attach steps.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (base.grvRighe != null)
					base.grvRighe.NTSFocusedRowChanged -= grvRighe_NTSFocusedRowChanged;
				base.grvRighe = value;
				if (base.grvRighe != null)
					base.grvRighe.NTSFocusedRowChanged += grvRighe_NTSFocusedRowChanged;
			}
		}
		/// <summary>
		/// Assign through the cmdFallato property, not this field, so that the Click handler is
		/// wired.
		/// </summary>
		private NTSButton _cmdFallato;

		#region " Codice Generato dalla Finestra di Progettazione Windows Form "

        /// <summary>
        /// Load is bound to FRMREGSRE_Load, which is virtual, so the override below runs, and that
        /// override calls the base load itself.
        /// </summary>
        [DebuggerNonUserCode()]
        public FROREGSRE() : base()
        {
            //inizializzazioni del componente grafico specifiche della form
			Load += FRMREGSRE_Load;

			lock (__ENCList.SyncRoot)
			{
				__ENCList.Add(new WeakReference(this));
			}
		}

		/// <summary>
		/// Same detach-then-attach pattern as grvRighe, here for the button's Click event.
		/// </summary>
		public virtual NTSButton cmdFallato
		{
			[DebuggerNonUserCode()]
			get
			{
				return _cmdFallato;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_cmdFallato != null)
					_cmdFallato.Click -= cmdFallato_Click;
				_cmdFallato = value;
				if (_cmdFallato != null)
					_cmdFallato.Click += cmdFallato_Click;
			}
		}
		#endregion

		#region " Direttive e attributi per la programmazione con il debug attivato "

		/// <summary>
		/// The base load runs first so the form's controls exist before cmdFallato is looked up by
		/// name. Assigning the property wires the Click handler. If no control is found, the cast
		/// gives null, the next line throws, and the handler below logs the error.
		/// </summary>
		public override void FRMREGSRE_Load(object sender, System.EventArgs e)
		{
			string strErrore;
			object oMe = this;

			try
			{

				// esegui il Load della classe FRMREGSRE
				base.FRMREGSRE_Load(sender, e);

				// oggetti di primo livello
                cmdFallato= (NTSButton)this.NTSFindControlByName(this, "cmdFallato");
                cmdFallato.ImageText = oApp.Tr(ref oMe, 129506341369247864, "Fallato");
				cmdFallato.ImagePath = oApp.ChildImageDir + @"\RETAIL_reso.gif";
			}
			catch (Exception ex)
			{
				// Exceptions are passed to GestError and never rethrown, so the form keeps loading
				// even when this setup fails.
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}

		}

		#endregion

		#region " Controlli sulla maschera "

		/// <summary>
		/// Any focused row is saved first. If RecordSalva fails, the method returns and the mode is
		/// left as it was. The toggle then follows bFallato, not the button caption.
		/// </summary>
		public virtual void cmdFallato_Click(object sender, System.EventArgs e)
		{
			string strErrore;
			System.Data.DataRow row;
			object oMe = this;
			try
			{
                if (grvRighe.NTSGetCurrentDataRow() != null)
                {
                    row = grvRighe.NTSGetCurrentDataRow();
                    // The current grid position from dcCorpo tells RecordSalva which row to save.
                    // The row is passed by ref.
                    if (!oCleGsre.RecordSalva(dcCorpo.Position, false, ref row))
                        return;
                    grvRighe.NTSNuovo("");
                }

                // sender is the button that raised Click. AttivaFallato changes that button's
                // caption, while DisattivaFallato always uses cmdFallato.
                if (((CLFREGSRE)oCleGsre).bFallato == true)
                    DisattivaFallato();
                else
                    AttivaFallato((NTSButton)sender);

                edCodart.Focus();


			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}

		}
		/// <summary>
		/// The other modes are cleared before any label changes, so their own settings cannot
		/// overwrite the Fuchsia colours. bFallato is set last: if an exception occurs earlier, the
		/// flag stays false and the method returns false.
		/// </summary>
		public virtual bool AttivaFallato(NTSButton cmdButton)
		{
			bool result = false;
			object oMe = this;
			try
			{

				//disattiva reso, omaggio e difetto
				DisattivaReso();
				DisattivaOmaggio();
				DisattivaDifetto();


				//Cambio il pulsante di fallato in annulla
                lbArticolo.Text = oApp.Tr(ref oMe, 129399866772720580, "Fallato");
				lbArticolo.BackColor = Color.Fuchsia;
				lbQuant.BackColor = Color.Fuchsia;
				lbSconto.BackColor = Color.Fuchsia;
				lbPrezzo.BackColor = Color.Fuchsia;
				lbAbbuono.BackColor = Color.Fuchsia;
                cmdButton.Text = oApp.Tr(ref oMe, 129506341180964204, "Annulla");
				// ImageText is updated only when the Tag of the button's parent is empty or "A".
				// For any other Tag value only Text changes.
				if (CLN__STD.NTSCStr(cmdButton.Parent.Tag) == "" || CLN__STD.NTSCStr(cmdButton.Parent.Tag) == "A")
					cmdButton.ImageText = cmdButton.Text;

				cmdButton.Refresh();

				//flag di fallato
				((CLFREGSRE)oCleGsre).bFallato = true;

				result = true;
			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				string strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
			return result;
		}
		/// <summary>
		/// Restores the LightCyan colours and the "Articolo" caption and clears bFallato. The calls
		/// that activate reso and difetto, the click toggle and ANNULRESO all depend on this
		/// method.
		/// </summary>
		public virtual bool DisattivaFallato()
		{
			bool result = false;
			object oMe = this;
			try
			{

				//ripristino label e colori
                lbArticolo.Text = oApp.Tr(ref oMe, 129399843944278718, "Articolo");
				lbArticolo.BackColor = Color.LightCyan;
				lbQuant.BackColor = Color.LightCyan;
				lbSconto.BackColor = Color.LightCyan;
				lbPrezzo.BackColor = Color.LightCyan;
				lbAbbuono.BackColor = Color.LightCyan;
                cmdFallato.ImageText = oApp.Tr(ref oMe, 129506341369247864, "Fallato");
                cmdFallato.Text = oApp.Tr(ref oMe, 129506341180964204, "Fallato");
				cmdFallato.Refresh();

				//flag di fallato
				((CLFREGSRE)oCleGsre).bFallato = false;

				result = true;
			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				string strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
			return result;
		}

		/// <summary>
		/// Fallato is cleared before the base mode is activated. The result reports only that no
		/// exception escaped, since the base return value is not used.
		/// </summary>
		public override bool AttivaReso(NTSButton cmdButton)
		{
			bool result = false;
			object oMe = this;
			try
			{

				//nascondi label di fallato
				DisattivaFallato();
				base.AttivaReso(cmdButton);

				result = true;
			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				string strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
			return result;
		}
		/// <summary>
		/// Same ordering as AttivaReso: Fallato is cleared before the base difetto handling runs.
		/// </summary>
		public override bool AttivaDifetto(NTSButton cmdButton)
		{
			bool result = false;
			object oMe = this;
			try
			{

				//nascondi label di fallato
				DisattivaFallato();
				base.AttivaDifetto(cmdButton);

				result = true;
			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				string strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}
			return result;
		}

        /// <summary>
        /// rsDati is shared by both LeggiPers reads. Later checks override earlier ones: for
        /// example, with xxo_listpromo 3 the price editors are disabled first, but if xxo_reso is
        /// "R" they are enabled again further down.
        /// </summary>
        public override void grvRighe_NTSFocusedRowChanged(object sender, FocusedRowChangedEventArgs e)
        {
            System.Data.DataTable rsDati = new System.Data.DataTable();
            try
            {
                string strErrore;
                object oMe = this;

                try
                {
                    if (grvRighe.NTSGetCurrentDataRow() != null)
                    {
                        //verifica se attivare o no la possibilità di inserire dei prezzi per xxo_listpromo = 0
                        if (CLN__STD.NTSCInt(grvRighe.NTSGetCurrentDataRow()["xxo_listpromo"]) == 0)
                        {
                            //verifica nel file di configurazione se attivare o no la modifica del prezzo
                            if (this.oCleGsre.LeggiPers("RetailPrezzoEnab", ref rsDati))
                            {
                                // Only Rows[0]["val"] is read. If LeggiPers succeeds with no rows,
                                // the index throws and the catch below logs the error.
                                if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(rsDati.Rows[0]["val"]) == true)
                                {
                                    this.GctlSetVisEnab(ec_prezzo, false);
                                    this.GctlSetVisEnab(ec_preziva, false);
                                    this.GctlSetVisEnab(edPrezzo, false);
                                }
                                else
                                {
                                    ec_prezzo.Enabled = false;
                                    ec_preziva.Enabled = false;
                                    edPrezzo.Enabled = false;
                                }
                            }
                        }
                        else
                        {
                            ec_prezzo.Enabled = false;
                            ec_preziva.Enabled = false;
                            edPrezzo.Enabled = false;
                        }

                        // This second setting is checked whatever the result of the listpromo
                        // branch, and it acts on the row's ec_prezzo being exactly 0.
                        if (this.oCleGsre.LeggiPers("RetailPrezzo0Enab", ref rsDati))
                        {
                            if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(rsDati.Rows[0]["val"]) == true)
                            {
                                if (CLN__STD.NTSCDec(grvRighe.NTSGetCurrentDataRow()["ec_prezzo"]) == 0)
                                {
                                    this.GctlSetVisEnab(ec_prezzo, false);
                                    this.GctlSetVisEnab(ec_preziva, false);
                                    this.GctlSetVisEnab(edPrezzo, false);
                                }
                                else
                                {
                                    ec_prezzo.Enabled = false;
                                    ec_preziva.Enabled = false;
                                    edPrezzo.Enabled = false;
                                }
                            }
                        }

                        //se reso o difetto abilita il prezzo
                        if ((grvRighe.NTSGetCurrentDataRow()["xxo_reso"].ToString() == "R") ||
                            (grvRighe.NTSGetCurrentDataRow()["xxo_reso"].ToString() == "D"))
                        {
                            ec_prezzo.Enabled = true;
                            ec_preziva.Enabled = true;
                            edPrezzo.Enabled = true;
                        }

                        // A row marked "F" gets both discount editors enabled. Its price editors
                        // keep whatever state the checks above left.
                        if (grvRighe.NTSGetCurrentDataRow()["xxo_reso"].ToString() == "F")
                        {
                            ec_scont1.Enabled = true;
                            ec_scont2.Enabled = true;
                        }
                    }

                    // The handlers are detached so that setting Text to "0" and running
                    // AggiornaValoriCampi do not fire validation. The finally block attaches them
                    // again on every exit, including the early return and any exception.
                    edQuant.Validated-=edQuant_Validated;
                    edSconto.Validated-=edSconto_Validated;
                    edPrezzo.Validated-=edPrezzo_Validated;
                    edAbbuono.Validated-=edAbbuono_Validated;

                    // With no CORPO table, or one with no rows, the editors show "0" and the
                    // availability lookup and GrvRighe_RowColChange are skipped.
                    if ((!dsGsre.Tables.Contains("CORPO")) || dsGsre.Tables["CORPO"].Rows.Count == 0)
                    {
                        edQuant.Text = "0";
                        edSconto.Text = "0";
                        edPrezzo.Text = "0";
                        edAbbuono.Text = "0";
                        return;
                    }

                    AggiornaValoriCampi();

                    //se la riga non è un resto disabilita
                    if (grvRighe.NTSGetCurrentDataRow() != null)
                    {
                        // & and | do not short-circuit, so every field is read. The second
                        // alternative implies the first, so the test reduces to ec_codrepr1 > 0
                        // and ec_stasino not "S". For example, codrepr1 2 with stasino "N"
                        // disables the grid, and stasino "S" takes the else branch.
                        if (CLN__STD.NTSCInt(grvRighe.NTSGetCurrentDataRow()["ec_codrepr1"])> 0 &
                            (CLN__STD.NTSCStr(grvRighe.NTSGetCurrentDataRow()["ec_stasino"]) != "S" |
                             (CLN__STD.NTSCStr(grvRighe.NTSGetCurrentDataRow()["ec_stasino"]) != "S") & CLN__STD.NTSCStr(grvRighe.NTSGetCurrentDataRow()["ec_codart"])== "D"))
                            grvRighe.Enabled=false;
                        else
                        {
                            this.GctlSetVisEnab(grvRighe, false);
                        }
                    }
                    else
                    {
                        this.GctlSetVisEnab(grvRighe, false);
                    }

                    //verifica disponibilità dell'articolo
                    if (grvRighe.NTSGetCurrentDataRow() != null)
                        this.LeggiDisponibilitaArticolo(CLN__STD.NTSCStr(grvRighe.GetFocusedRowCellValue(ec_codart)), CLN__STD.NTSCInt(grvRighe.GetFocusedRowCellValue(ec_magaz)), CLN__STD.NTSCInt(grvRighe.GetFocusedRowCellValue(ec_fase)), CLN__STD.NTSCInt(grvRighe.GetFocusedRowCellValue(ec_commeca)), "?");

                    this.GrvRighe_RowColChange();
                }
                catch (Exception ex)
                {
                    Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                    Exception exc = ex;
                    strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
                    Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
                }
            }
            finally
            {
                edQuant.Validated+=edQuant_Validated;
                edSconto.Validated+=edSconto_Validated;
                edPrezzo.Validated+=edPrezzo_Validated;
                edAbbuono.Validated+=edAbbuono_Validated;
            }
        }
		//Event Handlers
		public override void GestisciEventiEntity(object sender, ref NTSEventArgs e)
		{
			// The base handler runs outside the try, so its exceptions are not caught here.
			base.GestisciEventiEntity(sender, ref e);

			string strErrore;
            string strTipo;
			object oMe = this;
			try
			{

                // The length guard keeps Substring from throwing on event names shorter than 9
                // characters.
                if (e.TipoEvento.Length < 9)
                    return;
                // Only the first 9 characters are compared, so any event name starting with
                // "ANNULRESO" matches. Fallato is turned off only if it is currently active.
                strTipo = e.TipoEvento.Substring(0, 9);
				if (strTipo == "ANNULRESO")
					if (((CLFREGSRE)oCleGsre).bFallato == true)
						DisattivaFallato(); //annullamento reso
			}
			catch (Exception ex)
			{
				Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
				Exception exc = ex;
				strErrore = CLN__STD.GestError(exc, ref oMe, "", oApp.InfoError, oApp.ErrorLogFile, true);
				Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
			}

		}

		#endregion

	}
} 
