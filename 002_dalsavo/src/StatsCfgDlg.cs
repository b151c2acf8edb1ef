using System;
using System.Drawing;
using System.Windows.Forms;
using System.Collections.Generic;

namespace dalsavo
{
	 /// <summary>
	 /// Dialog for configuring the slave list and statistics display options.
	 /// </summary>
	 public class StatsCfgDlg : Form
	 {
		 /// <summary>
		 /// The caller's list, not a copy. Only Poll and DisplayStats are written into it, and only
		 /// when OK is pressed.
		 /// </summary>
		 private List<Modbus> slaveList;
		 /// <summary>
		 /// Updated by DisplayModeComboBox_SelectedIndexChanged. An index outside 0 to 2 leaves the
		 /// previous value in place.
		 /// </summary>
		 private DisplayMode displayMode;
		 private System.ComponentModel.IContainer components;
		 private System.Windows.Forms.Button CancelBtn;
		 private System.Windows.Forms.DataGridView SlaveOptionsDataGridView;
		 private System.Windows.Forms.BindingSource slaveListBindingSource;
		 private System.Windows.Forms.DataGridViewTextBoxColumn slaveId;
		 private System.Windows.Forms.DataGridViewCheckBoxColumn Poll;
		 private System.Windows.Forms.DataGridViewCheckBoxColumn DisplayStats;
		 private System.Windows.Forms.ComboBox DisplayModeComboBox;
		 private System.Windows.Forms.Label label2;
		 private System.Windows.Forms.Label label4;
		 private System.Windows.Forms.ComboBox DisplayRateComboBox;
		 private System.Windows.Forms.GroupBox DisplayOptionsGroupBox;
		 private System.Windows.Forms.GroupBox SlaveListGroupBox;
		 private System.Windows.Forms.Button HelpBtn;
		 private System.Windows.Forms.Button OKBtn;
		 private System.Windows.Forms.ToolTip toolTip1;

		 /// <summary>
		 /// Constructor
		 /// </summary>
		 public StatsCfgDlg()
		 {
			 InitializeComponent();
		 }

		 /// <summary>
		 /// Display Mode property
		 /// </summary>
		 public DisplayMode DisplayMode
		 {
			 get
			 {  
				 return displayMode;
			 }
			 set
			 {
				 displayMode = value;
				 // The cast relies on DisplayMode values matching the combo order: 0 count only, 1
				 // rate only, 2 both. A value outside 0 to 2 throws ArgumentOutOfRangeException.
				 // Setting the index also raises SelectedIndexChanged, which writes the same value
				 // back into displayMode.
				 DisplayModeComboBox.SelectedIndex = (int)displayMode;
			 }
		 }

		 /// <summary>
		 /// Rate display mode property (ratios or percentages)
		 /// </summary>
		 public int PRDisplayMode
		 {
			get
			{
				// 0 means Ratios and 1 means Percentages. The value is -1 while nothing is
				// selected.
				return DisplayRateComboBox.SelectedIndex;
			}
			set
			{
				// Only -1, 0 or 1 are accepted. Other values throw.
				DisplayRateComboBox.SelectedIndex = value;
			}
		 }

		 /// <summary>
		 /// Slave list property
		 /// </summary>
		 public List<Modbus> SlaveList
		 {
			 get
			 {
				 return slaveList;
			 }
			 set
			 {
				 // Must not be null, since the loop below enumerates it. The grid edits copies, so
				 // the caller's objects only change when OK copies values back.
				 slaveList = value;
				 
				 // Clear our view
				 slaveListBindingSource.Clear();

				 // For each modbus, create a new one for viewing and editting
				 foreach (Modbus m in SlaveList)
				 {
					 // Create a new one
					 Modbus tempMb = new Modbus();
					 // Only these three fields are copied to the grid rows. Any other state on the
					 // Modbus objects never reaches the grid.
					 tempMb.SlaveId = m.SlaveId;
					 tempMb.Poll = m.Poll;
					 tempMb.DisplayStats = m.DisplayStats;

					 // Add it to the data binder that feeds our view
					 slaveListBindingSource.Add(tempMb);
				 }
			 }
		 }

