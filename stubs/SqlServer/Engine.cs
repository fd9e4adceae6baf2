// SQL Server stand-in (not SQL Server): the T-SQL side. It runs the T-SQL that this project sends
// and that its schema script holds on SQLite, one SQLite file a catalog: statements are translated
// to SQLite, and procedures, variables and control flow are interpreted here.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public static class Values
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    public static string FormatDate(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);
    public static long ToLong(object v) => v switch { long l => l, string s => (long)double.Parse(s, Inv), _ => Convert.ToInt64(v, Inv) };
    public static double ToDouble(object v) => v is string s ? double.Parse(s, Inv) : Convert.ToDouble(v, Inv);
    public static string ToText(object v) => v switch { double d => d.ToString("R", Inv), byte[] b => Convert.ToBase64String(b), _ => Convert.ToString(v, Inv) };
    public static DateTime ToDate(object v) => v is string s ? DateTime.Parse(s, Inv) : Convert.ToDateTime(v, Inv);
    public static readonly Regex DateText = new(@"^\d{4}-\d\d-\d\d( \d\d:\d\d(:\d\d(\.\d+)?)?)?$");

    /// <summary>A value coerced to the storage of a declared T-SQL type.</summary>
    public static object Coerce(object v, string type)
    {
        if (v == null || v is DBNull) return null;
        type = type.ToLowerInvariant();
        if (type.StartsWith("bit")) return v is string s ? (s == "1" || s.Equals("true", StringComparison.OrdinalIgnoreCase) ? 1L : 0L) : (ToDouble(v) != 0 ? 1L : 0L);
        if (type.Contains("int")) return ToLong(v);
        // money, decimal and numeric are kept as double here, so amounts are binary floating
        // point, where SQL Server keeps them as exact fixed-point values.
        if (type.StartsWith("money") || type.StartsWith("decimal") || type.StartsWith("numeric") || type.StartsWith("float") || type.StartsWith("real")) return ToDouble(v);
        if (type.Contains("date")) return FormatDate(ToDate(v));
        if (type.Contains("char") || type.Contains("text")) return ToText(v);
        return v;
    }
}

public class Token
{
    public char Kind; // w word, s string, n number, v @var, q quoted name, o other
    public string Text;
    public bool Is(string word) => Kind == 'w' && Text.Equals(word, StringComparison.OrdinalIgnoreCase);
    public override string ToString() => Text;
}

public static class Lexer
{
    public static List<Token> Tokens(string sql)
    {
        var list = new List<Token>();
        int i = 0;
        while (i < sql.Length)
        {
            char c = sql[i];
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && i + 1 < sql.Length && sql[i + 1] == '-') { while (i < sql.Length && sql[i] != '\n') i++; continue; }
            int start = i;
            if (c == '\'')
            {
                var sb = new StringBuilder("'");
                i++;
                while (i < sql.Length)
                {
                    if (sql[i] == '\'') { if (i + 1 < sql.Length && sql[i + 1] == '\'') { sb.Append("''"); i += 2; continue; } i++; break; }
                    sb.Append(sql[i++]);
                }
                list.Add(new Token { Kind = 's', Text = sb.Append('\'').ToString() });
            }
            else if (c == '[') { int e = sql.IndexOf(']', i); list.Add(new Token { Kind = 'q', Text = sql[(i + 1)..e] }); i = e + 1; }
            else if (c == '"') { int e = sql.IndexOf('"', i + 1); list.Add(new Token { Kind = 'q', Text = sql[(i + 1)..e] }); i = e + 1; }
            else if (c == '@' || char.IsLetter(c) || c == '_' || c == '#')
            {
                i++;
                while (i < sql.Length && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '@' || sql[i] == '#' || sql[i] == '$')) i++;
                list.Add(new Token { Kind = c == '@' ? 'v' : 'w', Text = sql[start..i] });
            }
            else if (char.IsDigit(c) || (c == '.' && i + 1 < sql.Length && char.IsDigit(sql[i + 1])))
            {
                while (i < sql.Length && (char.IsDigit(sql[i]) || sql[i] == '.')) i++;
                list.Add(new Token { Kind = 'n', Text = sql[start..i] });
            }
            else
            {
                string two = i + 1 < sql.Length ? sql.Substring(i, 2) : "";
                int n = two is "<>" or "<=" or ">=" or "!=" ? 2 : 1;
                list.Add(new Token { Kind = 'o', Text = sql.Substring(i, n) });
                i += n;
            }
        }
        return list;
    }

    public static string Join(IEnumerable<Token> tokens) => string.Join(" ", tokens.Select(t => t.Kind == 'q' ? "[" + t.Text + "]" : t.Text));
}

