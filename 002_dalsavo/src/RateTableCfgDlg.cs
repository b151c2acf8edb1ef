using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace dalsavo
{
    /// <summary>
    /// Edits the sync and async rates of the eight rate dial positions. The caller's entries are
    /// changed in place, and only on OK; Defaults shows the default rates, which OK then applies.
    /// </summary>
    public partial class RateTableCfgDlg : Form
    {
        private List<RateTableEntry> rateTable;
        private List<RateTableEntry> defaultRateTable;

        public RateTableCfgDlg()
        {
            InitializeComponent();
        }

        public List<RateTableEntry> RateTable
        {
            get { return rateTable; }
            set
            {
                rateTable = value;
                FillGrid(value);
            }
        }

        public List<RateTableEntry> DefaultRateTable
        {
            set { defaultRateTable = value; }
        }

        private void FillGrid(List<RateTableEntry> table)
        {
            RateGrid.Rows.Clear();
            for (int i = 0; i < table.Count; i++)
            {
                RateGrid.Rows.Add((i + 1).ToString(), table[i].SyncValue.ToString(), table[i].AsyncValue.ToString());
            }
        }

        private void DefaultsBtn_Click(object sender, EventArgs e)
        {
            FillGrid(defaultRateTable);
        }

        /// <summary>
        /// Every rate must be a whole number of bits per second; otherwise the dialog stays open
        /// and nothing is changed.
        /// </summary>
        private void OKBtn_Click(object sender, EventArgs e)
        {
            RateGrid.EndEdit();
            ulong[] syncRates = new ulong[rateTable.Count];
            ulong[] asyncRates = new ulong[rateTable.Count];
            for (int i = 0; i < rateTable.Count; i++)
            {
                if (!UInt64.TryParse(Convert.ToString(RateGrid.Rows[i].Cells[1].Value), out syncRates[i]) ||
                    !UInt64.TryParse(Convert.ToString(RateGrid.Rows[i].Cells[2].Value), out asyncRates[i]))
                {
                    MessageBox.Show("The rates of position " + (i + 1) + " must be whole numbers of bits per second.", this.Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
                    return;
                }
            }
            for (int i = 0; i < rateTable.Count; i++)
            {
                rateTable[i].SyncValue = syncRates[i];
                rateTable[i].AsyncValue = asyncRates[i];
            }
            // Mono replacement: OK's own DialogResult closed the dialog also after a refused entry.
            DialogResult = DialogResult.OK;
        }
    }
}
