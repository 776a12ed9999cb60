/*
 * Holds Robot, the helper every test class uses to run a workflow by its project path and to
 * capture what it logs, plus tests for SendEmail and GetTransactionData. The assembly attribute
 * turns off parallel runs for all test classes, since log capture swaps the process-wide
 * Console.Out.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.IO;
using Xunit;

// The workflows share the console (the robot's log) and the stand-in desktop: one test at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

public static class Robot
{
    /// <summary>
    /// Maps a project-relative path such as Framework\Process.xaml to its activity through the
    /// mapping class.
    /// </summary>
    public static Activity ByPath(string path) =>
        UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity(path);

    /// <summary>
    /// Named inputs become the argument dictionary, a repeated name keeping its last value;
    /// WorkflowInvoker returns the out and in/out arguments by name.
    /// </summary>
    public static IDictionary<string, object> Run(string path, params (string, object)[] inputs)
    {
        var values = new Dictionary<string, object>();
        foreach (var (name, value) in inputs) values[name] = value;
        return WorkflowInvoker.Invoke(ByPath(path), values);
    }

    /// <summary>What the workflows log while the action runs.</summary>
    public static string Log(Action run)
    {
        var log = new StringWriter();
        var console = Console.Out;
        // Output is restored in finally even when run throws, but then the captured text is not
        // returned, which is why callers wrap failing runs in Record.Exception inside the action.
        Console.SetOut(log);
        try { run(); }
        finally { Console.SetOut(console); }
        return log.ToString();
    }
}

public class WorkflowTests
{
    [Fact]
    public void SendEmailByPathPutsTheMailInTheLog()
    {
        var log = Robot.Log(() => Robot.Run(@"Common\SendEmail.xaml",
            ("in_MailTo", "ops@mail.example"), ("in_MailSubject", "Run report"), ("in_MailBody", "All done")));
        Assert.Contains("ops@mail.example", log);
        Assert.Contains("Run report", log);
        Assert.Contains("All done", log);
    }

    [Fact]
    public void GetTransactionDataHandsOutTheNthRowAndNothingPastTheEnd()
    {
        var table = new DataTable();
        table.Columns.Add("WIID");
        table.Rows.Add("101");
        table.Rows.Add("102");
        // Select with no filter returns all rows in order, so rows[1] is the row holding 102.
        var rows = table.Select();
        (string, object)[] Inputs(int number) => new (string, object)[]
        {
            ("in_WIList", rows), ("in_TransactionNumber", number), ("in_Config", new Dictionary<string, object>()), ("io_dt_TransactionData", table),
        };

        // The transaction number counts from one: 2 gives the second row, and 3, one past the two
        // rows, gives a null item instead of an exception.
        var second = Robot.Run(@"Framework\GetTransactionData.xaml", Inputs(2));
        Assert.Same(rows[1], second["out_TransactionItem"]);
        Assert.Equal("102", second["out_TransactionID"]);

        var pastTheEnd = Robot.Run(@"Framework\GetTransactionData.xaml", Inputs(3));
        Assert.Null(pastTheEnd["out_TransactionItem"]);
    }
}
