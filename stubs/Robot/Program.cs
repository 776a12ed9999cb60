// Stand-in for the robot host that starts the workflows: Robot.exe [workflow path] [name=value ...].
// It asks the map of "Calculate Client Security Hash1" for the workflow (default Main.xaml), runs it
// with the inputs converted to the argument types, prints the outputs, and exits 1 on an uncaught
// exception. Ctrl+C is a request to stop, which the workflows read through ShouldStop.
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Reflection;

static class Program
{
    static int Main(string[] args)
    {
        // Ctrl+C asks the workflows to stop (the ShouldStop activity answers True); a second one ends the host.
        Console.CancelKeyPress += (sender, e) =>
        {
            e.Cancel = !UiPath.Core.Activities.ShouldStop.StopRequested;
            UiPath.Core.Activities.ShouldStop.StopRequested = true;
        };
        var path = args.Length > 0 && !args[0].Contains("=") ? args[0] : "Main.xaml";
        try
        {
            var map = Assembly.Load("Calculate Client Security Hash1").GetTypes()
                .Single(t => t.FullName.StartsWith("UiPath.MapFilePathToActivity_"));
            var workflow = (Activity)map.GetMethod("MapFilePathToActivity").Invoke(null, new object[] { path });
            if (workflow == null) throw new ArgumentException("Unknown workflow file: " + path);
            var inputs = new Dictionary<string, object>();
            foreach (var pair in args.Skip(path == args.FirstOrDefault() ? 1 : 0))
            {
                var name = pair.Substring(0, pair.IndexOf('='));
                var property = workflow.GetType().GetProperty(name) ?? throw new ArgumentException(path + " has no argument " + name);
                var type = property.PropertyType.GetGenericArguments()[0];
                inputs[name] = TypeDescriptor.GetConverter(type).ConvertFromInvariantString(pair.Substring(name.Length + 1));
            }
            foreach (var output in WorkflowInvoker.Invoke(workflow, inputs))
                Console.WriteLine(output.Key + " = " + (output.Value is System.Collections.IDictionary entries
                    ? string.Concat(entries.Keys.Cast<object>().Select(key => Environment.NewLine + "  " + key + " = " + entries[key]))
                    : output.Value));
            return 0;
        }
        catch (Exception e)
        {
            while (e is TargetInvocationException && e.InnerException != null) e = e.InnerException;
            Console.Error.WriteLine(e.GetType().Name + ": " + e.Message);
            return 1;
        }
    }
}
