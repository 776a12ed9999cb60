/*
 * Runs each test-case workflow by path and reads the console log for its verification lines. One
 * test feeds InitAllSettingsTestCase a copy of the config workbook with a row removed and checks
 * the failure it reports. The constructor and Dispose reset the desktop, the work items and the
 * assets variable.
 */
using System;
using System.IO;
using System.Text.RegularExpressions;
using NPOI.SS.UserModel;
using NPOI.XSSF.UserModel;
using StandIn;
using UiPath.Core.Activities;
using Xunit;

/// <summary>The test case workflows (Tests\*.xaml), run by path against the stand-ins.</summary>
public class TestCaseWorkflowTests : IDisposable
{
    public TestCaseWorkflowTests() => Reset();

    public void Dispose() => Reset();

    static void Reset()
    {
        Desktop.Reset();
        AcmeSystem1.Reset();
        Environment.SetEnvironmentVariable(GetRobotCredential.AssetsVariable, null);
    }

    /// <summary>
    /// The number is how many "Verification passed" lines the case must log; the template logs
    /// none.
    /// </summary>
    [Theory]
    [InlineData(@"Tests\GetTransactionDataTestCase.xaml", 1)]
    [InlineData(@"Tests\InitAllApplicationsTestCase.xaml", 1)]
    [InlineData(@"Tests\InitAllSettingsTestCase.xaml", 1)]
    [InlineData(@"Tests\MainTestCase.xaml", 1)]
    [InlineData(@"Tests\ProcessTestCase.xaml", 1)]
    [InlineData(@"Tests\WorkflowTestCaseTemplate.xaml", 0)]
    public void TestCaseRunByPathPassesItsChecks(string path, int checks)
    {
        var log = Robot.Log(() => Robot.Run(path));
        Assert.DoesNotContain("Verification failed", log);
        // Multiline makes ^ match at every line start, so only lines beginning with the Info
        // prefix count; two such lines give 2.
        Assert.Equal(checks, Regex.Matches(log, "^Info Verification passed: ", RegexOptions.Multiline).Count);
    }

    [Fact]
    public void InitAllSettingsTestCaseWithAWorkbookLackingSystem1UrlFailsWithItsMessage()
    {
        var folder = Path.Combine(Path.GetTempPath(), "config-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(folder);
        try
        {
            // The shipped workbook, its row System1URL removed.
            var workbookPath = Path.Combine(folder, "Config.xlsx");
            using (var shipped = File.OpenRead(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "Config.xlsx")))
            {
                var workbook = new XSSFWorkbook(shipped);
                var removed = 0;
                // Every sheet is scanned and every row whose first cell, trimmed, reads System1URL
                // is removed; GetRow returns null for an empty row, hence the null-conditional.
                for (var s = 0; s < workbook.NumberOfSheets; s++)
                {
                    var sheet = workbook.GetSheetAt(s);
                    for (var r = sheet.FirstRowNum; r <= sheet.LastRowNum; r++)
                    {
                        var row = sheet.GetRow(r);
                        if (row?.GetCell(0)?.ToString().Trim() != "System1URL") continue;
                        sheet.RemoveRow(row);
                        removed++;
                    }
                }
                // Exactly one row must be removed, otherwise the copy is not the workbook this
                // test means.
                Assert.Equal(1, removed);
                // The edited workbook goes to the temp folder; the shipped file is only read.
                using (var broken = File.Create(workbookPath)) workbook.Write(broken);
            }

            Exception error = null;
            // in_ConfigFile points the test case at the edited copy instead of the shipped
            // workbook.
            var log = Robot.Log(() => error = Record.Exception(() => Robot.Run(@"Tests\InitAllSettingsTestCase.xaml", ("in_ConfigFile", workbookPath))));

            Assert.NotNull(error);
            Assert.StartsWith("Verification failed: The Config holds non-empty System1URL, SHA1URL", error.Message);
            // The message lists the keys checked and ends by naming the one that is missing.
            Assert.EndsWith("; missing or empty: System1URL.", error.Message);
            // The same message must also be logged at Error level.
            Assert.Contains("Error " + error.Message, log);
        }
        finally { Directory.Delete(folder, true); }
    }
}
