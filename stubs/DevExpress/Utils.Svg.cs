// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Svg.
using System;
using System.Drawing;
using System.IO;

namespace DevExpress.Utils.Svg
{
    // A vector image from the designer's resources. SVG is not rendered here: a stream that holds a bitmap
    // (the blank placeholders) is kept as that bitmap, anything else gives no picture.
    public class SvgImage
    {
        internal readonly Image Image;
        public SvgImage() { }
        public SvgImage(Stream stream)
        {
            try { using (var img = Image.FromStream(stream)) Image = new Bitmap(img); } catch (ArgumentException) { }
        }
    }
}
