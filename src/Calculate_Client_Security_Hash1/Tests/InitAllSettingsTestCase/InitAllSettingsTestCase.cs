using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Linq;
using UiPath.Core.Activities;
using UiPath.Testing.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// Test case of Framework\InitAllSettings.xaml. Given the sheets Settings and Constants of the
/// workbook in_ConfigFile, when InitAllSettings reads them, then the Config it hands out holds a
/// non-empty value under every key that the process's workflows read.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class InitAllSettingsTestCase : Activity
{
    /// <summary>
    /// The keys that the process's workflows read from the Config.
    /// </summary>
    private static readonly string[] RequiredKeys =
    {
        "System1URL", "SHA1URL", "logF_BusinessProcessName", "MaxConsecutiveSystemExceptions", "ShouldMarkJobAsFaulted",
        "ExceptionMessage_ConsecutiveErrors", "LogMessage_GetTransactionData", "LogMessage_GetTransactionDataError"
    };

    /// <summary>
    /// Path of the configuration workbook, passed on to InitAllSettings; Data\Config.xlsx when the
    /// caller passes nothing.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_ConfigFile { get; set; }

    public InitAllSettingsTestCase()
    {
        in_ConfigFile = new InArgument<string>(new Literal<string>("Data\\Config.xlsx"));
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    /// <summary>
    /// The required keys that the Config lacks or holds an empty value under.
    /// </summary>
    private static string[] MissingKeys(Dictionary<string, object> config) =>
        RequiredKeys.Where(key => config == null || !config.TryGetValue(key, out var value) || string.IsNullOrWhiteSpace(Convert.ToString(value))).ToArray();

    private Activity BuildImplementation()
    {
        var configSheets = new Variable<string[]>("configSheets");
        var config = new Variable<Dictionary<string, object>>("config");

        return new Sequence
        {
            DisplayName = "InitAllSettingsTestCase",
            Variables = { configSheets, config },
            Activities =
            {
                new Assign
                {
                    To = new OutArgument<string[]>(configSheets),
                    Value = new InArgument<string[]>(ctx => new[] { "Settings", "Constants" }),
                    DisplayName = "Given the sheets Settings and Constants"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\InitAllSettings.xaml"),
                    Arguments =
                    {
                        { "in_ConfigFile", new InArgument<string>(new ArgumentValue<string>("in_ConfigFile")) },
                        { "in_ConfigSheets", new InArgument<string[]>(configSheets) },
                        { "out_Config", new OutArgument<Dictionary<string, object>>(config) }
                    },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "When InitAllSettings.xaml reads them"
                },
                new VerifyExpression
                {
                    Expression = new InArgument<bool>(ctx => MissingKeys(config.Get(ctx)).Length == 0),
                    OutputMessageFormat = new InArgument<string>(ctx =>
                        "The Config holds non-empty " + string.Join(", ", RequiredKeys)
                        + (MissingKeys(config.Get(ctx)).Length == 0 ? "." : "; missing or empty: " + string.Join(", ", MissingKeys(config.Get(ctx))) + ".")),
                    DisplayName = "Then the Config holds the keys that the process reads"
                }
            }
        };
    }
}
