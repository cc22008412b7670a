// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.Utils.Drawing.
// GraphicsCache wraps a Graphics and draws on it; brushes it hands out are disposed with it.
using System;
using System.Collections.Generic;
using System.Drawing;

namespace DevExpress.Utils.Drawing
{
    public class GraphicsCache : IDisposable
    {
        readonly Dictionary<Color, SolidBrush> brushes = new Dictionary<Color, SolidBrush>();
        public GraphicsCache() { }
        public GraphicsCache(Graphics graphics) { Graphics = graphics; }
        public Graphics Graphics { get; set; }

        public void FillRectangle(Color color, Rectangle rect) { Graphics?.FillRectangle(GetSolidBrush(color), rect); }
        public void DrawString(string text, Font font, Brush brush, Rectangle rect, StringFormat format)
        {
            if (Graphics != null && !string.IsNullOrEmpty(text)) Graphics.DrawString(text, font, brush, rect, format);
        }
        public void DrawImage(Image image, Rectangle rect) { if (image != null) Graphics?.DrawImage(image, rect); }

        internal SolidBrush GetSolidBrush(Color color)
        {
            if (!brushes.TryGetValue(color, out var b)) brushes[color] = b = new SolidBrush(color);
            return b;
        }

        public void Dispose() { foreach (var b in brushes.Values) b.Dispose(); brushes.Clear(); }
    }
}
