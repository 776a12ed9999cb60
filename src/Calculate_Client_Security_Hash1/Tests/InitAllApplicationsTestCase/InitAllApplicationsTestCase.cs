/*
 * Checks that InitAllApplications, fed the Config and asset value that InitAllSettings hands out,
 * opens both browsers and lists only open WI5 work items. The two invokes must run in this order
 * because the second reads config and assetValue, which the first writes. The check passes only if
 * both browsers are non-null and the list is non-null, non-empty and every row passes IsOpenWi5.
 * On failure, the message counts the rows that don't pass. Nothing closes the browsers afterwards.
 */
using System;
using System.Activities;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.Testing.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// Test case of Framework\InitAllApplications.xaml. Given the Config that InitAllSettings reads,
/// when InitAllApplications opens the applications, then it hands out both browsers and a non-empty
/// list of work items, all of Type WI5 and Status Open. The browsers stay open.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class InitAllApplicationsTestCase : Activity
{
    /// <summary>
    /// Takes no input arguments; the configuration comes from the first invoke.
    /// </summary>
    public InitAllApplicationsTestCase()
    {
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    /// <summary>
    /// Whether the work item is of Type WI5 and Status Open.
    /// </summary>
    private static bool IsOpenWi5(DataRow item) =>
        Convert.ToString(item["Type"]) == "WI5" && Convert.ToString(item["Status"]) == "Open";

    private Activity BuildImplementation()
    {
        var config = new Variable<Dictionary<string, object>>("config");
        // Passed from InitAllSettings to InitAllApplications as an object, without being read or
        // checked here.
        var assetValue = new Variable<object>("assetValue");
        // Both browsers are checked only for null and are not used further by the test.
        var acmeBrowser = new Variable<Browser>("acmeBrowser");
        var shaBrowser = new Variable<Browser>("shaBrowser");
        // All returns true on an empty array, so the check also needs Length > 0. IsOpenWi5 reads
        // cells through Convert.ToString, so a DBNull Type or Status becomes an empty string and
        // counts as not matching rather than throwing.
        var wiList = new Variable<DataRow[]>("wiList");

        // Runs the steps one after another in the shared scope of these variables, so values
        // written by one invoke are visible to the next.
        return new Sequence
        {
            DisplayName = "InitAllApplicationsTestCase",
            Variables = { config, assetValue, acmeBrowser, shaBrowser, wiList },
            Activities =
            {
                new InvokeWorkflowFile
                {
                    // Only the sheet names Settings and Constants are given; no in_ConfigFile
                    // argument is passed to this invoke.
                    WorkflowFileName = new InArgument<string>("Framework\\InitAllSettings.xaml"),
                    Arguments =
                    {
                        { "in_ConfigSheets", new InArgument<string[]>(ctx => new[] { "Settings", "Constants" }) },
                        { "out_Config", new OutArgument<Dictionary<string, object>>(config) },
                        { "out_AssetValue", new OutArgument<object>(assetValue) }
                    },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "Given the Config from InitAllSettings.xaml"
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
                    DisplayName = "When InitAllApplications.xaml opens the applications"
                },
                new VerifyExpression
                {
                    Expression = new InArgument<bool>(ctx =>
                        acmeBrowser.Get(ctx) != null && shaBrowser.Get(ctx) != null
                        && wiList.Get(ctx) != null && wiList.Get(ctx).Length > 0
                        && wiList.Get(ctx).All(IsOpenWi5)),
                    OutputMessageFormat = new InArgument<string>(ctx =>
                        "InitAllApplications hands out the ACME System 1 browser (" + (acmeBrowser.Get(ctx) == null ? "none" : "got one")
                        + "), the SHA1 online browser (" + (shaBrowser.Get(ctx) == null ? "none" : "got one")
                        + ") and a non-empty list of work items, all of Type WI5 and Status Open (got "
                        + (wiList.Get(ctx) == null ? "no list" : wiList.Get(ctx).Length + " items, " + wiList.Get(ctx).Count(item => !IsOpenWi5(item)) + " of another Type or Status")
                        + ")."),
                    DisplayName = "Then both browsers and the open WI5 work items are handed out"
                }
            }
        };
    }
}
