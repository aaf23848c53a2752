// Stand-in for the CoreLab.MySql data provider (commercial, not served): hands on to the NuGet package MySqlConnector.
using System;
using System.Data;
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Text;
using Mc = MySqlConnector;

namespace CoreLab.MySql
{
    public class MySqlException : Exception
    {
        public MySqlException(string message, int code, Exception inner) : base(message, inner) { Code = code; }

        /// <summary>The server's error number, or the client's (2003 host not reached, 2005 unknown host).</summary>
        public int Code { get; }

        internal static MySqlException From(Mc.MySqlException e, string host = null)
        {
            int code = e.Number;
            if (e.ErrorCode == Mc.MySqlErrorCode.UnableToConnectToHost)
            {
                code = 2003;
                try { Dns.GetHostAddresses(host); } catch (SocketException) { code = 2005; }
            }
            return new MySqlException(e.Message, code, e);
        }
    }

    public class MySqlConnection
    {
        internal Mc.MySqlConnection Inner;

        public string Name { get; set; }
        public string Host { get; set; } = "localhost";
        public int Port { get; set; } = 3306;
        public string UserId { get; set; } = "";
        public string Password { get; set; } = "";
        public string Database { get; set; } = "";

        internal bool IsOpen => Inner != null && Inner.State == ConnectionState.Open;

        public void Open()
        {
            Close();
            var b = new Mc.MySqlConnectionStringBuilder
            {
                Server = Host, Port = (uint)Port, UserID = UserId, Password = Password, Database = Database,
                SslMode = Mc.MySqlSslMode.None, AllowUserVariables = true, ConvertZeroDateTime = true,
                TreatTinyAsBoolean = false, GuidFormat = Mc.MySqlGuidFormat.None
            };
            Inner = new Mc.MySqlConnection(b.ConnectionString);
            try { Inner.Open(); }
            catch (Mc.MySqlException e) { Inner = null; throw MySqlException.From(e, Host); }
        }

        public void Close()
        {
            Inner?.Dispose();
            Inner = null;
        }

        /// <summary>Runs on the open connection, or opens it for this one call.</summary>
        internal T Use<T>(Func<Mc.MySqlConnection, T> work)
        {
            bool opened = !IsOpen;
            if (opened) Open();
            try { return work(Inner); }
            catch (Mc.MySqlException e) { throw MySqlException.From(e); }
            finally { if (opened) Close(); }
        }
    }

    public class MySqlCommand
    {
        public MySqlCommand(string commandText) { CommandText = commandText; }

        public string CommandText { get; set; }

        /// <summary>The id of the last INSERT this command ran.</summary>
        public string InsertId { get; internal set; } = "";
    }

    public class MySqlDataTable : DataTable
    {
        public MySqlDataTable() { }
        public MySqlDataTable(MySqlCommand selectCommand, MySqlConnection connection) { SelectCommand = selectCommand; Connection = connection; }

        public MySqlConnection Connection { get; set; }
        public MySqlCommand SelectCommand { get; set; }
        public int StartRecord { get; set; }
        public int MaxRecords { get; set; }

        bool active;

        /// <summary>True runs SelectCommand on Connection and fills the table with its result (none for UPDATE/INSERT/DELETE).</summary>
        public bool Active
        {
            get => active;
            set
            {
                if (value) Fill();
                active = value;
            }
        }

        void Fill()
        {
            Reset();
            Connection.Use(c =>
            {
                using (var cmd = new Mc.MySqlCommand(SelectCommand.CommandText, c))
                using (var da = new Mc.MySqlDataAdapter(cmd))
                {
                    da.Fill(StartRecord, MaxRecords, this);
                    if (cmd.LastInsertedId > 0) SelectCommand.InsertId = cmd.LastInsertedId.ToString(CultureInfo.InvariantCulture);
                }
                return 0;
            });
        }
    }

    /// <summary>Designer component only.</summary>
    public class MySqlMonitor { }

    public class MySqlDump
    {
        string text = "";

        public MySqlConnection Connection { get; set; }

        /// <summary>Read: the whole database of Connection as SQL (CREATE TABLE and INSERTs). Write: text for Restore.</summary>
        public string DumpText
        {
            get => Connection == null ? text : Connection.Use(Dump);
            set => text = value ?? "";
        }

        /// <summary>Runs the text last written to DumpText on Connection's database.</summary>
        public void Restore()
        {
            Connection.Use(c =>
            {
                using (var cmd = new Mc.MySqlCommand(text, c)) { cmd.CommandTimeout = 0; return cmd.ExecuteNonQuery(); }
            });
        }

        static string Dump(Mc.MySqlConnection c)
        {
            var sb = new StringBuilder("SET FOREIGN_KEY_CHECKS=0;\n");
            var tables = new DataTable();
            using (var da = new Mc.MySqlDataAdapter("SHOW FULL TABLES WHERE Table_type = 'BASE TABLE'", c)) da.Fill(tables);
            foreach (DataRow t in tables.Rows)
            {
                string name = "`" + t[0].ToString().Replace("`", "``") + "`";
                using (var cmd = new Mc.MySqlCommand("SHOW CREATE TABLE " + name, c))
                using (var r = cmd.ExecuteReader())
                {
                    r.Read();
                    sb.Append("DROP TABLE IF EXISTS ").Append(name).Append(";\n").Append(r.GetString(1)).Append(";\n");
                }
                using (var cmd = new Mc.MySqlCommand("SELECT * FROM " + name, c))
                using (var r = cmd.ExecuteReader())
                    while (r.Read())
                    {
                        sb.Append("INSERT INTO ").Append(name).Append(" VALUES (");
                        for (int i = 0; i < r.FieldCount; i++) sb.Append(i > 0 ? "," : "").Append(Literal(r.GetValue(i)));
                        sb.Append(");\n");
                    }
            }
            return sb.Append("SET FOREIGN_KEY_CHECKS=1;\n").ToString();
        }

        static string Literal(object v)
        {
            switch (v)
            {
                case DBNull _: return "NULL";
                case bool b: return b ? "1" : "0";
                case byte[] bytes: return bytes.Length == 0 ? "''" : "0x" + BitConverter.ToString(bytes).Replace("-", "");
                case DateTime d: return d == DateTime.MinValue ? "'0000-00-00 00:00:00'" : "'" + d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'";
                case string _: case TimeSpan _: case Guid _: break;
                case IFormattable f: return f.ToString(null, CultureInfo.InvariantCulture);
            }
            var s = new StringBuilder("'");
            foreach (char ch in Convert.ToString(v, CultureInfo.InvariantCulture))
                switch (ch)
                {
                    case '\\': s.Append("\\\\"); break;
                    case '\'': s.Append("\\'"); break;
                    case '\0': s.Append("\\0"); break;
                    case '\n': s.Append("\\n"); break;
                    case '\r': s.Append("\\r"); break;
                    default: s.Append(ch); break;
                }
            return s.Append('\'').ToString();
        }
    }
}
