using System.Configuration;
using System.Data.Common;

namespace DBProvider
{
    /// <summary>
    /// Opens the connection named SydeFen in Web.config through the provider that its
    /// providerName names: System.Data.SqlClient for SQL Server, Mono.Data.Sqlite for SQLite.
    /// </summary>
    public static class ConnectionFactory
    {
        public static DbConnection Open()
        {
            ConnectionStringSettings settings = ConfigurationManager.ConnectionStrings["SydeFen"];
            DbConnection connection = DbProviderFactories.GetFactory(settings.ProviderName).CreateConnection();
            connection.ConnectionString = settings.ConnectionString;
            connection.Open();
            return connection;
        }
    }
}
