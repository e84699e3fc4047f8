// Example: prints the labels of a CSV file onto label sheets and saves each sheet as a PNG.
// Usage: LabelPrintingExample.exe <LabelKind> <labels.csv> [output folder]
using System;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.IO;
using LabelPrinting;

static class Program
{
    static int Main(string[] args)
    {
        if (args.Length < 2)
        {
            Console.Error.WriteLine("usage: LabelPrintingExample <LabelKind> <labels.csv> [output folder]");
            return 2;
        }
        var kind = (LabelKind)Enum.Parse(typeof(LabelKind), args[0]);
        var outDir = args.Length > 2 ? args[2] : ".";
        Directory.CreateDirectory(outDir);

        var labels = new LabelSet(args[1], kind);
        var controller = new PreviewPrintController();
        labels.PrintController = controller;
        labels.Print();

        var pages = controller.GetPreviewPageInfo();
        for (int i = 0; i < pages.Length; i++)
        {
            var file = Path.Combine(outDir, $"page{i + 1}.png");
            pages[i].Image.Save(file, ImageFormat.Png);
            Console.WriteLine($"{file}: {pages[i].Image.Width}x{pages[i].Image.Height}");
        }
        Console.WriteLine($"{labels.GetLabels().Count} labels of kind {kind} on {pages.Length} sheet(s)");
        return 0;
    }
}
