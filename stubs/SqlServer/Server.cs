// Stand-in for Microsoft SQL Server: a plain TDS listener on this machine, not a database engine. It speaks
// as much TDS as System.Data.SqlClient uses (PRELOGIN without encryption, LOGIN7 with any SQL login, SQL
// batches, RPC requests, transaction-manager requests, ATTENTION). It holds no schema, only the rows its
// user gives it: a data folder of tab-separated files, one per table, view, function or procedure named
// after it (<name>.tsv: first line the column names, then one row a line, an empty field NULL), or the
// same text from an in-process caller (SetRows). A batch's statements (split at ';') answer in turn: a
// statement that reads answers the rows named after the procedure it calls, else after the first table,
// view or function it reads FROM, else after the function a SELECT without FROM calls (schema and
// brackets aside), all columns as nvarchar, only the rows that match its plain equality conditions after
// WHERE (col = @param, 'text' or number); a procedure's parameters filter on the columns of their name, a
// text holding '%' as LIKE does ('%' any run of characters).
// No joins, ordering or other conditions are evaluated. A SELECT that lists plain column names answers those
// columns, NULL where the rows have none of that name; any other list answers every column of the rows.
// Without rows the answer is one nvarchar column and no rows; a SELECT of COUNT(...) alone answers the
// number of matching rows. INSERT, UPDATE and DELETE answer one row affected and store nothing. A
// procedure answers return status 0 and each output parameter from the column of its name in the first
// matching row, else NULL. Every statement it receives is written to the console, one line each, and
// kept in Statements for an in-process caller.
// Run: SqlServer.exe [port] [folder]   (port 1433 unless told another; rows from folder/*.tsv)
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;

namespace SqlServer
{
    /// <summary>
    /// Accepts each connection on its own background thread and answers each client message with
    /// one complete reply, built token by token in a MemoryStream and then cut into packets by
    /// WriteMessage. Serve dispatches on the packet type. Batch and the RPCs that carry statement
    /// text (sp_executesql, sp_prepexec and a known sp_execute handle) share Answer, while other
    /// RPCs are read as procedures and filtered by their input parameters. Both paths take their
    /// rows from Read, which parses the text stored by SetRows afresh on each call, and filter them
    /// through Matching. The stored rows, the statement log and the prepared handles are shared by
    /// every connection, and each is guarded by its own lock.
    /// </summary>
    public class Server
    {
        private readonly TcpListener _listener;
        private readonly List<string> _statements = new List<string>();
        /// <summary>
        /// Prepared handles live in the server, not in a connection, so a handle from sp_prepexec
        /// on one connection runs its text on any other, and none is ever released. In SQL Server a
        /// prepared handle belongs to the session that made it, and sp_unprepare frees it.
        /// </summary>
        private readonly Dictionary<int, string> _prepared = new Dictionary<int, string>();
        private readonly Dictionary<string, string> _tables = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        private int _nextHandle;
        private long _nextTransaction;

        public Server(int port)
        {
            // Binds to the loopback address only, so no other machine can connect, whereas SQL
            // Server can listen on every address of the machine.
            _listener = new TcpListener(IPAddress.Loopback, port);
        }

        public int Port { get { return ((IPEndPoint)_listener.LocalEndpoint).Port; } }

        // The statements received so far, oldest first.
        public string[] Statements
        {
            get { lock (_statements) return _statements.ToArray(); }
        }

        // Gives the stand-in the rows of one table, view, function or procedure: tab-separated, the first
        // line the column names, then one row a line, an empty field NULL (as a data-folder file holds them).
        public void SetRows(string name, string tsv)
        {
            lock (_tables) _tables[name] = tsv;
        }

        // Forgets every row given so far.
        public void ClearRows()
        {
            lock (_tables) _tables.Clear();
        }

        public static void Main(string[] args)
        {
            var server = new Server(args.Length > 0 ? int.Parse(args[0], CultureInfo.InvariantCulture) : 1433);
            if (args.Length > 1)
            {
                foreach (string file in Directory.GetFiles(args[1], "*.tsv"))
                {
                    server.SetRows(Path.GetFileNameWithoutExtension(file), File.ReadAllText(file));
                }
            }
            server.Start();
            Console.WriteLine("SQL Server stand-in listening on localhost:" + server.Port);
            Thread.Sleep(Timeout.Infinite);
        }

        public void Start()
        {
            _listener.Start();
            new Thread(() =>
            {
                try
                {
                    while (true)
                    {
                        TcpClient client = _listener.AcceptTcpClient();
                        new Thread(() => Serve(client)) { IsBackground = true }.Start();
                    }
                }
                catch (SocketException) { }
                catch (ObjectDisposedException) { }
            }) { IsBackground = true }.Start();
        }

        public void Stop()
        {
            _listener.Stop();
        }

        private void Log(string statement)
        {
            statement = statement.Replace("\r", " ").Replace("\n", " ").Trim();
            lock (_statements) _statements.Add(statement);
            Console.WriteLine(statement);
        }

