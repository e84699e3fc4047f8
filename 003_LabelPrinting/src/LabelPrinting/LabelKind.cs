/*
 * Names the label sheet layouts a caller can pick; LabelSheetSettings gives each L and J code with
 * the same digits one shared layout.
 */
using System.Drawing.Printing;

namespace LabelPrinting
{
    public enum LabelKind
    {
        L7159,
        J8159,
        L7160,
        J8160,
        L7161,
        J8161,
        L7162,
        J8162,
        L7163,
        J8163,
        L7164,
        J8164,
        L7165,
        J8165,
        L7166,
        J8166,
        L7167,
        J8167,
        L7168,
        J8168,
        L7169,
        J8169,
        L7173,
        J8173

    }

    

}
