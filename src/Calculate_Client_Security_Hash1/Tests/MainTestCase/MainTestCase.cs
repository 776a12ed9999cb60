/*
 * Checks Main end to end by running it with no arguments and then asking InitAllApplications again
 * for the work item list, which must come back empty. InitAllSettings is run again first because
 * InitAllApplications needs a Config. The browsers that InitAllApplications opens are not bound
 * here. CloseAllApplications, invoked with no arguments as the last step, is left to close them.
 */
using System.Activities;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Data;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Testing.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// Test case of Main.xaml. Given nothing (Main reads its own settings), when Main runs, then no open
/// WI5 work item is left: InitAllApplications, run again, lists none. Then the applications are
/// closed.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class MainTestCase : Activity
{
    public MainTestCase()
    {
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        // Only out_Config is bound on this second run of InitAllSettings, without the sheet names
        // the other tests pass.
        var config = new Variable<Dictionary<string, object>>("config");
        // Bound from the second run of InitAllApplications, not from Main; an empty array is the
        // only value that passes.
        var wiList = new Variable<DataRow[]>("wiList");

        // Order matters: the list must be read after Main has worked the items, and closing comes
        // after the check.
        return new Sequence
        {
            DisplayName = "MainTestCase",
            Variables = { config, wiList },
            Activities =
            {
                new InvokeWorkflowFile
                {
                    // Main gets no arguments, so it runs on whatever settings it reads itself;
                    // nothing it produces is captured.
                    WorkflowFileName = new InArgument<string>("Main.xaml"),
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "When Main.xaml runs"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\InitAllSettings.xaml"),
                    Arguments = { { "out_Config", new OutArgument<Dictionary<string, object>>(config) } },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "InitAllSettings.xaml - Invoke Workflow File"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\InitAllApplications.xaml"),
                    Arguments =
                    {
                        { "in_Config", new InArgument<Dictionary<string, object>>(config) },
                        { "out_WIList", new OutArgument<DataRow[]>(wiList) }
                    },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "InitAllApplications.xaml - Invoke Workflow File"
                },
                new VerifyExpression
                {
                    Expression = new InArgument<bool>(ctx => wiList.Get(ctx).Length == 0),
                    OutputMessageFormat = new InArgument<string>(ctx => "Main left no open WI5 work item (got " + wiList.Get(ctx).Length + ")."),
                    DisplayName = "Then no open WI5 work item is left"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\CloseAllApplications.xaml"),
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "Close the applications: CloseAllApplications.xaml"
                }
            }
        };
    }
}
