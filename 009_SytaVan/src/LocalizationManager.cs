/*
 * Static entry points for localization: one applies translated captions to a form through
 * ClassMembersManager, and the others fetch message text by ID. LoadMessage reads either a given
 * file or, through GetMessage, the resource files of a type and its base classes. Both LoadMessage
 * forms strip every pipe from the result and fall back to the default text, pipes removed, when an
 * exception escapes.
 */
using System;
using System.Collections.Generic;
using Microsoft.VisualBasic;

namespace SytaVan
{
    public class LocalizationManager
    {
        #region Autobinding operations
        public static void AssignTranslatedTextToProperties( System.ComponentModel.Component form, String appDir, String appLang)
        {
            ClassMembersManager cmm = null;
            try
            {
                cmm = new ClassMembersManager(appDir, appLang);
                // Only I18NException is caught here; reflection and cast errors from the walk
                // reach the caller.
                cmm.AssignValues(form);
            }
            catch (I18NException ex)
            {
            }
        }

        #endregion

        #region Messages

        public static String LoadMessage(String resourceFilePath, String messageID, String message)
        {
            string ret = "";
            try
            {
                ret = ResourceManager.ReadMessageFromFile(resourceFilePath, messageID, message).Replace("|", "");
            }
            catch(Exception ex)
            {
                return message.Replace("|", "");
            }
            return ret;
        }

        public static String LoadMessage(Type oType, String appDir, String appLang, String messageID, String message)
        {
            string ret = "";
            try
            {
                ret = GetMessage(oType, appDir, appLang, messageID, message).Replace("|", "");
            }
            catch (Exception ex)
            {
                return message.Replace("|", "");
            }
            return ret;
        }

        /// <summary>
        /// Treats a result equal to the default text as not found, so a translation identical to
        /// the default also sends the search on. Each step recurses on the base type. FRM__CHIL,
        /// CLE__BASE, CLE__BASN and CLD__BASE have their own files read, but the search does not go
        /// past them.
        /// </summary>
        public static String GetMessage(Type oType, String appDir, String appLang, String messageID, String message)
        {
            List<Type> baseTypes;
            string resourceFileName = "";
            string ret = "";

            baseTypes = null;
            resourceFileName = I18NConstants.GetResourceFilePath(oType, appDir, appLang);
            ret = ResourceManager.ReadMessageFromFile(resourceFileName, messageID, message);

            if (ret.Equals(message))
                while (ret.Equals(message))
                {
                    string tn = oType.FullName;
                    if (tn == "SytaVan.FRM__CHIL" || tn == "SytaVan.CLE__BASE"
                        || tn == "SytaVan.CLE__BASN" || tn == "SytaVan.CLD__BASE")
                        break;
                    
                    oType = oType.BaseType;
                    if ((oType != null) && (!(oType.ToString().Equals("System.Object"))))
                        ret = GetMessage(oType, appDir, appLang, messageID, message);
                }

            return ret;
        }

        #endregion
    }
}
