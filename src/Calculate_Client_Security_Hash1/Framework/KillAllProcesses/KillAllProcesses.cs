/*
 * Ends every running process named msedge, which closes all of its windows at once, whatever state
 * the applications are in.
 */
using System.Activities;
using System.Activities.Statements;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Ends the browser's process (msedge), closing every window the applications left open.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class KillAllProcesses : Activity
{
    public KillAllProcesses()
    {
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation() => new Sequence
    {
        DisplayName = "Kill All Processes",
        Activities =
        {
            new KillProcess
            {
                // Windows of this browser that the process did not open close as well.
                ProcessName = new InArgument<string>("msedge"),
                DisplayName = "Kill Process msedge"
            }
        }
    };
}
