/*
 * Builds the test as a tree of workflow activities whose steps pass data only through six
 * variables declared on the outer Sequence. InitAllSettings fills config and assetValue.
 * InitAllApplications reads them and fills the two browsers and wiList. Process then runs on row 0
 * of wiList, and the two System1 workflows reload the list into workItems for the final check. The
 * order is required, because each invocation reads variables that only an earlier one writes. An
 * empty wiList makes the [0] indexing throw before Process is invoked.
 */
using System;
using System.Activities;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Data;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Testing.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// Test case of Framework\Process.xaml. Given the Config from InitAllSettings and the browsers and
/// work items from InitAllApplications, when Process runs on the first work item of the list, then
/// the work items list shows that item Completed. Then the applications are closed.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class ProcessTestCase : Activity
{
    public ProcessTestCase()
    {
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    /// <summary>
    /// Used only through Implementation in the constructor. Every variable sits on the root
    /// Sequence, so the nested Sequences and every invocation read and write the same locations
    /// rather than copies of their own.
    /// </summary>
    private Activity BuildImplementation()
    {
        // Written through InitAllSettings' out_Config, then passed as in_Config to both
        // InitAllApplications and Process.
        var config = new Variable<Dictionary<string, object>>("config");
        // Only carried from out_AssetValue of InitAllSettings into in_AssetValue of
        // InitAllApplications. No check reads it.
        var assetValue = new Variable<object>("assetValue");
        // Written by InitAllApplications, an input of Process, then an in/out argument of both
        // System1 workflows, so any browser they assign back is the one the next step receives.
        var acmeBrowser = new Variable<Browser>("acmeBrowser");
        // Written by InitAllApplications and read only as in_SHABrowser of Process.
        var shaBrowser = new Variable<Browser>("shaBrowser");
        // Row 0 is the item under test: the row is in_TransactionItem, and its WIID cell feeds
        // in_WIID, the filter of the check and the output message.
        var wiList = new Variable<DataRow[]>("wiList");
        // Holds the list as extracted after Process has run. The check searches only this table,
        // not wiList.
        var workItems = new Variable<DataTable>("workItems");

        // The Then step builds a DataTable.Select filter by concatenation. For WIID 5 it is
        // WIID='5' AND Status='Completed', and the step passes only when exactly one row matches,
        // so two completed rows with that WIID fail it as surely as none.
        return new Sequence
        {
            DisplayName = "ProcessTestCase",
            Variables = { config, assetValue, acmeBrowser, shaBrowser, wiList, workItems },
            Activities =
            {
                new Sequence
                {
                    DisplayName = "Given the Config and the open applications",
                    Activities =
                    {
                        new InvokeWorkflowFile
                        {
                            // This invocation must come first, since its out_Config and
                            // out_AssetValue are the inputs of InitAllApplications below.
                            WorkflowFileName = new InArgument<string>("Framework\\InitAllSettings.xaml"),
                            Arguments =
                            {
                                { "in_ConfigSheets", new InArgument<string[]>(ctx => new[] { "Settings", "Constants" }) },
                                { "out_Config", new OutArgument<Dictionary<string, object>>(config) },
                                { "out_AssetValue", new OutArgument<object>(assetValue) }
                            },
                            AssemblyName = "Calculate Client Security Hash1",
                            DisplayName = "InitAllSettings.xaml - Invoke Workflow File"
                        },
                        new InvokeWorkflowFile
                        {
                            WorkflowFileName = new InArgument<string>("Framework\\InitAllApplications.xaml"),
                            Arguments =
                            {
                                { "in_AssetValue", new InArgument<object>(assetValue) },
                                { "in_Config", new InArgument<Dictionary<string, object>>(config) },
                                { "out_AcmeBrowser", new OutArgument<Browser>(acmeBrowser) },
                                { "out_SHABrowser", new OutArgument<Browser>(shaBrowser) },
                                { "out_WIList", new OutArgument<DataRow[]>(wiList) }
                            },
                            AssemblyName = "Calculate Client Security Hash1",
                            DisplayName = "InitAllApplications.xaml - Invoke Workflow File"
                        }
                    }
                },
                new Sequence
                {
                    DisplayName = "When Process.xaml runs on the first work item",
                    Activities =
                    {
                        new InvokeWorkflowFile
                        {
                            // in_WIID comes from Convert.ToInt32 on the WIID cell. A cell holding
                            // the string "5" gives 5, while a DBNull cell throws
                            // InvalidCastException before Process is invoked.
                            WorkflowFileName = new InArgument<string>("Framework\\Process.xaml"),
                            Arguments =
                            {
                                { "in_WIID", new InArgument<int>(ctx => Convert.ToInt32(wiList.Get(ctx)[0]["WIID"])) },
                                { "in_SHABrowser", new InArgument<Browser>(shaBrowser) },
                                { "in_AcmeBrowser", new InArgument<Browser>(acmeBrowser) },
                                { "in_Config", new InArgument<Dictionary<string, object>>(config) },
                                { "in_TransactionItem", new InArgument<DataRow>(ctx => wiList.Get(ctx)[0]) }
                            },
                            AssemblyName = "Calculate Client Security Hash1",
                            DisplayName = "Process.xaml - Invoke Workflow File"
                        },
                        new InvokeWorkflowFile
                        {
                            WorkflowFileName = new InArgument<string>("System1\\System1_NavigateTo_WorkItems.xaml"),
                            Arguments = { { "io_AcmeBrowser", new InOutArgument<Browser>(acmeBrowser) } },
                            AssemblyName = "Calculate Client Security Hash1",
                            DisplayName = "System1_NavigateTo_WorkItems.xaml - Invoke Workflow File"
                        },
                        new InvokeWorkflowFile
                        {
                            WorkflowFileName = new InArgument<string>("System1\\System1_ExtractWIsDataTable.xaml"),
                            Arguments =
                            {
                                { "io_AcmeBrowser", new InOutArgument<Browser>(acmeBrowser) },
                                { "out_TransactionData", new OutArgument<DataTable>(workItems) }
                            },
                            AssemblyName = "Calculate Client Security Hash1",
                            DisplayName = "System1_ExtractWIsDataTable.xaml - Invoke Workflow File"
                        }
                    }
                },
                new VerifyExpression
                {
                    Expression = new InArgument<bool>(ctx => workItems.Get(ctx).Select("WIID='" + wiList.Get(ctx)[0]["WIID"] + "' AND Status='Completed'").Length == 1),
                    OutputMessageFormat = new InArgument<string>(ctx => "Process completed work item " + wiList.Get(ctx)[0]["WIID"] + "."),
                    DisplayName = "Then the work item is Completed"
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
