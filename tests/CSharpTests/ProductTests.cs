using Products;
using Xunit;

namespace CSharpTests
{
    public class ProductTests
    {
        public ProductTests() { TestDatabase.Fresh(); }

        [Fact]
        public void ProductIsInsertedUpdatedAndDeleted()
        {
            csProducts product = new csProducts();
            product.Category_ID = 2;
            product.Product_Number = "P-100";
            product.Product_Name = "Hammer";
            product.Price = 12.5m;
            product.Taxable = true;
            product.Stock = 3;
            product.InsertProducts();
            Assert.Equal("", product.ErrorReturn);
            Assert.True(product.Product_ID > 0);

            csProducts loaded = new csProducts();
            loaded.Product_ID = product.Product_ID;
            loaded.SelectProducts();
            Assert.Equal("Hammer", loaded.Product_Name);
            Assert.Equal(12.5m, loaded.Price);
            Assert.True(loaded.Taxable);
            Assert.Equal(2, loaded.Category_ID);

            loaded.Price = 14m;
            loaded.Taxable = false;
            loaded.UpdateProducts();
            Assert.Equal("", loaded.ErrorReturn);
            csProducts updated = new csProducts();
            updated.Product_ID = product.Product_ID;
            updated.SelectProducts();
            Assert.Equal(14m, updated.Price);
            Assert.False(updated.Taxable);

            updated.DeleteProducts();
            Assert.Equal("", updated.ErrorReturn);
            csProducts deleted = new csProducts();
            deleted.Product_ID = product.Product_ID;
            deleted.SelectProducts();
            Assert.Equal("", deleted.Product_Name);
            Assert.Equal(0, deleted.Products.Rows.Count);
        }
    }
}
