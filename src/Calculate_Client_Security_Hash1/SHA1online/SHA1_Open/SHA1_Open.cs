/*
 * Opens Edge at a given URL, passes the browser back to the caller, and checks that the expected
 * page loaded. Once the browser is open, the window is maximized and the page is searched for a
 * submit input. If the input is missing, the activity throws. Info log entries are written before
 * the browser opens and after its body finishes.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.SHA1online;

[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.SHA1online")]
public class SHA1_Open : Activity
{
    /// <summary>
    /// OpenBrowser reads this by the name string "in_SHA1URL", so renaming the property breaks that
    /// binding.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_SHA1URL { get; set; }

    /// <summary>
    /// OpenBrowser fills this by name through an ArgumentReference, which lets the caller keep
    /// using the opened browser.
    /// </summary>
    [System.ComponentModel.Category("Output")]
    public OutArgument<Browser> out_SHABrowser { get; set; }

    public SHA1_Open()
    {
        // The runtime calls this delegate to get the activity body, so the tree is built then, not
        // in the constructor.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        #region Activities

        // This is declared on the "Do" sequence so that UiElementExists can write it and the If
        // can read it.
        var isButtonExists = new Variable<bool>("isButtonExists");
        // The browser body receives this argument but never reads it.
        var contextTarget = new DelegateInArgument<object>("ContextTarget");

        // This matches a submit input in an Edge window titled 'SHA1 online'; a different title or
        // tag makes the check fail.
        var hashButtonTarget = new Target
        {
            Selector = new InArgument<string>("<html app='msedge.exe' title='SHA1 online' /><webctrl tag='INPUT' type='submit' />"),
            InformativeScreenshot = "c46ea4eba8a6fba424afb98643179095",
            Id = Guid.Parse("6f86b5ad-294e-484e-94c4-427e80c0f2ef")
        };

        // This runs inside the OpenBrowser scope, so these UI activities act on the browser that
        // was just opened.
        var browserBody = new Sequence
        {
            DisplayName = "Do",
            Variables = { isButtonExists },
            Activities =
            {
                new MaximizeWindow
                {
                    DisplayName = "Maximize Window"
                },
                new UiElementExists
                {
                    Exists = new OutArgument<bool>(isButtonExists),
                    Target = hashButtonTarget,
                    DisplayName = "Element Exists 'hash button'"
                },
                new If
                {
                    Condition = new InArgument<bool>(ctx => !isButtonExists.Get(ctx)),
                    Then = new Sequence
                    {
                        DisplayName = "Then",
                        Activities =
                        {
                            new Throw
                            {
                                // A missing button fails the whole activity; the Else branch is
                                // empty, so a found button simply continues.
                                Exception = new InArgument<Exception>(ctx => new SystemException("Site açılmadı!")),
                                DisplayName = "Throw"
                            }
                        }
                    },
                    Else = new Sequence
                    {
                        DisplayName = "Else"
                    },
                    DisplayName = "If"
                }
            }
        };

        // The final log runs only if the browser body did not throw.
        return new Sequence
        {
            DisplayName = "SHA1_Open",
            Activities =
            {
                new LogMessage
                {
                    Message = new InArgument<object>("SHA1_Open yapılıyor..."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                },
                new OpenBrowser
                {
                    Url = new InArgument<string>(new ArgumentValue<string>("in_SHA1URL")),
                    BrowserType = new InArgument<BrowserType>(BrowserType.Edge),
                    UiBrowser = new OutArgument<Browser>(new ArgumentReference<Browser>("out_SHABrowser")),
                    Body = new ActivityAction<object>
                    {
                        Argument = contextTarget,
                        Handler = browserBody
                    },
                    DisplayName = "Open Browser"
                },
                new LogMessage
                {
                    Message = new InArgument<object>("SHA1_Open yapıldı."),
                    Level = new InArgument<LogLevel>(LogLevel.Info),
                    DisplayName = "Log Message"
                }
            }
        };

        #endregion
    }
}
