/*
 * Turns a LabelKind into the page setup and label grid that LabelSet uses to place labels on an A4
 * sheet. Both constructors run ConfigureSettings, which sets the paper, orientation and sheet
 * margins on the PageSettings base and fills the public grid fields. LabelSet installs this object
 * as its DefaultPageSettings and places each label from Margins, the label size and the spacing.
 */
using System.Drawing.Printing;

namespace LabelPrinting
{
    internal class LabelSheetSettings : PageSettings
    {
        /// <summary>
        /// Label size and the gaps between labels, in the same hundredths of an inch as PaperSize;
        /// LabelSet steps by width plus column spacing across and height plus row spacing down.
        /// </summary>
        public int LabelWidth;
        public int LabelHeight;
        public int LabelColumns;
        public int LabelColumnSpacing;
        public int LabelRows;
        public int LabelRowSpacing;
        /// <summary>
        /// OnBeginPrint multiplies (FromPage - 1) by this, so starting an L7163 job at page 3 skips
        /// 2 × 14 = 28 labels.
        /// </summary>
        public int LabelsPerSheet;
        /// <summary>
        /// Inner padding: LabelSet moves the text 10 in from the label corner and shrinks the text
        /// box by 20 each way, so a 390 × 150 label gets a 370 × 130 box.
        /// </summary>
        public Margins LabelMargins;
            
        public LabelSheetSettings(LabelKind lkLabelSheetProductCode) : base()
        {
            ConfigureSettings(lkLabelSheetProductCode);
        }
        /// <summary>
        /// Same layout, but the base PageSettings is built for the given printer.
        /// </summary>
        public LabelSheetSettings(PrinterSettings psPrinterSettings, LabelKind lkLabelSheetProductCode) : base(psPrinterSettings)
        {
            ConfigureSettings(lkLabelSheetProductCode);
        }

        private void ConfigureSettings(LabelKind lkLabelSheetProductCode)
        {
            // Configure the label sheet data accoriding to the product code
            PaperSize = new PaperSize("A4", 830, 1170);
            // Reset on every call so that only the L7169 case turns the sheet landscape.
            Landscape = false;

            // Each L and J code with the same digits falls through to one shared geometry block.
            switch (lkLabelSheetProductCode)
            {
                case LabelKind.L7159:
                case LabelKind.J8159:
                    LabelWidth = 250;
                    LabelHeight = 133;
                    LabelColumns = 3;
                    LabelColumnSpacing = 10;
                    LabelRows = 8;
                    LabelRowSpacing = 0;
                    Margins = new Margins(28, 28, 51, 24);
                    break;
                case LabelKind.L7160:
                case LabelKind.J8160:
                    LabelWidth = 250;
                    LabelHeight = 150;
                    LabelColumns = 3;
                    LabelColumnSpacing = 10;
                    LabelRows = 7;
                    LabelRowSpacing = 0;
                    Margins = new Margins(28, 28, 60, 24);
                    break;
                case LabelKind.L7161:
                case LabelKind.J8161:
                    LabelWidth = 250;
                    LabelHeight = 180;
                    LabelColumns = 3;
                    LabelColumnSpacing = 10;
                    LabelRows = 6;
                    LabelRowSpacing = 0;
                    Margins = new Margins(28, 28, 35, 24);
                    break;
                case LabelKind.L7162:
                case LabelKind.J8162:
                    LabelWidth = 390;
                    LabelHeight = 133;
                    LabelColumns = 2;
                    LabelColumnSpacing = 10;
                    LabelRows = 8;
                    LabelRowSpacing = 0;
                    Margins = new Margins(18, 18, 51, 24);
                    break;
                // Example: column 1 starts at x = 18 + 1 × (390 + 10) = 408 before padding, and
                // seven rows reach 60 + 7 × 150 = 1110 of the 1170 height.
                case LabelKind.L7163:
                case LabelKind.J8163:
                    LabelWidth = 390;
                    LabelHeight = 150;
                    LabelColumns = 2;
                    LabelColumnSpacing = 10;
                    LabelRows = 7;
                    LabelRowSpacing = 0;
                    Margins = new Margins(18, 18, 60, 24);
                    break;
                case LabelKind.L7164:
                case LabelKind.J8164:
                    LabelWidth = 250;
                    LabelHeight = 283;
                    LabelColumns = 3;
                    LabelColumnSpacing = 10;
                    LabelRows = 4;
                    LabelRowSpacing = 0;
                    Margins = new Margins(28, 28, 18, 0);
                    break;
                case LabelKind.L7165:
                case LabelKind.J8165:
                    LabelWidth = 390;
                    LabelHeight = 267;
                    LabelColumns = 2;
                    LabelColumnSpacing = 10;
                    LabelRows = 4;
                    LabelRowSpacing = 0;
                    Margins = new Margins(18, 18, 51, 24);
                    break;
                case LabelKind.L7166:
                case LabelKind.J8166:
                    LabelWidth = 390;
                    LabelHeight = 367;
                    LabelColumns = 2;
                    LabelColumnSpacing = 10;
                    LabelRows = 3;
                    LabelRowSpacing = 0;
                    Margins = new Margins(18, 18, 35, 24);
                    break;
                case LabelKind.L7167:
                case LabelKind.J8167:
                    LabelWidth = 786;
                    LabelHeight = 1138;
                    LabelColumns = 1;
                    LabelColumnSpacing = 0;
                    LabelRows = 1;
                    LabelRowSpacing = 0;
                    Margins = new Margins(20, 20, 16, 0);
                    break;
                case LabelKind.L7168:
                case LabelKind.J8168:
                    LabelWidth = 786;
                    LabelHeight = 565;
                    LabelColumns = 1;
                    LabelColumnSpacing = 0;
                    LabelRows = 2;
                    LabelRowSpacing = 0;
                    Margins = new Margins(20, 20, 20, 0);
                    break;
                case LabelKind.L7169:
                case LabelKind.J8169:
                    LabelWidth = 547;
                    LabelHeight = 390;
                    LabelColumns = 2;
                    LabelColumnSpacing = 0;
                    LabelRows = 2;
                    LabelRowSpacing = 10;
                    Margins = new Margins(37, 37, 18, 0);
                    // Columns start at Margins.Left, and 37 + 2 × 547 = 1131 is wider than the 830
                    // portrait width, so this two-across layout needs the landscape turn.
                    Landscape = true;
                    break;
                case LabelKind.L7173:
                case LabelKind.J8173:
                    LabelWidth = 390;
                    LabelHeight = 224;
                    LabelColumns = 2;
                    LabelColumnSpacing = 10;
                    LabelRows = 5;
                    LabelRowSpacing = 0;
                    Margins = new Margins(18, 18, 24, 0);
                    break;
                default:
                    // Fall back to default label size
                    ConfigureSettings(LabelKind.L7163);
                    break;
            }
            // Set after the switch so every layout, the fallback included, gets the same label
            // padding.
            LabelMargins = new Margins(10, 10, 10, 10);
            // Must follow the switch because it reads the grid just chosen; for L7159 it gives 3 ×
            // 8 = 24.
            LabelsPerSheet = LabelColumns * LabelRows;
        }
    }
}
