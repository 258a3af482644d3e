// Stand-in for Microsoft Word: it loads the add-in as Word does and does Word's part, no more.
// It opens a text file as the document, creates the add-in from its ProgId, shows its ribbon and
// presses the controls named on the command line, calling every callback by name as Word does
// through IDispatch.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Xml.Linq;
using Extensibility;
using Microsoft.Office.Core;
using Microsoft.Office.Interop.Word;

namespace Word
{
    internal class RibbonControl : IRibbonControl
    {
        public RibbonControl(XElement element)
        {
            Id = (string)element.Attribute("id");
            Tag = (string)element.Attribute("tag");
        }

        public string Id { get; private set; }
        /// <summary>
        /// Context gives null in this stub, unlike Word, which passes the window the control sits
        /// in, so a callback that reads Context sees nothing here.
        /// </summary>
        public object Context { get { return null; } }
        public string Tag { get; private set; }
    }

    internal class RibbonUI : IRibbonUI
    {
        // The ribbon asks the add-in's callbacks again every time it is shown, so nothing is kept to invalidate.
        public void Invalidate() { }
        /// <summary>
        /// This does nothing here, while in Word it makes the ribbon ask the named control's
        /// callbacks again. Each Ribbon or Print call in this stub asks them afresh anyway.
        /// </summary>
        public void InvalidateControl(string ControlID) { }
    }

    internal static class Program
    {
        private const string ProgId = "APAComments3.ConnectAPA39";
        private static object _addIn;
        private static XElement _customUI;

        private static int Main(string[] args)
        {
            if (args.Length == 0)
            {
                Console.Error.WriteLine("usage: mono Word.exe <paper.txt> [--select \"<phrase>\"] [control-id ...]");
                return 2;
            }
            var text = File.ReadAllText(args[0]);
            var word = new Application(text);
            var controlIds = new List<string>();
            for (var i = 1; i < args.Length; i++)
            {
                if (args[i] != "--select")
                {
                    controlIds.Add(args[i]);
                    continue;
                }
                var phrase = args[++i];
                var start = text.IndexOf(phrase, StringComparison.Ordinal);
                if (start < 0) Console.WriteLine("\"{0}\" is not in the paper; the caret stands at the start.", phrase);
                else word.Selection.SetRange(start, start + phrase.Length);
            }

            _addIn = CreateObject(ProgId);
            var extensibility = (IDTExtensibility2)_addIn;
            Array custom = new object[0];
            extensibility.OnConnection(word, ext_ConnectMode.ext_cm_Startup, null, ref custom);
            extensibility.OnStartupComplete(ref custom);

            _customUI = XElement.Parse(((IRibbonExtensibility)_addIn).GetCustomUI("Microsoft.Word.Document"));
            Call((string)_customUI.Attribute("onLoad"), new RibbonUI());
            foreach (var image in _customUI.Descendants().Attributes("image"))
            {
                Call((string)_customUI.Attribute("loadImage"), image.Value);
            }

            if (controlIds.Count == 0) Print(Ribbon().Descendants(_customUI.Name.Namespace + "tabs").Single(), 0);
            foreach (var id in controlIds) Press(id);

            Console.WriteLine("--- The paper ---");
            Console.WriteLine(word.ActiveDocument.Content.Text);
            Console.WriteLine("--- Comments ---");
            foreach (Comment comment in word.ActiveDocument.Comments)
            {
                Console.WriteLine("On \"{0}\": {1}", comment.Scope.Text, comment.Range.Text);
            }

            extensibility.OnBeginShutdown(ref custom);
            extensibility.OnDisconnection(ext_DisconnectMode.ext_dm_HostShutdown, ref custom);
            return 0;
        }

        /// <summary>What COM does with a ProgId: finds the class that carries it among the assemblies beside this program.</summary>
        private static object CreateObject(string progId)
        {
            var folder = AppDomain.CurrentDomain.BaseDirectory;
            var type = Directory.GetFiles(folder, "*.dll").Concat(Directory.GetFiles(folder, "*.exe"))
                .SelectMany(file => Assembly.LoadFrom(file).GetTypes())
                .First(t => t.GetCustomAttributes(typeof(ProgIdAttribute), false).Cast<ProgIdAttribute>().Any(a => a.Value == progId));
            return Activator.CreateInstance(type);
        }

        private static object Call(string callback, params object[] args)
        {
            // GetMethod looks the callback up by exact, case-sensitive name, unlike Word's
            // IDispatch lookup, which ignores case. A callback whose case differs from the XML
            // therefore fails here but works in Word.
            return _addIn.GetType().GetMethod(callback).Invoke(_addIn, args);
        }

        private static object Callback(XElement element, string attribute)
        {
            var callback = (string)element.Attribute(attribute);
            return callback == null ? null : Call(callback, new RibbonControl(element));
        }

        private static bool Visible(XElement element)
        {
            return (string)element.Attribute("visible") != "false" && (bool)(Callback(element, "getVisible") ?? true);
        }

        private static bool Enabled(XElement element)
        {
            return (string)element.Attribute("enabled") != "false" && (bool)(Callback(element, "getEnabled") ?? true);
        }

        /// <summary>" [hidden]" and " [disabled]" where the control's callbacks or attributes say so.</summary>
        private static string Marks(XElement element)
        {
            return (Visible(element) ? "" : " [hidden]") + (Enabled(element) ? "" : " [disabled]");
        }

        /// <summary>The ribbon as it stands now, each visible dynamic menu filled through its getContent callback.</summary>
        private static XElement Ribbon()
        {
            var ribbon = new XElement(_customUI);
            var menus = new Queue<XElement>(ribbon.Descendants(_customUI.Name.Namespace + "dynamicMenu"));
            while (menus.Count > 0)
            {
                var menu = menus.Dequeue();
                var content = Visible(menu) ? (string)Callback(menu, "getContent") : null;
                if (string.IsNullOrEmpty(content)) continue;
                menu.Add(XElement.Parse(content).Elements());
                foreach (var item in menu.Elements(menu.Name)) menus.Enqueue(item);
            }
            return ribbon;
        }

        private static void Print(XElement element, int depth)
        {
            foreach (var control in element.Elements())
            {
                var label = (string)control.Attribute("label") ?? (string)Callback(control, "getLabel");
                Console.WriteLine("{0}{1} {2}{3}{4}", new string(' ', depth * 2), control.Name.LocalName, control.Attribute("id")?.Value,
                    string.IsNullOrEmpty(label) ? "" : ": " + label, Marks(control));
                Print(control, depth + 1);
            }
        }

        /// <summary>Presses a control as a user would: only where it and all that hold it are shown and enabled.</summary>
        private static void Press(string id)
        {
            var control = Ribbon().Descendants().FirstOrDefault(e => (string)e.Attribute("id") == id);
            if (control == null)
            {
                Console.WriteLine("{0}: no such control", id);
                return;
            }
            foreach (var holder in control.AncestorsAndSelf().Where(e => e.Attribute("id") != null))
            {
                var marks = Marks(holder);
                if (marks.Length > 0)
                {
                    Console.WriteLine("{0}: not pressed, {1} is{2}", id, holder.Attribute("id").Value, marks);
                    return;
                }
            }
            try
            {
                Callback(control, "onAction");
                Console.WriteLine("{0}: pressed", id);
            }
            catch (TargetInvocationException e)
            {
                Console.WriteLine("{0}: the add-in reported an error: {1}: {2}", id, e.InnerException.GetType().Name, e.InnerException.Message);
            }
        }
    }
}
