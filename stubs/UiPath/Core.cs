// Stand-in for the UiPath activity library of the namespace UiPath.Core: the browser handle, the
// enums that the UI activities take, and the business exception. Only what the project names.
using System;

namespace UiPath.Core
{
    /// <summary>A handle to a browser window.</summary>
    public class Browser
    {
        // Empty for now: the stand-in browser fills it in later (its window, page and process).
    }

    public enum BrowserType
    {
        // The workflows store Edge also as the raw value 6 ((BrowserType)6).
        Edge = 6
    }

    public enum WaitForReady
    {
        // The workflows leave it unset (an empty argument), so no value is named.
    }

    public enum ClickType
    {
        CLICK_SINGLE,
        Single = CLICK_SINGLE
    }

    public enum MouseButton
    {
        BTN_LEFT,
        Left = BTN_LEFT
    }

    public enum Position
    {
        Center
    }

    /// <summary>An exception that marks a business outcome (e.g. rejected credentials), not a fault.</summary>
    public class BusinessRuleException : Exception
    {
        public BusinessRuleException(string message) : base(message) { }
    }
}
