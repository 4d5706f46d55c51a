/*
 * Runs parameterized SQL on a new connection from ConnectionFactory and copies the rows into a
 * DataTable. The connection, command and reader are all disposed before the caller gets the table.
 */
using System.Data;
using System.Data.Common;
using DBProvider;

namespace SydeFen.DAL
{
    public static class DbHelperSQL
    {
        /// <summary>
        /// Runs the query with the values bound, in order, to @p0, @p1 ... and returns its rows.
        /// </summary>
        public static DataTable Query(string sql, params object[] values)
        {
            using (DbConnection connection = ConnectionFactory.Open())
            using (DbCommand command = connection.CreateCommand())
            {
                command.CommandText = sql;
                for (int n = 0; n < values.Length; n++)
                {
                    DbParameter parameter = command.CreateParameter();
                    // Names follow argument position: values[0] binds @p0, values[1] binds @p1, so
                    // the SQL must use these names.
                    parameter.ParameterName = "@p" + n;
                    parameter.Value = values[n];
                    command.Parameters.Add(parameter);
                }
                DataTable table = new DataTable();
                using (DbDataReader reader = command.ExecuteReader())
                    table.Load(reader);
                return table;
            }
        }
    }
}
