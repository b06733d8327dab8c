/*
 * Keeps the program's settings in static fields and fills them from two places: a per-user XML
 * file and a database row. Settings_Load creates the file with default rows when it is missing,
 * reads it back into a DataTable and maps each row to a field by its ConfigName. For the
 * connection string, it first decrypts the password and then hands the result to
 * ClassDatabase.Init. Settings_LoadBasicConfig queries the database, so it depends on the
 * connection string that Settings_Load sets. SaveMySettingsValue rewrites one value in the file
 * but leaves the fields unchanged until the next load.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using static Microsoft.VisualBasic.Interaction;
using static Microsoft.VisualBasic.Conversion;
using static Microsoft.VisualBasic.CompilerServices.Operators;

namespace CALDATOR
{
    /// <summary>
    /// The initializers of the file-backed fields match the default rows written by
    /// CreateConfigTable, so a row missing from the file leaves the same value a new file would
    /// hold.
    /// </summary>
    internal static class ModuleMySettings
    {
        // Config tool used "C:\Users\<username>\AppData\Roaming"
        private static string ConfigPath = Path.Combine(Application.UserAppDataPath, "UserConfig.xml");

        // Connectionstrings
        public static string MyConnectionString = "";
        public static string UniversalViewer = "";
        public static string PDFXChangeViewer = "";
        public static string SumatraViewer = "";
        /// <summary>
        /// Read with Conversions.ToBoolean, so the file value must be a text such as "True" or
        /// "False".
        /// </summary>
        public static bool LogErrorsOnly = true;

        public static int PDFViewer_ZoomMode = 3;

        // vpdfviewer property to determine which pdf viewer to use
        public static string vpdfviewer = "internal";

        // Viewer property the name of the doc viewer to use
        public static string Viewer = "docview";

        // defines the names of the dms date entries stored in the index record array
        public static object IDX_DMS_ERSTELLT = "DMS erstellt";
        /// <summary>
        /// Both index names are typed object because Settings_Load assigns the raw cell value
        /// without conversion; with an inferred XML schema that cell holds a string.
        /// </summary>
        public static object IDX_DMS_ERSTELLT_ZEIT = "DMS erstellt (Zeit)";

        public static string CURRENT_FILE = "";
        /// <summary>
        /// These three come from the database in Settings_LoadBasicConfig, not from the XML file,
        /// and keep their current values when that query does not return exactly one row.
        /// </summary>
        public static string vWLaufwerk = "W";
        public static string vVERSION_DELIMITER = "~";
        public static string vFILE_DELIMITER = "_";

        /// <summary>
        /// loads the config values from the XML config file
        /// </summary>
        /// <returns></returns>
        public static object Settings_Load()
        {
            // Returns a boxed bool: true after the whole file was processed, false after any
            // exception, which is also reported in a message box.
            try
            {
                DataTable dt;
                // create the config file if it does not exist
                if (!File.Exists(ConfigPath))
                {
                    // A fresh file holds the ten default rows from CreateConfigTable.
                    dt = CreateConfigTable();
                    dt.WriteXml(ConfigPath);
                }

                // example from http://support.microsoft.com/kb/307587/EN-US
                dt = (DataTable)GetTablefromXML();
                // Rows are applied in file order, so if a ConfigName appears twice the later row
                // wins; names not matched below are ignored, and fields with no row keep their
                // initial values. Matching is a case-sensitive string comparison. If
                // GetTablefromXML returned null after its own message box, dt.Rows throws here and
                // the outer catch shows a second message.
                foreach (DataRow r in dt.Rows)
                {
                    if (r["ConfigName"].Equals("MyConnectionString"))
                    {
                        // The builder normalizes the stored string, so key synonyms such as Pwd
                        // appear as Password= in its ConnectionString and the password can be read
                        // back through sqlBuilder.Password.
                        var sqlBuilder = new SqlConnectionStringBuilder();
                        sqlBuilder.ConnectionString = Conversions.ToString(r["Value"]);
                        if (sqlBuilder.ConnectionString != "")
                        {
                            string ConnectionString;
                            if (sqlBuilder.ConnectionString.Contains("Password="))
                            {
                                var Cipher = new ClassEncryption("CHANGE_ME_ENCRYPTION_KEY");
                                string decrypted;
                                try
                                {
                                    // The stored password is expected in encrypted form; if
                                    // decryption throws, a line is logged and the stored value is
                                    // used unchanged.
                                    decrypted = Cipher.DecryptData(sqlBuilder.Password);
                                }
                                catch (Exception ex)
                                {
                                    ClassLogger.Add("- the Password could not be decrypted", false);
                                    decrypted = sqlBuilder.Password;
                                }
                                // The replacement runs on the raw stored text, not the normalized
                                // one, and swaps every occurrence of the encrypted password text;
                                // e.g. "Server=S;Password=Xy9" with Xy9 decrypting to pw1 becomes
                                // "Server=S;Password=pw1".
                                ConnectionString = r["Value"].ToString().Replace(sqlBuilder.Password, decrypted);
                            }
                            else
                            {
                                ConnectionString = r["Value"].ToString();
                            }
                            MyConnectionString = ConnectionString;
                            // set the connectionstring in the database class (ClassDatabase)
                            ClassDatabase.Init();
                        }
                        else
                        {
                            // An empty value clears the field without calling ClassDatabase.Init.
                            MyConnectionString = "";
                        }
                    }
                    else if (r["ConfigName"].Equals("LogErrorsOnly"))
                    {
                        LogErrorsOnly = Conversions.ToBoolean(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("UniversalViewer"))
                    {
                        UniversalViewer = Conversions.ToString(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("PDFXChangeViewer"))
                    {
                        PDFXChangeViewer = Conversions.ToString(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("PDFViewer_ZoomMode"))
                    {
                        PDFViewer_ZoomMode = Conversions.ToInteger(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("vpdfviewer"))
                    {
                        vpdfviewer = Conversions.ToString(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("Viewer"))
                    {
                        Viewer = Conversions.ToString(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("SumatraViewer"))
                    {
                        SumatraViewer = Conversions.ToString(r["Value"]);
                    }
                    else if (r["ConfigName"].Equals("IDX_DMS_ERSTELLT"))
                    {
                        IDX_DMS_ERSTELLT = r["Value"];
                    }
                    else if (r["ConfigName"].Equals("IDX_DMS_ERSTELLT_ZEIT"))
                    {
                        IDX_DMS_ERSTELLT_ZEIT = r["Value"];
                    }
                }
            }
            catch (Exception ex)
            {
                MsgBox("Error in LoadMyConfig" + Constants.vbCrLf + ex.Message, MsgBoxStyle.Critical);
                return false;
            }

            return true;
        }

        /// <summary>
        /// gets the XML data and returns a filled datatable
        /// </summary>
        /// <returns></returns>
        private static object GetTablefromXML()
        {
            // ReadXml runs without a schema, so the columns are inferred and hold strings; the
            // first table of the DataSet is the config table. On any error it shows a message box
            // and returns null.
            try
            {
                var ds = new DataSet();
                ds.ReadXml(ConfigPath);
                return ds.Tables[0];
            }
            catch (Exception ex)
            {
                MsgBox("Error in GetTablefromXML" + Constants.vbCrLf + ex.Message, MsgBoxStyle.Critical);
                return null;
            }
        }


        /// <summary>
        /// creates an empty config datatable
        /// </summary>
        /// <returns></returns>
        private static DataTable CreateConfigTable()
        {
            try
            {
                var dtConfig = new DataTable();
                dtConfig.TableName = "MyConfig";

                DataColumn dc_unique_Id;
                // IDs start at 0 and step by 1, so the ten default rows get IDs 0 to 9; ID is also
                // the primary key.
                dc_unique_Id = dtConfig.Columns.Add("ID", typeof(int));
                dc_unique_Id.AutoIncrement = true;
                dc_unique_Id.AutoIncrementSeed = 0L;
                dc_unique_Id.AutoIncrementStep = 1L;
                dtConfig.Columns.Add("ConfigName", typeof(string));
                dtConfig.Columns.Add("Value", typeof(string));

                dtConfig.PrimaryKey = new DataColumn[] { dc_unique_Id };

                DataRow row;

                row = dtConfig.NewRow();
                row["ConfigName"] = "MyConnectionString";
                row["Value"] = "";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "LogErrorsOnly";
                row["Value"] = "True";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "UniversalViewer";
                row["Value"] = "";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "PDFXChangeViewer";
                row["Value"] = "";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "SumatraViewer";
                row["Value"] = "";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "PDFViewer_ZoomMode";
                row["Value"] = "3";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "vpdfviewer";
                row["Value"] = "internal";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "Viewer";
                row["Value"] = "docview";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "IDX_DMS_ERSTELLT";
                row["Value"] = "DMS erstellt";
                dtConfig.Rows.Add(row);

                row = dtConfig.NewRow();
                row["ConfigName"] = "IDX_DMS_ERSTELLT_ZEIT";
                row["Value"] = "DMS erstellt (Zeit)";
                dtConfig.Rows.Add(row);

                // Marks all rows unchanged; WriteXml still writes every row.
                dtConfig.AcceptChanges();

                return dtConfig;
            }
            catch (Exception ex)
            {
                MsgBox("Error in CreateConfigTable" + Constants.vbCrLf + ex.Message, MsgBoxStyle.Critical);
                return null;
            }
        }

        /// <summary>
        /// saves a single XML config setting.
        /// </summary>
        /// <param name="name"></param>
        /// <param name="value"></param>
        /// <returns></returns>
        public static object SaveMySettingsValue(string name, string value)
        {
            try
            {
                // Every row whose ConfigName equals name gets the new value; if none matches, the
                // file is rewritten with its old content and true is still returned.
                DataTable dt = (DataTable)GetTablefromXML();
                foreach (DataRow r in dt.Rows)
                {
                    if (Equals(r["ConfigName"], name))
                        r["Value"] = value;
                }
                dt.AcceptChanges();
                dt.WriteXml(ConfigPath);
            }
            catch (Exception ex)
            {
                MsgBox("Error in SaveConfigValue" + Constants.vbCrLf + ex.Message, MsgBoxStyle.Critical);
                return false;
            }

            return true;
        }

        /// <summary>
        /// loads the config values from the database
        /// </summary>
        /// <returns></returns>
        public static object Settings_LoadBasicConfig()
        {
            try
            {
                DataTable dt;
                // Reads the module row named Record-Organizer through ClassDatabase, which uses
                // the connection string that Settings_Load sets.
                string sql = "select * from tbdd_Modules where NAME = 'Record-Organizer'";
                dt = (DataTable)ClassDatabase.Return_Datatable(sql, false);
                // Exactly one matching row is required; zero or several rows return false and
                // leave the drive and delimiter fields as they were.
                if (dt.Rows.Count == 1)
                {
                    vWLaufwerk = Conversions.ToString(dt.Rows[0]["STRING1"]);
                    vVERSION_DELIMITER = Conversions.ToString(dt.Rows[0]["VERSION_DELIMITER"]);
                    vFILE_DELIMITER = Conversions.ToString(dt.Rows[0]["FILE_DELIMITER"]);
                }
                else
                {
                    return false;
                }
            }
            catch (Exception ex)
            {
                MsgBox("Error in Settings_LoadBasicConfig" + Constants.vbCrLf + ex.Message, MsgBoxStyle.Critical);
                return false;
            }

            return true;
        }
    }
}
