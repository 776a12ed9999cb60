// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities: Kill Process.
// It ends the stand-in desktop's windows of that process and any real process of that name.
using System;
using System.Activities;
using System.Diagnostics;
using System.IO;
using StandIn;

namespace UiPath.Core.Activities
{
    public sealed class KillProcess : CodeActivity
    {
        public InArgument<string> ProcessName { get; set; }
        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var name = Path.GetFileNameWithoutExtension(context.GetValue(ProcessName));
            foreach (var window in Desktop.Windows)
                if (string.Equals(Path.GetFileNameWithoutExtension(window.App), name, StringComparison.OrdinalIgnoreCase)) Desktop.Close(window);
            foreach (var process in Process.GetProcessesByName(name)) process.Kill();
        }
    }
}