/// <summary>An error with SQL Server's error number.</summary>
public class SqlError : Exception
{
    public readonly int Number;
    public SqlError(int number, string message) : base(message) => Number = number;
}

/// <summary>Server-wide state: the data folder, the configuration options, the stored procedures.</summary>
public class Server
{
    public readonly string DataDir;
    public readonly Dictionary<string, int> Config = new(StringComparer.OrdinalIgnoreCase), Pending = new(StringComparer.OrdinalIgnoreCase);
    readonly Dictionary<string, int> generation = new(StringComparer.OrdinalIgnoreCase);

    public Server(string dataDir)
    {
        DataDir = Path.GetFullPath(dataDir);
        Directory.CreateDirectory(Path.Combine(DataDir, "Data"));
        Directory.CreateDirectory(Path.Combine(DataDir, "Backup"));
    }

    public string CatalogFile(string catalog) => Path.Combine(DataDir, "Data", catalog + ".mdf");
    public string MapPath(string path) => path.Replace('\\', '/');
    public string PhysicalMaster => DataDir.Replace('/', '\\') + "\\DATA\\master.mdf";
    public int Generation(string catalog) { lock (generation) return generation.GetValueOrDefault(catalog); }
    public void Invalidate(string catalog) { lock (generation) generation[catalog] = Generation(catalog) + 1; SqliteConnection.ClearAllPools(); }
}

