/*
 * Builds a work table named HHTTRIAPPROXNEG of stock rows per shop code, lets a grid edit it, and
 * turns it into one document per shop code through a second entity, oCleGsor. Init sets up the
 * data layer and InitEntity creates oCleGsor. GetGRUPPONEGOZI fills strWhereNegozi, which Elabora
 * and GeneraImpegni both read, so it must run before them. ApriGriglia loads the table into
 * dsShared and hooks the column handlers, and Salva writes it back. GeneraImpegni drives
 * GeneraDoc, which fills a header and its lines through GeneraDoc_Testa and GeneraDoc_Corpo and
 * shares the running number lNumNewDoc across shop codes.
 */
namespace SytaVan;

using System;
using System.Collections.Generic;
using System.Data;


/// <summary>
/// Uses the base class's dsShared, ocldBase, strDittaCorrente, strNomeTabella, strPrevCelValue and
/// bHasChanges as shared state.
/// </summary>
public class CLEARSITB : CLE__BASE
{
	/// <summary>
	/// Same object as ocldBase, cast in Init, and null until Init has run.
	/// </summary>
	public CLDARSITB oCldSitb;
	/// <summary>
	/// Set by InitEntity from the data layer, then overwritten by each Elabora call.
	/// </summary>
	public int nMagaz;
	public int nGruppo;
	/// <summary>
	/// Comma-separated list of shop codes filled by reference in GetGRUPPONEGOZI; Elabora passes it
	/// on as a filter and GeneraImpegni splits it on commas.
	/// </summary>
	public string strWhereNegozi;

	private int Moduli_P;
	public int Moduli
	{
		get
		{
			return this.Moduli_P;
		}
	}

	private int ModuliExt_P;
	public int ModuliExt
	{
		get
		{
			return this.ModuliExt_P;
		}
	}

	private int ModuliSup_P;
	public int ModuliSup
	{
		get
		{
			return this.ModuliSup_P;
		}
	}

	private int ModuliSupExt_P;
	public int ModuliSupExt
	{
		get
		{
			return this.ModuliSupExt_P;
		}
	}

	private int ModuliPtn_P;
	public int ModuliPtn
	{
		get
		{
			return this.ModuliPtn_P;
		}
	}

	private int ModuliPtnExt_P;
	public int ModuliPtnExt
	{
		get
		{
			return this.ModuliPtnExt_P;
		}
	}

	/// <summary>
	/// Created and initialised in InitEntity; GeneraDoc depends on it.
	/// </summary>
	public CLEORGSOR oCleGsor;
	/// <summary>
	/// Overwritten for every shop code in GeneraImpegni from tb_tiporkhhne, then read by GeneraDoc
	/// and GeneraDoc_Testa.
	/// </summary>
	public string strTiporkNewDoc;
	/// <summary>
	/// This field and the following NewDoc fields are not set in this class, so a caller must fill
	/// them before GeneraImpegni.
	/// </summary>
	public int nAnnoNewDoc;
	public string strSerieNewDoc;
	public int nListinoNewDoc;
	public int nTipobfNewImp;
	public int nTipobfNewTra;
	public string strDataNewDoc;
	/// <summary>
	/// Next document number to try: GeneraDoc treats 0 as 1, skips numbers that already exist, adds
	/// one after a saved document and takes one back on several failure paths.
	/// </summary>
	private int lNumNewDoc;
	/// <summary>
	/// GeneraDoc sets it to today; GeneraDoc_Testa falls back to strDataNewDoc only when it equals
	/// 1 January 1900.
	/// </summary>
	public DateTime dtDatCons;

	public override bool Init(ref CLE__APP App, ref INT__SCRIPT oScriptEngine, ref object oCleLbmenu, string strTabella, bool bRemoting, string strRemoteServer, string strRemotePort)
	{
		// Swapping the default data layer name before base.Init makes the base create the BDARSITB
		// data object. The cast below fails if ocldBase is not a CLDARSITB.
		if (CLN__STD.NTSCStr(this.strNomeDal) == "BD__BASE")
		{
			this.strNomeDal = "BDARSITB";
		}

		// base.Init must run first because it creates ocldBase.
		base.Init(ref App, ref oScriptEngine, ref oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort);
		this.oCldSitb = (CLDARSITB)this.ocldBase;
		this.oCldSitb.Init(this.oApp);
		return true;
	}


