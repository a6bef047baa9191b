// SQL Server stand-in: one client connection (prelogin, login7, SQL batch, RPC, transaction manager, attention).
using System.Buffers.Binary;
using System.Net.Sockets;
using System.Text;
using Npgsql;

namespace SqlServerStandIn
{
    public sealed partial class Session
    {
        static int _nextSpid = 51;
        readonly TcpClient _client;
        readonly NetworkStream _ns;
        public readonly int Spid = Interlocked.Increment(ref _nextSpid);
        int _packetSize = 4096;
        public string Database = "master";   // SQL Server name as the client knows it
        public NpgsqlConnection Pg;
        public string AppName = "", HostName = "", UserName = "";
        public TdsWriter Out = new TdsWriter();
        CancellationTokenSource _running;
        volatile bool _attention;

        public Session(TcpClient c) { _client = c; _ns = c.GetStream(); All[this] = 0; }

        /// <summary>Open sessions, for KILL.</summary>
        public static readonly System.Collections.Concurrent.ConcurrentDictionary<Session, byte> All = new();

        public void Kill()
        {
            try { _client.Close(); } catch { }
        }

        public async Task RunAsync()
        {
            var reader = new TdsPacketReader(_ns);
            try
            {
                Task<(byte type, byte status, byte[] data)?> pending = null;
                while (true)
                {
                    pending ??= reader.ReadMessageAsync(CancellationToken.None);
                    var msg = await pending; pending = null;
                    if (msg == null) break;
                    var (type, status, data) = msg.Value;
                    // a pooled connection taken again (RESETCONNECTION / RESETCONNECTIONSKIPTRAN): the SET options and
                    // the last statement's state go back to a new connection's and its temp tables are dropped, as
                    // sp_reset_connection does
                    if ((status & 0x18) != 0) { NoCount = false; XactAbort = false; ContextInfo = null; LastIdentity = null; RowCount = 0; LastError = 0; await Interp.DropTempTables(this, new List<string>()); }
                    switch (type)
                    {
                        case 0x12: await PreLogin(); break;
                        case 0x10: await Login(data); break;
                        case 0x06: Out.Done(0xFD, TdsWriter.DoneAttn, 0, 0); await Out.SendAsync(_ns, _packetSize); break;
                        case 0x01: case 0x03: case 0x0E:
                            {
                                _attention = false;
                                _running = new CancellationTokenSource();
                                var work = Handle(type, data, _running.Token);
                                // read on while the request runs, so an attention can cancel it
                                while (true)
                                {
                                    pending = reader.ReadMessageAsync(CancellationToken.None);
                                    var done = await Task.WhenAny(work, pending);
                                    if (done == work) break;
                                    var m = await pending; pending = null;
                                    if (m == null) { _running.Cancel(); await work; return; }
                                    if (m.Value.type == 0x06) { _attention = true; _running.Cancel(); try { Pg?.CreateCommand()?.Cancel(); } catch { } await work; break; }
                                }
                                await work;
                                if (_attention) { Out.Buf.SetLength(0); Out.Done(0xFD, TdsWriter.DoneAttn, 0, 0); _attention = false; }
                                await Out.SendAsync(_ns, _packetSize);
                                break;
                            }
                        default:
                            Out.Message(true, 4014, 1, 20, "A fatal error occurred while reading the input stream from the network.", "", 0);
                            Out.Done(0xFD, TdsWriter.DoneError, 0, 0);
                            await Out.SendAsync(_ns, _packetSize);
                            break;
                    }
                }
            }
            catch (IOException) { }
            catch (ObjectDisposedException) { }
            catch (Exception e) { Console.Error.WriteLine($"[{Spid}] {e}"); }
            finally
            {
                try { await Interp.EndSession(this); } catch { }
                try { Pg?.Dispose(); } catch { }
                _client.Dispose();
                All.TryRemove(this, out _);
            }
        }

