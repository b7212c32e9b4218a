// T-SQL tokenizer, statement splitter and T-SQL -> SQLite translator (see Program.cs).
using System.Text;

namespace SqlServerStandIn;

enum K { Word, QId, Str, Num, Param, Op, Group, Case, Raw }

sealed class N
{
    public K K; public string T; public List<N> C;
    public N(K k, string t, List<N> c = null) { K = k; T = t; C = c; }
    public bool Is(string word) => (K == K.Word) && string.Equals(T, word, StringComparison.OrdinalIgnoreCase);
    public bool IsOp(string op) => K == K.Op && T == op;
    public bool IsName => K == K.Word || K == K.QId;
    public override string ToString() => Sql.Emit(new List<N> { this });
}

sealed class SqlError : Exception { public SqlError(string m) : base(m) { } }

static class Sql
{
    // ---------------------------------------------------------------- tokenizer
    public static List<N> Parse(string s)
    {
        var toks = Tokenize(s);
        int i = 0;
        var seq = Build(toks, ref i, false);
        if (i < toks.Count) throw new SqlError("Incorrect syntax near ')'.");
        return seq;
    }

    static List<N> Tokenize(string s)
    {
        var r = new List<N>();
        int i = 0, n = s.Length;
        while (i < n)
        {
            char c = s[i];
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
            if (c == '/' && i + 1 < n && s[i + 1] == '*')
            {
                int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                i = e < 0 ? n : e + 2; continue;
            }
            if (c == '[')
            {
                var sb = new StringBuilder(); i++;
                while (i < n) { if (s[i] == ']') { if (i + 1 < n && s[i + 1] == ']') { sb.Append(']'); i += 2; continue; } break; } sb.Append(s[i++]); }
                if (i >= n) throw new SqlError("Unclosed quotation mark before the character string '" + sb + "'.");
                i++; r.Add(new N(K.QId, sb.ToString())); continue;
            }
            // Double quotes always delimit identifiers, as with SQL Server's QUOTED_IDENTIFIER ON;
            // SET QUOTED_IDENTIFIER OFF does not turn them into strings.
            if (c == '"' || c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\''))
            {
                if (c != '"' && c != '\'') i++;
                char q = s[i]; var sb = new StringBuilder(); i++;
                while (true)
                {
                    if (i >= n) throw new SqlError("Unclosed quotation mark after the character string '" + sb + "'.");
                    if (s[i] == q) { if (i + 1 < n && s[i + 1] == q) { sb.Append(q); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                r.Add(new N(q == '"' ? K.QId : K.Str, sb.ToString())); continue;
            }
            if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
            {
                int st = i;
                if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X')) { i += 2; while (i < n && Uri.IsHexDigit(s[i])) i++; }
                else
                {
                    while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < n && (s[i] == 'e' || s[i] == 'E') && i + 1 < n && (char.IsDigit(s[i + 1]) || ((s[i + 1] == '-' || s[i + 1] == '+') && i + 2 < n && char.IsDigit(s[i + 2]))))
                    { i += 2; while (i < n && char.IsDigit(s[i])) i++; }
                }
                r.Add(new N(K.Num, s.Substring(st, i - st))); continue;
            }
            if (c == '@' || char.IsLetter(c) || c == '_' || c == '#')
            {
                int st = i; i++;
                while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '$' || s[i] == '#' || s[i] == '@')) i++;
                var w = s.Substring(st, i - st);
                r.Add(new N(c == '@' ? K.Param : K.Word, w)); continue;
            }
            if (i + 1 < n)
            {
                var two = s.Substring(i, 2);
                if (two is "<>" or "!=" or "<=" or ">=" or "!<" or "!>" or "+=" or "-=")
                { r.Add(new N(K.Op, two)); i += 2; continue; }
            }
            if ("(),.;=<>+-*/%~&|^".IndexOf(c) >= 0) { r.Add(new N(K.Op, c.ToString())); i++; continue; }
            throw new SqlError("Incorrect syntax near '" + c + "'.");
        }
        return r;
    }

    // parens become Group nodes, CASE ... END becomes a Case node
    static List<N> Build(List<N> t, ref int i, bool inCase)
    {
        var seq = new List<N>();
        while (i < t.Count)
        {
            var x = t[i];
            if (x.IsOp("(")) { i++; var g = Build(t, ref i, false); if (i >= t.Count) throw new SqlError("Incorrect syntax near '('."); i++; seq.Add(new N(K.Group, null, g)); continue; }
            if (x.IsOp(")")) { if (inCase) throw new SqlError("Incorrect syntax near ')'."); return seq; }
            if (x.Is("CASE")) { i++; var g = Build(t, ref i, true); if (i >= t.Count) throw new SqlError("Incorrect syntax near 'CASE'."); i++; seq.Add(new N(K.Case, null, g)); continue; }
            if (inCase && x.Is("END")) return seq;
            seq.Add(x); i++;
        }
        return seq;
    }

    // ---------------------------------------------------------------- emitter
    public static string Emit(List<N> seq)
    {
        var sb = new StringBuilder();
        N prev = null;
        foreach (var x in seq)
        {
            bool tight = prev != null && (prev.IsOp(".") || x.IsOp(".") || x.IsOp(",") || (x.K == K.Group && prev.K == K.Word && !IsKeyword(prev.T)));
            if (prev != null && !tight) sb.Append(' ');
            switch (x.K)
            {
                case K.QId: sb.Append('"').Append(x.T.Replace("\"", "\"\"")).Append('"'); break;
                case K.Str: sb.Append('\'').Append(x.T.Replace("'", "''")).Append('\''); break;
                case K.Param: sb.Append(x.T.ToLowerInvariant()); break;
                case K.Group: sb.Append('(').Append(Emit(x.C)).Append(')'); break;
                case K.Case: sb.Append("CASE ").Append(Emit(x.C)).Append(" END"); break;
                default: sb.Append(x.T); break;
            }
            prev = x;
        }
        return sb.ToString();
    }

    static readonly HashSet<string> Keywords = new(StringComparer.OrdinalIgnoreCase) {
        "SELECT","FROM","WHERE","AND","OR","NOT","IS","IN","LIKE","BETWEEN","AS","ON","JOIN","INNER","LEFT","RIGHT","FULL","OUTER","CROSS",
        "GROUP","ORDER","BY","HAVING","UNION","ALL","DISTINCT","TOP","INTO","VALUES","SET","UPDATE","INSERT","DELETE","WHEN","THEN","ELSE","END",
        "ASC","DESC","EXISTS","ESCAPE","WITH","LIMIT","OFFSET","COLLATE","NULL","IF","BEGIN","DECLARE","CREATE","ALTER","DROP","EXCEPT","INTERSECT",
        "PERCENT","APPLY","OPTION","RETURN","WHILE","PRINT","EXEC","EXECUTE","USE","TRUNCATE","DEFAULT","TABLE","VIEW","PRIMARY","KEY","CASE" };
    public static bool IsKeyword(string w) => Keywords.Contains(w);

    static readonly HashSet<string> StmtStart = new(StringComparer.OrdinalIgnoreCase) {
        "SELECT","INSERT","UPDATE","DELETE","IF","ELSE","BEGIN","END","DECLARE","SET","CREATE","ALTER","DROP","WHILE","RETURN","PRINT","EXEC","EXECUTE","USE","TRUNCATE","GO" };

    // ---------------------------------------------------------------- statements
    public abstract class Stmt { }
    public sealed class Plain : Stmt { public List<N> Toks; public string Kind; }
    public sealed class IfStmt : Stmt { public List<N> Cond; public Stmt Then, Else; public bool While; }
    public sealed class Block : Stmt { public List<Stmt> Body = new(); }
    public sealed class Declare : Stmt { public string Name, Type; public List<N> Init; }
    public sealed class SetVar : Stmt { public string Name; public List<N> Expr; }
    public sealed class SetOpt : Stmt { public string Option; public bool On; }
    public sealed class Ddl : Stmt { public List<N> Toks; }
    public sealed class Nop : Stmt { }

    public static List<Stmt> SplitBatch(List<N> seq)
    {
        var r = new List<Stmt>();
        int i = 0;
        while (true)
        {
            while (i < seq.Count && seq[i].IsOp(";")) i++;
            if (i >= seq.Count) break;
            r.Add(ParseStmt(seq, ref i));
        }
        return r;
    }

    static bool AtStart(List<N> seq, int i) => i < seq.Count && seq[i].K == K.Word && StmtStart.Contains(seq[i].T);

    static Stmt ParseStmt(List<N> seq, ref int i)
    {
        while (i < seq.Count && seq[i].IsOp(";")) i++;
        if (i >= seq.Count) throw new SqlError("Incorrect syntax near the end of the batch.");
        var f = seq[i];
        string w = f.K == K.Word ? f.T.ToUpperInvariant() : "";
        switch (w)
        {
            case "IF":
            case "WHILE":
            {
                i++; var cond = new List<N>();
                while (i < seq.Count && !AtStart(seq, i)) cond.Add(seq[i++]);
                var st = new IfStmt { Cond = cond, While = w == "WHILE" };
                st.Then = ParseStmt(seq, ref i);
                int j = i; while (j < seq.Count && seq[j].IsOp(";")) j++;
                if (w == "IF" && j < seq.Count && seq[j].Is("ELSE")) { i = j + 1; st.Else = ParseStmt(seq, ref i); }
                return st;
            }
            case "BEGIN":
            {
                i++;
                // BEGIN TRAN, like COMMIT and ROLLBACK below, is dropped, so ROLLBACK undoes
                // nothing that a SQL Server transaction would undo.
                if (i < seq.Count && (seq[i].Is("TRAN") || seq[i].Is("TRANSACTION"))) { i++; SkipRest(seq, ref i); return new Nop(); }
                var b = new Block();
                while (true)
                {
                    while (i < seq.Count && seq[i].IsOp(";")) i++;
                    if (i >= seq.Count) throw new SqlError("Incorrect syntax: BEGIN without END.");
                    if (seq[i].Is("END")) { i++; break; }
                    b.Body.Add(ParseStmt(seq, ref i));
                }
                return b;
            }
            case "COMMIT":
            case "ROLLBACK":
                i++; SkipRest(seq, ref i); return new Nop();
            case "DECLARE":
            {
                i++; var blk = new Block();
                while (true)
                {
                    if (i >= seq.Count || seq[i].K != K.Param) throw new SqlError("Incorrect syntax near 'DECLARE'.");
                    var d = new Declare { Name = seq[i].T.ToLowerInvariant() }; i++;
                    if (i < seq.Count && seq[i].Is("AS")) i++;
                    var ty = new List<N>();
                    while (i < seq.Count && !seq[i].IsOp("=") && !seq[i].IsOp(",") && !AtStart(seq, i) && !seq[i].IsOp(";")) ty.Add(seq[i++]);
                    d.Type = Emit(ty);
                    if (i < seq.Count && seq[i].IsOp("=")) { i++; d.Init = new List<N>(); while (i < seq.Count && !seq[i].IsOp(",") && !AtStart(seq, i) && !seq[i].IsOp(";")) d.Init.Add(seq[i++]); }
                    blk.Body.Add(d);
                    if (i < seq.Count && seq[i].IsOp(",")) { i++; continue; }
                    break;
                }
                return blk.Body.Count == 1 ? blk.Body[0] : blk;
            }
            case "SET":
            {
                i++;
                if (i < seq.Count && seq[i].K == K.Param)
                {
                    var s = new SetVar { Name = seq[i].T.ToLowerInvariant(), Expr = new List<N>() }; i++;
                    if (i >= seq.Count || !seq[i].IsOp("=")) throw new SqlError("Incorrect syntax near 'SET'.");
                    i++;
                    while (i < seq.Count && !AtStart(seq, i) && !seq[i].IsOp(";")) s.Expr.Add(seq[i++]);
                    return s;
                }
                var opt = new List<N>();
                while (i < seq.Count && !AtStart(seq, i) && !seq[i].IsOp(";")) opt.Add(seq[i++]);
                return new SetOpt { Option = opt.Count > 0 ? opt[0].T.ToUpperInvariant() : "", On = opt.Count > 0 && opt[^1].Is("ON") };
            }
            case "PRINT":
            case "USE":
            // RETURN is dropped like PRINT and USE, so the statements after it stay in the batch,
            // whereas SQL Server leaves the batch at RETURN; PRINT sends no message and USE
            // selects no database.
            case "RETURN":
                i++; while (i < seq.Count && !AtStart(seq, i) && !seq[i].IsOp(";")) i++; return new Nop();
            case "CREATE":
            case "ALTER":
            case "DROP":
            case "TRUNCATE":
            {
                var t = new List<N>();
                bool toEnd = i + 1 < seq.Count && (seq[i + 1].Is("VIEW") || seq[i + 1].Is("FUNCTION") || seq[i + 1].Is("PROCEDURE") || seq[i + 1].Is("PROC") || seq[i + 1].Is("TRIGGER"));
                t.Add(seq[i++]);
                while (i < seq.Count && (toEnd || (!AtStart(seq, i) && !seq[i].IsOp(";")))) t.Add(seq[i++]);
                return new Ddl { Toks = t };
            }
            case "SELECT":
            case "INSERT":
            case "UPDATE":
            case "DELETE":
            case "WITH":
            {
                var t = new List<N> { seq[i++] };
                bool src = false, setSeen = false;
                while (i < seq.Count && !seq[i].IsOp(";"))
                {
                    var x = seq[i];
                    if (AtStart(seq, i))
                    {
                        var prev = t[^1];
                        if (x.Is("SELECT") && (prev.Is("UNION") || prev.Is("ALL") || prev.Is("EXCEPT") || prev.Is("INTERSECT"))) { }
                        else if (x.Is("SELECT") && w == "INSERT" && !src) src = true;
                        else if (x.Is("SET") && w == "UPDATE" && !setSeen) setSeen = true;
                        else break;
                    }
                    if (x.Is("VALUES") || (x.Is("DEFAULT") && w == "INSERT")) src = true;
                    t.Add(x); i++;
                }
                return new Plain { Toks = t, Kind = w };
            }
            // Words with no case above, such as BREAK, CONTINUE, GOTO, MERGE, EXEC or a lone ELSE,
            // end here with a syntax error, though SQL Server accepts them.
            default:
                throw new SqlError("Incorrect syntax near '" + Emit(new List<N> { f }) + "'.");
        }
    }

    static void SkipRest(List<N> seq, ref int i) { while (i < seq.Count && !AtStart(seq, i) && !seq[i].IsOp(";")) i++; }

    public static List<List<N>> Split(List<N> seq, Func<N, bool> sep)
    {
        var r = new List<List<N>> { new() };
        foreach (var x in seq) { if (sep(x)) r.Add(new List<N>()); else r[^1].Add(x); }
        return r;
    }
}
