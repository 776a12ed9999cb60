// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities: its For Each
// statement. Only what the project's workflows use.
using System.Activities;
using System.Collections;

namespace UiPath.Core.Activities
{
    /// <summary>Runs <see cref="Body"/> once for each item of <see cref="Values"/>, in order.</summary>
    public sealed class ForEach<T> : NativeActivity
    {
        public InArgument<IEnumerable> Values { get; set; }
        public ActivityAction<T> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            foreach (var item in context.GetValue(Values)) context.ScheduleAction(Body, (T)item);
        }
    }
}