        /// <summary>
        /// The client's PRELOGIN payload is never read, and encryption is always answered as not
        /// supported, so no TLS handshake follows. SQL Server can negotiate encryption at this
        /// step.
        /// </summary>
        async Task PreLogin()
        {
            // options: VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS (off)
            var opts = new (byte tok, byte[] data)[]
            {
                (0x00, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }),
                (0x01, new byte[] { 0x02 }),
                (0x02, new byte[] { 0x00 }),
                (0x03, new byte[] { 0, 0, 0, 0 }),
                (0x04, new byte[] { 0x00 }),
            };
            int off = opts.Length * 5 + 1;
            var w = Out;
            foreach (var (tok, d) in opts) { w.Byte(tok); w.Byte(off >> 8); w.Byte(off & 0xFF); w.Byte(d.Length >> 8); w.Byte(d.Length & 0xFF); off += d.Length; }
            w.Byte(0xFF);
            foreach (var (_, d) in opts) w.Bytes(d);
            await w.SendAsync(_ns, _packetSize);
        }

        async Task Login(byte[] d)
        {
            int requestedPacket = BinaryPrimitives.ReadInt32LittleEndian(d.AsSpan(8));
            string Str(int at)
            {
                int o = BinaryPrimitives.ReadUInt16LittleEndian(d.AsSpan(at)), n = BinaryPrimitives.ReadUInt16LittleEndian(d.AsSpan(at + 2));
                return n == 0 ? "" : Encoding.Unicode.GetString(d, o, n * 2);
            }
            // The LOGIN7 password is never read and no credentials are checked, so any user name
            // logs in. SQL Server authenticates the login. Here a login is refused only when its
            // database cannot be opened.
            HostName = Str(36); UserName = Str(40); AppName = Str(48);
            var db = Str(68);
            if (string.IsNullOrEmpty(db)) db = "master";
            try
            {
                await Interp.UseDatabase(this, db, false);
            }
            catch (TdsException e)
            {
                Out.Message(true, 4060, 1, 11, $"Cannot open database \"{db}\" requested by the login. The login failed.", "", 1);
                Out.Message(true, 18456, 1, 14, $"Login failed for user '{UserName}'. ({e.Message})", "", 1);
                Out.Done(0xFD, TdsWriter.DoneError, 0, 0);
                await Out.SendAsync(_ns, _packetSize);
                return;
            }
            int newSize = requestedPacket >= 512 && requestedPacket <= 32767 ? requestedPacket : 4096;
            Out.EnvChange(1, Database, "master");
            Out.EnvChangeBytes(7, TdsWriter.Collation, Array.Empty<byte>());
            Out.Message(false, 5701, 2, 0, $"Changed database context to '{Database}'.", "", 1);
            Out.EnvChange(2, "us_english", "");
            Out.LoginAck();
            Out.EnvChange(4, newSize.ToString(), "4096");
            Out.Done(0xFD, 0, 0, 0);
            await Out.SendAsync(_ns, _packetSize);
            _packetSize = newSize;
        }

        public Interpreter Interp;

        async Task Handle(byte type, byte[] data, CancellationToken ct)
        {
            var r = new TdsReader(data);
            r.SkipAllHeaders();
            try
            {
                if (type == 0x01)
                {
                    var sql = Encoding.Unicode.GetString(data, r.Pos, data.Length - r.Pos);
                    await Interp.RunBatch(this, sql, null, ct);
                }
                else if (type == 0x03)
                {
                    while (!r.End)
                    {
                        await Rpc(r, ct);
                        if (!r.End && (r.D[r.Pos] == 0x80 || r.D[r.Pos] == 0xFF)) r.Pos++; else break;
                    }
                }
                else await TransMgr(r);
            }
            catch (TdsException e)
            {
                Out.Message(true, e.Number, e.State, e.Class, e.Message, "", 1);
                Out.Done(0xFD, TdsWriter.DoneError, 0, 0);
            }
            catch (Exception e) when (!(e is OperationCanceledException))
            {
                Console.Error.WriteLine($"[{Spid}] {e}");
                Out.Message(true, 50000, 1, 16, e.Message, "", 1);
                Out.Done(0xFD, TdsWriter.DoneError, 0, 0);
            }
            catch (OperationCanceledException) { }
        }

