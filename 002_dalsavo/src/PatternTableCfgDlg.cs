using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// Chooses the pattern of each of the eight pattern dial positions, from the default patterns
    /// and the user pattern names. The caller's entries are changed in place, and only on OK;
    /// Defaults shows the default patterns, which OK then applies.
    /// </summary>
    public partial class PatternTableCfgDlg : Form
    {
        private List<ParamTableEntry> patternTable;
        private List<UserPatternTableEntry> userPatternTable;
        private List<ParamTableEntry> defaultPatternTable;

        public PatternTableCfgDlg()
        {
            InitializeComponent();
        }

        public List<ParamTableEntry> PatternTable
        {
            get { return patternTable; }
            set { patternTable = value; }
        }

        public List<UserPatternTableEntry> UserPatternTable
        {
            set { userPatternTable = value; }
        }

        public List<ParamTableEntry> DefaultPatternTable
        {
            set { defaultPatternTable = value; }
        }

        /// <summary>
        /// The choices need all three tables, so they are filled when the dialog opens. A current
        /// name that is no longer a choice is added, so that it is not lost.
        /// </summary>
        private void PatternTableCfgDlg_Load(object sender, EventArgs e)
        {
            List<string> names = new List<string>();
            foreach (ParamTableEntry pte in defaultPatternTable)
            {
                names.Add(pte.Name);
            }
            foreach (UserPatternTableEntry upte in userPatternTable)
            {
                if (!names.Contains(upte.UserName))
                    names.Add(upte.UserName);
            }
            for (int i = 0; i < patternTable.Count; i++)
            {
                PatternComboBoxes[i].Items.AddRange(names.ToArray());
                if (!names.Contains(patternTable[i].Name))
                    PatternComboBoxes[i].Items.Add(patternTable[i].Name);
                PatternComboBoxes[i].SelectedItem = patternTable[i].Name;
            }
        }

        private void DefaultsBtn_Click(object sender, EventArgs e)
        {
            for (int i = 0; i < patternTable.Count; i++)
            {
                PatternComboBoxes[i].SelectedItem = defaultPatternTable[i].Name;
            }
        }

        private void OKBtn_Click(object sender, EventArgs e)
        {
            for (int i = 0; i < patternTable.Count; i++)
            {
                patternTable[i].Name = PatternComboBoxes[i].Text;
            }
        }
    }
}
