using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using LabelPrinting;
using Xunit;

public class LabelSetTests
{
    // Runs the document's own print handlers onto bitmaps, as a print controller would, with no printer.
    class SheetPrinter : LabelSet
    {
        public SheetPrinter(string file, LabelKind kind) : base(file, kind) { }
        public List<Bitmap> PrintSheets()
        {
            var sheets = new List<Bitmap>();
            OnBeginPrint(new PrintEventArgs());
            PrintPageEventArgs e;
            do
            {
                var sheet = new Bitmap(DefaultPageSettings.Landscape ? 1170 : 830, DefaultPageSettings.Landscape ? 830 : 1170);
                using (var g = Graphics.FromImage(sheet))
                {
                    g.Clear(Color.White);
                    e = new PrintPageEventArgs(g, Rectangle.Empty, Rectangle.Empty, DefaultPageSettings);
                    OnPrintPage(e);
                }
                sheets.Add(sheet);
            } while (e.HasMorePages && sheets.Count < 10);
            return sheets;
        }
    }

    static string Csv(int rows)
    {
        var file = Path.GetTempFileName();
        File.WriteAllLines(file, new[] { "id,app,first,last,suffix,addr1,addr2,town,postcode,country,x" }
            .Concat(Enumerable.Range(1, rows).Select(i => $"{i},A{i},Ann{i},Smith,,{i} High St,,Leeds,LS{i},UK,")));
        return file;
    }

    // True when the label cell (column, row) of an L7163 sheet holds ink.
    static bool HasInk(Bitmap sheet, int column, int row)
    {
        int x0 = 18 + column * 400 + 10, y0 = 60 + row * 150 + 10;
        for (int y = y0; y < y0 + 60; y++)
            for (int x = x0; x < x0 + 200; x++)
                if (sheet.GetPixel(x, y).GetBrightness() < 0.5f) return true;
        return false;
    }

    // The leftmost column of a sheet that holds ink.
    static int FirstInkX(Bitmap sheet)
    {
        for (int x = 0; x < sheet.Width; x++)
            for (int y = 0; y < sheet.Height; y++)
                if (sheet.GetPixel(x, y).GetBrightness() < 0.5f) return x;
        return -1;
    }

    [Fact]
    public void ReadsCsvIntoNameLineAndSixAddressLines()
    {
        var file = Path.GetTempFileName();
        File.WriteAllLines(file, new[] { "header", "1,A1,Ann,Smith,Jr,1 High St,Flat 2,Leeds,LS1 1AA,UK,x" });
        var label = new LabelSet(file).GetLabels().Single();
        Assert.Equal(new[] { "Ann Smith Jr", "1 High St", "Flat 2", "Leeds", "LS1 1AA", "UK", "x" }, label.GetTextStrings());
    }

    [Fact]
    public void FlowsFourteenLabelsPerSheetOntoMorePages()
    {
        var sheets = new SheetPrinter(Csv(15), LabelKind.L7163).PrintSheets();
        Assert.Equal(2, sheets.Count);
        Assert.True(HasInk(sheets[0], 1, 6));
        Assert.True(HasInk(sheets[1], 0, 0));
        Assert.False(HasInk(sheets[1], 1, 0));
    }

    [Fact]
    public void PageRangeStartsAtTheFirstLabelOfItsFirstPage()
    {
        var doc = new SheetPrinter(Csv(29), LabelKind.L7163);
        doc.PrinterSettings.PrintRange = PrintRange.SomePages;
        doc.PrinterSettings.FromPage = 3;
        doc.PrinterSettings.ToPage = 3;
        var sheets = doc.PrintSheets();
        Assert.Single(sheets);
        Assert.True(HasInk(sheets[0], 0, 0));
        Assert.False(HasInk(sheets[0], 1, 0));
    }

    [Fact]
    public void LayoutRulesOfTheLabelKinds()
    {
        Assert.True(new LabelSet(LabelKind.L7169).DefaultPageSettings.Landscape);
        var fallback = new LabelSet((LabelKind)999).DefaultPageSettings;
        var l7163 = new LabelSet(LabelKind.L7163).DefaultPageSettings;
        Assert.False(fallback.Landscape);
        Assert.Equal(l7163.Margins, fallback.Margins);
    }

    [Fact]
    public void TwoColumnSheetsOfOneLabelWidthStartAtTheSameSideMargin()
    {
        var l7162 = new SheetPrinter(Csv(1), LabelKind.L7162).PrintSheets()[0];
        var l7163 = new SheetPrinter(Csv(1), LabelKind.L7163).PrintSheets()[0];
        Assert.Equal(FirstInkX(l7163), FirstInkX(l7162));
    }
}