/// <summary>One client connection: its catalog, its SQLite connection and its procedures' scopes.</summary>
public class Session : IDisposable
{
    readonly Server server;
    readonly string catalog;
    SqliteConnection db;
    int generation;
    string lastSql;
    static readonly string[] StatementStarts = { "BEGIN", "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "EXEC", "EXECUTE", "DECLARE", "IF" };
    // The variable that holds SCOPE_IDENTITY() in each scope (a batch or a procedure call).
    const string ScopeIdentity = "_scope_identity";

    public Session(Server server, string catalog) { this.server = server; this.catalog = catalog; }

    SqliteConnection Db
    {
        get
        {
            if (db != null && generation != server.Generation(catalog)) { db.Dispose(); db = null; }
            if (db == null)
            {
                generation = server.Generation(catalog);
                db = new SqliteConnection("Data Source=" + server.CatalogFile(catalog) + ";Pooling=False");
                db.Open();
                // CONCAT as SQL Server has it: NULL is empty, a float prints without trailing zeros.
                db.CreateFunction("CONCAT", (object[] parts) => string.Concat(parts.Select(x => x switch
                {
                    null or DBNull => "",
                    double d => d.ToString("0.######", CultureInfo.InvariantCulture),
                    _ => Values.ToText(x),
                })));
                db.CreateFunction("YEAR", (string d) => d == null ? (long?)null : Values.ToDate(d).Year);
                // Only minute and mi are accepted, where SQL Server takes every datepart. Whole
                // elapsed minutes are counted, where SQL Server counts minute boundaries crossed:
                // from 10:00:59 to 10:01:00 this gives 0 and SQL Server gives 1.
                db.CreateFunction("DATEDIFF", (string part, string a, string b) => part.ToLowerInvariant() is "minute" or "mi"
                    ? a == null || b == null ? (long?)null : (long)(Values.ToDate(b) - Values.ToDate(a)).TotalMinutes
                    : throw new SqlError(155, $"'{part}' is not a recognized datediff option."));
                Run("CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, src TEXT)", null);
                // The logical names of the catalog's data and log files, set when it is created;
                // a backup (a copy of the file) carries them.
                Run("CREATE TABLE IF NOT EXISTS __files (name TEXT, type TEXT)", null);
                Run("INSERT INTO __files SELECT * FROM (SELECT @v_name, 'D' UNION ALL SELECT @v_name || 'Log', 'L') WHERE NOT EXISTS (SELECT 1 FROM __files)", new() { ["name"] = catalog });
            }
            return db;
        }
    }

    public void Dispose() => db?.Dispose();
    public void Begin() => Run("BEGIN", null);
    public void Commit() => Run("COMMIT", null);
    public void Rollback() => Run("ROLLBACK", null);

    int Run(string sql, Dictionary<string, object> vars)
    {
        using var cmd = Command(sql, vars);
        return cmd.ExecuteNonQuery();
    }

    SqliteCommand Command(string sql, Dictionary<string, object> vars)
    {
        var cmd = Db.CreateCommand();
        cmd.CommandText = lastSql = sql;
        foreach (Match m in Regex.Matches(sql, @"@v_\w+"))
            if (!cmd.Parameters.Contains(m.Value))
                cmd.Parameters.AddWithValue(m.Value, vars != null && vars.TryGetValue(m.Value[3..], out var v) && v != null ? v : DBNull.Value);
        return cmd;
    }

    // ---------------- entry points ----------------

    public void Execute(string sql, List<Param> ps, IResponse resp)
    {
        var vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        foreach (var p in ps) vars[p.Name.TrimStart('@').ToLowerInvariant()] = p.Value;
        // GO lines are split on here, on the server side; SQL Server itself does not know GO,
        // which client tools use to cut a script into batches before sending them.
        foreach (var batch in Regex.Split(sql, @"^\s*GO\s*$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
        {
            var tokens = Lexer.Tokens(batch);
            if (tokens.Count == 0) continue;
            lastSql = null;
            try
            {
                if (tokens[0].Is("CREATE") && tokens.Count > 1 && (tokens[1].Is("PROCEDURE") || tokens[1].Is("PROC")))
                {
                    string name = ProcName(tokens[2].Text, tokens.Count > 4 && tokens[3].Text == "." ? tokens[4].Text : null);
                    using var cmd = Command("INSERT OR REPLACE INTO __procs (name, src) VALUES (@v_name, @v_src)", new() { ["name"] = name, ["src"] = batch });
                    cmd.ExecuteNonQuery();
                    resp.Done(0, false);
                    continue;
                }
                var pos = 0;
                while (pos < tokens.Count) Exec(ParseStatement(tokens, ref pos), vars, resp);
            }
            catch (Exception e)
            {
                // Any error ends the whole request, batches after it included; in SQL Server many
                // errors, such as a duplicate key, end only the statement and the batch goes on.
                Console.Error.WriteLine($"{e.Message} in: {lastSql ?? batch}");
                resp.Error(e.Message, (e as SqlError)?.Number ?? 50000); resp.Done(0, false); return;
            }
        }
    }

    /// <summary>
    /// Only the last part of the name is kept, lowered, so procedures of one name in two schemas
    /// share a row; SQL Server keeps them apart per schema.
    /// </summary>
    static string ProcName(string first, string second) => (second ?? first).ToLowerInvariant();

    public void Call(string name, List<Param> ps, IResponse resp)
    {
        var proc = name.Replace("[", "").Replace("]", "");
        proc = proc[(proc.LastIndexOf('.') + 1)..].ToLowerInvariant();
        if (proc == "sp_executesql")
        {
            // The second parameter, the declarations string, is skipped, so each parameter keeps
            // the value and type it was sent with; SQL Server declares them from that string.
            Execute((string)ps[0].Value, ps.Skip(2).ToList(), resp);
            resp.ReturnStatus(0);
            resp.ProcDone();
            return;
        }
        try
        {
            // A parameter sent with the default-value flag is left to the procedure's default.
            var args = ps.Where(p => !p.Default).Select(p => (p.Name.Length > 0 ? p.Name : null, p.Value)).ToList();
            var scope = CallProc(proc, args, resp);
            for (int i = 0; i < ps.Count; i++)
                if (ps[i].Output) resp.ReturnValue(i, ps[i], scope.GetValueOrDefault(ps[i].Name.TrimStart('@').ToLowerInvariant()));
            resp.ReturnStatus(0);
        }
        catch (Exception e)
        {
            Console.Error.WriteLine($"{proc}: {e.Message} in: {lastSql}");
            resp.Error(e.Message, (e as SqlError)?.Number ?? 50000);
        }
        resp.ProcDone();
    }

    Dictionary<string, object> CallProc(string proc, List<(string Name, object Value)> args, IResponse resp)
    {
        string src;
        using (var cmd = Command("SELECT src FROM __procs WHERE name = @v_n", new() { ["n"] = proc }))
            src = cmd.ExecuteScalar() as string;
        if (src == null) throw new SqlError(2812, $"Could not find stored procedure '{proc}'.");
        var t = Lexer.Tokens(src);
        int p = 2;
        if (t.Count > p + 1 && t[p + 1].Text == ".") p += 2;
        int name = p++;
        var scope = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        int ordinal = 0;
        if (p < t.Count && t[p].Text == "(") p++;
        while (p < t.Count && t[p].Kind == 'v')
        {
            string declared = t[p].Text, pname = t[p++].Text.TrimStart('@').ToLowerInvariant();
            var type = new StringBuilder(t[p++].Text);
            if (p < t.Count && t[p].Text == "(") { while (t[p].Text != ")") type.Append(t[p++].Text); type.Append(t[p++].Text); }
            object value = null; bool supplied = false;
            var byName = args.FindIndex(a => a.Name != null && a.Name.TrimStart('@').Equals(pname, StringComparison.OrdinalIgnoreCase));
            if (byName >= 0) { value = args[byName].Value; supplied = true; }
            else if (ordinal < args.Count && args[ordinal].Name == null) { value = args[ordinal].Value; supplied = true; }
            if (p < t.Count && t[p].Text == "=")
            {
                p++;
                var def = t[p++];
                if (!supplied) { value = def.Is("NULL") ? null : def.Kind == 's' ? def.Text[1..^1].Replace("''", "'") : def.Text; supplied = true; }
            }
            if (p < t.Count && (t[p].Is("OUTPUT") || t[p].Is("OUT"))) { p++; supplied = true; }
            if (!supplied) throw new SqlError(201, $"Procedure or function '{t[name].Text}' expects parameter '{declared}', which was not supplied.");
            scope[pname] = Values.Coerce(value, type.ToString());
            ordinal++;
            if (p < t.Count && t[p].Text == ",") p++;
        }
        if (p < t.Count && t[p].Text == ")") p++;
        p++; // AS
        while (p < t.Count) Exec(ParseStatement(t, ref p), scope, resp);
        return scope;
    }

    // ---------------- parsing ----------------

    class Stmt
    {
        public string Kind;
        public List<Token> Tokens = new();
        public List<Stmt> Body = new();
        public Stmt Else;
    }

    Stmt ParseStatement(List<Token> t, ref int p)
    {
        while (p < t.Count && t[p].Text == ";") p++;
        if (p >= t.Count) return new Stmt { Kind = "empty" };
        var first = t[p];
        if (first.Is("BEGIN") && !(p + 1 < t.Count && (t[p + 1].Is("TRAN") || t[p + 1].Is("TRANSACTION"))))
        {
            p++;
            var block = new Stmt { Kind = "block" };
            while (p < t.Count && !t[p].Is("END")) { block.Body.Add(ParseStatement(t, ref p)); while (p < t.Count && t[p].Text == ";") p++; }
            p++;
            return block;
        }
        if (first.Is("IF"))
        {
            p++;
            var s = new Stmt { Kind = "IF" };
            int depth = 0;
            while (p < t.Count && !(depth == 0 && t[p].Kind == 'w' && StatementStarts.Contains(t[p].Text.ToUpperInvariant()) && s.Tokens.Count > 0))
            {
                if (t[p].Text == "(") depth++;
                if (t[p].Text == ")") depth--;
                s.Tokens.Add(t[p++]);
            }
            s.Body.Add(ParseStatement(t, ref p));
            int q = p;
            while (q < t.Count && t[q].Text == ";") q++;
            if (q < t.Count && t[q].Is("ELSE")) { p = q + 1; s.Else = ParseStatement(t, ref p); }
            return s;
        }
        // Besides BEGIN...END and IF...ELSE no control flow is interpreted: WHILE, RETURN, GOTO
        // and TRY...CATCH, which SQL Server runs, end up here and go to SQLite as text.
        var st = new Stmt { Kind = first.Text.ToUpperInvariant() };
        int d = 0, cases = 0;
        while (p < t.Count)
        {
            var tok = t[p];
            if (d == 0 && tok.Text == ";") { p++; break; }
            if (d == 0 && cases == 0 && (tok.Is("END") || tok.Is("ELSE")) && st.Tokens.Count > 0) break;
            if (tok.Text == "(") d++;
            if (tok.Text == ")") d--;
            if (tok.Is("CASE")) cases++;
            if (tok.Is("END") && cases > 0) cases--;
            st.Tokens.Add(tok);
            p++;
        }
        return st;
    }

    // ---------------- execution ----------------

    void Exec(Stmt s, Dictionary<string, object> vars, IResponse resp)
    {
        switch (s.Kind)
        {
            case "empty": return;
            case "block": foreach (var b in s.Body) Exec(b, vars, resp); return;
            case "IF":
                if (Truth(s.Tokens, vars)) Exec(s.Body[0], vars, resp);
                else if (s.Else != null) Exec(s.Else, vars, resp);
                return;
            case "DECLARE":
                // Each listed variable becomes NULL and its type is not kept; an initial value, as
                // in DECLARE @n int = 5, which SQL Server assigns, is dropped here.
                foreach (var v in s.Tokens.Where(x => x.Kind == 'v')) vars[v.Text.TrimStart('@').ToLowerInvariant()] = null;
                return;
            case "SET":
                if (s.Tokens.Count > 1 && s.Tokens[1].Kind == 'v')
                {
                    string name = s.Tokens[1].Text.TrimStart('@').ToLowerInvariant();
                    vars[name] = Scalar(s.Tokens.Skip(3).ToList(), vars);
                }
                return; // SET NOCOUNT and other options
            case "EXEC": case "EXECUTE":
                ExecProc(s.Tokens, vars, resp);
                return;
            case "RECONFIGURE":
                foreach (var kv in server.Pending) server.Config[kv.Key] = kv.Value;
                server.Pending.Clear();
                resp.Done(0, false);
                return;
            case "RESTORE": Restore(s.Tokens, resp); return;
            case "ALTER":
                // ALTER DATABASE only drops the cached connections to that catalog; none of the
                // options in the statement take effect, as they would in SQL Server.
                if (s.Tokens.Count > 1 && s.Tokens[1].Is("DATABASE")) { server.Invalidate(s.Tokens[2].Text); resp.Done(0, false); return; }
                break;
        }
        var tokens = s.Tokens;
        if (s.Kind == "SELECT" && tokens.Count > 2 && tokens[1].Kind == 'v' && tokens[2].Text == "=")
        {
            SelectAssign(tokens, vars);
            return;
        }
        var text = Lexer.Join(tokens);
        // In SQL Server sys.database_files lists each file of the current database, data and log;
        // here there is one row, master's data file path, whatever the catalog.
        if (Regex.IsMatch(text, @"^SELECT physical_name FROM sys \. database_files", RegexOptions.IgnoreCase))
        {
            var rs = new ResultSet { Names = { "physical_name" }, Types = { SqlType.NVarChar } };
            rs.Rows.Add(new object[] { server.PhysicalMaster });
            resp.Result(rs); resp.Done(1, true);
            return;
        }
        var sql = Translate(tokens, vars);
        using var cmd = Command(sql, vars);
        if (s.Kind == "SELECT")
        {
            using var r = cmd.ExecuteReader();
            var result = Read(r);
            resp.Result(result);
            resp.Done(result.Rows.Count, true);
        }
        else
        {
            long rowCount = cmd.ExecuteNonQuery();
            if (s.Kind == "INSERT" && rowCount > 0) SetScopeIdentity(tokens, vars);
            if (s.Kind is "CREATE" or "DROP" or "ALTER") rowCount = -1;
            resp.Done(rowCount, false);
        }
    }

    /// <summary>After an insert into a table with an identity column, SCOPE_IDENTITY() of this scope is its last value.</summary>
    void SetScopeIdentity(List<Token> t, Dictionary<string, object> vars)
    {
        int p = t.FindIndex(x => x.Is("INTO")) + 1;
        if (p + 1 < t.Count && t[p + 1].Text == ".") p += 2;
        using var cmd = Command("SELECT last_insert_rowid() FROM sqlite_master WHERE type = 'table' AND name = @v_n COLLATE NOCASE AND sql LIKE '%AUTOINCREMENT%'", new() { ["n"] = t[p].Text });
        var id = cmd.ExecuteScalar();
        if (id != null) vars[ScopeIdentity] = id;
    }

    void SelectAssign(List<Token> t, Dictionary<string, object> vars)
    {
        var targets = new List<string>();
        var select = new List<Token> { t[0] };
        int p = 1, d = 0;
        while (p < t.Count)
        {
            if (d == 0 && t[p].Kind == 'v' && p + 1 < t.Count && t[p + 1].Text == "=" && (select.Count == 1 || select[^1].Text == ","))
            {
                targets.Add(t[p].Text.TrimStart('@').ToLowerInvariant());
                p += 2;
                continue;
            }
            if (t[p].Text == "(") d++;
            if (t[p].Text == ")") d--;
            select.Add(t[p++]);
        }
        using var cmd = Command(Translate(select, vars), vars);
        using var r = cmd.ExecuteReader();
        while (r.Read())
            for (int i = 0; i < targets.Count; i++) vars[targets[i]] = r.IsDBNull(i) ? null : r.GetValue(i);
    }

    void ExecProc(List<Token> t, Dictionary<string, object> vars, IResponse resp)
    {
        int p = 1;
        var nameParts = new List<string>();
        while (p < t.Count && (t[p].Kind is 'w' or 'q' || t[p].Text == "."))
        {
            if (t[p].Text != ".") nameParts.Add(t[p].Text);
            p++;
        }
        string proc = nameParts[^1].ToLowerInvariant();
        var args = new List<(string, object)>();
        while (p < t.Count)
        {
            var expr = new List<Token>();
            while (p < t.Count && t[p].Text != ",") expr.Add(t[p++]);
            p++;
            args.Add((null, Scalar(expr, vars)));
        }
        if (proc == "sp_configure")
        {
            string option = Values.ToText(args[0].Item2);
            bool known = option.Equals("show advanced options", StringComparison.OrdinalIgnoreCase) ||
                (option.Equals("xp_cmdshell", StringComparison.OrdinalIgnoreCase) && server.Config.GetValueOrDefault("show advanced options") == 1);
            if (!known) throw new Exception($"The configuration option '{option}' does not exist, or it may be an advanced option.");
            server.Pending[option] = (int)Values.ToLong(args[1].Item2);
            resp.Done(0, false);
            return;
        }
        if (proc == "xp_cmdshell") { CmdShell(Values.ToText(args[0].Item2), resp); return; }
        CallProc(proc, args, resp);
    }

    void CmdShell(string command, IResponse resp)
    {
        if (server.Config.GetValueOrDefault("xp_cmdshell") != 1)
            throw new Exception("SQL Server blocked access to procedure 'sys.xp_cmdshell' of component 'xp_cmdshell' because this component is turned off as part of the security configuration for this server.");
        // Only dir /b of one quoted path is run, with * as the only wildcard; SQL Server's
        // xp_cmdshell hands any command to the Windows shell.
        var m = Regex.Match(command, "^dir /b \"(.*)\"$", RegexOptions.IgnoreCase);
        if (!m.Success) throw new Exception("xp_cmdshell: only 'dir /b \"<folder>*.bak\"' is supported by this stand-in.");
        var path = server.MapPath(m.Groups[1].Value);
        var dir = Path.GetDirectoryName(path);
        var pattern = Path.GetFileName(path);
        var rs = new ResultSet { Names = { "output" }, Types = { SqlType.NVarChar } };
        var files = Directory.Exists(dir)
            ? Directory.GetFiles(dir).Select(Path.GetFileName).Where(f => Regex.IsMatch(f, "^" + Regex.Escape(pattern).Replace("\\*", ".*") + "$", RegexOptions.IgnoreCase)).OrderBy(f => f).ToList()
            : new List<string>();
        if (files.Count == 0) files.Add("File Not Found");
        foreach (var f in files) rs.Rows.Add(new object[] { f });
        rs.Rows.Add(new object[] { null });
        resp.Result(rs);
        resp.Done(rs.Rows.Count, true);
    }

    void Restore(List<Token> t, IResponse resp)
    {
        int disk = t.FindIndex(x => x.Is("DISK"));
        var file = server.MapPath(t[disk + 2].Text[1..^1].Replace("''", "'"));
        bool valid = File.Exists(file);
        if (valid)
        {
            var header = new byte[16];
            using (var f = File.OpenRead(file)) valid = f.Read(header, 0, 16) == 16 && Encoding.ASCII.GetString(header) == "SQLite format 3\0";
        }
        if (!valid) throw new Exception($"Cannot open backup device '{file}'. Operating system error 2(The system cannot find the file specified.). RESTORE is terminating abnormally.");
        // RESTORE FILELISTONLY in SQL Server returns many more columns, and its PhysicalName is
        // where each file was when backed up; here every row gets the backup file's path.
        var rs = new ResultSet { Names = { "LogicalName", "PhysicalName", "Type" }, Types = { SqlType.NVarChar, SqlType.NVarChar, SqlType.NVarChar } };
        using (var backup = new SqliteConnection("Data Source=" + file + ";Mode=ReadOnly;Pooling=False"))
        {
            backup.Open();
            using var cmd = backup.CreateCommand();
            cmd.CommandText = "SELECT name, type FROM __files";
            using var r = cmd.ExecuteReader();
            while (r.Read()) rs.Rows.Add(new object[] { r.GetString(0), file, r.GetString(1) });
        }
        if (t[1].Is("FILELISTONLY"))
        {
            resp.Result(rs); resp.Done(rs.Rows.Count, true);
            return;
        }
        string target = t[2].Text;
        for (int i = 0; i + 1 < t.Count; i++)
            if (t[i].Is("MOVE") && !rs.Rows.Any(row => ((string)row[0]).Equals(t[i + 1].Text[1..^1], StringComparison.OrdinalIgnoreCase)))
                throw new SqlError(3234, $"Logical file '{t[i + 1].Text[1..^1]}' is not part of database '{target}'. Use RESTORE FILELISTONLY to list the logical file names.");
        server.Invalidate(target);
        // The MOVE targets are only checked by logical name, and the whole backup goes to the
        // catalog's own file, where SQL Server would put each file at its MOVE path.
        File.Copy(file, server.CatalogFile(target), true);
        resp.Done(0, false);
    }

    bool Truth(List<Token> cond, Dictionary<string, object> vars)
    {
        var expr = new List<Token> { new() { Kind = 'w', Text = "CASE" }, new() { Kind = 'w', Text = "WHEN" } };
        expr.AddRange(cond);
        expr.AddRange(Lexer.Tokens("THEN 1 ELSE 0 END"));
        return Values.ToLong(Scalar(expr, vars)) == 1;
    }

    object Scalar(List<Token> expr, Dictionary<string, object> vars)
    {
        if (expr.Count == 0) return null;
        var tokens = new List<Token> { new() { Kind = 'w', Text = "SELECT" } };
        tokens.AddRange(expr);
        using var cmd = Command(Translate(tokens, vars), vars);
        var v = cmd.ExecuteScalar();
        return v is DBNull ? null : v;
    }

    ResultSet Read(SqliteDataReader r)
    {
        var rs = new ResultSet();
        var declared = new string[r.FieldCount];
        for (int i = 0; i < r.FieldCount; i++) rs.Names.Add(r.GetName(i));
        bool first = true;
        while (r.Read())
        {
            var row = new object[r.FieldCount];
            for (int i = 0; i < row.Length; i++)
            {
                row[i] = r.IsDBNull(i) ? null : r.GetValue(i);
                if (first || declared[i] == null) declared[i] = row[i] == null && !first ? null : r.GetDataTypeName(i);
            }
            first = false;
            rs.Rows.Add(row);
        }
        for (int i = 0; i < r.FieldCount; i++)
        {
            string decl = (declared[i] ?? (rs.Rows.Count == 0 ? r.GetDataTypeName(i) : "")).ToUpperInvariant();
            var values = rs.Rows.Select(x => x[i]).Where(x => x != null).ToList();
            SqlType type;
            if (decl.Contains("BIGINT")) type = SqlType.BigInt;
            else if (decl.Contains("BIT")) type = SqlType.Bit;
            else if (decl == "INTEGER") type = values.All(v => v is long l && l >= int.MinValue && l <= int.MaxValue) ? SqlType.Int : values.All(v => v is long) ? SqlType.BigInt : SqlType.Float;
            else if (decl.Contains("INT")) type = SqlType.Int;
            else if (decl.Contains("MONEY") || decl.Contains("DECIMAL") || decl.Contains("NUMERIC")) type = SqlType.Money;
            else if (decl.Contains("FLOAT") || decl.Contains("REAL") || decl.Contains("DOUBLE")) type = SqlType.Float;
            else if (decl.Contains("DATE") || decl.Contains("TIME")) type = SqlType.DateTime;
            else if (decl == "TEXT" && values.Count > 0 && values.All(v => v is string s && Values.DateText.IsMatch(s))) type = SqlType.DateTime;
            else type = SqlType.NVarChar;
            rs.Types.Add(type);
        }
        return rs;
    }

    // ---------------- translation to SQLite ----------------

    string Translate(List<Token> t, Dictionary<string, object> vars)
    {
        var o = new List<string>();
        bool createTable = t.Count > 1 && t[0].Is("CREATE") && t[1].Is("TABLE");
        for (int i = 0; i < t.Count; i++)
        {
            var k = t[i];
            if ((k.Is("dbo") || k.Is("master")) && i + 1 < t.Count && t[i + 1].Text == ".") { i++; continue; }
            if (k.Kind == 'o' && k.Text == "." && i + 1 < t.Count && t[i + 1].Is("dbo")) { i++; continue; }
            if (k.Kind == 'v')
            {
                if (k.Text.StartsWith("@@"))
                {
                    // Only @@IDENTITY gets a value; any other such function, @@ROWCOUNT or @@ERROR
                    // among them, reads as NULL, where SQL Server returns its value.
                    o.Add(k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) ? "last_insert_rowid()" : "NULL");
                    continue;
                }
                o.Add("@v_" + k.Text[1..].ToLowerInvariant());
                continue;
            }
            if (k.Kind == 'q') { o.Add("[" + k.Text + "]"); continue; }
            if (k.Kind == 'w')
            {
                string u = k.Text.ToUpperInvariant();
                bool call = i + 1 < t.Count && t[i + 1].Text == "(";
                if (u == "SCOPE_IDENTITY" && call) { o.Add("@v_" + ScopeIdentity); i += 2; continue; }
                if (u == "GETDATE" && call) { o.Add("strftime('%Y-%m-%d %H:%M:%f','now','localtime')"); i += 2; continue; }
                if (u == "ISNULL" && call) { o.Add("IFNULL"); continue; }
                if (u == "DATEDIFF" && call) { o.Add(u); o.Add("("); o.Add("'" + t[i + 2].Text + "'"); i += 2; continue; }
                if (createTable && u == "IDENTITY" && call)
                {
                    i += 5;
                    if (o.Count > 0 && o[^1].Equals("int", StringComparison.OrdinalIgnoreCase)) o[^1] = "INTEGER";
                    o.Add("PRIMARY KEY AUTOINCREMENT");
                    while (i + 1 < t.Count && (t[i + 1].Is("NOT") || t[i + 1].Is("NULL") || t[i + 1].Is("PRIMARY") || t[i + 1].Is("KEY"))) i++;
                    continue;
                }
                if (createTable && (u.EndsWith("CHAR") || u.EndsWith("TEXT")) && i > 0 && t[i - 1].Kind is 'w' or 'q')
                {
                    o.Add(k.Text);
                    if (call) { o.Add("("); o.Add(t[i + 2].Text); o.Add(")"); i += 3; }
                    o.Add("COLLATE NOCASE");
                    continue;
                }
            }
            o.Add(k.Text);
        }
        return string.Join(" ", o);
    }
}
