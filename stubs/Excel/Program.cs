// Plain stand-in for Excel (the host program): the command line that loads the add-in and RTD
// server assemblies and hands the command to RibbonHost (add-in, ribbon) or RtdHost (rtd).
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;

public static class Program
{
    [STAThread]
    public static int Main(string[] args)
    {
        var rest = new List<string>(args);
        while (rest.Count > 1 && rest[0] == "--load")
        {
            Assembly.LoadFrom(rest[1]);
            rest.RemoveRange(0, 2);
        }
        string dir = Path.GetDirectoryName(typeof(Program).Assembly.Location);
        foreach (string dll in Directory.GetFiles(dir, "*.dll"))
        {
            try { Assembly.LoadFrom(dll); } catch (Exception) { }
        }
        return rest.Count > 0 && rest[0] == "rtd" ? RtdHost.Run(rest.ToArray()) : RibbonHost.Run(rest.ToArray());
    }

    private static Dictionary<string, Type> types;
    private static int assemblies;

    /// <summary>The class Excel would create for a ProgId (Mono has no COM activation): the one
    /// whose ProgIdAttribute, or else full name, matches among the loaded assemblies.</summary>
    public static Type FindType(string progId)
    {
        Assembly[] loaded = AppDomain.CurrentDomain.GetAssemblies();
        if (types == null || loaded.Length != assemblies)
        {
            var all = loaded.SelectMany(a =>
            {
                try { return a.GetTypes(); }
                catch (ReflectionTypeLoadException e) { return e.Types.Where(t => t != null).ToArray(); }
            }).ToList();
            types = new Dictionary<string, Type>();
            foreach (Type t in all) if (t.FullName != null) types[t.FullName] = t;
            foreach (Type t in all) if (ProgIdOf(t) != null) types[ProgIdOf(t)] = t;
            assemblies = loaded.Length;
        }
        return types.TryGetValue(progId, out Type type) ? type : null;
    }

    private static string ProgIdOf(Type t)
    {
        try { return t.GetCustomAttribute<ProgIdAttribute>()?.Value; }
        catch (Exception) { return null; }
    }
}