        static readonly string[] ProcIds = { null, "sp_cursor", "sp_cursoropen", "sp_cursorprepare", "sp_cursorexecute", "sp_cursorprepexec", "sp_cursorunprepare", "sp_cursorfetch", "sp_cursoroption", "sp_cursorclose", "sp_executesql", "sp_prepare", "sp_execute", "sp_prepexec", "sp_prepexecrpc", "sp_unprepare" };

        readonly Dictionary<int, (string sql, string decl)> _prepared = new();
        int _lastPrepared;

        public sealed class RpcParam { public string Name; public bool Output; public SqlValue Value; public TdsReader.TypeInfo Type; }

        async Task Rpc(TdsReader r, CancellationToken ct)
        {
            int nameLen = r.UShort();
            string proc = nameLen == 0xFFFF ? ProcIds[Math.Min(r.UShort(), ProcIds.Length - 1)] : r.Unicode(nameLen);
            r.UShort(); // option flags
            var ps = new List<RpcParam>();
            while (!r.End && r.D[r.Pos] != 0x80 && r.D[r.Pos] != 0xFF)
            {
                var name = r.BVarchar();
                var status = r.Byte();
                var ti = r.ReadTypeInfo();
                var val = r.ReadValue(ti);
                ps.Add(new RpcParam { Name = name, Output = (status & 1) != 0, Type = ti, Value = new SqlValue(ti.TypeName, val) });
            }
            if (proc == "sp_executesql")
            {
                var sql = ps.Count > 0 ? ps[0].Value.Value as string : null;
                if (sql == null) throw new TdsException(214, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.");
                var decl = ps.Count > 1 ? ps[1].Value.Value as string : null;
                await Interp.RunExecuteSql(this, sql, decl, ps.Skip(2).ToList(), ct, true);
            }
            // SqlCommand.Prepare: sp_prepexec (@handle int OUTPUT, @params, @stmt, values) keeps the statement under a
            // handle of this connection, sp_execute (@handle, values) runs it again, sp_unprepare (@handle) lets it go
            else if (proc == "sp_prepexec")
            {
                var sql = ps.Count > 2 ? ps[2].Value.Value as string : null;
                if (sql == null) throw new TdsException(214, "Procedure expects parameter '@stmt' of type 'ntext/nchar/nvarchar'.");
                var decl = ps[1].Value.Value as string;
                int handle = ++_lastPrepared;
                _prepared[handle] = (sql, decl);
                ps[0].Value = new SqlValue("int", handle);
                await Interp.RunExecuteSql(this, sql, decl, ps.Skip(3).ToList(), ct, true, ps[0]);
            }
            else if (proc == "sp_execute" || proc == "sp_unprepare")
            {
                int handle = ps.Count > 0 && ps[0].Value.Value is not DBNull && ps[0].Value.Value != null ? Convert.ToInt32(ps[0].Value.Value) : 0;
                if (!_prepared.TryGetValue(handle, out var st)) throw new TdsException(8179, $"Could not find prepared statement with handle {handle}.");
                if (proc == "sp_execute") await Interp.RunExecuteSql(this, st.sql, st.decl, ps.Skip(1).ToList(), ct, true);
                else { _prepared.Remove(handle); Out.Byte(0x79); Out.Int(0); Out.Done(0xFE, 0, 0xE0, 0); }
            }
            else await Interp.RunProcRpc(this, proc, ps, ct);
        }

        async Task TransMgr(TdsReader r)
        {
            int req = r.UShort();
            switch (req)
            {
                case 5: await Interp.BeginTran(this); break;
                case 7: await Interp.CommitTran(this, true); break;
                case 8: await Interp.RollbackTran(this); break;
                // TM_SAVE_XACT (9) is acknowledged with a bare DONE and sets nothing, whereas SQL
                // Server creates a savepoint in the open transaction. TM_GET_DTC_ADDRESS (0) is
                // likewise answered with nothing more than DONE.
                case 9: break;
                case 0: break;
                // Distributed-transaction requests, such as propagate or promote, end here with
                // error 8509 instead of being carried out as SQL Server would.
                default: throw new TdsException(8509, "Transaction manager request not supported.");
            }
            Out.Done(0xFD, 0, 0, 0);
        }
    }
}
