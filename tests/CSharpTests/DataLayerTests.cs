/*
 * Checks that csData reports a failing query through ErrorReturn and leaves DataOut null instead
 * of throwing.
 */
using Xunit;

namespace CSharpTests
{
    public class DataLayerTests
    {
        public DataLayerTests() { TestDatabase.Fresh(); }

        [Fact]
        public void FailingStatementIsReportedInErrorReturnAndKeepsDataOut()
        {
            TaltaTia.csData data = new TaltaTia.csData();
            data.ConnVistaDB = new GarnoNex.csGlobal().Conn;
            // The unknown column makes this statement fail.
            data.SQL = "Select Top 1 No_Such_Column From tblProducts";
            data.FillDataTableVistaDB();
            Assert.NotEqual("", data.ErrorReturn);
            Assert.Null(data.DataOut);
        }
    }
}
