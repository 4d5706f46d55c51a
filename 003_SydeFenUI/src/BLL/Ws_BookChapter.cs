using System.Data;
using SydeFen.DAL;

namespace SydeFen.BLL
{
    public static class Ws_BookChapter
    {
        /// <summary>
        /// The chapters of a book, in order.
        /// </summary>
        public static DataTable GetList(int bookId)
        {
            return DbHelperSQL.Query("SELECT id, chaptertitle, chaptertime FROM Ws_BookChapter WHERE bookid = @p0 ORDER BY id", bookId);
        }
    }
}
