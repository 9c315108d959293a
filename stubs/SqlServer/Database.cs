// Part of the SQL Server stand-in: the SQLite database behind it, created from the program's
// T-SQL schema, and the execution of each statement with its TDS answer.
using System.Globalization;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public sealed class Database
{
    static readonly CultureInfo Invariant = CultureInfo.InvariantCulture;
    readonly SqliteConnection connection;
    readonly object gate = new();

    public Database(string file, string schemaFile)
    {
        bool create = !File.Exists(file);
        connection = new SqliteConnection($"Data Source={file}");
        connection.Open();
        Run("PRAGMA foreign_keys = ON", null);
        connection.CreateFunction("tomoney", (object v) => ToMoney(v));
        connection.CreateFunction("todate", (object v) => ToDate(v));
        connection.CreateFunction("toint", (object v) => ToInt(v));
        connection.CreateFunction("moneytext", (object v) => MoneyText(v));
        if (create) CreateSchema(File.ReadAllText(schemaFile));
    }

    void CreateSchema(string schema)
    {
        using var transaction = connection.BeginTransaction();
        foreach (string batch in Translator.Batches(schema))
            foreach (string statement in Translator.Statements(batch))
                Run(Translator.Schema(statement), transaction);
        var tables = new List<string>();
        using (var cmd = new SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%'", connection, transaction))
        using (var r = cmd.ExecuteReader())
            while (r.Read()) tables.Add(r.GetString(0));
        foreach (string table in tables) AddConversions(table, transaction);
        transaction.Commit();
    }

    /// <summary>
    /// SQL Server converts what is written into a typed column ('$1,750.50' into MONEY, '12' into
    /// INT, '2024-05-01' into DATE) or refuses it; these triggers do the same after each write.
    /// </summary>
    void AddConversions(string table, SqliteTransaction transaction)
    {
        var columns = new List<(string name, string function)>();
        using (var cmd = new SqliteCommand($"PRAGMA table_info([{table}])", connection, transaction))
        using (var r = cmd.ExecuteReader())
            while (r.Read())
            {
                string type = r.GetString(2).ToUpperInvariant();
                bool key = r.GetInt32(5) > 0;
                string function = type switch { "MONEY" => "tomoney", "DATE" => "todate", "INT" => "toint", _ => null };
                if (function != null && !key) columns.Add((r.GetString(1), function));
            }
        foreach (var (c, f) in columns)
            foreach (string when in new[] { "INSERT", $"UPDATE OF [{c}]" })
                Run($"CREATE TRIGGER [{table}_{c}_{when.Split(' ')[0]}] AFTER {when} ON [{table}] WHEN NEW.[{c}] IS NOT NULL " +
                    $"BEGIN UPDATE [{table}] SET [{c}] = {f}(NEW.[{c}]) WHERE rowid = NEW.rowid; END", transaction);
    }

    void Run(string sql, SqliteTransaction transaction)
    {
        if (sql.Length == 0) return;
        using var cmd = new SqliteCommand(sql, connection, transaction);
        cmd.ExecuteNonQuery();
    }

    /// <summary>Runs a batch (or the statement of sp_executesql) and writes its answer.</summary>
    public void Execute(string sql, IDictionary<string, object> parameters, TokenWriter w, bool inProc)
    {
        // One lock runs the requests of every session one at a time on the single SQLite
        // connection, whereas SQL Server runs sessions concurrently.
        lock (gate)
        {
            var statements = Translator.Statements(Translator.Translate(sql)).ToList();
            for (int i = 0; i < statements.Count; i++)
            {
                bool last = i == statements.Count - 1 && !inProc;
                // SET statements get a bare DONE and change nothing, so even after SET NOCOUNT ON
                // each later DONE still carries its row count, which SQL Server would leave out.
                if (Translator.IsSessionSetting(statements[i]))
                {
                    w.Bytes(Tokens.Done(0, 0, last, inProc: inProc));
                    continue;
                }
                try
                {
                    ExecuteOne(statements[i], parameters, w, last, inProc);
                }
                catch (Exception e) when (e is SqliteException or FormatException or OverflowException)
                {
                    Console.Error.WriteLine($"refused: {statements[i]}: {e.Message}");
                    // Every refused statement is reported as error 50000 with the SQLite or
                    // conversion message, whereas SQL Server sends the number of the actual error,
                    // such as 2627 for a duplicate key.
                    w.Error(50000, e is SqliteException s ? s.Message.Replace("SQLite Error " + s.SqliteErrorCode + ": ", "") : e.Message);
                    w.Bytes(Tokens.Done(Tokens.Error, 0, !inProc, inProc: inProc));
                    return;
                }
            }
            if (statements.Count == 0) w.Bytes(Tokens.Done(0, 0, !inProc, inProc: inProc));
        }
    }

    void ExecuteOne(string sql, IDictionary<string, object> parameters, TokenWriter w, bool last, bool inProc)
    {
        using var cmd = new SqliteCommand(sql, connection);
        foreach (var (name, value) in parameters) cmd.Parameters.AddWithValue(name, Bind(value));
        using var reader = cmd.ExecuteReader();
        if (reader.FieldCount == 0)
        {
            w.Bytes(Tokens.Done(Tokens.Count, reader.RecordsAffected, last, inProc: inProc));
            return;
        }
        var rows = new List<object[]>();
        var columns = new Column[reader.FieldCount];
        while (reader.Read())
        {
            var row = new object[reader.FieldCount];
            reader.GetValues(row);
            if (rows.Count == 0) for (int i = 0; i < row.Length; i++) columns[i] = Describe(reader, i);
            rows.Add(row);
        }
        if (rows.Count == 0) for (int i = 0; i < columns.Length; i++) columns[i] = Describe(reader, i);
        w.ColumnMetadata(columns);
        foreach (var row in rows)
        {
            for (int i = 0; i < row.Length; i++) row[i] = Convert(columns[i].Type, row[i]);
            w.Row(columns, row);
        }
        w.Bytes(Tokens.Done(Tokens.Count, rows.Count, last, inProc: inProc));
    }

    static Column Describe(SqliteDataReader reader, int i)
    {
        string type;
        try { type = reader.GetDataTypeName(i).ToUpperInvariant(); }
        catch (InvalidOperationException) { type = "TEXT"; }
        var kind = type switch
        {
            "INT" or "INTEGER" => ColumnType.Int,
            "BIGINT" => ColumnType.BigInt,
            "MONEY" => ColumnType.Money,
            "REAL" or "FLOAT" => ColumnType.Float,
            "DATE" => ColumnType.Date,
            "DATETIME" => ColumnType.DateTime,
            "NVARCHAR" or "NCHAR" => ColumnType.NVarChar,
            _ => ColumnType.VarChar,
        };
        // Text columns report a fixed length of 4000 or 8000, whatever the schema declares,
        // whereas SQL Server sends the declared length.
        return new Column(reader.GetName(i), kind, kind == ColumnType.NVarChar ? 4000 : 8000);
    }

    static object Convert(ColumnType type, object v)
    {
        if (v is DBNull) return null;
        return type switch
        {
            ColumnType.Money => System.Convert.ToDecimal(v, Invariant),
            ColumnType.Date or ColumnType.DateTime => DateTime.Parse(System.Convert.ToString(v, Invariant), Invariant),
            _ => v,
        };
    }

    static object Bind(object v) => v switch
    {
        null => DBNull.Value,
        decimal d => (double)d,
        DateTime d => d.TimeOfDay == TimeSpan.Zero ? d.ToString("yyyy-MM-dd", Invariant) : d.ToString("yyyy-MM-dd HH:mm:ss", Invariant),
        _ => v,
    };

    static object ToMoney(object v)
    {
        if (v is not string s) return v;
        s = s.Replace("$", "").Replace(",", "").Trim();
        if (s.Length == 0) return 0.0;
        if (!decimal.TryParse(s, NumberStyles.Number, Invariant, out decimal d))
            throw new FormatException("Cannot convert a char value to money. The char value has incorrect syntax.");
        // MONEY is kept in SQLite as a binary double, so amounts can pick up floating-point
        // rounding that SQL Server's exact four-decimal money type does not have.
        return (double)d;
    }

    static object ToDate(object v)
    {
        if (!DateTime.TryParse(System.Convert.ToString(v, Invariant), Invariant, DateTimeStyles.None, out DateTime d))
            throw new FormatException("Conversion failed when converting date and/or time from character string.");
        return d.ToString("yyyy-MM-dd", Invariant);
    }

    static object ToInt(object v)
    {
        if (v is long) return v;
        string s = System.Convert.ToString(v, Invariant).Trim();
        if (s.Length == 0) return 0L;
        if (!long.TryParse(s, NumberStyles.AllowLeadingSign, Invariant, out long n))
            throw new FormatException($"Conversion failed when converting the varchar value '{s}' to data type int.");
        return n;
    }

    /// <summary>'$' + CONVERT(VARCHAR, CAST(x AS MONEY), 1): "$1,234.50", and NULL stays NULL.</summary>
    static object MoneyText(object v) =>
        v is null or DBNull ? null : "$" + System.Convert.ToDecimal(ToMoney(v), Invariant).ToString("#,##0.00", Invariant);
}
