/*
 * Holds the marker strings used in translation keys and messages, and derives a resource file path
 * from the assembly that defines a type.
 */
using System;

using Microsoft.VisualBasic;

namespace SytaVan
{
   internal sealed class I18NConstants
   {
        #region Marker Patterns

        public const string GRID_DATASOURCE_MARKER = "DTT";
        public const string DATATABLE_ROW_ID_SPLITTER = "&";
        public const string MESSAGE_DELIMITER_PATTERN = @"\|";
        public const string MESSAGE_VARIABLE_PART_PATTERN = @"\|[^\|]*\|";
        public const string DIGIT18_PATTERN = @"\d{18}";
        public const string NEW_LINE = "NEW_LINE";
        #endregion
        #region Program and file names

        public static string GetProgramName(object obj)
        {
            string progName = GetProgramName(obj.GetType());
            return progName;
        }

        public static string GetProgramName(Type oType)
        {
            string fullName = oType.Assembly.FullName;
            // An assembly full name begins with its simple name, followed by a comma and the other
            // parts.
            string ret = fullName.Split(',')[0];
            return ret;
        }

        public static string GetResourceFilePath(Type oType, String appDir, String appLang)
        {
            // Plain concatenation: appDir "res/", assembly Foo and language en give
            // "res/Foo_en.int".
            return appDir + GetProgramName(oType) + "_" + appLang + ".int";
        }

        #endregion
    }
}
