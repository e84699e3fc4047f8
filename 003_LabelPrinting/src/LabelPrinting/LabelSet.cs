using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Text;

namespace LabelPrinting
{
    /// <summary>
    /// A PrintDocument that lays its labels across sheets row by row, left to right, carrying the
    /// position of the next label from one page to the next.
    /// </summary>
    public class LabelSet : PrintDocument
    {

        // Public Members
        public System.Drawing.Font LabelFont;

        //Private Members

        private Collection<Label> Labels;
        /// <summary>
        /// Also serves as the document's default page settings, so paper size, orientation and
        /// sheet margins come from the chosen label kind.
        /// </summary>
        private LabelSheetSettings lssLabelSheetSettings;
        /// <summary>
        /// Index into Labels of the next label to draw; it is set in OnBeginPrint and advanced in
        /// OnPrintPage.
        /// </summary>
        private int NextLabel;
        private int NextPage;
        private int LastPage;

        // Class Constructors

        public LabelSet() : this(LabelKind.L7163)
        {
        }

        public LabelSet(LabelKind lkLabelKind)
        {
            Labels = new Collection<Label>();

            //You can change the label font
            this.LabelFont = new Font("Arial", 10);

            lssLabelSheetSettings = new LabelSheetSettings(lkLabelKind);
            // Assigning the sheet settings here makes the printer use the A4 size and orientation
            // set up for the label kind.
            base.DefaultPageSettings = lssLabelSheetSettings;
        }

        public LabelSet(string strFilePath) : this(strFilePath, LabelKind.L7163)
        {
            
        }

        public LabelSet(string strFilePath, LabelKind lkLabelKind) : this(lkLabelKind)
        {
            // Read labels from the specified file
            ReadCSVLabels(strFilePath);
        }

        // Private Methods
        private void ReadCSVLabels(string strFilePath)
        {
            // Read the specified csv file and parse it to new labels.
            FileStream fsCSVLabelStream = new FileStream(strFilePath, FileMode.Open);

            // ISO code page 1252 does not work completely for the use
            // case. This is a "best fit" solution. Ideally we will
            // move to Unicode in future. Until them, we want to
            // support common non-ASCII characters in first and
            // last names (for example, accented characters).
            // This is not elegant, but it works fairly well.
            // Ref: https://en.wikipedia.org/wiki/ISO_8859-1
            Encoding encoding = Encoding.GetEncoding("iso-8859-1");
            StreamReader srCSVReader = new StreamReader(fsCSVLabelStream, encoding);

                            
                //Column 2 = ApplicationID
                //Column 3 = First Name
                //Column 4 = Last Name
                //Column 5 = Suffix
                //Column 6 = Address 1
                //Column 7 = Address 2
                //Column 8 = municipality
                //Column 9 = postal
                //Column 10 = country

            // Read past the first line
            string strLineRead = srCSVReader.ReadLine();
            // The first line, read before the loop, is the header and is discarded. A file holding
            // only a header gives no labels.
            while (!srCSVReader.EndOfStream)
            {
                strLineRead = srCSVReader.ReadLine();
                // The split is a plain comma split with no quoting, so a comma inside a field
                // shifts every later column. A row with fewer than eleven fields throws
                // IndexOutOfRangeException and stops the read.
                string[] arrSplitLine = strLineRead.Split(',');
                Label laNewLabel = new Label();
                // Columns 0 and 1 are never used. Columns 2 to 4 are joined with spaces into the
                // name line, so an empty field leaves a doubled or trailing space instead of an
                // empty line.
                laNewLabel.AddTextLine(arrSplitLine[2] + " " + arrSplitLine[3] + " " + arrSplitLine[4]);
                laNewLabel.AddTextLine(arrSplitLine[5]);
                laNewLabel.AddTextLine(arrSplitLine[6]);
                laNewLabel.AddTextLine(arrSplitLine[7]);
                laNewLabel.AddTextLine(arrSplitLine[8]);
                laNewLabel.AddTextLine(arrSplitLine[9]);
                laNewLabel.AddTextLine(arrSplitLine[10]);
                AddLabel(laNewLabel);            
            }
            // Both closes are skipped if a row throws, leaving the file open.
            srCSVReader.Close();
            fsCSVLabelStream.Close();
        }