		 /// <summary>
		 /// Executed whenever a cell value changes, updates the display stats cell if polling changed
		 /// </summary>
		 /// <param name="sender"></param>
		 /// <param name="e"></param>
		 private void SlaveOptionsDataGridView_CellValueChanged(object sender, DataGridViewCellEventArgs e)
		 {
			 // Check if it was a cell and not header
			 if((e.ColumnIndex != -1) && (e.RowIndex != -1))
			 {
				 // Check if it was a polling cell
				 if(e.ColumnIndex == this.SlaveOptionsDataGridView.Columns["Poll"].Index)
				 {
					 // Grab the edited drop down
					 DataGridViewCell pollCell = SlaveOptionsDataGridView.Rows[e.RowIndex].Cells["Poll"];
					 // A checkbox edit raises CellValueChanged only on commit. CellMouseUp calls
					 // EndEdit, so this runs on the click itself rather than when the cell loses
					 // focus.
					 DataGridViewCell displayStatsCell = SlaveOptionsDataGridView.Rows[e.RowIndex].Cells["DisplayStats"];

					 // If we are disabling polling, we need to disable the stats as well
					 if(!Convert.ToBoolean(pollCell.Value))
					 {
						 // Show it as greyed out!!!!
						 displayStatsCell.ReadOnly = true;
					 }
					 else
					 {
						 // Show it as enabled
						 displayStatsCell.ReadOnly = false;
					 }
				 }
			 }
		 }

		/// <summary>
		/// Executed whenever the mouse button goes up in a cell
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void SlaveOptionsDataGridView_CellMouseUp(object sender, DataGridViewCellMouseEventArgs e)
		{
		 // Check for our cells that we want immediate response for
		 if ((e.ColumnIndex == this.SlaveOptionsDataGridView.Columns["DisplayStats"].Index) && (e.RowIndex != -1) ||
			 (e.ColumnIndex == this.SlaveOptionsDataGridView.Columns["Poll"].Index) && (e.RowIndex != -1))
		 {
			 // Handle it
			 SlaveOptionsDataGridView.EndEdit();
		 }
		}

		/// <summary>
		/// Executed when the OK button is pressed
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		 private void btnOK_Click(object sender, System.EventArgs e)
		 {
			 // Loop entire binding source and write it back to the slave list
			 for(int i=0;i<slaveListBindingSource.Count;i++)
			 {
				 // Grab from the data source
				 Modbus mb = (Modbus)slaveListBindingSource.List[i];

				 // Save it back to master slave list
				 slaveList[i].Poll = mb.Poll;
				 // Rows are matched by position. This assumes the binding source still holds one
				 // row per slaveList entry in the same order. SlaveId is never written back.
				 slaveList[i].DisplayStats = mb.DisplayStats;
			 }
		 }

		/// <summary>
		/// Executed when the form is closed
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void StatsCfgDlg_FormClosing(object sender, FormClosingEventArgs e)
		{
			((MainForm)Owner).NotifyStatsCfgDlgClosing();		
		}

