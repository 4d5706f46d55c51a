/*
 * Runs end-to-end tests against the site as a live process. The Site fixture copies src into a
 * unique temporary folder and builds a SQLite database there from the shipped schema plus Rows. It
 * then starts start.sh on loopback ports and waits until the home page answers. SiteTests fetches
 * pages over HTTP and, through PostBack, replays the pager's post back to page 2. One Site is
 * shared by all tests in SiteTests, and its Dispose stops the server and deletes the folder.
 */
using System;
using System.Collections.Specialized;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using Xunit;

// Starts the site through start.sh on spare loopback ports, in a temporary copy of src/ whose
// database is made from the shipped schema and filled with the rows below.
public class Site : IDisposable
{
    /// <summary>
    /// Each recursive CTE counts i from 1 to 12, making twelve rows per table with two-digit labels
    /// (N01..N12, B01..B12 and so on) and times that grow with i. The single rows after them belong
    /// to other books or users, or hold LIKE wildcards and HTML characters, for the exclusion and
    /// encoding checks below.
    /// </summary>
    const string Rows = @"
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 12)
INSERT INTO Ws_News (newstitle, newstime) SELECT printf('N%02d', i), datetime('2026-01-01', '+' || i || ' days') FROM n;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 12)
INSERT INTO Ws_BookInfo (id, booktitle, bookauthor, bookupdatetitle, bookupdatetime) SELECT i, printf('B%02d', i), printf('W%02d', i), printf('U%02d', i), datetime('2026-02-01', '+' || i || ' hours') FROM n;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 12)
INSERT INTO Ws_BookChapter (bookid, chaptertitle) SELECT 1, printf('C%02d', i) FROM n;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 12)
INSERT INTO Ws_BookComment (bid, username, bookcomment, bookcommenttime) SELECT 1, 'reader', printf('T%02d', i), datetime('2026-03-01', '+' || i || ' minutes') FROM n;
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 12)
INSERT INTO Ws_UserBookSave (userid, bookid) SELECT 1, i FROM n;
INSERT INTO Ws_BookChapter (bookid, chaptertitle) VALUES (2, 'X01');
INSERT INTO Ws_BookComment (bid, username, bookcomment) VALUES (2, 'reader', 'X02');
INSERT INTO Ws_UserBookSave (userid, bookid) VALUES (2, 1);
INSERT INTO Ws_BookInfo (id, booktitle, bookauthor) VALUES (13, '50%_off', 'W13');
INSERT INTO Ws_BookComment (bid, username, bookcomment) VALUES (3, 'reader', '1<2 <b>');
";

    /// <summary>
    /// A new Guid in N format makes the folder name unique for each fixture.
    /// </summary>
    readonly string root = Path.Combine(Path.GetTempPath(), "sydefen-" + Guid.NewGuid().ToString("N"));
    readonly Process server;
    public readonly string Url;

    public Site()
    {
        // Four levels above the test binaries' folder; src and start.sh are looked up from there.
        string part = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."));
        string src = Path.Combine(part, "src");
        foreach (string file in Directory.GetFiles(src, "*", SearchOption.AllDirectories))
        {
            string name = file.Substring(src.Length + 1);
            // Build output under obj and any existing .db file are skipped, so the database in the
            // copy comes only from schema.sql and Rows.
            if (name.StartsWith("obj") || name.EndsWith(".db")) continue;
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(root, name)));
            File.Copy(file, Path.Combine(root, name));
        }
        // sqlite3 reads the schema followed by Rows on standard input and creates the file;
        // App_Data already exists in root because schema.sql was copied into it.
        Run("sqlite3", Path.Combine(root, "App_Data/SydeFen.db"), File.ReadAllText(Path.Combine(src, "App_Data/schema.sql")) + Rows);
        int port = SparePort();
        Url = "http://127.0.0.1:" + port + "/";
        // start.sh receives the copied folder as its argument and the two ports through PORT and
        // FCGI_PORT.
        var start = new ProcessStartInfo("bash", "\"" + Path.Combine(part, "start.sh") + "\" \"" + root + "\"") { UseShellExecute = false };
        start.EnvironmentVariables["PORT"] = port.ToString();
        start.EnvironmentVariables["FCGI_PORT"] = SparePort().ToString();
        server = Process.Start(start);
        // Polls every 500 ms: a WebException is swallowed while n is 0 to 239, so after 240
        // failures, about 120 seconds, the next one escapes and construction fails.
        for (int n = 0; ; n++)
        {
            try { Get("Web/Default.aspx"); break; }
            catch (WebException) when (n < 240) { Thread.Sleep(500); }
        }
    }

    /// <summary>
    /// Binding to port 0 lets the OS pick a free loopback port, which is read back and released for
    /// the server.
    /// </summary>
    static int SparePort()
    {
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        int port = ((IPEndPoint)listener.LocalEndpoint).Port;
        listener.Stop();
        return port;
    }

    /// <summary>
    /// Closing standard input lets the program see the end of its input; a nonzero exit code fails
    /// the fixture.
    /// </summary>
    static void Run(string program, string args, string input)
    {
        var run = Process.Start(new ProcessStartInfo(program, args) { UseShellExecute = false, RedirectStandardInput = true });
        run.StandardInput.Write(input);
        run.StandardInput.Close();
        run.WaitForExit();
        Assert.Equal(0, run.ExitCode);
    }

    public string Get(string page)
    {
        // UTF-8 decoding keeps the Chinese text comparable; an error status makes DownloadString
        // throw WebException, which the wait loop and DatabaseFileIsNotServed rely on.
        using (var web = new WebClient { Encoding = Encoding.UTF8 })
            return web.DownloadString(Url + page);
    }

    // Posts the page back as the pager's link to another page does.
    public string PostBack(string page, string html, string pager, int pageIndex)
    {
        var form = new NameValueCollection();
        // Copies every hidden input, such as the view state, from the fetched page; the pattern
        // needs the attributes in type, name, id, value order, and values are HTML-decoded before
        // posting.
        foreach (Match field in Regex.Matches(html, "<input type=\"hidden\" name=\"([^\"]*)\" id=\"[^\"]*\" value=\"([^\"]*)\""))
            form[field.Groups[1].Value] = WebUtility.HtmlDecode(field.Groups[2].Value);
        // Fails here unless the page rendered a link posting back to pageIndex through this pager.
        Assert.Contains("__doPostBack('" + pager + "','" + pageIndex + "')", html);
        // These two fields are what __doPostBack would set, so the site raises the pager's post
        // back event with pageIndex as its argument.
        form["__EVENTTARGET"] = pager;
        form["__EVENTARGUMENT"] = pageIndex.ToString();
        using (var web = new WebClient())
            return Encoding.UTF8.GetString(web.UploadValues(Url + page, form));
    }

    public void Dispose()
    {
        // kill sends its default signal to the process started for start.sh; the folder is deleted
        // only after that process exits.
        Process.Start("kill", server.Id.ToString()).WaitForExit();
        server.WaitForExit();
        Directory.Delete(root, true);
    }
}

