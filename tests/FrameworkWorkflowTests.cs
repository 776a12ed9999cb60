/*
 * Drives the framework workflows one at a time through Robot.Run, passing named arguments and
 * checking the returned output dictionary, the captured console log, files on disk or the Desktop
 * window list. Tests that change shared state, such as the assets environment variable, a
 * temporary folder or open windows, undo it in a finally block so later tests start clean. The
 * settings test reads the workbook that ships with the project, so its expected values follow that
 * file.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using StandIn;
using UiPath.Core;
using UiPath.Core.Activities;
using Xunit;

public class FrameworkWorkflowTests
{
    [Fact]
    public void InitAllSettingsReadsTheShippedConfigAndFailsOnAMissingSheet()
    {
        // out_Config is cast to Dictionary<string, object>, so the workflow must hand out that
        // concrete type; any other IDictionary fails the cast before any assert runs.
        var outputs = Robot.Run(@"Framework\InitAllSettings.xaml", ("in_ConfigSheets", new[] { "Settings", "Constants" }));
        var config = (Dictionary<string, object>)outputs["out_Config"];

        Assert.Equal("https://acme-system1.example", config["System1URL"]);
        Assert.Equal("https://sha1-online.example", config["SHA1URL"]);
        Assert.Equal("Calculate Client Security Hash", config["logF_BusinessProcessName"]);
        // Numbers and booleans are compared through Convert, so the check holds whether the
        // workbook cell comes back as text or as a number.
        Assert.Equal(2, Convert.ToInt32(config["MaxConsecutiveSystemExceptions"]));
        Assert.True(Convert.ToBoolean(config["ShouldMarkJobAsFaulted"]));
        Assert.Equal("The maximum number of consecutive system exceptions was reached.", config["ExceptionMessage_ConsecutiveErrors"]);
        Assert.Equal("Processing Transaction Number: ", config["LogMessage_GetTransactionData"]);
        Assert.Equal("Error getting transaction data for Transaction Number: ", config["LogMessage_GetTransactionDataError"]);
        Assert.Equal("exceptions@mail.example", config["ExceptionMailTo"]);
        // out_AssetValue must equal the ExceptionMailTo value, so the asset the workflow reads and
        // the config key agree.
        Assert.Equal("exceptions@mail.example", outputs["out_AssetValue"]);

        // Any exception type is accepted; only the quoted sheet name in the message is checked, so
        // the error must name the sheet it could not find.
        var error = Assert.ThrowsAny<Exception>(() => Robot.Run(@"Framework\InitAllSettings.xaml",
            ("in_ConfigSheets", new[] { "Settings", "Secrets" })));
        Assert.Contains("'Secrets'", error.Message);
    }

    [Fact]
    public void SetTransactionStatusLogsSuccessBusinessAndSystemException()
    {
        // Runs SetTransactionStatus with retry and consecutive-exception counters at zero and an
        // empty config, and returns only the log text, so each outcome is told apart by how the
        // log starts.
        string Status(Exception system, BusinessRuleException business) => Robot.Log(() => Robot.Run(@"Framework\SetTransactionStatus.xaml",
            ("in_SystemException", system), ("in_BusinessException", business), ("in_Config", new Dictionary<string, object>()),
            ("io_RetryNumber", 0), ("io_ConsecutiveSystemExceptions", 0), ("io_TransactionNumber", 1), ("in_TransactionID", "101")));

        // Null for both exceptions is the success case; a business exception alone and a system
        // exception alone select the other two branches.
        Assert.StartsWith("Info Transaction Successful.", Status(null, null));
        Assert.StartsWith("Info Business rule exception.", Status(null, new BusinessRuleException("rejected")));
        Assert.StartsWith("Info System exception.", Status(new Exception("page gone"), null));
    }

    [Fact]
    public void TakeScreenshotLeavesAPngFileInTheFolder()
    {
        // A fresh GUID-named folder that does not exist yet, so the workflow must create it and
        // the single-file check cannot see leftovers.
        var folder = Path.Combine(Path.GetTempPath(), "screenshots-" + Guid.NewGuid().ToString("N"));
        try
        {
            Robot.Run(@"Framework\TakeScreenshot.xaml", ("in_Folder", folder));
            // Assert.Single fails if the workflow writes no file or more than one.
            var file = Assert.Single(Directory.GetFiles(folder));
            Assert.EndsWith(".png", file);
            // The first four bytes are compared with the PNG signature, so a file that only
            // carries the .png extension fails.
            Assert.Equal(new byte[] { 0x89, (byte)'P', (byte)'N', (byte)'G' }, File.ReadAllBytes(file).Take(4));
        }
        finally
        {
            // Deletes recursively, and only when the workflow got as far as creating the folder.
            if (Directory.Exists(folder)) Directory.Delete(folder, true);
        }
    }

    [Fact]
    public void GetAppCredentialsHandsOutTheUserNameOfTheAssetAndFailsOnAnUnknownOne()
    {
        var assets = Path.GetTempFileName();
        // The credential workflow reads assets from the XML file named by this environment
        // variable, so the test points it at a temp file with one credential.
        File.WriteAllText(assets, "<Assets><Credential Name='MailCredential' Username='mail.user@mail.example' Password='secret' /></Assets>");
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, assets);
        try
        {
            // Only the user name is checked among the outputs.
            Assert.Equal("mail.user@mail.example", Robot.Run(@"Framework\GetAppCredentials.xaml", ("in_Credential", "MailCredential"))["out_Username"]);
            var error = Assert.ThrowsAny<Exception>(() => Robot.Run(@"Framework\GetAppCredentials.xaml", ("in_Credential", "AcmeCredential")));
            Assert.Contains("'AcmeCredential'", error.Message);
        }
        finally
        {
            // Clearing the variable and deleting the file keeps this credential from reaching
            // later tests.
            Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, null);
            File.Delete(assets);
        }
    }

    [Fact]
    public void RetryCurrentTransactionCountsTheRetryNumberUp()
    {
        // io_ arguments are in/out: passing 2 and reading the same key back gives 3.
        Assert.Equal(3, Robot.Run(@"Framework\RetryCurrentTransaction.xaml", ("io_RetryNumber", 2))["io_RetryNumber"]);
    }

    [Fact]
    public void KillAllProcessesEndsTheBrowserThatSha1OpenLeftOpen()
    {
        // The first assert proves SHA1_Open left a window, so the second shows KillAllProcesses
        // removed it; Desktop.Reset in finally clears windows even if an assert fails.
        try
        {
            Robot.Run(@"SHA1online\SHA1_Open.xaml", ("in_SHA1URL", "https://sha1-online.example"));
            Assert.Contains(Desktop.Windows, w => w.Title.StartsWith("SHA1"));
            Robot.Run(@"Framework\KillAllProcesses.xaml");
            Assert.DoesNotContain(Desktop.Windows, w => w.Title.StartsWith("SHA1"));
        }
        finally { Desktop.Reset(); }
    }
}
