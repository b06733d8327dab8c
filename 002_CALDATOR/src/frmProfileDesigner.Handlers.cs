/*
 * Runs the profile designer form's event handlers. They choose a target index and a fixed or
 * SQL-derived value for final indexing, copy and delete whole profiles across their dependent
 * tables, send a test email and maintain users. Most handlers read the current profile id from
 * PROFILGUIDTextBox, call a table adapter or a SQL statement, and then reload the grid through
 * Refresh_Final_indexe or Refresh_Profildaten. The INSERT_ACTIVE flag ties several steps together.
 * ToolStripButton2_Click fills both index combo boxes and sets it. The insert, save and editor
 * handlers then read it to decide between inserting a new row and updating the selected one, and
 * clear it afterwards. Errors are shown in message boxes and not rethrown.
 */
using System;
using System.Data.SqlClient;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace CALDATOR
{
    public partial class frmProfileDesigner : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Asks _windreamPM for the type code of the chosen index name and sets up the value inputs
        /// to match. Most codes show the text box. Code 4 shows a checkbox preset to checked
        /// instead. The system-stamp group only becomes visible for codes 1, 2, 4097 and 4101. Any
        /// code not listed disables the insert button, so a row of unknown type cannot be created.
        /// A cleared selection (-1) changes nothing, so the controls keep their previous setup.
        /// </summary>
        private void cmbIndexe_SelectedIndexChanged(object sender, global::System.EventArgs e)
        {
            if (this.cmbIndexe.SelectedIndex != -1)
            {
                // Enabled up front; the final else branch turns it off again for unrecognised type
                // codes.
                btnInsert_FinalIndex.Enabled = true;
                btnStampDate.Visible = false;
                btnStampDate.Visible = false;
                int selectedIndex = _windreamPM.GetTypeOfIndex(Convert.ToString(this.cmbIndexe.Text));
                if (selectedIndex == 1)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert: (Text)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = true;
                    btnStampDate.Visible = true;
                    btnStampDate.Visible = true;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 2)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert: (Zahl)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = true;
                    btnStampDate.Visible = true;
                    btnStampDate.Visible = true;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 3)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert: (Decimal)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = false;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4)
                {
                    // Boolean case: the value comes from the checkbox, which is reset to checked
                    // every time the index changes.
                    lblIndex.Text = "Wählen Sie den Boolean-Wert: (Ja/Nein)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = false;
                    grbxSystemStamps.Visible = false;
                    chkbxfinalIndex.CheckState = global::System.Windows.Forms.CheckState.Checked;
                    chkbxfinalIndex.Visible = true;
                }
                else if (selectedIndex == 5)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert: (Date)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = false;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4107)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Zahl)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = false;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4097)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Text)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = true;
                    btnStampDate.Visible = true;
                    btnStampDate.Visible = true;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4100)
                {
                    // For this code the value is typed into the text box as text; the checkbox
                    // stays hidden.
                    lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Boolean)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = false;
                    btnStampDate.Visible = false;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4101)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Date)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = true;
                    btnStampDate.Visible = true;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else if (selectedIndex == 4104)
                {
                    lblIndex.Text = "Definieren Sie den festen Wert - Vektorfeld: (Currency)";
                    lblIndex.Visible = true;
                    txtindexwert_final.Visible = true;
                    grbxSystemStamps.Visible = false;
                    txtindexwert_final.Text = "";
                    chkbxfinalIndex.Visible = false;
                }
                else
                {
                    btnInsert_FinalIndex.Enabled = false;
                }
            }
        }

        /// <summary>
        /// Builds one final-index row for the current profile. In normal mode the target is the
        /// selected index name. In vector mode it is txtBezeichner with the literal "[%VKT" in
        /// front. Connection id 0 and an empty SQL string mark the row as a fixed value. After
        /// either branch the grid is refreshed, INSERT_ACTIVE is cleared and the tab control is
        /// disabled, even if nothing was inserted. The user must then start a new insert with
        /// ToolStripButton2_Click.
        /// </summary>
        private void btnInsert_FinalIndex_Click(object sender, global::System.EventArgs e)
        {
            lblSaveFinalIndex.Visible = false;

            if (CheckBoxPMVEKTOR.Checked == false)  //  'index
            {

                if (cmbIndexe.SelectedIndex != -1)
                {
                    string erstwert = "";
                    // Visibility decides where the value comes from.
                    // cmbIndexe_SelectedIndexChanged hides the text box only for the checkbox
                    // type, so a hidden box means the checkbox state is stored as "True" or
                    // "False".
                    if ((bool)txtindexwert_final.Visible)
                        erstwert = txtindexwert_final.Text;
                    else if (chkbxfinalIndex.CheckState == global::System.Windows.Forms.CheckState.Checked)
                        erstwert = Convert.ToString(true);
                    else
                    {
                        erstwert = Convert.ToString(false);
                    }

                    try
                    {
                        // A non-numeric profile id makes Conversions.ToInteger throw; the catch
                        // below reports it and skips the insert.
                        this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Conversions.ToInteger(this.PROFILGUIDTextBox.Text), cmbIndexe.Text, erstwert, global::System.Environment.UserName, 0, "");
                        lblSaveFinalIndex.Text = "Der Index wurde erfolgreich angelegt - " + Convert.ToString(DateAndTime.Now);
                        lblSaveFinalIndex.Visible = true;
                    }
                    catch (global::System.Exception ex)
                    {
                        ProjectData.SetProjectError(ex);
                        global::System.Exception exs = ex;
                        global::Microsoft.VisualBasic.Interaction.MsgBox(exs.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Fehler bei Anlage Final Index:");
                        ProjectData.ClearProjectError();
                    }
                }
            }
            else
            {
                //PMVekor
                if (Operators.CompareString(txtBezeichner.Text, "", false) != 0)
                {
                    // Reached only when txtBezeichner is non-empty. An empty identifier skips the
                    // insert silently, but the refresh and reset at the end still run.
                    string erstwert = "";
                    if ((bool)txtindexwert_final.Visible)
                        erstwert = txtindexwert_final.Text;
                    else if (chkbxfinalIndex.CheckState == global::System.Windows.Forms.CheckState.Checked)
                        erstwert = "True";
                    else
                    {
                        erstwert = "False";
                    }

                    try
                    {
                        // The stored index name is the identifier with the "[%VKT" literal in
                        // front, e.g. "Kunde" becomes "[%VKTKunde". The value follows the same
                        // text-box or checkbox rule as the normal branch.
                        this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Conversions.ToInteger(this.PROFILGUIDTextBox.Text), "[%VKT" + txtBezeichner.Text, erstwert, global::System.Environment.UserName, 0, "");
                        lblSaveFinalIndex.Text = "Der Index wurde erfolgreich angelegt - " + Convert.ToString(DateAndTime.Now);
                        lblSaveFinalIndex.Visible = true;
                    }
                    catch (global::System.Exception ex)
                    {
                        ProjectData.SetProjectError(ex);
                        global::System.Exception exs = ex;
                        global::Microsoft.VisualBasic.Interaction.MsgBox(exs.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Fehler bei Anlage Final Index in VEKTORFELD:");
                        ProjectData.ClearProjectError();
                    }
                }
            }


            // Runs in every case, so a failed or skipped insert still ends insert mode.
            this.Refresh_Final_indexe();
            INSERT_ACTIVE = false;
            TabControlFinalIndices.Enabled = false;
        }

        private void ToolStripButton1_Click_1(object sender, global::System.EventArgs e)
        {
            Refresh_Final_indexe();
        }

        /// <summary>
        /// After confirmation, copies the current profile in stages. cmdInsert_Copy creates the new
        /// profile row. cmdMaxGuid is read as that row's id. Then the final-indexing rows and the
        /// control rows are copied from the old id to the new one. The copy relies on the new
        /// profile holding the highest GUID at the moment cmdMaxGuid runs. Any exception stops the
        /// remaining stages and shows an error, and stages already done are kept.
        /// </summary>
        private void tsbtnProfilkopieren_Click(object sender, global::System.EventArgs e)
        {
            global::Microsoft.VisualBasic.MsgBoxResult antwort = global::Microsoft.VisualBasic.Interaction.MsgBox("Wollen Sie das gesamte Profil kopieren?\r\nAlle Einstellungen werden übernommen, das Profil wird angelegt und inaktiv gesetzt!", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Bestätigung erforderlich:");
            if (antwort == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
            {
                try
                {
                    // Profil anlegen und optional als Copy markieren
                    this.TBPM_PROFILETableAdapter.cmdInsert_Copy( global::System.Environment.UserName, Conversions.ToInteger(PROFILGUIDTextBox.Text));

                    //Maxguid aus Profile holen und als neue Profil_ID verwenden
                    int maxguid = Convert.ToInt32(this.TBPM_PROFILETableAdapter.cmdMaxGuid());
                    // If maxguid is not positive, nothing else is copied and no message appears.
                    if (maxguid > 0)
                    {
                        //Controls eintragen: neue profil_ID einsetzen, NAME wird aus Controltyp und laufender Nummer erzeugt
                        var SQL = "INSERT INTO TBPM_PROFILE_CONTROLS (NAME, PROFIL_ID, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO, INDEX_NAME, TYP, VALIDATION, CHOICE_LIST, CONNECTION_ID, SQL_UEBERPRUEFUNG, HEIGHT, WIDTH, READ_ONLY, LOAD_IDX_VALUE, FONT_STYLE, FONT_SIZE, FONT_FAMILY, FONT_COLOR) SELECT LOWER(CTRL_TYPE + CONVERT(VARCHAR(4),ROW_NUMBER() OVER (ORDER BY CTRL_TYPE))),@NEW_PROFIL_ID, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, '@User', INDEX_NAME, TYP, VALIDATION, CHOICE_LIST, CONNECTION_ID, SQL_UEBERPRUEFUNG, HEIGHT, WIDTH, READ_ONLY, LOAD_IDX_VALUE, FONT_STYLE, FONT_SIZE, FONT_FAMILY, FONT_COLOR FROM TBPM_PROFILE_CONTROLS AS TBPM_PROFILE_CONTROLS_1 WHERE (PROFIL_ID = @Copy_profilId) ";
                        // ROW_NUMBER runs over all copied controls ordered by CTRL_TYPE, and the
                        // result is lowercased into NAME. For example, source types TXT, CMB, TXT
                        // become cmb1, txt2, txt3. The placeholders are substituted as text. The
                        // user name has its single quotes doubled because it lands inside the
                        // quoted '@User' literal.
                        SQL = SQL.Replace("@NEW_PROFIL_ID", Conversions.ToString(maxguid));
                        SQL = SQL.Replace("@User", global::System.Environment.UserName.Replace("'", "''"));
                        // Converting to int and back means only digits reach the SQL; a
                        // non-numeric id throws and is caught below.
                        SQL = SQL.Replace("@Copy_profilId", Conversions.ToString(Conversions.ToInteger(PROFILGUIDTextBox.Text)));
                        //Final Indexing
                        TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert_Copy(Conversions.ToString(maxguid), global::System.Environment.UserName, Conversions.ToInteger(PROFILGUIDTextBox.Text));

                        // Execute_SQL catches and shows its own errors and returns false. Its
                        // result is not checked here, so the success message follows either way.
                        Execute_SQL(SQL);

                        global::Microsoft.VisualBasic.Interaction.MsgBox("Das Profil " + NAMETextBox.Text + " wurde erfolgreich kopiert!", global::Microsoft.VisualBasic.MsgBoxStyle.Information, "Erfolgsmeldung");
                        Refresh_Profildaten();
                    }
                   


                }
                catch (global::System.Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    global::System.Exception exs = ex;
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler bei Anlage Profilkopie:\r\n" + exs.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Fehler:");
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Opens a new connection with ModuleMySettings.MyConnectionString, runs the statement as a
        /// non-query and returns a boxed true. On any exception it shows the message together with
        /// the SQL text and returns false, so callers never see the exception.
        /// </summary>
        private object Execute_SQL(string SQL)
        {
            try
            {
                SqlConnection Db_Connection = new SqlConnection(ModuleMySettings.MyConnectionString);

                var SQL_command = new SqlCommand(SQL, Db_Connection);

                Db_Connection.Open();
                SQL_command.ExecuteNonQuery();
                SQL_command.Dispose();
                Db_Connection.Close();

                return true;
            }
            catch (global::System.Exception ex)
            {
                ProjectData.SetProjectError(ex);
                global::System.Exception ex2 = ex;
                global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler in Execute_SQL: \r\n" + ex2.Message + "\r\n\r\n SQL: " + SQL, global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly, null);
                ProjectData.ClearProjectError();
                return false;
            }
        }

        /// <summary>
        /// After confirmation, deletes the profile and its dependent data, children first and the
        /// profile row last. Field mappings go before the controls because the mapping delete finds
        /// its rows through the controls' GUIDs. An exception at any step skips the remaining
        /// deletes, and steps already done stay done.
        /// </summary>
        private void tsbtndeleteProfil_Click(object sender, global::System.EventArgs e)
        {

            global::Microsoft.VisualBasic.MsgBoxResult Antwort = global::Microsoft.VisualBasic.Interaction.MsgBox("Sind Sie sicher, dass Sie das Profil " + NAMETextBox.Text + " löschen wollen?", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Bestätigung erforderlich:");
            if (Antwort == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
            {
                try
                {
                    string SQL;
                    string PROFIL_ID = this.PROFILGUIDTextBox.Text;

                    // zuerst evt. vorhandene Feld-Mappings löschen
                    SQL = "delete from TBPM_CONTROL_TABLE where CONTROL_ID in (SELECT GUID FROM TBPM_PROFILE_CONTROLS where PROFIL_ID = " + Conversions.ToString(Conversions.ToInteger(PROFIL_ID)) + ")";
                    ClassDatabase.Execute_non_Query(SQL, false);

                    //Error Logs löschen
                    this.TBPM_ERROR_LOGTableAdapter.DeletePROFIL(Conversions.ToInteger(PROFIL_ID));

                    // zuerst evt. vorhandene Profil-Dateien löschen
                    this.TBPM_PROFILE_FILESTableAdapter.cmdDeleteProfilData(Conversions.ToInteger(PROFIL_ID));

                    // evt. Final indices löschen
                    this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdDelete_ProfilID(Conversions.ToInteger(PROFIL_ID));

                    // Controls danach löschen
                    this.TBPM_PROFILE_CONTROLSTableAdapter.cmdDeleteProfil(Conversions.ToInteger(PROFIL_ID));

                    // evt. Berechtigungen(Usereinträge im Profil) löschen
                    this.TBPROFILE_USERTableAdapter.CmdDelete_ProfilID(Conversions.ToInteger(PROFIL_ID));

                    // Profile am Ende löschen
                    this.TBPM_PROFILETableAdapter.cmdDelete(Conversions.ToInteger(PROFIL_ID));

                    global::Microsoft.VisualBasic.Interaction.MsgBox("Das Profil " + NAMETextBox.Text + " wurde erfolgreich gelöscht!", global::Microsoft.VisualBasic.MsgBoxStyle.Information, "Erfolgsmeldung");
                    Refresh_Profildaten();
                }
                catch (global::System.Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    global::System.Exception exs = ex;
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler bei Löschen des Profils:\r\n" + exs.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Fehler:");
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Sends a test mail only when recipient, sender, SMTP server, user and password are all
        /// non-empty; the non-short-circuit &amp; evaluates every comparison. The configuration is
        /// saved only after the send call returns, so incomplete input saves nothing.
        /// </summary>
        private void Button1_Click_2(object sender, global::System.EventArgs e)
        {
            if (Operators.CompareString(txtemailEmpfaenger.Text, "", false) != 0 & Operators.CompareString(EMAIL_FROMTextBox.Text, "", false) != 0 & Operators.CompareString(EMAIL_SMTPTextBox.Text, "", false) != 0 & Operators.CompareString(EMAIL_USERTextBox.Text, "", false) != 0 & Operators.CompareString(EMAIL_PWTextBox.Text, "", false) != 0)
            {
                email.Send_Log_Mail("<b>Dies ist eine Testemail! Gesendet vom Softwaremodul Process-Manager DD.</b><p>", "Testemail Process-Manager", EMAIL_FROMTextBox.Text, EMAIL_SMTPTextBox.Text, EMAIL_USERTextBox.Text, EMAIL_PWTextBox.Text, txtemailEmpfaenger.Text, true, false);
                Save_Konfiguration();
            }
            else
            {
                global::Microsoft.VisualBasic.Interaction.MsgBox("Bitte geben Sie in allen Pflichtfeldern einen Wert ein!", global::Microsoft.VisualBasic.MsgBoxStyle.Exclamation);
            }
        }

        /// <summary>
        /// The email settings group can only be edited while email is switched on.
        /// </summary>
        private void EMAIL_ACTIVECheckBox_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (EMAIL_ACTIVECheckBox.Checked)
                grpbxEmail.Enabled = true;
            else
            {
                grpbxEmail.Enabled = false;
            }
        }


        /// <summary>
        /// Writes the literal token "vUserName" into the value field; it is stored as typed when
        /// the row is inserted.
        /// </summary>
        private void Button2_Click(object sender, global::System.EventArgs e)
        {
            txtindexwert_final.Text = "vUserName";
        }

        /// <summary>
        /// Writes the literal token "vDate" into the value field, in the same way as the user-name
        /// token.
        /// </summary>
        private void Button3_Click(object sender, global::System.EventArgs e)
        {
            txtindexwert_final.Text = "vDate";
        }

        /// <summary>
        /// Switches between normal mode, where an index is picked in cmbIndexe, and vector mode,
        /// where a free identifier goes into txtBezeichner and the value is a string.
        /// btnInsert_FinalIndex_Click reads CheckBoxPMVEKTOR to decide which inputs to use. Both
        /// branches clear the value text box so no stale value carries over.
        /// </summary>
        private void CheckBox1_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (CheckBoxPMVEKTOR.Checked)
            {
                txtBezeichner.Visible = true;
                cmbIndexe.Visible = false;
                txtBezeichner.Text = "";

                lblIndexPMVektor.Text = "Bezeichner für VektorIndex eingeben:";
                lblIndex.Visible = true;
                lblIndex.Text = "Bitte den festen Wert als String eingeben:";
                txtindexwert_final.Visible = true;
                grbxSystemStamps.Visible = true;
                txtindexwert_final.Text = "";
                chkbxfinalIndex.Visible = false;
            }
            else
            {
                txtBezeichner.Visible = false;
                cmbIndexe.Visible = true;
                lblIndexPMVektor.Text = "Index wählen:";
                lblIndex.Visible = false;
                txtindexwert_final.Visible = false;
                grbxSystemStamps.Visible = false;
                txtindexwert_final.Text = "";
                chkbxfinalIndex.Visible = false;
            }
        }

        private void btnopen_SQLAdmin_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.frmSQL_Admin.ShowDialog();
        }

        private void btnRefreshProfiles_Click(object sender, global::System.EventArgs e)
        {
            Refresh_Profildaten();
        }

        /// <summary>
        /// Starts an insert. It enables the final-index tabs, refills both index combo boxes with
        /// the index names of the selected object type, and sets INSERT_ACTIVE. If _windreamPM
        /// returns null, the combos stay empty but insert mode is still set.
        /// </summary>
        private void ToolStripButton2_Click(object sender, global::System.EventArgs e)
        {
            //INDEX ANLEGEN

            TabControlFinalIndices.Enabled = true;
            cmbIndexe.Items.Clear();
            cmbIndexe2.Items.Clear();


            string[] lstIndexe = _windreamPM.GetIndicesByObjecttype(this.cmbObjekttypen.Text);


            if (lstIndexe != null)
            {
                foreach (string li in lstIndexe)
                {

                    string idxname = li;
                    this.cmbIndexe.Items.Add(idxname);
                    this.cmbIndexe2.Items.Add(idxname);
                }
                // Leaves nothing selected, so the user's first pick raises SelectedIndexChanged
                // and configures the value inputs.
                this.cmbIndexe.SelectedIndex = -1;
            }


            INSERT_ACTIVE = true;
        }

        /// <summary>
        /// Deletes the selected final-index row, using the GUID from the first grid column. A GUID
        /// of 0 or less skips the delete, but the grid refresh and the success message still
        /// follow.
        /// </summary>
        private void ToolStripButton3_Click(object sender, global::System.EventArgs e)
        {
            if (this.TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow == null)
                return;
            int RowIndex = this.TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index;
            int Guid = Conversions.ToInteger(this.TBPM_PROFILE_FINAL_INDEXINGDataGridView[0, RowIndex].Value);
            if (Guid > 0)
                TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdDelete(Guid);
            Refresh_Final_indexe();
            global::Microsoft.VisualBasic.Interaction.MsgBox("Index erfolgreich gelöscht!", global::Microsoft.VisualBasic.MsgBoxStyle.Information, "Hinweis:");
        }


        private void ACTIVECheckBox_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (ACTIVECheckBox.Checked)
                ACTIVECheckBox.BackColor = global::System.Drawing.Color.Lime;
            else
            {
                ACTIVECheckBox.BackColor = global::System.Drawing.Color.Transparent;
            }
        }

        private void btnConnections_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.frmConnection.ShowDialog();
        }

        /// <summary>
        /// Shows the wait cursor while the add-users dialog is open and while the user list
        /// reloads.
        /// </summary>
        private void ToolStripButton4_Click(object sender, global::System.EventArgs e)
        {
            this.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
            My.MyProject.Forms.frmUserKonfig_AddUsers.ShowDialog();
            Load_User();
            this.Cursor = global::System.Windows.Forms.Cursors.Default;
        }

        private void ToolStripButton12_Click(object sender, global::System.EventArgs e)
        {
            Load_User();
        }

        /// <summary>
        /// Refills the TBPM_USER table of the BrilaZo dataset, which the user grid displays; a
        /// failure is shown and the previous data remains.
        /// </summary>
        public void Load_User()
        {
            try
            {
                this.TBPM_USERTableAdapter.Fill(this.BrilaZo.TBPM_USER);
            }
            catch (global::System.Exception ex)
            {
                ProjectData.SetProjectError(ex);

                global::System.Exception ex2 = ex;
                global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler bei LoadUsers: \r\n" + ex2.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Fehler:");
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// After confirmation, empties TBPM_PROFILE_FILES for every profile, not just the current
        /// one. The success message appears only when Execute_non_Query returns true.
        /// </summary>
        private void Button2_Click_1(object sender, global::System.EventArgs e)
        {
            global::Microsoft.VisualBasic.MsgBoxResult antwort = global::Microsoft.VisualBasic.Interaction.MsgBox("Wollen Sie den Tabelleninhalt mit den Profil-Dateien wirklich löschen?\r\nWenn ja müssen Sie auf die Aktualisierung des Jobs warten bis wieder Dateien zur Bearbeitung frei sind.", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Bestätigung erforderlich:");
            if (antwort == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
                if (Operators.ConditionalCompareObjectEqual(ClassDatabase.Execute_non_Query("DELETE FROM TBPM_PROFILE_FILES", false), true, false))
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Der Inhalt der Tabelle TBPM_PROFILE_FILES wurde erfolgreich gelöscht!", global::Microsoft.VisualBasic.MsgBoxStyle.Information);
        }

        /// <summary>
        /// Ignores changes until formloaded is set, so filling the combo during form load does not
        /// run Indexe_eintragen.
        /// </summary>
        private void cmbObjekttypen_SelectedIndexChanged(object sender, global::System.EventArgs e)
        {
            if (formloaded == false)    // nicht beim ersten Durchlauf
                return;

            if (cmbObjekttypen.SelectedIndex != -1)
                Indexe_eintragen();
        }

        /// <summary>
        /// Shows one message box per index of the selected object type, with its name and the type
        /// code that cmbIndexe_SelectedIndexChanged switches on.
        /// </summary>
        private void Button3_Click_1(object sender, global::System.EventArgs e)
        {
            string[] lstIndexe = _windreamPM.GetIndicesByObjecttype(this.cmbObjekttypen.Text);


            if (lstIndexe != null)
            {
                foreach (string li in lstIndexe)
                {
                    global::Microsoft.VisualBasic.Interaction.MsgBox(li + "\r\n" + Conversions.ToString(_windreamPM.GetTypeOfIndex(li)), global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }
            }
        }

        /// <summary>
        /// After confirmation, deletes only the current profile's file rows. TryParse guards the
        /// id; a non-numeric id means no delete and no message.
        /// </summary>
        private void Button3_Click_2(object sender, global::System.EventArgs e)
        {
            global::Microsoft.VisualBasic.MsgBoxResult antwort = global::Microsoft.VisualBasic.Interaction.MsgBox("Wollen Sie die Dateien für dieses Profil wirklich entfernen?\r\nWenn ja müssen Sie auf die Aktualisierung des Jobs warten bis wieder Dateien zur Bearbeitung frei sind.", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Bestätigung erforderlich:");
            int profilId;
            if (antwort == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
                if (int.TryParse(PROFILGUIDTextBox.Text, out profilId) && Operators.ConditionalCompareObjectEqual(ClassDatabase.Execute_non_Query("DELETE FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = " + Conversions.ToString(profilId), false), true, false))
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Die Dateien zum Profil wurden erfolgreich gelöscht!", global::Microsoft.VisualBasic.MsgBoxStyle.Information);

        }

        private void TBPROFILE_USERBindingSource_CurrentChanged(object sender, global::System.EventArgs e)
        {
            lblSaveUser.Visible = false;
        }

        /// <summary>
        /// Deletes the selected user through the PRPM_DELETE_USER procedure and reloads the user
        /// list on success. The MessageBox result is cast to MsgBoxResult, which works because both
        /// enums use the value 6 for Yes.
        /// </summary>
        private void ToolStripButton6_Click(object sender, global::System.EventArgs e)
        {


            int RowIndex = this.TBPM_USERDataGridView.CurrentRow.Index;
            int Guid = Conversions.ToInteger(this.TBPM_USERDataGridView[0, RowIndex].Value);
            if (Guid > 0)
            {
                global::Microsoft.VisualBasic.MsgBoxResult antwort = (global::Microsoft.VisualBasic.MsgBoxResult)System.Windows.Forms.MessageBox.Show("Sind Sie sicher dass Sie diesen User löschen wollen?", "Bestätigung erforderlich:", global::System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question);
                if (antwort == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
                {
                    try
                    {
                        string sqlStm = " EXEC PRPM_DELETE_USER " + Conversions.ToString(Guid);
                        if (Operators.ConditionalCompareObjectEqual(ClassDatabase.Execute_non_Query(sqlStm, true), (object)true, false))
                        {
                            this.Load_User();
                            Load_User();
                        }
                    }
                    catch (global::System.Exception ex)
                    {
                        ProjectData.SetProjectError(ex);
                        global::System.Exception ex2 = ex;
                        global::Microsoft.VisualBasic.Interaction.MsgBox(ex2.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Error in Delete User: ");
                        ProjectData.ClearProjectError();
                    }
                }

            }

        }

        /// <summary>
        /// On the second tab, cmbIndexe2 is enabled only in insert mode, so an existing SQL row
        /// cannot be moved to another index.
        /// </summary>
        private void TabControlFinalIndices_SelectedIndexChanged(object sender, global::System.EventArgs e)
        {
            if (TabControlFinalIndices.SelectedIndex == 1)
            {
                this.cmbIndexe2.Enabled = false;

                if (INSERT_ACTIVE)
                    cmbIndexe2.Enabled = true;
            }
        }

        /// <summary>
        /// In insert mode, it requires a connection, a SQL text and an index, then inserts a row
        /// whose value is the literal "SQL-Command" along with the connection id and the SQL.
        /// Otherwise it updates the connection and SQL of the selected grid row by GUID. The |
        /// operators evaluate all three checks.
        /// </summary>
        private void btnSaveSQLCommand_Click(object sender, global::System.EventArgs e)
        {
            if (INSERT_ACTIVE)
            {
                if (cmbConnection.SelectedIndex == -1 | Operators.CompareString(SQL_COMMANDTextBox.Text, string.Empty, false) == 0 | cmbIndexe2.SelectedIndex == -1)
                {
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Bitte wählen Sie eine Connection und definieren einen SQL-Befehl!", global::Microsoft.VisualBasic.MsgBoxStyle.Exclamation);
                    return;
                }
                // Conversions.ToShort means the selected connection id must fit into a short.
                TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Conversions.ToInteger(PROFILGUIDTextBox.Text), cmbIndexe2.Text, "SQL-Command", global::System.Environment.UserName, Conversions.ToShort(cmbConnection.SelectedValue), SQL_COMMANDTextBox.Text);
                INSERT_ACTIVE = false;
            }
            else
            {
                int RowIndex = this.TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index;
                int Guid = Conversions.ToInteger(this.TBPM_PROFILE_FINAL_INDEXINGDataGridView[0, RowIndex].Value);
                if (Guid > 0)
                    TBPM_PROFILE_FINAL_INDEXINGTableAdapter.cmdUpdateSQL(Conversions.ToShort(cmbConnection.SelectedValue), SQL_COMMANDTextBox.Text, global::System.Environment.UserName, Guid);
            }

            Refresh_Final_indexe();
        }

        /// <summary>
        /// Opens the SQL designer for a final index. In insert mode it first inserts a
        /// "SQL-Command" row (connection 0 when none is chosen), reloads, and moves the binding
        /// source to the highest GUID. That GUID is taken as the new row, so the grid's current row
        /// below is that row. The GUID, the design type "FINAL_INDEX", the SQL text and the
        /// connection id are then placed in ModuleRuntimeVariables before the modal dialog opens.
        /// The grid reloads after the dialog closes.
        /// </summary>
        private void btnEditor_Click(object sender, global::System.EventArgs e)
        {
            int SqlConId = 0;
            // SqlConId keeps 0 unless the selected value compares greater than 0.
            if (Operators.ConditionalCompareObjectGreater(cmbConnection.SelectedValue, 0, false))
                SqlConId = Conversions.ToInteger(cmbConnection.SelectedValue);

            if (INSERT_ACTIVE)
            {
                if (cmbIndexe2.SelectedIndex == -1)
                {
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Bitte wählen Sie einen Index!", global::Microsoft.VisualBasic.MsgBoxStyle.Exclamation);
                    return;
                }
                // The checked cast throws OverflowException for ids above 32767.
                TBPM_PROFILE_FINAL_INDEXINGTableAdapter.CmdInsert(Conversions.ToInteger(this.PROFILGUIDTextBox.Text), this.cmbIndexe2.Text, "SQL-Command", global::System.Environment.UserName, (checked((short)SqlConId)), this.SQL_COMMANDTextBox.Text);
                Refresh_Final_indexe();
                // Compute("MAX(GUID)", "") returns the largest GUID among the loaded rows, and
                // Find returns its position in the binding source.
                this.TBPM_PROFILE_FINAL_INDEXINGBindingSource.Position = this.TBPM_PROFILE_FINAL_INDEXINGBindingSource.Find("GUID", this.BrilaZo.TBPM_PROFILE_FINAL_INDEXING.Compute("MAX(GUID)", ""));
                INSERT_ACTIVE = false;
            }

            int RowIndex = this.TBPM_PROFILE_FINAL_INDEXINGDataGridView.CurrentRow.Index;
            int Guid = Conversions.ToInteger(this.TBPM_PROFILE_FINAL_INDEXINGDataGridView[0, RowIndex].Value);
            if (Guid > 0)
            {
                // These static values are written before ShowDialog, so they must be set in this
                // order before the designer opens.
                ModuleRuntimeVariables.CURRENT_INDEX_ID = Guid;
                ModuleRuntimeVariables.CURRENT_DESIGN_TYPE = "FINAL_INDEX";
                ModuleRuntimeVariables.CURRENT_SQL_COMAMND = this.SQL_COMMANDTextBox.Text;
                ModuleRuntimeVariables.CURRENT_SQL_CON = SqlConId;
                My.MyProject.Forms.frmSQL_DESIGNER.ShowDialog();
            }
            Refresh_Final_indexe();
        }
    }
}
