using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Data;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.System1;

[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.System1")]
public class System1_ExtractWIsDataTable : Activity
{
    /// <summary>
    /// Every row of the work items list, one column per column of the list (WIID, Description,
    /// Type, Status, Date), each cell as its text.
    /// </summary>
    [System.ComponentModel.Category("Output")]
    public OutArgument<DataTable> out_TransactionData { get; set; }

    /// <summary>
    /// The ACME System 1 browser, showing the work items list; handed back unchanged. When null,
    /// the scope attaches to the ACME System 1 window by its selector.
    /// </summary>
    [System.ComponentModel.Category("Input/Output")]
    public InOutArgument<Browser> io_AcmeBrowser { get; set; }

    public System1_ExtractWIsDataTable()
    {
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        #region Activities

        var contextTarget = new DelegateInArgument<object>("ContextTarget");

        return new Sequence
        {
            DisplayName = "System1_ExtractWIsDataTable",
            Activities =
            {
                new LogMessage
                {
                    Message = new InArgument<object>("System1_ExtractWIsDataTable yapılıyor..."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                },
                new BrowserScope
                {
                    Browser = new InArgument<Browser>(new ArgumentValue<Browser>("io_AcmeBrowser")),
                    Selector = new InArgument<string>("<html app='msedge.exe' title='ACME System 1*' />"),
                    BrowserType = new InArgument<BrowserType>(BrowserType.Edge),
                    UiBrowser = new OutArgument<Browser>(new ArgumentReference<Browser>("io_AcmeBrowser")),
                    Body = new ActivityAction<object>
                    {
                        Argument = contextTarget,
                        Handler = new ExtractData
                        {
                            // The list's table, only on the work items page: elsewhere the
                            // selector finds nothing and the extraction fails.
                            Target = new Target
                            {
                                Selector = new InArgument<string>("<html app='msedge.exe' title='ACME System 1 - Work Items' /><webctrl tag='TABLE' />"),
                                Id = Guid.Parse("29f13ff0-03a1-4c65-af0a-2a6b4f08d979")
                            },
                            // 0: no limit, every row of the list.
                            MaxNumberOfResults = new InArgument<int>(0),
                            DataTable = new OutArgument<DataTable>(new ArgumentReference<DataTable>("out_TransactionData")),
                            DisplayName = "Extract Structured Data 'Work Items'"
                        }
                    },
                    DisplayName = "Attach Browser 'ACME System 1'"
                },
                new LogMessage
                {
                    Message = new InArgument<object>("System1_ExtractWIsDataTable yapıldı."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                }
            }
        };

        #endregion
    }
}
