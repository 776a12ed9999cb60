/*
 * Opens the dashboard of the ACME System 1 web app. It clicks the Dashboard link inside an
 * attached Edge browser, then looks for the Dashboard heading and throws a SystemException if the
 * heading is not there. The activity is composite: BuildImplementation supplies its tree. An outer
 * sequence logs, runs the browser scope and logs again, and an inner body does the click, the
 * check and the throw. The browser scope writes the browser it used back into io_AcmeBrowser, so
 * the caller keeps the same session for its later steps.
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
public class System1_NavigateTo_Dashboard : Activity
{
    /// <summary>
    /// The ACME System 1 browser, on any page of the logged-in site (they all carry the menu);
    /// handed back showing the dashboard. When null, the scope attaches to the ACME System 1
    /// window by its selector.
    /// </summary>
    [System.ComponentModel.Category("Input/Output")]
    public InOutArgument<Browser> io_AcmeBrowser { get; set; }

    public System1_NavigateTo_Dashboard()
    {
        // The runtime calls BuildImplementation to get the child tree. Each call creates new
        // activities and variables, so instances of this class share none of them.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        #region Activities

        // Only the existence check sets this, and only the If that follows reads it. It is
        // declared on the inner sequence, so it lives for one pass through the browser body.
        var isDashboardShown = new Variable<bool>("isDashboardShown");
        // Names the value that the browser scope hands to its body; nothing in the body reads it.
        var contextTarget = new DelegateInArgument<object>("ContextTarget");

        // Partial selectors: they search the window of the enclosing browser scope.
        var browserBody = new Sequence
        {
            DisplayName = "Do",
            Variables = { isDashboardShown },
            Activities =
            {
                new Click
                {
                    // The link is matched by tag A and the exact text 'Dashboard', so a link whose
                    // text differs, or a button with this text, will not be found by this
                    // selector.
                    Target = new Target
                    {
                        Selector = new InArgument<string>("<webctrl tag='A' innertext='Dashboard' />"),
                        Id = Guid.Parse("e66562d3-bec8-434d-8c8f-720d271c7876")
                    },
                    ClickType = new InArgument<ClickType>(ClickType.CLICK_SINGLE),
                    MouseButton = new InArgument<MouseButton>(MouseButton.BTN_LEFT),
                    DisplayName = "Click 'Dashboard'"
                },
                new UiElementExists
                {
                    Exists = new OutArgument<bool>(isDashboardShown),
                    Target = new Target
                    {
                        Selector = new InArgument<string>("<webctrl tag='H1' innertext='Dashboard' />"),
                        Id = Guid.Parse("5f4371a7-36c6-4b6f-b0c5-3e7d51091389")
                    },
                    DisplayName = "Element Exists 'Dashboard heading'"
                },
                new If
                {
                    Condition = new InArgument<bool>(ctx => !isDashboardShown.Get(ctx)),
                    Then = new Throw
                    {
                        Exception = new InArgument<Exception>(ctx => new SystemException("The dashboard did not open.")),
                        DisplayName = "Throw"
                    },
                    DisplayName = "If"
                }
            }
        };

        // The two log lines surround the scope, so the closing message is written only if the body
        // ran without throwing. When the heading check fails, that message is skipped and the
        // exception leaves the activity.
        return new Sequence
        {
            DisplayName = "System1_NavigateTo_Dashboard",
            Activities =
            {
                new LogMessage
                {
                    // Written at Info before the browser is touched, so the robot's log shows
                    // where this step started.
                    Message = new InArgument<object>("System1_NavigateTo_Dashboard yapılıyor..."),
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
                    Message = new InArgument<object>("System1_NavigateTo_Dashboard yapıldı."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                }
            }
        };

        #endregion
    }
}
