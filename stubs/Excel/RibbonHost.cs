// Plain stand-in for Excel (the host program): the add-in and ribbon commands. It creates the add-in
// module by its ProgId and connects it (OnConnection with this Application), lists the ribbon,
// clicks its controls, types into its edit box, raises the Excel events and prints the active
// cell's formula. Dialogs a click opens run here until they are closed.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using AddinExpress.MSO;
using Microsoft.Office.Interop.Excel;

public static class RibbonHost
{
    /// <summary>The Application of the last Start.</summary>
    public static Application App { get; private set; }

    /// <summary>Creates the add-in module whose ProgId (or full name) is progId and connects it to
    /// a new Application, as Excel does after startup.</summary>
    public static object Start(string progId = "PribeNor.AddinModule")
    {
        AppDomain.CurrentDomain.AssemblyResolve -= BesideLoaded;
        AppDomain.CurrentDomain.AssemblyResolve += BesideLoaded;
        Type type = Program.FindType(progId) ?? throw new ArgumentException("No add-in with ProgId " + progId);
        App = new Application();
        var module = (ADXAddinModule)Activator.CreateInstance(type);
        Array custom = new object[0];
        ((Extensibility.IDTExtensibility2)module).OnConnection(App, Extensibility.ext_ConnectMode.ext_cm_AfterStartup, null, ref custom);
        return module;
    }

    /// <summary>An add-in's own dependencies (e.g. the resource reader its resources name) are
    /// found beside it, as Excel finds them beside an add-in loaded from another folder.</summary>
    private static Assembly BesideLoaded(object sender, ResolveEventArgs e)
    {
        string file = new AssemblyName(e.Name).Name + ".dll";
        foreach (Assembly a in AppDomain.CurrentDomain.GetAssemblies())
        {
            string path = a.IsDynamic || a.Location == "" ? null : Path.Combine(Path.GetDirectoryName(a.Location), file);
            if (path != null && File.Exists(path))
                return Assembly.LoadFrom(path);
        }
        return null;
    }

    /// <summary>Clicks a control named by its field name ("AdxRibbonButton340") or its caption
    /// path ("Tab/Group/Menu/Button"): a check box toggles first, a dialog box launcher acts.</summary>
    public static void Click(object module, string pathOrFieldName)
    {
        Component control = Find(module, pathOrFieldName);
        switch (control)
        {
            case ADXRibbonButton button: button.PerformClick(); break;
            case ADXRibbonCheckBox box: box.PerformClick(); break;
            case ADXRibbonDialogBoxLauncher launcher: launcher.PerformAction(); break;
            default: throw new ArgumentException(pathOrFieldName + " is not clickable");
        }
    }

    /// <summary>Types text into the ribbon's edit box (OnChange follows).</summary>
    public static void TypeText(object module, string text)
    {
        Members(module).Select(m => m.Value).OfType<ADXRibbonEditBox>().First().PerformChange(text);
    }

    /// <summary>Raises an Excel event ("NewWorkbook", "WorkbookOpen", "SheetActivate").</summary>
    public static void RaiseEvent(object module, string name)
    {
        Members(module).Select(m => m.Value).OfType<ADXExcelAppEvents>().First().PerformEvent(name, App);
    }

    /// <summary>addin &lt;ProgId&gt; then commands in order: list | click &lt;path&gt; |
    /// type &lt;text&gt; | event &lt;name&gt; | print | signin.</summary>
    public static int Run(string[] args)
    {
        if (args.Length < 2 || args[0] != "addin")
        {
            Console.Error.WriteLine("usage: Excel.exe [--load <dll>]... addin <ProgId> [list | click <path> | type <text> | event <name> | print | signin]...");
            return 2;
        }
        object module = Start(args[1]);
        for (int i = 2; i < args.Length; i++)
        {
            string command = args[i];
            string arg = command == "list" || command == "print" || command == "signin" ? null
                : i + 1 < args.Length ? args[++i] : throw new ArgumentException(command + " needs an argument");
            switch (command)
            {
                case "list": List(module); break;
                case "click": Click(module, arg); break;
                case "type": TypeText(module, arg); break;
                case "event": RaiseEvent(module, arg); break;
                case "print": Console.WriteLine(App.ActiveCell.Formula); break;
                case "signin": SignIn(); break;
                default: Console.Error.WriteLine("unknown command " + command); return 2;
            }
            while (System.Windows.Forms.Application.OpenForms.Count > 0)
            {
                System.Windows.Forms.Application.DoEvents();
                Thread.Sleep(10);
            }
        }
        return 0;
    }

    /// <summary>Starts the quote RTD server in this process, as Excel does for a workbook's first
    /// real-time cell: its ServerStart opens the sign-in dialog.</summary>
    private static void SignIn()
    {
        ((IRtdServer)Activator.CreateInstance(Program.FindType("MelmeTor.RtdServer"))).ServerStart(new RtdHost.UpdateEvent());
    }

    private static void List(object module)
    {
        Dictionary<Component, string> names = Members(module).ToDictionary(m => m.Value, m => m.Key);
        foreach (ADXRibbonTab tab in names.Keys.OfType<ADXRibbonTab>())
            List(tab, 0, names);
    }

    private static void List(ADXRibbonControl control, int depth, Dictionary<Component, string> names)
    {
        Console.WriteLine(new string(' ', 2 * depth) + control.Caption + "  [" + names[control] + "]");
        foreach (ADXRibbonControl child in Children(control))
            List(child, depth + 1, names);
    }

    private static IEnumerable<ADXRibbonControl> Children(ADXRibbonControl control)
    {
        switch (control)
        {
            case ADXRibbonTab tab: return tab.Controls;
            case ADXRibbonGroup group: return group.Controls;
            case ADXRibbonMenu menu: return menu.Controls;
            default: return Enumerable.Empty<ADXRibbonControl>();
        }
    }

    private static Component Find(object module, string pathOrFieldName)
    {
        var members = Members(module);
        if (members.TryGetValue(pathOrFieldName, out Component byName))
            return byName;
        foreach (ADXRibbonTab tab in members.Values.OfType<ADXRibbonTab>())
        {
            ADXRibbonControl found = FindPath(new[] { tab }, pathOrFieldName);
            if (found != null)
                return found;
        }
        throw new ArgumentException("No control " + pathOrFieldName);
    }

    // A caption may itself hold '/', so the path is matched caption by caption from its start.
    private static ADXRibbonControl FindPath(IEnumerable<ADXRibbonControl> controls, string path)
    {
        foreach (ADXRibbonControl control in controls)
        {
            string caption = (control.Caption ?? "").Trim();
            if (path.Trim() == caption)
                return control;
            if (path.StartsWith(caption + "/"))
            {
                ADXRibbonControl found = FindPath(Children(control), path.Substring(caption.Length + 1));
                if (found != null)
                    return found;
            }
        }
        return null;
    }

    /// <summary>The module's components by field name (a WithEvents field's backing field is
    /// "_Name").</summary>
    private static Dictionary<string, Component> Members(object module)
    {
        var members = new Dictionary<string, Component>();
        for (Type t = module.GetType(); t != null; t = t.BaseType)
            foreach (FieldInfo field in t.GetFields(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly))
                if (typeof(Component).IsAssignableFrom(field.FieldType) && field.GetValue(module) is Component value)
                    members[field.Name.TrimStart('_')] = value;
        return members;
    }
}
