/*
 * Tests the product and customer import forms through their own controls. A test writes
 * tab-separated text to a file in the data folder and shows the form. Setting FileLoc runs
 * verification, and the test reads the result from the notice label and the grid cell colours. The
 * test then clicks Finalize Import, with its message box closed automatically. The saved rows are
 * read back through the search classes, using numbers matching P-5 or C-5. Each test starts from a
 * fresh database, so only that test's imports are found.
 */
using System.Data;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Customers;
using ImportCustomers;
using ImportProducts;
using Infragistics.Win.UltraWinGrid;
using Products;
using Xunit;

namespace CSharpTests
{
    public class ImportTests
    {
        /// <summary>
        /// Data lines must give their fields in this tab-separated order. The customer tests show
        /// that a line with more fields than the header is refused.
        /// </summary>
        private const string ProductHeader = "ProductNumber\tProductName\tPrice\tCost\tStock\tLowLimit\tTaxable\n";
        private const string CustomerHeader = "CustomerNumber\tCustomerName\tBillToCity\n";

        public ImportTests() { TestDatabase.Fresh(); }

        /// <summary>A file in the data folder, as the Select File dialog would name it.</summary>
        private static string ImportFile(string sText)
        {
            // Every call overwrites the same Import.txt, so a second import in one test replaces
            // the first file's text.
            string sFile = Path.Combine(TestDatabase.Folder, "Import.txt");
            File.WriteAllText(sFile, sText);
            return sFile;
        }

        /// <summary>Clicks Finalize Import and closes the message box it shows.</summary>
        private static void FinalizeImport(Form f)
        {
            // Message boxes shown while the button is clicked are closed until this scope is
            // disposed, so the click does not wait on a dialog.
            using (TestDatabase.CloseMessageBoxes())
                ((ToolStrip)f.Controls.Find("tsFormMenu", true)[0]).Items["tsbEdit"].PerformClick();
        }

        private static string Notice(Form f)
        {
            return f.Controls.Find("lblNotify", true)[0].Text;
        }

        private static Color CellColour(Form f, string sGrid, int iRow, int iColumn)
        {
            // Rows and cells are picked by position, so the indexes follow the order of the
            // header's columns.
            return ((UltraGrid)f.Controls.Find(sGrid, true)[0]).Rows[iRow].Cells[iColumn].Appearance.BackColor;
        }

        private static string[] SavedProducts(string sColumn)
        {
            csProductSearch search = new csProductSearch();
            search.SearchBy = "Product_Number";
            search.SearchText = "P-5";
            search.SearchOrderBy = "Product_Number";
            // Records "All" asks the search for every match.
            search.Records = "All";
            search.SearchProducts();
            return search.ProductSearch.Rows.Cast<DataRow>().Select(r => r[sColumn].ToString()).ToArray();
        }

        private static string[] SavedCustomers()
        {
            csCustomerSearch search = new csCustomerSearch();
            search.SearchBy = "Customer_Number";
            search.SearchText = "C-5";
            search.Records = "All";
            search.SearchBuyers();
            // The search results use spaced column names, unlike the underscored database columns.
            return search.DataOut.Rows.Cast<DataRow>().Select(r => r["Customer Number"] + " " + r["Customer Name"]).ToArray();
        }

        private static void ImportProductFile(string sText)
        {
            using (frmImportProducts f = new frmImportProducts())
            {
                f.Show();
                // The notice is read straight after the assignment, so setting FileLoc must run
                // verification at once.
                f.FileLoc = ImportFile(sText);
                Assert.Equal("Verification PASSED", Notice(f));
                FinalizeImport(f);
            }
        }

        private static void ImportCustomerFile(string sText)
        {
            using (frmImportCustomers f = new frmImportCustomers())
            {
                f.Show();
                f.FileLoc = ImportFile(sText);
                Assert.Equal("Verification PASSED", Notice(f));
                FinalizeImport(f);
            }
        }

        [Fact]
        public void ProductFileIsAddedOnceAndImportingItAgainSkipsItsRows()
        {
            string sLines = "P-501\tHammer\t12.5\t6\t3\t1\tTrue\nP-502\tSaw\t20\t9\t2\t1\tFalse\n";
            ImportProductFile(ProductHeader + sLines);
            // The rows are read back in Product_Number order, and Price comes back as text, with
            // 12.5 and 20 as written in the file.
            Assert.Equal(new[] { "Hammer", "Saw" }, SavedProducts("Product Name"));
            Assert.Equal(new[] { "12.5", "20" }, SavedProducts("Price"));

            // A new number that is part of an existing one (P-50 of P-501) is not taken for it.
            ImportProductFile(ProductHeader + sLines + "P-503\tDrill\t45\t30\t1\t1\tTrue\nP-50\tFile\t3\t1\t1\t1\tTrue\n");
            // P-501 and P-502 are not duplicated. P-50 sorts first and is saved as its own
            // product.
            Assert.Equal(new[] { "P-50", "P-501", "P-502", "P-503" }, SavedProducts("Product Number"));
        }