public class SiteTests : IClassFixture<Site>
{
    readonly Site site;

    public SiteTests(Site site)
    {
        this.site = site;
    }

    // The first page shows the first ten rows; the pager's post back to page 2 shows the rest,
    // and is returned.
    string AssertPaged(string page, string pager, string[] first, string[] second)
    {
        // Every row in first must be on the initial GET and none from second, then the reverse
        // after posting back to page 2.
        string html = site.Get(page);
        Assert.All(first, row => Assert.Contains(row, html));
        Assert.All(second, row => Assert.DoesNotContain(row, html));
        html = site.PostBack(page, html, pager, 2);
        Assert.All(second, row => Assert.Contains(row, html));
        Assert.All(first, row => Assert.DoesNotContain(row, html));
        return html;
    }

    [Fact]
    public void NewsListIsPagedNewestFirst()
    {
        // Twelve news rows, one day apart, sort N12..N01, so page 1 ends at N03 and page 2 holds
        // N02 and N01.
        AssertPaged("News/NewsList.aspx", "AspNetPager", new[] { "N12", "N03" }, new[] { "N02", "N01" });
    }

    [Fact]
    public void BookListShowsTheBooksThatUserSaved()
    {
        // User 1 saved books 1 to 12 in that order, so the latest save row puts B12 first; user
        // 2's save must not add rows.
        AssertPaged("User/BookList.aspx?uid=1", "AspNetPager", new[] { "B12", "B03" }, new[] { "B02", "B01" });
    }

    [Fact]
    public void UpdatesArePagedLatestFirst()
    {
        // B12 W12 U12 expects the title, author and update title of book 12 together in the first
        // rows.
        AssertPaged("Book/Update.aspx", "AspNetPager1", new[] { "B12 W12 U12", "B03" }, new[] { "B02", "B01" });
    }