        private void Serve(TcpClient client)
        {
            using (client)
            using (NetworkStream stream = client.GetStream())
            {
                try
                {
                    byte type;
                    byte[] message;
                    while ((message = ReadMessage(stream, out type)) != null)
                    {
                        var reply = new MemoryStream();
                        switch (type)
                        {
                            case 18: PreLogin(reply); break;
                            case 16: Login(reply); break;
                            case 1: Batch(message, reply); break;
                            case 3: Rpc(message, reply); break;
                            case 14: TransactionRequest(message, reply); break;
                            case 6: Done(reply, 0xFD, 0x20, 0, 0); break;
                            default: Done(reply, 0xFD, 0, 0, 0); break;
                        }
                        WriteMessage(stream, reply.ToArray());
                    }
                }
                catch (IOException) { }
                catch (SocketException) { }
            }
        }

        // A client message: its packets up to the one with the end-of-message status.
        private static byte[] ReadMessage(Stream stream, out byte type)
        {
            var message = new MemoryStream();
            var header = new byte[8];
            type = 0;
            while (true)
            {
                if (!ReadFully(stream, header, 8)) return null;
                type = header[0];
                int length = (header[2] << 8) | header[3];
                var body = new byte[length - 8];
                if (!ReadFully(stream, body, body.Length)) return null;
                message.Write(body, 0, body.Length);
                if ((header[1] & 0x01) != 0) return message.ToArray();
            }
        }

        private static bool ReadFully(Stream stream, byte[] buffer, int count)
        {
            int read = 0;
            while (read < count)
            {
                int n = stream.Read(buffer, read, count - read);
                if (n <= 0) return false;
                read += n;
            }
            return true;
        }

        // A reply: tabular-result packets of at most 4096 bytes.
        private static void WriteMessage(Stream stream, byte[] data)
        {
            int offset = 0;
            byte packetId = 1;
            do
            {
                int size = Math.Min(4096 - 8, data.Length - offset);
                bool last = offset + size == data.Length;
                var packet = new byte[size + 8];
                packet[0] = 4;
                packet[1] = (byte)(last ? 1 : 0);
                packet[2] = (byte)((size + 8) >> 8);
                packet[3] = (byte)(size + 8);
                packet[6] = packetId++;
                Buffer.BlockCopy(data, offset, packet, 8, size);
                stream.Write(packet, 0, packet.Length);
                offset += size;
            } while (offset < data.Length);
            stream.Flush();
        }

        private static void PreLogin(MemoryStream reply)
        {
            // VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS, then their data.
            byte[] data = { 16, 0, 0, 0, 0, 0, 0x02, 0, 0, 0, 0, 0, 0 };
            byte[] tokens = { 0, 1, 2, 3, 4 };
            int[] lengths = { 6, 1, 1, 4, 1 };
            int offset = tokens.Length * 5 + 1;
            foreach (int i in new[] { 0, 1, 2, 3, 4 })
            {
                reply.WriteByte(tokens[i]);
                WriteUInt16BE(reply, offset);
                WriteUInt16BE(reply, lengths[i]);
                offset += lengths[i];
            }
            reply.WriteByte(0xFF);
            reply.Write(data, 0, data.Length);
        }

