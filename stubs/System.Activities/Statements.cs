// Stand-in for the workflow runtime (System.Activities): the statements the workflows use.
using System.Collections.ObjectModel;

namespace System.Activities.Statements
{
    public sealed class Sequence : Activity
    {
        public Collection<Variable> Variables { get; } = new Collection<Variable>();
        public Collection<Activity> Activities { get; } = new Collection<Activity>();

        internal override void Run(Env env)
        {
            var scope = env.Child();
            scope.Declare(Variables);
            foreach (var activity in Activities) activity?.Run(scope);
        }
    }

    public sealed class Assign : CodeActivity
    {
        public OutArgument To { get; set; }
        public InArgument Value { get; set; }
        protected override void Execute(CodeActivityContext context) => To.Set(context, Value.Get(context));
    }

    public sealed class If : NativeActivity
    {
        public InArgument<bool> Condition { get; set; }
        public Activity Then { get; set; }
        public Activity Else { get; set; }

        protected override void Execute(NativeActivityContext context) =>
            context.ScheduleActivity(Condition.Get(context) ? Then : Else);
    }

    public sealed class Throw : CodeActivity
    {
        public InArgument<Exception> Exception { get; set; }
        protected override void Execute(CodeActivityContext context) => throw Exception.Get(context);
    }
}

namespace System.Activities.Statements
{
    using System.Linq;

    public abstract class Catch
    {
        public abstract Type ExceptionType { get; }
        internal abstract void Run(Env env, Exception exception);
    }

    public sealed class Catch<TException> : Catch where TException : Exception
    {
        public ActivityAction<TException> Action { get; set; }
        public override Type ExceptionType => typeof(TException);
        internal override void Run(Env env, Exception exception) => Action?.Run(env, (TException)exception);
    }

    public sealed class TryCatch : Activity
    {
        public Activity Try { get; set; }
        public Collection<Catch> Catches { get; } = new Collection<Catch>();
        public Activity Finally { get; set; }

        internal override void Run(Env env)
        {
            try
            {
                Try?.Run(env);
            }
            catch (Exception e) when (Catches.Any(c => c.ExceptionType.IsInstanceOfType(e)))
            {
                Catches.First(c => c.ExceptionType.IsInstanceOfType(e)).Run(env, e);
            }
            finally
            {
                Finally?.Run(env);
            }
        }
    }

    /// <summary>Runs its states from InitialState until a final state has run its Entry.</summary>
    public sealed class StateMachine : Activity
    {
        public State InitialState { get; set; }
        public Collection<State> States { get; } = new Collection<State>();
        public Collection<Variable> Variables { get; } = new Collection<Variable>();

        internal override void Run(Env env)
        {
            var scope = env.Child();
            scope.Declare(Variables);
            // A null InitialState simply ends the run here, whereas System.Activities rejects such
            // a state machine at validation.
            for (var state = InitialState; state != null;)
                state = state.Run(scope);
        }
    }

    public sealed class State
    {
        public string DisplayName { get; set; }
        public Activity Entry { get; set; }
        public Activity Exit { get; set; }
        public bool IsFinal { get; set; }
        public Collection<Transition> Transitions { get; } = new Collection<Transition>();
        public Collection<Variable> Variables { get; } = new Collection<Variable>();

        /// <summary>Runs the state and the first transition whose condition holds; returns the next state.</summary>
        internal State Run(Env env)
        {
            var scope = env.Child();
            scope.Declare(Variables);
            Entry?.Run(scope);
            if (IsFinal) return null;
            // Here triggers run one after another in collection order, the first transition whose
            // condition holds is taken, and the state throws when none holds; in System.Activities
            // the triggers are scheduled together, and a false condition makes the machine wait on
            // that trigger again instead of failing.
            foreach (var transition in Transitions)
            {
                transition.Trigger?.Run(scope);
                if (transition.Condition != null && !(bool)transition.Condition.Evaluate(scope)) continue;
                Exit?.Run(scope);
                transition.Action?.Run(scope);
                return transition.To;
            }
            throw new InvalidOperationException("State '" + DisplayName + "' has no transition whose condition holds.");
        }
    }

    public sealed class Transition
    {
        public string DisplayName { get; set; }
        public Activity Trigger { get; set; }
        public Activity<bool> Condition { get; set; }
        public State To { get; set; }
        public Activity Action { get; set; }
    }
}
