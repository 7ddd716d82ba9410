using System;
using System.Data;
using Xunit;

namespace CSharpTests
{
    public class DataLayerTests
    {
        public DataLayerTests() { TestDatabase.Fresh(); }

        private static TaltaTia.csData NewData()
        {
            TaltaTia.csData data = new TaltaTia.csData();
            data.ConnVistaDB = new GarnoNex.csGlobal().Conn;
            return data;
        }

        [Fact]
        public void FailingStatementIsReportedInErrorReturnAndKeepsDataOut()
        {
            TaltaTia.csData data = NewData();
            data.SQL = "Select Top 1 No_Such_Column From tblProducts";
            data.FillDataTableVistaDB();
            Assert.NotEqual("", data.ErrorReturn);
            Assert.Null(data.DataOut);
        }

        [Fact]
        public void ProcedureTextCallTakesLiteralArguments()
        {
            TaltaTia.csData data = NewData();
            data.SQL = "sp_Reports_Invoice_Details '1/1/2000 12:00:00 AM', '1/1/2100 12:00:00 AM'";
            data.FillDataTableVistaDB();
            Assert.Equal("", data.ErrorReturn);
            Assert.True(data.DataOut.Columns.Contains("Invoice Number"));
        }

        [Fact]
        public void InsertDataReturnsTheNewIdentityAndUpdateDataRunsABatch()
        {
            TaltaTia.csData data = NewData();
            data.SQL = "Insert Into tblShipping (Option_Name, Ship_Rate) Values ('Courier', 5)";
            data.InsertDataVistaDB();
            Assert.Equal("", data.ErrorReturn);
            long lID = Convert.ToInt64(data.DataOut.Rows[0][0]);

            data = NewData();
            data.SQL = "Update tblShipping Set Ship_Rate = 7 Where Ship_ID = " + lID + "; Delete From tblShipping Where Option_Name = 'Pick Up'";
            data.UpdateDataVistaDB();
            Assert.Equal("", data.ErrorReturn);

            data = NewData();
            data.SQL = "Select Ship_Rate From tblShipping Where Ship_ID = " + lID + " Or Option_Name = 'Pick Up'";
            data.FillDataTableVistaDB();
            Assert.Single(data.DataOut.Rows);
            Assert.Equal(7m, data.DataOut.Rows[0][0]);
        }

        [Fact]
        public void ProceduresAreKeptInTheSchemaCatalogAndCanBeDroppedAndCreated()
        {
            TaltaTia.csData data = NewData();
            data.SQL = "DROP PROCEDURE sp_Products_Select_DropDown";
            data.UpdateDataVistaDB();
            Assert.Equal("", data.ErrorReturn);

            data = NewData();
            data.SQL = "CREATE PROCEDURE sp_Products_Select_DropDown AS BEGIN SELECT Product_ID FROM tblProducts; END";
            data.UpdateDataVistaDB();
            Assert.Equal("", data.ErrorReturn);

            data = NewData();
            data.SQL = "Select Name from [database schema] Where TypeID = 14 And Name = 'sp_Products_Select_DropDown'";
            data.FillDataTableVistaDB();
            Assert.Single(data.DataOut.Rows);
        }
    }
}