        private static void Login(MemoryStream reply)
        {
            // The LOGIN7 message is never read, so the reply always names master as the database
            // and 4096 as the packet size. SQL Server switches to the database the login asks for
            // and answers with the packet size it agreed.
            EnvChange(reply, 1, BVarChar("master"), BVarChar("master"));
            EnvChange(reply, 7, new byte[] { 5, 0x09, 0x04, 0xD0, 0x00, 0x34 }, new byte[] { 0 });
            EnvChange(reply, 4, BVarChar("4096"), BVarChar("4096"));
            byte[] name = BVarChar("SQL Server stand-in");
            reply.WriteByte(0xAD);
            WriteUInt16(reply, 1 + 4 + name.Length + 4);
            reply.WriteByte(1);
            reply.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 }, 0, 4);
            reply.Write(name, 0, name.Length);
            reply.Write(new byte[] { 16, 0, 0, 0 }, 0, 4);
            Done(reply, 0xFD, 0, 0, 0);
        }

        private void Batch(byte[] message, MemoryStream reply)
        {
            int start = BitConverter.ToInt32(message, 0);
            string text = Encoding.Unicode.GetString(message, start, message.Length - start);
            Log(text);
            Answer(reply, text, null, 0xFD);
        }

        // The answer to a batch or statement text: each of its statements in turn, values the parameters sent.
        private void Answer(MemoryStream reply, string text, Dictionary<string, object> values, byte doneToken)
        {
            List<string> statements = Split(text);
            for (int i = 0; i < statements.Count; i++)
            {
                AnswerStatement(reply, statements[i], values, doneToken, i < statements.Count - 1 ? 0x01 : 0);
            }
        }

        // The answer to one statement: one row affected for a write, else the rows it reads.
        private void AnswerStatement(MemoryStream reply, string text, Dictionary<string, object> values, byte doneToken, int more)
        {
            string verb = FirstWord(text);
            int command = verb == "INSERT" ? 0xC3 : verb == "DELETE" ? 0xC4 : verb == "UPDATE" ? 0xC5 : 0;
            if (command != 0)
            {
                Done(reply, doneToken, 0x10 | more, command, 1);
                return;
            }
            Match name = verb == "EXEC" || verb == "EXECUTE" ? ExecName.Match(text) : FromName.Match(text);
            if (!name.Success) name = CallName.Match(text);
            Rows rows = name.Success ? Read(name.Groups["name"].Value) : null;
            var conditions = new List<KeyValuePair<string, object>>();
            // Every equality found from the first WHERE to the end of the statement must hold, so
            // conditions joined by OR or inside a subquery narrow the rows as if joined by AND.
            // SQL Server evaluates the predicate as written.
            Match where = Regex.Match(text, @"\bWHERE\b", RegexOptions.IgnoreCase);
            for (Match m = Condition.Match(text, where.Success ? where.Index : text.Length); m.Success; m = m.NextMatch())
            {
                if (!m.Groups["col"].Success) continue;
                string value = m.Groups["value"].Value;
                object v;
                if (value.StartsWith("@"))
                {
                    // A condition on a parameter that was not sent is dropped, whereas SQL Server
                    // rejects the statement with an undeclared-variable error.
                    if (values == null || !values.TryGetValue(value, out v)) continue;
                }
                else
                {
                    v = value.EndsWith("'") ? value.Substring(value.IndexOf('\'') + 1, value.Length - value.IndexOf('\'') - 2).Replace("''", "'") : value;
                }
                conditions.Add(new KeyValuePair<string, object>(m.Groups["col"].Value, v));
            }
            List<string[]> matching = rows == null ? new List<string[]>() : Matching(rows, conditions, false);
            Match count = CountOnly.Match(text);
            if (count.Success)
            {
                reply.WriteByte(0x81);
                WriteUInt16(reply, 1);
                WriteUInt32(reply, 0);
                WriteUInt16(reply, 1);
                reply.Write(new byte[] { 0x26, 4 }, 0, 2);
                byte[] alias = BVarChar(count.Groups["alias"].Value);
                reply.Write(alias, 0, alias.Length);
                reply.WriteByte(0xD1);
                reply.WriteByte(4);
                WriteUInt32(reply, (uint)matching.Count);
                Done(reply, doneToken, 0x10 | more, 0xC1, 1);
                return;
            }
            // An unknown name, or a statement that names nothing (such as SET or DECLARE), still
            // answers a result set with one unnamed column and no rows. SQL Server reports an
            // unknown object as an error and answers such statements without a result set.
            string[] columns = rows == null ? new[] { "" } : rows.Columns;
            string[] listed = rows == null ? null : Listed(text);
            int[] picked = listed == null ? null : listed.Select(rows.IndexOf).ToArray();
            if (picked != null)
            {
                columns = listed;
                matching = matching.Select(r => picked.Select(i => i < 0 ? null : r[i]).ToArray()).ToList();
            }
            Result(reply, columns, matching, doneToken, more);
        }

        // The columns a SELECT lists by plain name (schema, table and brackets aside); null for any other list.
        private static string[] Listed(string text)
        {
            Match list = SelectList.Match(text);
            if (!list.Success) return null;
            var names = new List<string>();
            foreach (string item in list.Groups["list"].Value.Split(','))
            {
                Match column = PlainColumn.Match(item);
                if (!column.Success) return null;
                names.Add(column.Groups["name"].Value);
            }
            return names.ToArray();
        }

        // One result set: nvarchar columns and the rows given, a null field as NULL.
        private static void Result(MemoryStream reply, string[] columns, List<string[]> rows, byte doneToken, int more)
        {
            reply.WriteByte(0x81);
            WriteUInt16(reply, columns.Length);
            foreach (string column in columns)
            {
                WriteUInt32(reply, 0);
                WriteUInt16(reply, 1);
                reply.WriteByte(0xE7);
                WriteUInt16(reply, 8000);
                reply.Write(new byte[] { 0x09, 0x04, 0xD0, 0x00, 0x34 }, 0, 5);
                byte[] name = BVarChar(column);
                reply.Write(name, 0, name.Length);
            }
            foreach (string[] row in rows)
            {
                reply.WriteByte(0xD1);
                foreach (string field in row)
                {
                    byte[] bytes = field == null ? null : Encoding.Unicode.GetBytes(field);
                    WriteUInt16(reply, bytes == null ? 0xFFFF : bytes.Length);
                    if (bytes != null) reply.Write(bytes, 0, bytes.Length);
                }
            }
            Done(reply, doneToken, 0x10 | more, 0xC1, rows.Count);
        }

        // A statement's name after EXEC, after its first FROM, and its plain equality conditions (string literals
        // skipped whole, so that their text is never taken for a condition); a SELECT of COUNT(...) alone.
        private const string NamePattern = @"(?:(?:\[[^\]]+\]|[\w#$@]+)\s*\.\s*)*(?:\[(?<name>[^\]]+)\]|(?<name>[\w#$@]+))";
        private static readonly Regex ExecName = new Regex(@"^\s*EXEC(?:UTE)?\s+(?:@\w+\s*=\s*)?" + NamePattern, RegexOptions.IgnoreCase);
        private static readonly Regex FromName = new Regex(@"\bFROM\s+" + NamePattern, RegexOptions.IgnoreCase);
        private static readonly Regex SelectList = new Regex(@"^\s*SELECT\s+(?:DISTINCT\s+)?(?:TOP\s*\(?\s*[\w@]+\s*\)?\s+)?(?<list>.*?)\s+FROM\b", RegexOptions.IgnoreCase | RegexOptions.Singleline);
        private static readonly Regex PlainColumn = new Regex(@"^\s*" + NamePattern + @"\s*$");
        private static readonly Regex CallName = new Regex(@"^\s*SELECT\s+" + NamePattern + @"\s*\(", RegexOptions.IgnoreCase);
        private static readonly Regex Condition = new Regex(@"N?'(?:[^']|'')*'|(?<![\w@#$.\]])(?:(?:\[[^\]]+\]|\w+)\s*\.\s*)*(?:\[(?<col>[^\]]+)\]|(?<col>\w+))\s*=\s*(?<value>@\w+|N?'(?:[^']|'')*'|[-+]?\d+(?:\.\d+)?(?![\w.]))", RegexOptions.IgnoreCase);
        private static readonly Regex CountOnly = new Regex(@"^\s*SELECT\s+COUNT\s*\((?:[^()]|\([^()]*\))*\)\s*(?:AS\s+)?(?:\[(?<alias>[^\]]*)\]|(?<alias>\w+))?\s*(?:FROM\b|$)", RegexOptions.IgnoreCase);

        // A text's statements, split at each ';' outside string literals; the whole text if it holds none.
        private static List<string> Split(string text)
        {
            var statements = new List<string>();
            bool quoted = false;
            int start = 0;
            for (int i = 0; i <= text.Length; i++)
            {
                // Only single quotes are tracked, so a ';' inside a comment, inside a bracketed or
                // double-quoted name, or between BEGIN and END still ends a statement here. SQL
                // Server parses the batch as a whole and does not answer it piece by piece at each
                // ';'.
                if (i < text.Length && text[i] == '\'') quoted = !quoted;
                if (i < text.Length && (text[i] != ';' || quoted)) continue;
                if (text.Substring(start, i - start).Trim().Length > 0) statements.Add(text.Substring(start, i - start));
                start = i + 1;
            }
            if (statements.Count == 0) statements.Add(text);
            return statements;
        }

        private class Rows
        {
            public string[] Columns;
            public readonly List<string[]> Data = new List<string[]>();

            // The position of the column of that name, case aside; -1 if there is none.
            public int IndexOf(string name)
            {
                return Array.FindIndex(Columns, c => string.Equals(c, name, StringComparison.OrdinalIgnoreCase));
            }
        }

        // The rows given under a name (null if none): a blank line is skipped, an empty field is NULL.
        private Rows Read(string name)
        {
            string tsv;
            lock (_tables)
            {
                if (!_tables.TryGetValue(name, out tsv)) return null;
            }
            var rows = new Rows();
            foreach (string line in tsv.Split('\n'))
            {
                if (line.TrimEnd('\r').Length == 0) continue;
                string[] fields = line.TrimEnd('\r').Split('\t');
                if (rows.Columns == null)
                {
                    rows.Columns = fields;
                    continue;
                }
                var row = new string[rows.Columns.Length];
                for (int i = 0; i < row.Length && i < fields.Length; i++) row[i] = fields[i].Length == 0 ? null : fields[i];
                rows.Data.Add(row);
            }
            return rows.Columns == null ? null : rows;
        }

        // The rows equal to every condition on a column they have; a NULL on either side is equal to nothing. With
        // like (a procedure's parameters), a text holding '%' matches as LIKE does: '%' any run of characters.
        private static List<string[]> Matching(Rows rows, List<KeyValuePair<string, object>> conditions, bool like)
        {
            var matching = new List<string[]>();
            foreach (string[] row in rows.Data)
            {
                bool match = true;
                foreach (KeyValuePair<string, object> condition in conditions)
                {
                    int i = rows.IndexOf(condition.Key);
                    string text = condition.Value as string;
                    // A condition on a column the rows lack is passed over, so it never excludes a
                    // row. SQL Server rejects a statement that names a column its source does not
                    // have.
                    if (i < 0) continue;
                    if (like && text != null && text.Contains("%"))
                    {
                        string pattern = "^" + string.Join(".*", text.TrimEnd(' ').Split('%').Select(Regex.Escape)) + "$";
                        if (row[i] == null || !Regex.IsMatch(row[i].TrimEnd(' '), pattern, RegexOptions.IgnoreCase | RegexOptions.Singleline)) match = false;
                    }
                    else if (!Same(condition.Value, row[i])) match = false;
                }
                if (match) matching.Add(row);
            }
            return matching;
        }

        // A value against a field: as numbers when both read as numbers, as dates when both read as dates, else
        // as text without regard to case or trailing spaces.
        private static bool Same(object value, string field)
        {
            if (value == null || field == null) return false;
            string a = value is bool ? ((bool)value ? "1" : "0") : value is DateTime ? ((DateTime)value).ToString("o") : Convert.ToString(value, CultureInfo.InvariantCulture);
            string b = field.Equals("true", StringComparison.OrdinalIgnoreCase) ? "1" : field.Equals("false", StringComparison.OrdinalIgnoreCase) ? "0" : field;
            const NumberStyles number = NumberStyles.AllowLeadingWhite | NumberStyles.AllowTrailingWhite | NumberStyles.AllowLeadingSign | NumberStyles.AllowDecimalPoint;
            decimal x, y;
            if (decimal.TryParse(a, number, CultureInfo.InvariantCulture, out x) && decimal.TryParse(b, number, CultureInfo.InvariantCulture, out y)) return x == y;
            DateTime d, e;
            if (DateTime.TryParse(a, CultureInfo.InvariantCulture, DateTimeStyles.None, out d) && DateTime.TryParse(b, CultureInfo.InvariantCulture, DateTimeStyles.None, out e)) return d == e;
            return string.Equals(a.TrimEnd(' '), b.TrimEnd(' '), StringComparison.OrdinalIgnoreCase);
        }

        private static string FirstWord(string text)
        {
            foreach (string line in text.Split('\n'))
            {
                string trimmed = line.Trim();
                if (trimmed.Length == 0 || trimmed.StartsWith("--")) continue;
                int end = 0;
                while (end < trimmed.Length && char.IsLetter(trimmed[end])) end++;
                return trimmed.Substring(0, end).ToUpperInvariant();
            }
            return "";
        }

        private void Rpc(byte[] message, MemoryStream reply)
        {
            var r = new Reader(message);
            r.Position = BitConverter.ToInt32(message, 0);
            while (r.Position < message.Length)
            {
                int nameLength = r.UInt16();
                string name;
                int procId = 0;
                if (nameLength == 0xFFFF)
                {
                    procId = r.UInt16();
                    name = procId == 10 ? "sp_executesql" : procId == 12 ? "sp_execute" : procId == 13 ? "sp_prepexec" : "sp_" + procId;
                }
                else
                {
                    name = Encoding.Unicode.GetString(r.Bytes(nameLength * 2));
                }
                r.UInt16();
                var parameters = new List<Parameter>();
                while (r.Position < message.Length && message[r.Position] != 0xFF)
                {
                    parameters.Add(r.Parameter());
                }
                bool more = r.Position < message.Length;
                if (more) r.Position++;
                Procedure(reply, name, parameters, more);
            }
        }

        private void Procedure(MemoryStream reply, string name, List<Parameter> parameters, bool more)
        {
            string text = null;
            int first = 0;
            int handle = 0;
            if (name == "sp_executesql")
            {
                text = (string)parameters[0].Value;
                first = 2;
            }
            else if (name == "sp_prepexec")
            {
                text = (string)parameters[2].Value;
                first = 3;
                handle = Interlocked.Increment(ref _nextHandle);
                lock (_prepared) _prepared[handle] = text;
            }
            else if (name == "sp_execute")
            {
                lock (_prepared) _prepared.TryGetValue(Convert.ToInt32(parameters[0].Value), out text);
                first = 1;
            }
            var sent = new List<string>();
            var values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            for (int i = first; i < parameters.Count; i++)
            {
                sent.Add(parameters[i].Name + "=" + Format(parameters[i].Value));
                values[parameters[i].Name] = parameters[i].Value;
            }
            Log((text ?? name) + " " + string.Join(", ", sent));
            Rows rows = null;
            List<string[]> matching = null;
            if (text != null)
            {
                Answer(reply, text, values, 0xFF);
            }
            else
            {
                // A procedure: its rows, filtered by its input parameters on the columns of their name.
                string[] parts = name.Split('.');
                rows = Read(parts[parts.Length - 1].Trim('[', ']'));
                var conditions = new List<KeyValuePair<string, object>>();
                foreach (Parameter p in parameters)
                {
                    if ((p.Status & 1) == 0 && p.Value != null) conditions.Add(new KeyValuePair<string, object>(p.Name.TrimStart('@'), p.Value));
                }
                matching = rows == null ? new List<string[]>() : Matching(rows, conditions, true);
                Result(reply, rows == null ? new[] { "" } : rows.Columns, matching, 0xFF, 0);
            }
            reply.WriteByte(0x79);
            WriteUInt32(reply, 0);
            for (int i = 0; i < parameters.Count; i++)
            {
                Parameter p = parameters[i];
                if ((p.Status & 1) == 0) continue;
                reply.WriteByte(0xAC);
                WriteUInt16(reply, i);
                byte[] pname = BVarChar(p.Name);
                reply.Write(pname, 0, pname.Length);
                reply.WriteByte(1);
                WriteUInt32(reply, 0);
                WriteUInt16(reply, 0);
                if (name == "sp_prepexec" && i == 0)
                {
                    reply.Write(new byte[] { 0x26, 4, 4 }, 0, 3);
                    WriteUInt32(reply, (uint)handle);
                    continue;
                }
                reply.Write(p.TypeInfo, 0, p.TypeInfo.Length);
                // For statement text (sp_executesql, sp_prepexec, sp_execute) rows stays null, so
                // every output parameter except the sp_prepexec handle comes back NULL. SQL Server
                // returns whatever value the statement assigned to the parameter.
                int column = rows == null ? -1 : rows.IndexOf(p.Name.TrimStart('@'));
                byte[] value = Value(p.TypeInfo, column >= 0 && matching.Count > 0 ? matching[0][column] : null);
                reply.Write(value, 0, value.Length);
            }
            Done(reply, 0xFE, more ? 0x01 : 0, 0, 0);
        }

        // The NULL of a type, as its TYPE_INFO writes it.
        private static byte[] NullValue(byte[] typeInfo)
        {
            switch (typeInfo[0])
            {
                case 0xA5: case 0xA7: case 0xAD: case 0xAF: case 0xE7: case 0xEF:
                    return typeInfo[1] == 0xFF && typeInfo[2] == 0xFF
                        ? new byte[] { 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF }
                        : new byte[] { 0xFF, 0xFF };
                case 0xF1: case 0xF0:
                    return new byte[] { 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF, 0xFF };
                case 0x62:
                    return new byte[] { 0, 0, 0, 0 };
                case 0x22: case 0x23: case 0x63:
                    return new byte[] { 0xFF, 0xFF, 0xFF, 0xFF };
                default:
                    return new byte[] { 0 };
            }
        }

        // A value from its text as its TYPE_INFO writes it; NULL for no text, a text that does not convert, or
        // a type not written here.
        private static byte[] Value(byte[] typeInfo, string text)
        {
            var b = new MemoryStream();
            try
            {
                if (text == null) return NullValue(typeInfo);
                CultureInfo c = CultureInfo.InvariantCulture;
                int length = typeInfo.Length > 1 ? typeInfo[1] : 0;
                switch (typeInfo[0])
                {
                    case 0x26:
                        b.WriteByte((byte)length);
                        b.Write(BitConverter.GetBytes((long)decimal.Parse(text, NumberStyles.Float, c)), 0, length);
                        break;
                    case 0x68:
                        b.WriteByte(1);
                        b.WriteByte((byte)(text == "1" || text.Equals("true", StringComparison.OrdinalIgnoreCase) ? 1 : 0));
                        break;
                    case 0x6D:
                        b.WriteByte((byte)length);
                        byte[] real = length == 4 ? BitConverter.GetBytes(float.Parse(text, c)) : BitConverter.GetBytes(double.Parse(text, c));
                        b.Write(real, 0, length);
                        break;
                    case 0x6E:
                        long money = (long)Math.Round(decimal.Parse(text, NumberStyles.Float, c) * 10000m);
                        b.WriteByte((byte)length);
                        if (length == 8) WriteUInt32(b, (uint)(money >> 32));
                        WriteUInt32(b, (uint)money);
                        break;
                    case 0x6F:
                        DateTime date = DateTime.Parse(text, c);
                        TimeSpan since = date - new DateTime(1900, 1, 1);
                        b.WriteByte((byte)length);
                        if (length == 4)
                        {
                            WriteUInt16(b, since.Days);
                            WriteUInt16(b, (int)date.TimeOfDay.TotalMinutes);
                        }
                        else
                        {
                            b.Write(BitConverter.GetBytes((int)Math.Floor(since.TotalDays)), 0, 4);
                            WriteUInt32(b, (uint)Math.Round(date.TimeOfDay.Ticks * 300m / TimeSpan.TicksPerSecond));
                        }
                        break;
                    case 0x6A: case 0x6C:
                        decimal number = decimal.Parse(text, NumberStyles.Float, c);
                        BigInteger units = BigInteger.Parse(Math.Abs(number).ToString("F" + typeInfo[3], c).Replace(".", ""), c);
                        var magnitude = new byte[length - 1];
                        byte[] digits = units.ToByteArray();
                        Buffer.BlockCopy(digits, 0, magnitude, 0, Math.Min(digits.Length, magnitude.Length));
                        b.WriteByte((byte)length);
                        b.WriteByte((byte)(number < 0 ? 0 : 1));
                        b.Write(magnitude, 0, magnitude.Length);
                        break;
                    case 0xE7: case 0xEF: case 0xA7: case 0xAF:
                        // varchar text is written in code page 1252 whatever collation the
                        // parameter's TYPE_INFO carries, whereas SQL Server encodes it in that
                        // collation's code page.
                        byte[] chars = typeInfo[0] > 0xE0 ? Encoding.Unicode.GetBytes(text) : Encoding.GetEncoding(1252).GetBytes(text);
                        if (typeInfo[1] == 0xFF && typeInfo[2] == 0xFF)
                        {
                            b.Write(BitConverter.GetBytes((long)chars.Length), 0, 8);
                            if (chars.Length > 0) WriteUInt32(b, (uint)chars.Length);
                            b.Write(chars, 0, chars.Length);
                            WriteUInt32(b, 0);
                        }
                        else
                        {
                            WriteUInt16(b, chars.Length);
                            b.Write(chars, 0, chars.Length);
                        }
                        break;
                    case 0x28: case 0x2A:
                        DateTime day = DateTime.Parse(text, c);
                        int timeLength = typeInfo[0] == 0x28 ? 0 : length <= 2 ? 3 : length <= 4 ? 4 : 5;
                        b.WriteByte((byte)(timeLength + 3));
                        b.Write(BitConverter.GetBytes(day.TimeOfDay.Ticks / (long)Math.Pow(10, 7 - length)), 0, timeLength);
                        b.Write(BitConverter.GetBytes((int)(day.Date - DateTime.MinValue).TotalDays), 0, 3);
                        break;
                    case 0x24:
                        b.WriteByte(16);
                        b.Write(new Guid(text).ToByteArray(), 0, 16);
                        break;
                    default:
                        // An output parameter of a type not written here, such as time,
                        // datetimeoffset or binary, comes back NULL, where SQL Server would send
                        // its value.
                        return NullValue(typeInfo);
                }
            }
            catch (FormatException) { return NullValue(typeInfo); }
            catch (OverflowException) { return NullValue(typeInfo); }
            return b.ToArray();
        }

        private void TransactionRequest(byte[] message, MemoryStream reply)
        {
            int start = BitConverter.ToInt32(message, 0);
            int request = BitConverter.ToUInt16(message, start);
            byte[] id = new byte[9];
            id[0] = 8;
            BitConverter.GetBytes(Interlocked.Increment(ref _nextTransaction)).CopyTo(id, 1);
            // Nothing is held back or undone, since writes are never stored, so commit and
            // rollback differ only in the line logged and the change type sent. Other
            // transaction-manager requests, such as save points, get a bare DONE and no log line,
            // whereas SQL Server acts on them.
            if (request == 5)
            {
                Log("BEGIN TRANSACTION");
                EnvChange(reply, 8, id, new byte[] { 0 });
            }
            else if (request == 7 || request == 8)
            {
                Log(request == 7 ? "COMMIT TRANSACTION" : "ROLLBACK TRANSACTION");
                EnvChange(reply, (byte)(request == 7 ? 9 : 10), new byte[] { 0 }, id);
            }
            Done(reply, 0xFD, 0, 0, 0);
        }

        private static void EnvChange(MemoryStream reply, byte type, byte[] newValue, byte[] oldValue)
        {
            reply.WriteByte(0xE3);
            WriteUInt16(reply, 1 + newValue.Length + oldValue.Length);
            reply.WriteByte(type);
            reply.Write(newValue, 0, newValue.Length);
            reply.Write(oldValue, 0, oldValue.Length);
        }

        private static void Done(MemoryStream reply, byte token, int status, int command, long count)
        {
            reply.WriteByte(token);
            WriteUInt16(reply, status);
            WriteUInt16(reply, command);
            reply.Write(BitConverter.GetBytes(count), 0, 8);
        }

        private static byte[] BVarChar(string text)
        {
            byte[] chars = Encoding.Unicode.GetBytes(text);
            var result = new byte[chars.Length + 1];
            result[0] = (byte)text.Length;
            chars.CopyTo(result, 1);
            return result;
        }

        private static void WriteUInt16(Stream s, int value) { s.WriteByte((byte)value); s.WriteByte((byte)(value >> 8)); }
        private static void WriteUInt16BE(Stream s, int value) { s.WriteByte((byte)(value >> 8)); s.WriteByte((byte)value); }
        private static void WriteUInt32(Stream s, uint value) { s.Write(BitConverter.GetBytes(value), 0, 4); }

        private static string Format(object value)
        {
            if (value == null) return "NULL";
            if (value is string) return "'" + value + "'";
            if (value is DateTime) return "'" + ((DateTime)value).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture).TrimEnd('.') + "'";
            if (value is byte[]) return "0x" + BitConverter.ToString((byte[])value).Replace("-", "");
            return Convert.ToString(value, CultureInfo.InvariantCulture);
        }

        private class Parameter
        {
            public string Name;
            public byte Status;
            public byte[] TypeInfo;
            public object Value;
        }

        // Reads the parts of an RPC request.
        private class Reader
        {
            private readonly byte[] _data;
            public int Position;

            public Reader(byte[] data) { _data = data; }

            public byte Byte() { return _data[Position++]; }
            public int UInt16() { int v = BitConverter.ToUInt16(_data, Position); Position += 2; return v; }
            public int Int32() { int v = BitConverter.ToInt32(_data, Position); Position += 4; return v; }

            public byte[] Bytes(int count)
            {
                var result = new byte[count];
                Buffer.BlockCopy(_data, Position, result, 0, count);
                Position += count;
                return result;
            }

            public string BVarChar() { return Encoding.Unicode.GetString(Bytes(Byte() * 2)); }

            public Parameter Parameter()
            {
                var p = new Parameter { Name = BVarChar(), Status = Byte() };
                int typeStart = Position;
                byte type = Byte();
                int maxLength = 0, scale = 0;
                switch (type)
                {
                    case 0x24: case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F:
                    case 0x2F: case 0x27: case 0x2D: case 0x25:
                        maxLength = Byte(); break;
                    case 0x37: case 0x3F: case 0x6A: case 0x6C:
                        maxLength = Byte(); Byte(); scale = Byte(); break;
                    case 0x29: case 0x2A: case 0x2B:
                        scale = Byte(); break;
                    case 0xA5: case 0xAD:
                        maxLength = UInt16(); break;
                    case 0xA7: case 0xAF: case 0xE7: case 0xEF:
                        maxLength = UInt16(); Position += 5; break;
                    case 0x22: case 0x62:
                        maxLength = Int32(); break;
                    case 0x23: case 0x63:
                        maxLength = Int32(); Position += 5; break;
                    case 0xF1:
                        if (Byte() != 0) { BVarChar(); BVarChar(); Position += UInt16() * 2; }
                        break;
                }
                p.TypeInfo = new byte[Position - typeStart];
                Buffer.BlockCopy(_data, typeStart, p.TypeInfo, 0, p.TypeInfo.Length);
                p.Value = Value(type, maxLength, scale);
                return p;
            }

            private object Value(byte type, int maxLength, int scale)
            {
                switch (type)
                {
                    case 0x1F: return null;
                    case 0x30: return Byte();
                    case 0x32: return Byte() != 0;
                    case 0x34: return (short)UInt16();
                    case 0x38: return Int32();
                    case 0x7F: return BitConverter.ToInt64(Bytes(8), 0);
                    case 0x3B: return BitConverter.ToSingle(Bytes(4), 0);
                    case 0x3E: return BitConverter.ToDouble(Bytes(8), 0);
                    case 0x3A: case 0x3D: return Fixed(type, Bytes(type == 0x3A ? 4 : 8));
                    case 0x3C: case 0x7A: return Fixed(type, Bytes(type == 0x7A ? 4 : 8));
                    case 0xA5: case 0xA7: case 0xAD: case 0xAF: case 0xE7: case 0xEF: case 0xF1: case 0xF0:
                        byte[] bytes = maxLength == 0xFFFF || type == 0xF1 || type == 0xF0 ? Plp() : Short();
                        return Text(type, bytes);
                    case 0x22: case 0x23: case 0x63: case 0x62:
                        int length = Int32();
                        return length < 0 ? null : Text(type, Bytes(length));
                    default:
                        int size = Byte();
                        return size == 0 ? null : Sized(type, Bytes(size), scale);
                }
            }

            private byte[] Short()
            {
                int length = UInt16();
                return length == 0xFFFF ? null : Bytes(length);
            }

            private byte[] Plp()
            {
                long total = BitConverter.ToInt64(Bytes(8), 0);
                if (total == -1) return null;
                var result = new MemoryStream();
                int chunk;
                while ((chunk = Int32()) != 0) result.Write(Bytes(chunk), 0, chunk);
                return result.ToArray();
            }

            private static object Text(byte type, byte[] bytes)
            {
                if (bytes == null) return null;
                switch (type)
                {
                    case 0xE7: case 0xEF: case 0x63: case 0xF1: return Encoding.Unicode.GetString(bytes);
                    case 0xA7: case 0xAF: case 0x23: return Encoding.GetEncoding(1252).GetString(bytes);
                    default: return bytes;
                }
            }

            private static object Fixed(byte type, byte[] b)
            {
                switch (type)
                {
                    case 0x3A: return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2));
                    case 0x3D: return new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) * 10 / 3.0);
                    case 0x7A: return BitConverter.ToInt32(b, 0) / 10000m;
                    default: return (((long)BitConverter.ToInt32(b, 0) << 32) | BitConverter.ToUInt32(b, 4)) / 10000m;
                }
            }

            private static object Sized(byte type, byte[] b, int scale)
            {
                switch (type)
                {
                    case 0x24: return new Guid(b);
                    case 0x68: return b[0] != 0;
                    case 0x26:
                        return b.Length == 1 ? (object)b[0] : b.Length == 2 ? (object)BitConverter.ToInt16(b, 0)
                            : b.Length == 4 ? (object)BitConverter.ToInt32(b, 0) : BitConverter.ToInt64(b, 0);
                    case 0x6D: return b.Length == 4 ? (object)BitConverter.ToSingle(b, 0) : BitConverter.ToDouble(b, 0);
                    case 0x6E: case 0x6F: return Fixed(type == 0x6E ? (byte)(b.Length == 4 ? 0x7A : 0x3C) : (byte)(b.Length == 4 ? 0x3A : 0x3D), b);
                    case 0x37: case 0x3F: case 0x6A: case 0x6C:
                        var magnitude = new byte[b.Length];
                        Buffer.BlockCopy(b, 1, magnitude, 0, b.Length - 1);
                        string digits = new BigInteger(magnitude).ToString(CultureInfo.InvariantCulture).PadLeft(scale + 1, '0');
                        return decimal.Parse((b[0] == 0 ? "-" : "") + digits.Insert(digits.Length - scale, "."), CultureInfo.InvariantCulture);
                    case 0x28: return Date(b, 0);
                    case 0x29: return new DateTime(Time(b, b.Length, scale));
                    case 0x2A: return Date(b, b.Length - 3).AddTicks(Time(b, b.Length - 3, scale));
                    case 0x2B: return Date(b, b.Length - 5).AddTicks(Time(b, b.Length - 5, scale));
                    case 0x2F: case 0x27: return Encoding.GetEncoding(1252).GetString(b);
                    default: return b;
                }
            }

            private static DateTime Date(byte[] b, int offset)
            {
                return new DateTime(1, 1, 1).AddDays(b[offset] | (b[offset + 1] << 8) | (b[offset + 2] << 16));
            }

            private static long Time(byte[] b, int length, int scale)
            {
                long units = 0;
                for (int i = length - 1; i >= 0; i--) units = (units << 8) | b[i];
                for (int i = scale; i < 7; i++) units *= 10;
                return units;
            }
        }
    }
}
