// Stand-in for the workflow runtime (System.Activities): a plain recursive interpreter with only the
// members that the project's workflow classes, their compiled expression roots and the stand-ins in
// stubs/UiPath use. Not the real runtime: no persistence, bookmarks, tracking or validation.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Reflection;
using System.Activities.XamlIntegration;

namespace System.Activities
{
    public abstract class Activity
    {
        public string DisplayName { get; set; }
        protected virtual Func<Activity> Implementation { get; set; }
        internal ICompiledExpressionRoot CompiledRoot;

        /// <summary>Runs the activity in the caller's scope; a workflow runs only on its own (WorkflowInvoker, InvokeWorkflowFile).</summary>
        internal virtual void Run(Env env) =>
            throw new NotSupportedException(GetType().FullName + " runs only as a workflow of its own.");

        /// <summary>Runs this workflow's implementation with its arguments set from the inputs, or else from their defaults.</summary>
        internal IDictionary<string, object> Invoke(IDictionary<string, object> inputs)
        {
            var properties = ArgumentProperties(GetType()).ToList();
            foreach (var name in inputs.Keys)
                if (!properties.Any(p => p.Name == name)) throw new ArgumentException("Workflow " + GetType().FullName + " has no argument " + name + ".");
            var env = new Env(null, this);
            var outputs = new Dictionary<string, Location>();
            foreach (var property in properties)
            {
                var type = property.PropertyType.GetGenericArguments().FirstOrDefault() ?? typeof(object);
                var direction = Argument.DirectionOf(property.PropertyType);
                var location = Location.Create(type);
                var argument = (Argument)property.GetValue(this);
                if (inputs.TryGetValue(property.Name, out var value)) location.Value = value;
                else if (direction != ArgumentDirection.Out && argument?.Expression != null) location.Value = argument.Expression.Evaluate(new Env(null, this));
                env.Add(new RuntimeArgument(property.Name, type, direction), location);
                if (direction != ArgumentDirection.In) outputs[property.Name] = location;
            }
            // Implementation is called anew on every Invoke in this stub, so the activity tree is
            // rebuilt for each run. System.Activities builds it once, when it caches the
            // workflow's metadata.
            Implementation().Run(env);
            return outputs.ToDictionary(o => o.Key, o => o.Value.Value);
        }

        static IEnumerable<PropertyInfo> ArgumentProperties(Type type) =>
            type.GetProperties(BindingFlags.Public | BindingFlags.Instance)
                .Where(p => typeof(Argument).IsAssignableFrom(p.PropertyType))
                .OrderBy(p => p.DeclaringType == type ? 0 : 1).ThenBy(p => p.MetadataToken);
    }

    public abstract class ActivityWithResult : Activity
    {
        internal abstract object Evaluate(Env env);
        internal override void Run(Env env) => Evaluate(env);
    }

    public abstract class Activity<TResult> : ActivityWithResult
    {
        public OutArgument<TResult> Result { get; set; }
    }

    public abstract class CodeActivity : Activity
    {
        protected abstract void Execute(CodeActivityContext context);
        internal override void Run(Env env) => Execute(new CodeActivityContext(env));
    }

    public abstract class CodeActivity<TResult> : Activity<TResult>
    {
        protected abstract TResult Execute(CodeActivityContext context);
        internal override object Evaluate(Env env)
        {
            var ctx = new CodeActivityContext(env);
            var value = Execute(ctx);
            Result?.Set(ctx, value);
            return value;
        }
    }

    public abstract class NativeActivity : Activity
    {
        protected abstract void Execute(NativeActivityContext context);
        internal override void Run(Env env) => Execute(new NativeActivityContext(env));
    }

    /// <summary>A scope: the locations that one workflow argument list, sequence, delegate or catch adds.</summary>
    internal sealed class Env
    {
        internal readonly Env Parent;
        internal readonly Activity Workflow;
        readonly List<LocationReference> refs = new List<LocationReference>();
        readonly List<Location> locations = new List<Location>();

        internal Env(Env parent, Activity workflow = null)
        {
            Parent = parent;
            Workflow = workflow ?? parent?.Workflow;
        }

        internal Env Child() => new Env(this);

        internal void Add(LocationReference reference, Location location)
        {
            refs.Add(reference);
            locations.Add(location);
        }

        internal Location Find(LocationReference reference)
        {
            for (var e = this; e != null; e = e.Parent)
                for (var i = e.refs.Count - 1; i >= 0; i--)
                    if (ReferenceEquals(e.refs[i], reference)) return e.locations[i];
            throw new InvalidOperationException("'" + reference.Name + "' is not in scope in workflow " + Workflow?.GetType().FullName + ".");
        }

        internal Location Find(string name)
        {
            for (var e = this; e != null; e = e.Parent)
                for (var i = e.refs.Count - 1; i >= 0; i--)
                    if (e.refs[i].Name == name) return e.locations[i];
            throw new InvalidOperationException("'" + name + "' is not in scope in workflow " + Workflow?.GetType().FullName + ".");
        }