		/// <summary>
		/// Executed whenever a cell is painted, used to gray out some cells
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void SlaveOptionsDataGridView_CellPainting(object sender, DataGridViewCellPaintingEventArgs e)
		{
			// Check for our grayed out cells
			if ((e.ColumnIndex == this.SlaveOptionsDataGridView.Columns["DisplayStats"].Index) && 
				(e.RowIndex != -1))
			{
				// Get the cells
				DataGridViewCell polCell = SlaveOptionsDataGridView.Rows[e.RowIndex].Cells["Poll"];
				// This only changes the look of the cell. Editing is blocked separately by the
				// ReadOnly flag set in CellValueChanged and DataBindingComplete.
				DataGridViewCell dspCell = SlaveOptionsDataGridView.Rows[e.RowIndex].Cells["DisplayStats"];

				// Check if polling is disabled for this slave
				if(!Convert.ToBoolean(polCell.Value))
				{
					// Get the cell dimensions
					Rectangle cellBounds = new Rectangle(e.CellBounds.X, e.CellBounds.Y,
									e.CellBounds.Width, e.CellBounds.Height);

					// Create some pens/brushes
					SolidBrush backgroundBrush = new SolidBrush(e.CellStyle.BackColor);
					Pen borderPen = new Pen( new SolidBrush(this.SlaveOptionsDataGridView.GridColor));
 
					// Draw the cell background
					e.Graphics.FillRectangle(backgroundBrush, cellBounds);

					// Draw the right and bottom lines
					e.Graphics.DrawLine(borderPen, 
					e.CellBounds.Left, e.CellBounds.Bottom-1, e.CellBounds.Right-1, e.CellBounds.Bottom-1);
					// Setting Handled skips the default painting, including the cell border. So
					// the bottom and right grid lines are drawn here in GridColor to match the
					// other cells.
					e.Graphics.DrawLine(borderPen, 
					e.CellBounds.Right-1, e.CellBounds.Top, e.CellBounds.Right-1, e.CellBounds.Bottom);

					// Location of the checkbox within the cell
					Point chkboxLoc = new Point(e.CellBounds.X + e.CellBounds.Width/2 - 21,
												e.CellBounds.Y + e.CellBounds.Height/2 - 7);

					// Check the cell value
					if(Convert.ToBoolean(dspCell.Value))
					{
						// Show it as a check box
						CheckBoxRenderer.DrawCheckBox(e.Graphics, chkboxLoc, System.Windows.Forms.VisualStyles.CheckBoxState.CheckedDisabled);
					}
					else
					{
						// Show as a check box
						CheckBoxRenderer.DrawCheckBox(e.Graphics, chkboxLoc, System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedDisabled);
					}

					// Its all our own
					e.Handled = true;
				}
			}
		}

		/// <summary>
		/// executed whenever the index of the display mode drop down box changes
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void DisplayModeComboBox_SelectedIndexChanged(object sender, System.EventArgs e)
		{
			// Check which index was selected
			if(DisplayModeComboBox.SelectedIndex == 0)
			{
				// Display only the count
				displayMode = DisplayMode.DisplayCountOnly;
			}
			else if(DisplayModeComboBox.SelectedIndex == 1)
			{
				// Display only the rate
				displayMode = DisplayMode.DisplayRateOnly;
			}
			else if(DisplayModeComboBox.SelectedIndex == 2)
			{
				// Display both the rate and count
				displayMode = DisplayMode.DisplayBoth;
			}
		}


		/// <summary>
		/// Executed after binding with the slaveListBindingSource is complete. Need to gray out 
		/// some of the display stats box items that are not enabled for polling
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void SlaveOptionsDataGridView_DataBindingComplete(object sender,
			DataGridViewBindingCompleteEventArgs e)
		{
			// Loop for all rows in drop down
			for(int i=0;i<SlaveOptionsDataGridView.Rows.Count;i++)
			{
				// Grab the edited drop down
				DataGridViewCell pollCell = SlaveOptionsDataGridView.Rows[i].Cells["Poll"];
				// Cell ReadOnly flags don't survive a rebind because the rows are rebuilt. This
				// reapplies them from each row's Poll value.
				DataGridViewCell displayStatsCell = SlaveOptionsDataGridView.Rows[i].Cells["DisplayStats"];
				
				// Check if polling is disabled for this slave
				if(!Convert.ToBoolean(pollCell.Value))
				{
					// Show it as greyed out!!!!
					displayStatsCell.ReadOnly = true;
				}
				else
				{
					// Show it as enabled
					displayStatsCell.ReadOnly = false;
				}
			}
		}

