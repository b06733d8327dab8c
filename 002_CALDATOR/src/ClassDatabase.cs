/*
 * Static helpers that run SQL against SQL Server and Oracle through ADO.NET and hand back boxed
 * results. Init stores the main SQL Server connection string. Return_Datatable, Execute_non_Query
 * and Get_ConnectionString all depend on that stored string, so Init must run before them.
 * Get_ConnectionString builds a provider-specific string from a row of TBPM_CONNECTION, and
 * Return_Datatable_CS uses that string to query another server. Every method opens its own
 * connection per call and catches all exceptions, which it logs with the SQL text. Instead of
 * throwing, it returns null or false.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using Microsoft.VisualBasic;
using Oracle.ManagedDataAccess.Client;

namespace CALDATOR;

/// <summary>
/// Class with methods to establish and use database connection to return data.
/// </summary>
public class ClassDatabase {
	/// <summary>
	/// Assigned only in Init; shared by every method that does not take its own connection string.
	/// </summary>
	private static string SQLSERVERConnectionString;
	private static string OracleConnectionString;

	/// <summary>
	/// Takes Connection-ID and Get the ConnectionString from Database.
	/// </summary>
	/// <param name="id">ConnectionID.</param>
	/// <returns>ConnectionString.</returns>
	public static object Get_ConnectionString(int id) {
		// Stays empty when the ID has no row, when the provider is unknown or when an exception
		// occurs, so callers receive "" rather than null.
		string erg = "";
		try {
			// Runs on the main connection, so Init must have been called. If the lookup fails,
			// Return_Datatable returns null, dt.Rows throws, and the catch below shows a message
			// box.
			DataTable dt = (DataTable)Return_Datatable("SELECT * FROM TBPM_CONNECTION WHERE GUID = " + id, false);
			// Exactly one row is required: zero rows and duplicate GUIDs both fall through to the
			// log entry below.
			if (dt.Rows.Count == 1) {
				object ConnectionType = dt.Rows[0]["SQL_PROVIDER"];
				if (ConnectionType.ToString() == "MS-SQL") {
					// A USERNAME of "WINAUTH" selects integrated security and ignores the stored
					// password. For example, SERVER "s1" and DATENBANK "d1" give
					// "Server=s1;Database=d1;Trusted_Connection=True;".
					if (dt.Rows[0]["USERNAME"].ToString() == "WINAUTH") erg = "Server=" + dt.Rows[0]["SERVER"] + ";Database=" + dt.Rows[0]["DATENBANK"] + ";Trusted_Connection=True;";
					else erg = "Server=" + dt.Rows[0]["SERVER"] + ";Database=" + dt.Rows[0]["DATENBANK"] + ";User Id=" + dt.Rows[0]["USERNAME"] + ";Password=" + dt.Rows[0]["USERNAME"] + ";Password=" + dt.Rows[0]["PASSWORD"] + ";";
				}
				else if (ConnectionType.ToString() == "Oracle") {
					// A BEMERKUNG containing "without tnsnames" makes the code build a full
					// connect descriptor. The host comes from SERVER, the port is fixed at 1521
					// and the service name comes from DATENBANK, so no alias lookup is needed.
					if (dt.Rows[0]["BEMERKUNG"].ToString().Contains("without tnsnames")) {
						erg = "Data Source=(DESCRIPTION=(ADDRESS_LIST=(ADDRESS=(PROTOCOL=TCP)(HOST=" + dt.Rows[0]["SERVER"] + ")(PORT=1521)))(CONNECT_DATA=(SERVER=DEDICATED)(SERVICE_NAME=" + dt.Rows[0]["DATENBANK"] + ")));User Id=" + dt.Rows[0]["USERNAME"] + ";Password=" + dt.Rows[0]["PASSWORD"] + ";";
					}
					else {
						// Otherwise SERVER is used directly as the Data Source value.
						erg = "Data Source=" + dt.Rows[0]["SERVER"] + ";Persist Security Info=True;User Id=" + dt.Rows[0]["USERNAME"] + ";Password=" + dt.Rows[0]["PASSWORD"] + ";Unicode=True";
					}
				}
				else {
					// For any SQL_PROVIDER other than "MS-SQL" or "Oracle", the error is logged
					// and shown, and the method returns "".
					ClassLogger.Add(" - ConnectionType nicht integriert", false);
					Interaction.MsgBox("ConnectionType nicht integriert", MsgBoxStyle.Critical, "Bitte Konfiguration Connection überprüfen!");
				}
			}
			else {
				ClassLogger.Add(" No entry for Connection-ID: " + id, true);
			}
		}
		catch (Exception ex) {
			ClassLogger.Add(" - Error in bei Get ConnectionString - Fehler: \r\n" + ex.Message, true);
			Interaction.MsgBox(ex.Message, MsgBoxStyle.Critical, "Error in Get ConnectionString:");
		}
		return erg;
	}

	/// <summary>
	/// Returns a boxed bool that is true only if the connection opens. The field is assigned before
	/// the test, so it is set even when opening fails.
	/// </summary>
	public static object Init() {
		try {
			SQLSERVERConnectionString = ModuleMySettings.MyConnectionString;

			SqlConnection con = new SqlConnection();
			con.ConnectionString = SQLSERVERConnectionString;
			// The connection is opened and closed at once only to prove that the server and
			// credentials work.
			con.Open();
			con.Close();
			return true;
		}
		catch (Exception ex) {
			ClassLogger.Add("Fehler bei Database-Init: " + ex.Message, true);
			return false;
		}
	}

	/// <summary>
	/// userInput decides whether a message box shows the error together with the SQL. The error is
	/// logged either way, and null comes back, so callers must check for null before casting to
	/// DataTable.
	/// </summary>
	public static object Return_Datatable(string Select_anweisung, bool userInput = false) {
		try {
			SqlConnection con = new SqlConnection();
			con.ConnectionString = SQLSERVERConnectionString;

			con.Open();
			SqlCommand cmd = con.CreateCommand();
			cmd.CommandText = Select_anweisung;
			SqlDataAdapter da = new SqlDataAdapter(cmd);
			DataTable dt = new DataTable();
			// The connection is already open here, so Fill uses it as it is; the next line closes
			// it.
			da.Fill(dt);
			con.Close();
			return dt;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in Return Datatable - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + Select_anweisung, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei Return_Datatable: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + Select_anweisung, false);
			return null;
		}
	}

	/// <summary>
	/// Same steps as Return_Datatable, but the connection string comes from Get_ConnectionString.
	/// An empty result there makes Open fail, and the method returns null.
	/// </summary>
	public static object Return_Datatable_CS(string Select_anweisung, int Conn_ID, bool userInput = false) {
		try {
			string con_str = Get_ConnectionString(Conn_ID).ToString();
			SqlConnection con = new SqlConnection();
			con.ConnectionString = con_str;

			con.Open();
			SqlCommand cmd = con.CreateCommand();
			cmd.CommandText = Select_anweisung;
			SqlDataAdapter da = new SqlDataAdapter(cmd);
			DataTable dt = new DataTable();
			da.Fill(dt);
			con.Close();
			return dt;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in Return_Datatable_CS - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + Select_anweisung, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei Return_Datatable_CS: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + Select_anweisung, false);
			return null;
		}
	}

	/// <summary>
	/// Returns a boxed true once the command has run; the affected-row count is discarded. Any
	/// exception yields false.
	/// </summary>
	public static object Execute_non_Query(string ExecuteCMD, bool userInput = false) {
		try {
			SqlConnection con = new SqlConnection();
			con.ConnectionString = SQLSERVERConnectionString;

			con.Open();
			SqlCommand cmd = con.CreateCommand();
			cmd.CommandText = ExecuteCMD;
			cmd.ExecuteNonQuery();
			cmd.Dispose();
			con.Close();
			return true;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in Execute non query - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + ExecuteCMD, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei Execute_non_Query: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + ExecuteCMD, false);
			return false;
		}
	}

	/// <summary>
	/// Uses the connection string passed in and returns the first column of the first row. The
	/// result is null when there are no rows and DBNull for a SQL NULL. Because an error also
	/// returns null, a failure cannot be told apart from an empty result.
	/// </summary>
	public static object Execute_Scalar(string cmdscalar, string ConString, bool userInput = false) {
		try {
			SqlConnection con = new SqlConnection();
			con.ConnectionString = ConString;

			con.Open();
			SqlCommand cmd = con.CreateCommand();
			cmd.CommandText = cmdscalar;
			object erg = cmd.ExecuteScalar();
			cmd.Dispose();
			con.Close();
			return erg;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in Execute Scalar - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + cmdscalar, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei Execute_Scalar: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + cmdscalar, false);
			return null;
		}
	}

	/// <summary>
	/// Has no userInput flag, so failures are only logged, never shown.
	/// </summary>
	public static object OracleExecute_Scalar(string cmdscalar, string OracleConnection) {
		try {
			OracleConnection con = new OracleConnection();
			OracleCommand cmd = new OracleCommand();
			con.ConnectionString = OracleConnection;

			con.Open();
			cmd = con.CreateCommand();
			cmd.CommandText = cmdscalar;
			object erg = cmd.ExecuteScalar();
			cmd.Dispose();
			con.Close();
			return erg;
		}
		catch (Exception ex) {
			ClassLogger.Add("Fehler bei OracleExecute_Scalar: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + cmdscalar, false);
			return null;
		}
	}

	/// <summary>
	/// Oracle counterpart of Execute_non_Query, with the same true/false result and the same error
	/// handling.
	/// </summary>
	public static object OracleExecute_non_Query(string ExecuteCMD, string OracleConnection, bool userInput = false) {
		try {
			OracleConnection con = new OracleConnection();
			con.ConnectionString = OracleConnection;

			con.Open();
			OracleCommand cmd = con.CreateCommand();
			cmd.CommandText = ExecuteCMD;
			cmd.ExecuteNonQuery();
			cmd.Dispose();
			con.Close();
			return true;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in OracleExecute_non_Query - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + ExecuteCMD, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei OracleExecute_non_Query: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + ExecuteCMD, false);
			return false;
		}
	}

	/// <summary>
	/// Oracle counterpart of Return_Datatable; it returns a filled DataTable, or null on any
	/// exception.
	/// </summary>
	public static object Oracle_Return_Datatable(string Select_anweisung, string OracleConnection, bool userInput = false) {
		try {
			OracleConnection con = new OracleConnection();
			con.ConnectionString = OracleConnection;

			con.Open();
			OracleCommand cmd = con.CreateCommand();
			cmd.CommandText = Select_anweisung;
			OracleDataAdapter da = new OracleDataAdapter(cmd);
			DataTable dt = new DataTable();
			da.Fill(dt);
			con.Close();
			return dt;
		}
		catch (Exception ex) {
			if (userInput == true) Interaction.MsgBox("Error in Oracle Return Datatable - Error-Message:\r\n" + ex.Message + "\r\nSQL-Command:\r\n" + Select_anweisung, MsgBoxStyle.Critical);
			ClassLogger.Add("Fehler bei Oracle_Return_Datatable: " + ex.Message, true);
			ClassLogger.Add("#SQL: " + Select_anweisung, false);
			return null;
		}
	}
}
