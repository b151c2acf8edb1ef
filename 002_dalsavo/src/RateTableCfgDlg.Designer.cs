namespace dalsavo
{
    partial class RateTableCfgDlg
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.RateGrid = new System.Windows.Forms.DataGridView();
            this.PositionColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.SyncColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.AsyncColumn = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DefaultsBtn = new System.Windows.Forms.Button();
            this.OKBtn = new System.Windows.Forms.Button();
            this.CancelBtn = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.RateGrid)).BeginInit();
            this.SuspendLayout();
            // 
            // RateGrid
            // 
            this.RateGrid.AllowUserToAddRows = false;
            this.RateGrid.AllowUserToDeleteRows = false;
            this.RateGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill;
            this.RateGrid.BackgroundColor = System.Drawing.SystemColors.Control;
            this.RateGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.RateGrid.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.PositionColumn,
            this.SyncColumn,
            this.AsyncColumn});
            this.RateGrid.Location = new System.Drawing.Point(10, 10);
            this.RateGrid.Name = "RateGrid";
            this.RateGrid.RowHeadersVisible = false;
            this.RateGrid.Size = new System.Drawing.Size(265, 220);
            this.RateGrid.TabIndex = 0;
            // 
            // PositionColumn
            // 
            this.PositionColumn.HeaderText = "Position";
            this.PositionColumn.Name = "PositionColumn";
            this.PositionColumn.ReadOnly = true;
            this.PositionColumn.FillWeight = 55F;
            // 
            // SyncColumn
            // 
            this.SyncColumn.HeaderText = "Sync (bit/s)";
            this.SyncColumn.Name = "SyncColumn";
            this.SyncColumn.FillWeight = 100F;
            // 
            // AsyncColumn
            // 
            this.AsyncColumn.HeaderText = "Async (bit/s)";
            this.AsyncColumn.Name = "AsyncColumn";
            this.AsyncColumn.FillWeight = 100F;
            // 
            // DefaultsBtn
            // 
            this.DefaultsBtn.Location = new System.Drawing.Point(10, 240);
            this.DefaultsBtn.Name = "DefaultsBtn";
            this.DefaultsBtn.Size = new System.Drawing.Size(75, 23);
            this.DefaultsBtn.TabIndex = 1;
            this.DefaultsBtn.Text = "Defaults";
            this.DefaultsBtn.Click += new System.EventHandler(this.DefaultsBtn_Click);
            // 
            // OKBtn
            // 
            this.OKBtn.Location = new System.Drawing.Point(120, 240);
            this.OKBtn.Name = "OKBtn";
            this.OKBtn.Size = new System.Drawing.Size(75, 23);
            this.OKBtn.TabIndex = 2;
            this.OKBtn.Text = "OK";
            this.OKBtn.Click += new System.EventHandler(this.OKBtn_Click);
            // 
            // CancelBtn
            // 
            this.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.CancelBtn.Location = new System.Drawing.Point(200, 240);
            this.CancelBtn.Name = "CancelBtn";
            this.CancelBtn.Size = new System.Drawing.Size(75, 23);
            this.CancelBtn.TabIndex = 3;
            this.CancelBtn.Text = "Cancel";
            // 
            // RateTableCfgDlg
            // 
            this.AcceptButton = this.OKBtn;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.CancelBtn;
            this.ClientSize = new System.Drawing.Size(285, 273);
            this.Controls.Add(this.RateGrid);
            this.Controls.Add(this.DefaultsBtn);
            this.Controls.Add(this.OKBtn);
            this.Controls.Add(this.CancelBtn);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "RateTableCfgDlg";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "Rate Table";
            ((System.ComponentModel.ISupportInitialize)(this.RateGrid)).EndInit();
            this.ResumeLayout(false);
        }

        #endregion

        private System.Windows.Forms.DataGridView RateGrid;
        private System.Windows.Forms.DataGridViewTextBoxColumn PositionColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn SyncColumn;
        private System.Windows.Forms.DataGridViewTextBoxColumn AsyncColumn;
        private System.Windows.Forms.Button DefaultsBtn;
        private System.Windows.Forms.Button OKBtn;
        private System.Windows.Forms.Button CancelBtn;
    }
}
