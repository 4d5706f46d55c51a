/*
 * Holds four values for one row. id, bookid and bookorder are plain ints that start at 0, and
 * booktitle is a string that starts at null.
 */
namespace SydeFen.Model
{
    public class Ws_BookReComm
    {
        private int _id;
        private int _bookid;
        private string _booktitle;
        private int _bookorder;
        public int id { set { _id = value; } }

        public int bookid { set { _bookid = value; } }

        public string booktitle { set { _booktitle = value; } }

        public int bookorder { set { _bookorder = value; } }
    }
}
