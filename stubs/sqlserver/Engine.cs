// Runs the T-SQL batches of one client connection of the SQL Server stand-in on its own SQLite
// connection: statements one by one, with DECLARE/SET/SELECT @v = ..., IF ... ELSE, BEGIN ... END,
// transactions, and the rewriting of TSql.cs.
using Microsoft.Data.Sqlite;
using SQLitePCL;

namespace SqlServerStandIn;

sealed class ResultSet
{
    public readonly List<(string Name, string Decl)> Columns = new();
    public readonly List<object[]> Rows = new();
}

/// <summary>Where an engine sends what its statements give back.</summary>
interface IResults
{
    void Rows(ResultSet rs);
    /// <summary>A statement done; count &lt; 0 when it has no row count.</summary>
    void Done(byte curCmd, long count);
    void Transaction(bool begun, long descriptor);
}

sealed class Engine : IDisposable
{
    public const byte CmdSelect = 0xC1, CmdInsert = 0xC3, CmdDelete = 0xC4, CmdUpdate = 0xC5;
    static long lastTransaction;

    readonly SqliteConnection conn;
    readonly sqlite3 db;
    public readonly Dictionary<string, object> Vars = new(StringComparer.OrdinalIgnoreCase);
    public string DateOrder = "mdy";
    public bool NoCount;
    /// <summary>Descriptor of the open transaction, 0 when none.</summary>
    public long Transaction;

    /// <summary>Notes the declared type of identity columns that SQLite keeps as INTEGER (bigint, smallint).</summary>
    public const string IdentityTable = "__identity_types";
    readonly Dictionary<string, string> identityTypes = new(StringComparer.OrdinalIgnoreCase);

