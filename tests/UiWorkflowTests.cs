/*
 * Runs the UI workflows by path, opening pages through System1_Login and SHA1_Open and checking
 * windows, handed-out values and stored work items. Each test starts and ends with a reset desktop
 * and work items and an unset assets variable. LogIn and OpenSha1 return the browser the workflow
 * hands out, so it can be passed into the next workflow.
 */
using System;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;
using StandIn;
using UiPath.Core;
using UiPath.Core.Activities;
using Xunit;

/// <summary>The UI workflows, run by path against the stand-in browser and its ACME System 1 and SHA1 online.</summary>
public class UiWorkflowTests : IDisposable
{
    const string AcmeUrl = "https://acme-system1.example";
    const string Sha1Url = "https://sha1-online.example";

    public UiWorkflowTests() => Reset();

    public void Dispose() => Reset();

    static void Reset()
    {
        Desktop.Reset();
        AcmeSystem1.Reset();
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, null);
    }

    /// <summary>
    /// Cast to Browser so callers can read its window title.
    /// </summary>
    static Browser LogIn(string url = AcmeUrl) =>
        (Browser)Robot.Run(@"System1\System1_Login.xaml", ("in_System1URL", url))["out_AcmeBrowser"];

    /// <summary>
    /// Left as object, since it is only passed on as io_SHABrowser.
    /// </summary>
    static object OpenSha1() => Robot.Run(@"SHA1online\SHA1_Open.xaml", ("in_SHA1URL", Sha1Url))["out_SHABrowser"];

    [Fact]
    public void CloseAllApplicationsLeavesNoAcmeOrSha1Window()
    {
        LogIn();
        OpenSha1();
        // Both the ACME and SHA1 windows are open here, and the check is that no window at all
        // remains.
        Robot.Run(@"Framework\CloseAllApplications.xaml");
        Assert.Empty(Desktop.Windows);
    }

    [Fact]
    public void System1LoginHandsOutABrowserOnTheDashboard()
    {
        Assert.Equal("ACME System 1 - Dashboard", LogIn().Window.Title);
    }

    [Fact]
    public void Sha1ProcessHashHandsOutTheSha1OfTheText()
    {
        // The text has the ID-name-country shape that Process hashes, trailing hyphen included.
        const string text = "QX48615-Ilse Marten-Germany-";
        // The hash handed out is compared with a local SHA1 of the same UTF-8 text as lowercase
        // hex.
        var hash = Robot.Run(@"SHA1online\SHA1_ProcessHash.xaml", ("in_HashFormula", text), ("io_SHABrowser", OpenSha1()))["out_HashResult"];

        using (var sha1 = SHA1.Create())
            Assert.Equal(string.Concat(sha1.ComputeHash(Encoding.UTF8.GetBytes(text)).Select(b => b.ToString("x2"))), hash);
    }

    [Fact]
    public void Sha1CloseLeavesNoSha1Window()
    {
        OpenSha1();
        Robot.Run(@"SHA1online\SHA1_Close.xaml");
        Assert.DoesNotContain(Desktop.Windows, w => w.Title.StartsWith("SHA1"));
    }

    [Fact]
    public void System1UpdateWorkItemStoresTheCommentAndStatus()
    {
        Robot.Run(@"System1\System1_UpdateWorkItem.xaml",
            ("in_WIID", 402519), ("in_Comment", "3f786850e387550fdab836ed7e6dc881de23001b"), ("in_Status", "Completed"), ("io_AcmeBrowser", LogIn()));

        var item = AcmeSystem1.WorkItem(402519);
        Assert.Equal("3f786850e387550fdab836ed7e6dc881de23001b", item.Comment);
        Assert.Equal("Completed", item.Status);
    }

    [Fact]
    public void System1LoginWithAWrongPasswordEndsInInvalidCredential()
    {
        var assets = Path.GetTempFileName();
        // A wrong password for AcmeCredential makes login fail.
        File.WriteAllText(assets, "<Assets><Credential Name='AcmeCredential' Username='robot.user@mail.example' Password='wrong' /></Assets>");
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, assets);
        try
        {
            BusinessRuleException error = null;
            // Assert.Throws needs exactly BusinessRuleException, not a subclass or another type.
            var log = Robot.Log(() => error = Assert.Throws<BusinessRuleException>(() => LogIn()));
            Assert.Equal("Invalid credential", error.Message);
            // Besides throwing, the login logs its own error text.
            Assert.Contains("System 1 Login Error", log);
        }
        finally { File.Delete(assets); }
    }

    [Theory]
    [InlineData(@"System1\System1_Login.xaml", "in_System1URL")]
    [InlineData(@"SHA1online\SHA1_Open.xaml", "in_SHA1URL")]
    public void ASiteThatDoesNotOpenEndsInSiteAcilmadi(string workflow, string urlArgument)
    {
        // An unreachable address makes both open workflows throw exactly SystemException with the
        // message checked below, as written in the workflow.
        var error = Assert.Throws<SystemException>(() => Robot.Run(workflow, (urlArgument, "https://unreachable.example")));
        Assert.Equal("Site açılmadı!", error.Message);
    }
}