        [Fact]
        public void ProductFileWithABadLineIsReportedAndNothingIsAdded()
        {
            using (frmImportProducts f = new frmImportProducts())
            {
                f.Show();
                // The second line has "abc" in the Price column.
                f.FileLoc = ImportFile(ProductHeader + "P-501\tHammer\t12.5\t6\t3\t1\tTrue\nP-502\tSaw\tabc\t9\t2\t1\tFalse\n");
                Assert.Equal("Verification FAILED please check the fields in RED", Notice(f));
                // The bad Price cell (row 1, column 2) is red, other cells on that line are
                // yellow, and cells on a good line are light green.
                Assert.Equal(Color.Red, CellColour(f, "ugProductsSearch", 1, 2));
                Assert.Equal(Color.Yellow, CellColour(f, "ugProductsSearch", 1, 1));
                Assert.Equal(Color.LightGreen, CellColour(f, "ugProductsSearch", 0, 2));
                // Finalizing after a failed verification must save nothing, as the check at the
                // end confirms.
                FinalizeImport(f);

                // This time setting FileLoc shows a message box itself, because the line carries
                // an extra "Steel" field beyond the header.
                using (TestDatabase.CloseMessageBoxes())
                    f.FileLoc = ImportFile(ProductHeader + "P-501\tHammer\t12.5\t6\t3\t1\tTrue\tSteel\n");
                Assert.Equal("Verification FAILED please check the fields in RED", Notice(f));
                FinalizeImport(f);
            }
            Assert.Empty(SavedProducts("Product Number"));
        }

        [Fact]
        public void CustomerFileIsAddedOnceAndImportingItAgainSkipsItsRows()
        {
            string sLines = "C-501\tNorth Mill\tLeeds\nC-502\tHarbour Cafe\tHull\n";
            ImportCustomerFile(CustomerHeader + sLines);
            // Customers come back ordered by name, so Harbour Cafe precedes North Mill despite its
            // higher number.
            Assert.Equal(new[] { "C-502 Harbour Cafe", "C-501 North Mill" }, SavedCustomers());

            ImportCustomerFile(CustomerHeader + sLines + "C-503\tOak Joinery\tYork\nC-50\tAsh Farm\tRipon\n");
            // Only C-503 and C-50 are added. The names stay in alphabetical order: Ash, Harbour,
            // North, Oak.
            Assert.Equal(new[] { "C-50 Ash Farm", "C-502 Harbour Cafe", "C-501 North Mill", "C-503 Oak Joinery" }, SavedCustomers());
        }

        [Fact]
        public void CustomerLineWithoutANumberIsReportedAndNothingIsAdded()
        {
            using (frmImportCustomers f = new frmImportCustomers())
            {
                f.Show();
                // The second line starts with a tab, so its customer number is empty.
                f.FileLoc = ImportFile(CustomerHeader + "C-501\tNorth Mill\tLeeds\n\tHarbour Cafe\tHull\n");
                Assert.Equal("Verification FAILED please check the fields in RED", Notice(f));
                // The empty number cell (row 1, column 0) is red, the rest of that line yellow,
                // and the good line light green.
                Assert.Equal(Color.Red, CellColour(f, "ugCustomersSearch", 1, 0));
                Assert.Equal(Color.Yellow, CellColour(f, "ugCustomersSearch", 1, 1));
                Assert.Equal(Color.LightGreen, CellColour(f, "ugCustomersSearch", 0, 0));
                FinalizeImport(f);

                // A line with more fields than the header stops the read: the file is refused.
                using (TestDatabase.CloseMessageBoxes())
                    f.FileLoc = ImportFile(CustomerHeader + "C-501\tNorth Mill\tLeeds\nC-502\tHarbour Cafe\tHull\tQuay 4\n");
                Assert.Equal("Verification FAILED please check the fields in RED", Notice(f));
                FinalizeImport(f);
            }
            // Neither the failed file nor the refused file saved a customer.
            Assert.Empty(SavedCustomers());
        }
    }
}