		/// <summary>
		/// Called when the help button is clicked
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void HelpBtn_Click(object sender, System.EventArgs e)
		{
			// Create a form for to hook the help system
			Form x = new Form();

			// Call create control
			x.CreateControl();

			// Show help
			Help.ShowHelp( x, "dalsavo.chm", HelpNavigator.TableOfContents);	
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if(disposing)
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}

			base.Dispose(disposing);
		}
		#endregion

		#region Form Designer generated Code
		/// <summary>
		/// This method is required for Windows Form Designer support. 
		/// Do not change the contents of this method using the code editor.
		/// </summary>
        private void InitializeComponent()
        {
			this.components = new System.ComponentModel.Container();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
			this.CancelBtn = new System.Windows.Forms.Button();
			this.SlaveOptionsDataGridView = new System.Windows.Forms.DataGridView();
			this.slaveId = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.Poll = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DisplayStats = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.slaveListBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.DisplayModeComboBox = new System.Windows.Forms.ComboBox();
			this.label2 = new System.Windows.Forms.Label();
			this.label4 = new System.Windows.Forms.Label();
			this.DisplayRateComboBox = new System.Windows.Forms.ComboBox();
			this.DisplayOptionsGroupBox = new System.Windows.Forms.GroupBox();
			this.SlaveListGroupBox = new System.Windows.Forms.GroupBox();
			this.HelpBtn = new System.Windows.Forms.Button();
			this.OKBtn = new System.Windows.Forms.Button();
			this.toolTip1 = new System.Windows.Forms.ToolTip(this.components);
			((System.ComponentModel.ISupportInitialize)(this.SlaveOptionsDataGridView)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.slaveListBindingSource)).BeginInit();
			this.DisplayOptionsGroupBox.SuspendLayout();
			this.SlaveListGroupBox.SuspendLayout();
			this.SuspendLayout();
			// 
			// CancelBtn
			// 
			this.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.CancelBtn.Location = new System.Drawing.Point(379, 245);
			this.CancelBtn.Name = "CancelBtn";
			this.CancelBtn.Size = new System.Drawing.Size(62, 26);
			this.CancelBtn.TabIndex = 21;
			this.CancelBtn.Text = "Cancel";
			this.CancelBtn.UseVisualStyleBackColor = true;
			// 
			// SlaveOptionsDataGridView
			// 
			this.SlaveOptionsDataGridView.AllowUserToAddRows = false;
			this.SlaveOptionsDataGridView.AllowUserToDeleteRows = false;
			this.SlaveOptionsDataGridView.AllowUserToResizeColumns = false;
			this.SlaveOptionsDataGridView.AllowUserToResizeRows = false;
			this.SlaveOptionsDataGridView.AutoGenerateColumns = false;
			this.SlaveOptionsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
			this.SlaveOptionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.SlaveOptionsDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.slaveId,
            this.Poll,
            this.DisplayStats});
			this.SlaveOptionsDataGridView.DataSource = this.slaveListBindingSource;
			this.SlaveOptionsDataGridView.GridColor = System.Drawing.SystemColors.Control;
			this.SlaveOptionsDataGridView.Location = new System.Drawing.Point(15, 18);
			this.SlaveOptionsDataGridView.Name = "SlaveOptionsDataGridView";
			this.SlaveOptionsDataGridView.RowHeadersVisible = false;
			this.SlaveOptionsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
			this.SlaveOptionsDataGridView.Size = new System.Drawing.Size(206, 200);
			this.SlaveOptionsDataGridView.TabIndex = 23;
			this.SlaveOptionsDataGridView.CellMouseUp += new System.Windows.Forms.DataGridViewCellMouseEventHandler(this.SlaveOptionsDataGridView_CellMouseUp);
			this.SlaveOptionsDataGridView.CellPainting += new System.Windows.Forms.DataGridViewCellPaintingEventHandler(this.SlaveOptionsDataGridView_CellPainting);
			this.SlaveOptionsDataGridView.CellValueChanged += new System.Windows.Forms.DataGridViewCellEventHandler(this.SlaveOptionsDataGridView_CellValueChanged);
			this.SlaveOptionsDataGridView.DataBindingComplete += new System.Windows.Forms.DataGridViewBindingCompleteEventHandler(this.SlaveOptionsDataGridView_DataBindingComplete);
			// 
			// slaveId
			// 
			this.slaveId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader;
			this.slaveId.DataPropertyName = "slaveId";
			dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
			dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.slaveId.DefaultCellStyle = dataGridViewCellStyle1;
			this.slaveId.HeaderText = "Slave Id";
			this.slaveId.Name = "slaveId";
			this.slaveId.ToolTipText = "The ID of the slave";
			this.slaveId.Width = 71;
			// 
			// Poll
			// 
			this.Poll.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader;
			this.Poll.DataPropertyName = "poll";
			dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
			dataGridViewCellStyle2.NullValue = false;
			dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.Poll.DefaultCellStyle = dataGridViewCellStyle2;
			this.Poll.HeaderText = " Poll";
			this.Poll.Name = "Poll";
			this.Poll.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.Poll.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.Poll.ToolTipText = "Select to send messages to the slave, deselect otherwise";
			this.Poll.Width = 52;
			// 
			// DisplayStats
			// 
			this.DisplayStats.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader;
			this.DisplayStats.DataPropertyName = "displayStats";
			dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle3.NullValue = false;
			dataGridViewCellStyle3.Padding = new System.Windows.Forms.Padding(20, 0, 0, 0);
			dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.DisplayStats.DefaultCellStyle = dataGridViewCellStyle3;
			this.DisplayStats.HeaderText = "Show Stats";
			this.DisplayStats.Name = "DisplayStats";
			this.DisplayStats.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DisplayStats.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DisplayStats.ToolTipText = "Select to show the statistics for this slave, deselect otherwise";
			this.DisplayStats.Width = 86;
			// 
			// DisplayModeComboBox
			// 
			this.DisplayModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.DisplayModeComboBox.FormattingEnabled = true;
			this.DisplayModeComboBox.Items.AddRange(new object[] {
            "Count Only",
            "Rate Only",
            "Count & Rate"});
			this.DisplayModeComboBox.Location = new System.Drawing.Point(138, 22);
			this.DisplayModeComboBox.Name = "DisplayModeComboBox";
			this.DisplayModeComboBox.Size = new System.Drawing.Size(104, 21);
			this.DisplayModeComboBox.TabIndex = 27;
			this.toolTip1.SetToolTip(this.DisplayModeComboBox, "Display results as count, rate or both");
			this.DisplayModeComboBox.SelectedIndexChanged += new System.EventHandler(this.DisplayModeComboBox_SelectedIndexChanged);
			// 
			// label2
			// 
			this.label2.AutoSize = true;
			this.label2.Location = new System.Drawing.Point(21, 25);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(71, 13);
			this.label2.TabIndex = 28;
			this.label2.Text = "Display Mode";
			this.toolTip1.SetToolTip(this.label2, "Display results as count, rate or both");
			// 
			// label4
			// 
			this.label4.AutoSize = true;
			this.label4.Location = new System.Drawing.Point(21, 53);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(86, 13);
			this.label4.TabIndex = 30;
			this.label4.Text = "Display Rates as";
			this.toolTip1.SetToolTip(this.label4, "Display rates as percentages or ratios");
			// 
			// DisplayRateComboBox
			// 
			this.DisplayRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.DisplayRateComboBox.FormattingEnabled = true;
			this.DisplayRateComboBox.Items.AddRange(new object[] {
            "Ratios",
            "Percentages"});
			this.DisplayRateComboBox.Location = new System.Drawing.Point(138, 49);
			this.DisplayRateComboBox.Name = "DisplayRateComboBox";
			this.DisplayRateComboBox.Size = new System.Drawing.Size(104, 21);
			this.DisplayRateComboBox.TabIndex = 31;
			this.toolTip1.SetToolTip(this.DisplayRateComboBox, "Display rates as percentages or ratios");
			// 
			// DisplayOptionsGroupBox
			// 
			this.DisplayOptionsGroupBox.Controls.Add(this.label2);
			this.DisplayOptionsGroupBox.Controls.Add(this.label4);
			this.DisplayOptionsGroupBox.Controls.Add(this.DisplayModeComboBox);
			this.DisplayOptionsGroupBox.Controls.Add(this.DisplayRateComboBox);
			this.DisplayOptionsGroupBox.Location = new System.Drawing.Point(277, 12);
			this.DisplayOptionsGroupBox.Name = "DisplayOptionsGroupBox";
			this.DisplayOptionsGroupBox.Size = new System.Drawing.Size(256, 88);
			this.DisplayOptionsGroupBox.TabIndex = 32;
			this.DisplayOptionsGroupBox.TabStop = false;
			this.DisplayOptionsGroupBox.Text = "Display Options";
			// 
			// SlaveListGroupBox
			// 
			this.SlaveListGroupBox.Controls.Add(this.SlaveOptionsDataGridView);
			this.SlaveListGroupBox.Location = new System.Drawing.Point(12, 12);
			this.SlaveListGroupBox.Name = "SlaveListGroupBox";
			this.SlaveListGroupBox.Size = new System.Drawing.Size(237, 232);
			this.SlaveListGroupBox.TabIndex = 33;
			this.SlaveListGroupBox.TabStop = false;
			this.SlaveListGroupBox.Text = "Slave List";
			// 
			// HelpBtn
			// 
			this.HelpBtn.Location = new System.Drawing.Point(457, 245);
			this.HelpBtn.Name = "HelpBtn";
			this.HelpBtn.Size = new System.Drawing.Size(62, 26);
			this.HelpBtn.TabIndex = 34;
			this.HelpBtn.Text = "Help";
			this.HelpBtn.UseVisualStyleBackColor = true;
			this.HelpBtn.Click += new System.EventHandler(this.HelpBtn_Click);
			// 
			// OKBtn
			// 
			this.OKBtn.DialogResult = System.Windows.Forms.DialogResult.OK;
			this.OKBtn.Location = new System.Drawing.Point(301, 245);
			this.OKBtn.Name = "OKBtn";
			this.OKBtn.Size = new System.Drawing.Size(62, 26);
			this.OKBtn.TabIndex = 37;
			this.OKBtn.Text = "OK";
			this.OKBtn.UseVisualStyleBackColor = true;
			this.OKBtn.Click += new System.EventHandler(this.btnOK_Click);
			// 
			// StatsCfgDlg
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(545, 283);
			this.Controls.Add(this.HelpBtn);
			this.Controls.Add(this.OKBtn);
			this.Controls.Add(this.SlaveListGroupBox);
			this.Controls.Add(this.DisplayOptionsGroupBox);
			this.Controls.Add(this.CancelBtn);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.Name = "StatsCfgDlg";
			this.Text = "FarSync BERT - Multi-Drop Configuration";
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.StatsCfgDlg_FormClosing);
			((System.ComponentModel.ISupportInitialize)(this.SlaveOptionsDataGridView)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.slaveListBindingSource)).EndInit();
			this.DisplayOptionsGroupBox.ResumeLayout(false);
			this.DisplayOptionsGroupBox.PerformLayout();
			this.SlaveListGroupBox.ResumeLayout(false);
			this.ResumeLayout(false);

        }
		#endregion
	}
}
