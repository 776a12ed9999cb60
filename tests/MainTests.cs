/*
 * Runs Main.xaml end to end and checks its effect on the work items held by AcmeSystem1, on the
 * console log and on the Desktop window list. The constructor and Dispose both reset the desktop,
 * the work items and the assets variable, so each test starts from the data file with no windows
 * open. Expected hashes are computed here, independent of the workflow.
 */
using System;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using System.Xml.Linq;
using StandIn;
using UiPath.Core.Activities;
using Xunit;

/// <summary>Main.xaml, the start of the process, run against the stand-ins.</summary>
public class MainTests : IDisposable
{
    public MainTests() => Reset();

    public void Dispose() => Reset();

    static void Reset()
    {
        Desktop.Reset();
        AcmeSystem1.Reset();
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, null);
    }

    /// <summary>
    /// SHA1 over the UTF-8 bytes, each byte as two lowercase hex digits, giving 40 characters to
    /// match the stored comment.
    /// </summary>
    static string Sha1(string text)
    {
        using (var sha1 = SHA1.Create())
            return string.Concat(sha1.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(b => b.ToString("x2")));
    }

    [Fact]
    public void MainCompletesEveryOpenWi5WorkItemWithItsClientHash()
    {
        var log = Robot.Log(() => Robot.Run("Main.xaml"));

        // Expected values come from the data file itself, not from AcmeSystem1, so items are
        // compared against their starting state rather than against what the run wrote.
        var items = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, AcmeSystem1.DataFile)).Root.Elements("WorkItem").ToList();
        // Guards against a data file with no open WI5 item, in which case the loop below would
        // check no completion at all.
        Assert.Contains(items, i => (string)i.Attribute("Type") == "WI5" && (string)i.Attribute("Status") == "Open");
        foreach (var item in items)
        {
            var stored = AcmeSystem1.WorkItem((int)item.Attribute("WIID"));
            if ((string)item.Attribute("Type") == "WI5" && (string)item.Attribute("Status") == "Open")
            {
                Assert.Equal("Completed", stored.Status);
                // The hashed text is ClientID, ClientName and ClientCountry, each followed by a
                // hyphen, the last one included.
                Assert.Equal(Sha1(item.Attribute("ClientID").Value + "-" + item.Attribute("ClientName").Value + "-" + item.Attribute("ClientCountry").Value + "-"), stored.Comment);
            }
            else
            {
                // Every item that is not open WI5 must keep its original status and carry no
                // comment.
                Assert.Equal((string)item.Attribute("Status"), stored.Status);
                Assert.Null(stored.Comment);
            }
        }
        Assert.Contains("Process finished due to no more transaction data", log);
        Assert.Empty(Desktop.Windows);
    }

    [Fact]
    public void MainAskedToStopTakesNoTransactionAndClosesUp()
    {
        // StopRequested is a static flag read during the run; finally sets it back so later tests
        // are not stopped.
        ShouldStop.StopRequested = true;
        try
        {
            var log = Robot.Log(() => Robot.Run("Main.xaml"));
            Assert.Contains("Stop process requested.", log);
            // No "Started Process" line shows the stop was seen before any transaction began.
            Assert.DoesNotContain("Started Process", log);
            Assert.Empty(Desktop.Windows);
        }
        finally { ShouldStop.StopRequested = false; }
    }

    [Fact]
    public void MainWithAWrongCredentialClosesUpAndEndsFaulted()
    {
        var assets = Path.GetTempFileName();
        // The credential carries a wrong password so login fails during initialization; the
        // variable itself is cleared by Dispose, the finally only deletes the file.
        File.WriteAllText(assets, "<Assets><Asset Name='ExceptionMailTo' Value='exceptions@mail.example' />"
            + "<Credential Name='AcmeCredential' Username='robot.user@mail.example' Password='wrong' /></Assets>");
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, assets);
        try
        {
            Exception error = null;
            // Record.Exception captures the failure inside the Log call, so both the log text and
            // the exception can be checked.
            var log = Robot.Log(() => error = Record.Exception(() => Robot.Run("Main.xaml")));
            Assert.Contains("System exception at initialization: Invalid credential", log);
            Assert.Equal("Invalid credential", error?.Message);
            Assert.Empty(Desktop.Windows);
        }
        finally { File.Delete(assets); }
    }
}
