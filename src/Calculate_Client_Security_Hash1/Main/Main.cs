/*
 * Runs a transaction-by-transaction business process as a workflow state machine of four states
 * that share the variables declared at the end of GetImplementation. Initialization loads settings
 * once, checks the consecutive system exception limit and opens the applications. Get Transaction
 * Data then fetches the next work item, Process Transaction runs it and records its status, and
 * the machine loops between those two until no item is left or a stop is requested. A system
 * exception sends control back to Initialization, while a failed initialization goes straight to
 * End Process, which closes the applications and may fault the run. All conditions and values are
 * VB texts, evaluated through the compiled root registered in the constructor, so a text changed
 * here must be changed there too.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Data;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1
{
    /// <summary>
    /// The start of the process: a state machine that initialises (settings, applications), takes
    /// one transaction at a time, processes it, sets its status, and closes everything at the end.
    /// Its VB texts run through the compiled root Main_Expressions.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1")]
    public class Main : System.Activities.Activity
    {
        /// <summary>
        /// Input argument of the process; none of the VB texts built in GetImplementation refer to
        /// it by name.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.String> in_OrchestratorQueueFolder { get; set; }

        /// <summary>
        /// Input argument of the process; like in_OrchestratorQueueFolder, it is not named by any
        /// text in GetImplementation.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.String> in_OrchestratorQueueName { get; set; }

        /// <summary>
        /// Sets up the VB context (namespaces, compiled root) and defers building the tree to
        /// GetImplementation.
        /// </summary>
        public Main()
        {
            // Starts empty; each GetImplementation call copies it into IdRefDictionary, so entries
            // added here would carry into every tree built.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the VB texts use short names, such as Screen from
            // System.Windows.Forms in the first-run log and Convert from System in the
            // Process.xaml and End Process texts.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
                        "System", "System.Activities", "System.Activities.Statements", "System.Collections.Generic",
                        "System.Data", "System.Linq", "System.Windows.Forms", "UiPath.Core", "UiPath.Core.Activities"});
            // The runtime calls this delegate when it needs the body, so the state machine is not
            // built during construction.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // Every VisualBasicValue and VisualBasicReference text below is evaluated through
            // Main_Expressions, so a text changed here must be changed there as well.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_21d4.Main_Expressions(this));
        }

        /// <summary>
        /// Returns a new state machine on each call, entering at Initialization and ending in End
        /// Process, its only final state.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Has to run before any Init call below, because Init adds to this dictionary and
            // would fail on a null one; the copy keeps the constructor's entries apart from this
            // tree's.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The states are created empty first, so transitions can point to any of them,
            // including back to Initialization, before their entries are filled in.
            var initialization = new State { DisplayName = "Initialization" };
            // Entered after a successful initialization and after each processed transaction.
            var getTransactionData = new State { DisplayName = "Get Transaction Data" };
            // Entered only when Get Transaction Data produced a non-Nothing TransactionItem.
            var processTransaction = new State { DisplayName = "Process Transaction" };
            // IsFinal makes the state machine complete once this state's entry has run; it has no
            // transitions.
            var endProcess = new State { DisplayName = "End Process", IsFinal = true };

            // Initialization: settings on the first run, the consecutive-exceptions guard, then the
            // applications. An exception here is kept in SystemException and ends the process.
            initialization.Entry = (Sequence)Init(new Sequence
            {
                DisplayName = "Initialization",
                Activities =
                {
                    new TryCatch
                    {
                        // Any exception from the reset, the settings, the limit check or
                        // InitAllApplications.xaml is stored in SystemException by CatchInto, and
                        // the transitions below then route on that variable.
                        DisplayName = "Try initializing settings and applications",
                        Try = new Sequence
                        {
                            Activities =
                            {
                                new Assign
                                {
                                    // Needed on re-entry from Process Transaction: without this
                                    // reset, the exception that caused the re-entry would trip the
                                    // failure transition even if initialization now succeeded.
                                    To = new OutArgument<Exception>(new VisualBasicReference<Exception>("SystemException")),
                                    Value = new InArgument<Exception>(new VisualBasicValue<Exception>("Nothing")),
                                    DisplayName = "Reset SystemException"
                                },
                                new If
                                {
                                    DisplayName = "First run",
                                    Condition = new InArgument<bool>(new VisualBasicValue<bool>("Config is Nothing")),
                                    Then = new Sequence
                                    {
                                        Activities =
                                        {
                                            new LogMessage
                                            {
                                                // Config is Nothing only until InitAllSettings.xaml
                                                // has filled it, so this resolution log and the
                                                // settings load run once per job, not on each
                                                // re-initialization after a system exception.
                                                Level = new InArgument<LogLevel>(LogLevel.Info),
                                                Message = new InArgument<object>(new VisualBasicValue<object>("\"The primary screen resolution is: \"+Screen.PrimaryScreen.Bounds.Width.ToString+\" x \"+ Screen.PrimaryScreen.Bounds.Height.ToString"))
                                            },
                                            new InvokeWorkflowFile
                                            {
                                                DisplayName = "InitAllSettings.xaml - Invoke Workflow File",
                                                AssemblyName = "Calculate Client Security Hash1",
                                                WorkflowFileName = new InArgument<string>(@"Framework\InitAllSettings.xaml"),
                                                Arguments = new Dictionary<string, Argument>
                                                {
                                                    { "out_AssetValue", new OutArgument<object>(new VisualBasicReference<object>("AssetValue")) },
                                                    { "out_Config", new OutArgument<Dictionary<string, object>>(new VisualBasicReference<Dictionary<string, object>>("Config")) },
                                                    { "in_ConfigSheets", new InArgument<string[]>(new VisualBasicValue<string[]>("{\"Settings\", \"Constants\"}")) },
                                                    { "in_ConfigFile", new InArgument<string>(@"Data\Config.xlsx") }
                                                }
                                            },
                                            new AddLogFields
                                            {
                                                Fields = { { "logF_BusinessProcessName", new InArgument<string>(new VisualBasicValue<string>("Config(\"logF_BusinessProcessName\").ToString")) } }
                                            }
                                        }
                                    }
                                },
                                new If
                                {
                                    DisplayName = "Max consecutive system exceptions reached",
                                    Condition = new InArgument<bool>(new VisualBasicValue<bool>("Cint(Config(\"MaxConsecutiveSystemExceptions\"))>0 AndAlso ConsecutiveSystemExceptions>=Cint(Config(\"MaxConsecutiveSystemExceptions\"))")),
                                    Then = new Throw
                                    {
                                        Exception = new InArgument<Exception>(new VisualBasicValue<Exception>("new Exception(Config(\"ExceptionMessage_ConsecutiveErrors\").ToString + \" Consecutive retry number: \" + (ConsecutiveSystemExceptions+1).ToString)"))
                                    }
                                },
                                new InvokeWorkflowFile
                                {
                                    DisplayName = "InitAllApplications.xaml - Invoke Workflow File",
                                    AssemblyName = "Calculate Client Security Hash1",
                                    WorkflowFileName = new InArgument<string>(@"Framework\InitAllApplications.xaml"),
                                    Arguments = new Dictionary<string, Argument>
                                    {
                                        { "in_AssetValue", new InArgument<object>(new VisualBasicValue<object>("AssetValue")) },
                                        { "in_TransactionData", new InArgument<DataTable>(new VisualBasicValue<DataTable>("dt_TransactionData")) },
                                        { "in_Config", new InArgument<Dictionary<string, object>>(new VisualBasicValue<Dictionary<string, object>>("Config")) },
                                        { "out_AcmeBrowser", new OutArgument<Browser>(new VisualBasicReference<Browser>("AcmeBrowser")) },
                                        { "out_SHABrowser", new OutArgument<Browser>(new VisualBasicReference<Browser>("SHABrowser")) },
                                        { "out_WIList", new OutArgument<DataRow[]>(new VisualBasicReference<DataRow[]>("WIList")) }
                                    }
                                }
                            }
                        },
                        Catches =
                        {
                            CatchInto("Exception", "Exception", "SystemException")
                        }
                    }
                }
            }, "Sequence_Initialization");
            // Paired with the next transition: the two conditions are exact opposites, so exactly
            // one of them fires once the entry is done.
            initialization.Transitions.Add(new Transition
            {
                DisplayName = "Successful",
                Condition = new VisualBasicValue<bool>("SystemException is Nothing"),
                To = getTransactionData
            });
            // Reached when settings or applications could not start, or when the consecutive limit
            // check threw. For example, with MaxConsecutiveSystemExceptions 3 and
            // ConsecutiveSystemExceptions 3, the message ends with Consecutive retry number: 4. A
            // limit of 0 disables the check.
            initialization.Transitions.Add(new Transition
            {
                DisplayName = "System Exception (failed initialization)",
                Condition = new VisualBasicValue<bool>("SystemException isNot Nothing"),
                Action = Log(LogLevel.Fatal, "\"System exception at initialization: \" + SystemException.Message + \" at Source: \" + SystemException.Source"),
                To = endProcess
            });

            // Get Transaction Data: stops when asked to, else the next work item; past the last
            // one TransactionItem is Nothing.
            var shouldStop = new Variable<bool> { Name = "ShouldStop" };
            // ShouldStop is local to this entry; a stop request and a failed fetch both leave
            // TransactionItem as Nothing, which is what sends control to End Process.
            getTransactionData.Entry = (Sequence)Init(new Sequence
            {
                DisplayName = "Get Transaction Data",
                Variables = { shouldStop },
                Activities =
                {
                    new ShouldStop { Result = new OutArgument<bool>(new VisualBasicReference<bool>("ShouldStop")) },
                    new If
                    {
                        Condition = new InArgument<bool>(new VisualBasicValue<bool>("ShouldStop")),
                        Then = new Sequence
                        {
                            Activities =
                            {
                                Log(LogLevel.Info, "\"Stop process requested.\""),
                                new Assign
                                {
                                    To = new OutArgument<DataRow>(new VisualBasicReference<DataRow>("TransactionItem")),
                                    Value = new InArgument<DataRow>(new VisualBasicValue<DataRow>("Nothing "))
                                }
                            }
                        },
                        Else = new TryCatch
                        {
                            Try = new Sequence
                            {
                                Activities =
                                {
                                    new InvokeWorkflowFile
                                    {
                                        // Fills the transaction ID, both fields and
                                        // TransactionItem from WIList (produced by
                                        // InitAllApplications.xaml) for the current
                                        // TransactionNumber. TransactionNumber is raised only
                                        // after this call returns without an exception.
                                        DisplayName = "GetTransactionData.xaml - Invoke Workflow File",
                                        AssemblyName = "Calculate Client Security Hash1",
                                        WorkflowFileName = new InArgument<string>(@"Framework\GetTransactionData.xaml"),
                                        Arguments = new Dictionary<string, Argument>
                                        {
                                            { "out_TransactionField2", new OutArgument<string>(new VisualBasicReference<string>("TransactionField2")) },
                                            { "out_TransactionField1", new OutArgument<string>(new VisualBasicReference<string>("TransactionField1")) },
                                            { "out_TransactionID", new OutArgument<string>(new VisualBasicReference<string>("TransactionID")) },
                                            { "io_dt_TransactionData", new InOutArgument<DataTable>(new VisualBasicReference<DataTable>("dt_TransactionData")) },
                                            { "in_WIList", new InArgument<DataRow[]>(new VisualBasicValue<DataRow[]>("WIList")) },
                                            { "out_TransactionItem", new OutArgument<DataRow>(new VisualBasicReference<DataRow>("TransactionItem")) },
                                            { "in_TransactionNumber", new InArgument<int>(new VisualBasicValue<int>("TransactionNumber")) },
                                            { "in_Config", new InArgument<Dictionary<string, object>>(new VisualBasicValue<Dictionary<string, object>>("Config")) }
                                        }
                                    },
                                    new Assign
                                    {
                                        To = new OutArgument<int>(new VisualBasicReference<int>("TransactionNumber")),
                                        Value = new InArgument<int>(new VisualBasicValue<int>("TransactionNumber + 1")),
                                        DisplayName = "Increment transaction index"
                                    }
                                }
                            },
                            Catches =
                            {
                                new Catch<Exception>
                                {
                                    // A failed fetch is logged with the config message and the
                                    // current TransactionNumber, then treated like an empty queue:
                                    // TransactionItem becomes Nothing and the No Data transition
                                    // ends the process, logging it as no more data.
                                    Action = new ActivityAction<Exception>
                                    {
                                        Argument = new DelegateInArgument<Exception>("Exception"),
                                        Handler = new Sequence
                                        {
                                            Activities =
                                            {
                                                Log(LogLevel.Error, "Config(\"LogMessage_GetTransactionDataError\").ToString+TransactionNumber.ToString+\". \"+Exception.Message+\" at Source: \"+Exception.Source"),
                                                new Assign
                                                {
                                                    To = new OutArgument<DataRow>(new VisualBasicReference<DataRow>("TransactionItem")),
                                                    Value = new InArgument<DataRow>(new VisualBasicValue<DataRow>("Nothing "))
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }, "Sequence_GetTransactionData");
            // Runs after the increment, so it logs the number already advanced: for the first item
            // TransactionNumber goes from 1 to 2 and 2 is logged.
            getTransactionData.Transitions.Add(new Transition
            {
                DisplayName = "New Transaction",
                Condition = new VisualBasicValue<bool>("TransactionItem IsNot Nothing"),
                Action = Log(LogLevel.Info, "Config(\"LogMessage_GetTransactionData\").ToString+TransactionNumber.ToString"),
                To = processTransaction
            });
            // Covers the end of the list, a stop request and a failed fetch alike, since all three
            // leave TransactionItem as Nothing.
            getTransactionData.Transitions.Add(new Transition
            {
                DisplayName = "No Data",
                Condition = new VisualBasicValue<bool>("TransactionItem Is Nothing"),
                Action = Log(LogLevel.Info, "\"Process finished due to no more transaction data\""),
                To = endProcess
            });

            // Process Transaction: a business rule exception or a system exception is kept for the
            // transitions; each outcome sets the transaction status.
            processTransaction.Entry = (Sequence)Init(new Sequence
            {
                DisplayName = "Process Transaction",
                Activities =
                {
                    new Assign
                    {
                        // Clears the previous transaction's business exception, so the transitions
                        // below see only this transaction's outcome. SystemException needs no
                        // reset here, because every system exception passes through
                        // Initialization, which clears it.
                        To = new OutArgument<BusinessRuleException>(new VisualBasicReference<BusinessRuleException>("BusinessException")),
                        Value = new InArgument<BusinessRuleException>(new VisualBasicValue<BusinessRuleException>("Nothing  "))
                    },
                    new TryCatch
                    {
                        Try = new Sequence
                        {
                            Activities =
                            {
                                new InvokeWorkflowFile
                                {
                                    // Convert.ToInt32 turns a Nothing TransactionID into 0 and
                                    // throws on text that is not an integer; such a failure is
                                    // caught below as a system exception. The success status call
                                    // that follows runs only if Process.xaml returns normally.
                                    DisplayName = "Process.xaml - Invoke Workflow File",
                                    AssemblyName = "Calculate Client Security Hash1",
                                    WorkflowFileName = new InArgument<string>(@"Framework\Process.xaml"),
                                    Arguments = new Dictionary<string, Argument>
                                    {
                                        { "in_WIID", new InArgument<int>(new VisualBasicValue<int>("Convert.ToInt32(TransactionID)")) },
                                        { "in_SHABrowser", new InArgument<Browser>(new VisualBasicValue<Browser>("SHABrowser")) },
                                        { "in_AcmeBrowser", new InArgument<Browser>(new VisualBasicValue<Browser>("AcmeBrowser")) },
                                        { "in_Config", new InArgument<Dictionary<string, object>>(new VisualBasicValue<Dictionary<string, object>>("Config")) },
                                        { "in_TransactionItem", new InArgument<DataRow>(new VisualBasicValue<DataRow>("TransactionItem")) }
                                    }
                                },
                                SetTransactionStatus("Nothing", "Nothing  ", "exception")
                            }
                        },
                        Catches =
                        {
                            new Catch<BusinessRuleException>
                            {
                                // A BusinessRuleException is handled here; any other exception
                                // goes to the Catch<Exception> below, which treats it as a system
                                // exception.
                                Action = new ActivityAction<BusinessRuleException>
                                {
                                    Argument = new DelegateInArgument<BusinessRuleException>("Exception"),
                                    Handler = new Sequence
                                    {
                                        Activities =
                                        {
                                            new Assign
                                            {
                                                // Exception here is the delegate argument of this
                                                // catch; it is kept in BusinessException so the
                                                // Business Exception transition can fire.
                                                To = new OutArgument<BusinessRuleException>(new VisualBasicReference<BusinessRuleException>("BusinessException")),
                                                Value = new InArgument<BusinessRuleException>(new VisualBasicValue<BusinessRuleException>("Exception "))
                                            },
                                            SetTransactionStatus("Nothing", "BusinessException", "exception")
                                        }
                                    }
                                }
                            },
                            new Catch<Exception>
                            {
                                Action = new ActivityAction<Exception>
                                {
                                    Argument = new DelegateInArgument<Exception>("Exception"),
                                    Handler = new Sequence
                                    {
                                        Activities =
                                        {
                                            new Assign
                                            {
                                                // Stores the failure for the System Exception
                                                // transition before the status call, which reads
                                                // SystemException.
                                                To = new OutArgument<Exception>(new VisualBasicReference<Exception>("SystemException")),
                                                Value = new InArgument<Exception>(new VisualBasicValue<Exception>("Exception"))
                                            },
                                            SetTransactionStatus("SystemException", "Nothing  ", "exception")
                                        }
                                    }
                                }
                            }
                        }
                    }
                }
            }, "Sequence_ProcessTransaction");
            // Sends control back to Initialization, which clears SystemException, skips reloading
            // settings because Config is already set, checks the consecutive limit and reopens the
            // applications.
            processTransaction.Transitions.Add(new Transition
            {
                DisplayName = "System Exception",
                Condition = new VisualBasicValue<bool>("SystemException IsNot Nothing"),
                To = initialization
            });
            // Like Success, this moves on to the next item; a business rule exception does not
            // re-initialize anything.
            processTransaction.Transitions.Add(new Transition
            {
                DisplayName = "Business Exception",
                Condition = new VisualBasicValue<bool>("BusinessException IsNot Nothing"),
                To = getTransactionData
            });
            // Together with the two transitions above, this covers every outcome, because Process
            // Transaction leaves at most one of the two exceptions set.
            processTransaction.Transitions.Add(new Transition
            {
                DisplayName = "Success",
                Condition = new VisualBasicValue<bool>("SystemException Is Nothing And BusinessException is Nothing"),
                To = getTransactionData
            });

            // End Process: closes the applications (killing them when that fails) and faults the
            // run when a system exception is left and the settings ask for it.
            endProcess.Entry = (Sequence)Init(new Sequence
            {
                DisplayName = "End Process",
                Activities =
                {
                    new TryCatch
                    {
                        // Called with no arguments; if closing fails, the catch logs a warning and
                        // runs KillAllProcesses.xaml instead.
                        Try = new InvokeWorkflowFile
                        {
                            DisplayName = "CloseAllApplications.xaml - Invoke Workflow File",
                            AssemblyName = "Calculate Client Security Hash1",
                            WorkflowFileName = new InArgument<string>(@"Framework\CloseAllApplications.xaml"),
                            Arguments = new Dictionary<string, Argument>()
                        },
                        Catches =
                        {
                            new Catch<Exception>
                            {
                                // A failure inside KillAllProcesses.xaml is not caught here and
                                // would end the state machine with that exception.
                                Action = new ActivityAction<Exception>
                                {
                                    Argument = new DelegateInArgument<Exception>("Exception"),
                                    Handler = new Sequence
                                    {
                                        Activities =
                                        {
                                            Log(LogLevel.Warn, "\"Applications failed to close gracefully. \"+Exception.Message+\" at Source: \"+Exception.Source"),
                                            new InvokeWorkflowFile
                                            {
                                                DisplayName = "KillAllProcesses.xaml - Invoke Workflow File",
                                                AssemblyName = "Calculate Client Security Hash1",
                                                WorkflowFileName = new InArgument<string>(@"Framework\KillAllProcesses.xaml"),
                                                Arguments = new Dictionary<string, Argument>()
                                            }
                                        }
                                    }
                                }
                            }
                        }
                    },
                    new If
                    {
                        DisplayName = "Mark job as faulted",
                        Condition = new InArgument<bool>(new VisualBasicValue<bool>("SystemException IsNot Nothing AndAlso (Config Is Nothing OrElse Convert.ToBoolean(Config(\"ShouldMarkJobAsFaulted\")))")),
                        Then = new Throw { Exception = new InArgument<Exception>(new VisualBasicValue<Exception>("SystemException")) }
                    }
                }
            }, "Sequence_EndProcess");

            // The variables below are shared by all four states. TransactionNumber starts at 1;
            // RetryNumber and ConsecutiveSystemExceptions start at 0 and change only through the
            // InOut arguments of SetTransactionStatus.xaml. Config stays Nothing until the first
            // initialization loads it, which is why End Process checks for Nothing before reading
            // ShouldMarkJobAsFaulted.
            return (StateMachine)Init(new StateMachine
            {
                DisplayName = "General Business Process",
                InitialState = initialization,
                States = { initialization, getTransactionData, processTransaction, endProcess },
                Variables =
                {
                    new Variable<DataRow> { Name = "TransactionItem" },
                    new Variable<Exception> { Name = "SystemException" },
                    new Variable<BusinessRuleException> { Name = "BusinessException" },
                    new Variable<int> { Name = "TransactionNumber", Default = new Literal<int>(1) },
                    new Variable<Dictionary<string, object>> { Name = "Config" },
                    new Variable<int> { Name = "RetryNumber" },
                    new Variable<string> { Name = "TransactionField2" },
                    new Variable<string> { Name = "TransactionField1" },
                    new Variable<string> { Name = "TransactionID" },
                    new Variable<DataTable> { Name = "dt_TransactionData" },
                    new Variable<int> { Name = "ConsecutiveSystemExceptions" },
                    new Variable<object> { Name = "AssetValue" },
                    new Variable<DataRow[]> { Name = "WIList" },
                    new Variable<Browser> { Name = "AcmeBrowser" },
                    new Variable<Browser> { Name = "SHABrowser" }
                }
            }, "StateMachine_1");
        }

        /// <summary>A log line whose message is one of the root's texts.</summary>
        private static LogMessage Log(LogLevel level, string messageText) => new LogMessage
        {
            Level = new InArgument<LogLevel>(level),
            Message = new InArgument<object>(new VisualBasicValue<object>(messageText))
        };

        /// <summary>A catch that keeps the exception in a variable of the state machine.</summary>
        private static Catch<Exception> CatchInto(string argumentName, string valueText, string variableName) => new Catch<Exception>
        {
            Action = new ActivityAction<Exception>
            {
                Argument = new DelegateInArgument<Exception>(argumentName),
                Handler = new Assign
                {
                    To = new OutArgument<Exception>(new VisualBasicReference<Exception>(variableName)),
                    Value = new InArgument<Exception>(new VisualBasicValue<Exception>(valueText))
                }
            }
        };

        /// <summary>
        /// SetTransactionStatus with its own catch, which only logs: the status is set after success,
        /// after a business rule exception and after a system exception.
        /// </summary>
        private static TryCatch SetTransactionStatus(string systemExceptionText, string businessExceptionText, string caughtName) => new TryCatch
        {
            Try = new InvokeWorkflowFile
            {
                DisplayName = "SetTransactionStatus.xaml - Invoke Workflow File",
                AssemblyName = "Calculate Client Security Hash1",
                WorkflowFileName = new InArgument<string>(@"Framework\SetTransactionStatus.xaml"),
                Arguments = new Dictionary<string, Argument>
                {
                    { "in_TransactionField2", new InArgument<string>(new VisualBasicValue<string>("TransactionField2")) },
                    { "in_TransactionField1", new InArgument<string>(new VisualBasicValue<string>("TransactionField1")) },
                    { "io_RetryNumber", new InOutArgument<int>(new VisualBasicReference<int>("RetryNumber")) },
                    { "in_SystemException", new InArgument<Exception>(new VisualBasicValue<Exception>(systemExceptionText)) },
                    { "io_ConsecutiveSystemExceptions", new InOutArgument<int>(new VisualBasicReference<int>("ConsecutiveSystemExceptions")) },
                    { "in_Config", new InArgument<Dictionary<string, object>>(new VisualBasicValue<Dictionary<string, object>>("Config")) },
                    { "in_TransactionItem", new InArgument<DataRow>(new VisualBasicValue<DataRow>("Nothing ")) },
                    { "io_TransactionNumber", new InOutArgument<int>(new VisualBasicReference<int>("TransactionNumber")) },
                    { "in_TransactionID", new InArgument<string>(new VisualBasicValue<string>("TransactionID")) },
                    { "in_BusinessException", new InArgument<BusinessRuleException>(new VisualBasicValue<BusinessRuleException>(businessExceptionText)) }
                }
            },
            Catches =
            {
                new Catch<Exception>
                {
                    // caughtName must match the name used in the log text; VB ignores case, so the
                    // exception passed in by every call resolves to this delegate argument.
                    Action = new ActivityAction<Exception>
                    {
                        Argument = new DelegateInArgument<Exception>(caughtName),
                        Handler = Log(LogLevel.Error, "\"SetTransactionStatus.xaml failed: \"+exception.Message+\" at Source: \"+exception.Source")
                    }
                }
            }
        };

        /// <summary>
        /// Node-to-id map shared by every tree built; see the copy at the start of
        /// GetImplementation.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Rebuilt on each GetImplementation call and filled by Init with each state's entry and
        /// the state machine itself.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Records the node under its id and returns it unchanged, so it can wrap an object
        /// initializer that the caller then casts back.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Dictionary.Add throws when the same node is added twice, so each node goes through
            // Init only once per tree.
            this.IdRefDictionary.Add(node, idRef);
            // Returned as object; callers cast it back to Sequence or StateMachine.
            return node;
        }
    }
}
