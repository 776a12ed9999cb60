using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Logs that the current transaction is retried and counts io_RetryNumber up by one.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class RetryCurrentTransaction : Activity
{
    /// <summary>
    /// How often the current transaction has been retried; one more when the workflow ends.
    /// </summary>
    [System.ComponentModel.Category("Input/Output")]
    public InOutArgument<int> io_RetryNumber { get; set; }

    public RetryCurrentTransaction()
    {
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        // The retry number as it came in, for the lambdas (they read variables, not arguments).
        var retryNumber = new Variable<int>("retryNumber") { Default = new ArgumentValue<int>("io_RetryNumber") };

        return new Sequence
        {
            DisplayName = "Retry Current Transaction",
            Variables = { retryNumber },
            Activities =
            {
                new LogMessage
                {
                    Message = new InArgument<object>(ctx => "Retrying the current transaction: retry " + (retryNumber.Get(ctx) + 1) + "."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                },
                new Assign
                {
                    To = new OutArgument<int>(new ArgumentReference<int>("io_RetryNumber")),
                    Value = new InArgument<int>(ctx => retryNumber.Get(ctx) + 1),
                    DisplayName = "Assign io_RetryNumber"
                }
            }
        };
    }
}
