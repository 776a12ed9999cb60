// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities: taking a
// screenshot of the display (System.Drawing; under Xvfb, of the virtual display) and saving an image
// as a PNG file. Only what the project's workflows use.
using System.Activities;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;

namespace UiPath.Core.Activities
{
    /// <summary>Takes a picture of the whole primary screen into <see cref="Screenshot"/>.</summary>
    public sealed class TakeScreenshot : CodeActivity
    {
        public OutArgument<Image> Screenshot { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var bounds = Screen.PrimaryScreen.Bounds;
            var image = new Bitmap(bounds.Width, bounds.Height);
            using (var graphics = Graphics.FromImage(image))
                graphics.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size);
            context.SetValue(Screenshot, image);
        }
    }

    /// <summary>Saves <see cref="Image"/> as a PNG file <see cref="FileName"/>, making its folder if it is missing.</summary>
    public sealed class SaveImage : CodeActivity
    {
        public InArgument<string> FileName { get; set; }
        public InArgument<Image> Image { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var fileName = Path.GetFullPath(context.GetValue(FileName));
            Directory.CreateDirectory(Path.GetDirectoryName(fileName));
            context.GetValue(Image).Save(fileName, ImageFormat.Png);
        }
    }
}
