/*
 * Holds process-wide state for the current profile, document, user, SQL configuration, admin flag
 * and license counts as static fields that any code in the program can read or overwrite; nothing
 * here sets them beyond the initializers.
 */
using System.Data;

namespace CALDATOR
{
    internal static class ModuleRuntimeVariables
    {
        /// <summary>
        /// Fields without an initializer start at 0, null or false.
        /// </summary>
        public static int CURRENT_ProfilGUID;
        public static string CURRENT_ProfilName;
        public static string CURRENT_HTML_DOC;
        public static int CURRENT_DOC_ID;
        public static object CURRENT_USERID;
        public static int CURRENT_INDEX_ID;
        public static string CURRENT_OBJECTTYPE;
        public static string CURRENT_DESIGN_TYPE;
        public static int CURRENT_SQL_CON;
        public static string CURRENT_SQL_COMAMND;
        public static DataTable CURRENT_DT_SQL_CONFIG_TABLE;
        public static object ERROR_STATE = "";
        public static bool USER_IS_ADMIN = false;
        public static int LICENSE_COUNT = 0;
        public static bool LICENSE_EXPIRED = false;
        public static int LICENSE_PROFILES = 0;
        public static int USERCOUNT_LOGGED_IN = 0;
    }
}
