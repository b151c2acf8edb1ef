using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// Edits the length names of the eight test length dial positions. A name is CONT, a number
    /// of bits, a number of kilobits (10K) or a power of ten (10^4). The caller's entries are
    /// changed in place, and only on OK; Defaults shows the default lengths, which OK then
    /// applies.
    /// </summary>
    public partial class TestLengthTableCfgDlg : Form
    {
        private List<ParamTableEntry> testLengthTable;
        private List<ParamTableEntry> defaultTestLengthTable;

        public TestLengthTableCfgDlg()
        {
            InitializeComponent();
        }

        public List<ParamTableEntry> TestLengthTable
        {
            get { return testLengthTable; }
            set { testLengthTable = value; }
        }

        public List<ParamTableEntry> DefaultTestLengthTable
        {
            set { defaultTestLengthTable = value; }
        }

        /// <summary>
        /// The test length in bits for a length name: CONT is 0 (continuous), "2048" is 2048,
        /// "10K" is 10 x 1024 = 10240 (so that it differs from "10^4"), "10^5" is 100000. A name
        /// that is none of these throws FormatException, and one too large for 64 bits
        /// OverflowException.
        /// </summary>
        public static ulong StrToValue(string str)
        {
            if (str == "CONT")
                return 0;
            if (str.EndsWith("K"))
                return checked(UInt64.Parse(str.Substring(0, str.Length - 1)) * 1024);
            if (str.StartsWith("10^"))
            {
                ulong value = 1;
                for (uint i = UInt32.Parse(str.Substring(3)); i > 0; i--)
                {
                    value = checked(value * 10);
                }
                return value;
            }
            return UInt64.Parse(str);
        }

        /// <summary>
        /// Each position offers the default names and can be typed over.
        /// </summary>
        private void TestLengthTableCfgDlg_Load(object sender, EventArgs e)
        {
            for (int i = 0; i < testLengthTable.Count; i++)
            {
                foreach (ParamTableEntry pte in defaultTestLengthTable)
                {
                    LengthComboBoxes[i].Items.Add(pte.Name);
                }
                LengthComboBoxes[i].Text = testLengthTable[i].Name;
            }
        }

        private void DefaultsBtn_Click(object sender, EventArgs e)
        {
            for (int i = 0; i < testLengthTable.Count; i++)
            {
                LengthComboBoxes[i].Text = defaultTestLengthTable[i].Name;
            }
        }

        /// <summary>
        /// Every name must give a length; otherwise the dialog stays open and nothing is changed.
        /// </summary>
        private void OKBtn_Click(object sender, EventArgs e)
        {
            for (int i = 0; i < testLengthTable.Count; i++)
            {
                try
                {
                    StrToValue(LengthComboBoxes[i].Text);
                }
                catch (Exception ex)
                {
                    if (!(ex is FormatException) && !(ex is OverflowException))
                        throw;
                    MessageBox.Show("The length \"" + LengthComboBoxes[i].Text + "\" of position " + (i + 1) + " is not valid.\r\n\r\nUse CONT, a number of bits, a number of K (1024 bits) or a power of ten such as 10^4.", this.Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
                    return;
                }
            }
            for (int i = 0; i < testLengthTable.Count; i++)
            {
                testLengthTable[i].Name = LengthComboBoxes[i].Text;
            }
            // Mono replacement: OK's own DialogResult closed the dialog also after a refused entry.
            DialogResult = DialogResult.OK;
        }
    }
}
