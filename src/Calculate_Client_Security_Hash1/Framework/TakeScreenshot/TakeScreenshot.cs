using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Drawing;
using System.IO;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Takes a screenshot of the display and saves it as a PNG file in the folder in_Folder, named by
/// the time it was taken (Screenshot_yyyyMMdd_HHmmss_fff.png).
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class TakeScreenshot : Activity
{
    /// <summary>
    /// Folder for the screenshot, relative to the folder the robot runs in or absolute; made if
    /// it is missing.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_Folder { get; set; }

    public TakeScreenshot()
    {
        in_Folder = new InArgument<string>(new Literal<string>("Exceptions_Screenshots"));
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        // The folder as it came in, for the lambda (it reads variables, not arguments).
        var folder = new Variable<string>("folder") { Default = new ArgumentValue<string>("in_Folder") };
        var screenshot = new Variable<Image>("screenshot");

        return new Sequence
        {
            DisplayName = "Take Screenshot",
            Variables = { folder, screenshot },
            Activities =
            {
                new UiPath.Core.Activities.TakeScreenshot
                {
                    Screenshot = new OutArgument<Image>(screenshot),
                    DisplayName = "Take Screenshot"
                },
                new SaveImage
                {
                    FileName = new InArgument<string>(ctx => Path.Combine(folder.Get(ctx), "Screenshot_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fff") + ".png")),
                    Image = new InArgument<Image>(screenshot),
                    DisplayName = "Save Image"
                }
            }
        };
    }
}
