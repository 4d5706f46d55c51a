/*
 * Fetches all news rows in one unparameterized DbHelperSQL query.
 */
using System.Data;
using SydeFen.DAL;

namespace SydeFen.BLL
{
    public static class Ws_News
    {
        /// <summary>
        /// All news, newest first.
        /// </summary>
        public static DataTable GetList()
        {
            // Equal newstime values are ordered by id descending.
            return DbHelperSQL.Query("SELECT id, newstitle, newstime FROM Ws_News ORDER BY newstime DESC, id DESC");
        }
    }
}