    public Engine(string path)
    {
        conn = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = path, Pooling = false }.ToString());
        conn.Open();
        db = conn.Handle;
        Query("PRAGMA busy_timeout=15000", null);   // first: the journal mode waits too while the last other connection closes
        Query("PRAGMA journal_mode=WAL", null);
        Functions.Register(conn, this);
        LoadIdentityTypes();
    }

    void LoadIdentityTypes()
    {
        if (Scalar("SELECT count(*) FROM sqlite_master WHERE name = @n", IdentityTable) is 0L) return;
        foreach (var row in Query($"SELECT tbl, col, type FROM {IdentityTable}", null)[0].rs.Rows)
            identityTypes[row[0] + "." + row[1]] = (string)row[2];
    }

    public void Dispose() => conn.Dispose();

    public void Reset() { NoCount = false; DateOrder = "mdy"; }

    public void RunBatch(string sql, Dictionary<string, object> prms, IResults sink)
    {
        Vars.Clear();
        var stmts = TSql.Split(TSql.Parse(sql));
        int pos = 0;
        while (pos < stmts.Count) Run(stmts, ref pos, prms ?? new(), sink, true);
    }

    void Run(List<List<Node>> stmts, ref int pos, Dictionary<string, object> prms, IResults sink, bool execute)
    {
        var s = stmts[pos++];
        if (s.Count == 1 && s[0].Is("BEGIN"))
        {
            while (pos < stmts.Count && !(stmts[pos].Count == 1 && stmts[pos][0].Is("END"))) Run(stmts, ref pos, prms, sink, execute);
            pos++;
            return;
        }
        if (s[0].Is("IF"))
        {
            bool cond = execute && Equals(Scalar("SELECT CASE WHEN " + Expr(s.Skip(1), prms) + " THEN 1 ELSE 0 END", prms), 1L);
            if (pos < stmts.Count) Run(stmts, ref pos, prms, sink, execute && cond);
            if (pos < stmts.Count && stmts[pos].Count == 1 && stmts[pos][0].Is("ELSE")) { pos++; Run(stmts, ref pos, prms, sink, execute && !cond); }
            return;
        }
        if (s.Count == 1 && (s[0].Is("ELSE") || s[0].Is("END"))) throw new SqlError(156, $"Incorrect syntax near the keyword '{s[0].Text}'.");
        if (execute) Execute(s, prms, sink);
    }

    bool IsVar(string name) => Vars.ContainsKey(name.Substring(1));

    string Expr(IEnumerable<Node> e, Dictionary<string, object> prms) => TSql.Render(TSql.Rewrite(e.ToList(), IsVar));

    void Execute(List<Node> s, Dictionary<string, object> prms, IResults sink)
    {
        string head = s[0].Kind == K.Word ? s[0].Text.ToUpperInvariant() : "";
        switch (head)
        {
            case "DECLARE":
                foreach (var d in TSql.SplitArgs(s.Skip(1).ToList()))
                {
                    if (d.Count < 2 || d[0].Kind != K.Param) throw new SqlError(102, "Incorrect syntax near 'DECLARE'.");
                    if (d.Any(x => x.Is("TABLE"))) throw new SqlError(102, "Table variables are not supported by the stand-in.");
                    int eq = d.FindIndex(x => x.IsSym("="));
                    string name = d[0].Text.Substring(1);
                    Vars[name] = null;
                    if (eq > 0) Vars[name] = Scalar("SELECT " + Expr(d.Skip(eq + 1), prms), prms);
                }
                return;
            // SET DATEFORMAT keeps only three orders here: dym is taken as dmy and ydm as ymd,
            // whereas SQL Server keeps all six apart.
            case "SET":
                if (s.Count > 2 && s[1].Kind == K.Param && s[2].IsSym("="))
                {
                    if (!IsVar(s[1].Text)) throw new SqlError(137, $"Must declare the scalar variable \"{s[1].Text}\".");
                    Vars[s[1].Text.Substring(1)] = Scalar("SELECT " + Expr(s.Skip(3), prms), prms);
                }
                else if (s.Count > 2 && s[1].Is("NOCOUNT")) NoCount = s[2].Is("ON");
                else if (s.Count > 2 && s[1].Is("DATEFORMAT")) DateOrder = s[2].Text.ToLowerInvariant() is "dmy" or "dym" ? "dmy" : s[2].Text.ToLowerInvariant() is "ymd" or "ydm" ? "ymd" : "mdy";
                return;   // other SET options (ANSI_NULLS, IDENTITY_INSERT, ...) change nothing here
            case "BEGIN": Begin(sink); return;
            case "COMMIT": Commit(sink); return;
            case "ROLLBACK": Rollback(sink); return;
            // These are accepted and do nothing. No database is switched and no message is sent,
            // whereas in SQL Server USE switches the database, PRINT sends an informational
            // message, and GO is a client batch separator that the server itself rejects.
            case "USE": case "PRINT": case "GO": return;
            case "BACKUP": case "RESTORE": BackupOrRestore(head == "BACKUP", s, prms); sink.Done(0, -1); return;
            case "EXEC": case "EXECUTE":
                throw new SqlError(2812, $"Could not find stored procedure '{(s.Count > 1 ? s[1].Text : "")}'.");
            case "TRUNCATE":
                s = new List<Node> { Node.W("DELETE"), Node.W("FROM") }.Concat(s.Skip(2)).ToList();
                head = "DELETE";
                break;
            case "INSERT":
                if (s.Count > 1 && !s[1].Is("INTO")) s.Insert(1, Node.W("INTO"));
                break;
            case "DELETE":
                if (s.Count > 1 && !s[1].Is("FROM")) s.Insert(1, Node.W("FROM"));
                break;
            case "SELECT":
                if (s.Count > 2 && s[1].Kind == K.Param && IsVar(s[1].Text) && s[2].IsSym("=")) { SelectAssign(s, prms); return; }
                break;
        }
        var ddl = TSql.Ddl(s);
        if (ddl != null)
        {
            foreach (var d in ddl) Query(Expr(d, prms), prms);
            LoadIdentityTypes();
            sink.Done(0, -1);
            return;
        }
        byte cmd = head switch { "SELECT" => CmdSelect, "INSERT" => CmdInsert, "DELETE" => CmdDelete, "UPDATE" => CmdUpdate, _ => 0 };
        string sql = Expr(s, prms);
        var written = head == "SELECT" ? TSql.WrittenNames(s) : null;
        foreach (var (rs, changes) in Query(sql, prms))
        {
            // SQL Server names a plain column as the select list writes it, SQLite as the table declares it
            if (rs != null && written?.Count == rs.Columns.Count)
                for (int i = 0; i < written.Count; i++)
                    if (string.Equals(rs.Columns[i].Name, written[i], StringComparison.OrdinalIgnoreCase)) rs.Columns[i] = (written[i], rs.Columns[i].Decl);
            if (rs != null) { sink.Rows(rs); continue; }
            sink.Done(cmd, cmd is CmdInsert or CmdDelete or CmdUpdate && !NoCount ? changes : -1);
        }
    }

    /// <summary>SELECT @a = expr, @b = expr FROM ...: the variables take the values of each row in turn.</summary>
    void SelectAssign(List<Node> s, Dictionary<string, object> prms)
    {
        int from = s.FindIndex(x => x.Is("FROM"));
        if (from < 0) from = s.Count;
        var items = TSql.SplitArgs(s.GetRange(1, from - 1)).Select(item =>
        {
            if (item.Count < 3 || item[0].Kind != K.Param || !item[1].IsSym("=")) throw new SqlError(141, "A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.");
            return Node.Call("tsetvar", new List<Node> { Node.S(item[0].Text.Substring(1)) }, item.Skip(2).ToList());
        });
        var q = new List<Node> { Node.W("SELECT") };
        q.AddRange(items.SelectMany((x, i) => i == 0 ? x : new[] { new Node(K.Sym, ",") }.Concat(x)));
        q.AddRange(s.Skip(from));
        Query(Expr(q, prms), prms);
    }

    /// <summary>
    /// BACKUP DATABASE x TO DISK = file [WITH INIT] copies the one SQLite file to file; RESTORE DATABASE x
    /// FROM DISK = file [WITH REPLACE] copies it back. Both go through SQLite's backup API, which takes the
    /// locks that keep the other connections' reads and writes whole (they wait, then see the restored data).
    /// </summary>
    void BackupOrRestore(bool backup, List<Node> s, Dictionary<string, object> prms)
    {
        int eq = s.FindIndex(x => x.IsSym("="));
        var f = eq > 0 && eq + 1 < s.Count ? s[eq + 1] : null;
        string file = f?.Kind == K.Param && prms.TryGetValue(f.Text, out var v) ? v as string : f?.Kind == K.Str ? f.Text : null;
        if (s.Count < 2 || !s[1].Is("DATABASE") || string.IsNullOrEmpty(file)) throw new SqlError(102, $"Incorrect syntax near '{s[0].Text}'.");
        if (!backup && !File.Exists(file)) throw new SqlError(3201, $"Cannot open backup device '{file}'. Operating system error 2(The system cannot find the file specified.).");
        using var other = new SqliteConnection(new SqliteConnectionStringBuilder
            { DataSource = file, Pooling = false, Mode = backup ? SqliteOpenMode.ReadWriteCreate : SqliteOpenMode.ReadOnly }.ToString());
        other.Open();
        if (backup)
        {
            conn.BackupDatabase(other);
            using var single = other.CreateCommand();   // the backup is one file, without WAL files beside it
            single.CommandText = "PRAGMA journal_mode=DELETE";
            single.ExecuteNonQuery();
        }
        else { other.BackupDatabase(conn); LoadIdentityTypes(); }
    }

    public void Begin(IResults sink)
    {
        // A BEGIN TRANSACTION inside an open one does nothing here, so the first COMMIT ends the
        // whole transaction. SQL Server instead counts nested BEGINs and commits only at the
        // outermost COMMIT.
        if (Transaction != 0) return;
        Query("BEGIN IMMEDIATE", null);
        Transaction = Interlocked.Increment(ref lastTransaction);
        sink.Transaction(true, Transaction);
    }

    public void Commit(IResults sink) => End("COMMIT", 3902, sink);
    public void Rollback(IResults sink) => End("ROLLBACK", 3903, sink);

    void End(string verb, int error, IResults sink)
    {
        if (Transaction == 0) throw new SqlError(error, $"The {verb} TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        if (raw.sqlite3_get_autocommit(db) == 0) Query(verb, null);
        sink.Transaction(false, Transaction);
        Transaction = 0;
    }

    public object Scalar(string sql, object arg) =>
        Scalar(sql, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase) { ["@n"] = arg });

    object Scalar(string sql, Dictionary<string, object> prms)
    {
        var rs = Query(sql, prms).FirstOrDefault(r => r.rs != null).rs;
        return rs != null && rs.Rows.Count > 0 ? rs.Rows[0][0] : null;
    }

    /// <summary>Runs SQLite SQL: one entry per statement, its rows (for a query) or its change count.</summary>
    List<(ResultSet rs, long changes)> Query(string sql, Dictionary<string, object> prms)
    {
        var results = new List<(ResultSet, long)>();
        string rest = sql;
        while (!string.IsNullOrWhiteSpace(rest))
        {
            if (raw.sqlite3_prepare_v2(db, rest, out sqlite3_stmt stmt, out string tail) != raw.SQLITE_OK) throw Error(sql);
            rest = tail;
            if (stmt == null || stmt.IsInvalid) continue;
            using (stmt)
            {
                Bind(stmt, prms);
                int cols = raw.sqlite3_column_count(stmt);
                var rs = cols > 0 ? new ResultSet() : null;
                for (int i = 0; i < cols; i++)
                {
                    string name = raw.sqlite3_column_name(stmt, i).utf8_to_string();
                    // SQL Server leaves an expression without an alias unnamed
                    if (raw.sqlite3_column_origin_name(stmt, i).utf8_to_string() == null && (name.Contains('(') || name.Length > 0 && (char.IsDigit(name[0]) || name[0] == '\'' || name[0] == '-')))
                        name = "";
                    string decl = raw.sqlite3_column_decltype(stmt, i).utf8_to_string();
                    if (identityTypes.Count > 0 && identityTypes.TryGetValue(raw.sqlite3_column_table_name(stmt, i).utf8_to_string() + "." + raw.sqlite3_column_origin_name(stmt, i).utf8_to_string(), out var idType))
                        decl = idType;
                    rs.Columns.Add((name, decl));
                }
                int rc;
                while ((rc = raw.sqlite3_step(stmt)) == raw.SQLITE_ROW)
                {
                    if (rs == null) continue;
                    var row = new object[cols];
                    for (int i = 0; i < cols; i++)
                        row[i] = raw.sqlite3_column_type(stmt, i) switch
                        {
                            raw.SQLITE_INTEGER => raw.sqlite3_column_int64(stmt, i),
                            raw.SQLITE_FLOAT => raw.sqlite3_column_double(stmt, i),
                            raw.SQLITE_TEXT => raw.sqlite3_column_text(stmt, i).utf8_to_string(),
                            raw.SQLITE_BLOB => raw.sqlite3_column_blob(stmt, i).ToArray(),
                            _ => null
                        };
                    rs.Rows.Add(row);
                }
                if (rc != raw.SQLITE_DONE) throw Error(sql);
                results.Add((rs, raw.sqlite3_changes(db)));
            }
        }
        return results;
    }

    static void Bind(sqlite3_stmt stmt, Dictionary<string, object> prms)
    {
        int n = raw.sqlite3_bind_parameter_count(stmt);
        for (int i = 1; i <= n; i++)
        {
            string name = raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string();
            if (prms == null || !prms.TryGetValue(name, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{name}\".");
            switch (v)
            {
                case null: raw.sqlite3_bind_null(stmt, i); break;
                case long l: raw.sqlite3_bind_int64(stmt, i, l); break;
                case double d: raw.sqlite3_bind_double(stmt, i, d); break;
                case byte[] b: raw.sqlite3_bind_blob(stmt, i, b); break;
                default: raw.sqlite3_bind_text(stmt, i, v.ToString()); break;
            }
        }
    }

    /// <summary>SQLite's error as the SQL Server error the program would have seen.</summary>
    SqlError Error(string sql)
    {
        string msg = raw.sqlite3_errmsg(db).utf8_to_string();
        Console.Error.WriteLine($"error: {msg}\n  in: {sql}");
        var m = System.Text.RegularExpressions.Regex.Match(msg, @"^(no such table|no such column|no such function|table \S+ has no column named|table|UNIQUE constraint failed|NOT NULL constraint failed|near ""([^""]*)"": syntax error)\W*(.*?)( already exists)?$");
        string what = m.Groups[3].Value;
        if (msg == "incomplete input") return new SqlError(102, "Incorrect syntax near the end of the statement.");
        if (!m.Success) return new SqlError(msg.StartsWith("Conversion failed") ? 241 : 50000, msg);
        if (m.Groups[2].Success) return new SqlError(102, $"Incorrect syntax near '{m.Groups[2].Value}'.");
        return m.Groups[1].Value switch
        {
            "no such table" => new SqlError(208, $"Invalid object name '{what}'."),
            "no such column" => new SqlError(207, $"Invalid column name '{what}'."),
            var k when k.EndsWith("column named") => new SqlError(207, $"Invalid column name '{what}'."),
            "no such function" => new SqlError(195, $"'{what}' is not a recognized built-in function name."),
            "table" => new SqlError(2714, $"There is already an object named '{what}' in the database."),
            "UNIQUE constraint failed" => new SqlError(2627, $"Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key ({what})."),
            _ => new SqlError(515, $"Cannot insert the value NULL into column '{what}'; column does not allow nulls."),
        };
    }
}
