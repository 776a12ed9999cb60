// Stand-in for the UiPath activity library of the namespace UiPath.Testing.Activities: the check
// that the test case workflows (Tests\*.xaml) end with. Only the members that they use.
using System;
using System.Activities;
using UiPath.Core.Activities;

namespace UiPath.Testing.Activities
{
    /// <summary>
    /// Verifies that <see cref="Expression"/> holds. True: writes <c>Info Verification passed: …</c>
    /// to the robot's log. False: writes <c>Error Verification failed: …</c> and throws an exception
    /// with that text, which ends the test case. The text is <see cref="OutputMessageFormat"/>, taken
    /// as it is.
    /// </summary>
    public sealed class VerifyExpression : CodeActivity
    {
        public InArgument<bool> Expression { get; set; }
        public InArgument<string> OutputMessageFormat { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var message = context.GetValue(OutputMessageFormat);
            if (context.GetValue(Expression))
            {
                RobotLog.Write(LogLevel.Info, "Verification passed: " + message);
                return;
            }
            RobotLog.Write(LogLevel.Error, "Verification failed: " + message);
            throw new Exception("Verification failed: " + message);
        }
    }
}