        /// <summary>Every location of the enclosing scopes, outermost first.</summary>
        internal void Collect(List<LocationReference> allRefs, List<Location> allLocations)
        {
            Parent?.Collect(allRefs, allLocations);
            allRefs.AddRange(refs);
            allLocations.AddRange(locations);
        }

        internal void Declare(IEnumerable<Variable> variables)
        {
            foreach (var v in variables)
            {
                var location = Location.Create(v.Type);
                Add(v, location);
                if (v.DefaultExpression != null) location.Value = v.DefaultExpression.Evaluate(this);
            }
        }
    }

    public class ActivityContext
    {
        internal readonly Env Env;
        internal List<LocationReference> References;
        internal List<Location> Locations;

        internal ActivityContext(Env env) { Env = env; }

        internal ActivityContext(Env env, List<LocationReference> references, List<Location> locations) : this(env)
        {
            References = references;
            Locations = locations;
        }

        /// <summary>
        /// In this stub a null argument makes GetValue return default(T) and makes SetValue do
        /// nothing, whereas System.Activities throws ArgumentNullException for a null argument.
        /// </summary>
        public T GetValue<T>(InArgument<T> argument) => argument == null ? default(T) : argument.Get(this);
        public T GetValue<T>(InOutArgument<T> argument) => argument == null ? default(T) : argument.Get(this);
        public object GetValue(Argument argument) => argument?.Get(this);
        public void SetValue<T>(OutArgument<T> argument, T value) => argument?.Set(this, value);
        public void SetValue<T>(InOutArgument<T> argument, T value) => argument?.Set(this, value);
    }

    public class CodeActivityContext : ActivityContext
    {
        internal CodeActivityContext(Env env) : base(env) { }
    }

    public class NativeActivityContext : ActivityContext
    {
        internal NativeActivityContext(Env env) : base(env) { }

        /// <summary>Runs the action at once, its argument in a scope of its own.</summary>
        public void ScheduleAction<T>(ActivityAction<T> action, T argument) => action?.Run(Env, argument);
        /// <summary>
        /// In this stub the child runs to its end before ScheduleActivity returns, and a null
        /// activity is ignored. System.Activities only queues the child to run after the calling
        /// Execute has returned, and throws ArgumentNullException for null.
        /// </summary>
        public void ScheduleActivity(Activity activity) => activity?.Run(Env);
    }

    public abstract class Location
    {
        public abstract Type LocationType { get; }
        public object Value { get => ValueCore; set => ValueCore = value; }
        protected abstract object ValueCore { get; set; }

        internal static Location Create(Type type) => (Location)Activator.CreateInstance(typeof(Location<>).MakeGenericType(type));
    }

    public class Location<T> : Location
    {
        T value;
        public override Type LocationType => typeof(T);
        public virtual new T Value { get => value; set => this.value = value; }
        protected override object ValueCore { get => Value; set => Value = value == null ? default(T) : (T)value; }
    }

    internal sealed class DelegateLocation<T> : Location<T>
    {
        readonly Func<T> get;
        readonly Action<T> set;
        internal DelegateLocation(Func<T> get, Action<T> set) { this.get = get; this.set = set; }
        public override T Value { get => get(); set => set(value); }
    }

    public abstract class LocationReference
    {
        public string Name { get => NameCore; set => NameCore = value; }
        public Type Type => TypeCore;
        protected virtual string NameCore { get; set; }
        protected abstract Type TypeCore { get; }
    }

    public sealed class RuntimeArgument : LocationReference
    {
        readonly Type type;
        public RuntimeArgument(string name, Type argumentType, ArgumentDirection direction)
        {
            Name = name;
            type = argumentType;
            Direction = direction;
        }
        public ArgumentDirection Direction { get; }
        protected override Type TypeCore => type;
    }

    public enum VariableModifiers { None, Mapped, ReadOnly }

    public abstract class Variable : LocationReference
    {
        public VariableModifiers Modifiers { get; set; }
        internal abstract ActivityWithResult DefaultExpression { get; }
        public object Get(ActivityContext context) => context.Env.Find(this).Value;
        public void Set(ActivityContext context, object value) => context.Env.Find(this).Value = value;
    }

    public sealed class Variable<T> : Variable
    {
        public Variable() { }
        public Variable(string name) { Name = name; }
        public Activity<T> Default { get; set; }
        internal override ActivityWithResult DefaultExpression => Default;
        protected override Type TypeCore => typeof(T);
        public new T Get(ActivityContext context) => (T)context.Env.Find(this).Value;
        public void Set(ActivityContext context, T value) => context.Env.Find(this).Value = value;
    }

    public abstract class DelegateArgument : LocationReference
    {
        public object Get(ActivityContext context) => context.Env.Find(this).Value;
    }

    public sealed class DelegateInArgument<T> : DelegateArgument
    {
        public DelegateInArgument() { }
        public DelegateInArgument(string name) { Name = name; }
        protected override Type TypeCore => typeof(T);
        public new T Get(ActivityContext context) => (T)context.Env.Find(this).Value;
    }

