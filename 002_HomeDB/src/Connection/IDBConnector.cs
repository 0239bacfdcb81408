using System;
using System.Data;

namespace HomeDB.Connection
{
    /// <summary>
    /// What HomeDBBO needs from a database connection; MySQLDBConnect implements it.
    /// </summary>
    public interface IDBConnector
    {
        void Connect();
        DataSet GetDS(String query);
        object ExecuteScalar(String query);
        int ExecuteQuery(String query);
    }
}
