/*
 * Tests the System1 and SHA1 workflows on their own and joined through InitAllApplications and
 * Process, reading results back through AcmeSystem1. The constructor and Dispose reset the desktop
 * and the work items, so each test sees the unchanged data and no windows. InitAllApplications is
 * run with a small config holding only the two URLs.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using StandIn;
using UiPath.Core;
using Xunit;

/// <summary>The System1 workflows, joined in InitAllApplications and Process, against the stand-in ACME System 1 and SHA1 online.</summary>
public class System1WorkflowTests : IDisposable
{
    static readonly Dictionary<string, object> Config = new Dictionary<string, object>
    {
        ["System1URL"] = "https://acme-system1.example",
        ["SHA1URL"] = "https://sha1-online.example",
    };

    /// <summary>Every work item of stubs/UiPath/AcmeSystem1.xml; the first four are the open WI5 ones.</summary>
    static readonly int[] WorkItems = { 402518, 402519, 402522, 402530, 402520, 402524, 402521, 402525, 402527 };

    public System1WorkflowTests() => Reset();

    public void Dispose() => Reset();

    static void Reset()
    {
        Desktop.Reset();
        AcmeSystem1.Reset();
    }

    static IDictionary<string, object> InitAllApplications() => Robot.Run(@"Framework\InitAllApplications.xaml", ("in_Config", Config));

    /// <summary>
    /// Status and comment together as a tuple, so dictionaries of these compare by value in
    /// Assert.Equal.
    /// </summary>
    static (string, string) State(int wiid) => (AcmeSystem1.WorkItem(wiid).Status, AcmeSystem1.WorkItem(wiid).Comment);

    [Fact]
    public void InitAllApplicationsHandsOutTheOpenWI5RowsAndBothBrowsers()
    {
        var outputs = InitAllApplications();

        var rows = (DataRow[])outputs["out_WIList"];
        // Ids are compared as strings after an ordinal sort; the first four ids in WorkItems are
        // already ascending, so the row order the workflow returns does not matter.
        Assert.Equal(WorkItems.Take(4).Select(id => id.ToString()), rows.Select(r => (string)r["WIID"]).OrderBy(id => id, StringComparer.Ordinal));
        Assert.Equal("ACME System 1 - Work Items", ((Browser)outputs["out_AcmeBrowser"]).Window.Title);
        Assert.Equal("SHA1 online", ((Browser)outputs["out_SHABrowser"]).Window.Title);
    }

    [Fact]
    public void ProcessCompletesItsWorkItemWithTheHashOfTheClientAndLeavesTheOthers()
    {
        var init = InitAllApplications();
        var row = ((DataRow[])init["out_WIList"])[0];
        var wiid = int.Parse((string)row["WIID"]);
        // Snapshot of every other item before Process runs, so the final comparison shows only the
        // processed item changed.
        var others = WorkItems.Where(id => id != wiid).ToDictionary(id => id, State);

        // in_WIID must match the row's WIID; both browsers opened by InitAllApplications are
        // passed on to Process.
        Robot.Run(@"Framework\Process.xaml", ("in_TransactionItem", row), ("in_Config", Config), ("in_WIID", wiid),
            ("in_AcmeBrowser", init["out_AcmeBrowser"]), ("in_SHABrowser", init["out_SHABrowser"]));

        var item = AcmeSystem1.WorkItem(wiid);
        using (var sha1 = SHA1.Create())
        {
            // Same text shape Main hashes: ID, name and country, each followed by a hyphen.
            var text = item.ClientID + "-" + item.ClientName + "-" + item.ClientCountry + "-";
            Assert.Equal(string.Concat(sha1.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(b => b.ToString("x2"))), item.Comment);
        }
        Assert.Equal("Completed", item.Status);
        Assert.Equal(others, others.Keys.ToDictionary(id => id, State));
    }

    [Fact]
    public void TwoUpdatesInARowStoreEachCommentOnItsOwnWorkItem()
    {
        var browser = Robot.Run(@"System1\System1_Login.xaml", ("in_System1URL", Config["System1URL"]))["out_AcmeBrowser"];
        // io_AcmeBrowser is read back and fed into the next call, so both updates go through the
        // one logged-in browser; the asserts show the second update did not overwrite the first
        // item.
        foreach (var (wiid, comment) in new[] { (402518, "first comment"), (402522, "second comment") })
            browser = Robot.Run(@"System1\System1_UpdateWorkItem.xaml",
                ("in_WIID", wiid), ("in_Comment", comment), ("in_Status", "Completed"), ("io_AcmeBrowser", browser))["io_AcmeBrowser"];

        Assert.Equal("first comment", AcmeSystem1.WorkItem(402518).Comment);
        Assert.Equal("second comment", AcmeSystem1.WorkItem(402522).Comment);
    }
}
