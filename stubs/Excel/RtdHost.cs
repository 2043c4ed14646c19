// Plain stand-in for Excel (the host program): what Excel does for cells holding
// =RTD("<ProgId>",,symbol,field). It creates each server by its ProgId, calls ServerStart with a
// callback, ConnectData per cell, RefreshData after each UpdateNotify, prints the values, then
// DisconnectData and ServerTerminate. Dialogs a server opens run here, on the STA main thread.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Microsoft.Office.Interop.Excel;
using System.Threading;

public static class RtdHost
{
    public static TimeSpan TimeOut = TimeSpan.FromSeconds(90);
    private static readonly AutoResetEvent notified = new AutoResetEvent(false);

    /// <summary>The callback handed to ServerStart: the server calls UpdateNotify when new values
    /// are ready.</summary>
    public class UpdateEvent : IRTDUpdateEvent
    {
        public volatile bool Pending;
        public Action Notified;
        public void UpdateNotify() { Pending = true; Notified?.Invoke(); }
    }

    private class Topic
    {
        public int Id; public string Symbol, Field, Initial, Value; public bool Connected;
    }

    private class Server
    {
        public IRtdServer Rtd; public UpdateEvent Callback;
        public List<Topic> Topics = new List<Topic>(); public bool Changed, Settled; public int Quiet;
    }

    /// <summary>rtd &lt;ProgId&gt; &lt;symbol&gt; &lt;field&gt; [&lt;symbol&gt; &lt;field&gt; ...]; a further
    /// ProgId in a symbol's place starts that server's cells too, as one workbook would.</summary>
    public static int Run(string[] args)
    {
        var servers = new List<Server>();
        int nextId = 0;
        for (int i = 1; i < args.Length;)
        {
            Type type = Program.FindType(args[i]);
            if (type != null && typeof(IRtdServer).IsAssignableFrom(type))
                servers.Add(new Server { Rtd = (IRtdServer)Activator.CreateInstance(type), Callback = new UpdateEvent { Notified = () => notified.Set() } });
            else if (servers.Count == 0 || i + 1 == args.Length)
            {
                Console.Error.WriteLine("usage: rtd <ProgId> <symbol> <field> [<symbol> <field> ...] (no RTD server " + args[i] + ")");
                return 1;
            }
            else
                servers.Last().Topics.Add(new Topic { Id = nextId++, Symbol = args[i++], Field = args[i] });
            i++;
        }
        foreach (Server s in servers)
        {
            if (s.Rtd.ServerStart(s.Callback) < 1)
            {
                // A start below 1 failed: as in Excel, its cells show #N/A and get no ConnectData.
                s.Topics.ForEach(t => t.Value = "#N/A");
                s.Settled = true;
                continue;
            }
            foreach (Topic t in s.Topics)
            {
                Array strings = new object[] { t.Symbol, t.Field };
                bool getNew = true;
                try
                {
                    t.Initial = t.Value = Text(s.Rtd.ConnectData(t.Id, ref strings, ref getNew));
                    t.Connected = true;
                }
                catch (Exception e)
                {
                    t.Value = "#N/A (" + e.Message + ")";
                }
            }
            s.Settled = !s.Topics.Any(t => t.Connected);
        }
        DateTime end = DateTime.Now + TimeOut;
        while (servers.Any(s => !s.Settled) && notified.WaitOne(end - DateTime.Now > TimeSpan.Zero ? end - DateTime.Now : TimeSpan.Zero))
            foreach (Server s in servers.Where(s => s.Callback.Pending))
            {
                s.Callback.Pending = false;
                int count = 0;
                Array data = s.Rtd.RefreshData(ref count);
                bool changed = false;
                for (int i = 0; i < count; i++)
                {
                    Topic t = s.Topics.FirstOrDefault(x => x.Id == (int)data.GetValue(0, i));
                    string value = Text(data.GetValue(1, i));
                    if (t == null || t.Value == value) continue;
                    t.Value = value;
                    changed = true;
                }
                // Settled once every cell left its first value, or three refreshes after a change brought
                // none (a first fetch may have held only some of the symbols).
                s.Changed |= changed;
                s.Quiet = changed ? 0 : s.Quiet + 1;
                s.Settled |= s.Topics.All(t => !t.Connected || t.Value != t.Initial) || (s.Changed && s.Quiet >= 3);
            }
        foreach (Server s in servers)
        {
            foreach (Topic t in s.Topics)
            {
                Console.WriteLine("{0} {1} {2}", t.Symbol, t.Field, t.Value);
                if (t.Connected)
                    s.Rtd.DisconnectData(t.Id);
            }
            s.Rtd.ServerTerminate();
        }
        return 0;
    }

    private static string Text(object value) => Convert.ToString(value, CultureInfo.InvariantCulture);
}
