/*
 * Moves the ACME System 1 web app from its dashboard to the work items list. It clicks the Work
 * Items button in an attached Edge browser, then looks for the Work Items heading and throws a
 * SystemException when it is absent. The outer sequence logs, runs the browser scope and logs
 * again. The inner body holds the click, the check and the throw, and they share only the
 * isListShown flag. The scope writes the browser it used back into io_AcmeBrowser for the caller's
 * next step.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.System1;

[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.System1")]
public class System1_NavigateTo_WorkItems : Activity
{
    /// <summary>
    /// The ACME System 1 browser, on its dashboard when called; handed back showing the work items
    /// list. When null, the scope attaches to the ACME System 1 window by its selector.
    /// </summary>
    [System.ComponentModel.Category("Input/Output")]
    public InOutArgument<Browser> io_AcmeBrowser { get; set; }

    public System1_NavigateTo_WorkItems()
    {
        // The runtime calls BuildImplementation for the child tree. Each call makes new activities
        // and variables, so instances share no state.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        #region Activities

        // False until the existence check writes it. The If turns a false value into the
        // exception, so a missing heading stops the activity.
        var isListShown = new Variable<bool>("isListShown");
        // Names the value that the browser scope passes into its body; the body does not read it.
        var contextTarget = new DelegateInArgument<object>("ContextTarget");

        // Partial selectors: they search the window of the enclosing browser scope.
        var browserBody = new Sequence
        {
            DisplayName = "Do",
            Variables = { isListShown },
            Activities =
            {
                new Click
                {
                    // The control is matched by tag BUTTON and the exact text 'Work Items', so a
                    // link with the same text, or a button whose text differs, will not match.
                    Target = new Target
                    {
                        Selector = new InArgument<string>("<webctrl tag='BUTTON' innertext='Work Items' />"),
                        Id = Guid.Parse("d7c29024-51ad-4212-817a-5448de3d3ff7")
                    },
                    ClickType = new InArgument<ClickType>(ClickType.CLICK_SINGLE),
                    MouseButton = new InArgument<MouseButton>(MouseButton.BTN_LEFT),
                    DisplayName = "Click 'Work Items'"
                },
                new UiElementExists
                {
                    Exists = new OutArgument<bool>(isListShown),
                    Target = new Target
                    {
                        Selector = new InArgument<string>("<webctrl tag='H1' innertext='Work Items' />"),
                        Id = Guid.Parse("e0517301-0874-43ba-bb73-4d5c3cf2cc17")
                    },
                    DisplayName = "Element Exists 'Work Items heading'"
                },
                new If
                {
                    Condition = new InArgument<bool>(ctx => !isListShown.Get(ctx)),
                    Then = new Throw
                    {
                        Exception = new InArgument<Exception>(ctx => new SystemException("The work items list did not open.")),
                        DisplayName = "Throw"
                    },
                    DisplayName = "If"
                }
            }
        };

        // The log lines surround the scope, so the closing message appears only when the list
        // heading was found. A thrown exception skips that message and leaves the activity.
        return new Sequence
        {
            DisplayName = "System1_NavigateTo_WorkItems",
            Activities =
            {
                new LogMessage
                {
                    // Start marker at Info, written before the scope attaches to the browser.
                    Message = new InArgument<object>("System1_NavigateTo_WorkItems yapılıyor..."),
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
                        Handler = browserBody
                    },
                    DisplayName = "Attach Browser 'ACME System 1'"
                },
                new LogMessage
                {
                    Message = new InArgument<object>("System1_NavigateTo_WorkItems yapıldı."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                }
            }
        };

        #endregion
    }
}