	/// <summary>
	/// Returns false, with a remote event, when no valid warehouse is found or oCleGsor cannot be
	/// set up. Returns true once oCleGsor is ready.
	/// </summary>
	public virtual bool InitEntity()
	{
		bool result = default;
		try
		{
			nMagaz = oCldSitb.InizializzaMagazzino(strDittaCorrente);
			// Accepts only codes from 1 to 9999; for example 0 or 10000 stops initialisation here.
			if (nMagaz <= 0 | nMagaz > 9999)
			{
				object oThis = this;
				SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", this.oApp.Tr(ref oThis, 128612709948593750L, "Non e' stato trovato alcun magazzino. Impossibile continuare."));
				this.ThrowRemoteEvent(ref eArgs);
				return false;
			}
			else
			{
				string strErr = "";
				object oObj = null;
				// Loads the order entity at run time from the server or network folder; a failure
				// throws, and the catch below turns it into an error event or rethrows it.
				if (CLN__STD.NTSIstanziaDll(this.oApp.ServerDir, this.oApp.NetDir, "BEORSITB", "BEORGSOR", ref oObj, ref strErr) == false)
				{
					object oThis = this;
					throw new NTSException(this.oApp.Tr(ref oThis, 128607611686875000L, "ERRORE in fase di creazione Entity:" + '\r' + '\n' + "|" + strErr + "|"));
				}

				this.oCleGsor = (CLEORGSOR)oObj;
				// Subscribing before Init means events raised during its own initialisation
				// already reach GestisciEventiEntityGsor.
				this.oCleGsor.RemoteEvent += new SytaVan.NTSEventHandler(GestisciEventiEntityGsor);

				if (this.oCleGsor.Init(ref this.oApp, ref this.oScript, ref this.oCleComm, "", false, "", "") == false)
				{
					return false;

				}

				if (this.oCleGsor.InitExt() == false)
				{
					return false;
				}

				// These flags are set only after Init and InitExt have both succeeded.
				this.oCleGsor.bModuloCRM = false;
				this.oCleGsor.bIsCRMUser = false;
				result = true;
			}
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Stores the chosen warehouse and group, then empties and refills the work table. If the
	/// delete step returns false, nothing is added.
	/// </summary>
	public virtual bool Elabora(int nMagaz, int nGruppo, string strWhereFiar)
	{
		bool result = default;
		try
		{
			this.nMagaz = nMagaz;
			this.nGruppo = nGruppo;
			if (DelHHTTRIAPPROXNEG() == false)
			{
				return false;
			}


			// Uses strWhereNegozi as left by GetGRUPPONEGOZI, together with the strWhereFiar
			// filter from the caller.
			if (oCldSitb.AggiungiHHTTRIAPPROXNEG(strDittaCorrente, "HHTTRIAPPROXNEG", nMagaz, nGruppo, strWhereNegozi, strWhereFiar) == false)
			{
				return false;
			}

			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Runs on ColumnChanging. After the generic cell check, it calls a public method named after
	/// the column, if one exists; for example column TT_CODART looks for BeforeColUpdate_tt_codart.
	/// GetMethod finds only public methods, and this class defines none with that prefix.
	/// </summary>
	public override void BeforeColUpdate(object sender, System.Data.DataColumnChangeEventArgs e)
	{
		string strErr = "";
		try
		{
			if (CLN__STD.CheckCellaShort(ref e, ref strErr) == false)
			{
				// When GestErrorCallThrow is true the catch rethrows, and the exception leaves the
				// row setter, so the new value is not stored.
				throw new NTSException(strErr);
			}

			string strFunction = "BeforeColUpdate_" + e.Column.ColumnName.ToLower();
			System.Reflection.MethodInfo mi = this.GetType().GetMethod(strFunction);
			if (!(mi == null))
			{
				mi.Invoke(this, new object[] { sender, e });
			}
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
	}

	/// <summary>
	/// Runs on ColumnChanged. strPrevCelValue holds upper-case "COLUMN;" tokens; a matching token
	/// is removed once and this change is skipped. For example, "TT_N1ESIST;TT_TOTALE;" with column
	/// tt_totale becomes "TT_N1ESIST;" and raises nothing.
	/// </summary>
	public override void AfterColUpdate(object sender, System.Data.DataColumnChangeEventArgs e)
	{
		try
		{
			if (this.strPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper() + ";") > -1)
			{
				this.strPrevCelValue = this.strPrevCelValue.Remove(this.strPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper() + ";"), (e.Column.ColumnName.ToUpper().Length + 1));
				return;
			}

			this.bHasChanges = true;
			// The GRIAGG event carries the table and column joined by "§" so the listener knows
			// which cell changed.
			SytaVan.NTSEventArgs eGriagg = new SytaVan.NTSEventArgs("GRIAGG", e.Column.Table.TableName + "§" + e.Column.ColumnName);
			this.ThrowRemoteEvent(ref eGriagg);
			e.Row.EndEdit();
			e.Row.EndEdit();
			// Every column whose name starts with "tt_n", such as tt_n37esist, goes to one shared
			// handler instead of a per-column one.
			if (Microsoft.VisualBasic.Strings.Left(e.Column.ColumnName.ToLower(), 4) == "tt_n")
			{
				string strFunction = "AfterColUpdate_tt_nxesist";
				System.Reflection.MethodInfo mi = this.GetType().GetMethod(strFunction);
				if (!(mi == null))
				{
					mi.Invoke(this, new object[] { sender, e });
				}
			}
			else
			{
				string strFunction = "AfterColUpdate_" + e.Column.ColumnName.ToLower();
				System.Reflection.MethodInfo mi = this.GetType().GetMethod(strFunction);
				if (!(mi == null))
				{
					mi.Invoke(this, new object[] { sender, e });
				}
			}
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
	}

	/// <summary>
	/// Rebuilds tt_totale as the sum of tt_n1esist to tt_n100esist. The loop runs for i from 1 to
	/// 100, and all 100 columns must exist or the lookup throws into the catch. Each write to
	/// tt_totale inside this handler raises the column events again for tt_totale.
	/// </summary>
	public virtual void AfterColUpdate_tt_nxesist(object sender, System.Data.DataColumnChangeEventArgs e)
	{
		try
		{
			e.Row["tt_totale"] = 0;
			int i = 1;
			do
			{
				e.Row["tt_totale"] = (CLN__STD.NTSCDec(e.Row["tt_totale"])) + (CLN__STD.NTSCDec(e.Row["tt_n" + i.ToString() + "esist"]));
				i++;
			} while (!(i > 100));

		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
	}

	/// <summary>
	/// A code of 0 means all warehouses and always succeeds. Any other code is checked against
	/// TABMAGA, and on success the text returned through strErrTMP becomes the description.
	/// </summary>
	public virtual bool edMagaz_Validated(int nCod, ref string strDescr, ref string strErr)
	{
		bool result = default;
		DataTable dttMod = new DataTable();
		string strErrTMP = "";
		try
		{
			if (CLN__STD.NTSCInt(nCod) != 0)
			{
				if (this.oCldSitb.ValCodiceDb(CLN__STD.NTSCStr(nCod), this.strDittaCorrente, "TABMAGA", "N", ref strErrTMP, ref dttMod) == false)
				{
					object oThis = this;
					strErr = this.oApp.Tr(ref oThis, 128535226253309856L, "Magazzino inesistente.");
					return false;
				}

				strDescr = strErrTMP;
			}
			else
			{
				strDescr = "Tutti i magazzini";
			}

			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Fills strWhereNegozi by reference for the given group; its result is the data layer's
	/// result.
	/// </summary>
	public virtual bool GetGRUPPONEGOZI(int nGruppo)
	{
		bool result = default;
		try
		{
			result = this.oCldSitb.GetGRUPPONEGOZI(this.strDittaCorrente, nGruppo, ref this.strWhereNegozi);
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Thin wrapper that passes the current company and the work table name; errors go through the
	/// common handler and return false.
	/// </summary>
	public virtual bool GetHHTTRIAPPROXNEG(ref DataSet ds)
	{
		bool result = default;
		try
		{
			result = this.oCldSitb.GetHHTTRIAPPROXNEG(this.strDittaCorrente, "HHTTRIAPPROXNEG", ref ds);
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Called by Elabora before refilling; a false result stops Elabora.
	/// </summary>
	public virtual bool DelHHTTRIAPPROXNEG()
	{
		bool result = default;
		try
		{
			result = this.oCldSitb.DelHHTTRIAPPROXNEG(this.strDittaCorrente, "HHTTRIAPPROXNEG");
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Reads back through the references the warehouse and group stored in the work table.
	/// </summary>
	public virtual bool GetMAGAZGRUPPO(ref int nMagazTMP, ref int nGruppoTMP)
	{
		bool result = default;
		try
		{
			result = this.oCldSitb.GetMAGAZGRUPPO(this.strDittaCorrente, "HHTTRIAPPROXNEG", ref nMagazTMP, ref nGruppoTMP);
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	public virtual bool ReportExist()
	{
		bool result = default;
		try
		{
			result = this.oCldSitb.ReportExist(this.strDittaCorrente, "HHTTRIAPPROXNEG");
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Drops any earlier copy of the table from dsShared, with AcceptChanges so no pending change
	/// remains, then loads a fresh copy. The handlers attach to the table named strNomeTabella in
	/// the new dataset, so that name must exist there.
	/// </summary>
	public virtual bool ApriGriglia(ref DataSet ds)
	{
		bool result = default;
		try
		{
			if (this.dsShared != null)
			{
				if (!(this.dsShared.Tables["HHTTRIAPPROXNEG"] == null))
				{
					this.dsShared.Tables.Remove(this.dsShared.Tables["HHTTRIAPPROXNEG"]);
					this.dsShared.AcceptChanges();
				}
			}

			if (this.oCldSitb.ApriGriglia(this.strDittaCorrente, "HHTTRIAPPROXNEG", ref ds) == false)
			{
				return false;
			}

			// From here dsShared is the caller's dataset, which Salva and Ripristina then read.
			this.dsShared = ds;
			this.dsShared.Tables[this.strNomeTabella].ColumnChanging += this.BeforeColUpdate;
			this.dsShared.Tables[this.strNomeTabella].ColumnChanged += this.AfterColUpdate;
			this.bHasChanges = false;
			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}


	/// <summary>
	/// Ignores bDelete and writes the whole work table from dsShared; bHasChanges is cleared only
	/// when the write succeeds.
	/// </summary>
	public override bool Salva(bool bDelete)
	{
		bool result = false;
		try
		{
			DataTable dttTabella = this.dsShared.Tables["HHTTRIAPPROXNEG"];
			bool ret = this.ocldBase.ScriviTabellaSemplice(this.strDittaCorrente, "HHTTRIAPPROXNEG", ref dttTabella, "", "", "");
			if (ret)
			{
				this.bHasChanges = false;
			}

			result = ret;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// nRow indexes the rows matching strFilter, not the whole table; for example, if the filter
	/// matches table rows 3 and 7, nRow 1 reverts row 7. A bad filter or index is swallowed and
	/// returns false.
	/// </summary>
	public override bool Ripristina(int nRow, string strFilter)
	{
		bool result = default;
		try
		{
			this.dsShared.Tables["HHTTRIAPPROXNEG"].Select(strFilter)[nRow].RejectChanges();
			this.bHasChanges = false;
			result = true;
		}
		catch (Exception)
		{
		}


		return result;
	}

	/// <summary>
	/// An event with no type but a message is logged as an error, and MSG_INFO with a message is
	/// logged as information. Any other type is passed on unchanged, and an empty type with an
	/// empty message does nothing.
	/// </summary>
	public virtual void GestisciEventiEntityGsor(object sender, ref SytaVan.NTSEventArgs e)
	{
		try
		{
			if (string.IsNullOrEmpty(e.TipoEvento))
			{
				if (!string.IsNullOrEmpty(e.Message))
				{
					object oThis = this;
					this.LogWrite(this.oApp.Tr(ref oThis, 128843572533598000L, "ERROR: ") + e.Message, true);
				}
			}
			else
			{
				if (e.TipoEvento == "MSG_INFO")
				{
					if (!string.IsNullOrEmpty(e.Message))
					{
						object oThis = this;
						this.LogWrite(this.oApp.Tr(ref oThis, 128843573247444000L, "INFO: ") + e.Message, true);
					}
				}
				else
				{
					this.ThrowRemoteEvent(ref e);
				}
			}
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
	}

	/// <summary>
	/// Starts strDesogglog with a fixed heading and then handles each shop code in turn. It returns
	/// true even when a shop's document fails, since failures only change local strings. A null or
	/// empty strWhereNegozi yields one empty code.
	/// </summary>
	public virtual bool GeneraImpegni(ref string strDesogglog)
	{
		bool result = default;
		DataTable dttMod = new DataTable();
		DataTable dtrRows = new DataTable();
		try
		{
			strDesogglog = "Generazione Riapprovvigionamenti Negozi" + '\r' + '\n' + '\r' + '\n';
			string strLogDoc = "";
			string strLogYorder = "";

			foreach (string strMagaz in (this.strWhereNegozi ?? "").Split(','))
			{
				// Per ogni negozio
				string strErrTMP = "";
				int nMagaz2 = default;
				int nConto = default;
				// A shop code counts only if its TABHHNE record exists and gives both a non-zero
				// account and a non-zero second warehouse.
				if (this.ocldBase.ValCodiceDb(CLN__STD.NTSCStr(strMagaz), this.strDittaCorrente, "TABHHNE", "N", ref strErrTMP, ref dttMod) == true)
				{
					if (dttMod.Rows.Count > 0)
					{
						nConto = CLN__STD.NTSCInt(dttMod.Rows[0]["tb_contohhne"]);
						nMagaz2 = CLN__STD.NTSCInt(dttMod.Rows[0]["tb_magazhhne"]);
						// Sets the document type that GeneraDoc will use for this shop.
						this.strTiporkNewDoc = dttMod.Rows[0]["tb_tiporkhhne"].ToString();

						if ((nConto != 0) && (nMagaz2 != 0))
						{
							// Legge le righe del negozio in questione
							this.oCldSitb.GetRowsImpegno(this.strDittaCorrente, CLN__STD.NTSCInt(strMagaz), ref dtrRows);
							if (dtrRows.Rows.Count > 0)
							{
								// Devo generare un ordine
								if (this.GeneraDoc(ref strDesogglog, nConto, nMagaz2, ref dtrRows) == true)
								{
									// Se è stato generato l'ordine correttamente
									// Costruisco la stringa di log
									strLogDoc = strLogDoc + "Generato impegno di trasferimento n. " + this.lNumNewDoc.ToString();

									// Runs only after GeneraDoc returned true for this shop code.
									this.oCldSitb.AzzeraNegozio(this.strDittaCorrente, CLN__STD.NTSCInt(strMagaz));
								}
								else
								{
									strLogYorder = strLogYorder + "Errore Generazione Impegno trasferimento x " + nConto.ToString();
								}


								// Empties the rows before the next shop code so its read starts
								// from an empty table.
								dtrRows.Clear();
							}

						}
					}
				}


			}

			// Qui ho finito, provvedo alla scrittura del log e poi esco
			strDesogglog = strDesogglog + '\r' + '\n' + Convert.ToString(this.oCldSitb.ScriviActLog(this.strDittaCorrente, "BSORSITB", "BSORSITB", "", "", "M", "E", strDesogglog, false));
			// The activity log result is appended to strDesogglog before the flag is cleared and
			// true is returned.
			this.bHasChanges = false;
			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}

	/// <summary>
	/// Builds and saves one document from dttRows. It picks a free number, prepares oCleGsor for a
	/// new document, fills the header and each line that is not blocked, then saves. On success it
	/// appends a log line and moves lNumNewDoc on by one.
	/// </summary>
	public virtual bool GeneraDoc(ref string strDesogglog, int nConto, int nMagaz2, ref DataTable dttRows)
	{
		bool result = default;
		int nCodpagaStd = default;


		DataTable dttMod = new DataTable();
		nCodpagaStd = 0;
		try
		{
			string strErrTMP = "";
			// Payment code 1 becomes the fallback only if TABPAGA returns a row for it; otherwise
			// the fallback stays 0.
			this.oCldSitb.ValCodiceDb("1", this.strDittaCorrente, "TABPAGA", "N", ref strErrTMP, ref dttMod);
			if (dttMod.Rows.Count > 0)
			{
				nCodpagaStd = 1;
			}


			dttMod.Clear();

			if (this.lNumNewDoc == 0)
			{
				this.lNumNewDoc = 1;
			}

			// Skips numbers that already exist; for example, if 1 and 2 exist, starting from 1
			// gives 3.
			while (this.oCldSitb.EsisteOrdine(this.strDittaCorrente, this.strTiporkNewDoc, this.nAnnoNewDoc, this.strSerieNewDoc, this.lNumNewDoc))
			{
				this.lNumNewDoc++;
			}


			DataSet dsOrdine = new DataSet();
			if (this.oCleGsor.ApriOrdine(this.strDittaCorrente, false, this.strTiporkNewDoc, this.nAnnoNewDoc, this.strSerieNewDoc, this.lNumNewDoc, ref dsOrdine) == false)
			{
				return false;
			}

			this.oCleGsor.bInApriDocSilent = true;
			// A header row after opening means the number is taken, so the number is stepped back
			// and the method fails.
			if (this.oCleGsor.dsShared.Tables["TESTA"].Rows.Count > 0)
			{
				this.lNumNewDoc -= 1;
				return false;
			}

			this.oCleGsor.ResetVar();
			this.oCleGsor.bNew = true;
			this.oCleGsor.bHasChangesET = true;
			this.oCleGsor.bInCreaDocDaGnor = false;
			this.oCleGsor.bInDuplicadoc = true;
			this.oCleGsor.bSaltaAfterInsert = true;
			this.oCleGsor.bProgrCambiato = false;
			int lDefNumDocProg = ocldBase.LegNuma(strDittaCorrente, this.strTiporkNewDoc.ToString(), this.strSerieNewDoc, this.nAnnoNewDoc, false);
			// Flags that the chosen number differs from the next number given by LegNuma.
			if (lDefNumDocProg != lNumNewDoc)
			{
				this.oCleGsor.bProgrCambiato = true;
			}


			// Clears every header and detail table of oCleGsor so no rows from a previous document
			// remain. The two TC tables are cleared only when dttECTC exists.
			this.oCleGsor.dttET.Rows.Clear();
			this.oCleGsor.dttEC.Rows.Clear();
			this.oCleGsor.dttECIMP.Rows.Clear();
			if (!(this.oCleGsor.dttECTC == null))
			{
				this.oCleGsor.dttECTC.Rows.Clear();
				this.oCleGsor.dttECIMPTC.Rows.Clear();
			}

			this.oCleGsor.dttATTIVIT.Rows.Clear();
			this.oCleGsor.dttASSRIS.Rows.Clear();

			this.dtDatCons = CLN__STD.NTSCDate(DateTime.Today);

			this.oCleGsor.dttET.Rows.Add(this.oCleGsor.dttET.NewRow());
			DataRow dtrTesta = this.oCleGsor.dttET.Rows[0];
			// The header takes its warehouse from tt_magaz of the first row, so dttRows must have
			// at least one row.
			if (this.GeneraDoc_Testa(ref dtrTesta, nConto, CLN__STD.NTSCInt(dttRows.Rows[0]["tt_magaz"]), nMagaz2, nCodpagaStd) == false)
			{
				this.lNumNewDoc -= (1);
				return false;
			}

			if (this.oCleGsor.OkTestata() == false)
			{
				return false;
			}
			foreach (DataRow dtrMo in dttRows.Rows)
			{
				var ret = CLN__STD.NTSCStr(dtrMo["tt_codart"]);
				string argstrErr = "";
				// Assumes the ARTICO lookup leaves at least one row in dttMod, since the next line
				// reads Rows[0].
				this.ocldBase.ValCodiceDb(ret, this.strDittaCorrente, "ARTICO", "S", ref argstrErr, ref dttMod);

				// A blocked article is logged and skipped, so a document can be saved with fewer
				// lines than dttRows.
				if (CLN__STD.NTSCStr(dttMod.Rows[0]["ar_blocco"]) == "S")
				{
					object oThis = this;
					this.LogWrite(this.oApp.Tr(ref oThis, 129527095357530696L, "L'articolo '|" + CLN__STD.NTSCStr(dtrMo["tt_codart"]) + "|' risulta bloccato e sarà ignorato"), true);
				}
				else
				{
					this.oCleGsor.dttEC.Rows.Add(this.oCleGsor.dttEC.NewRow());
					DataRow dtrEC = this.oCleGsor.dttEC.Rows[this.oCleGsor.dttEC.Rows.Count - 1];
					if (this.GeneraDoc_Corpo(ref dtrEC, dtrMo) == false)
					{
						this.lNumNewDoc -= (1);
						return false;
					}

					dtrEC = null;
					dttMod.Clear();

					// Each new line is set up and saved in oCleGsor before the next one is added;
					// a failed RecordSalva stops the whole document.
					this.oCleGsor.SettaValoriRiga(this.oCleGsor.dttEC.Rows[this.oCleGsor.dttEC.Rows.Count - 1]);

					int nRowEC = this.oCleGsor.dttEC.Rows.Count - 1;
					bool bUvm = false;
					DataRow dtrSalva = null;
					bool ret1 = this.oCleGsor.RecordSalva(nRowEC, bUvm, ref dtrSalva);
					if (ret1 == false)
					{
						return false;
					}
				}
			}

			if (this.oCleGsor.SalvaOrdine("N") == false)
			{
				this.lNumNewDoc -= (1);
				return false;
			}

			strDesogglog = strDesogglog + " - 'Impegno di trasferimento/Cliente'";
			// With number 3 and a blank series the text reads " n° 3 del " followed by the year; a
			// series "A" gives "3/A".
			strDesogglog += " n° " + Convert.ToString(this.lNumNewDoc) + (((this.strSerieNewDoc ?? "").Trim() != "") ? "/" + this.strSerieNewDoc : "") + " del " + this.nAnnoNewDoc.ToString() + '\r' + '\n';
			// The next shop code starts from the following number.
			this.lNumNewDoc += (1);
			return true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
		finally
		{
			dttMod.Clear();
		}


		return result;
	}

	/// <summary>
	/// Fills the header row from the account's ANAGRA record and the NewDoc fields. If the lookup
	/// fails, the price list and payment code stay 0 and et_acuradi stays a blank.
	/// </summary>
	public virtual bool GeneraDoc_Testa(ref DataRow dtrT, int nconto, int nMagaz, int nMagaz2, int nCodpagaStd)
	{
		bool result = default;
		int nCodpaga = default, nListino = default;
		DataTable dttMod = new DataTable();
		string strAcq = " ";
		try
		{
			string strErrTMP = "";
			if (this.ocldBase.ValCodiceDb(nconto.ToString(), this.strDittaCorrente, "ANAGRA", "N", ref strErrTMP, ref dttMod) == true)
			{
				// A price list of 0 on the account falls back to nListinoNewDoc, and a payment
				// code of 0 falls back to nCodpagaStd.
				if (!(CLN__STD.NTSCInt(dttMod.Rows[0]["an_listino"]) == 0))
				{
					nListino = (CLN__STD.NTSCInt(dttMod.Rows[0]["an_listino"]));
				}
				else
				{
					nListino = this.nListinoNewDoc;
				}


				if (!(CLN__STD.NTSCInt(dttMod.Rows[0]["an_codpag"]) == 0))
				{
					nCodpaga = (CLN__STD.NTSCInt(dttMod.Rows[0]["an_codpag"]));
				}
				else
				{
					nCodpaga = nCodpagaStd;
				}


				int nVett = CLN__STD.NTSCInt(dttMod.Rows[0]["an_vett"]);
				// A non-zero carrier on the account sets et_acuradi to "V"; otherwise it stays a
				// blank.
				if (nVett == 0)
				{
					strAcq = " ";
				}
				else
				{
					strAcq = "V";
				}
			}


			DataRow dtrTesta = dtrT;
			dtrTesta["codditt"] = ".";
			dtrTesta["codditt"] = this.strDittaCorrente;
			dtrTesta["et_tipork"] = this.strTiporkNewDoc;
			dtrTesta["et_anno"] = this.nAnnoNewDoc;
			dtrTesta["et_serie"] = this.strSerieNewDoc;
			dtrTesta["et_numdoc"] = this.lNumNewDoc;
			dtrTesta["et_datdoc"] = this.strDataNewDoc;
			if (!(DateTime.Compare(this.dtDatCons, new DateTime(1900, 1, 1)) == 0))
			{
				dtrTesta["et_datcons"] = this.dtDatCons;
			}
			else
			{
				dtrTesta["et_datcons"] = this.strDataNewDoc;
			}


			dtrTesta["et_conto"] = nconto;


			// Type "X" takes nTipobfNewTra, and "R" or any other type takes nTipobfNewImp.
			switch (this.strTiporkNewDoc)
			{
				case "R":
					// Prendo l'impegno +
					dtrTesta["et_tipobf"] = this.nTipobfNewImp;
					break;
				case "X":
					// Prendo l'impegno di trasferimento
					dtrTesta["et_tipobf"] = this.nTipobfNewTra;
					break;
				default:
					dtrTesta["et_tipobf"] = this.nTipobfNewImp;
					break;
			}


			dtrTesta["et_acuradi"] = strAcq;
			dtrTesta["et_magaz"] = nMagaz;



			// Only type "X" keeps a second warehouse on the header; every other type stores 0.
			switch (this.strTiporkNewDoc)
			{
				case "R":
					// Impegno +
					dtrTesta["et_magaz2"] = 0;
					break;
				case "X":
					// Impegno di trasferimento
					dtrTesta["et_magaz2"] = nMagaz2;
					break;
				default:
					dtrTesta["et_magaz2"] = 0;
					break;
			}


			dtrTesta["et_magimp"] = 0;
			dtrTesta["et_valuta"] = 0;
			// Payment code and price list are written only when the row still holds 0, so a
			// non-zero value already in the row is kept.
			if (CLN__STD.NTSCInt(dtrTesta["et_codpaga"]) == 0)
			{
				dtrTesta["et_codpaga"] = nCodpaga;
			}

			if (CLN__STD.NTSCInt(dtrTesta["et_listino"]) == 0)
			{
				dtrTesta["et_listino"] = nListino;
			}
			dtrTesta = null;
			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}
		finally
		{
			dttMod.Clear();
			dttMod.Dispose();
		}


		return result;
	}

	/// <summary>
	/// Copies article data and quantity from the source row into the new line. Warehouses, delivery
	/// date and the controp and codese checks come from header row 0, so GeneraDoc_Testa must have
	/// filled it first.
	/// </summary>
	public virtual bool GeneraDoc_Corpo(ref DataRow dtrEC, DataRow dtrMo)
	{
		bool result = default;
		try
		{
			object oThis = this;
			this.LogWrite(this.oApp.Tr(ref oThis, 129151182011767578L, "Aggiunta dell'articolo |" + dtrMo["tt_codart"].ToString()), false);

			DataRow dtrEC_DOVE = dtrEC;
			dtrEC_DOVE["codditt"] = ".";
			dtrEC_DOVE["codditt"] = this.strDittaCorrente;
			dtrEC_DOVE["ec_codart"] = dtrMo["tt_codart"].ToString();
			dtrEC_DOVE["ec_fase"] = 0;
			dtrEC_DOVE["ec_descr"] = dtrMo["ar_descr"];
			dtrEC_DOVE["ec_desint"] = dtrMo["ar_desint"];
			dtrEC_DOVE["ec_magaz"] = this.oCleGsor.dttET.Rows[0]["et_magaz"];
			dtrEC_DOVE["ec_magaz2"] = this.oCleGsor.dttET.Rows[0]["et_magaz2"];
			dtrEC_DOVE["ec_flkit"] = " ";
			// The line gets the article's controp only when the header has none, and its VAT code
			// only when the header's et_codese is 0.
			if (CLN__STD.NTSCInt(this.oCleGsor.dttET.Rows[0]["et_controp"]) == 0)
			{
				dtrEC_DOVE["ec_controp"] = dtrMo["ar_controp"];
			}


			if (CLN__STD.NTSCInt(this.oCleGsor.dttET.Rows[0]["et_codese"]) == 0)
			{
				dtrEC_DOVE["ec_codiva"] = dtrMo["ar_codiva"];
			}


			dtrEC_DOVE["ec_datcons"] = this.oCleGsor.dttET.Rows[0]["et_datcons"];
			dtrEC_DOVE["ec_stasino"] = "S";
			dtrEC_DOVE["ec_codcfam"] = CLN__STD.NTSCStr(dtrMo["ar_famprod"]);
			dtrEC_DOVE["ec_commeca"] = 0;
			dtrEC_DOVE["ec_subcommeca"] = "";
			dtrEC_DOVE["ec_codcena"] = 0;
			dtrEC_DOVE["ec_lotto"] = 0;
			// Every line gets the same fixed validity range of 01/01/1900 to 31/12/2099.
			dtrEC_DOVE["ec_datini"] = "01/01/1900";
			dtrEC_DOVE["ec_datfin"] = "31/12/2099";

			dtrEC_DOVE["ec_misura1"] = CLN__STD.NTSCDec(dtrMo["ar_misura1"]);
			dtrEC_DOVE["ec_misura2"] = CLN__STD.NTSCDec(dtrMo["ar_misura2"]);
			dtrEC_DOVE["ec_misura3"] = CLN__STD.NTSCDec(dtrMo["ar_misura3"]);
			dtrEC_DOVE["ec_unmis"] = dtrMo["ar_unmis"];
			dtrEC_DOVE["ec_ump"] = dtrMo["ar_unmis"];
			// QUANT is written to both the package count and the quantity.
			dtrEC_DOVE["ec_colli"] = dtrMo["QUANT"];
			dtrEC_DOVE["ec_quant"] = dtrMo["QUANT"];
			dtrEC_DOVE = null;

			result = true;
		}
		catch (Exception exc)
		{
			object oThis = this;
			if (CLN__STD.GestErrorCallThrow() == true)
			{
				throw new NTSException(CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			}

			SytaVan.NTSEventArgs eArgs = new SytaVan.NTSEventArgs("", CLN__STD.GestError(exc, ref oThis, "", this.oApp.InfoError, "", false));
			this.ThrowRemoteEvent(ref eArgs);

		}


		return result;
	}
}
