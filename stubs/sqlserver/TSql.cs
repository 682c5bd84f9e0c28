// T-SQL to SQLite rewriting for the SQL Server stand-in: a tokenizer that nests parentheses into
// groups, a splitter of a batch into statements, and the rewrites of the T-SQL the program sends.
using System.Text;

namespace SqlServerStandIn;

/// <summary>
/// Text goes through Parse, which turns it into Node lists with each parenthesised part nested as a
/// Group. Split then cuts the batch into statements. Rewrite and Ddl turn each statement into
/// SQLite nodes, and Render writes them back out as SQLite text.
/// </summary>
enum K { Word, Ident, Str, Num, Param, Sym, Group, Raw }

sealed class Node
{
    public K Kind;
    public string Text;
    public List<Node> Kids;

    public Node(K kind, string text, List<Node> kids = null) { Kind = kind; Text = text; Kids = kids; }
    public bool Is(string word) => (Kind == K.Word) && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase);
    public bool IsSym(string sym) => Kind == K.Sym && Text == sym;
    public static Node W(string t) => new Node(K.Word, t);
    public static Node S(string t) => new Node(K.Str, t);
    public static Node G(List<Node> kids) => new Node(K.Group, "()", kids);
    public static List<Node> Call(string name, params List<Node>[] args)
    {
        var kids = new List<Node>();
        foreach (var a in args) { if (kids.Count > 0) kids.Add(new Node(K.Sym, ",")); kids.AddRange(a); }
        return new List<Node> { W(name), G(kids) };
    }
}

