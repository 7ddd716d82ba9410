using System;
using System.Windows.Forms;

namespace ImportCustomers
{
    public partial class frmImportCustomers : Form
    {
        public frmImportCustomers()
        {
        }
    }
}
