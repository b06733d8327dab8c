/*
 * Lets the user select, drag, resize, delete and reconfigure controls placed on the design panel,
 * and stores their settings through table adapters. Selection handlers set akt_ctrl, look up the
 * control's GUID from its name and load its record into the property editors. The MouseDown,
 * MouseMove and MouseUp handlers share akt_ctrl, begin_location and m_Moving to move a control,
 * and MouseUp saves the new position. Property edits, size buttons and index changes all end in
 * Save_Control. Toolbox buttons use MouseIsDown to start a drag-and-drop that carries a short
 * string key.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace CALDATOR
{
	public partial class frmFormDesigner : global::System.Windows.Forms.Form
	{

		/// <summary>
		/// Selects a date picker and loads its record. It then shows the editors that apply to it:
		/// caption and choice list are hidden, while the index, validation, read-only and
		/// load-value options are shown.
		/// </summary>
		public void OndtpClick(object sender, global::System.EventArgs e)
		{
			this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
			var dtp = (global::System.Windows.Forms.DateTimePicker)sender;
			this.GetControlGUID(dtp.Name);
			this.Load_indexe();
			this.Load_Control();
			this.lblBeschriftung.Visible = false;
			this.CTRL_TEXTTextBox.Visible = false;
			this.lblIndex.Visible = true;
			this.cmbIndex.Visible = true;
			this.rbIndex.Visible = true;
			this.rbVektor.Visible = true;
			this.CheckBoxAuswahlliste.Visible = false;
			this.VALIDATIONCheckBox.Visible = true;
			this.gbx_CTRL.Visible = true;
			this.CHOICE_LISTTextBox.Visible = false;
			this.READ_ONLYCheckBox.Visible = true;
			this.LOAD_IDX_VALUECheckBox.Visible = true;
		}

		/// <summary>
		/// Selects a grid and shows its settings. A grid with more than one column gets the vector
		/// index list and may resolve a column GUID. A grid with one column gets the normal index
		/// list and has its column GUID cleared.
		/// </summary>
		public void OndgvClick(object sender, global::System.EventArgs e)
		{

			this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
			var dgv = (global::System.Windows.Forms.DataGridView)sender;
			this.GetControlGUID(dgv.Name);

			int i;
			if (dgv.ColumnCount > 1)
			{
				this.rbVektor.Visible = false;
				this.Load_Indexe_Vektor();
				// Counts the selected columns. When there is at least one, the column at position
				// count-1 of SelectedColumns is looked up by name under the current control GUID.
				// For example, with 2 selected columns, index 1 is used.
				i = dgv.Columns.GetColumnCount(global::System.Windows.Forms.DataGridViewElementStates.Selected);
				if (i > 0)
					this.COLUMN_GUID = this.TBPM_CONTROL_TABLETableAdapter.getColumnID(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.CONTROL_GUID), dgv.SelectedColumns[i - 1].Name);
			}
			else
			{
				this.Load_indexe();
				this.rbVektor.Visible = true;
				this.COLUMN_GUID = null;
			}
			this.Load_Control();
			this.lblBeschriftung.Visible = false;
			this.CTRL_TEXTTextBox.Visible = false;
			this.lblIndex.Visible = true;
			this.cmbIndex.Visible = true;
			this.rbIndex.Visible = true;
			this.CheckBoxAuswahlliste.Visible = false;
			this.CHOICE_LISTTextBox.Visible = false;
			this.lblAuswahlliste.Visible = false;
			this.VALIDATIONCheckBox.Visible = true;
			this.gbx_CTRL.Visible = true;
			this.CHOICE_LISTTextBox.Visible = false;
			this.READ_ONLYCheckBox.Visible = true;
			this.LOAD_IDX_VALUECheckBox.Visible = true;
		}

		/// <summary>
		/// Opens the column detail window for a clicked header. The column GUID is found from the
		/// control GUID and the header column's name, then passed to FillData, and the window title
		/// shows the column name.
		/// </summary>
		public void table_ColumnHeaderMouseClick(object sender, global::System.Windows.Forms.DataGridViewCellMouseEventArgs e)
		{
			this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
			var dgv = (global::System.Windows.Forms.DataGridView)sender;
			this.GetControlGUID(dgv.Name);
			this.rbVektor.Visible = false;
			var col = dgv.Columns[e.ColumnIndex];
			this.COLUMN_GUID = this.TBPM_CONTROL_TABLETableAdapter.getColumnID(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.CONTROL_GUID), col.Name);
			// A new detail window is created only when no frmControl_Detail is open. Otherwise the
			// instance already held in frmTableColumn is reused.
			if (global::System.Linq.Enumerable.Any(global::System.Linq.Enumerable.OfType<global::CALDATOR.frmControl_Detail>(global::System.Windows.Forms.Application.OpenForms)))
			{
			}
			else
			{
				this.frmTableColumn = new global::CALDATOR.frmControl_Detail();
				this.frmTableColumn.Show();
			}
			this.frmTableColumn.FillData(global::Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(this.COLUMN_GUID));
			this.frmTableColumn.Text = "Konfiguration von Spalte: " + col.Name;
			this.Load_Control();
			this.lblBeschriftung.Visible = true;
			this.CTRL_TEXTTextBox.Visible = true;
			this.lblIndex.Visible = true;
			this.cmbIndex.Visible = true;
			this.rbIndex.Visible = true;
			this.CheckBoxAuswahlliste.Visible = false;
			this.CHOICE_LISTTextBox.Visible = false;
			this.lblAuswahlliste.Visible = false;
			this.VALIDATIONCheckBox.Visible = true;
			this.gbx_CTRL.Visible = true;
			this.READ_ONLYCheckBox.Visible = true;
			this.LOAD_IDX_VALUECheckBox.Visible = true;
		}

		/// <summary>
		/// Selects in cmbIndex the index name stored for the named control of the current profile.
		/// Any lookup error is shown in a message box instead of being thrown.
		/// </summary>
		public void IDX_CMB(string controlname)
		{
			try
			{

				//IDX_CMB
				int CONTROL_GUID = (int)this.TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(global::CALDATOR.ModuleRuntimeVariables.CURRENT_ProfilGUID, controlname);
				string IDX_NAME = this.TBPM_PROFILE_CONTROLSTableAdapter.cmdGetIndexname(CONTROL_GUID);
				// FindStringExact returns -1 when no item matches, and setting SelectedIndex to -1
				// leaves the combo box with no selection.
				this.cmbIndex.SelectedIndex = this.cmbIndex.FindStringExact(IDX_NAME);
			}
			catch (global::System.Exception ex)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "IDX_CMB:");
			}
		}

		/// <summary>
		/// Asks for confirmation, then removes the named control of the current profile. Nothing is
		/// deleted unless the answer is Yes and the looked-up id is above zero.
		/// </summary>
		public void delete_Control(string _ctrlname)
		{
			try
			{
				var res = global::Microsoft.VisualBasic.Interaction.MsgBox("Wollen Sie das Control: " + _ctrlname + " wirklich löschen?", global::Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Bestätigung:");
				if (res == global::Microsoft.VisualBasic.MsgBoxResult.Yes)
				{
					var ctrlid = (int)this.TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(global::CALDATOR.ModuleRuntimeVariables.CURRENT_ProfilGUID, _ctrlname);
					if (ctrlid > 0)
					{
						// The table rows keyed by this control id are removed before the control
						// row itself. After that, Controls_laden rebuilds the designer.
						this.TBPM_CONTROL_TABLETableAdapter.Delete(ctrlid);
						this.TBPM_PROFILE_CONTROLSTableAdapter.Delete(ctrlid);
						this.Controls_laden();
					}
				}
			}
			catch (global::System.Exception ex)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "delete_Control:");
			}
		}

		/// <summary>
		/// Converts the screen cursor position into pnldesigner client coordinates. The move
		/// handlers use this to compute a dragged control's new Location.
		/// </summary>
		public global::System.Drawing.Point GetCursorPosition()
		{
			return this.pnldesigner.PointToClient(global::System.Windows.Forms.Cursor.Position);
		}

		/// <summary>
		/// Starts a drag of a label with the left button. begin_location keeps the press point
		/// inside the label so the label does not jump to the cursor. Unlike the other control
		/// types, no GUID is looked up here.
		/// </summary>
		private void MovableLabel_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left)
			{
				var lbl = (global::System.Windows.Forms.Label)sender;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.begin_location = e.Location;
				lbl.BringToFront();
				this.m_Moving = true;
			}
		}
		private void MovableText_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left)
			{
				var txt = (global::System.Windows.Forms.TextBox)sender;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.GetControlGUID(this.akt_ctrl.Name);
				this.begin_location = e.Location;
				txt.BringToFront();
				this.m_Moving = true;
			}
		}
		private void MovableChk_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left)
			{
				var chk = (global::System.Windows.Forms.CheckBox)sender;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.GetControlGUID(this.akt_ctrl.Name);
				this.begin_location = e.Location;
				chk.BringToFront();
				this.m_Moving = true;
			}
		}
		private void Movablecmb_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left)
			{
				var cmb = (global::System.Windows.Forms.ComboBox)sender;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.GetControlGUID(this.akt_ctrl.Name);
				this.begin_location = e.Location;
				cmb.BringToFront();
				this.m_Moving = true;
			}
		}

		/// <summary>
		/// Same as the other MouseDown handlers, but it also loads the date picker's record into
		/// the editors as soon as it is pressed.
		/// </summary>
		private void Movabledtp_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left)
			{
				var dtp = (global::System.Windows.Forms.DateTimePicker)sender;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.GetControlGUID(this.akt_ctrl.Name);
				this.begin_location = e.Location;
				dtp.BringToFront();
				this.m_Moving = true;
				this.Load_Control();
			}
		}


		/// <summary>
		/// Starts a grid drag only on a left click while the form cursor is the default. The &amp;
		/// operator evaluates both conditions with no short-circuit.
		/// </summary>
		private void MovableDGV_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (e.Button == global::System.Windows.Forms.MouseButtons.Left & this.Cursor == global::System.Windows.Forms.Cursors.Default)
			{
				var dgv = (global::System.Windows.Forms.DataGridView)sender;
				var pos = dgv.PointToClient(global::System.Windows.Forms.Cursor.Position);
				var hit = dgv.HitTest(pos.X, pos.Y);
				// A press on a column header returns early without starting a move, so
				// table_ColumnHeaderMouseClick handles header clicks.
				if (hit.Type.ToString() == "ColumnHeader")
				{
					return;
				}
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.begin_location = e.Location;
				// Reads Location through late binding and stores it, together with the current
				// screen mouse position, in the grid's Tag as a clsDragInfo. MouseUp clears this
				// Tag again.
				var location = NewLateBinding.LateGet(sender, null, "Location", new object[] {}, null, null, null);
				this.akt_ctrl.Tag = new global::CALDATOR.clsDragInfo(global::System.Windows.Forms.Control.MousePosition, location == null ? default(global::System.Drawing.Point) : (global::System.Drawing.Point)location);
				dgv.BringToFront();
				this.m_Moving = true;
				this.akt_ctrl = (global::System.Windows.Forms.Control)sender;
				this.GetControlGUID(this.akt_ctrl.Name);
				this.GetControlGUID(dgv.Name);
				this.Set_Active_Color();
				this.GetControlGUID(dgv.Name);
				this.Load_Control();
				this.gbx_CTRL.Visible = true;
			}
		}

		/// <summary>
		/// Ends a move and persists the position. It runs only when a move was active and
		/// X_LOCTextBox is not empty.
		/// </summary>
		private void MovableCtrl_MouseUp(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.akt_ctrl != null)
				this.akt_ctrl.Tag = null;

			if (this.m_Moving == true)
			{
				this.m_Moving = false;
				this.end_location = e.Location;
				if (!(Operators.CompareString(this.X_LOCTextBox.Text, string.Empty, false) == 0))
				{
					// Saves only when the control's X or Y differs from the values in the location
					// text boxes. A click with no movement therefore writes nothing.
					if (this.akt_ctrl.Location.X != Conversions.ToDouble(this.X_LOCTextBox.Text) | this.akt_ctrl.Location.Y != Conversions.ToDouble(this.Y_LOCTextBox.Text))
					{
						this.X_LOCTextBox.Text = Conversions.ToString(this.akt_ctrl.Location.X);
						this.Y_LOCTextBox.Text = Conversions.ToString(this.akt_ctrl.Location.Y);
						this.Save_Control();
					}
				}

			}

			this.Cursor = global::System.Windows.Forms.Cursors.Default;
		}
		/// <summary>
		/// Moves the selected control while dragging, unless the event comes from the designer form
		/// itself. Form.ToString returns the type name followed by ", Text: " and the caption, and
		/// that is the string being compared.
		/// </summary>
		private void Control_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			try
			{
				if (this.akt_ctrl == null)
				{
					return;
				}
				if (m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0))
				{
					this.Cursor = global::System.Windows.Forms.Cursors.Hand;
					this.Refresh();
					var curr_pos = this.GetCursorPosition();
					// The new Location is the panel cursor position minus the press offset. For
					// example, a cursor at (120, 80) with begin_location (15, 6) places the
					// control at (105, 74).
					if (curr_pos != this.begin_location)
					{
						this.akt_ctrl.Location = new global::System.Drawing.Point(curr_pos.X - this.begin_location.X, curr_pos.Y - this.begin_location.Y);
					}
				}
			}
			catch (global::System.Exception ex)
			{
				// Any exception during a move stops the drag, so later mouse moves are ignored
				// until the next press.
				this.m_Moving = false;
			}
		}
		/// <summary>
		/// Moves the sender only when the selected control's exact runtime type name is
		/// System.Windows.Forms.Label. Subclasses of Label therefore do not match.
		/// </summary>
		private void MovableLabel_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			try
			{
				if (this.akt_ctrl == null)
				{
					return;
				}
				if (m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0) & Operators.CompareString(this.akt_ctrl.GetType().ToString(), "System.Windows.Forms.Label", false) == 0)
				{
					this.Cursor = global::System.Windows.Forms.Cursors.Hand;
					this.Refresh();
					var lbl = (global::System.Windows.Forms.Label)sender;
					var curr_pos = this.GetCursorPosition();
					if (curr_pos != this.begin_location)
					{
						lbl.Location = new global::System.Drawing.Point(curr_pos.X - this.begin_location.X, curr_pos.Y - this.begin_location.Y);
					}
				}
			}
			catch (global::System.Exception ex)
			{
				this.m_Moving = false;
			}
		}
		/// <summary>
		/// Same move logic as for labels, restricted to a selected control whose exact type name is
		/// System.Windows.Forms.TextBox.
		/// </summary>
		private void MovableText_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.akt_ctrl == null)
			{
				return;
			}
			else
			{
				try
				{
					if (m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0) & Operators.CompareString(this.akt_ctrl.GetType().ToString(), "System.Windows.Forms.TextBox", false) == 0)
					{
						this.Cursor = global::System.Windows.Forms.Cursors.Hand;
						this.Refresh();
						var lbl = (global::System.Windows.Forms.TextBox)sender;
						var curr_pos = this.GetCursorPosition();
						if (curr_pos != this.begin_location)
						{
							lbl.Location = new global::System.Drawing.Point(curr_pos.X - this.begin_location.X, curr_pos.Y - this.begin_location.Y);
						}
					}
				}
				catch (global::System.Exception ex)
				{
					this.m_Moving = false;
				}
			}
		}
		/// <summary>
		/// Same move logic as for labels, restricted to a selected control whose exact type name is
		/// System.Windows.Forms.CheckBox.
		/// </summary>
		private void MovableChk_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.akt_ctrl == null)
			{
				return;
			}
			else
			{
				try
				{
					if (m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0) & Operators.CompareString(this.akt_ctrl.GetType().ToString(), "System.Windows.Forms.CheckBox", false) == 0)
					{
						this.Cursor = global::System.Windows.Forms.Cursors.Hand;
						this.Refresh();
						var lbl = (global::System.Windows.Forms.CheckBox)sender;
						var curr_pos = this.GetCursorPosition();
						if (curr_pos != this.begin_location)
						{
							lbl.Location = new global::System.Drawing.Point(curr_pos.X - this.begin_location.X, curr_pos.Y - this.begin_location.Y);
						}
					}
				}
				catch (global::System.Exception ex)
				{
					this.m_Moving = false;
				}
			}
		}
		/// <summary>
		/// Same move logic as for labels, restricted to a selected control whose exact type name is
		/// System.Windows.Forms.ComboBox.
		/// </summary>
		private void Movablecmb_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.akt_ctrl == null)
			{
				return;
			}
			else
			{
				try
				{
					if (m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0) & Operators.CompareString(this.akt_ctrl.GetType().ToString(), "System.Windows.Forms.ComboBox", false) == 0)
					{
						this.Cursor = global::System.Windows.Forms.Cursors.Hand;
						this.Refresh();
						var lbl = (global::System.Windows.Forms.ComboBox)sender;
						var curr_pos = this.GetCursorPosition();
						if (curr_pos != this.begin_location)
						{
							lbl.Location = new global::System.Drawing.Point(curr_pos.X - this.begin_location.X, curr_pos.Y - this.begin_location.Y);
						}
					}
				}
				catch (global::System.Exception ex)
				{
					this.m_Moving = false;
				}
			}
		}
		/// <summary>
		/// Moves a dragged grid. The new location uses panel coordinates minus begin_location, in
		/// the same way as the other move handlers.
		/// </summary>
		private void dgv_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.akt_ctrl == null)
			{
				return;
			}
			else
			{
				try
				{
					if (this.m_Moving & !(Operators.CompareString(sender.ToString(), "CALDATOR.frmFormDesigner, Text: Validation-Designer", false) == 0) & Operators.CompareString(this.akt_ctrl.GetType().ToString(), "System.Windows.Forms.DataGridView", false) == 0)
					{
						this.Cursor = global::System.Windows.Forms.Cursors.Hand;
						this.Refresh();
						var dgv = (global::System.Windows.Forms.DataGridView)sender;
						global::System.Drawing.Point pos2 = new global::System.Drawing.Point(global::System.Windows.Forms.Cursor.Position.X, global::System.Windows.Forms.Cursor.Position.Y);
						var pos = this.pnldesigner.PointToClient(global::System.Windows.Forms.Cursor.Position);
						if (pos2 != this.c)
						{
							dgv.Location = new global::System.Drawing.Point(pos.X - this.begin_location.X, pos.Y - this.begin_location.Y);
						}
					}
				}
				catch (global::System.Exception ex)
				{
					this.m_Moving = false;
				}
			}
		}


		private void btnsave_Click(object sender, global::System.EventArgs e)
		{
			this.Save_Control();
		}

		private bool _saveRetrying;

		/// <summary>
		/// Writes pending edits of the bound control record to the database and reports the save
		/// time in the status strip.
		/// </summary>
		public void Save_Control()
		{
			try
			{
				// In vector mode an empty identifier blocks the save. The text box turns red and
				// stays red until a later save finds it filled.
				if (this.rbVektor.Checked)
				{
					if (Operators.CompareString(this.INDEX_NAMETextBox.Text, "", false) == 0)
					{
						global::Microsoft.VisualBasic.Interaction.MsgBox("Bitte definieren Sie den Bezeichner für dieses Processmanager-Item:", global::Microsoft.VisualBasic.MsgBoxStyle.Exclamation, null);
						this.INDEX_NAMETextBox.BackColor = global::System.Drawing.Color.Red;
						return;
					}
					else
					{
						this.INDEX_NAMETextBox.BackColor = global::System.Drawing.Color.White;
					}
				}
				// EndEdit pushes the bound editor values into the dataset. GetChanges returns null
				// when no row was changed, and in that case nothing is written and the status
				// label is hidden.
				this.TBPM_PROFILE_CONTROLSBindingSource.EndEdit();
				if (!(this.BrilaZo.TBPM_PROFILE_CONTROLS.GetChanges() is null))
				{
					// The user name is written into the bound box before a second EndEdit, so that
					// it is part of the row passed to Update.
					this.CHANGED_WHOTextBox.Text = global::System.Environment.UserName;
					this.TBPM_PROFILE_CONTROLSBindingSource.EndEdit();
					this.TBPM_PROFILE_CONTROLSTableAdapter.Update(this.BrilaZo.TBPM_PROFILE_CONTROLS);
					this.tslblAenderungen.Visible = true;
					this.tslblAenderungen.Text = "Änderungen gespeichert - " + Conversions.ToString(global::Microsoft.VisualBasic.DateAndTime.Now);
				}
				else
				{
					this.tslblAenderungen.Visible = false;
				}
				var ctgtu = this.akt_ctrl.GetType().ToString();
				if (ctgtu.Contains("DataGridView"))
				{
					var dgv = (global::System.Windows.Forms.DataGridView)this.akt_ctrl;
					if (dgv.ColumnCount > 1)
					{
					}

				}
			}
			catch (global::System.Exception ex)
			{
				// These two error texts cause one full retry by recursion; if the error repeats on
				// the retry it is reported.
				if ((ex.Message.ToLower().Contains("interne datatable") | ex.Message.ToLower().Contains("internal index is corrupted")) & !this._saveRetrying)
				{
					this._saveRetrying = true;
					try
					{
						this.Save_Control();
					}
					finally
					{
						this._saveRetrying = false;
					}
				}
				else if (ex.Message.ToLower().Contains("geöffneter datareader"))
					return;
				else
					global::Microsoft.VisualBasic.Interaction.MsgBox(ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, "Save Control:");
			}
		}

		/// <summary>
		/// Reacts to a new index choice and saves it, unless the form is still loading data, which
		/// _loading signals.
		/// </summary>
		private void cmbIndex_SelectedIndexChanged(object sender, global::System.EventArgs e)
		{
			if (this.cmbIndex.SelectedIndex == -1)
				return;
			else
			{
				// This special entry forces read-only, unchecks load-value and validation, and
				// disables both of those options. Any other entry only enables them again and
				// leaves their checked state unchanged.
				if (Operators.CompareString(this.cmbIndex.Text, "DD PM-ONLY FOR DISPLAY", false) == 0)
				{
					this.LOAD_IDX_VALUECheckBox.Checked = false;
					this.LOAD_IDX_VALUECheckBox.Enabled = false;
					this.READ_ONLYCheckBox.Checked = true;
					this.VALIDATIONCheckBox.Checked = false;
					this.VALIDATIONCheckBox.Enabled = false;
				}
				else
				{
					this.LOAD_IDX_VALUECheckBox.Enabled = true;
					this.VALIDATIONCheckBox.Enabled = true;
				}

				if (!_loading)
					this.Save_Control();
			}
		}
		/// <summary>
		/// The toolbox buttons use MouseIsDown so that only a press followed by a move starts a
		/// drag.
		/// </summary>
		private void btncmb_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			this.MouseIsDown = true;
		}
		private void btncmb_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			// DoDragDrop carries the string key "cmb" as a Copy effect. The flag is reset
			// afterwards, so each press starts at most one drag.
			if (this.MouseIsDown)
				this.btncmb.DoDragDrop("cmb", global::System.Windows.Forms.DragDropEffects.Copy);
			this.MouseIsDown = false;
		}

		/// <summary>
		/// Shows the choice list label and text box only while the choice list box is checked.
		/// </summary>
		private void CheckBox1_CheckedChanged(object sender, global::System.EventArgs e)
		{
			if (this.CheckBoxAuswahlliste.Checked)
			{
				this.lblAuswahlliste.Visible = true;
				this.CHOICE_LISTTextBox.Visible = true;
			}
			else
			{
				this.lblAuswahlliste.Visible = false;
				this.CHOICE_LISTTextBox.Visible = false;
			}
		}

		private void btndelete_Click(object sender, global::System.EventArgs e)
		{
			if (this.akt_ctrl != null)
				this.delete_Control(this.akt_ctrl.Name);
		}

		/// <summary>
		/// When the caption editor loses focus, its text is copied onto the selected control and
		/// saved, but only if it differs. For labels, the bound edit is committed first.
		/// </summary>
		private void CTRL_TEXTTextBox_LostFocus(object sender, global::System.EventArgs e)
		{
			try
			{
				string ctgtu = this.akt_ctrl.GetType().ToString();
				if (ctgtu.Contains("Label"))
					this.TBPM_PROFILE_CONTROLSBindingSource.EndEdit();
			}
			catch (global::System.Exception ex)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler bei CTRL_TEXTTextBox.LostFocus:" + Constants.vbCrLf + ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, null);
			}

			if (!(Operators.CompareString(this.akt_ctrl.Text, this.CTRL_TEXTTextBox.Text, false) == 0))
			{
				this.akt_ctrl.Text = this.CTRL_TEXTTextBox.Text;
				this.CTRL_TEXTTextBox.Text = this.akt_ctrl.Text;
				this.Save_Control();
			}
		}

		/// <summary>
		/// Commits the bound edit when the selected control's type name contains "TextBox", which
		/// also holds for MaskedTextBox and RichTextBox. It then saves if the name editor differs
		/// from the control's Name.
		/// </summary>
		private void NAMETextBox_LostFocus(object sender, global::System.EventArgs e)
		{
			try
			{
				string ctgtu = this.akt_ctrl.GetType().ToString();
				if (ctgtu.Contains("TextBox"))
					this.TBPM_PROFILE_CONTROLSBindingSource.EndEdit();
			}
			catch (global::System.Exception ex)
			{
				global::Microsoft.VisualBasic.Interaction.MsgBox("Fehler bei NAMETextBox.LostFocus:" + Constants.vbCrLf + ex.Message, global::Microsoft.VisualBasic.MsgBoxStyle.Critical, null);
			}

			if (!(Operators.CompareString(this.akt_ctrl.Name, this.NAMETextBox.Text, false) == 0))
				this.Save_Control();
		}

		/// <summary>
		/// Widens the selected control by 5 pixels, mirrors the new width in WIDTHTextBox and
		/// saves. For example, a width of 100 becomes 105.
		/// </summary>
		private void btnwidth_plus_Click(object sender, global::System.EventArgs e)
		{
			if (this.akt_ctrl != null)
			{
				this.akt_ctrl.Size = new global::System.Drawing.Size(this.akt_ctrl.Width + 5, this.akt_ctrl.Height);
				this.WIDTHTextBox.Text = Conversions.ToString(this.akt_ctrl.Size.Width);
				this.Save_Control();
			}
		}
		private void btnwidth_minus_Click(object sender, global::System.EventArgs e)
		{
			if (this.akt_ctrl != null)
			{
				this.akt_ctrl.Size = new global::System.Drawing.Size(this.akt_ctrl.Width - 5, this.akt_ctrl.Height);
				this.WIDTHTextBox.Text = Conversions.ToString(this.akt_ctrl.Size.Width);
				this.Save_Control();
			}
		}

		/// <summary>
		/// Grows the selected control by 5 pixels. A TextBox becomes multiline once the new height
		/// is above 21. For example, 20 + 5 = 25 turns Multiline on.
		/// </summary>
		private void btnheight_plus_Click(object sender, global::System.EventArgs e)
		{
			if (!(this.akt_ctrl is null))
			{
				var hight = this.akt_ctrl.Height;
				hight = hight + 5;
				if (hight > 21)
				{
					var txtbox = this.akt_ctrl as global::System.Windows.Forms.TextBox;
					if (txtbox != null)
						txtbox.Multiline = true;
				}
				this.akt_ctrl.Size = new global::System.Drawing.Size(this.akt_ctrl.Width, hight);
				this.HEIGHTTextBox.Text = Conversions.ToString(hight);
				this.Save_Control();
			}
		}

		/// <summary>
		/// Shrinks the selected control by 5 pixels. A TextBox turns single-line when the new
		/// height is below 22. For example, 24 - 5 = 19 turns Multiline off.
		/// </summary>
		private void btnheight_minus_Click(object sender, global::System.EventArgs e)
		{
			if (!(this.akt_ctrl is null))
			{
				var hight = this.akt_ctrl.Height;
				hight = hight - 5;
				if (hight < 22)
				{
					var txtbox = this.akt_ctrl as global::System.Windows.Forms.TextBox;
					if (txtbox != null)
						txtbox.Multiline = false;
				}
				this.akt_ctrl.Size = new global::System.Drawing.Size(this.akt_ctrl.Width, hight);
				this.HEIGHTTextBox.Text = Conversions.ToString(hight);
				this.Save_Control();
			}
		}

		private void Button2_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			this.MouseIsDown = true;
		}
		/// <summary>
		/// Starts a drag carrying the key "dtp" when the button was pressed and the mouse then
		/// moves.
		/// </summary>
		private void Button2_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.MouseIsDown)
				this.btndtp.DoDragDrop("dtp", global::System.Windows.Forms.DragDropEffects.Copy);
			this.MouseIsDown = false;
		}

		private void btnVektor_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			this.MouseIsDown = true;
		}

		/// <summary>
		/// Starts a drag carrying the key "dgv" when the button was pressed and the mouse then
		/// moves.
		/// </summary>
		private void btnVektor_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.MouseIsDown)
			{
				this.btnVektor.DoDragDrop("dgv", global::System.Windows.Forms.DragDropEffects.Copy);
			}
			this.MouseIsDown = false;
		}

		private void btnTabelle_MouseDown(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			this.MouseIsDown = true;
		}

		/// <summary>
		/// Starts a drag carrying the key "tb". The drag is started from btnVektor even though this
		/// handler belongs to the table button.
		/// </summary>
		private void btnTabelle_MouseMove(object sender, global::System.Windows.Forms.MouseEventArgs e)
		{
			if (this.MouseIsDown)
			{
				this.btnVektor.DoDragDrop("tb", global::System.Windows.Forms.DragDropEffects.Copy);
			}
			this.MouseIsDown = false;
		}

		/// <summary>
		/// Runs TestSQL with the selected connection's value, converted to an integer, and the SQL
		/// text from the check box.
		/// </summary>
		private void btnTestSQL_Click(object sender, global::System.EventArgs e)
		{
			this.TestSQL(Conversions.ToInteger(this.cmbConnection.SelectedValue), this.SQL_UEBERPRUEFUNGTextBox.Text);
		}
	}
}
