/*
 * Builds a validation profile's input controls on pnldesigner at runtime and wires their
 * behaviour. Each add_* method creates one control, names it, stores its control id in Tag and
 * places it. Text boxes, date pickers and grids also update first_control and last_control, and
 * the key and value handlers use last_control to decide between moving focus with a simulated TAB
 * and finishing. The text-box and grid handlers look up profile controls whose check SQL mentions
 * the changed control. They substitute the current values, run the SQL on that control's
 * connection and write the first result into the target control. CheckValueExists checks a
 * control's text against its configured SQL through allgFunk.checkValue_Exists.
 */
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CALDATOR
{
	public partial class frmValidator
	{
		#region "Drag"

		/// <summary>
		/// Adds an auto-sized label at (x, y); it takes no part in focus tracking. The returned
		/// object is always null.
		/// </summary>
		public object add_label(int CONTROL_ID, string lblname, string text, int x, int y)
		{
			object add_label = default;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_label - lblname: {lblname} x/y: {x}/{y}");
			var neuLbl = new System.Windows.Forms.Label();
			neuLbl.Name = lblname;
			neuLbl.Text = text;
			neuLbl.AutoSize = true;
			neuLbl.Tag = CONTROL_ID;
			neuLbl.Location = new System.Drawing.Point(x, y);
			this.pnldesigner.Controls.Add(neuLbl);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> LBL: {lblname} hinzugefügt");
			return add_label;
		}

		/// <summary>
		/// Adds a text box. A height over 27 makes it multi-line and accepting Enter: height 50
		/// gives a multi-line box, 20 a single-line one. Read-only boxes leave the tab order and
		/// never become first_control. Focus and key handlers are attached for highlighting,
		/// scanner input and SQL lookups.
		/// </summary>
		public object add_textbox(int CONTROL_ID, string txtname, int x, int y, int width, int height, bool read_only, bool loadindex)
		{
			object add_textbox = default;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_textbox - txtname: {txtname} x/y: {x}/{y}");
			var neuTxtBox = new System.Windows.Forms.TextBox();
			neuTxtBox.Name = txtname;
			neuTxtBox.Tag = CONTROL_ID;

			// 12.01.2018 erlaube mehrzeilige Felder
			if (height > 27)
			{
				neuTxtBox.Multiline = true;
				neuTxtBox.AcceptsReturn = true;
			}
			else
			{
				neuTxtBox.Multiline = false;
				neuTxtBox.AcceptsReturn = false;
			}

			if (read_only)
			{
				neuTxtBox.ReadOnly = true;
				neuTxtBox.TabStop = false;
			}

			neuTxtBox.Size = new System.Drawing.Size(width, height);
			neuTxtBox.Location = new System.Drawing.Point(x, y);
			this.pnldesigner.Controls.Add(neuTxtBox);
			neuTxtBox.GotFocus += OnTextBoxFocus;
			neuTxtBox.LostFocus += OnTextBoxLostFocus;
			neuTxtBox.KeyUp += OnTextBoxKeyUp;
			// first_control is the first non-read-only text box, date picker or grid added.
			// last_control is overwritten on every add, so the order of the add calls decides
			// which control finishes the form.
			if (first_control is null & read_only == false)
				first_control = neuTxtBox;
			last_control = neuTxtBox;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> TXT: {txtname} hinzugefügt");
			return add_textbox;
		}

		/// <summary>
		/// Adds a date picker in short date format; read-only disables it. The GUID lookup result
		/// is only written to the log.
		/// </summary>
		public object add_DTP(int CONTROL_ID, string dtpname, int x, int y, int width, int height, bool read_only, bool loadindex)
		{
			object add_cmb = default;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DTP - dtpname: {dtpname} x/y: {x}/{y}");
			var neuDTP = new System.Windows.Forms.DateTimePicker();
			neuDTP.Name = dtpname;
			neuDTP.Tag = CONTROL_ID;
			neuDTP.Size = new System.Drawing.Size(width, height);
			neuDTP.Location = new System.Drawing.Point(x, y);
			neuDTP.Format = DateTimePickerFormat.Short;
			if (read_only)
			{
				neuDTP.Enabled = false;
				neuDTP.TabStop = false;
			}

			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DTP - Get GUID ");
			int? GUID = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(ModuleRuntimeVariables.CURRENT_ProfilGUID, dtpname);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DTP - GUID: {Conversions.ToString(GUID)}");
			this.pnldesigner.Controls.Add(neuDTP);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> CMB: {dtpname} hinzugefügt");
			neuDTP.ValueChanged += OnDTPValueChanged;
			if (first_control is null & read_only == false)
				first_control = neuDTP;
			last_control = neuDTP;
			return add_cmb;
		}

		/// <summary>
		/// Takes height and width before x and y, unlike the other add methods. The grid gets one
		/// unnamed text column 30 pixels narrower than the grid, e.g. width 200 gives a column of
		/// 170; the checked subtraction throws on overflow. RowValidating is wired to run the SQL
		/// lookup.
		/// </summary>
		public object add_DGV(int CONTROL_ID, string dgvname, int height, int width, 
			int x, int y, bool read_only, bool loadindex)
		{
			object add_DGV = default;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DGV - dgvname: {dgvname} x/y: {x}/{y}");
			var neuDGV = new System.Windows.Forms.DataGridView();
			neuDGV.AllowUserToOrderColumns = false;
			neuDGV.Name = dgvname;
			neuDGV.Tag = CONTROL_ID;
			neuDGV.Size = new System.Drawing.Size(width, height);
			neuDGV.Location = new System.Drawing.Point(x, y);
			neuDGV.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Aqua;

			var column1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			column1.HeaderText = "";
			column1.Name = "column1";
			column1.Width = checked(neuDGV.Width - 30);
			neuDGV.Columns.Add(column1);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DGV - Get GUID ");
			int? GUID = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(ModuleRuntimeVariables.CURRENT_ProfilGUID, dgvname);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_DGV - GUID: {Conversions.ToString(GUID)}");

			this.pnldesigner.Controls.Add(neuDGV);
			neuDGV.RowValidating += onDGVRowValidating;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> dgv: {dgvname} hinzugefügt");
			if (first_control is null & !read_only)
				first_control = neuDGV;
			last_control = neuDGV;

			return add_DGV;
		}

		/// <summary>
		/// Adds a grid whose columns come from the TBPM_CONTROL_TABLE rows of this control's GUID
		/// in the profile: header, column name and width per row. Users may add rows but not delete
		/// them or resize rows and columns.
		/// </summary>
		public object add_TABLE(int CONTROL_ID, string tableName, int x, int y, int vwidth, int vheight, bool read_only)
		{
			object add_TABLE = default;
			var neuTablle = new System.Windows.Forms.DataGridView();
			neuTablle.Name = tableName;
			neuTablle.Size = new System.Drawing.Size(vwidth, vheight);
			neuTablle.Cursor = System.Windows.Forms.Cursors.Hand;
            neuTablle.Tag = CONTROL_ID;
            neuTablle.Location = new System.Drawing.Point(x, y);
			neuTablle.AllowUserToAddRows = true;
			neuTablle.AllowUserToDeleteRows = false;
			neuTablle.AllowUserToResizeColumns = false;
			neuTablle.AllowUserToResizeRows = false;
			neuTablle.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Aqua;

			int? GUID = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(ModuleRuntimeVariables.CURRENT_ProfilGUID, tableName);
			// A null GUID makes the lifted comparison null, so argExpr1 == true fails and the
			// table gets no columns.
			bool? argExpr1 = GUID > 0;
			if (argExpr1 == true)
			{
				TBPM_CONTROL_TABLETableAdapter.Fill(BrilaZo.TBPM_CONTROL_TABLE, GUID.Value);
				DataTable awControlTable = BrilaZo.TBPM_CONTROL_TABLE;
				if (awControlTable.Rows.Count > 0)
				{
					foreach (DataRow newRow in awControlTable.Rows)
					{
						var column = new System.Windows.Forms.DataGridViewTextBoxColumn();
						column.HeaderText = Conversions.ToString(newRow["SPALTEN_HEADER"]);
						column.Name = Conversions.ToString(newRow["SPALTENNAME"]);
						column.Width = Conversions.ToInteger(newRow["SPALTENBREITE"]);
						neuTablle.Columns.Add(column);
					}
				}
			}
			pnldesigner.Controls.Add(neuTablle);
			if (!ModuleMySettings.LogErrorsOnly)
			{
				ClassLogger.Add($" >> Tabelle: {tableName} hinzugefügt");
			}
			if (first_control is null & read_only == false)
			{
				first_control = neuTablle;
			}
			last_control = neuTablle;
			return add_TABLE;
		}

		/// <summary>
		/// Adds an auto-sized checkbox. It attaches no handlers and is not tracked as first or last
		/// control.
		/// </summary>
		public object add_Checkbox(int CONTROL_ID, string chkname, string text, int x, int y, bool read_only, bool loadindex)
		{
			object add_Checkbox = default;
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> In add_label - lblname: {chkname} x/y: {x}/{y}");
			var neuCHK = new System.Windows.Forms.CheckBox();
			neuCHK.Name = chkname;
			neuCHK.Text = text;
			neuCHK.Tag = CONTROL_ID;
			neuCHK.AutoSize = true;
			neuCHK.Location = new System.Drawing.Point(x, y);
			this.pnldesigner.Controls.Add(neuCHK);
			if (!ModuleMySettings.LogErrorsOnly)
				ClassLogger.Add($" >> CHK: {chkname} hinzugefügt");

			return add_Checkbox;
		}

		/// <summary>
		/// Resets every text box, combo box and grid on the panel. It compares exact type names, so
		/// only controls of exactly these classes are cleared; date pickers and checkboxes keep
		/// their values. It then calls set_foreground and focuses first_control if one exists.
		/// </summary>
		public void Clear_all_Input()
		{
			foreach (System.Windows.Forms.Control crlitem in this.pnldesigner.Controls)
			{
				string typeinfo = crlitem.GetType().ToString();
				string argexpr = typeinfo;
				if (Operators.CompareString(argexpr, "System.Windows.Forms.TextBox", false) == 0)
				{
					crlitem.Text = "";
				}
				else if (Operators.CompareString(argexpr, "System.Windows.Forms.ComboBox", false) == 0)
				{
					var crlcmb = ((System.Windows.Forms.ComboBox)crlitem);
					crlcmb.SelectedIndex = -1;
				}
				else if (Operators.CompareString(argexpr, "System.Windows.Forms.DataGridView", false) == 0)
				{
					var crltbl = ((System.Windows.Forms.DataGridView)crlitem);
					if (crltbl.Rows.Count > 0)
						crltbl.Rows.Clear();
				}
			}
			set_foreground();
			if (first_control is object)
				first_control.Focus();
		}

		public void OnTextBoxFocus(object sender, EventArgs e)
		{
			var tbx = (System.Windows.Forms.TextBox)sender;
			// Lime marks the active box, and selecting all text lets the next scan or keystroke
			// replace the old value.
			tbx.BackColor = System.Drawing.Color.Lime;
			tbx.SelectAll();
		}

		public void OnTextBoxLostFocus(object sender, EventArgs e)
		{
			var tbx = (System.Windows.Forms.TextBox)sender;
			tbx.BackColor = System.Drawing.Color.White;
		}

		/// <summary>
		/// Reacts to Enter or Tab in a non-empty text box while the form is not closing and the
		/// indexes are loaded. It finds every profile control whose SQL_UEBERPRUEFUNG contains this
		/// box's name. For each one that has a connection and a SQL, it fills the [%name]
		/// placeholders with current control values, runs the SQL and writes the first result into
		/// that control. It then finishes or moves focus on.
		/// </summary>
		public void OnTextBoxKeyUp(object sender, System.Windows.Forms.KeyEventArgs e)
		{
			object ReturnValue = default;
			var tbx = (System.Windows.Forms.TextBox)sender;

			// Filterung der Eingabe: Datawedge sendet scanned Code gefolgt vom ENTER Taste -> TAB anfügen. 
			if (!(Operators.CompareString(tbx.Text, string.Empty, false) == 0) & me_closing == false & _Indexe_Loaded == true)
			{
				if (e.KeyCode == System.Windows.Forms.Keys.Return | e.KeyCode == System.Windows.Forms.Keys.Tab)
				{
					try
					{
						// ermittle die ControlID des betreffenden Controls
						int? intCTRL_ID = VWPM_CONTROL_INDEXTableAdapter.cmdGetControlID(ModuleRuntimeVariables.CURRENT_ProfilGUID, tbx.Name);

						string strMethod = string.Format("select NAME,CONNECTION_ID,SQL_UEBERPRUEFUNG FROM TBPM_PROFILE_CONTROLS " +
							"WHERE PROFIL_ID = {0} AND " +
							"SQL_UEBERPRUEFUNG LIKE '%{1}%'", ModuleRuntimeVariables.CURRENT_ProfilGUID, tbx.Name.Replace("'", "''"));

						DataTable awResultTable = (DataTable)ClassDatabase.Return_Datatable(strMethod);

						if (!Information.IsNothing(awResultTable) && awResultTable.Rows.Count > 0)
							foreach (DataRow resRow in awResultTable.Rows)
							{

								try
								{
									// ermittle Zielfeld
									string strZielFeld = resRow[0].ToString();

									// ermittle Method
									if (!(Information.IsDBNull(resRow[1]) | Information.IsDBNull(resRow[2])))
									{
										object strCurrentMethod = resRow[2];

										// RegEx für muster []
										string strRegEx = @"\[%{1}[a-zA-Z0-9\!\$\&\/\(\)\=\?\,\.\-\;\:_öÖüÜäÄ\#\'\+\*\~\{\}\@\€\<\>\ ]+]{1}";

										// Each match has the form [%name]. Substring(2, Length -
										// 3) strips the "[%" and the "]": "[%txtKunde]" has 11
										// characters, so Substring(2, 8) gives "txtKunde".
										var re = new System.Text.RegularExpressions.Regex(strRegEx);
										// find in method for values of controls
										System.Text.RegularExpressions.MatchCollection matches = re.Matches(Conversions.ToString(strCurrentMethod));
										foreach (System.Text.RegularExpressions.Match element in matches)
										{
											try
											{
												if (!ModuleMySettings.LogErrorsOnly)
													ClassLogger.Add($" >> element in RegeX: {element.Value}");
												// take the value and inject the actual value of the control
												string strControlName = element.Value.Substring((2), element.Value.Length - 3);

												// determine Control type and get value
												if (strControlName.Contains("txt"))
												{
													// The control type is taken from the name: one
													// containing "txt" is read as a text box, one
													// containing "cmb" as a combo box. A failure for one
													// placeholder is logged and the loop continues with
													// the next.
													var crlTxbx = (System.Windows.Forms.TextBox)pnldesigner.Controls[strControlName];
													ReturnValue = crlTxbx.Text;
												}
												else if (strControlName.Contains("cmb"))
												{
													var crlCmb = (System.Windows.Forms.ComboBox)pnldesigner.Controls[strControlName];
													ReturnValue = crlCmb.Text;
												}

												// inject Value into SQL
												strCurrentMethod = strCurrentMethod.ToString().Replace(element.Value, Conversions.ToString(ReturnValue)?.Replace("'", "''"));
											}
											catch (Exception ex)
											{
												ClassLogger.Add("Unexpected Error in Checking control values for Variable SQL Result - ERROR: " + ex.Message, true);
											}
										}

										// ermittle Resultat
										DataTable awDTResults = (DataTable)ClassDatabase.Return_Datatable_CS(Conversions.ToString(strCurrentMethod), Conversions.ToInteger(resRow[1]));
										// Only the first result row is used. DBNull is not
										// Nothing, so a database null writes an empty string. Zero
										// rows write "NO RESULT" into the target control.
										if (awDTResults.Rows.Count >= 1)
										{
											foreach (DataRow erow in awDTResults.Rows)
											{
												object argRes = erow[0];
												object argvon = argRes;
												if (!Information.IsNothing(RuntimeHelpers.GetObjectValue(argvon)))
												{
													// Ergebniswert in das Zielfeld übernehmen
													pnldesigner.Controls[strZielFeld].Text = argRes.ToString();
													break;
												}
												else
												{
													pnldesigner.Controls[strZielFeld].Text = "RESULT = NOTHING";
													break;
												}
											}
										}
										else
											pnldesigner.Controls[strZielFeld].Text = "NO RESULT";
									}
								}
								catch (Exception ex)
								{
									ClassLogger.Add("Unexpected Error in Display SQL result for control: " + resRow[0].ToString() + " - ERROR: " + ex.Message, true);
								}
							}
					}
					catch (Exception ex)
					{
						ClassLogger.Add("Unexpected Error in Eventhandler Variable SQL Result - ERROR: " + ex.Message, true);
					}

					// wenn letzte Control > Abschlag dialog zeigen
					if (Operators.CompareString(tbx.Name, last_control.Name, false) == 0)
					{
						// Reached even when the lookup failed, because that block catches and logs
						// its own errors. The last control ends the form; any other control passes
						// focus on.
						Abschluss();
					}
					else
					{
						SendKeys.Send("{TAB}");
					}
				}
			}
		}

		/// <summary>
		/// Runs the same lookup when a grid row is validated. Instead of [%name] placeholders,
		/// every occurrence of the grid's name in the SQL is replaced by the first cell of that
		/// row, with quotes doubled. An empty cell throws in ToString; the error is logged for that
		/// target and the next one is tried.
		/// </summary>
		public void onDGVRowValidating(object sender, System.Windows.Forms.DataGridViewCellCancelEventArgs e)
		{
			var dgv = (System.Windows.Forms.DataGridView)sender;

			try
			{
				// ermittle die ControlID des betreffenden Controls
				int? intCTRL_ID = VWPM_CONTROL_INDEXTableAdapter.cmdGetControlID(ModuleRuntimeVariables.CURRENT_ProfilGUID, dgv.Name);

				string strMethod = string.Format("select NAME,CONNECTION_ID,SQL_UEBERPRUEFUNG FROM TBPM_PROFILE_CONTROLS " +
					"WHERE PROFIL_ID = {0} AND " +
					"SQL_UEBERPRUEFUNG LIKE '%{1}%'", ModuleRuntimeVariables.CURRENT_ProfilGUID, dgv.Name.Replace("'", "''"));

				DataTable awResultTable = (DataTable)ClassDatabase.Return_Datatable(strMethod);

				if (!Information.IsNothing(awResultTable) && awResultTable.Rows.Count > 0)
					foreach (DataRow resRow in awResultTable.Rows)
					{

						try
						{
							// ermittle Zielfeld
							string strZielFeld = resRow[0].ToString();

							// ermittle Method
							if (!(Information.IsDBNull(resRow[1]) | Information.IsDBNull(resRow[2])))
							{
								object strCurrentMethod = resRow[2];

								string strRow2;
								strRow2 = dgv.Rows[e.RowIndex].Cells[0].Value.ToString();
								strCurrentMethod = strCurrentMethod.ToString().Replace(dgv.Name, strRow2.Replace("'", "''"));

								// ermittle Resultat
								DataTable awDTResults = (DataTable)ClassDatabase.Return_Datatable_CS(Conversions.ToString(strCurrentMethod), Conversions.ToInteger(resRow[1]));
								if (awDTResults.Rows.Count >= 1)
								{
									foreach (DataRow erow in awDTResults.Rows)
									{
										object argRes = erow[0];
										object argvon = argRes;
										if (!Information.IsNothing(RuntimeHelpers.GetObjectValue(argvon)))
										{
											// Ergebniswert in das Zielfeld übernehmen
											pnldesigner.Controls[strZielFeld].Text = argRes.ToString();
											break;
										}
										else
										{
											pnldesigner.Controls[strZielFeld].Text = "RESULT = NOTHING";
											break;
										}
									}
								}
								else
									pnldesigner.Controls[strZielFeld].Text = "NO RESULT";
							}
						}
						catch (Exception ex)
						{
							ClassLogger.Add("Unexpected Error in Display SQL result for control: " + resRow[0].ToString() + " - ERROR: " + ex.Message, true);
						}
					}
			}
			catch (Exception ex)
			{
				ClassLogger.Add("Unexpected Error in Eventhandler Variable SQL Result - ERROR: " + ex.Message, true);
			}
		}

		/// <summary>
		/// After a real selection, once the indexes are loaded, moves focus on with a simulated TAB
		/// unless this combo is the last control.
		/// </summary>
		public void OnCmbselectedIndex(object sender, EventArgs e)
		{
			var cmb = (System.Windows.Forms.ComboBox)sender;
            // Filterung der Eingabe: Datawedge sendet scanned Code gefolgt vom ENTER Taste -> TAB anfügen. 
            if (!(cmb.SelectedIndex == -1) & _Indexe_Loaded == true)
			{
				if (Operators.CompareString(cmb.Name, last_control.Name, false) == 0)
				{
                }
				else
                {
                    SendKeys.Send("{TAB}");
                }
			}
		}

		/// <summary>
		/// Stores the picked date in ValueDTP and moves focus on unless this picker is the last
		/// control; changes before the indexes are loaded are ignored.
		/// </summary>
		public void OnDTPValueChanged(object sender, EventArgs e)
		{
			var dtp0 = (System.Windows.Forms.DateTimePicker)sender;
			if (_Indexe_Loaded == true)
			{
				ValueDTP = dtp0.Value;
				if (Operators.CompareString(dtp0.Name, last_control.Name, false) == 0)
				{
				}
				else
				{
					SendKeys.Send("{TAB}");
				}
			}
		}

		private object CheckValueExists(System.Windows.Forms.Control control)
		{
			object CheckValueExists = default;
			try
			{
				DataTable awResultTable = BrilaZo.VWPM_CONTROL_INDEX;
				foreach (DataRow awRow in awResultTable.Rows)
				{
					if (Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(awRow["PROFIL_ID"], ModuleRuntimeVariables.CURRENT_ProfilGUID, false),
									Operators.CompareObjectEqual(awRow["CTRL_NAME"], control.Name, false))))
					{
						object strMethod = RuntimeHelpers.GetObjectValue(awRow["SQL_UEBERPRUEFUNG"]);
						// Check if a Method is configured
						if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(strMethod)))
						{
							if (!ModuleMySettings.LogErrorsOnly)
								ClassLogger.Add($" >> SQL Check is not configured!");
							CheckValueExists = true;
							break;
						}
						else if (strMethod.ToString().Length > 0 && Operators.ConditionalCompareObjectNotEqual(awRow["INDEX_NAME"], "DD PM-ONLY FOR DISPLAY", false))
						{
							// A DBNull CONNECTION_ID makes ToInteger throw, which the catch turns
							// into false.
							string connectionString = Conversions.ToString(GetConnectionString(Conversions.ToInteger(awRow["CONNECTION_ID"])));
							if (Operators.ConditionalCompareObjectEqual(allgFunk.checkValue_Exists(Conversions.ToString(awRow["SQL_UEBERPRUEFUNG"]), "@Eingabe", control.Text, Conversions.ToString(awRow["TYP"]), connectionString, ModuleRuntimeVariables.CURRENT_ProfilGUID), true, false))
							{
								CheckValueExists = true;
								break;
							}
							else
							{
								// The message naming the rejected value is written to the
								// application settings and saved before false is returned.
								My.MySettingsProperty.Settings.errormessage = "Der eingegebene Wert '" + control.Text + "' existiert nicht in der Datenbank!";
								My.MySettingsProperty.Settings.Save();
								CheckValueExists = false;
								break;
							}
						}
						else
						{
							CheckValueExists = true;
							break;
						}
					}
				}
			}
			catch (Exception ex)
			{
				ClassLogger.Add("Unvorhergesehener Fehler bei CheckValueExists:" + ex.Message, true);
				CheckValueExists = false;
			}

			return CheckValueExists;
		}

		#endregion
	}
}