        // Public Methods
        public void AddLabel(Label NewLabel)
        {
            // Add a label to the labels collection.
            Labels.Add(NewLabel);
        }

        public Collection<Label> GetLabels()
        {
            return Labels;
        }

        // Print Handlers
        protected override void OnBeginPrint(PrintEventArgs e)
        {
            // Each print run restarts from the chosen page, so the same document can be printed
            // again.
            base.OnBeginPrint(e);

            // Start at first page.
            NextPage = PrinterSettings.FromPage;
            // FromPage is 0 when no range is chosen, so this starts at page 1.
            NextPage = (NextPage < 1) ? 1 : NextPage;
            LastPage = PrinterSettings.ToPage;
                                    
            // Skips the labels on the pages before the range. Example: starting at page 3 of a
            // 14-per-sheet layout gives 2 * 14 = 28, so printing begins with the 29th label.
            NextLabel = (NextPage - 1) * lssLabelSheetSettings.LabelsPerSheet;
            
        }

        protected override void OnPrintPage(PrintPageEventArgs e)
        {
            base.OnPrintPage(e);

            float XPosLabel = 0;
            float YPosLabel = 0;
            int ColumnLoopIndex;
            int RowLoopIndex;
            float AvailableWidth = 0;
            float AvailableHeight = 0;
            float intMaxLabels;
            

            // Compared against NextLabel so that cells after the last label stay blank on the
            // final sheet.
            intMaxLabels = Labels.Count;
            // Calculate the actual space available for text within the label.
            AvailableWidth = lssLabelSheetSettings.LabelWidth - (lssLabelSheetSettings.LabelMargins.Left + lssLabelSheetSettings.LabelMargins.Right);
            // The text area is the label size minus its inner margins. Example: L7163 gives 390 -
            // 20 = 370 wide and 150 - 20 = 130 high.
            AvailableHeight = lssLabelSheetSettings.LabelHeight - (lssLabelSheetSettings.LabelMargins.Top + lssLabelSheetSettings.LabelMargins.Bottom);

            for (RowLoopIndex = 0; RowLoopIndex <= (lssLabelSheetSettings.LabelRows - 1); RowLoopIndex++)
            {
                for (ColumnLoopIndex = 0; ColumnLoopIndex <= (lssLabelSheetSettings.LabelColumns - 1); ColumnLoopIndex++)
                {
                    // Only print if there is a label still to be printed
                    if (NextLabel < intMaxLabels)
                    {
                        // Workout where the label starts
                        Label labelToPrint = Labels[NextLabel];
                        XPosLabel = lssLabelSheetSettings.Margins.Left;
                        YPosLabel = lssLabelSheetSettings.Margins.Top;
                        // The position is the sheet margin, plus one label-and-gap step per
                        // earlier column, plus the inner margin. Example: L7163 column 1 gives 18
                        // + 1 * (390 + 10) + 10 = 428.
                        XPosLabel = XPosLabel + (ColumnLoopIndex * (lssLabelSheetSettings.LabelWidth + lssLabelSheetSettings.LabelColumnSpacing)) + lssLabelSheetSettings.LabelMargins.Left;
                        YPosLabel = YPosLabel + (RowLoopIndex * (lssLabelSheetSettings.LabelHeight + lssLabelSheetSettings.LabelRowSpacing)) + lssLabelSheetSettings.LabelMargins.Top;

                        // Create the RectangleF for the label
                        PointF ptLabelPosition = new PointF(XPosLabel, YPosLabel);
                        SizeF szLabelSize = new SizeF(AvailableWidth, AvailableHeight);
                        RectangleF rectLabelArea = new RectangleF(ptLabelPosition, szLabelSize);

                        labelToPrint.DrawLabel(e.Graphics, LabelFont, Brushes.Black, rectLabelArea);

                        // Next label to print
                        NextLabel = NextLabel + 1;                        
                    }
                }
            }
            // NextPage counts pages printed so far and is checked against LastPage below.
            NextPage = NextPage + 1;

            // More pages if there is more labels
            if (LastPage == 0)
            {
                // print until we run out of labels.
                e.HasMorePages = (NextLabel < Labels.Count);
            }
            else
            {
                // Only print to the specified last page.
                e.HasMorePages = (NextPage <= LastPage);
            }
        }
    }
}
