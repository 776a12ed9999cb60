/*
 * Shows the shape of a workflow test as three steps in one sequence. Given fills configSheets,
 * When invokes InitAllSettings.xaml with it and stores the result in config, and Then is still an
 * empty sequence. As it stands, the test passes whenever the invocation itself does not fail.
 */
using System.Activities;
using System.Activities.Statements;
using System.Collections.Generic;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// The skeleton of a test case: Given prepares what the workflow needs, When invokes it by path
/// (here Framework\InitAllSettings.xaml), Then checks what it delivers (here nothing yet).
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class WorkflowTestCaseTemplate : Activity
{
    public WorkflowTestCaseTemplate()
    {
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        // The variables are declared on the outer sequence, so all three steps share them. This is
        // how data passes from Given to When, and from When to Then.
        var configSheets = new Variable<string[]>("configSheets");
        var config = new Variable<Dictionary<string, object>>("config");

        // in_ConfigFile is not passed, so the invoked workflow uses whatever default it declares
        // for the workbook path.
        return new Sequence
        {
            DisplayName = "WorkflowTestCaseTemplate",
            Variables = { configSheets, config },
            Activities =
            {
                new Assign
                {
                    // These sheet names are what the invoked workflow reads, in this order. A
                    // later sheet overrides an earlier one for the same key.
                    To = new OutArgument<string[]>(configSheets),
                    Value = new InArgument<string[]>(ctx => new[] { "Settings", "Constants" }),
                    DisplayName = "Given"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\InitAllSettings.xaml"),
                    Arguments =
                    {
                        { "in_ConfigSheets", new InArgument<string[]>(configSheets) },
                        { "out_Config", new OutArgument<Dictionary<string, object>>(config) }
                    },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "When"
                },
                new Sequence
                {
                    DisplayName = "Then"
                }
            }
        };
    }
}
