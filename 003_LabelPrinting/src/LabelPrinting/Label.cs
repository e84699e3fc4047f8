using System.Collections.ObjectModel;
using System.Drawing;

namespace LabelPrinting
{
    /// <summary>
    /// Holds the text lines of one address label, in the order they were added. Empty lines are
    /// kept here and only skipped when drawing.
    /// </summary>
    public class Label
    {

        // Private Members

        private Collection<string> TextStrings;

        public Label()
        {
            TextStrings = new Collection<string>();
        }

        // Public Methods

        public void DrawLabel(System.Drawing.Graphics gGraphics, System.Drawing.Font fntLabelFont, Brush brshLabelBrush, RectangleF rectLabel)
        {
            // Output text lines to the specified Graphics.
            int i;

            // Read the text lines for the label to a
            // string for printing.
            string strOutputString = "";
            // Each non-empty line ends with a newline, so blank address fields leave no gap and
            // the remaining lines close up.
            for (i = 0; i <= GetTextStrings().Count - 1; i++)
            {
                if ((GetTextStrings()[i].Length > 0))
                {
                    strOutputString = (strOutputString + (GetTextStrings()[i] + "\n"));
                }
            }

            // Print the label text to the graphics object.
            gGraphics.DrawString(strOutputString, fntLabelFont, brshLabelBrush, rectLabel);
        }

        /// <summary>
        /// Lines are stored as given, so a null line would fail in DrawLabel when its Length is
        /// read.
        /// </summary>
        public void AddTextLine(string Line)
        {
            TextStrings.Add(Line);
        }

        public Collection<string> GetTextStrings()
        {
            return TextStrings;
        }
    }
}
