// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities (its general
// activities: log, invoke workflow, comment; the UI activities are in UiAutomation.cs, the
// Orchestrator ones in Orchestrator.cs).
// Only the members that the project's workflows and expression roots name.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.ExceptionServices;

namespace UiPath.Core.Activities
{
    public enum LogLevel
    {
        Trace,
        Info,
        Warn,
        Error,
        Fatal
    }

    /// <summary>The robot's log: one line per message on the console, carrying the log fields added so far.</summary>
    internal static class RobotLog
    {
        internal static readonly Dictionary<string, object> Fields = new Dictionary<string, object>();

        internal static void Write(LogLevel level, object message) =>
            Console.Out.WriteLine(level + " " + message + string.Concat(Fields.Select(f => " [" + f.Key + "=" + f.Value + "]")));
    }

    /// <summary>Adds fields that every following log line carries.</summary>
    public sealed class AddLogFields : CodeActivity
    {
        public Dictionary<string, InArgument> Fields { get; } = new Dictionary<string, InArgument>();

        protected override void Execute(CodeActivityContext context)
        {
            foreach (var field in Fields) RobotLog.Fields[field.Key] = field.Value.Get(context);
        }
    }

    /// <summary>Writes <c>Level message</c> to the robot's log.</summary>
    public sealed class LogMessage : CodeActivity
    {
        public InArgument<object> Message { get; set; }
        public InArgument<LogLevel> Level { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            RobotLog.Write(context.GetValue(Level), context.GetValue(Message));
    }

    public enum InvokeWorkflowTargetSession
    {
        Current
    }

    /// <summary>
    /// Runs the workflow that the map class of assembly <see cref="AssemblyName"/> gives for
    /// <see cref="WorkflowFileName"/>. In arguments pass their value, out arguments are written back
    /// through the caller's reference after the run, in/out arguments do both.
    /// </summary>
    public sealed class InvokeWorkflowFile : CodeActivity
    {
        public InArgument<string> WorkflowFileName { get; set; }
        public Dictionary<string, Argument> Arguments { get; set; } = new Dictionary<string, Argument>();
        public string AssemblyName { get; set; }
        public bool UnSafe { get; set; }
        public InvokeWorkflowTargetSession TargetSession { get; set; }
        public InArgument<bool> ContinueOnError { get; set; }
        public InArgument<TimeSpan> Timeout { get; set; }
        public InArgument<LogLevel> LogEntry { get; set; }
        public InArgument<LogLevel> LogExit { get; set; }
        public InArgument<LogLevel> Level { get; set; }
        public InArgument<Dictionary<string, object>> ArgumentsVariable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var fileName = context.GetValue(WorkflowFileName);
            var workflow = MapFilePathToActivity(AssemblyName, fileName)
                ?? throw new InvalidOperationException("Unknown workflow file '" + fileName + "': assembly '" + AssemblyName + "' maps no activity to it.");
            var arguments = Arguments ?? new Dictionary<string, Argument>();
            var inputs = new Dictionary<string, object>();
            foreach (var entry in arguments)
                if (entry.Value != null && entry.Value.Direction != ArgumentDirection.Out)
                    inputs[entry.Key] = entry.Value.Get(context);
            var outputs = WorkflowInvoker.Invoke(workflow, inputs);
            foreach (var entry in arguments)
                if (entry.Value != null && entry.Value.Direction != ArgumentDirection.In && outputs.TryGetValue(entry.Key, out var value))
                    entry.Value.Set(context, value);
        }

        /// <summary>Asks the assembly's class <c>UiPath.MapFilePathToActivity_*</c> for a new activity (null: unknown path).</summary>
        static Activity MapFilePathToActivity(string assemblyName, string fileName)
        {
            if (string.IsNullOrEmpty(assemblyName)) throw new InvalidOperationException("InvokeWorkflowFile '" + fileName + "' names no assembly.");
            var assembly = Assembly.Load(assemblyName);
            var map = assembly.GetTypes().FirstOrDefault(t => t.Namespace == "UiPath" && t.Name.StartsWith("MapFilePathToActivity_", StringComparison.Ordinal))
                ?? throw new InvalidOperationException("Assembly '" + assemblyName + "' has no class UiPath.MapFilePathToActivity_*.");
            var method = map.GetMethod("MapFilePathToActivity", BindingFlags.Public | BindingFlags.Static, null, new[] { typeof(string) }, null)
                ?? throw new InvalidOperationException(map.FullName + " has no static method MapFilePathToActivity(string).");
            try
            {
                return (Activity)method.Invoke(null, new object[] { fileName });
            }
            catch (TargetInvocationException e)
            {
                Exception inner = e;
                while (inner is TargetInvocationException && inner.InnerException != null) inner = inner.InnerException;
                ExceptionDispatchInfo.Capture(inner).Throw();
                throw;
            }
        }
    }

    /// <summary>A note in the workflow; does nothing.</summary>
    public sealed class Comment : CodeActivity
    {
        public string Text { get; set; }
        protected override void Execute(CodeActivityContext context) { }
    }

    /// <summary>The type of a workflow variable that the expression roots check; nothing implements it here.</summary>
    public interface IPlaceholderResolver { }
}
