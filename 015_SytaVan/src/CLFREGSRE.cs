/*
 * Extends CLEREGSRE with handling for "fallato" rows and with extra pricing and output steps. When
 * bFallato is set, each new body row takes a causale and magazzino from per-user settings and is
 * marked with xxo_reso "F". ImpostaColoreCella then paints such rows fuchsia. SettaValoriRiga adds
 * net prices and two discount percentages to each row. GeneraDocumento_AggiungiRigaCorpo copies a
 * body row into the temporary tables used to build a document. The two GeneraFileSarema methods
 * write item lines and a non-fiscal receipt as command lines to a StreamWriter. The methods share
 * inherited state: the header table dttEt (always row 0), the body dttEc, dttRegistratore,
 * dMoltiplicatoreScontiTestata and oApp. Every try/catch reports errors through CLN__STD.GestError
 * in the same way.
 */
using System;
using System.Collections;
using System.Data;
using System.Drawing;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace SytaVan
{
	public class CLFREGSRE : CLEREGSRE
	{
		/// <summary>
		/// Public switch read by CorpoOnAddNewRow and AfterColUpdate_CORPO_ec_codart; when true,
		/// new rows get the fallato causale/magazzino and the "F" marker, and article validation
		/// may raise ANNULRESO.
		/// </summary>
		public bool bFallato;
		#region Register ENC events
		// ENC-CODE: scrivere qui uno statico per le weak reference
		static private System.Collections.ArrayList __ENCList = new System.Collections.ArrayList();
		public CLFREGSRE()
		{
			// The list is static and shared, so each add is serialized on its SyncRoot.
			lock (__ENCList.SyncRoot) // Register this instance
			{
				__ENCList.Add(new System.WeakReference(this));
			}
		}
		#endregion
		/// <summary>
		/// Runs the base handler first so the base defaults are already on the row; this override
		/// then replaces causale and magazzino. That replacement only happens for fallato rows
		/// added outside the promotion calculation.
		/// </summary>
		public override void CorpoOnAddNewRow(object sender, System.Data.DataColumnChangeEventArgs e)
		{
			try
			{
				base.CorpoOnAddNewRow(sender, e);
				// While bInCalcoloPromo is true, rows keep whatever the base handler set, even
				// with bFallato on.
				if (!bInCalcoloPromo)
				{
					if (bFallato == true)
					{
						int nCausale;
						int nMagaz;

                        // The setting is read per company and per user with "0" as default;
                        // Conversion.Val takes the leading number of the text, so blank or
                        // non-numeric text yields 0, which means "not configured".
                        nCausale = CLN__STD.NTSCInt(Conversion.Val(oCldGsre.GetSettingBusDitt(strDittaCorrente, "Bsregsre", "Opzioni", oApp.User.Nome, "CausaleFallato", "0", " ", "0")));
                        nMagaz = CLN__STD.NTSCInt(Conversion.Val(oCldGsre.GetSettingBusDitt(strDittaCorrente, "Bsregsre", "Opzioni", oApp.User.Nome, "MagazzinoFallato", "0", " ", "0")));

                        // A zero setting falls back to the header's et_causale (or et_magaz
                        // below), so dttEt must already hold its row 0 when rows are added.
                        if (nCausale != 0)
                            e.Row["ec_causale"] = nCausale;
                        else
                            e.Row["ec_causale"] = dttEt.Rows[0]["et_causale"];
                        if (nMagaz != 0)
                            e.Row["ec_magaz"] = nMagaz;
                        else
                            e.Row["ec_magaz"] = dttEt.Rows[0]["et_magaz"];

						// This marker is what ImpostaColoreCella checks to colour the row.
						e.Row["xxo_reso"] = "F";
					}
				}
			}
			catch (Exception ex)
			{
				// Shared error pattern: GestError builds the message. If GestErrorCallThrow is
				// true, the message is rethrown as NTSException. Otherwise it is raised as a
				// remote event and the method returns normally.
				ProjectData.SetProjectError(ex);
				Exception exc = ex;

				if (CLN__STD.GestErrorCallThrow())
				{
                    object genoVar = this;
                    throw new NTSException(CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
				}
				else
				{
                    object genoVar = this;
					NTSEventArgs e1 = new NTSEventArgs("", CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
					ThrowRemoteEvent(ref e1);
				}
				// Reached only in the event branch; the throw branch leaves before clearing.
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// Picks a cell colour for a body row. A null row (no document rows) gives Transparent. A
		/// row marked xxo_reso "F" gives Fuchsia for every column, ahead of any base colouring.
		/// Every other row is coloured by the base class.
		/// </summary>
		public override Color ImpostaColoreCella(System.Data.DataRow dtrEc, string strColonna)
		{
			Color ImpostaColoreCellaRet = default(Color);
			try
			{
				//se è null vuol dire che non ci sono righe doc 

				if ((dtrEc == null))
				{
					ImpostaColoreCellaRet = Color.Transparent;
					return ImpostaColoreCellaRet;
				}


				// CompareString with false is a binary comparison, so only an upper-case "F"
				// matches.
				if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["xxo_reso"]), "F", false) == 0))
				{
					ImpostaColoreCellaRet = Color.Fuchsia;
					return ImpostaColoreCellaRet;
				}
				ImpostaColoreCellaRet = base.ImpostaColoreCella(dtrEc, strColonna);

			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception exc = ex;

				if (CLN__STD.GestErrorCallThrow())
				{
					object genoVar = this;
					throw new NTSException(CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
				}
				else
				{
					object genoVar = this;
					NTSEventArgs e1 = new NTSEventArgs("", CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
					ThrowRemoteEvent(ref e1);
				}
				ProjectData.ClearProjectError();
			}

			// If an error is reported as an event, this returns default(Color), which is
			// Color.Empty.
			return ImpostaColoreCellaRet;
		}

		/// <summary>
		/// Adds a step only after the base validation of the article code succeeds; if the base
		/// returns false, nothing here runs and false is returned.
		/// </summary>
		public override bool AfterColUpdate_CORPO_ec_codart(System.Object sender, System.Data.DataColumnChangeEventArgs e)
		{
			if (base.AfterColUpdate_CORPO_ec_codart(sender, e))
			{
				// bInValidazArtico is true only while the ANNULRESO event may be raised, and it is
				// reset before returning true.
				bInValidazArtico = true;
				if (bFallato == true)
				{
					if (bAnnullaResoDifetto == true)
					{
						// ANNULRESO carries an empty message and is raised only when both bFallato
						// and bAnnullaResoDifetto are true.
						NTSEventArgs e1 = new NTSEventArgs("ANNULRESO", "");
						ThrowRemoteEvent(ref e1);
					}
				}
				bInValidazArtico = false;
				return true;
			}
			else
			{
				return false;
			}
		}




		/// <summary>
		/// Calls the base first, then fills ec_hhprznet, ec_hhprznetiva, ec_hhscoeff and ec_hhscoPV
		/// from the row's prices and discounts.
		/// </summary>
		public override void SettaValoriRiga(System.Data.DataRow dtrEC)
		{

			decimal nTmpPrzScIva = 0;
			decimal nPrzScIVA = 0;
			decimal nPerScOfferta = 0;
			decimal dPerqta = 0;


			base.SettaValoriRiga(dtrEC);



			// When either the list price or the price is zero, the four extra fields stay as the
			// base left them.
			if ((CLN__STD.NTSCDec(dtrEC["ec_prelist"]) == 0) || (CLN__STD.NTSCDec(dtrEC["ec_prezzo"]) == 0))
			{

			}
			else
			{
				// Net price without VAT: ec_prezzo times (100 − s)/100 for each of scont1..scont6
				// and scontp. The value discount ec_scontv, with its VAT removed by ScorporaIva
				// for ec_codiva, is then subtracted. The result is rounded to TrovaNdec(0)
				// decimals, multiplied by the header multiplier and rounded again. Example: prezzo
				// 100, scont1 10, scont2 5, others 0, multiplier 1 gives 100 × 0.9 × 0.95 = 85.5.
				dtrEC["ec_hhprznet"] = CLN__STD.ArrDbl(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrEC["ec_prezzo"]) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont1"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont2"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont3"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont4"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont5"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont6"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scontp"])) / 100) - ScorporaIva(CLN__STD.NTSCDec(dtrEC["ec_scontv"]), CLN__STD.NTSCInt(dtrEC["ec_codiva"]), ref dPerqta), oCldCore.TrovaNdec(0)) * (Decimal) dMoltiplicatoreScontiTestata, oCldCore.TrovaNdec(0));
				// Same chain on the VAT-inclusive ec_preziva; here ec_scontv is subtracted as it
				// is, without removing VAT.
				dtrEC["ec_hhprznetiva"] = CLN__STD.ArrDbl(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrEC["ec_preziva"]) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont1"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont2"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont3"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont4"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont5"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scont6"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrEC["ec_scontp"])) / 100) - CLN__STD.NTSCDec(dtrEC["ec_scontv"]), oCldCore.TrovaNdec(0)) * (Decimal) dMoltiplicatoreScontiTestata, oCldCore.TrovaNdec(0));
				nTmpPrzScIva = 0;
				dPerqta = 0;
				// List price with VAT removed, the base for the effective discount; dPerqta is
				// reset first because ScorporaIva receives it by reference.
				nPrzScIVA = ScorporaIva(CLN__STD.NTSCDec(dtrEC["ec_prelist"]),CLN__STD.NTSCInt(dtrEC["ec_codiva"]), ref dPerqta);
				// Effective discount in percent, rounded to one decimal and stored as text.
				// Example: list without VAT 100, ec_hhprznet 85.5 gives (100 − 85.5) / 100 × 100 =
				// 14.5.
				dtrEC["ec_hhscoeff"] = CLN__STD.ArrDbl(((nPrzScIVA - CLN__STD.NTSCDec(dtrEC["ec_hhprznet"])) / nPrzScIVA) * 100, 1).ToString();
				nPerScOfferta = 0;
				// Up to an effective discount of 50, the offer percentage is fixed at 50.
				if (CLN__STD.NTSCDec(dtrEC["ec_hhscoeff"]) <= 50)
				{
					nPerScOfferta = 50;
				}
				else
				{
					// Above 50, tmp = net − (net/2 − net/2 × (0.5 − net/list)), which equals net/2
					// × (1.5 − net/list). Example: list 100, net 40 gives 20 × 1.1 = 22.
					nTmpPrzScIva = CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]) - ((CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]) / 2) - ((CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]) / 2) * (0.5m - (CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]) / nPrzScIVA)))), oCldCore.TrovaNdec(0));
					nPerScOfferta = CLN__STD.ArrDbl((1 - (nTmpPrzScIva / CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]))) * 100, oCldCore.TrovaNdec(0));
					// The value kept is rounded to one decimal: (40 − 22) / 40 × 100 = 45.
					// Ignoring rounding, this equals 25 + 50 × net/list. It meets the fixed 50
					// when the effective discount is exactly 50 and moves toward 25 as that
					// discount nears 100.
					nPerScOfferta = CLN__STD.ArrDbl(((CLN__STD.NTSCDec(dtrEC["ec_hhprznet"]) - nTmpPrzScIva) / CLN__STD.NTSCDec(dtrEC["ec_hhprznet"])) * 100, 1);
				}
				// The column name here is written "ec_hhscoPV"; the row copy below reads
				// "ec_hhscopv".
				dtrEC["ec_hhscoPV"] = nPerScOfferta;
			}
		}

        //Aggiunto parametro (bDocu)
		public override bool GeneraDocumento_AggiungiRigaCorpo(System.Data.DataRow dtrEc, int i, bool bDocu, System.Data.DataTable dttEcTmp, System.Data.DataTable dttPrev, System.Data.DataTable dttECTC, System.Data.DataTable dttMovMatr, System.Data.DataTable dttStruct)
		{
			// Appends one body row to dttEcTmp built from dtrEc through ColonnaElaborata (row
			// index i, structure dttStruct). It may also add linked rows to dttPrev, dttMovMatr
			// and dttECTC. It returns true when done or when the row is skipped.
			bool GeneraDocumento_AggiungiRigaCorpoRet = default(bool);
			System.Data.DataRow dtrEcTmp = null;
			System.Data.DataRow dtrTmpMatr = null;
			System.Data.DataRow dtrTCTmp = null;
			System.Data.DataRow[] DtrTc = null;
			System.DateTime dttTmpDate = default(System.DateTime);
			System.Data.DataTable dttTCTab = new System.Data.DataTable();
			int nF = 0;
			int nR = 0;
			try
			{
				object genoVar = this;
				// A subtotal row has code "D", quantity 0 and the translated "Subtotale"
				// description. All three must match, and such a row is dropped without adding
				// anything.
				if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_codart"]), "D", false) == 0 & CLN__STD.NTSCDec(dtrEc["ec_quant"]) == 0)
								& Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_descr"]), oApp.Tr(ref genoVar, 129409557185005150L, "Subtotale"), false) == 0)
				{
					//scarico le righe di subtotale se trovate
					return true;
				}

				// The new row is always the last one of dttEcTmp; later steps find it again
				// through Rows.Count − 1.
				dttEcTmp.Rows.Add();
				dtrEcTmp = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1];

				dtrEcTmp["codditt"] = ".";
				dtrEcTmp["codditt"] = strDittaCorrente;
				dtrEcTmp["ec_magaz"] = ColonnaElaborata(dtrEc, "ec_magaz", i, ref dttStruct);
				dtrEcTmp["ec_magaz2"] = ColonnaElaborata(dtrEc, "ec_magaz2", i, ref dttStruct);
				// With bDocu, the causali are copied; without it, only the delivery date is
				// copied, and only when dttEc has an ec_datcons column.
				if (bDocu)
				{
					dtrEcTmp["ec_causale"] = ColonnaElaborata(dtrEc, "ec_causale", i, ref dttStruct);
					dtrEcTmp["ec_causale2"] = ColonnaElaborata(dtrEc, "ec_causale2", i, ref dttStruct);
				}
				else
				{
					if (this.dttEc.Columns.Contains("ec_datcons")) dtrEcTmp["ec_datcons"] = ColonnaElaborata(dtrEc, "ec_datcons", i, ref dttStruct);
					
				}
				dtrEcTmp["ec_matric"] = ColonnaElaborata(dtrEc, "ec_matric", i, ref dttStruct);
				dtrEcTmp["ec_codart"] = ColonnaElaborata(dtrEc, "ec_codart", i, ref dttStruct);
				dtrEcTmp["ec_riga"] = ColonnaElaborata(dtrEc, "ec_riga", i, ref dttStruct);
				dtrEcTmp["ec_unmis"] = ColonnaElaborata(dtrEc, "ec_unmis", i, ref dttStruct);
				dtrEcTmp["ec_descr"] = ColonnaElaborata(dtrEc, "ec_descr", i, ref dttStruct);
				dtrEcTmp["ec_colli"] = ColonnaElaborata(dtrEc, "ec_colli", i, ref dttStruct);
				dtrEcTmp["ec_quant"] = ColonnaElaborata(dtrEc, "ec_quant", i, ref dttStruct);
				dtrEcTmp["ec_prezzo"] = ColonnaElaborata(dtrEc, "ec_prezzo", i, ref dttStruct);
				dtrEcTmp["ec_scont1"] = ColonnaElaborata(dtrEc, "ec_scont1", i, ref dttStruct);
				dtrEcTmp["ec_scont2"] = ColonnaElaborata(dtrEc, "ec_scont2", i, ref dttStruct);
				dtrEcTmp["ec_scont3"] = ColonnaElaborata(dtrEc, "ec_scont3", i, ref dttStruct);
				dtrEcTmp["ec_codiva"] = ColonnaElaborata(dtrEc, "ec_codiva", i, ref dttStruct);
				dtrEcTmp["ec_preziva"] = ColonnaElaborata(dtrEc, "ec_preziva", i, ref dttStruct);
				dtrEcTmp["ec_controp"] = ColonnaElaborata(dtrEc, "ec_controp", i, ref dttStruct);
				dtrEcTmp["ec_provv"] = ColonnaElaborata(dtrEc, "ec_provv", i, ref dttStruct);
				// A non-blank ec_flstat takes precedence over ec_ricimp as the source of
				// ec_ricimp.
				if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_flstat"]).Trim(), "", false) == 0))
				{
					dtrEcTmp["ec_ricimp"] = ColonnaElaborata(dtrEc, "ec_ricimp", i, ref dttStruct);
				}
				else
				{
					dtrEcTmp["ec_ricimp"] = ColonnaElaborata(dtrEc, "ec_flstat", i, ref dttStruct);
				}

				// For origin type "Q", the origin year, series and number go into a new dttPrev
				// row instead of onto the body row. Other origin types keep their origin fields on
				// the row, and only when bDocu is true.
				if (Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_ortipo"]), "Q", false) == 0)
				{
					dttPrev.Rows.Add();
					dttPrev.Rows[dttPrev.Rows.Count - 1]["anno"] = ColonnaElaborata(dtrEc, "ec_oranno", i, ref dttStruct);
					dttPrev.Rows[dttPrev.Rows.Count - 1]["serie"] = ColonnaElaborata(dtrEc, "ec_orserie", i, ref dttStruct);
					dttPrev.Rows[dttPrev.Rows.Count - 1]["num"] = ColonnaElaborata(dtrEc, "ec_ornum", i, ref dttStruct);
				}
				else
				{
					if (bDocu)
					{
						if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_ortipo"]), "Q", false) != 0))
						{
							dtrEcTmp["ec_ortipo"] = ColonnaElaborata(dtrEc, "ec_ortipo", i, ref dttStruct);
							dtrEcTmp["ec_oranno"] = ColonnaElaborata(dtrEc, "ec_oranno", i, ref dttStruct);
							dtrEcTmp["ec_orserie"] = ColonnaElaborata(dtrEc, "ec_orserie", i, ref dttStruct);
							dtrEcTmp["ec_ornum"] = ColonnaElaborata(dtrEc, "ec_ornum", i, ref dttStruct);
							dtrEcTmp["ec_orriga"] = ColonnaElaborata(dtrEc, "ec_orriga", i, ref dttStruct);
							dtrEcTmp["ec_salcon"] = ColonnaElaborata(dtrEc, "ec_salcon", i, ref dttStruct);
						}
					}
				}
				dtrEcTmp["ec_stasino"] = ColonnaElaborata(dtrEc, "ec_stasino", i, ref dttStruct);
				dtrEcTmp["ec_prelist"] = ColonnaElaborata(dtrEc, "ec_prelist", i, ref dttStruct);
                // These columns, like ec_percvst and the ec_ac* fields below, are copied only when
                // bDocu is true.
                if (bDocu)
				{
					dtrEcTmp["ec_codnomc"] = ColonnaElaborata(dtrEc, "ec_codnomc", i, ref dttStruct);
					dtrEcTmp["ec_massakg"] = ColonnaElaborata(dtrEc, "ec_massakg", i, ref dttStruct);
					dtrEcTmp["ec_massaum2"] = ColonnaElaborata(dtrEc, "ec_massaum2", i, ref dttStruct);
					dtrEcTmp["ec_valstat"] = ColonnaElaborata(dtrEc, "ec_valstat", i, ref dttStruct);
					dtrEcTmp["ec_proorig"] = ColonnaElaborata(dtrEc, "ec_proorig", i, ref dttStruct);
				}
				dtrEcTmp["ec_provv2"] = ColonnaElaborata(dtrEc, "ec_provv2", i, ref dttStruct);
                if (bDocu) dtrEcTmp["ec_percvst"] = ColonnaElaborata(dtrEc, "ec_percvst", i, ref dttStruct);
				dtrEcTmp["ec_codcfam"] = ColonnaElaborata(dtrEc, "ec_codcfam", i, ref dttStruct);
				dtrEcTmp["ec_commeca"] = ColonnaElaborata(dtrEc, "ec_commeca", i, ref dttStruct);
				dtrEcTmp["ec_subcommeca"] = ColonnaElaborata(dtrEc, "ec_subcommeca", i, ref dttStruct);
				dtrEcTmp["ec_valore"] = ColonnaElaborata(dtrEc, "ec_valore", i, ref dttStruct);
                if (bDocu)
				{
					dtrEcTmp["ec_qtadisimp"] = ColonnaElaborata(dtrEc, "ec_qtadisimp", i, ref dttStruct);
					dtrEcTmp["ec_coldisimp"] = ColonnaElaborata(dtrEc, "ec_coldisimp", i, ref dttStruct);
					dtrEcTmp["ec_valdisimp"] = ColonnaElaborata(dtrEc, "ec_valdisimp", i, ref dttStruct);
					dtrEcTmp["ec_actipo"] = ColonnaElaborata(dtrEc, "ec_actipo", i, ref dttStruct);
					dtrEcTmp["ec_acanno"] = ColonnaElaborata(dtrEc, "ec_acanno", i, ref dttStruct);
					dtrEcTmp["ec_acserie"] = ColonnaElaborata(dtrEc, "ec_acserie", i, ref dttStruct);
					dtrEcTmp["ec_acnum"] = ColonnaElaborata(dtrEc, "ec_acnum", i, ref dttStruct);
				}
				dtrEcTmp["ec_lotto"] = ColonnaElaborata(dtrEc, "ec_lotto", i, ref dttStruct);
				dtrEcTmp["ec_contocontr"] = ColonnaElaborata(dtrEc, "ec_contocontr", i, ref dttStruct);
				dtrEcTmp["ec_codcena"] = ColonnaElaborata(dtrEc, "ec_codcena", i, ref dttStruct);
				dtrEcTmp["ec_desint"] = ColonnaElaborata(dtrEc, "ec_desint", i, ref dttStruct);
				dtrEcTmp["ec_vprovv"] = ColonnaElaborata(dtrEc, "ec_vprovv", i, ref dttStruct);
				dtrEcTmp["ec_vprovv2"] = ColonnaElaborata(dtrEc, "ec_vprovv2", i, ref dttStruct);
				dtrEcTmp["ec_ump"] = ColonnaElaborata(dtrEc, "ec_ump", i, ref dttStruct);
				dtrEcTmp["ec_note"] = ColonnaElaborata(dtrEc, "ec_note", i, ref dttStruct);
				dtrEcTmp["ec_codclie"] = ColonnaElaborata(dtrEc, "ec_codclie", i, ref dttStruct);
				dtrEcTmp["ec_misura1"] = ColonnaElaborata(dtrEc, "ec_misura1", i, ref dttStruct);
				dtrEcTmp["ec_misura2"] = ColonnaElaborata(dtrEc, "ec_misura2", i, ref dttStruct);
				dtrEcTmp["ec_misura3"] = ColonnaElaborata(dtrEc, "ec_misura3", i, ref dttStruct);
				dtrEcTmp["ec_perqta"] = ColonnaElaborata(dtrEc, "ec_perqta", i, ref dttStruct);
				dtrEcTmp["ec_flkit"] = ColonnaElaborata(dtrEc, "ec_flkit", i, ref dttStruct);
				dtrEcTmp["ec_ktriga"] = ColonnaElaborata(dtrEc, "ec_ktriga", i, ref dttStruct);
				dtrEcTmp["ec_datini"] = ColonnaElaborata(dtrEc, "ec_datini", i, ref dttStruct);
				dtrEcTmp["ec_datfin"] = ColonnaElaborata(dtrEc, "ec_datfin", i, ref dttStruct);
				dtrEcTmp["ec_scont4"] = ColonnaElaborata(dtrEc, "ec_scont4", i, ref dttStruct);
				dtrEcTmp["ec_scont5"] = ColonnaElaborata(dtrEc, "ec_scont5", i, ref dttStruct);
				dtrEcTmp["ec_scont6"] = ColonnaElaborata(dtrEc, "ec_scont6", i, ref dttStruct);
				dtrEcTmp["ec_flprznet"] = ColonnaElaborata(dtrEc, "ec_flprznet", i, ref dttStruct);
				dtrEcTmp["ec_umprz"] = ColonnaElaborata(dtrEc, "ec_umprz", i, ref dttStruct);
				dtrEcTmp["ec_qtap"] = ColonnaElaborata(dtrEc, "ec_qtap", i, ref dttStruct);
				dtrEcTmp["ec_przp"] = ColonnaElaborata(dtrEc, "ec_przp", i, ref dttStruct);
				dtrEcTmp["ec_przpiva"] = ColonnaElaborata(dtrEc, "ec_przpiva", i, ref dttStruct);
				dtrEcTmp["ec_fase"] = ColonnaElaborata(dtrEc, "ec_fase", i, ref dttStruct);
				dtrEcTmp["ec_ubicaz"] = ColonnaElaborata(dtrEc, "ec_ubicaz", i, ref dttStruct);
				dtrEcTmp["ec_codtpro"] = ColonnaElaborata(dtrEc, "ec_codtpro", i, ref dttStruct);
				dtrEcTmp["ec_tctaglia"] = ColonnaElaborata(dtrEc, "ec_tctaglia", i, ref dttStruct);
				dtrEcTmp["ec_tcindtagl"] = ColonnaElaborata(dtrEc, "ec_tcindtagl", i, ref dttStruct);
				dtrEcTmp["ec_coddivi"] = ColonnaElaborata(dtrEc, "ec_coddivi", i, ref dttStruct);
				dtrEcTmp["ec_scontp"] = ColonnaElaborata(dtrEc, "ec_scontp", i, ref dttStruct);
				dtrEcTmp["ec_scontv"] = ColonnaElaborata(dtrEc, "ec_scontv", i, ref dttStruct);
				dtrEcTmp["ec_codrepc"] = ColonnaElaborata(dtrEc, "ec_codrepc", i, ref dttStruct);
				dtrEcTmp["ec_opnome"] = ColonnaElaborata(dtrEc, "ec_opnome", i, ref dttStruct);

				// A non-blank strOperatore overrides the row's operator only when
				// bCambioOperatoreAncheSuRighe is set.
				if (((Operators.CompareString(strOperatore.Trim(), "", false) != 0)) & bCambioOperatoreAncheSuRighe)
					dtrEcTmp["ec_opnome"] = strOperatore;
				dtrEcTmp["ec_codrepr1"] = ColonnaElaborata(dtrEc, "ec_codrepr1", i, ref dttStruct);
				dtrEcTmp["ec_codrepr2"] = ColonnaElaborata(dtrEc, "ec_codrepr2", i, ref dttStruct);
				dtrEcTmp["ec_codrepr3"] = ColonnaElaborata(dtrEc, "ec_codrepr3", i, ref dttStruct);
				dtrEcTmp["ec_codrepr4"] = ColonnaElaborata(dtrEc, "ec_codrepr4", i, ref dttStruct);
				dtrEcTmp["ec_codrepr5"] = ColonnaElaborata(dtrEc, "ec_codrepr5", i, ref dttStruct);
				dtrEcTmp["ec_codrepr6"] = ColonnaElaborata(dtrEc, "ec_codrepr6", i, ref dttStruct);
				dtrEcTmp["ec_codrepr1out"] = ColonnaElaborata(dtrEc, "ec_codrepr1out", i, ref dttStruct);
				dtrEcTmp["ec_codrepr2out"] = ColonnaElaborata(dtrEc, "ec_codrepr2out", i, ref dttStruct);
				dtrEcTmp["ec_codrepr3out"] = ColonnaElaborata(dtrEc, "ec_codrepr3out", i, ref dttStruct);
				dtrEcTmp["ec_codrepr4out"] = ColonnaElaborata(dtrEc, "ec_codrepr4out", i, ref dttStruct);
				dtrEcTmp["ec_codrepr5out"] = ColonnaElaborata(dtrEc, "ec_codrepr5out", i, ref dttStruct);
				dtrEcTmp["ec_codrepr6out"] = ColonnaElaborata(dtrEc, "ec_codrepr6out", i, ref dttStruct);
				dtrEcTmp["ec_tiporiga"] = ColonnaElaborata(dtrEc, "ec_tiporiga", i, ref dttStruct);
				dtrEcTmp["ec_flprzmod"] = ColonnaElaborata(dtrEc, "ec_flprzmod", i, ref dttStruct);
				dtrEcTmp["ec_flsc1mod"] = ColonnaElaborata(dtrEc, "ec_flsc1mod", i, ref dttStruct);
				dtrEcTmp["ec_flsc2mod"] = ColonnaElaborata(dtrEc, "ec_flsc2mod", i, ref dttStruct);
				dtrEcTmp["ec_flsc3mod"] = ColonnaElaborata(dtrEc, "ec_flsc3mod", i, ref dttStruct);
				dtrEcTmp["ec_flsc4mod"] = ColonnaElaborata(dtrEc, "ec_flsc4mod", i, ref dttStruct);
				dtrEcTmp["ec_flsc5mod"] = ColonnaElaborata(dtrEc, "ec_flsc5mod", i, ref dttStruct);
				dtrEcTmp["ec_flsc6mod"] = ColonnaElaborata(dtrEc, "ec_flsc6mod", i, ref dttStruct);
				dtrEcTmp["ec_flprov1mod"] = ColonnaElaborata(dtrEc, "ec_flprov1mod", i, ref dttStruct);
				dtrEcTmp["ec_flprov2mod"] = ColonnaElaborata(dtrEc, "ec_flprov2mod", i, ref dttStruct);
				dtrEcTmp["ec_scpercdiff"] = ColonnaElaborata(dtrEc, "ec_scpercdiff", i, ref dttStruct);
				dtrEcTmp["ec_prov1percdiff"] = ColonnaElaborata(dtrEc, "ec_prov1percdiff", i, ref dttStruct);
				dtrEcTmp["ec_prov2percdiff"] = ColonnaElaborata(dtrEc, "ec_prov2percdiff", i, ref dttStruct);
				dtrEcTmp["ec_hhprznet"] = ColonnaElaborata(dtrEc, "ec_hhprznet", i, ref dttStruct);
				dtrEcTmp["ec_hhprznetiva"] = ColonnaElaborata(dtrEc, "ec_hhprznetiva", i, ref dttStruct);
				dtrEcTmp["ec_hhscoeff"] = ColonnaElaborata(dtrEc, "ec_hhscoeff", i, ref dttStruct);
				dtrEcTmp["ec_hhscopv"] = ColonnaElaborata(dtrEc, "ec_hhscopv", i, ref dttStruct);
				//COLONNE OCCULTE DELLE RIGHE
				dttTmpDate = CLN__STD.NTSCDate(ColonnaElaborata(dtrEc, "ec_ultagg", i, ref dttStruct));


				// A date equal to 1 January 1900 is treated as "no date", and ec_ultagg is then
				// left unset.
				if (DateTime.Compare(dttTmpDate, new DateTime(1900, 1, 1)) != 0)
					dtrEcTmp["ec_ultagg"] = dttTmpDate;


				// For strTipo "D" or "O", every dttStruct column that exists in dttEcTmp and does
				// not start with "xxo_" is copied straight from dtrEc. This overwrites any value
				// set above for the same column.
				if ((Operators.CompareString(strTipo, "D", false) == 0) | (Operators.CompareString(strTipo, "O", false) == 0))
				{
					// AcceptChanges commits pending edits on dttStruct before its columns are
					// read.
					dttStruct.AcceptChanges();
					int ForEndVar = 0;
					{
						ForEndVar = dttStruct.Columns.Count - 1;
						for (nR = 0; nR <= ForEndVar; nR++)
						{
							if (dttStruct.Columns[nR].ColumnName.StartsWith("xxo_"))
							{
							}
							else
							{
								if (!(dttEcTmp.Columns.Contains(dttStruct.Columns[nR].ColumnName)))
									continue;
								dttEcTmp.Rows[dttEcTmp.Rows.Count - 1][dttStruct.Columns[nR].ColumnName] = dtrEc[Convert.ToString(dttStruct.Columns[nR].ColumnName)];
							}
						}
					}
				}
				dtrEcTmp = null;
				// A non-blank ec_nmatric adds one serial-number movement. Its document keys and
				// row come from the last row of oCleBoll.dttEC, its sub-row is 1, and its quantity
				// is taken from the source row.
				if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_nmatric"]).Trim(), "", false) != 0))
				{

					dttMovMatr.Rows.Add();
					dtrTmpMatr = dttMovMatr.Rows[oCleBoll.dttMOVMATR.Rows.Count - 1];
					dtrTmpMatr["mma_tipork"] = oCleBoll.dttEC.Rows[oCleBoll.dttEC.Rows.Count - 1]["ec_tipork"];
					dtrTmpMatr["mma_serie"] = oCleBoll.dttEC.Rows[oCleBoll.dttEC.Rows.Count - 1]["ec_serie"];
					dtrTmpMatr["mma_numdoc"] = oCleBoll.dttEC.Rows[oCleBoll.dttEC.Rows.Count - 1]["ec_numdoc"];
					dtrTmpMatr["mma_anno"] = oCleBoll.dttEC.Rows[oCleBoll.dttEC.Rows.Count - 1]["ec_anno"];
					dtrTmpMatr["mma_riga"] = oCleBoll.dttEC.Rows[oCleBoll.dttEC.Rows.Count - 1]["ec_riga"];
					dtrTmpMatr["mma_rigaa"] = 1;
					dtrTmpMatr["mma_quant"] = dtrEc["ec_quant"];
					dtrTmpMatr["mma_matric"] = dtrEc["ec_nmatric"];
					dtrTmpMatr["mma_note"] = "";
					dtrTmpMatr = null;
				}
				//TABELLA TCO, INSERISCO UNA RIGA PER OGNI DOCUMENTO SE L'ARTICOLO NN E' PRESENTE NEL DOCUMENTO
				if (bModTCO)
				{
					// With bModTCO set and a size in ec_tctaglia, the dttECTC row for the same
					// ec_riga is looked up and created if missing. The filter uses an integer, so
					// no quoting is needed.
					if ((Operators.CompareString(CLN__STD.NTSCStr(dtrEc["ec_tctaglia"]).Trim(), "", false) != 0))
					{
						DtrTc = dttECTC.Select("ec_riga =  " + Convert.ToString(CLN__STD.NTSCInt(dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_riga"])));
						if (DtrTc.Length == 0)
						{
							dttECTC.Rows.Add();
							dtrTCTmp = dttECTC.Rows[dttECTC.Rows.Count - 1];
							dtrTCTmp["ec_tipork"] = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_tipork"];
							dtrTCTmp["ec_serie"] = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_serie"];
							dtrTCTmp["ec_numdoc"] = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_numdoc"];
							dtrTCTmp["ec_anno"] = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_anno"];
							dtrTCTmp["ec_riga"] = dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_riga"];
							dtrTCTmp = null;
							//RICERCA DI NUOVO DEL CONTENIUTO NELLA TABELLA TCO
							DtrTc = dttECTC.Select("ec_riga =  " + Convert.ToString(CLN__STD.NTSCInt(dttEcTmp.Rows[dttEcTmp.Rows.Count - 1]["ec_riga"])));
						}
						//RICERCA DEL CONTENUTO
						string strErr = "";
						// Reads the size-table entry ec_tcindtagl into dttTCTab. If it is not
						// found, the method returns false; the row already appended to dttEcTmp
						// stays.
						if (!oCldGsre.ValCodiceDb(CLN__STD.NTSCStr(dtrEc["ec_tcindtagl"]), strDittaCorrente, "TABTAGL", "N", ref strErr, ref dttTCTab, "", "", ""))
						{
							return false;
						}

						//INSERISCO CONTENUTO NELLA RIGA
						for (nF = 1; nF <= 24; nF += 1)
						{
							if ((Operators.CompareString(CLN__STD.NTSCStr(dttTCTab.Rows[0]["tb_dest" + nF.ToString("00")]), CLN__STD.NTSCStr(dtrEc["ec_tctaglia"]), false) == 0))
								DtrTc[0]["ec_quant" + nF.ToString("00")] = dtrEc["ec_quant"];
							else
								if ((CLN__STD.NTSCDec(DtrTc[0]["ec_quant" + nF.ToString("00")]) != 0))
									DtrTc[0]["ec_quant" + nF.ToString("00")] = 0;
						}
					}
				}
				// On an error reported as an event, the return value stays false.
				GeneraDocumento_AggiungiRigaCorpoRet = true;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception exc = ex;


				if (CLN__STD.GestErrorCallThrow())
				{
                    object genoVar = this;
                    throw new NTSException(CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
				}
				else
				{
                    object genoVar = this;
					NTSEventArgs e1 = new NTSEventArgs("", CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
					ThrowRemoteEvent(ref e1);
				}
				ProjectData.ClearProjectError();
			}

			return GeneraDocumento_AggiungiRigaCorpoRet;
		}



		/// <summary>
		/// Writes one PLUD command line for a body row to w1. Some rows are skipped, and a printed
		/// detail line may come first. It returns true whether or not a line was written.
		/// </summary>
		public override bool GeneraFileSarema_ScriviArticolo(System.Data.DataRow dtrT, int nMaxCharDesArt, bool bEsponiValoreNetto, decimal dQuant, bool bNoFisc, ref System.IO.StreamWriter w1)
		{
			bool GeneraFileSarema_ScriviArticoloRet = default(bool);
			System.Data.DataTable dttTmpArt = new System.Data.DataTable();
			decimal nPrezzoVboll = 0;
			string strPlu = "";
			string strDesArtTmp = "";
			string strCoreparto;
			string err;
			err = "";
			bool bScriviRiga;
			System.Data.DataRow dr;
			int nIndex;
			try
			{
				// The code is padded or cut to exactly 18 characters. Example: code "ABC" with
				// department 3 gives "PLUD,CODE[ABC" followed by 15 spaces and "],n03".
				strPlu = "PLUD,CODE[" + (CLN__STD.NTSCStr(dtrT["ec_codart"]).PadRight(18).Substring(0, 18)) + "],n";
				dr = GetTabcivaRow(CLN__STD.NTSCInt(dtrT["ec_codiva"]));
				// The department comes from the VAT-code row when it is non-zero. Otherwise it
				// comes from the article, where 0 becomes 1. It is always written with two digits.
				if ((CLN__STD.NTSCInt(dr["tb_reparto"]) != 0))
				{
					nIndex = CLN__STD.NTSCInt(dr["tb_reparto"]);
					strCoreparto = nIndex.ToString("00");
				}
				else
				{
					ValidaCodiceArticolo(dtrT["ec_codart"].ToString(), ref err, ref dttTmpArt);
                    nIndex = Convert.ToInt32(CLN__STD.NTSCInt(Interaction.IIf(CLN__STD.NTSCInt(dttTmpArt.Rows[0]["ar_reparto"]) == 0, 1, CLN__STD.NTSCInt(dttTmpArt.Rows[0]["ar_reparto"]))));
					strCoreparto = nIndex.ToString("00");
				}
				strPlu = strPlu + strCoreparto;
				dttTmpArt.Clear();
				// Rows with a non-zero ec_acnum are not written. Rows whose xxo_gift is not "N"
				// are also not written, unless bVenditaGiftCardSarema is set.
				if (CLN__STD.NTSCInt(dtrT["ec_acnum"]) != 0)
				{
					bScriviRiga = false;
				}
				else
				{
					if (Operators.CompareString(CLN__STD.NTSCStr(dtrT["xxo_gift"]), "N", false) != 0 & !bVenditaGiftCardSarema)
					{
						bScriviRiga = false;
					}
					else
					{
						bScriviRiga = true;
					}
				}
				if (bScriviRiga)
				{
					// Non-fiscal mode writes price 0 with quantity dQuant.
					if (bNoFisc == true)
					{
						strPlu = strPlu + (",P" + Convert.ToString(0) + ",q" + CLN__STD.CDblSQL(dQuant));
					}
					else
					{
						// The whole line value is sent, with no quantity field, in any of these
						// cases: bEsponiValoreNetto is set; the quantity is negative and
						// tb_cfgchk1 is "S"; or ec_stasino is X, O, M or P.
						if ((bEsponiValoreNetto == true) || (CLN__STD.NTSCDec(dtrT["ec_quant"]) < 0 && Operators.CompareString(CLN__STD.NTSCStr(dttRegistratore.Rows[0]["tb_cfgchk1"]), "S", false) == 0) || (Operators.CompareString(CLN__STD.NTSCStr(dtrT["ec_stasino"]), "X", false) == 0) || (Operators.CompareString(CLN__STD.NTSCStr(dtrT["ec_stasino"]), "O", false) == 0) || (Operators.CompareString(CLN__STD.NTSCStr(dtrT["ec_stasino"]), "M", false) == 0) || (Operators.CompareString(CLN__STD.NTSCStr(dtrT["ec_stasino"]), "P", false) == 0))
						{
							// Line value in cents: preziva × dQuant × perqta × each discount
							// factor, minus scontv. This is rounded to 2 decimals, multiplied by
							// the header multiplier, rounded again, then multiplied by 100 and
							// rounded to 0. Example: preziva 12.50, dQuant 2, perqta 1, scont1 10
							// gives 22.50, written as P2250.
							nPrezzoVboll = CLN__STD.ArrDbl(CLN__STD.ArrDbl(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_preziva"]) * dQuant * CLN__STD.NTSCDec(dtrT["ec_perqta"]) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont1"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont2"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont3"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont4"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont5"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scont6"])) / 100) * ((100 - CLN__STD.NTSCDec(dtrT["ec_scontp"])) / 100) - CLN__STD.NTSCDec(dtrT["ec_scontv"]), 2) * (Decimal) dMoltiplicatoreScontiTestata, 2) * 100, 0);
							if ((CLN__STD.NTSCDec(dtrT["ec_quant"]) < 0))
								nPrezzoVboll = 0 - nPrezzoVboll;
							strPlu = strPlu + (",P" + Convert.ToString(nPrezzoVboll));
							// With tb_saqtaprzdescr "S", a separate PRNT line shows quantity ×
							// unit price, plus one for the price/quantity multiplier when it is
							// not 1. Otherwise a quantity other than 1 becomes an "Nx " prefix of
							// the description.
							if ((Operators.CompareString(CLN__STD.NTSCStr(dttRegistratore.Rows[0]["tb_saqtaprzdescr"]), "S", false) == 0))
							{
								w1.WriteLine("PRNT,: " + CLN__STD.CDblSQL(CLN__STD.NTSCDec(dtrT["ec_quant"])) + " X " + (CLN__STD.CDblSQL(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_preziva"]), 2))) + ";");
								if ((CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_perqta"]), 3) != 1))
									w1.WriteLine("PRNT,: Moltipl. prezzo/q.ta " + (CLN__STD.CDblSQL(CLN__STD.NTSCDec(dtrT["ec_perqta"]))) + ";");
							}
							else
							{
								if ((CLN__STD.NTSCDec(dtrT["ec_quant"]) != 1))
									strDesArtTmp = (CLN__STD.CDblSQL(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_quant"]), 2)) + "x ");
							}
						}
						else
						{
							// Unit price in cents with the sign of ec_quant, followed by the
							// quantity; example: 12.50 becomes P1250.
							nIndex = Convert.ToInt32(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrT["ec_preziva"]) * 100, 0));
							if ((CLN__STD.NTSCDec(dtrT["ec_quant"]) < 0))
								nIndex = 0 - nIndex;
							strPlu = strPlu + (",P" + Convert.ToString(nIndex) + ",q" + CLN__STD.CDblSQL(dQuant));
						}
					}
					strDesArtTmp = strDesArtTmp + CLN__STD.NTSCStr(dtrT["ec_descr"]);
					// Quote, comma, double quote and colon become spaces, so the text cannot be
					// read as the comma separators or the marks this line format uses.
					strDesArtTmp = strDesArtTmp.Replace("'", " ").Replace(",", " ").Replace("\"", " ").Replace(":", " ");
					// The description is padded or cut to exactly nMaxCharDesArt characters.
					strPlu = strPlu + (",:" + strDesArtTmp.PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt));
					// ",R" is added for negative quantities and for every row when the header type
					// et_tipork is "N".
					if ((CLN__STD.NTSCDec(dtrT["ec_quant"]) < 0) || (Operators.CompareString(CLN__STD.NTSCStr(dttEt.Rows[0]["et_tipork"]), "N", false) == 0))
					{
						strPlu = strPlu + ",R";
					}
					strPlu = strPlu + ";";
					w1.WriteLine(strPlu);
				}

				GeneraFileSarema_ScriviArticoloRet = true;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception exc = ex;


				if (CLN__STD.GestErrorCallThrow())
				{
                    object genoVar = this;
                    throw new NTSException(CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
				}
				else
				{
                    object genoVar = this;
					NTSEventArgs e1 = new NTSEventArgs("", CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
					ThrowRemoteEvent(ref e1);
				}
				ProjectData.ClearProjectError();
			}

			return GeneraFileSarema_ScriviArticoloRet;
		}


		/// <summary>
		/// Writes a whole non-fiscal receipt between OPNF and CLNF. It lists every body row whose
		/// code is not "D", then fixed text lines, then the document type and number from the
		/// header. Every text line is padded or cut to nMaxCharDesArt.
		/// </summary>
		public override bool GeneraFileSarema_StampaScontrinoNonFiscale(int nMaxCharDesArt, System.IO.StreamWriter w1)
		{
			bool GeneraFileSarema_StampaScontrinoNonFiscaleRet = default(bool);
			string strTmp = "";
			System.Data.DataRow dtrTmp = null;
			try
			{
                w1.WriteLine("OPNF;"); //Funzione linea di cassa x stampa non fiscale
				w1.WriteLine("PRNT,: ;");
				w1.WriteLine("PRNT,: ;");
				System.Data.DataRow[] DataRowTmp = dttEc.Select("ec_codart <> 'D'");
				for (int nI = 0, loopTo = DataRowTmp.Length - 1; nI <= loopTo; nI++)
				{
					dtrTmp = DataRowTmp[nI];
					// Quantity rounded to 3 decimals, then the code cut or padded to 18
					// characters; separator characters are replaced with spaces as in the item
					// lines.
					strTmp = Convert.ToString(CLN__STD.ArrDbl(CLN__STD.NTSCDec(dtrTmp["ec_quant"]), 3)) + " X " + CLN__STD.NTSCStr(dtrTmp["ec_codart"]).PadRight(18).Substring(0, 18).Replace("'", " ").Replace(",", " ").Replace("\"", " ").Replace(":", " ");
					w1.WriteLine("PRNT,:" + strTmp.PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
					strTmp = CLN__STD.NTSCStr(dtrTmp["ec_descr"]).Replace("'", " ").Replace(",", " ").Replace("\"", " ").Replace(":", " ");
					w1.WriteLine("PRNT,:" + strTmp.PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
					w1.WriteLine("PRNT,: ;");
				}
				w1.WriteLine("PRNT,: ;");
				w1.WriteLine("PRNT,: ;");
				w1.WriteLine("PRNT,:" + "Un sorriso non costa nulla ma vale".PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				w1.WriteLine("PRNT,:" + "molto. Arricchisce chi lo riceve".PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				w1.WriteLine("PRNT,:" + "senza rendere povero chi lo da.".PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				w1.WriteLine("PRNT,:" + "Non dura che un istante ma il suo".PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				w1.WriteLine("PRNT,:" + "ricordo dura per sempre.".PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				w1.WriteLine("PRNT,: ;");
				w1.WriteLine("PRNT,: ;");
				w1.WriteLine("PRNT,: ;");
				dtrTmp = dttEt.Rows[0];
				// TrascodificaDocumento turns the header type et_tipork into the printed text.
				w1.WriteLine("PRNT,:" + TrascodificaDocumento(CLN__STD.NTSCStr(dtrTmp["et_tipork"])).PadRight(nMaxCharDesArt).Substring(0, nMaxCharDesArt) + ";");
				// The year minus 2000 is printed without zero padding and followed directly by
				// series and et_numcom.
				w1.WriteLine("PRNT,:" + Convert.ToString(CLN__STD.NTSCInt(dtrTmp["et_anno"]) - 2000) + CLN__STD.NTSCStr(dtrTmp["et_serie"]) + Convert.ToString(CLN__STD.NTSCInt(dtrTmp["et_numcom"])) + ";");
				dtrTmp = null;
				w1.WriteLine("PRNT,: ;");
                w1.WriteLine("CLNF;"); //Funzione linea di cassa per chiudere lo scontrino non fiscale
				GeneraFileSarema_StampaScontrinoNonFiscaleRet = true;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception exc = ex;


				if (CLN__STD.GestErrorCallThrow())
				{
                    object genoVar = this;
                    throw new NTSException(CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
				}
				else
				{
                    object genoVar = this;
					NTSEventArgs e1 = new NTSEventArgs("", CLN__STD.GestError(exc, ref genoVar, "", ((CLE__APP)oApp).InfoError, "", false));
					ThrowRemoteEvent(ref e1);
				}
				ProjectData.ClearProjectError();
			}
			return GeneraFileSarema_StampaScontrinoNonFiscaleRet;
		}
	}
}
