// Stand-in for the Windows desktop and the Edge browser that the UI activities drive. There is no
// renderer: a window has a process name (msedge.exe), a window class, an html window name and a
// page; a page has a URL, a title and a list of elements (tag, id, type, name, innertext, value).
// Pages come from the in-process web applications of WebApps.cs, chosen by the URL's host name.
// Selectors: the first <html …/> or <wnd …/> part picks the window (further <wnd …/> parts name
// child windows of the browser frame, which are not modelled); a <webctrl …/> part picks the first
// element of the page whose attributes fit. '*' and '?' are wildcards; values ignore case.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using UiPath.Core;

namespace StandIn
{
    /// <summary>An element of a page.</summary>
    public sealed class Element
    {
        public string Tag { get; set; } = "";
        public string Id { get; set; } = "";
        public string Type { get; set; } = "";
        public string Name { get; set; } = "";
        public string InnerText { get; set; } = "";
        public string Value { get; set; } = "";
        /// <summary>The items of a drop-down (what SelectItem chooses from); null: not a drop-down.</summary>
        public IList<string> Options { get; set; }
        /// <summary>What a click does: the page to show next in the window, or null to stay.</summary>
        internal Func<Page> OnClick { get; set; }

        internal string Attribute(string name)
        {
            switch (name)
            {
                case "tag": return Tag;
                case "id": return Id;
                case "type": return Type;
                case "name": return Name;
                case "innertext": return InnerText;
                default: return null;
            }
        }
    }

    /// <summary>A loaded page: URL, title, elements in document order and, if it sets one, its window name.</summary>
    public sealed class Page
    {
        public Page(string url, string title, params Element[] elements)
        {
            Url = url;
            Title = title;
            Elements = elements.ToList();
        }

        public string Url { get; }
        public string Title { get; }
        public IList<Element> Elements { get; }
        internal string WindowName { get; set; }
        /// <summary>Whether a key (SendHotkey) closes the window that shows the page (null: no key does).</summary>
        internal Func<string, bool> ClosesOnKey { get; set; }
    }

    /// <summary>A browser window (one tab) with its page and its back history.</summary>
    public sealed class Window
    {
        readonly Stack<Page> history = new Stack<Page>();

        internal Window(int number, Page page)
        {
            Number = number;
            Show(page);
        }

        public int Number { get; }
        public string App => "msedge.exe";
        public string Class => "Chrome_WidgetWin_1";
        public string Title => Page.Title;
        public string HtmlWindowName { get; private set; } = "";
        public Page Page { get; private set; }
        public bool Maximized { get; internal set; }
        public bool Closed { get; internal set; }

        void Show(Page page)
        {
            Page = page;
            if (page.WindowName != null) HtmlWindowName = page.WindowName;
        }

        internal void Navigate(Page page)
        {
            history.Push(Page);
            Show(page);
        }

        internal void GoBack()
        {
            if (history.Count > 0) Show(history.Pop());
        }

        internal string Attribute(string name)
        {
            switch (name)
            {
                case "app": return App;
                case "cls": return Class;
                case "title": return Title;
                case "htmlwindowname": return HtmlWindowName;
                default: return null;
            }
        }

        public override string ToString() => App + " window " + Number + " '" + Title + "'" + (Closed ? " (closed)" : "");
    }

    /// <summary>The open windows, front (active) first, and the windows of the running UI scopes.</summary>
    public static class Desktop
    {
        static readonly List<Window> windows = new List<Window>();
        static int opened;
        [ThreadStatic] static Stack<Window> scopes;

        public static IReadOnlyList<Window> Windows => windows.ToList();
        internal static Window Active => windows.FirstOrDefault();

        /// <summary>Opens the URL in a new window in front.</summary>
        internal static Window Open(string url)
        {
            var window = new Window(++opened, WebApps.Load(url));
            windows.Insert(0, window);
            return window;
        }

        internal static void Activate(Window window)
        {
            CheckOpen(window);
            windows.Remove(window);
            windows.Insert(0, window);
        }

        public static void Close(Window window)
        {
            windows.Remove(window);
            window.Closed = true;
            if (windows.Count == 0) AcmeSystem1.LogOut();
        }

        /// <summary>Closes every window (tests start from an empty desktop).</summary>
        public static void Reset()
        {
            foreach (var window in windows.ToList()) Close(window);
        }