static class TSql
{
    public static List<Node> Parse(string sql)
    {
        var stack = new Stack<List<Node>>();
        var cur = new List<Node>();
        int i = 0, n = sql.Length;
        while (i < n)
        {
            char c = sql[i];
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && i + 1 < n && sql[i + 1] == '-') { while (i < n && sql[i] != '\n') i++; continue; }
            if (c == '/' && i + 1 < n && sql[i + 1] == '*')
            {
                int e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = e < 0 ? n : e + 2; continue;
            }
            if ((c == 'N' || c == 'n') && i + 1 < n && sql[i + 1] == '\'') { i++; c = '\''; }
            if (c == '\'' || c == '[' || c == '"')
            {
                char close = c == '[' ? ']' : c;
                var sb = new StringBuilder();
                i++;
                while (true)
                {
                    if (i >= n) throw new SqlError(105, $"Unclosed quotation mark after the character string '{sb}'.");
                    if (sql[i] == close)
                    {
                        if (i + 1 < n && sql[i + 1] == close) { sb.Append(close); i += 2; continue; }
                        i++; break;
                    }
                    sb.Append(sql[i++]);
                }
                cur.Add(new Node(c == '\'' ? K.Str : K.Ident, sb.ToString()));
                continue;
            }
            if (c == '0' && i + 1 < n && (sql[i + 1] == 'x' || sql[i + 1] == 'X'))
            {
                int s = i + 2; i = s;
                while (i < n && Uri.IsHexDigit(sql[i])) i++;
                string hex = sql.Substring(s, i - s);
                cur.Add(new Node(K.Raw, "X'" + (hex.Length % 2 == 1 ? "0" : "") + hex + "'"));
                continue;
            }
            if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(sql[i + 1])))
            {
                int s = i;
                while (i < n && (char.IsDigit(sql[i]) || sql[i] == '.')) i++;
                if (i < n && (sql[i] == 'e' || sql[i] == 'E') && i + 1 < n && (char.IsDigit(sql[i + 1]) || sql[i + 1] == '-' || sql[i + 1] == '+'))
                {
                    i += 2;
                    while (i < n && char.IsDigit(sql[i])) i++;
                }
                cur.Add(new Node(K.Num, sql.Substring(s, i - s)));
                continue;
            }
            if (char.IsLetter(c) || c == '_' || c == '@' || c == '#')
            {
                int s = i;
                while (i < n && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '@' || sql[i] == '#' || sql[i] == '$')) i++;
                string w = sql.Substring(s, i - s);
                cur.Add(new Node(w[0] == '@' ? K.Param : K.Word, w));
                continue;
            }
            if (c == '(') { stack.Push(cur); cur = new List<Node>(); i++; continue; }
            if (c == ')')
            {
                if (stack.Count == 0) throw new SqlError(102, "Incorrect syntax near ')'.");
                var g = Node.G(cur); cur = stack.Pop(); cur.Add(g); i++; continue;
            }
            string two = i + 1 < n ? sql.Substring(i, 2) : "";
            if (two is "<>" or "!=" or "<=" or ">=" or "!<" or "!>" or "||")
            {
                cur.Add(new Node(K.Sym, two == "!<" ? ">=" : two == "!>" ? "<=" : two)); i += 2; continue;
            }
            cur.Add(new Node(K.Sym, c.ToString()));
            i++;
        }
        if (stack.Count > 0) throw new SqlError(102, "Incorrect syntax near '('.");
        return cur;
    }

    public static string Render(IEnumerable<Node> nodes)
    {
        var sb = new StringBuilder();
        foreach (var t in nodes)
        {
            if (sb.Length > 0 && !(t.IsSym(",") || t.IsSym(".") || (sb[^1] == '.') || (t.Kind == K.Group && sb.Length > 0 && sb[^1] != ' ' && LastIsName(sb))))
                sb.Append(' ');
            switch (t.Kind)
            {
                case K.Str: sb.Append('\'').Append(t.Text.Replace("'", "''")).Append('\''); break;
                case K.Ident: sb.Append('"').Append(t.Text.Replace("\"", "\"\"")).Append('"'); break;
                case K.Group: sb.Append('(').Append(Render(t.Kids)).Append(')'); break;
                default: sb.Append(t.Text); break;
            }
        }
        return sb.ToString();
    }

    static bool LastIsName(StringBuilder sb) => char.IsLetterOrDigit(sb[^1]) || sb[^1] == '_';

    // ---- splitting a batch into statements ----

    static readonly HashSet<string> Starters = new(StringComparer.OrdinalIgnoreCase)
    {
        "SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "ELSE", "BEGIN", "END", "CREATE", "ALTER",
        "DROP", "TRUNCATE", "EXEC", "EXECUTE", "USE", "PRINT", "COMMIT", "ROLLBACK", "WHILE", "RETURN"
    };

    public static List<List<Node>> Split(List<Node> all)
    {
        var list = new List<List<Node>>();
        var cur = new List<Node>();
        int caseDepth = 0;
        bool sawSet = false;
        void Flush() { if (cur.Count > 0) list.Add(cur); cur = new List<Node>(); caseDepth = 0; sawSet = false; }
        foreach (var t in all) Add(t);
        Flush();
        return list;

        // BEGIN (of a block), END (of a block) and ELSE stand alone; IF keeps its condition.
        void Add(Node t)
        {
            if (t.IsSym(";")) { Flush(); return; }
            if (cur.Count == 1 && cur[0].Is("BEGIN"))
            {
                if (t.Is("TRAN") || t.Is("TRANSACTION")) { cur.Add(t); return; }
                Flush();
            }
            if (cur.Count > 0 && t.Kind == K.Word && Starters.Contains(t.Text) && !Continues(t)) Flush();
            if (cur.Count == 0 && (t.Is("ELSE") || t.Is("END"))) { cur.Add(t); Flush(); return; }
            if (t.Is("CASE")) caseDepth++;
            if (t.Is("END") && caseDepth > 0) caseDepth--;
            cur.Add(t);
        }

        bool Continues(Node t)
        {
            var first = cur[0];
            var prev = cur[^1];
            string p = prev.Kind == K.Word ? prev.Text.ToUpperInvariant() : "";
            if ((t.Is("END") || t.Is("ELSE")) && caseDepth > 0) return true;
            if (t.Is("SELECT"))
            {
                if (p is "UNION" or "ALL" or "EXCEPT" or "INTERSECT" or "AS") return true;
                return first.Is("INSERT") && !cur.Any(x => x.Is("VALUES") || x.Is("SELECT"));
            }
            if (t.Is("SET")) { if (first.Is("UPDATE") && !sawSet) { sawSet = true; return true; } return false; }
            if (t.Is("INSERT") || t.Is("UPDATE") || t.Is("DELETE")) return p == "ON";
            if (t.Is("DROP") || t.Is("ALTER")) return first.Is("ALTER") && cur.Count > 2;
            return false;
        }
    }

    // ---- expression rewrites ----

    static readonly HashSet<string> Keywords = new(StringComparer.OrdinalIgnoreCase)
    {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "JOIN", "INNER", "OUTER", "FULL", "CROSS", "GROUP",
        "BY", "ORDER", "HAVING", "UNION", "ALL", "DISTINCT", "TOP", "INTO", "VALUES", "SET", "UPDATE", "DELETE",
        "INSERT", "BETWEEN", "LIKE", "IN", "IS", "EXISTS", "CASE", "WHEN", "THEN", "ELSE", "END", "ASC", "DESC",
        "COLLATE", "LIMIT", "ESCAPE", "WITH", "CREATE", "TABLE", "VIEW", "DROP", "ALTER", "ADD", "PRIMARY", "KEY",
        "DEFAULT", "CONSTRAINT", "REFERENCES", "IF", "PERCENT", "EXCEPT", "INTERSECT", "LEFT", "RIGHT", "UNIQUE",
        "CHECK", "FOREIGN", "INDEX", "COLUMN", "RETURN", "PRINT", "DECLARE"
    };

    static readonly Dictionary<string, string> Renamed = new(StringComparer.OrdinalIgnoreCase)
    {
        ["ISNULL"] = "ifnull", ["LEN"] = "tlen", ["LEFT"] = "tleft", ["SUBSTRING"] = "substr",
        ["SCOPE_IDENTITY"] = "last_insert_rowid", ["GETDATE"] = "getdate",
    };

    /// <summary>Rewrites one statement's (or group's) nodes in place, depth first.</summary>
    public static List<Node> Rewrite(List<Node> s, Func<string, bool> isVariable)
    {
        var o = new List<Node>();
        for (int i = 0; i < s.Count; i++)
        {
            var t = s[i];
            var next = i + 1 < s.Count ? s[i + 1] : null;
            // database.schema.table after FROM, INTO, JOIN, UPDATE: there is one database
            if ((t.Kind is K.Word or K.Ident) && o.Count > 0 && (o[^1].Is("FROM") || o[^1].Is("INTO") || o[^1].Is("JOIN") || o[^1].Is("UPDATE")) &&
                i + 4 < s.Count && s[i + 1].IsSym(".") && s[i + 2].Kind is K.Word or K.Ident && s[i + 3].IsSym(".") && s[i + 4].Kind is K.Word or K.Ident)
            { i += 3; continue; }
            // dbo. and [dbo]. prefixes
            if ((t.Kind == K.Word || t.Kind == K.Ident) && string.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) && next != null && next.IsSym("."))
            { i++; continue; }
            if (t.Kind == K.Param && t.Text.StartsWith("@@"))
            {
                // @@IDENTITY here and SCOPE_IDENTITY in Renamed both become last_insert_rowid. The
                // distinction SQL Server draws between them, as for an identity value produced
                // inside a trigger, is not kept.
                if (t.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase)) { o.AddRange(Node.Call("last_insert_rowid")); continue; }
                // SQLite's changes() counts only the rows changed by the last INSERT, UPDATE or
                // DELETE. SQL Server's @@ROWCOUNT also counts the rows a SELECT returned.
                if (t.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase)) { o.AddRange(Node.Call("changes")); continue; }
                // Any other @@ name throws error 137 here, whereas SQL Server answers many more,
                // such as @@TRANCOUNT or @@VERSION.
                throw new SqlError(137, $"{t.Text} is not known to the stand-in.");
            }
            if (t.Kind == K.Param && isVariable(t.Text)) { o.AddRange(Node.Call("tgetvar", new List<Node> { Node.S(t.Text.Substring(1)) })); continue; }
            if (t.Is("COLLATE") && next != null && (next.Kind == K.Word || next.Kind == K.Ident))
            {
                o.Add(t);
                // Only case sensitivity is kept from the collation name: one containing _CS or
                // _BIN gives BINARY and any other gives NOCASE. SQLite's NOCASE folds only ASCII
                // letters, and the accent, width and code page choices of the SQL Server collation
                // are lost.
                o.Add(Node.W(next.Text.Contains("_CS", StringComparison.OrdinalIgnoreCase) || next.Text.Contains("_BIN", StringComparison.OrdinalIgnoreCase) ? "BINARY" : "NOCASE"));
                i++; continue;
            }
            // table hints: WITH (NOLOCK)
            if (t.Is("WITH") && next?.Kind == K.Group && next.Kids.Count > 0 && next.Kids[0].Kind == K.Word &&
                next.Kids[0].Text.ToUpperInvariant() is "NOLOCK" or "READUNCOMMITTED" or "ROWLOCK" or "UPDLOCK" or "HOLDLOCK")
            { i++; continue; }
            if (t.Kind == K.Word && next?.Kind == K.Group)
            {
                string name = t.Text.ToUpperInvariant();
                var args = SplitArgs(next.Kids);
                if (name == "CONVERT" && args.Count >= 2)
                {
                    var call = new List<List<Node>> { new() { Node.S(TypeText(args[0])) }, Rewrite(args[1], isVariable) };
                    if (args.Count > 2) call.Add(Rewrite(args[2], isVariable));
                    o.AddRange(Node.Call("tconvert", call.ToArray())); i++; continue;
                }
                if (name == "CAST")
                {
                    int asAt = next.Kids.FindLastIndex(x => x.Is("AS"));
                    if (asAt > 0)
                    {
                        o.AddRange(Node.Call("tconvert", new List<Node> { Node.S(TypeText(next.Kids.Skip(asAt + 1).ToList())) }, Rewrite(next.Kids.Take(asAt).ToList(), isVariable)));
                        i++; continue;
                    }
                }
                if (name is "DATEPART" or "DATENAME" or "DATEADD" or "DATEDIFF" && args.Count >= 2 && args[0].Count == 1)
                {
                    var rest = args.Skip(1).Select(a => Rewrite(a, isVariable)).ToList();
                    rest.Insert(0, new List<Node> { Node.S(args[0][0].Text) });
                    o.AddRange(Node.Call(name.ToLowerInvariant(), rest.ToArray())); i++; continue;
                }
                // An int result: with INTEGER affinity it meets text (a parameter) as SQL Server's int does
                if (name is "YEAR" or "MONTH" or "DAY")
                {
                    o.Add(Node.W("CAST"));
                    o.Add(Node.G(new List<Node> { Node.W(name.ToLowerInvariant()), Node.G(Rewrite(next.Kids, isVariable)), Node.W("AS"), Node.W("INTEGER") }));
                    i++; continue;
                }
                if (Renamed.TryGetValue(name, out var newName))
                {
                    o.Add(Node.W(newName)); o.Add(Node.G(Rewrite(next.Kids, isVariable))); i++; continue;
                }
            }
            if (t.Kind == K.Group) { o.Add(Node.G(Rewrite(t.Kids, isVariable))); continue; }
            o.Add(t);
        }
        o = Top(o);
        return Arith(o);
    }

    public static List<List<Node>> SplitArgs(List<Node> kids)
    {
        var r = new List<List<Node>>();
        var cur = new List<Node>();
        foreach (var k in kids)
        {
            if (k.IsSym(",")) { r.Add(cur); cur = new List<Node>(); }
            else cur.Add(k);
        }
        if (cur.Count > 0 || r.Count > 0) r.Add(cur);
        return r;
    }

    /// <summary>The name each item of a SELECT's list is written with when it is a plain column (else null); null when an item is a star.</summary>
    public static List<string> WrittenNames(List<Node> s)
    {
        int i = 1, end = s.FindIndex(x => x.Is("FROM") || x.Is("INTO") || x.Is("UNION") || x.Is("EXCEPT") || x.Is("INTERSECT"));
        while (i < s.Count && (s[i].Is("DISTINCT") || s[i].Is("ALL") || s[i].Is("PERCENT") || s[i].Is("TOP") && ++i > 0 || s[i].Is("WITH") && s.Count > i + 1 && s[i + 1].Is("TIES") && ++i > 0)) i++;
        var items = SplitArgs(s.GetRange(i, (end < 0 ? s.Count : end) - i));
        if (items.Any(x => x.Any(t => t.IsSym("*")))) return null;
        return items.Select(x => (x.Count == 1 || x.Count == 3 && x[1].IsSym(".")) && x[^1].Kind is K.Word or K.Ident ? x[^1].Text : null).ToList();
    }

    /// <summary>SELECT [DISTINCT] TOP n / TOP (n) [PERCENT] becomes LIMIT n at the end of that SELECT.</summary>
    static List<Node> Top(List<Node> s)
    {
        for (int i = 0; i < s.Count; i++)
        {
            if (!s[i].Is("SELECT")) continue;
            int j = i + 1;
            if (j < s.Count && (s[j].Is("DISTINCT") || s[j].Is("ALL"))) j++;
            if (j + 1 >= s.Count || !s[j].Is("TOP")) continue;
            var count = s[j + 1];
            int len = 2;
            bool percent = j + 2 < s.Count && s[j + 2].Is("PERCENT");
            if (percent) len++;
            // WITH TIES is removed along with TOP, so rows tied with the last of the first n are
            // not returned, unlike in SQL Server.
            if (j + len + 1 < s.Count && s[j + len].Is("WITH") && s[j + len + 1].Is("TIES")) len += 2;
            s.RemoveRange(j, len);
            if (percent)
            {
                // SQL Server accepts any percentage. Here only 100 is allowed, and it drops the
                // TOP clause entirely; any other value throws.
                if (Render(new[] { count }).Trim('(', ')', ' ') != "100")
                    throw new SqlError(102, "TOP n PERCENT other than 100 is not supported by the stand-in.");
                continue;
            }
            int end = j;
            while (end < s.Count && !(s[end].Is("UNION") || s[end].Is("EXCEPT") || s[end].Is("INTERSECT"))) end++;
            s.Insert(end, Node.W("LIMIT"));
            s.Insert(end + 1, count);
        }
        return s;
    }

    /// <summary>
    /// T-SQL's + concatenates strings and adds numbers and days to dates; - subtracts numbers and days.
    /// SQLite's + only adds numbers, so each additive chain becomes tadd/tsub calls that decide by value.
    /// </summary>
    static List<Node> Arith(List<Node> s)
    {
        var o = new List<Node>();
        int i = 0;
        while (i < s.Count)
        {
            bool operandPos = o.Count == 0 || IsSeparator(o[^1]);
            if (operandPos && StartsOperand(s, i))
            {
                var first = ReadOperand(s, ref i);
                var chain = first;
                bool allNum = first.All(x => x.Kind == K.Num || x.IsSym("-"));
                var ops = new List<(string op, List<Node> v)>();
                while (i + 1 < s.Count && (s[i].IsSym("+") || s[i].IsSym("-")) && StartsOperand(s, i + 1))
                {
                    string op = s[i].Text; i++;
                    var v = ReadOperand(s, ref i);
                    allNum &= v.All(x => x.Kind == K.Num || x.IsSym("-"));
                    ops.Add((op, v));
                }
                if (ops.Count == 0 || allNum) { o.AddRange(first); foreach (var (op, v) in ops) { o.Add(new Node(K.Sym, op)); o.AddRange(v); } continue; }
                foreach (var (op, v) in ops) chain = Node.Call(op == "+" ? "tadd" : "tsub", chain, v);
                o.AddRange(chain);
                continue;
            }
            o.Add(s[i]); i++;
        }
        return o;
    }

    static bool IsSeparator(Node t) =>
        t.Kind == K.Sym && t.Text != ")" || t.Kind == K.Word && Keywords.Contains(t.Text);

    static bool IsPrimaryStart(Node t) =>
        t.Kind is K.Num or K.Str or K.Param or K.Ident or K.Group or K.Raw ||
        t.Kind == K.Word && (!Keywords.Contains(t.Text) || t.Is("CASE"));

    static bool StartsOperand(List<Node> s, int i)
    {
        while (i < s.Count && (s[i].IsSym("-") || s[i].IsSym("+") || s[i].IsSym("~"))) i++;
        return i < s.Count && IsPrimaryStart(s[i]);
    }

    static List<Node> ReadOperand(List<Node> s, ref int i)
    {
        var r = new List<Node>();
        while (true)
        {
            while (s[i].IsSym("-") || s[i].IsSym("+") || s[i].IsSym("~")) r.Add(s[i++]);
            var t = s[i++];
            if (t.Is("CASE"))
            {
                int depth = 1, start = i;
                while (i < s.Count && depth > 0) { if (s[i].Is("CASE")) depth++; else if (s[i].Is("END")) depth--; i++; }
                r.Add(t);
                r.AddRange(Arith(s.GetRange(start, i - 1 - start)));
                r.Add(s[i - 1]);
            }
            else
            {
                r.Add(t);
                while (i + 1 < s.Count && s[i].IsSym(".") && (s[i + 1].Kind is K.Word or K.Ident || s[i + 1].IsSym("*"))) { r.Add(s[i]); r.Add(s[i + 1]); i += 2; }
                if (t.Kind is K.Word or K.Ident && i < s.Count && s[i].Kind == K.Group) r.Add(s[i++]);
            }
            if (i + 1 < s.Count && (s[i].IsSym("*") || s[i].IsSym("/") || s[i].IsSym("%")) && StartsOperand(s, i + 1)) { r.Add(s[i++]); continue; }
            return r;
        }
    }

    // ---- DDL ----

    static readonly HashSet<string> TextTypes = new(StringComparer.OrdinalIgnoreCase) { "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname" };

    /// <summary>A type as text without brackets: [nvarchar](50) gives nvarchar(50).</summary>
    public static string TypeText(List<Node> t) =>
        string.Concat(t.Select(x => x.Kind == K.Group ? "(" + string.Join(",", x.Kids.Where(k => !k.IsSym(",")).Select(k => k.Text)) + ")" : x.Text));

    static bool IsTableConstraint(List<Node> d) =>
        d[0].Is("CONSTRAINT") || d[0].Is("PRIMARY") || d[0].Is("UNIQUE") || d[0].Is("FOREIGN") || d[0].Is("CHECK");

    // CLUSTERED, WITH (...) and ON [PRIMARY] mean nothing to SQLite
    static List<Node> StripStorage(List<Node> d)
    {
        var r = new List<Node>();
        for (int i = 0; i < d.Count; i++)
        {
            var t = d[i];
            if (t.Is("CLUSTERED") || t.Is("NONCLUSTERED") || t.Is("ROWGUIDCOL")) continue;
            if (t.Is("WITH") && i + 1 < d.Count && d[i + 1].Kind == K.Group) { i++; continue; }
            if ((t.Is("ON") || t.Is("TEXTIMAGE_ON")) && i + 1 < d.Count && d[i + 1].Kind is K.Word or K.Ident &&
                (d[i + 1].Text.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) || d[i + 1].Text.Equals("DEFAULT", StringComparison.OrdinalIgnoreCase)))
            { i++; continue; }
            r.Add(t);
        }
        return r;
    }

    /// <summary>A column definition: IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT, text types compare without case.</summary>
    static List<Node> Column(List<Node> d, bool identity, bool otherPkToUnique)
    {
        d = StripStorage(d);
        if (d.Count > 1 && d[1].Kind == K.Ident) d[1] = Node.W(d[1].Text);
        if (d.Count > 2 && d[2].Kind == K.Group && d[2].Kids.Any(x => x.Is("max"))) d.RemoveAt(2);   // nvarchar(max)
        // A length such as nvarchar(50) stays in the declared type, but SQLite does not enforce
        // it. A longer value is stored where SQL Server would raise a truncation error.
        int typeEnd = d.Count > 2 && d[2].Kind == K.Group ? 3 : 2;
        if (identity)
        {
            var rest = new List<Node>();
            for (int i = typeEnd; i < d.Count; i++)
            {
                // The seed and increment in IDENTITY(seed, increment) are dropped. SQLite's
                // AUTOINCREMENT numbers rows from 1 in steps of 1, whereas SQL Server honours the
                // given seed and increment.
                if (d[i].Is("IDENTITY")) { if (i + 1 < d.Count && d[i + 1].Kind == K.Group) i++; continue; }
                if (d[i].Is("CONSTRAINT") && i + 2 < d.Count && d[i + 2].Is("PRIMARY")) { i++; continue; }
                if (d[i].Is("PRIMARY") && i + 1 < d.Count && d[i + 1].Is("KEY")) { i++; continue; }
                rest.Add(d[i]);
            }
            return new List<Node> { d[0], Node.W("INTEGER"), Node.W("PRIMARY"), Node.W("KEY"), Node.W("AUTOINCREMENT") }.Concat(rest).ToList();
        }
        // With an identity column present, a primary key on any other column becomes UNIQUE,
        // because the INTEGER PRIMARY KEY already holds the key. Unlike a SQL Server primary key,
        // a SQLite UNIQUE column accepts several NULLs unless NOT NULL is also written.
        if (otherPkToUnique)
            for (int i = 0; i + 1 < d.Count; i++)
                if (d[i].Is("PRIMARY") && d[i + 1].Is("KEY")) { d[i] = Node.W("UNIQUE"); d.RemoveAt(i + 1); }
        if (d.Count > 1 && TextTypes.Contains(d[1].Text) && !d.Any(x => x.Is("COLLATE")))
            d.InsertRange(typeEnd, new[] { Node.W("COLLATE"), Node.W("NOCASE") });
        return d;
    }

    static List<Node> Join(IEnumerable<List<Node>> parts)
    {
        var r = new List<Node>();
        foreach (var p in parts) { if (r.Count > 0) r.Add(new Node(K.Sym, ",")); r.AddRange(p); }
        return r;
    }

    /// <summary>CREATE TABLE, CREATE INDEX and ALTER TABLE in SQLite's terms; null for other statements.</summary>
    public static List<List<Node>> Ddl(List<Node> s)
    {
        if (s.Count > 2 && s[0].Is("CREATE") && s[1].Is("TABLE"))
        {
            int g = s.FindIndex(x => x.Kind == K.Group);
            var defs = SplitArgs(s[g].Kids).Where(d => d.Count > 0).ToList();
            var idDef = defs.FirstOrDefault(d => !IsTableConstraint(d) && d.Any(x => x.Is("IDENTITY")));
            string identity = idDef?[0].Text;
            var outDefs = new List<List<Node>>();
            foreach (var d in defs)
            {
                if (!IsTableConstraint(d)) { outDefs.Add(Column(d, d == idDef, identity != null)); continue; }
                var c = StripStorage(d);
                int pk = c.FindIndex(x => x.Is("PRIMARY"));
                if (pk >= 0 && identity != null)
                {
                    var cols = c.Skip(pk).FirstOrDefault(x => x.Kind == K.Group)?.Kids.Where(x => x.Kind is K.Word or K.Ident).ToList();
                    if (cols != null && cols.Count(x => !x.Is("ASC") && !x.Is("DESC")) == 1 && cols[0].Text.Equals(identity, StringComparison.OrdinalIgnoreCase)) continue;
                    c[pk] = Node.W("UNIQUE"); c.RemoveAt(pk + 1);
                }
                outDefs.Add(c);
            }
            var r = s.Take(g).ToList();
            r.Add(Node.G(Join(outDefs)));
            var result = new List<List<Node>> { r };
            // SQLite's identity column must be INTEGER; a bigint or smallint one is noted to report it as such
            string idType = idDef == null ? null : TypeText(idDef.Skip(1).Take(1).Select(x => Node.W(x.Text)).ToList()).ToLowerInvariant();
            if (idType is not (null or "int" or "integer"))
            {
                result.Add(Parse($"CREATE TABLE IF NOT EXISTS {Engine.IdentityTable} (tbl TEXT, col TEXT, type TEXT)"));
                result.Add(Parse($"INSERT INTO {Engine.IdentityTable} VALUES"));
                result[^1].Add(Node.G(Join(new[] { r[g - 1].Text, identity, idType }.Select(x => new List<Node> { Node.S(x) }))));
            }
            return result;
        }
        if (s.Count > 2 && s[0].Is("CREATE") && s.Take(4).Any(x => x.Is("INDEX")))
        {
            var r = StripStorage(s);
            int g = r.FindIndex(x => x.Kind == K.Group);
            return new() { r.Take(g + 1).ToList() };
        }
        if (s.Count > 3 && s[0].Is("ALTER") && s[1].Is("TABLE"))
        {
            int at = s.FindIndex(x => x.Is("ADD") || x.Is("ALTER") && x != s[0] || x.Is("DROP") || x.Is("CHECK") || x.Is("NOCHECK"));
            var head = s.Take(at).Where(x => !x.Is("WITH")).ToList();
            // Changes to constraints, changes to column types, and CHECK or NOCHECK produce no
            // statement. They have no effect here, whereas SQL Server applies them.
            if (at < 0 || !s[at].Is("ADD") && !(s[at].Is("DROP") && s[at + 1].Is("COLUMN"))) return new();   // constraints and column types: nothing to do
            if (s[at].Is("DROP")) return new() { s };
            var defs = SplitArgs(s.Skip(at + 1).ToList()).Where(d => d.Count > 0).ToList();
            // ALTER TABLE ADD of a table constraint also yields nothing, so a check, unique or
            // foreign key constraint added this way is not enforced.
            if (defs.Count == 0 || IsTableConstraint(defs[0])) return new();
            return defs.Select(d => head.Concat(new[] { Node.W("ADD"), Node.W("COLUMN") }).Concat(Column(d, false, false)).ToList()).ToList();
        }
        return null;
    }
}

/// <summary>An error to send to the client as a TDS ERROR token.</summary>
sealed class SqlError : Exception
{
    public int Number;
    public SqlError(int number, string message) : base(message) { Number = number; }
}
