// Stand-in for the two web applications that the workflows use, served in-process (no network)
// to the stand-in browser of Desktop.cs, chosen by the URL's host name: a host containing "acme"
// is ACME System 1, one containing "sha1" is SHA1 online; any other gives an empty page (the site
// does not open).
// - ACME System 1: users and work items come from AcmeSystem1.xml (next to this file, copied to
//   bin/); what the update page saves is kept in memory for the process and written to the console
//   as a server's log line (WIID, status, comment). Pages (by path):
//   /login (also / when logged out), /dashboard (also / when logged in), /work-items,
//   /work-items/<WIID> (details), /work-items/update/<WIID> (in window 'WI-Update', a popup: once
//   saved, Enter dismisses its confirmation and the window closes itself). Logged out,
//   every page is the log-in page. The session is shared by all windows, as a browser's cookie is,
//   and ends when the browser's last window closes.
// - SHA1 online: a form (textToHashId, submit) whose result page shows result-sha1, the SHA-1 of
//   the text in lower-case hex.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using System.Xml.Linq;

namespace StandIn
{
    internal static class WebApps
    {
        internal static Page Load(string url)
        {
            var uri = Uri.TryCreate(url ?? "", UriKind.Absolute, out var parsed) ? parsed : null;
            var host = uri?.Host ?? "";
            if (host.Contains("acme")) return AcmeSystem1.Load(uri);
            if (host.Contains("sha1")) return Sha1Online.Load(uri);
            return new Page(url, "Can't reach this page");
        }
    }

    /// <summary>A work item of ACME System 1, with what its update page stored.</summary>
    public sealed class WorkItem
    {
        public int WIID { get; internal set; }
        public string Description { get; internal set; }
        public string Type { get; internal set; }
        public string Status { get; internal set; }
        public string Date { get; internal set; }
        public string ClientID { get; internal set; }
        public string ClientName { get; internal set; }
        public string ClientCountry { get; internal set; }
        /// <summary>The last comment saved on the update page (null: none).</summary>
        public string Comment { get; internal set; }
    }

    /// <summary>The replacement of ACME System 1.</summary>
    public static class AcmeSystem1
    {
        public const string DataFile = "AcmeSystem1.xml";
        static List<WorkItem> workItems;
        static Dictionary<string, string> passwords;
        static string user;

        /// <summary>The work item as stored now (null: no such item).</summary>
        public static WorkItem WorkItem(int wiid)
        {
            Load();
            return workItems.FirstOrDefault(w => w.WIID == wiid);
        }

        /// <summary>Reloads the data file (forgetting every update) and logs out.</summary>
        public static void Reset()
        {
            workItems = null;
            LogOut();
        }

        internal static void LogOut() => user = null;

        static void Load()
        {
            if (workItems != null) return;
            var data = XDocument.Load(Path.Combine(Path.GetDirectoryName(typeof(AcmeSystem1).Assembly.Location), DataFile)).Root;
            passwords = data.Elements("User").ToDictionary(u => (string)u.Attribute("Email"), u => (string)u.Attribute("Password"), StringComparer.OrdinalIgnoreCase);
            workItems = data.Elements("WorkItem").Select(w => new WorkItem
            {
                WIID = (int)w.Attribute("WIID"),
                Description = (string)w.Attribute("Description"),
                Type = (string)w.Attribute("Type"),
                Status = (string)w.Attribute("Status"),
                Date = (string)w.Attribute("Date"),
                ClientID = (string)w.Attribute("ClientID"),
                ClientName = (string)w.Attribute("ClientName"),
                ClientCountry = (string)w.Attribute("ClientCountry"),
            }).ToList();
        }

        internal static Page Load(Uri uri)
        {
            Load();
            var site = uri.GetLeftPart(UriPartial.Authority);
            var path = uri.AbsolutePath.Trim('/').Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries);
            if (user == null) return LogIn(site, false);
            if (path.Length == 0 || path[0] == "dashboard") return Dashboard(site);
            if (path[0] == "work-items" && path.Length == 1) return List(site);
            if (path[0] == "work-items" && path.Length == 2 && Item(path[1]) is WorkItem details) return Details(site, details);
            if (path[0] == "work-items" && path.Length == 3 && path[1] == "update" && Item(path[2]) is WorkItem update) return Update(site, update);
            if (path[0] == "login") return Dashboard(site);
            return new Page(uri.ToString(), "ACME System 1 - Page Not Found", new Element { Tag = "H1", InnerText = "Page not found" });
        }

        static WorkItem Item(string wiid) => int.TryParse(wiid, out var id) ? workItems.FirstOrDefault(w => w.WIID == id) : null;

        static Element Link(string site, string text, string path) =>
            new Element { Tag = "A", InnerText = text, OnClick = () => Load(new Uri(site + path)) };