        internal static void CheckOpen(Window window)
        {
            if (window == null) throw new InvalidOperationException("No browser window is given.");
            if (window.Closed) throw new InvalidOperationException("The browser " + window + " is not available any more.");
        }

        /// <summary>Runs the body with the window as the scope that partial selectors search.</summary>
        internal static void InScope(Window window, Action body)
        {
            Activate(window);
            (scopes ?? (scopes = new Stack<Window>())).Push(window);
            try { body(); }
            finally { scopes.Pop(); }
        }

        /// <summary>The window of the innermost running scope.</summary>
        internal static Window Scope => scopes != null && scopes.Count > 0 ? scopes.Peek() : null;

        /// <summary>The window that the selector's window part names (null: none fits), or the scope's window.</summary>
        internal static Window FindWindow(string selector)
        {
            var part = Selector.Parse(selector).FirstOrDefault(p => p.Tag == "html" || p.Tag == "wnd");
            if (part == null)
            {
                if (Scope == null) throw new InvalidOperationException("The partial selector " + selector + " is used outside a browser or window scope.");
                CheckOpen(Scope);
                return Scope;
            }
            var candidates = Scope != null && !Scope.Closed ? new[] { Scope }.Concat(windows) : windows;
            return candidates.FirstOrDefault(w => part.Fits(w.Attribute));
        }

        /// <summary>The element that the selector names (null: none there).</summary>
        internal static Element FindElement(string selector)
        {
            var window = FindWindow(selector);
            if (window == null) return null;
            var parts = Selector.Parse(selector).Where(p => p.Tag == "webctrl").ToList();
            if (parts.Count != 1) throw new NotSupportedException("The stand-in finds an element by exactly one <webctrl …/> part: " + selector);
            return window.Page.Elements.FirstOrDefault(e => parts[0].Fits(e.Attribute));
        }

        /// <summary>As FindElement, but a missing element is an error naming the selector.</summary>
        internal static Element GetElement(string selector) =>
            FindElement(selector) ?? throw NotFound(selector);

        /// <summary>As FindWindow, but a missing window is an error naming the selector.</summary>
        internal static Window GetWindow(string selector) =>
            FindWindow(selector) ?? throw NotFound(selector);

        static Exception NotFound(string selector) =>
            new SelectorNotFoundException("Cannot find the UI element corresponding to this selector: " + selector);

        /// <summary>Clicks the element in the window that holds it; the window shows the page the click leads to.</summary>
        internal static void Click(Element element)
        {
            var window = windows.First(w => w.Page.Elements.Contains(element));
            var next = element.OnClick?.Invoke();
            if (next != null) window.Navigate(next);
        }
    }

    /// <summary>One part of a selector: <c>&lt;tag attr='value' … /&gt;</c>.</summary>
    internal sealed class Selector
    {
        static readonly Regex PartPattern = new Regex(@"<(\w+)((?:\s+\w+='[^']*')*)\s*/>");
        static readonly Regex AttributePattern = new Regex(@"(\w+)='([^']*)'");

        public string Tag;
        public List<KeyValuePair<string, string>> Attributes = new List<KeyValuePair<string, string>>();

        public static List<Selector> Parse(string selector)
        {
            var parts = PartPattern.Matches(selector ?? "").Cast<Match>().Select(m => new Selector
            {
                Tag = m.Groups[1].Value,
                Attributes = AttributePattern.Matches(m.Groups[2].Value).Cast<Match>()
                    .Select(a => new KeyValuePair<string, string>(a.Groups[1].Value, a.Groups[2].Value)).ToList()
            }).ToList();
            if (parts.Count == 0) throw new ArgumentException("Not a selector: '" + selector + "'.");
            return parts;
        }

        /// <summary>Whether every attribute fits; an attribute that the target does not have fits nothing.</summary>
        public bool Fits(Func<string, string> attribute) =>
            Attributes.All(a => attribute(a.Key) is string value && Wildcard(a.Value).IsMatch(value));

        static Regex Wildcard(string pattern) =>
            new Regex("^" + Regex.Escape(pattern).Replace(@"\*", ".*").Replace(@"\?", ".") + "$", RegexOptions.IgnoreCase | RegexOptions.Singleline);
    }
}
