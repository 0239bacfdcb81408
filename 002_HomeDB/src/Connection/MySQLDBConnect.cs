using System;
using System.Data;
using MySql.Data.MySqlClient;
using System.Threading;

namespace HomeDB.Connection
{
    /// <summary>
    /// Wraps one MySQL connection that all query methods reuse, so Connect must be called before
    /// any of them.
    /// </summary>
    public class MySQLDBConnect : IDBConnector
    {
        private MySqlConnection __connection;
        private MySqlCommand __command;
        private MySqlDataAdapter __data_adapter;

        /// <summary>
        /// Checks the connection validity.
        /// </summary>
        public bool Active
        {
            get
            {
                // Waits up to six rounds of five seconds, about 30 seconds in all, while the
                // connection is still connecting; any other state ends the wait at once.
                for (int i = 0; i < 6; i++)
                {
                    if (__connection.State == System.Data.ConnectionState.Connecting)
                    {
                        Thread.Sleep(5000);
                    }
                    else break;
                }
                // Only an open connection counts as active; closed or broken states return false.
                return __connection.State == ConnectionState.Open;
            }
        }

        /// <summary>
        /// Connects to the remote Database.
        /// </summary>
        public void Connect()
        {
            __connection = new MySqlConnection();
            // charset=cp1251 selects the Windows Cyrillic code page for text sent to and read from
            // the database.
            __connection.ConnectionString = "Username=usr_home;Password=YOUR_PASSWORD;database=homedb;charset=cp1251";
            __connection.Open();
        }

        /// <summary>
        /// Executes the given query and returns the answer.
        /// </summary>
        /// <param name="query">The query to execute.</param>
        /// <returns>DataSet object representing the answer.</returns>
        public DataSet GetDS(String query, int time_out)
        {
            // creating the command
            __command = new MySqlCommand(query, __connection);
            // CommandTimeout is in seconds; the one-argument overload passes 30.
            __command.CommandTimeout = time_out;

            // creation data adapter
            __data_adapter = new MySqlDataAdapter(__command);

            // Making DS.
            DataSet ds = new DataSet();
            // Fill opens and closes the connection itself only when it is closed; each result set
            // becomes one table in the DataSet.
            __data_adapter.Fill(ds);
            return ds;
        }
        public DataSet GetDS(String query)
        {
            return GetDS(query, 30);
        }

        /// <summary>
        /// Executes the given query that returns some values and receiving the first one.
        /// </summary>
        /// <param name="query">The query to execute.</param>
        /// <returns>Object that contains value of the first cell.</returns>
        public object ExecuteScalar(String query)
        {
            __command = new MySqlCommand(query, __connection);
            return __command.ExecuteScalar();
        }

        /// <summary>
        /// Executes the given query that returns no any values.
        /// </summary>
        /// <param name="query">The query to execute.</param>
        /// <returns>Number of affected rows.</returns>
        public int ExecuteQuery(String query)
        {
            __command = new MySqlCommand(query, __connection);
            return __command.ExecuteNonQuery();
        }

        /// <summary>
        /// Closes the connection.
        /// </summary>
        public void Close()
        {
            // Close runs only on an open connection, after any pending connect has been waited
            // out.
            if (Active)
            {
                __connection.Close();
            }
        }

        /// <summary>
        /// Destructor.
        /// </summary>
        ~MySQLDBConnect()
        {
            // The finalizer closes the connection if the caller never called Close.
            if (__connection != null)
            {
                this.Close();
            }
        }
    }
}
