namespace dalsavo
{
    partial class StatsForm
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
        /// Written by hand: thirteen rows of name, value and rate labels, seven in the left half
        /// of the table and six in the right, in the order of the row indexes in StatsForm.cs.
        /// </summary>
        private void InitializeComponent()
        {
            string[] names = {
                "Duration (s)", "Rx Count", "Rx Rate", "Block Count", "Bit Errors", "Block Errors", "Parity Errors",
                "Errored Secs", "Severely Errored Secs", "Available Secs", "LOS Duration (s)", "LOS Count", "Framing Errors" };

            this.tableLayoutPanel_Stats = new System.Windows.Forms.TableLayoutPanel();
            this.values = new System.Windows.Forms.Label[names.Length];
            this.rates = new System.Windows.Forms.Label[names.Length];
            this.tableLayoutPanel_Stats.SuspendLayout();
            this.SuspendLayout();
            // 
            // tableLayoutPanel_Stats
            // 
            this.tableLayoutPanel_Stats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.tableLayoutPanel_Stats.ColumnCount = 6;
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22F));
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14F));
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14F));
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22F));
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14F));
            this.tableLayoutPanel_Stats.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14F));
            this.tableLayoutPanel_Stats.RowCount = 7;
            for (int row = 0; row < 7; row++)
            {
                this.tableLayoutPanel_Stats.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18F));
            }
            for (int i = 0; i < names.Length; i++)
            {
                int column = (i < 7) ? 0 : 3;
                int row = (i < 7) ? i : i - 7;
                System.Windows.Forms.Label name = new System.Windows.Forms.Label();
                name.Text = names[i];
                name.Size = new System.Drawing.Size(120, 18);
                name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.values[i] = new System.Windows.Forms.Label();
                this.values[i].Name = "value" + i;
                this.values[i].Text = "0";
                this.values[i].Size = new System.Drawing.Size(80, 18);
                this.values[i].TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                this.rates[i] = new System.Windows.Forms.Label();
                this.rates[i].Name = "rate" + i;
                this.rates[i].Size = new System.Drawing.Size(80, 18);
                this.rates[i].TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                this.tableLayoutPanel_Stats.Controls.Add(name, column, row);
                this.tableLayoutPanel_Stats.Controls.Add(this.values[i], column + 1, row);
                this.tableLayoutPanel_Stats.Controls.Add(this.rates[i], column + 2, row);
            }
            this.tableLayoutPanel_Stats.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tableLayoutPanel_Stats.Location = new System.Drawing.Point(0, 0);
            this.tableLayoutPanel_Stats.Name = "tableLayoutPanel_Stats";
            this.tableLayoutPanel_Stats.Padding = new System.Windows.Forms.Padding(4);
            this.tableLayoutPanel_Stats.Size = new System.Drawing.Size(560, 136);
            this.tableLayoutPanel_Stats.TabIndex = 0;
            // 
            // StatsForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(560, 136);
            this.Controls.Add(this.tableLayoutPanel_Stats);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Name = "StatsForm";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "dalsavo - Results";
            this.tableLayoutPanel_Stats.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        #endregion

        private System.Windows.Forms.TableLayoutPanel tableLayoutPanel_Stats;
        private System.Windows.Forms.Label[] values;
        private System.Windows.Forms.Label[] rates;
    }
}
