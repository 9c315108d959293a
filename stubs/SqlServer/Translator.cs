// Part of the SQL Server stand-in: turns the T-SQL that the program sends (and its schema) into
// SQLite's dialect, only as far as the program's own SQL needs.
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn;

public static class Translator
{
    static readonly Regex MoneyText = new(
        @"'\$'\s*\+\s*CONVERT\s*\(\s*VARCHAR\s*\(\s*\d+\s*\)\s*,\s*CAST\s*\((?<e>.*?)\s+AS\s+MONEY\s*\)\s*,\s*1\s*\)",
        RegexOptions.IgnoreCase | RegexOptions.Singleline);
    static readonly (Regex find, string replace)[] Code =
    {
        (new Regex(@"(\[dbo\]|\bdbo)\s*\.\s*", RegexOptions.IgnoreCase), ""),
        (new Regex(@"\bSCOPE_IDENTITY\s*\(\s*\)", RegexOptions.IgnoreCase), "last_insert_rowid()"),
        (new Regex(@"(?<![\w@])N$"), ""),
    };
    static readonly Regex Identity = new(
        @"\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", RegexOptions.IgnoreCase);
    static readonly Regex Setting = new(@"^\s*SET\s+\w+", RegexOptions.IgnoreCase);

    /// <summary>The T-SQL of one request in SQLite's dialect.</summary>
    public static string Translate(string sql)
    {
        sql = MoneyText.Replace(sql, m => $" moneytext({m.Groups["e"].Value})");
        var result = new StringBuilder();
        foreach (var (text, isString) in Pieces(sql))
        {
            string piece = text;
            if (!isString) foreach (var (find, replace) in Code) piece = find.Replace(piece, replace);
            result.Append(piece);
        }
        return result.ToString();
    }

    /// <summary>One statement of the schema file: identity keys become SQLite's.</summary>
    public static string Schema(string statement) =>
        IsSessionSetting(statement) ? "" : Identity.Replace(Translate(statement), "INTEGER PRIMARY KEY AUTOINCREMENT");

    /// <summary>SET NOCOUNT, SET IDENTITY_INSERT and the like change nothing here.</summary>
    public static bool IsSessionSetting(string statement) => Setting.IsMatch(statement);

    /// <summary>The schema file's batches, split at its GO lines.</summary>
    public static IEnumerable<string> Batches(string script) =>
        Regex.Split(script, @"^\s*GO\s*$", RegexOptions.Multiline | RegexOptions.IgnoreCase);

    /// <summary>The statements of a batch, split at the semicolons outside string literals.</summary>
    public static IEnumerable<string> Statements(string sql)
    {
        var current = new StringBuilder();
        foreach (var (text, isString) in Pieces(sql))
        {
            if (isString) { current.Append(text); continue; }
            string[] parts = text.Split(';');
            for (int i = 0; i < parts.Length; i++)
            {
                if (i > 0)
                {
                    if (current.ToString().Trim().Length > 0) yield return current.ToString().Trim();
                    current.Clear();
                }
                current.Append(parts[i]);
            }
        }
        if (current.ToString().Trim().Length > 0) yield return current.ToString().Trim();
    }

    /// <summary>The text cut into code and string literals ('...' with '' inside), and -- comments dropped.</summary>
    static IEnumerable<(string text, bool isString)> Pieces(string sql)
    {
        int i = 0;
        while (i < sql.Length)
        {
            int quote = sql.IndexOf('\'', i);
            int comment = sql.IndexOf("--", i, StringComparison.Ordinal);
            if (comment >= 0 && (quote < 0 || comment < quote))
            {
                yield return (sql[i..comment], false);
                int end = sql.IndexOf('\n', comment);
                i = end < 0 ? sql.Length : end;
                continue;
            }
            if (quote < 0) { yield return (sql[i..], false); yield break; }
            yield return (sql[i..quote], false);
            int close = quote + 1;
            while (true)
            {
                close = sql.IndexOf('\'', close);
                if (close < 0) { close = sql.Length - 1; break; }
                if (close + 1 < sql.Length && sql[close + 1] == '\'') { close += 2; continue; }
                break;
            }
            yield return (sql[quote..(close + 1)], true);
            i = close + 1;
        }
    }
}