    public abstract class ActivityDelegate
    {
        public string DisplayName { get; set; }
    }

    public sealed class ActivityAction<T> : ActivityDelegate
    {
        public DelegateInArgument<T> Argument { get; set; }
        public Activity Handler { get; set; }

        internal void Run(Env env, T value)
        {
            var scope = env.Child();
            if (Argument != null) scope.Add(Argument, new Location<T> { Value = value });
            Handler?.Run(scope);
        }
    }

    public enum ArgumentDirection { In, Out, InOut }

    public abstract class Argument
    {
        public ActivityWithResult Expression { get; set; }
        /// <summary>
        /// Stored but never read in this stub, where arguments are evaluated in property
        /// declaration order. System.Activities uses EvaluationOrder to order argument evaluation.
        /// </summary>
        public int EvaluationOrder { get; set; }
        public abstract ArgumentDirection Direction { get; }
        public abstract Type ArgumentType { get; }

        internal static ArgumentDirection DirectionOf(Type argumentType) =>
            typeof(OutArgument).IsAssignableFrom(argumentType) ? ArgumentDirection.Out
            : typeof(InOutArgument).IsAssignableFrom(argumentType) ? ArgumentDirection.InOut : ArgumentDirection.In;

        /// <summary>The value of the argument's expression, evaluated in the context's scope.</summary>
        public object Get(ActivityContext context)
        {
            if (Expression == null) return ArgumentType.IsValueType ? Activator.CreateInstance(ArgumentType) : null;
            var value = Expression.Evaluate(context.Env);
            return Direction == ArgumentDirection.In ? value : ((Location)value).Value;
        }

        /// <summary>Writes the value through the argument's reference expression.</summary>
        public void Set(ActivityContext context, object value)
        {
            if (Expression != null) ((Location)Expression.Evaluate(context.Env)).Value = value;
        }
    }

    public abstract class InArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.In;
    }

    public abstract class OutArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.Out;
    }

    public abstract class InOutArgument : Argument
    {
        public override ArgumentDirection Direction => ArgumentDirection.InOut;
    }

    public sealed class InArgument<T> : InArgument
    {
        public InArgument() { }
        public InArgument(T constValue) { Expression = new Expressions.Literal<T>(constValue); }
        public InArgument(Activity<T> expression) { Expression = expression; }
        public InArgument(Variable variable) { Expression = new Expressions.LambdaValue<T>(c => (T)variable.Get(c)); }
        public InArgument(DelegateArgument argument) { Expression = new Expressions.LambdaValue<T>(c => (T)argument.Get(c)); }
        public InArgument(Func<ActivityContext, T> expression) { Expression = new Expressions.LambdaValue<T>(expression); }
        public override Type ArgumentType => typeof(T);
        public new T Get(ActivityContext context) { var v = base.Get(context); return v == null ? default(T) : (T)v; }
        public static implicit operator InArgument<T>(T constValue) => new InArgument<T>(constValue);
        public static implicit operator InArgument<T>(Activity<T> expression) => new InArgument<T>(expression);
        public static implicit operator InArgument<T>(Variable variable) => new InArgument<T>(variable);
    }

    public sealed class OutArgument<T> : OutArgument
    {
        public OutArgument() { }
        public OutArgument(Activity<Location<T>> expression) { Expression = expression; }
        public OutArgument(Variable variable) { Expression = new Expressions.LambdaReference<T>(c => c.Env.Find(variable)); }
        public OutArgument(DelegateArgument argument) { Expression = new Expressions.LambdaReference<T>(c => c.Env.Find(argument)); }
        public override Type ArgumentType => typeof(T);
        public void Set(ActivityContext context, T value) => base.Set(context, value);
        public static implicit operator OutArgument<T>(Activity<Location<T>> expression) => new OutArgument<T>(expression);
        public static implicit operator OutArgument<T>(Variable variable) => new OutArgument<T>(variable);
    }

    public sealed class InOutArgument<T> : InOutArgument
    {
        public InOutArgument() { }
        public InOutArgument(Activity<Location<T>> expression) { Expression = expression; }
        public InOutArgument(Variable variable) { Expression = new Expressions.LambdaReference<T>(c => c.Env.Find(variable)); }
        public override Type ArgumentType => typeof(T);
        public new T Get(ActivityContext context) { var v = base.Get(context); return v == null ? default(T) : (T)v; }
        public void Set(ActivityContext context, T value) => base.Set(context, value);
        public static implicit operator InOutArgument<T>(Activity<Location<T>> expression) => new InOutArgument<T>(expression);
        public static implicit operator InOutArgument<T>(Variable variable) => new InOutArgument<T>(variable);
    }

    public static class WorkflowInvoker
    {
        /// <summary>Runs a workflow with its inputs by argument name; returns its out and in/out values by name.</summary>
        public static IDictionary<string, object> Invoke(Activity workflow, IDictionary<string, object> inputs = null) =>
            workflow.Invoke(inputs ?? new Dictionary<string, object>());
    }
}
