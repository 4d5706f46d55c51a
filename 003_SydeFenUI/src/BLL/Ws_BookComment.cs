using System.Data;
using SydeFen.DAL;

namespace SydeFen.BLL
{
    public static class Ws_BookComment
    {
        /// <summary>
        /// The comments on a book, newest first.
        /// </summary>
        public static DataTable GetList(int bookId)
        {
            return DbHelperSQL.Query("SELECT id, username, bookcomment, bookcommenttime FROM Ws_BookComment WHERE bid = @p0 ORDER BY bookcommenttime DESC, id DESC", bookId);
        }
    }
}
