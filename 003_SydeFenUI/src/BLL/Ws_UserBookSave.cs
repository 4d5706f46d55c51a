using System.Data;
using SydeFen.DAL;

namespace SydeFen.BLL
{
    public static class Ws_UserBookSave
    {
        /// <summary>
        /// The books a user saved, the last saved first.
        /// </summary>
        public static DataTable GetBooks(int userId)
        {
            return DbHelperSQL.Query("SELECT b.id, b.booktitle, b.bookauthor, b.bookupdatetitle FROM Ws_UserBookSave s INNER JOIN Ws_BookInfo b ON b.id = s.bookid WHERE s.userid = @p0 ORDER BY s.id DESC", userId);
        }
    }
}
