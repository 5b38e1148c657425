/*
 * Parses translation files of field=trans lines into a process-wide DataSet, one table per file
 * path, and answers two lookups. ReadClassComponents returns one class's entries keyed by member
 * name. ReadMessageFromFile finds a message by ID and fills the translation's numbered slots from
 * the default message. A file is parsed on first use and kept, so later edits to it are not seen.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace SytaVan
{
    public class ResourceManager
    {
        #region Members
        private string resourceFileName;
        private string className;
        private static Regex placeholderRegex = new Regex(I18NConstants.MESSAGE_VARIABLE_PART_PATTERN);

        #endregion

        /// <summary>
        /// Table names are the paths as given, so one file reached through two differently written
        /// paths is loaded twice.
        /// </summary>
        private static DataSet dsTranslation = new DataSet();

        /// <summary>
        /// Any path containing BN__TABE makes reads use the FRM__TABE prefix, whatever class name
        /// is passed.
        /// </summary>
        public ResourceManager(string resourceFileName, string className)
        {
            this.resourceFileName = resourceFileName;
            // Poiché le tabelle vengono gestite come il form chiamante, uso questo hack 
            if (resourceFileName.Contains("BN__TABE"))
                this.className = "FRM__TABE";
            else
            {
                this.className = className;
            }
        }

        public Dictionary<string,string> ReadClassComponents()
        {
            DataRow[] rows;
            Dictionary<string, string> pairsDict = new Dictionary<string, string>();

            if (LoadFile(resourceFileName) == false)
                return pairsDict;

            // Matches fields that start with the class name and a dot, with single quotes doubled
            // for the filter syntax. Only the text between the first and second dot becomes the
            // key, and Dictionary.Add throws if two rows yield the same key.
            rows = dsTranslation.Tables[resourceFileName].Select("field LIKE '" + className.Replace("'", "''") + ".%'");

            for (int i = 0, loopTo = rows.Length - 1; i <= loopTo; i++)
                pairsDict.Add(Conversions.ToString(rows[i]["field"]).Split('.')[1], Conversions.ToString(rows[i]["trans"]));

            return pairsDict;
        }

        public static string ReadMessageFromFile(string resourceFileName, string messageID, string message)
        {
            string messageFromDs = message;

            try
            {
                messageFromDs = message;
                if (LoadFile(resourceFileName) == false) return messageFromDs;
                // Any field containing the ID matches, and the first such row in file order is
                // used; no match returns the default message unchanged, pipes included.
                DataRow[] rows = dsTranslation.Tables[resourceFileName].Select("field LIKE '%" + messageID.Replace("'", "''") + "%'");

                if (rows.Length > 0)
                {
                    messageFromDs = Conversions.ToString(rows[0]["trans"]);
                    // A translation made of exactly 18 digits is taken as the ID of another entry
                    // and looked up again in the same file.
                    if (messageFromDs.Length > 0 && messageFromDs.Equals( Regex.Match(messageFromDs, I18NConstants.DIGIT18_PATTERN).ToString()))
                        messageFromDs = ReadMessageFromFile(resourceFileName,messageFromDs,message);
                    else
                    {
                        messageFromDs = FillTemplate(message, messageFromDs);
                    }                        
                }
                return messageFromDs;
            }
            catch (Exception ex)
            {
            }
            
            return messageFromDs;
        }

        /// <summary>
        /// Each |...| segment of the message, pipes removed, fills the next numbered slot: message
        /// "Row |7| of |Sheet|" with template "{1}: row {0}" gives "Sheet: row 7". A slot beyond
        /// the segments throws FormatException, and ReadMessageFromFile then returns the unfilled
        /// translation.
        /// </summary>
        public static string FillTemplate(string messageString, string template)
        {
            List<string> strArr = new List<string>();
            for (int i = 0, loopTo = placeholderRegex.Matches(messageString).Count - 1; i <= loopTo; i++)
                strArr.Add(new Regex(I18NConstants.MESSAGE_DELIMITER_PATTERN).Replace(placeholderRegex.Matches(messageString)[i].Value, "", 2));

            messageString = string.Format(template, strArr.ToArray());
            // Qualora venga passato una stringa di default che contiene esplicitato il messaggio in più righe
            messageString = Regex.Replace(messageString, I18NConstants.NEW_LINE, "\r").Trim();

            return messageString;
        }

        /// <summary>
        /// Returns true when the table is already cached or now loaded. A missing file or read
        /// error gives false and is not cached, so it is tried again next call. Lines split at the
        /// first = only, so "A.b=x=y" stores text "x=y"; lines without = are dropped.
        /// </summary>
        public static bool LoadFile(String resourceFileName)
        {
            try
            {
                if (!dsTranslation.Tables.Contains(resourceFileName))
                {
                    if (File.Exists(resourceFileName))
                    {
                        DataTable dt = new DataTable();
                        dt.Columns.Add("field", typeof(string));
                        dt.Columns.Add("trans", typeof(string));
                        dt.TableName = resourceFileName;

                        using (StreamReader sr = new StreamReader(resourceFileName, System.Text.Encoding.Default))
                        {
                            string oneLine;

                            while ((oneLine = sr.ReadLine()) != null)
                            {
                                string[] arr = oneLine.Split(new char[] { '=' }, 2);

                                if (arr.Length >= 2)
                                    dt.Rows.Add(new object[] { arr[0], arr[1] });
                            }
                        }
                        dt.AcceptChanges();
                        dsTranslation.Tables.Add(dt.Copy());
                    }
                    else
                        return false;
                }
                return true;

            }
            catch (Exception ex)
            {
                return false;
            }

        }
    }

}
