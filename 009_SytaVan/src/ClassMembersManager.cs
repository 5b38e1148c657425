/*
 * Pushes translated captions onto a component and onto the components its fields hold, using
 * reflection. AssignValues climbs the component's class chain. For each class it loads that
 * class's pairs through ResourceManager, sets the component's Text from the "Me" entry, and hands
 * the class's declared fields to AssignValuesToFields, which picks the property to set from the
 * field's exact type name. GetExtendedTypes collects fields holding NTSXX or FRMXX components, and
 * AssignExtControlValues translates them recursively with their own type's pairs. Combo, list and
 * grid lookup rows are rewritten in their DataTables through PopulateDataTable and SetDataTable.
 */
using System;
using System.Collections.Generic;
using System.Reflection;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace SytaVan
{
    public class ClassMembersManager
    {
        #region Members
        /// <summary>
        /// Directory prefix joined directly to the resource file name, so it needs its own trailing
        /// separator.
        /// </summary>
        private string appDir;
        private string appLang;
        #endregion

        public ClassMembersManager(string appDir, string appLang)
        {
            this.appDir = appDir;
            this.appLang = appLang;
        }

        /// <summary>
        /// Returns true whenever it finishes. A missing resource file gives an empty pair set, so
        /// that class level translates nothing, but the walk still goes on to the base class.
        /// </summary>
        public bool AssignValues(System.ComponentModel.Component comp)
        {
            FieldInfo[] fieldsList = null;
            Dictionary<string, string> pairsDict = null;
            string actualResFile = "";

            // Starts at the runtime type, so members of the most derived class are translated
            // first, and each base class follows with its own resource file.
            Type oType = comp.GetType();
            while (true)
            {
                string tn = oType.FullName;
                // The test runs before any work at that level, so FRM__CHIL and System.Object
                // themselves are never translated.
                if (tn == "SytaVan.FRM__CHIL" || tn == "System.Object")
                    break;

                if (comp != null)
                {
                    // find fields of current instance
                    actualResFile = I18NConstants.GetResourceFilePath(oType, appDir, appLang);
                    // Keys are member names with the class prefix removed: for class FRMA, the
                    // line "FRMA.lblName=Nome" gives the key "lblName".
                    pairsDict = new ResourceManager(actualResFile, oType.Name).ReadClassComponents();

                    // Text is set on the component itself at every level. When several classes in
                    // the chain have a "Me" entry, the last one visited, the highest base class,
                    // wins. A level without one leaves Text as it is.
                    try
                    {
                        // change title
                        comp.GetType().InvokeMember("Text",
                                                        BindingFlags.SetProperty,
                                                        null,
                                                        comp,
                                                        new object[] { pairsDict["Me"] });
                    }
                    catch (KeyNotFoundException ex) // |Form not found in translated pairs|Non è stata trovata la chiave 'Me' nel dizionario |
                    { }
                    // DeclaredOnly keeps each class to its own fields, so an inherited field is
                    // matched only against the pairs of the class that declares it.
                    fieldsList = oType.GetFields(BindingFlags.DeclaredOnly | BindingFlags.Public | BindingFlags.Instance | BindingFlags.Static | BindingFlags.NonPublic);

                    AssignValuesToFields(comp, fieldsList, pairsDict);

                    // find extended controls
                    Dictionary<Type, List<FieldInfo>> dctExtControls = GetExtendedTypes(fieldsList);
                    AssignExtControlValues(comp, dctExtControls);
                    oType = oType.BaseType;
                }
            }

            return true;
        }

        /// <summary>
        /// Each key type is a nested component class. Its pairs come from the resource file of the
        /// assembly that defines it and are read under its own class name, not the container's.
        /// </summary>
        public bool AssignExtControlValues(
            System.ComponentModel.Component comp,
            Dictionary<Type, List<FieldInfo>> dctExtControls
            )
        {
            bool ok = false;
            Dictionary<Type, List<FieldInfo>> extList = null;
            System.ComponentModel.Component c = null;
            List<FieldInfo> lstExtControls;
            Dictionary<string, string> pairsDict = null;
            string actualResFile = "";

            foreach (Type oType in dctExtControls.Keys)
            {
                // find fields of current instance
                actualResFile = I18NConstants.GetResourceFilePath(oType, appDir, appLang);
                // Pairs are loaded once per type and shared by every field of that type, so two
                // fields of the same class get the same translations.
                pairsDict = new ResourceManager(actualResFile, oType.Name).ReadClassComponents();
                FieldInfo[] fieldsList = null;

                lstExtControls = dctExtControls[oType];

                foreach (FieldInfo fi in lstExtControls)
                {
                     // The cast holds because GetExtendedTypes admits only Component subclasses; a
                     // field still null here is skipped.
                     c = (System.ComponentModel.Component)fi.GetValue(comp);
                     if (c!=null)
                     {
                         // Fields are read from the declared field type, not from the runtime type
                         // of the held object, so members added by a subclass of that type are not
                         // reached.
                         fieldsList = fi.FieldType.GetFields(
                                                BindingFlags.DeclaredOnly |
                                                BindingFlags.Public |
                                                BindingFlags.Instance |
                                                BindingFlags.Static |
                                                BindingFlags.NonPublic);

                         AssignValuesToFields(c, fieldsList, pairsDict);

                         Dictionary<Type, List<FieldInfo>> dctTmpExtControls = GetExtendedTypes(fieldsList);
                         if (dctTmpExtControls.Count != 0)
                             AssignExtControlValues(c, dctTmpExtControls);
                     }
                }
            }

            return ok;
        }

        /// <summary>
        /// Groups fields by declared type. A type is admitted only when it is a Component subclass
        /// and its full name starts with SytaVan.NTSXX or SytaVan.FRMXX; each field is listed once.
        /// An empty array gives an empty dictionary.
        /// </summary>
        public Dictionary<Type,List<FieldInfo>> GetExtendedTypes(FieldInfo[] fldInfoArray)
        {
            Dictionary<Type, List<FieldInfo>> dict = new Dictionary<Type,List<FieldInfo>>();
            foreach (FieldInfo fieldInfo in fldInfoArray)
            {
                // This if has no body of its own and governs the prefix test below, so both
                // conditions must hold.
                if (fieldInfo.FieldType.IsSubclassOf(typeof(System.ComponentModel.Component)))

                if (fieldInfo.FieldType.FullName.StartsWith("SytaVan.NTSXX") ||
                    fieldInfo.FieldType.FullName.StartsWith("SytaVan.FRMXX"))
                {
                    if (!dict.ContainsKey(fieldInfo.FieldType))
                        dict.Add(fieldInfo.FieldType,new List<FieldInfo>());
                    if (!dict[fieldInfo.FieldType].Contains(fieldInfo))
                        dict[fieldInfo.FieldType].Add(fieldInfo);
                }
            }

            return dict;
        }

        /// <summary>
        /// Touches only fields whose name is a key in the pairs and whose type is a Component
        /// subclass. The type is matched by exact full name, so subclasses of the listed types and
        /// all other types are left alone. Returns true when it completes.
        /// </summary>
        public bool AssignValuesToFields(System.ComponentModel.Component comp,
                                        FieldInfo[] fldInfoArray,
                                        Dictionary<string, string> pairsDict)
        {
            // Per-call cache from data source prefix to row translations, so combos at this class
            // level that share a prefix build it once.
            Dictionary<string, Dictionary<string, string>> dict = new Dictionary<string, Dictionary<string, string>>();
            string translatedText = "";

            foreach (FieldInfo fieldInfo in fldInfoArray)
            {
                if (pairsDict.ContainsKey(fieldInfo.Name))
                {
                    // Reassigned for each field, so a grid column's DTT substitution below does
                    // not carry over to the next field.
                    translatedText = pairsDict[fieldInfo.Name];

                    if (fieldInfo.FieldType.IsSubclassOf(typeof(System.ComponentModel.Component)))
                    {
                        string typeName = fieldInfo.FieldType.FullName;

                        if (typeName == "SytaVan.NTSLabel" ||
                            typeName == "SytaVan.NTSTextBoxStr" ||
                            typeName == "SytaVan.NTSTabPage" ||
                            typeName == "SytaVan.NTSButton" ||
                            typeName == "SytaVan.NTSGroupBox")
                        {
                            // the "Text" property is set
                            InvokeMethod(comp, fieldInfo, "Text", translatedText);
                        }
                        else if (typeName == "SytaVan.NTSBarButtonItem" ||
                                 typeName == "SytaVan.NTSBarSubItem" ||
                                 typeName == "SytaVan.NTSBarMenuItem")
                        {
                            // the "Caption" property is set
                            InvokeMethod(comp, fieldInfo, "Caption", translatedText);
                            InvokeMethod(comp, fieldInfo, "Hint", translatedText);
                        }
                        else if (typeName == "SytaVan.NTSGridColumn")
                        {
                            // the "Caption" property of the grid is set
                            InvokeMethod(comp, fieldInfo, "Caption", translatedText);
                            // The column name plus DTT names the prefix of the column's lookup
                            // rows; without that key the caption itself is the prefix. For
                            // example, colState=State and colStateDTT=STATES make rows come from
                            // keys such as STATES&1.
                            if (pairsDict.ContainsKey(fieldInfo.Name + I18NConstants.GRID_DATASOURCE_MARKER))
                                translatedText = pairsDict[fieldInfo.Name + I18NConstants.GRID_DATASOURCE_MARKER];
                            InvokeMethodForGridCombo(comp, fieldInfo, translatedText, pairsDict);
                        }
                        else
                        if (typeName == "SytaVan.NTSCheckBox" ||
                            typeName == "SytaVan.NTSRadioButton")
                        {
                            InvokeMethodForCheckbox(comp, fieldInfo, translatedText);
                        }
                        else
                            if ((typeName == "SytaVan.NTSComboBox") ||
                            (typeName == "SytaVan.NTSListBox"))
                        {
                            // the DataSource property is set
                            InvokeMethodForCombo(comp, fieldInfo, translatedText, pairsDict, ref dict);
                        }
                    }
                }
            }

            return true;
        }

        /// <summary>
        /// Sets one property, named by method, on the object held in the field, and skips a null
        /// field. Errors from InvokeMember, such as a missing property, are not caught here.
        /// </summary>
        private void InvokeMethod(
                            System.ComponentModel.Component comp,
                            FieldInfo fieldInfo,
                            string method,
                            string value
                            )
        {
            object typeOfObj = fieldInfo.GetValue(comp);

            if (typeOfObj != null)
            {
                fieldInfo.FieldType.InvokeMember(method,
                          BindingFlags.SetProperty,
                          null,
                          typeOfObj,
                          new object[] { value });
            }
        }

        /// <summary>
        /// Reads the control's Properties as a RepositoryItemCheckEdit and sets its Caption; any
        /// other item type there raises InvalidCastException.
        /// </summary>
        private void InvokeMethodForCheckbox(
                                System.ComponentModel.Component comp,
                                FieldInfo fieldInfo,
                                string value
                                )
        {
            object typeOfObj = null;
            RepositoryItemCheckEdit ferpItem = null;

            // first I get the type of this field (NTSCheckbox o NTSRadioButton)
            typeOfObj = fieldInfo.GetValue(comp);

            if (typeOfObj != null)
            {
                // then I extract the repository item from the NTSCheckbox
                ferpItem = (RepositoryItemCheckEdit)fieldInfo.FieldType.InvokeMember("Properties",
                                                        BindingFlags.GetProperty,
                                                        null,
                                                        typeOfObj,
                                                        null);
                if (ferpItem != null)
                    ferpItem.Caption = value;
            }
        }

        /// <summary>
        /// Translates the rows of a grid column's lookup editor. Nothing changes when the column,
        /// its editor or the editor's DataSource is null, and a DataSource that is not a DataTable
        /// makes the cast fail.
        /// </summary>
        private void InvokeMethodForGridCombo(
                                    System.ComponentModel.Component comp,
                                    FieldInfo fieldInfo,
                                    string value,
                                    Dictionary<string, string> pairsDict)
        {
            Dictionary<string, string> dataTableDict = new Dictionary<string, string>();
            DataTable dt = null;
            object typeOfObj = null;
            RepositoryItemLookUpEdit ferpItem = null;

            // first I get the value of this field (NTSGridColumn)
            typeOfObj = fieldInfo.GetValue(comp);

            if (typeOfObj != null)
            {
                // then I extract the repository item from the NTSGridColumn and the DataTable
                ferpItem = (RepositoryItemLookUpEdit)fieldInfo.FieldType.InvokeMember("NTSRepositoryComboBox",
                                                        BindingFlags.GetProperty,
                                                        null,
                                                        typeOfObj,
                                                        null);
                if (ferpItem != null && ferpItem.DataSource != null)
                {
                    dt = (DataTable)ferpItem.DataSource;

                    // I create a new Dictionary containing <IdField, ValueField>
                    dataTableDict = PopulateDataTable(value, pairsDict);

                    // I assign the translated text to the repository item's DataTable
                    SetDataTable(dt, value, dataTableDict);
                }
            }
        }

        /// <summary>
        /// Translates the rows bound to a combo or list box, building the pair dictionary for a
        /// prefix only once per call. The control's current SelectedIndex is copied into its
        /// nOldIndexInt member before the rows are rewritten.
        /// </summary>
        private void InvokeMethodForCombo(
                                        System.ComponentModel.Component comp,
                                        FieldInfo fieldInfo,
                                        string value,
                                        Dictionary<string, string> pairsDict,
                                        ref Dictionary<string, Dictionary<string, string>> dict)
        {
            Dictionary<string, string> dataTableDict = new Dictionary<string, string>();
            DataTable dt = null;

            // I get the DataSource property value
            object typeOfObj = fieldInfo.GetValue(comp);

            if (typeOfObj != null)
            {
                // now I take the DataTable
                dt = (DataTable)fieldInfo.FieldType.InvokeMember("DataSource",
                                                                        BindingFlags.GetProperty,
                                                                        null,
                                                                        typeOfObj,
                                                                        null);

                if (dt != null)
                {
                    // I add it to the dictionary: it will be helpful in case I found other combo
                    // with the same datasource (but different index field)
                    if (dict.ContainsKey(value)) // the dataset was already translated
                        dataTableDict = dict[value];
                    else
                    {
                        // I create a new Dictionary containing <IdField, ValueField>
                        dataTableDict = PopulateDataTable(value, pairsDict);
                        // Kept under the prefix alone, so a later control naming the same prefix
                        // reuses it whatever table it is bound to.
                        dict.Add(value, dataTableDict);
                    }

                    // I compare the SelectedIndex before and after updating the datatable
                    // in order to change the current binary value of the combobox
                    NewLateBinding.LateSet(typeOfObj,
                                    null,
                                    "nOldIndexInt",
                                    new object[] { NewLateBinding.LateGet(typeOfObj,
                                                        null,
                                                        "SelectedIndex",
                                                        new object[0],
                                                        null,
                                                        null,
                                                        null) },
                                    null,
                                    null);

                    // I assign the translated text to the datatable
                    SetDataTable(dt, value, dataTableDict);
                }
            }
        }

        /// <summary>
        /// Column 0 of each row is read as the id and column 1 receives the translation; rows whose
        /// id has no entry keep their text.
        /// </summary>
        private void SetDataTable(DataTable datatable, string value, Dictionary<string, string> dataTableDict)
        {
            string translatedText = "";
            string ValueField;

            foreach (DataRow dr in datatable.Rows)
            {
                // Convert.ToString turns a numeric id such as 3 into "3", so it matches the string
                // ids taken from resource keys.
                ValueField = Convert.ToString(dr[0]);

                if (dataTableDict.ContainsKey(ValueField))
                {
                    translatedText = dataTableDict[ValueField];
                    dr[1] = translatedText;
                }
            }
        }

        /// <summary>
        /// Collects the rows for one prefix, turning each key of the form prefix&amp;id into an
        /// id-to-text entry. For example, prefix STATES with STATES&amp;1=Open and
        /// STATES&amp;2=Closed gives {1: Open, 2: Closed}. The splitter is part of the test, so
        /// prefix STATE does not match STATES&amp;1.
        /// </summary>
        private Dictionary<string, string> PopulateDataTable(
                                                    string value,
                                                    Dictionary<string, string> pairsDict)
        {
            Dictionary<string, string> dataTableDict = new Dictionary<string, string>();
            string id = "";

            foreach (string key in pairsDict.Keys)
            {
                if (key.StartsWith(value + I18NConstants.DATATABLE_ROW_ID_SPLITTER))
                {
                    // Only the part between the first and any second & is kept, so STATES&1&x also
                    // gives id 1; when two keys give the same id, the first one enumerated stays.
                    id = key.Split(I18NConstants.DATATABLE_ROW_ID_SPLITTER.ToCharArray())[1];
                    if (!dataTableDict.ContainsKey(id))
                        dataTableDict.Add(id, pairsDict[key]);
                }
            }

            return dataTableDict;
        }
    }
}
