/*
 * Closes the process's two applications in a fixed order by invoking their close workflows one
 * after the other: the System1 one first, then the SHA1online one. If the first invocation fails,
 * the sequence stops and the second is never run.
 */
using System.Activities;
using System.Activities.Statements;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Closes the two applications: ACME System 1, then SHA1 online.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class CloseAllApplications : Activity
{
    public CloseAllApplications()
    {
        // Implementation is a factory, so the runtime calls BuildImplementation for the body and
        // gets a new tree each time.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation() => new Sequence
    {
        DisplayName = "Close All Applications",
        Activities =
        {
            new InvokeWorkflowFile
            {
                // This relative path is resolved together with AssemblyName below, so moving or
                // renaming the close workflow means changing it here.
                WorkflowFileName = new InArgument<string>("System1\\System1_Close.xaml"),
                AssemblyName = "Calculate Client Security Hash1",
                DisplayName = "System1_Close.xaml - Invoke Workflow File"
            },
            new InvokeWorkflowFile
            {
                WorkflowFileName = new InArgument<string>("SHA1online\\SHA1_Close.xaml"),
                AssemblyName = "Calculate Client Security Hash1",
                DisplayName = "SHA1_Close.xaml - Invoke Workflow File"
            }
        }
    };
}
