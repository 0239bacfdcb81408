using System;
using System.Data;
using System.Reflection;
using HomeDB.Connection;
using Xunit;

namespace HomeDB.Data.Tests
{
    // Needs the local server set up by setup.sql; tests/run runs these.
    public class MySQLDBConnectTests : IDisposable
    {
        // MySQLDBConnect takes only SQL text, so the rows are written as literals.
        // A temporary table is seen by this session only; the driver's pool keeps the
        // session after Close, so each test drops it first.
        private const string CreateTable = "CREATE TEMPORARY TABLE tbl_test (id INT PRIMARY KEY, name VARCHAR(50)) CHARACTER SET utf8mb4";
        private const string FillTable = "INSERT INTO tbl_test (id, name) VALUES (1, 'Продукты'), (2, 'Хлеб'), (3, 'Молоко')";

        private readonly MySQLDBConnect db = new MySQLDBConnect();

        public MySQLDBConnectTests()
        {
            db.Connect();
            db.ExecuteQuery("DROP TEMPORARY TABLE IF EXISTS tbl_test");
        }

        public void Dispose()
        {
            db.Close();
        }

        [Fact]
        public void ConnectMakesItActive()
        {
            Assert.True(db.Active);
        }

        [Fact]
        public void ExecuteQueryReturnsRowsAffected()
        {
            Assert.Equal(0, db.ExecuteQuery(CreateTable));
            Assert.Equal(3, db.ExecuteQuery(FillTable));
        }

        [Fact]
        public void ExecuteScalarReadsCount()
        {
            db.ExecuteQuery(CreateTable);
            db.ExecuteQuery(FillTable);
            Assert.Equal(3L, db.ExecuteScalar("SELECT COUNT(*) FROM tbl_test"));
        }

        [Fact]
        public void GetDSKeepsCyrillicText()
        {
            db.ExecuteQuery(CreateTable);
            db.ExecuteQuery(FillTable);
            DataTable t = db.GetDS("SELECT id, name FROM tbl_test ORDER BY id").Tables[0];
            Assert.Equal(3, t.Rows.Count);
            Assert.Equal("Продукты", t.Rows[0]["name"]);
            Assert.Equal("Молоко", t.Rows[2]["name"]);
        }

        [Fact]
        public void CloseEndsTheConnection()
        {
            db.Close();
            Assert.False(db.Active);
        }

        // The runtime calls the finalizer on its own thread, where a throw ends the program.
        [Fact]
        public void ObjectNeverConnectedIsFinalizedWithoutAThrow()
        {
            MySQLDBConnect unconnected = new MySQLDBConnect();
            GC.SuppressFinalize(unconnected);
            typeof(MySQLDBConnect).GetMethod("Finalize", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(unconnected, null);
        }
    }
}
