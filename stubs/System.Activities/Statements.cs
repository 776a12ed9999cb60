// Stand-in for the workflow runtime (System.Activities): the statements the workflows use.
using System.Collections.ObjectModel;

namespace System.Activities.Statements
{
    public sealed class Sequence : NativeActivity
    {
        public Collection<Variable> Variables { get; } = new Collection<Variable>();
        public Collection<Activity> Activities { get; } = new Collection<Activity>();

        protected override void Execute(NativeActivityContext context) { }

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