        static Page LogIn(string site, bool failed)
        {
            var email = new Element { Tag = "INPUT", Id = "email", Name = "email", Type = "email" };
            var password = new Element { Tag = "INPUT", Id = "password", Name = "password", Type = "password" };
            var submit = new Element { Tag = "BUTTON", Type = "submit", InnerText = "Login" };
            submit.OnClick = () =>
            {
                if (!passwords.TryGetValue(email.Value, out var expected) || expected != password.Value) return LogIn(site, true);
                user = email.Value;
                return Dashboard(site);
            };
            var elements = new List<Element> { Link(site, "ACME System 1", "/"), email, password, submit };
            if (failed) elements.Add(new Element { Tag = "DIV", InnerText = "Wrong email or password." });
            return new Page(site + "/login", "ACME System 1 - Log In", elements.ToArray());
        }

        static Element[] Menu(string site) => new[]
        {
            Link(site, "Dashboard", "/dashboard"),
            Link(site, "Work Items", "/work-items"),
            new Element { Tag = "A", InnerText = "Log Out", OnClick = () => { LogOut(); return LogIn(site, false); } },
        };

        static Page Dashboard(string site) =>
            new Page(site + "/dashboard", "ACME System 1 - Dashboard", Menu(site).Concat(new[]
            {
                new Element { Tag = "H1", InnerText = "Dashboard" },
                new Element { Tag = "BUTTON", InnerText = "Work Items", OnClick = () => List(site) },
            }).ToArray());

        static Page List(string site)
        {
            var rows = workItems.Select(w => string.Join("\t", w.WIID, w.Description, w.Type, w.Status, w.Date));
            var table = new Element { Tag = "TABLE", InnerText = string.Join(Environment.NewLine, new[] { "WIID\tDescription\tType\tStatus\tDate" }.Concat(rows)) };
            var links = workItems.Select(w => Link(site, w.WIID.ToString(), "/work-items/" + w.WIID));
            return new Page(site + "/work-items", "ACME System 1 - Work Items", Menu(site).Concat(new[] { new Element { Tag = "H1", InnerText = "Work Items" }, table }).Concat(links).ToArray());
        }

        static Page Details(string site, WorkItem item) =>
            new Page(site + "/work-items/" + item.WIID, "ACME System 1 - Work Item Details", Menu(site).Concat(new[]
            {
                new Element { Tag = "H1", InnerText = "Work Item Details" },
                new Element { Tag = "DIV", InnerText = string.Join(Environment.NewLine, "WIID: " + item.WIID, "Description: " + item.Description, "Type: " + item.Type, "Status: " + item.Status, "Date: " + item.Date) },
                new Element { Tag = "DIV", InnerText = string.Join(Environment.NewLine, "Client ID: " + item.ClientID, "Client Name: " + item.ClientName, "Client Country: " + item.ClientCountry) },
            }).ToArray());

        static readonly string[] Statuses = { "---", "Open", "Rejected", "Completed" };

        /// <summary>The update page: newComment, the status drop-down (first BUTTON), buttonUpdate; it names its window WI-Update and closes it on Enter after a save.</summary>
        static Page Update(string site, WorkItem item)
        {
            var saved = false;
            var comment = new Element { Tag = "TEXTAREA", Id = "newComment", Name = "newComment" };
            var status = new Element { Tag = "BUTTON", Type = "button", InnerText = Statuses[0], Value = Statuses[0], Options = Statuses };
            var message = new Element { Tag = "DIV" };
            var update = new Element { Tag = "BUTTON", Id = "buttonUpdate", Type = "submit", InnerText = "Update Work Item" };
            update.OnClick = () =>
            {
                if (comment.Value != "") item.Comment = comment.Value;
                if (status.Value != Statuses[0]) item.Status = status.Value;
                message.InnerText = "Work item " + item.WIID + " updated.";
                Console.WriteLine("ACME System 1 saved work item " + item.WIID + ": status " + item.Status + ", comment " + item.Comment);
                saved = true;
                return null;
            };
            var info = new Element { Tag = "DIV", InnerText = "WIID: " + item.WIID + Environment.NewLine + "Status: " + item.Status };
            return new Page(site + "/work-items/update/" + item.WIID, "ACME System 1", new Element { Tag = "H1", InnerText = "Update Work Item" }, info, comment, status, update, message)
            {
                WindowName = "WI-Update",
                ClosesOnKey = key => saved && string.Equals(key, "enter", StringComparison.OrdinalIgnoreCase)
            };
        }
    }

    /// <summary>The replacement of SHA1 online.</summary>
    internal static class Sha1Online
    {
        internal static Page Load(Uri uri) => Form(uri.GetLeftPart(UriPartial.Authority) + "/", null);

        /// <summary>The form; after a submit it also shows the result.</summary>
        static Page Form(string url, string hashed)
        {
            var text = new Element { Tag = "INPUT", Id = "textToHashId", Name = "textToHash", Type = "text" };
            var submit = new Element { Tag = "INPUT", Type = "submit", Value = "hash" };
            submit.OnClick = () => Form(url, text.Value);
            var elements = new List<Element> { new Element { Tag = "H1", InnerText = "SHA1 online" }, text, submit };
            if (hashed != null) elements.Add(new Element { Tag = "SPAN", Id = "result-sha1", InnerText = Hash(hashed) });
            return new Page(url, "SHA1 online", elements.ToArray());
        }

        static string Hash(string text)
        {
            using (var sha1 = SHA1.Create())
                return string.Concat(sha1.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(b => b.ToString("x2")));
        }
    }
}
