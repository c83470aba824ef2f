// Stand-in for SQL Server (a server that can't be had here): the database part. It runs the T-SQL that
// the project's TableAdapters and src/colavirtual.sql send, after a thin rewrite, on an in-memory SQLite
// database that lasts while the stand-in runs.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace sqlserver
{
    /// <summary>A parameter of an RPC call: its name and its value.</summary>
    public class Parametro
    {
        public string Nome;
        public object Valor;
    }

    /// <summary>What one statement gave back: rows with their columns, or a count, or an error.</summary>
    public class Resultado
    {
        public int Comando;
        public string[] Colunas;
        public string[] Tipos;
        public List<object[]> Linhas;
        public long Contagem = -1;
        public string Erro;
    }

    public class Banco
    {
        public const string FormatoData = "yyyy-MM-dd HH:mm:ss.fff";
        /// <summary>
        /// Every session shares this one connection and the lock in Executa, so all clients work on
        /// a single database one request at a time. SQL Server keeps a separate session for each
        /// connection.
        /// </summary>
        private readonly SqliteConnection conexao = new SqliteConnection("Data Source=:memory:");

        public Banco(string esquema)
        {
            conexao.Open();
            if (esquema != null)
                foreach (Resultado r in Executa(esquema, new List<Parametro>()))
                    if (r.Erro != null)
                        throw new InvalidOperationException(r.Erro);
        }

        /// <summary>
        /// Runs each statement of the batch in turn and stops at the first that fails. One request
        /// runs at a time, so SCOPE_IDENTITY() sees the batch's own INSERT.
        /// </summary>
        public List<Resultado> Executa(string sql, List<Parametro> parametros)
        {
            List<Resultado> resultados = new List<Resultado>();
            lock (conexao)
                foreach (string comando in Separa(Traduz(sql)))
                {
                    Resultado r = ExecutaUm(comando, parametros);
                    resultados.Add(r);
                    // A failed statement ends the batch here. SQL Server carries on after many
                    // statement errors, such as a constraint violation, unless XACT_ABORT is on.
                    if (r.Erro != null)
                        break;
                }
            return resultados;
        }

        /// <summary>The rewrite of the T-SQL that the project's SQL and schema use into SQLite.</summary>
        public static string Traduz(string sql)
        {
            sql = Regex.Replace(sql, @"\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase);
            sql = Regex.Replace(sql, @"\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?",
                "INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL", RegexOptions.IgnoreCase);
            sql = Regex.Replace(sql, @"\(\s*max\s*\)", "", RegexOptions.IgnoreCase);
            sql = Regex.Replace(sql, @"\bCONVERT\s*\(\s*char\s*,\s*(\w+(?:\s*\(\s*\))?)\s*,\s*103\s*\)", "strftime('%d/%m/%Y', $1)", RegexOptions.IgnoreCase);
            sql = Regex.Replace(sql, @"\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')", RegexOptions.IgnoreCase);
            // last_insert_rowid() belongs to the shared connection, so it can return a row that
            // another client's earlier batch inserted. SCOPE_IDENTITY() in SQL Server sees only
            // its own session and scope.
            sql = Regex.Replace(sql, @"\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase);
            return sql;
        }

        /// <summary>Splits a batch at the semicolons that stand outside quotes and brackets.</summary>
        private static List<string> Separa(string sql)
        {
            List<string> comandos = new List<string>();
            StringBuilder atual = new StringBuilder();
            char fecha = '\0';
            foreach (char c in sql)
            {
                if (fecha != '\0')
                {
                    if (c == fecha) fecha = '\0';
                }
                else if (c == '\'') fecha = '\'';
                else if (c == '[') fecha = ']';
                else if (c == ';')
                {
                    comandos.Add(atual.ToString());
                    atual.Clear();
                    continue;
                }
                atual.Append(c);
            }
            comandos.Add(atual.ToString());
            return comandos.FindAll(comando => comando.Trim().Length > 0);
        }

        private Resultado ExecutaUm(string sql, List<Parametro> parametros)
        {
            Resultado r = new Resultado();
            string verbo = Regex.Match(sql, @"^(\s|--[^\n]*\n)*(\w+)").Groups[2].Value.ToUpperInvariant();
            r.Comando = verbo == "SELECT" ? 0xC1 : verbo == "INSERT" ? 0xC3 : verbo == "DELETE" ? 0xC4 : verbo == "UPDATE" ? 0xC5 : 0;
            try
            {
                using (SqliteCommand comando = conexao.CreateCommand())
                {
                    comando.CommandText = sql;
                    foreach (Parametro p in parametros)
                        if (p.Nome.Length > 0)
                            comando.Parameters.AddWithValue(p.Nome.StartsWith("@") ? p.Nome : "@" + p.Nome, ParaSqlite(p.Valor));
                    using (SqliteDataReader leitor = comando.ExecuteReader())
                    {
                        if (leitor.FieldCount == 0)
                        {
                            r.Contagem = leitor.RecordsAffected;
                            return r;
                        }
                        r.Colunas = new string[leitor.FieldCount];
                        r.Tipos = new string[leitor.FieldCount];
                        for (int i = 0; i < leitor.FieldCount; i++)
                        {
                            r.Colunas[i] = leitor.GetName(i);
                            r.Tipos[i] = TipoDeclarado(leitor.GetDataTypeName(i));
                        }
                        r.Linhas = new List<object[]>();
                        while (leitor.Read())
                        {
                            object[] linha = new object[leitor.FieldCount];
                            for (int i = 0; i < leitor.FieldCount; i++)
                                linha[i] = leitor.IsDBNull(i) ? null : DoSqlite(leitor.GetValue(i), r.Tipos[i]);
                            r.Linhas.Add(linha);
                        }
                        r.Contagem = r.Linhas.Count;
                    }
                }
            }
            catch (SqliteException e)
            {
                r.Erro = e.Message;
            }
            return r;
        }

        /// <summary>The SQL Server type of a result column, from the type that the schema declared.</summary>
        private static string TipoDeclarado(string declarado)
        {
            string tipo = declarado.ToLowerInvariant();
            if (tipo.StartsWith("smallint")) return "smallint";
            if (tipo.StartsWith("int")) return "int";
            if (tipo.StartsWith("bit")) return "bit";
            if (tipo.StartsWith("datetime")) return "datetime";
            if (tipo == "real" || tipo.StartsWith("float")) return "float";
            // Any type not matched above, such as decimal or bigint, is reported and sent as
            // nvarchar, where SQL Server would keep the column's own type.
            return "nvarchar";
        }

        private static object ParaSqlite(object valor)
        {
            if (valor == null) return DBNull.Value;
            if (valor is bool) return (bool)valor ? 1L : 0L;
            if (valor is DateTime) return ((DateTime)valor).ToString(FormatoData, CultureInfo.InvariantCulture);
            return valor;
        }

        private static object DoSqlite(object valor, string tipo)
        {
            switch (tipo)
            {
                case "int": return Convert.ToInt32(valor, CultureInfo.InvariantCulture);
                case "smallint": return Convert.ToInt16(valor, CultureInfo.InvariantCulture);
                case "bit": return Convert.ToInt64(valor, CultureInfo.InvariantCulture) != 0;
                case "datetime": return DateTime.Parse(Convert.ToString(valor, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture);
                case "float": return Convert.ToDouble(valor, CultureInfo.InvariantCulture);
                default: return Convert.ToString(valor, CultureInfo.InvariantCulture);
            }
        }
    }
}
