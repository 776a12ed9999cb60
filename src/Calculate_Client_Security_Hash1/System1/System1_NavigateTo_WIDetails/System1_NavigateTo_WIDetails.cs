/*
 * Opens a work item's details page in ACME System 1. It navigates the attached Edge browser
 * straight to an address built from the base URL and the item id, then checks for the Work Item
 * Details heading. If the heading is missing, it throws a SystemException that names the id. Both
 * inputs are first copied into workflow variables, because the inner body's expressions read those
 * variables and not the arguments. Since it navigates by address rather than by clicking, it does
 * not depend on which page the window shows. The browser scope writes the browser back into
 * io_AcmeBrowser.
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
public class System1_NavigateTo_WIDetails : Activity
{
    /// <summary>
    /// The work item whose details page is opened.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<int> in_WIID { get; set; }

    /// <summary>
    /// The address of ACME System 1 (e.g. https://acme-system1.example); the details page is
    /// &lt;in_System1_URL&gt;/work-items/&lt;in_WIID&gt;.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_System1_URL { get; set; }

    /// <summary>
    /// The logged-in ACME System 1 browser; handed back showing the work item's details. When
    /// null, the scope attaches to the ACME System 1 window by its selector.
    /// </summary>
    [System.ComponentModel.Category("Input/Output")]
    public InOutArgument<Browser> io_AcmeBrowser { get; set; }

    public System1_NavigateTo_WIDetails()
    {
        // The runtime calls BuildImplementation for the child tree. The variables it creates
        // belong to that tree, and each call makes new ones.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        #region Activities

        // Copy of in_WIID, read by the URL expression and the error message. It stays 0 until its
        // Assign runs, so moving the Assigns after the browser scope would build an address ending
        // in /work-items/0.
        var wiid = new Variable<int>("wiid");
        // Copy of in_System1_URL. Its default is null, and a null value makes the TrimEnd call in
        // the URL expression throw a NullReferenceException.
        var system1Url = new Variable<string>("system1Url");
        // Holds the result of the heading check. It is declared on the inner sequence, so it is
        // new on each pass through the body.
        var isDetailsShown = new Variable<bool>("isDetailsShown");
        var contextTarget = new DelegateInArgument<object>("ContextTarget");

        // Navigates the scope's window; the partial selector then checks the page in that window.
        var browserBody = new Sequence
        {
            DisplayName = "Do",
            Variables = { isDetailsShown },
            Activities =
            {
                new NavigateTo
                {
                    // Slashes are trimmed from the end before the path is appended. With in_WIID
                    // 42, a base of "x" and a base of "x/" both give "x/work-items/42". TrimEnd
                    // removes every trailing '/', so "x//" gives the same result, and
                    // concatenation turns the int into text.
                    Url = new InArgument<string>(ctx => system1Url.Get(ctx).TrimEnd('/') + "/work-items/" + wiid.Get(ctx)),
                    DisplayName = "Navigate To 'work item details'"
                },
                new UiElementExists
                {
                    Exists = new OutArgument<bool>(isDetailsShown),
                    Target = new Target
                    {
                        Selector = new InArgument<string>("<webctrl tag='H1' innertext='Work Item Details' />"),
                        Id = Guid.Parse("011c355c-e26b-4f0e-aba5-ecf68a269991")
                    },
                    DisplayName = "Element Exists 'Work Item Details heading'"
                },
                new If
                {
                    // An unknown WIID shows a "page not found" page: stop here rather than read
                    // empty client fields from it.
                    Condition = new InArgument<bool>(ctx => !isDetailsShown.Get(ctx)),
                    Then = new Throw
                    {
                        Exception = new InArgument<Exception>(ctx => new SystemException("The details page of work item " + wiid.Get(ctx) + " did not open.")),
                        DisplayName = "Throw"
                    },
                    DisplayName = "If"
                }
            }
        };

        // wiid and system1Url are declared here rather than on the inner body. This lets the
        // Assigns set them before the scope runs while the body's expressions can still see them.
        return new Sequence
        {
            DisplayName = "System1_NavigateTo_WIDetails",
            Variables = { wiid, system1Url },
            Activities =
            {
                new LogMessage
                {
                    // Start marker at Info. The matching completion message is written only if the
                    // browser scope returns without an exception.
                    Message = new InArgument<object>("System1_NavigateTo_WIDetails yapılıyor..."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                },
                new Assign
                {
                    To = new OutArgument<int>(wiid),
                    Value = new InArgument<int>(new ArgumentValue<int>("in_WIID")),
                    DisplayName = "Assign : wiid"
                },
                new Assign
                {
                    To = new OutArgument<string>(system1Url),
                    Value = new InArgument<string>(new ArgumentValue<string>("in_System1_URL")),
                    DisplayName = "Assign : system1Url"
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
                    Message = new InArgument<object>("System1_NavigateTo_WIDetails yapıldı."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                }
            }
        };

        #endregion
    }
}
