// Stand-in for SQL Server (a server that can't be had here): a small TCP server on 127.0.0.1 that speaks
// enough TDS for the managed SqlClient of Mono: PRELOGIN (no encryption), LOGIN7 (any login; the database
// is colavirtual), SQL batches and RPC sp_executesql. Banco runs the SQL on SQLite.
// Start: dotnet run --project stubs/sqlserver -- src/colavirtual.sql [port, 1433 unless given]
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace sqlserver
{
    public static class Program
    {
        public static void Main(string[] args)
        {
            Banco banco = new Banco(args.Length > 0 ? File.ReadAllText(args[0]) : null);
            // Only the loopback address is bound, so other machines cannot connect.
            TcpListener ouvinte = new TcpListener(IPAddress.Loopback, args.Length > 1 ? int.Parse(args[1]) : 1433);
            ouvinte.Start();
            Console.WriteLine("SQL Server stand-in listening on " + ouvinte.LocalEndpoint);
            while (true)
            {
                TcpClient cliente = ouvinte.AcceptTcpClient();
                new Thread(() => new Sessao(cliente, banco).Atende()) { IsBackground = true }.Start();
            }
        }
    }

    /// <summary>One client connection: reads TDS messages and answers them.</summary>
    public class Sessao
    {
        private const byte Prelogin = 0x12, Login7 = 0x10, SqlBatch = 0x01, Rpc = 0x03, Atencao = 0x06, Resposta = 0x04;
        private const ushort DoneMais = 0x01, DoneErro = 0x02, DoneContagem = 0x10, DoneAtencao = 0x20;
        // Latin1_General_CI_AS
        private static readonly byte[] Colacao = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
        private static readonly DateTime Base = new DateTime(1900, 1, 1);

        private readonly TcpClient cliente;
        private readonly Stream rede;
        private readonly Banco banco;

        public Sessao(TcpClient cliente, Banco banco)
        {
            this.cliente = cliente;
            this.rede = cliente.GetStream();
            this.banco = banco;
        }

        public void Atende()
        {
            try
            {
                byte tipo;
                byte[] mensagem;
                while ((mensagem = LeMensagem(out tipo)) != null)
                {
                    // Only these five message types get a reply. Any other, such as a transaction
                    // manager request, is read and left unanswered, while SQL Server answers it.
                    if (tipo == Prelogin) Envia(RespostaPrelogin());
                    else if (tipo == Login7) Envia(RespostaLogin());
                    else if (tipo == SqlBatch) Envia(Resultados(banco.Executa(LeLote(mensagem), new List<Parametro>()), false));
                    else if (tipo == Rpc) Envia(ExecutaRpc(mensagem));
                    else if (tipo == Atencao) Envia(Done(0xFD, DoneAtencao, 0, 0));
                }
            }
            catch (IOException) { }
            catch (ObjectDisposedException) { }
            finally { cliente.Close(); }
        }

        /// <summary>Reads the packets of one message until the one marked end of message.</summary>
        private byte[] LeMensagem(out byte tipo)
        {
            MemoryStream mensagem = new MemoryStream();
            byte[] cabecalho = new byte[8];
            tipo = 0;
            while (true)
            {
                if (!LeTudo(cabecalho)) return null;
                tipo = cabecalho[0];
                byte[] dados = new byte[((cabecalho[2] << 8) | cabecalho[3]) - 8];
                if (!LeTudo(dados)) return null;
                mensagem.Write(dados, 0, dados.Length);
                if ((cabecalho[1] & 0x01) != 0) return mensagem.ToArray();
            }
        }

        private bool LeTudo(byte[] destino)
        {
            int lidos = 0;
            while (lidos < destino.Length)
            {
                int n = rede.Read(destino, lidos, destino.Length - lidos);
                if (n == 0) return false;
                lidos += n;
            }
            return true;
        }

        /// <summary>Sends a response message in packets of at most 4096 bytes.</summary>
        private void Envia(byte[] dados)
        {
            int posicao = 0;
            byte pacote = 1;
            do
            {
                int tamanho = Math.Min(4088, dados.Length - posicao);
                bool ultimo = posicao + tamanho == dados.Length;
                byte[] saida = new byte[tamanho + 8];
                saida[0] = Resposta;
                saida[1] = (byte)(ultimo ? 1 : 0);
                saida[2] = (byte)((tamanho + 8) >> 8);
                saida[3] = (byte)(tamanho + 8);
                saida[6] = pacote++;
                Array.Copy(dados, posicao, saida, 8, tamanho);
                rede.Write(saida, 0, saida.Length);
                posicao += tamanho;
            } while (posicao < dados.Length);
            rede.Flush();
        }

        private static byte[] RespostaPrelogin()
        {
            // Options VERSION, ENCRYPTION (not supported), INSTOPT, THREADID and MARS, then their data.
            byte[][] dados = { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 0x02 }, new byte[] { 0 }, new byte[4], new byte[] { 0 } };
            MemoryStream m = new MemoryStream();
            int posicao = dados.Length * 5 + 1;
            for (int i = 0; i < dados.Length; i++)
            {
                m.WriteByte((byte)i);
                m.WriteByte((byte)(posicao >> 8));
                m.WriteByte((byte)posicao);
                m.WriteByte(0);
                m.WriteByte((byte)dados[i].Length);
                posicao += dados[i].Length;
            }
            m.WriteByte(0xFF);
            foreach (byte[] d in dados)
                m.Write(d, 0, d.Length);
            return m.ToArray();
        }

        /// <summary>
        /// The LOGIN7 message is never read, so any user and password are accepted. SQL Server
        /// checks the credentials.
        /// </summary>
        private static byte[] RespostaLogin()
        {
            MemoryStream m = new MemoryStream();
            BinaryWriter w = new BinaryWriter(m);
            // The reply always makes colavirtual the current database, whatever database the login
            // asked for; SQL Server would switch to the requested one or refuse the login.
            Token(w, 0xE3, t => { t.Write((byte)1); BVarchar(t, "colavirtual"); BVarchar(t, "master"); });
            Token(w, 0xE3, t => { t.Write((byte)7); t.Write((byte)5); t.Write(Colacao); t.Write((byte)0); });
            Token(w, 0xAD, t =>
            {
                t.Write((byte)1);
                t.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
                BVarchar(t, "Microsoft SQL Server");
                t.Write(new byte[] { 15, 0, 0x07, 0xD0 });
            });
            w.Write(Done(0xFD, 0, 0, 0));
            return m.ToArray();
        }

        /// <summary>Writes a token with its USHORT length.</summary>
        private static void Token(BinaryWriter w, byte token, Action<BinaryWriter> corpo)
        {
            MemoryStream m = new MemoryStream();
            corpo(new BinaryWriter(m));
            w.Write(token);
            w.Write((ushort)m.Length);
            w.Write(m.ToArray());
        }

        private static void BVarchar(BinaryWriter w, string texto)
        {
            w.Write((byte)texto.Length);
            w.Write(Encoding.Unicode.GetBytes(texto));
        }

        private static byte[] Done(byte token, ushort estado, int comando, long contagem)
        {
            MemoryStream m = new MemoryStream();
            BinaryWriter w = new BinaryWriter(m);
            w.Write(token);
            w.Write(estado);
            w.Write((ushort)comando);
            w.Write(contagem);
            return m.ToArray();
        }

        private static string LeLote(byte[] mensagem)
        {
            int cabecalhos = BitConverter.ToInt32(mensagem, 0);
            return Encoding.Unicode.GetString(mensagem, cabecalhos, mensagem.Length - cabecalhos);
        }

        /// <summary>
        /// RPC sp_executesql: the statement, the declarations of the parameters, then their values.
        /// </summary>
        private byte[] ExecutaRpc(byte[] mensagem)
        {
            BinaryReader r = new BinaryReader(new MemoryStream(mensagem));
            r.ReadBytes(r.ReadInt32() - 4);
            // The procedure name or ID is skipped, so every RPC runs as sp_executesql, while SQL
            // Server runs the procedure it names.
            ushort nome = r.ReadUInt16();
            if (nome == 0xFFFF) r.ReadUInt16();
            else r.ReadBytes(nome * 2);
            r.ReadUInt16();
            List<Parametro> parametros = new List<Parametro>();
            while (r.BaseStream.Position < r.BaseStream.Length)
                parametros.Add(LeParametro(r));
            // The declaration string in parametros[1] is dropped. SQLite gets each value in the
            // type it arrived with, where SQL Server converts it to the declared type.
            string sql = (string)parametros[0].Valor;
            return Resultados(banco.Executa(sql, parametros.GetRange(Math.Min(2, parametros.Count), parametros.Count - Math.Min(2, parametros.Count))), true);
        }

        private static Parametro LeParametro(BinaryReader r)
        {
            Parametro p = new Parametro();
            p.Nome = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2));
            r.ReadByte();
            byte tipo = r.ReadByte();
            switch (tipo)
            {
                case 0x26: // INTN
                    r.ReadByte();
                    byte tamanho = r.ReadByte();
                    p.Valor = tamanho == 0 ? null : tamanho == 1 ? r.ReadByte() : tamanho == 2 ? r.ReadInt16() : tamanho == 4 ? r.ReadInt32() : (object)r.ReadInt64();
                    break;
                case 0x68: // BITN
                    r.ReadByte();
                    p.Valor = r.ReadByte() == 0 ? null : (object)(r.ReadByte() != 0);
                    break;
                case 0x6F: // DATETIMN
                    r.ReadByte();
                    byte bytes = r.ReadByte();
                    if (bytes == 4) p.Valor = Base.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16());
                    else if (bytes == 8) p.Valor = Base.AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() * 10 / 3.0));
                    break;
                case 0xE7: // NVARCHAR
                case 0xEF: // NCHAR
                case 0xA7: // BIGVARCHR
                case 0xAF: // BIGCHAR
                    ushort maximo = r.ReadUInt16();
                    r.ReadBytes(5);
                    byte[] texto = maximo == 0xFFFF ? LePlp(r) : LeCurto(r);
                    if (texto != null)
                        p.Valor = (tipo == 0xE7 || tipo == 0xEF ? Encoding.Unicode : Encoding.Latin1).GetString(texto);
                    break;
                default:
                    // Atende catches this IOException and closes the connection, so a parameter of
                    // any other TDS type ends the session.
                    throw new IOException("Unsupported parameter type 0x" + tipo.ToString("X2"));
            }
            return p;
        }

        private static byte[] LeCurto(BinaryReader r)
        {
            ushort tamanho = r.ReadUInt16();
            return tamanho == 0xFFFF ? null : r.ReadBytes(tamanho);
        }

        /// <summary>A value of a MAX type: its total length, then chunks until a chunk of length 0.</summary>
        private static byte[] LePlp(BinaryReader r)
        {
            if (r.ReadUInt64() == ulong.MaxValue) return null;
            MemoryStream m = new MemoryStream();
            for (uint pedaco = r.ReadUInt32(); pedaco != 0; pedaco = r.ReadUInt32())
                m.Write(r.ReadBytes((int)pedaco), 0, (int)pedaco);
            return m.ToArray();
        }

        /// <summary>
        /// Column metadata, rows and DONE tokens of each statement; an error token where one failed.
        /// Inside an RPC the statements end in DONEINPROC, and the call in RETURNSTATUS and DONEPROC.
        /// </summary>
        private static byte[] Resultados(List<Resultado> resultados, bool rpc)
        {
            MemoryStream m = new MemoryStream();
            BinaryWriter w = new BinaryWriter(m);
            bool erro = false;
            for (int i = 0; i < resultados.Count; i++)
            {
                Resultado r = resultados[i];
                bool ultimo = i == resultados.Count - 1 && !rpc;
                if (r.Erro != null)
                {
                    erro = true;
                    Token(w, 0xAA, t =>
                    {
                        // Every failure is sent as error 50000 with state 1 and class 16 from
                        // server sqlserver, with SQLite's message as the text. SQL Server sends
                        // its own error numbers instead.
                        t.Write(50000);
                        t.Write((byte)1);
                        t.Write((byte)16);
                        t.Write((ushort)r.Erro.Length);
                        t.Write(Encoding.Unicode.GetBytes(r.Erro));
                        BVarchar(t, "sqlserver");
                        BVarchar(t, "");
                        t.Write(1);
                    });
                    w.Write(Done(rpc ? (byte)0xFF : (byte)0xFD, (ushort)(DoneErro | (ultimo ? 0 : DoneMais)), r.Comando, 0));
                    continue;
                }
                if (r.Colunas != null)
                    EscreveLinhas(w, r);
                ushort estado = (ushort)((ultimo ? 0 : DoneMais) | (r.Contagem >= 0 ? DoneContagem : 0));
                w.Write(Done(rpc ? (byte)0xFF : (byte)0xFD, estado, r.Comando, Math.Max(0, r.Contagem)));
            }
            if (rpc)
            {
                w.Write((byte)0x79);
                w.Write(erro ? 1 : 0);
                w.Write(Done(0xFE, erro ? DoneErro : (ushort)0, 0, 0));
            }
            else if (resultados.Count == 0)
                w.Write(Done(0xFD, 0, 0, 0));
            return m.ToArray();
        }

        private static void EscreveLinhas(BinaryWriter w, Resultado r)
        {
            w.Write((byte)0x81);
            w.Write((ushort)r.Colunas.Length);
            for (int i = 0; i < r.Colunas.Length; i++)
            {
                w.Write(0);
                w.Write((ushort)0x0009);
                // Text columns, and every type not listed below, are sent as nvarchar(max) with
                // this one collation, whatever length and collation the schema declared.
                switch (r.Tipos[i])
                {
                    case "int": w.Write(new byte[] { 0x26, 4 }); break;
                    case "smallint": w.Write(new byte[] { 0x26, 2 }); break;
                    case "bit": w.Write(new byte[] { 0x68, 1 }); break;
                    case "datetime": w.Write(new byte[] { 0x6F, 8 }); break;
                    case "float": w.Write(new byte[] { 0x6D, 8 }); break;
                    default: w.Write((byte)0xE7); w.Write((ushort)0xFFFF); w.Write(Colacao); break;
                }
                BVarchar(w, r.Colunas[i]);
            }
            foreach (object[] linha in r.Linhas)
            {
                w.Write((byte)0xD1);
                for (int i = 0; i < linha.Length; i++)
                    EscreveValor(w, r.Tipos[i], linha[i]);
            }
        }

        private static void EscreveValor(BinaryWriter w, string tipo, object valor)
        {
            if (tipo == "nvarchar")
            {
                // nvarchar(max): PLP, its total length and one chunk.
                if (valor == null) { w.Write(ulong.MaxValue); return; }
                byte[] texto = Encoding.Unicode.GetBytes((string)valor);
                w.Write((ulong)texto.Length);
                if (texto.Length > 0) { w.Write(texto.Length); w.Write(texto); }
                w.Write(0);
                return;
            }
            if (valor == null) { w.Write((byte)0); return; }
            switch (tipo)
            {
                case "int": w.Write((byte)4); w.Write((int)valor); break;
                case "smallint": w.Write((byte)2); w.Write((short)valor); break;
                case "bit": w.Write((byte)1); w.Write((bool)valor ? (byte)1 : (byte)0); break;
                case "float": w.Write((byte)8); w.Write((double)valor); break;
                case "datetime":
                    DateTime data = (DateTime)valor;
                    int dias = (data.Date - Base).Days;
                    long fracao = (long)Math.Round(data.TimeOfDay.TotalMilliseconds * 0.3);
                    if (fracao >= 25920000) { dias++; fracao = 0; }
                    w.Write((byte)8); w.Write(dias); w.Write((uint)fracao);
                    break;
            }
        }
    }
}
