namespace dalsavo
{
    partial class StatsDlg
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
        /// Written by hand. The list's columns are added by the constructor, according to the
        /// display mode.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.SlaveListView = new System.Windows.Forms.ListView();
            this.ButtonPanel = new System.Windows.Forms.Panel();
            this.ConfigureBtn = new System.Windows.Forms.Button();
            this.toolTip1 = new System.Windows.Forms.ToolTip(this.components);
            this.ButtonPanel.SuspendLayout();
            this.SuspendLayout();
            // 
            // SlaveListView
            // 
            this.SlaveListView.Dock = System.Windows.Forms.DockStyle.Fill;
            this.SlaveListView.FullRowSelect = true;
            this.SlaveListView.GridLines = true;
            this.SlaveListView.Location = new System.Drawing.Point(10, 10);
            this.SlaveListView.Name = "SlaveListView";
            this.SlaveListView.Size = new System.Drawing.Size(620, 171);
            this.SlaveListView.TabIndex = 0;
            this.SlaveListView.UseCompatibleStateImageBehavior = false;
            this.SlaveListView.View = System.Windows.Forms.View.Details;
            // 
            // ButtonPanel
            // 
            this.ButtonPanel.Controls.Add(this.ConfigureBtn);
            this.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.ButtonPanel.Location = new System.Drawing.Point(10, 181);
            this.ButtonPanel.Name = "ButtonPanel";
            this.ButtonPanel.Size = new System.Drawing.Size(620, 36);
            this.ButtonPanel.TabIndex = 1;
            // 
            // ConfigureBtn
            // 
            this.ConfigureBtn.Location = new System.Drawing.Point(0, 8);
            this.ConfigureBtn.Name = "ConfigureBtn";
            this.ConfigureBtn.Size = new System.Drawing.Size(90, 26);
            this.ConfigureBtn.TabIndex = 0;
            this.ConfigureBtn.Text = "Configure...";
            this.ConfigureBtn.UseVisualStyleBackColor = true;
            this.toolTip1.SetToolTip(this.ConfigureBtn, "Choose the slaves to poll and show, and how to show their results");
            this.ConfigureBtn.Click += new System.EventHandler(this.ConfigureBtn_Click);
            // 
            // StatsDlg
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(640, 227);
            this.Controls.Add(this.SlaveListView);
            this.Controls.Add(this.ButtonPanel);
            this.MinimumSize = new System.Drawing.Size(300, 160);
            this.Name = "StatsDlg";
            this.Padding = new System.Windows.Forms.Padding(10);
            this.Text = "dalsavo - Multi-Drop Results";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.StatsDlg_FormClosing);
            this.ButtonPanel.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        #endregion

        private System.Windows.Forms.ListView SlaveListView;
        private System.Windows.Forms.Panel ButtonPanel;
        private System.Windows.Forms.Button ConfigureBtn;
        private System.Windows.Forms.ToolTip toolTip1;
    }
}
