namespace dalsavo
{
    partial class TestLengthTableCfgDlg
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
            this.PositionLabels = new System.Windows.Forms.Label[8];
            this.LengthComboBoxes = new System.Windows.Forms.ComboBox[8];
            this.DefaultsBtn = new System.Windows.Forms.Button();
            this.OKBtn = new System.Windows.Forms.Button();
            this.CancelBtn = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // PositionLabels and LengthComboBoxes: one row per dial position
            // 
            for (int i = 0; i < 8; i++)
            {
                this.PositionLabels[i] = new System.Windows.Forms.Label();
                this.PositionLabels[i].AutoSize = true;
                this.PositionLabels[i].Location = new System.Drawing.Point(12, 14 + (i * 27));
                this.PositionLabels[i].Name = "PositionLabel" + i;
                this.PositionLabels[i].Text = "Position " + (i + 1);
                this.LengthComboBoxes[i] = new System.Windows.Forms.ComboBox();
                this.LengthComboBoxes[i].DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown;
                this.LengthComboBoxes[i].Location = new System.Drawing.Point(80, 10 + (i * 27));
                this.LengthComboBoxes[i].Name = "LengthComboBox" + i;
                this.LengthComboBoxes[i].Size = new System.Drawing.Size(110, 21);
                this.LengthComboBoxes[i].TabIndex = i;
                this.Controls.Add(this.PositionLabels[i]);
                this.Controls.Add(this.LengthComboBoxes[i]);
            }
            // 
            // DefaultsBtn
            // 
            this.DefaultsBtn.Location = new System.Drawing.Point(12, 230);
            this.DefaultsBtn.Name = "DefaultsBtn";
            this.DefaultsBtn.Size = new System.Drawing.Size(60, 23);
            this.DefaultsBtn.TabIndex = 8;
            this.DefaultsBtn.Text = "Defaults";
            this.DefaultsBtn.Click += new System.EventHandler(this.DefaultsBtn_Click);
            // 
            // OKBtn
            // 
            this.OKBtn.Location = new System.Drawing.Point(78, 230);
            this.OKBtn.Name = "OKBtn";
            this.OKBtn.Size = new System.Drawing.Size(54, 23);
            this.OKBtn.TabIndex = 9;
            this.OKBtn.Text = "OK";
            this.OKBtn.Click += new System.EventHandler(this.OKBtn_Click);
            // 
            // CancelBtn
            // 
            this.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.CancelBtn.Location = new System.Drawing.Point(136, 230);
            this.CancelBtn.Name = "CancelBtn";
            this.CancelBtn.Size = new System.Drawing.Size(54, 23);
            this.CancelBtn.TabIndex = 10;
            this.CancelBtn.Text = "Cancel";
            // 
            // TestLengthTableCfgDlg
            // 
            this.AcceptButton = this.OKBtn;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.CancelBtn;
            this.ClientSize = new System.Drawing.Size(202, 263);
            this.Controls.Add(this.DefaultsBtn);
            this.Controls.Add(this.OKBtn);
            this.Controls.Add(this.CancelBtn);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "TestLengthTableCfgDlg";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "Test Length Table";
            this.Load += new System.EventHandler(this.TestLengthTableCfgDlg_Load);
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion

        private System.Windows.Forms.Label[] PositionLabels;
        private System.Windows.Forms.ComboBox[] LengthComboBoxes;
        private System.Windows.Forms.Button DefaultsBtn;
        private System.Windows.Forms.Button OKBtn;
        private System.Windows.Forms.Button CancelBtn;
    }
}
