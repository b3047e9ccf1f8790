/*
 * Shows itself as soon as it is constructed; pressing OK closes this form and then exits the whole
 * application.
 */
using System;

using System.Windows.Forms;

namespace MortgageReduction2012
{
    public partial class FormFinish1 : Form
    {

        public FormFinish1()
        {
            InitializeComponent();
            Show();
        }

        private void bOK_Click(object sender, EventArgs e)
        {
            Close();
            Application.Exit();
        }
    }
}
