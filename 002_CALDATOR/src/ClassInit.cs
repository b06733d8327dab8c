/*
 * Runs the startup sequence: logger setup, loading user settings, connecting to the database,
 * initialising windream, and logging the user in with licence checks. Results mostly go into
 * static fields of ModuleRuntimeVariables rather than return values, and ERROR_STATE receives a
 * short code when a step fails. InitUserLogin reads ModuleMySettings.MyConnectionString and writes
 * through ClassLogger, so it relies on the connection string being set and InitLogger having run.
 * It calls Refresh_Licence itself, so its licence comparisons use values read during that same
 * call.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;

namespace CALDATOR
{
    public class ClassInit
    {
        // Methods
        public void InitLogger()
        {
            // An empty location makes ClassLogger use its default folder under local application
            // data. The Windows user name becomes the file prefix, giving one log file per user
            // and day, and true keeps any existing content of that file.
            ClassLogger.Init("", System.Environment.UserName, true);
            // With false, Add writes no #ACHTUNG# marker or timestamp of its own, so the current
            // time is put into the text here.
            ClassLogger.Add("## ProcessManager für Windream gestartet - " + Conversions.ToString(DateAndTime.Now), false);
            // Whenever the flag is false it is set to true and the application settings are saved.
            if (!ModuleMySettings.LogErrorsOnly)
            {
                ModuleMySettings.LogErrorsOnly = true;
                My.MySettingsProperty.Settings.Save();
            }
        }

        public void InitUserConfig()
        {
            ModuleMySettings.Settings_Load();
        }

        /// <summary>
        /// Returns a boxed bool that is true when ClassDatabase.Init reports success; the connect
        /// is attempted exactly once on either path.
        /// </summary>
        public object InitDatabase()
        {
            bool connectionOK;

            // A null connection string also counts as empty here, since VB CompareString treats
            // null like an empty string.
            if (Operators.CompareString(ModuleMySettings.MyConnectionString, string.Empty, false) == 0)    //Datenbank ist nicht konfiguriert
            {
                Interaction.MsgBox("No Databaseconnection configured. (First Start or Appdata not accessible)\r\nBasic-Config will be loaded.", MsgBoxStyle.Information, null);
                ModuleRuntimeVariables.ERROR_STATE = "NO DB-CONNECTION";
                // ShowDialog blocks, so the connection attempt below runs only after the
                // configuration form is closed.
                My.MyProject.Forms.frmKonfig.ShowDialog();
                connectionOK = Conversions.ToBoolean(ClassDatabase.Init());
            }
            else
            {
                connectionOK = Conversions.ToBoolean(ClassDatabase.Init());
            }

            // On failure ERROR_STATE is replaced with the failed-connection code before the user
            // is told and false is returned.
            if (!connectionOK)
            {
                ModuleRuntimeVariables.ERROR_STATE = "FAILED DBCONNECTION";
                Interaction.MsgBox("Error in init database. (Connection failed) More information in the logfile.", MsgBoxStyle.Critical, null);
                return false;
            }
            return true;
        }

        public object InitWindream()
        {
            object result;
            try
            {
                // If Init throws, _windreamPM still holds the newly created instance while the
                // method returns false.
                _windreamPM = new ClassPMWindream();
                _windreamPM.Init();
                result = true;
            }
            catch (Exception ex)
            {
                // The SetProjectError/ClearProjectError pair keeps the VB Err state in step with
                // the caught exception; the same pattern recurs in every catch below.
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                Interaction.MsgBox("Fehler bei Initialisieren von windream: \r\n" + exception.Message, MsgBoxStyle.Critical, "Achtung:");
                result = false;
                ProjectData.ClearProjectError();
            }
            return result;
        }

        /// <summary>
        /// Reads the encoded licence value from the configuration row with GUID 1, decodes it, and
        /// splits the text at '#' into user count, expiry date and profile limit. Example: a
        /// decoded text of the form 10#…#5 gives LICENSE_COUNT 10 and LICENSE_PROFILES 5. Any
        /// failure, such as a missing row, a decode error, fewer than three parts or an unparsable
        /// number or date, ends in the catch: values assigned before the failing step stay set,
        /// later ones keep their previous values.
        /// </summary>
        public void Refresh_Licence()
        {
            //Wird nur 1x beim Start aufgerufen und weiter intern geprüft
            string Anzahl;
            object LizenzSTRING;
            string[] Lizenzdaten;
            try
            {
                _lizenzManager = new DLLLicenseManager.ClassLicenseManager("<LICENSE_KEY_PASSWORD>", "");
                Anzahl = Conversions.ToString(ClassDatabase.Execute_Scalar("SELECT LIZENZEN FROM TBPM_KONFIGURATION WHERE (GUID = 1)", ModuleMySettings.MyConnectionString, false));
                LizenzSTRING = RuntimeHelpers.GetObjectValue(_lizenzManager.DecodeLicenseKey(Anzahl));
                string lizenzText = LizenzSTRING.ToString();
                char[] separator = new char[] { '#' };
                Lizenzdaten = lizenzText.Split(separator);
                // An empty value from the database gives LICENSE_COUNT 0 instead of converting the
                // first part.
                if (Operators.CompareString(Anzahl, "", false) != 0)
                {
                    ModuleRuntimeVariables.LICENSE_COUNT = Conversions.ToInteger(Lizenzdaten[0]);
                }
                else
                {
                    ModuleRuntimeVariables.LICENSE_COUNT = 0;
                }
                DateTime gueltigBis = Conversions.ToDate(Lizenzdaten[1]); //Gültigkeitcheck
                DateTime now = DateAndTime.Now;

                // Today is taken through ToShortDateString so the time of day drops out; because
                // the test is <= 0, a licence whose last valid day is today already counts as
                // expired.
                if (DateTime.Compare(gueltigBis, Conversions.ToDate(now.ToShortDateString())) <= 0)
                {
                    Interaction.MsgBox("Ihre Lizenz ist abgelaufen!\r\nLetztes Gültigkeitsdatum: " + Lizenzdaten[1] + "\r\nDie Lizenzanzahl wird auf 0 gesetzt\r\nBitte setzen Sie sich mit Nordwind Systems in Verbindung", MsgBoxStyle.Exclamation, null);
                    ModuleRuntimeVariables.LICENSE_EXPIRED = true;
                    ModuleRuntimeVariables.LICENSE_COUNT = 0;
                }
                // The profile limit is read even for an expired licence.
                ModuleRuntimeVariables.LICENSE_PROFILES = Conversions.ToInteger(Lizenzdaten[2]);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                Interaction.MsgBox(exception.Message, MsgBoxStyle.Exclamation, "Fehler bei Licensemanager:");
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Looks up the Windows user, marks them logged in on this machine, loads the admin flag
        /// and compares the number of logged-in users with the licence count. Every exception,
        /// including the two thrown for an unknown user, is caught at the end: it is logged and
        /// ERROR_STATE becomes START INCOMPLETE, so the NO USER value set before throwing does not
        /// survive.
        /// </summary>
        public void InitUserLogin()
        {
            string SQL;
            object profilAnzahl;
            string[] logParts;
            try
            {
                // MAX(GUID) returns one row even when nothing matches, with NULL as its value,
                // which arrives as DBNull; quotes in the name are doubled so it stays inside the
                // SQL string literal.
                SQL = string.Format("SELECT MAX(GUID) FROM TBPM_USER WHERE LOWER(USERNAME) = LOWER('{0}')", System.Environment.UserName.Replace("'", "''"));
                ClassLogger.Add(">> Username: " + System.Environment.UserName, false);
                ModuleRuntimeVariables.CURRENT_USERID = RuntimeHelpers.GetObjectValue(ClassDatabase.Execute_Scalar(SQL, ModuleMySettings.MyConnectionString, true));

                // DBNull means no matching user; a null result, checked next, is treated the same
                // way.
                if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(ModuleRuntimeVariables.CURRENT_USERID)))
                {
                    ClassLogger.Add("User '" + System.Environment.UserName + "' not configured in Useradministration! (DBNull)", true);
                    ModuleRuntimeVariables.ERROR_STATE = "NO USER";
                    throw new Exception("You are not configured in the Useradministration.\r\nPlease contact the system administrator!");
                }
                else if (Information.IsNothing(RuntimeHelpers.GetObjectValue(ModuleRuntimeVariables.CURRENT_USERID)))
                {
                    ClassLogger.Add(" - User: " + System.Environment.UserName + " ' not configured in Useradministration! (nothing)", false);
                    ModuleRuntimeVariables.ERROR_STATE = "NO USER";
                    throw new Exception("You are not configured in the Useradministration.\r\nPlease contact the system administrator!");
                }
                // Refreshed here because the profile limit and licence count used below come from
                // it.
                Refresh_Licence();
                SQL = "SELECT COUNT(GUID) FROM TBPM_PROFILE";
                profilAnzahl = RuntimeHelpers.GetObjectValue(ClassDatabase.Execute_Scalar(SQL, ModuleMySettings.MyConnectionString, true));
                // This is only a notice, and login continues; the boxed count from the database is
                // compared with the limit by late-bound VB comparison.
                if (Operators.ConditionalCompareObjectGreater(profilAnzahl, ModuleRuntimeVariables.LICENSE_PROFILES, false))
                {
                    Interaction.MsgBox("Your amount of configurable profiles is limited to " + ModuleRuntimeVariables.LICENSE_PROFILES.ToString() + " profiles. You can not add more profiles!\r\nPlease contact Nordwind Systems for further licensedetails", MsgBoxStyle.Information, null);
                }
                // The current user is marked logged in before counting, so the count below
                // includes them.
                SQL = string.Format("UPDATE TBPM_USER SET LOGGED_IN = 1, LOGGED_WHERE = '{0}' WHERE GUID = {1}", System.Environment.MachineName.Replace("'", "''"), RuntimeHelpers.GetObjectValue(ModuleRuntimeVariables.CURRENT_USERID));
                ClassDatabase.Execute_non_Query(SQL, false);
                SQL = string.Format("SELECT ADMIN FROM TBPM_USER WHERE GUID = {0}", RuntimeHelpers.GetObjectValue(ModuleRuntimeVariables.CURRENT_USERID));
                ModuleRuntimeVariables.USER_IS_ADMIN = Conversions.ToBoolean(ClassDatabase.Execute_Scalar(SQL, ModuleMySettings.MyConnectionString, true));
                SQL = "SELECT COUNT(*) AS Expr1 FROM TBPM_USER WHERE LOGGED_IN = 1";
                ModuleRuntimeVariables.USERCOUNT_LOGGED_IN = Conversions.ToInteger(ClassDatabase.Execute_Scalar(SQL, ModuleMySettings.MyConnectionString, true));
                if (!ModuleMySettings.LogErrorsOnly)
                    ClassLogger.Add(" >> Anzahl Angemeldete User: " + ModuleRuntimeVariables.USERCOUNT_LOGGED_IN.ToString(), false);
                // Example: 5 licences and 6 logged-in users trigger the warning. For an expired
                // licence the check is skipped, since LICENSE_COUNT was forced to 0 and every
                // login would exceed it.
                if ((ModuleRuntimeVariables.LICENSE_COUNT < ModuleRuntimeVariables.USERCOUNT_LOGGED_IN) & !ModuleRuntimeVariables.LICENSE_EXPIRED)
                {
                    Interaction.MsgBox("Die Anzahl der aktuell angemeldeten User (" + ModuleRuntimeVariables.USERCOUNT_LOGGED_IN.ToString() + ") überschreitet die Anzahl der aktuellen Lizenzen!\r\nAnzahl der Lizenzen: " + ModuleRuntimeVariables.LICENSE_COUNT.ToString() + "\r\nBitte setzen Sie sich mit dem Systembetreuer in Verbindung!", MsgBoxStyle.Critical, "Achtung:");
                    logParts = new string[] { " >> Die Anzahl der aktuell angemeldeten User (", ModuleRuntimeVariables.USERCOUNT_LOGGED_IN.ToString(), ") überschreitet die Anzahl der Lizenzen (", Conversions.ToString(ModuleRuntimeVariables.LICENSE_COUNT), ") für Process Manager!" };
                    ClassLogger.Add(string.Concat(logParts), false);
                    // Only non-admins are logged out again; an admin stays logged in despite the
                    // excess.
                    if (!ModuleRuntimeVariables.USER_IS_ADMIN)
                    {
                        SQL = string.Format("UPDATE TBPM_USER SET LOGGED_IN = 0, LOGGED_WHERE = '' WHERE GUID = {0}", RuntimeHelpers.GetObjectValue(ModuleRuntimeVariables.CURRENT_USERID));
                        ClassDatabase.Execute_non_Query(SQL, true);
                        ClassLogger.Add(" - Wieder abgemeldet", false);
                        ModuleRuntimeVariables.ERROR_STATE = "START INCOMPLETE";
                    }
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception exception = ex;
                ClassLogger.Add("Unexpected Error in InitUserLogin: " + exception.Message, true);
                ModuleRuntimeVariables.ERROR_STATE = "START INCOMPLETE";
                ProjectData.ClearProjectError();
            }
        }

        public ClassInit() {}


        // Fields
        private ClassPMWindream _windreamPM;
        /// <summary>
        /// Replaced with a new instance on every Refresh_Licence call.
        /// </summary>
        public DLLLicenseManager.ClassLicenseManager _lizenzManager;
    }
}