    [Fact]
    public void SearchFindsTitlesAndAuthors()
    {
        // Key B matches titles B01 to B12 and no author; ordering by id puts B11 and B12 on page
        // 2. W05 matches by author only.
        AssertPaged("Book/BookSearch.aspx?key=B", "AspNetPager1", new[] { "B01", "B10" }, new[] { "B11", "B12" });
        string html = site.Get("Book/BookSearch.aspx?key=W05");
        Assert.Contains("B05", html);
        Assert.DoesNotContain("B04", html);
        // %25_ arrives as the key %_, which Search escapes, so only the title holding both
        // characters literally matches; unescaped, they would match every book.
        html = site.Get("Book/BookSearch.aspx?key=%25_");
        Assert.Contains("50%_off", html);
        Assert.DoesNotContain("B01", html);
    }

    [Fact]
    public void EmptySearchKeyShowsNoResultsAndSaysSo()
    {
        // An empty key would give Search the pattern %%, which matches every book, so the page is
        // expected to show its prompt and no books.
        string html = site.Get("Book/BookSearch.aspx?key=");
        Assert.Contains("请输入要搜索的书名或作者。", html);
        Assert.DoesNotContain("B01", html);
    }

    [Fact]
    public void ChaptersOfTheBookArePagedInOrder()
    {
        string html = AssertPaged("Book/BookChapter.aspx?id=1", "AspNetPager1", new[] { "C01", "C10" }, new[] { "C11", "C12" });
        // X01 is the only chapter of book 2.
        Assert.DoesNotContain("X01", html);
    }

    [Fact]
    public void ForumShowsTheBooksCommentsNewestFirst()
    {
        // Comment times rise by minute, so T12 is newest; reader T12 expects the user name beside
        // it. X02 belongs to book 2.
        string html = AssertPaged("Book/BookForum.aspx?id=1", "AspNetPager1", new[] { "reader T12", "T03" }, new[] { "T02", "T01" });
        Assert.DoesNotContain("X02", html);
        // Book 3's comment must appear HTML-encoded, not as live markup.
        Assert.Contains("reader 1&lt;2 &lt;b&gt;", site.Get("Book/BookForum.aspx?id=3"));
    }

    [Fact]
    public void DatabaseFileIsNotServed()
    {
        // Only a 404 passes; any other failure to serve the file does not.
        var error = Assert.Throws<WebException>(() => site.Get("App_Data/SydeFen.db"));
        Assert.Equal(HttpStatusCode.NotFound, ((HttpWebResponse)error.Response).StatusCode);
    }

    [Fact]
    public void EveryOtherViewIsServed()
    {
        // Pairs of page path and a fragment that page must contain; a path repeats to check
        // several fragments.
        string[,] views = {
            { "Web/Default.aspx", "<h1>首页</h1>" }, { "Web/Default.aspx", "class=\"header\"" }, { "Web/Default.aspx", "class=\"menu\"" },
            { "Web/Error.aspx", "<h1>出错了</h1>" }, { "News/NewsText.aspx", "<h1>新闻</h1>" }, { "Book/BookDir.aspx", "<h1>书籍目录</h1>" },
            { "Book/BookHeader.aspx", "<h1>书籍</h1>" }, { "Book/BookInfo.aspx", "<h1>书籍信息</h1>" }, { "Book/BookInfo.aspx", "class=\"bookmark\"" },
            { "Book/BookTop.aspx", "<h1>排行榜</h1>" }, { "Book/ThreadDetail.aspx", "<h1>书评详情</h1>" }, { "Book/BookTran.aspx", "<h1>书籍跳转</h1>" },
            { "Book/CommendSave.aspx", "<h1>推荐书籍</h1>" }, { "User/BookMarkCookies.aspx", "<h1>书签</h1>" }, { "User/Edit.aspx", "<h1>修改资料</h1>" },
            { "User/ForgetPass.aspx", "<h1>找回密码</h1>" }, { "User/RegtersSave.aspx", "<h1>注册</h1>" }, { "User/Login.aspx", "<h1>登录</h1>" },
        };
        // Get throws on an error status, so each page must load and hold its fragment.
        for (int n = 0; n < views.GetLength(0); n++)
            Assert.Contains(views[n, 1], site.Get(views[n, 0]));
    }
}
