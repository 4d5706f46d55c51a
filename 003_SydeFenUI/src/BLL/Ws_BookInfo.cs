using System.Data;
using SydeFen.DAL;

namespace SydeFen.BLL
{
    public static class Ws_BookInfo
    {
        /// <summary>
        /// All books, the latest updated first.
        /// </summary>
        public static DataTable GetUpdates()
        {
            return DbHelperSQL.Query("SELECT id, booktitle, bookauthor, bookupdatetitle, bookupdatetime FROM Ws_BookInfo ORDER BY bookupdatetime DESC, id DESC");
        }

        /// <summary>
        /// The books whose title or author holds the key; its LIKE wildcards are matched as plain text.
        /// </summary>
        public static DataTable Search(string key)
        {
            string text = key.Replace("\\", "\\\\").Replace("%", "\\%").Replace("_", "\\_").Replace("[", "\\[");
            return DbHelperSQL.Query("SELECT id, booktitle, bookauthor FROM Ws_BookInfo WHERE booktitle LIKE @p0 ESCAPE '\\' OR bookauthor LIKE @p0 ESCAPE '\\' ORDER BY id", "%" + text + "%");
        }
    }
}
