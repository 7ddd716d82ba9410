/*
 * Inserts a product in category 2 and opens frmProductDetails on its ID. It checks that the form's
 * fields show the stored product, edits the description, clicks the edit button, then reloads the
 * product to check that the description, category and price were saved.
 */
using Products;
using Xunit;

namespace CSharpTests
{
    public class ProductDetailsTests
    {
        public ProductDetailsTests() { TestDatabase.Fresh(); }

        [Fact]
        public void EditorShowsTheStoredProductWithItsCategoryAndSavesAnEdit()
        {
            // The new category is expected to get ID 2, which the product below refers to.
            TestDatabase.Insert("tblProductCategories", "Category_Name", "Hardware");
            csProducts product = new csProducts { Category_ID = 2, Product_Number = "P-9", Product_Name = "Hammer", Price = 12.5m, Stock = 4 };
            product.InsertProducts();

            frmProductDetails form = new frmProductDetails();
            form.Product_ID = product.Product_ID;
            form.Show();
            Assert.Equal("Edit Hammer", form.Text);
            Assert.Equal("P-9", form.txtProductNumber.Text);
            Assert.Equal("4", form.txtProductStock.Text);

            form.txtProductDescription.Text = "Claw hammer";
            // The click runs inside the scope from TestDatabase.CloseMessageBoxes, so a message
            // box shown while saving does not hold up the test.
            using (TestDatabase.CloseMessageBoxes())
                form.tsbEdit.PerformClick();

            csProducts saved = new csProducts { Product_ID = product.Product_ID };
            saved.SelectProducts();
            Assert.Equal("Claw hammer", saved.Description);
            // The category combo showed the stored category, so the save kept it.
            Assert.Equal(2, saved.Category_ID);
            Assert.Equal(12.5m, saved.Price);
        }
    }
}
