// Stand-in for the workflow runtime (System.Activities): expressions, and the compiled-expression
// plumbing that the VB expression roots (ICompiledExpressionRoot, CompiledDataContext) build on.
// There is no VB interpreter: a text runs only when the workflow's compiled root accepts it.
using System.Collections.Generic;
using System.Activities.XamlIntegration;

namespace System.Activities.Expressions
{
    public sealed class Literal<T> : Activity<T>
    {
        public Literal() { }
        public Literal(T value) { Value = value; }
        public T Value { get; set; }
        internal override object Evaluate(Env env) => Value;
    }

    internal sealed class LambdaValue<T> : Activity<T>
    {
        readonly Func<ActivityContext, T> func;
        internal LambdaValue(Func<ActivityContext, T> func) { this.func = func; }
        internal override object Evaluate(Env env) => func(new ActivityContext(env));
    }

    internal sealed class LambdaReference<T> : Activity<Location<T>>
    {
        readonly Func<ActivityContext, Location> func;
        internal LambdaReference(Func<ActivityContext, Location> func) { this.func = func; }
        internal override object Evaluate(Env env) => func(new ActivityContext(env));
    }

    public sealed class ArgumentValue<T> : Activity<T>
    {
        public ArgumentValue() { }
        public ArgumentValue(string argumentName) { ArgumentName = argumentName; }
        public string ArgumentName { get; set; }
        internal override object Evaluate(Env env) => env.Find(ArgumentName).Value;
    }

    public sealed class ArgumentReference<T> : Activity<Location<T>>
    {
        public ArgumentReference() { }
        public ArgumentReference(string argumentName) { ArgumentName = argumentName; }
        public string ArgumentName { get; set; }
        internal override object Evaluate(Env env) => env.Find(ArgumentName);
    }

    public class AssemblyReference
    {
        public Reflection.AssemblyName AssemblyName { get; set; }
    }

    /// <summary>The namespace and reference lists only serve a VB compiler, which this runtime does not have.</summary>
    public static class TextExpression
    {
        /// <summary>
        /// Both setters ignore their arguments in this stub, whereas System.Activities stores the
        /// lists on the target as attached properties.
        /// </summary>
        public static void SetNamespacesForImplementation(object target, IList<string> namespaces) { }
        public static void SetReferencesForImplementation(object target, IList<AssemblyReference> references) { }
    }

    public static class CompiledExpressionInvoker
    {
        public static void SetCompiledExpressionRootForImplementation(object target, ICompiledExpressionRoot compiledExpressionRoot) =>
            ((Activity)target).CompiledRoot = compiledExpressionRoot;

        /// <summary>Runs a VB text through the compiled root of the workflow that holds it.</summary>
        internal static object Invoke(Env env, Type type, string text, bool isReference)
        {
            var root = env.Workflow?.CompiledRoot;
            var refs = new List<LocationReference>();
            var locations = new List<Location>();
            env.Collect(refs, locations);
            if (root == null || !root.CanExecuteExpression(type, text, isReference, refs, out var id))
                throw new NotSupportedException("The VB expression '" + text + "' (" + type.Name + (isReference ? ", reference" : "") + ") is not compiled for workflow " + env.Workflow?.GetType().FullName + ".");
            return root.InvokeExpression(id, refs, new ActivityContext(env, refs, locations));
        }
    }
}

namespace Microsoft.VisualBasic.Activities
{
    using System;
    using System.Activities;
    using System.Activities.Expressions;

    public sealed class VisualBasicValue<TResult> : Activity<TResult>
    {
        public VisualBasicValue() { }
        public VisualBasicValue(string expressionText) { ExpressionText = expressionText; }
        public string ExpressionText { get; set; }
        internal override object Evaluate(Env env) => CompiledExpressionInvoker.Invoke(env, typeof(TResult), ExpressionText, false);
    }

    public sealed class VisualBasicReference<TResult> : Activity<Location<TResult>>
    {
        public VisualBasicReference() { }
        public VisualBasicReference(string expressionText) { ExpressionText = expressionText; }
        public string ExpressionText { get; set; }
        internal override object Evaluate(Env env) => CompiledExpressionInvoker.Invoke(env, typeof(TResult), ExpressionText, true);
    }
}

namespace System.Activities.XamlIntegration
{
    using System.Linq.Expressions;

    public interface ICompiledExpressionRoot
    {
        string GetLanguage();
        bool CanExecuteExpression(Type type, string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);
        bool CanExecuteExpression(string expressionText, bool isReference, IList<LocationReference> locations, out int expressionId);
        object InvokeExpression(int expressionId, IList<LocationReference> locations, ActivityContext activityContext);
        object InvokeExpression(int expressionId, IList<Location> locations);
        IList<string> GetRequiredLocations(int expressionId);
        Expression GetExpressionTreeForExpression(int expressionId, IList<LocationReference> locationReferences);
    }

    /// <summary>Base of the typed data contexts: slot i is the i-th location the expression sees.</summary>
    public abstract class CompiledDataContext
    {
        readonly IList<Location> locations;

        protected CompiledDataContext(IList<LocationReference> locationReferences, ActivityContext activityContext)
        {
            locations = activityContext.Locations;
        }

        protected CompiledDataContext(IList<Location> locations)
        {
            this.locations = locations;
        }

        protected CompiledDataContext(IList<LocationReference> locationReferences) { }

        protected object GetVariableValue(int index) => locations[index].Value;
        protected void SetVariableValue(int index, object value) => locations[index].Value = value;
        protected virtual void GetValueTypeValues() { }
        protected virtual void SetValueTypeValues() { }

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod) => new DelegateLocation<T>(getMethod, setMethod);

        public Location<T> GetLocation<T>(Func<T> getMethod, Action<T> setMethod, int expressionId, Activity compiledRootActivity, ActivityContext activityContext) =>
            new DelegateLocation<T>(getMethod, setMethod);

        protected Expression RewriteExpressionTree(Expression originalTree) => originalTree;

        public static object GetDataContextActivities(Activity compiledRoot, bool forImplementation) => compiledRoot;

        /// <summary>A fresh cache each call, so no context outlives the evaluation it was made for.</summary>
        public static CompiledDataContext[] GetCompiledDataContextCache(object dataContextActivities, ActivityContext activityContext, Activity compiledRoot, bool forImplementation, int compiledDataContextCount) =>
            new CompiledDataContext[compiledDataContextCount];
    }
}
